' Builds a radar chart from the worksheet and runs it as script in an embedded browser.
' ChartsMaker_Radar_A reads series names from row 4 starting at column 5, and indicator names and
' ranges from columns 2 to 4 of rows 5 through DataNum. It turns these, plus shared styling
' fields, into JavaScript fragments and joins them into one option object. JsString and JsNumber
' turn each cell into a JavaScript literal first.
Imports AddinExpress.MSO
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Private Sub ChartsMaker_Radar_A()
        Try
            '-------------------操作开始-----------------------
            '计算数据量
            Dim DataCount As Integer
            ' CountA counts non-empty cells in row 4, and that count is used as the last series
            ' column, so 7 filled cells give series from columns 5 to 7.
            DataCount = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4"))

            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0 '进度条下限
            ' The maximum covers both loop ranges, so setting Value to a column number in the
            ' series loop stays within bounds.
            processWin.ProgressBar.Maximum = Math.Max(DataNum, DataCount) '进度条上限

            '--1-制作图例--
            legendtmpStr = ""
            For colNum As Integer = 5 To DataCount
                legendtmpStr = legendtmpStr & ",'" & JsString(Sheet.Cells(4, colNum).Text) & "'"
            Next
            Dim LegendStr As String
            ' Right drops the leading comma that each pass adds; with no series columns the string
            ' is empty, Right gets a length of -1 and throws, and the Catch reports it.
            LegendStr = Right(legendtmpStr, legendtmpStr.Length - 1)

            '图例参数
            LegendStr = "legend: {show :" & LegendShow & ", data:[" & LegendStr & "],selectedMode: '" &
                    LegendSelectType & "',x: '" & Legend_PosX & "',y: '" & Legend_PosY & "',orient: '" & Legend_PosType & "',padding: " & LegendPadding &
                    ",itemWidth: " & LegendWidth & ",itemHeight: " & LegendHeight & ",itemGap: " & LegendGap & ",textStyle: {fontSize: " & LegendFontSize & "}},"

            '--2-制作indicator--
            Dim polarStr As String = ""
            For rowNum As Integer = 5 To DataNum
                ' Each row becomes one indicator: column 2 is its label, column 4 its minimum and
                ' column 3 its maximum.
                polarStr = polarStr & ",{text:'" & JsString(Sheet.Cells(rowNum, 2).text) & "',min:" & JsNumber(Sheet.Cells(rowNum, 4).Value) & ",max:" & JsNumber(Sheet.Cells(rowNum, 3).Value) & "}"
                ' DoEvents lets the progress window repaint during the long run of cell reads.
                System.Windows.Forms.Application.DoEvents()
            Next
            polarStr = "indicator: [" & Right(polarStr, polarStr.Length - 1) & "],"

            'polar参数
            polarStr = "polar: [{" & polarStr & "type: '" & BackShapType & "',center: ['" & RadarCenterX & "%', '" & RadarCenterY & "%'],radius: '" & RadarRadius &
                "%',startAngle: " & RadarStartAngle & ",splitNumber: " & RadarSplitNum & ",axisLabel: {show: " & RadarAxisLabelShow &
                "},axisLine: {show: " & RadarAxisShow & ",lineStyle: {width: " & RadarAxisWidth & ",type: '" & RadarAxisType &
                "'}},splitLine: {show: " & RadaGridShow & ",lineStyle: {width: " & RadaGridWidth & ",type: '" & RadaGridType & "'}}}],"

            '--3-制作Series数组--
            Dim seriesStr As String
            seriesStr = ""
            '外循环N行，对于每行数据，每个列生成一个对象，最后放入data
            Dim dataStr As String
            ' Each column from 5 becomes one series, and each row from 5 to DataNum gives one value.
            For colNum As Integer = 5 To DataCount '时间从第5列开始
                dataStr = "" '每行数组需要清空
                For rowNum As Integer = 5 To DataNum
                    ' Values run down the column, so the nth value lines up with the nth indicator
                    ' built above.
                    dataStr = dataStr & "," & JsNumber(Sheet.Cells(rowNum, colNum).Value)
                    System.Windows.Forms.Application.DoEvents()
                Next
                processWin.ProgressBar.Value = colNum '进度条
                dataStr = Right(dataStr, dataStr.Length - 1)
                ' The series name stays empty and the column header goes on the data item,
                ' matching the legend entries taken from row 4.
                seriesStr = seriesStr & ",
{type:'radar',symbol: '" & RSymbolType & "',symbolSize: " & RSymbolSize & ",symbolRotate: " & RSymbolAngle & ",
            name:'',data:[{name:'" & JsString(Sheet.Cells(4, colNum).Text) & "',value: [" & dataStr & "]}]}"
                System.Windows.Forms.Application.DoEvents()
            Next
            seriesStr = Right(seriesStr, seriesStr.Length - 1)
            seriesStr = "series : [" & seriesStr & "]"

            '--4-制作自定义选项--
            '制作自定义选项
            Dim TitleStr As String
            TitleStr = "title: {show: " & TitleShow & ", text: '" & JsString(Sheet.Range("A1").Text) & "',subtext: '" & JsString(Sheet.Range("B2").Text) & "',x: '" & Title_PosX &
                "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"

            '制作绘图区域
            Dim GridStr As String
            GridStr = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"

            '制作视觉映射
            Dim VisualMapStr As String
            If VisualMapShow Then
                ' Any type other than continuous falls to piecewise; when hidden, the fragment is
                ' empty, which still leaves the option well formed because every other fragment
                ' carries its own trailing comma.
                If VisualMapType = "continuous" Then
                    VisualMapStr = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue &
            ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    VisualMapStr = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue &
            ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                VisualMapStr = ""
            End If

            '制作动画
            Dim animationStr As String
            animationStr = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","

            'Option合并
            Dim Optionstr As String
            ' seriesStr is the only fragment without a trailing comma, so it must come last for
            ' the object literal to close cleanly.
            Optionstr = "option = {calculable: true," & TitleStr & LegendStr & GridStr & VisualMapStr & animationStr & polarStr &
                "tooltip: {trigger: 'axis'}," & seriesStr & "};"

            Dim SetOptionstr As String
            ' myChart is put before the option script, and the same text is both kept for saving
            ' and evaluated.
            SetOptionstr = myChart & Optionstr & "myChart.setOption(option); "

            '生成图表HTML代码，用于保存
            strHtmlCode = SetOptionstr

            ' The pressed state of the chart-window button decides which browser shows the chart.
            If (Btn_ChartWin.Pressed = True) Then
                '在“图表窗口”中执行脚本
                ChartWin.WebBrowser.EvalScript(SetOptionstr)
            Else
                '在任务窗格中执行脚本
                ChartsPane.WebBrowser.EvalScript(SetOptionstr)
            End If

            processWin.Close()
        Catch ex As Exception
            ' Closing here too keeps the progress window from staying open behind the error
            ' message.
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Shared Function JsString(value As Object) As String
        Dim text As String = If(value Is Nothing, "", value.ToString())
        Dim sb As New System.Text.StringBuilder(text.Length)
        For Each c As Char In text
            Dim code As Integer = AscW(c)
            If code < &H20 OrElse c = "\"c OrElse c = "'"c OrElse c = """"c OrElse c = "<"c OrElse c = ">"c OrElse c = "&"c OrElse code = &H2028 OrElse code = &H2029 Then
                sb.Append("\u").Append(code.ToString("x4"))
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Writes a bare number when the trimmed text parses as a float in the invariant culture, using
    ''' round-trip format so no digits are lost; otherwise it returns a quoted string, so "abc"
    ''' becomes 'abc' and an empty cell becomes ''.
    ''' </summary>
    Private Shared Function JsNumber(value As Object) As String
        Dim text As String = If(value Is Nothing, "", value.ToString().Trim())
        Dim number As Double
        If Double.TryParse(text, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, number) Then
            Return number.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" & JsString(text) & "'"
    End Function
End Class
