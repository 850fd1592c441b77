' Builds a chart option script for two line series with separate y axes from fixed cells of the
' active sheet, and runs it in one of two web browser panes. Row 4 columns C and D hold the series
' names, column B from row 5 to DataNum holds the category labels, and columns C and D hold the
' values. The left series is drawn on y axis 0 and the right series on y axis 1, which is inverted
' and shows its name at the start. Every piece is concatenated into one JavaScript string from
' module-level settings, with cell text passed through JsStringContent or JsDataValue so it stays
' a valid literal.
Imports AddinExpress.MSO

Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop

Imports System.Net.Mail

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule


    Private Sub ChartsMaker_Line_C()
        Try
        Dim str, xlabel, legendStr, DataTextLeft, DataTextRight, ydata, toolboxStr, zoomStr, gridStr, yAxisStr As String
        Dim xAxisStr, animationStr, DataStr, tooltipStr, VisualMapStr As String
        Dim lastColNum As Integer ' last series column
        ' The legend and series code read columns 3 and 4 directly, so changing this alone does
        ' not add a series.
        lastColNum = 4 ' series are columns C and D
        processWin = New processWin
        processWin.Show()
        processWin.ProgressBar.Minimum = 0
        ' The progress value is set to the row number n, which runs up to DataNum, so the maximum
        ' is DataNum and not the count of data rows.
        processWin.ProgressBar.Maximum = DataNum
        legendtmpStr = ""
        '生成图例
        For n As Integer = 3 To lastColNum
            ' Text is the cell's displayed text, so a formatted header appears exactly as shown in
            ' the sheet.
            legendtmpStr = legendtmpStr & ",'" & JsStringContent(Sheet.Cells(4, n).Text) & "'"
        Next
        ' Drops the leading comma from the loop, so ",'A','B'" becomes "'A','B'".
        legendStr = Microsoft.VisualBasic.Right(legendtmpStr, legendtmpStr.Length - 1)

        legendStr = "legend: {show : " & LegendShow & " , data:[" & legendStr & "],selectedMode: '" & LegendSelectType & "',x: '" &
        Legend_PosX & "',y: '" & Legend_PosY & "',orient: '" & Legend_PosType & "',padding: " & LegendPadding & ",itemWidth: " &
        LegendWidth & ",itemHeight: " & LegendHeight & ",itemGap: " & LegendGap & ",textStyle: {fontSize: " & LegendFontSize & "}},"

        '生成X轴
        xlabel = ""
        For n As Integer = 5 To DataNum
            ' Labels use Value rather than Text, so a formatted number or date label is converted
            ' from the stored value and not taken as displayed.
            xlabel = xlabel & ",'" & JsStringContent(Sheet.Cells(n, 2).Value) & "'"
            processWin.ProgressBar.Value = n
            ' DoEvents lets the progress window repaint during long loops, at the cost of letting
            ' other UI events run while the string is being built.
            Application.DoEvents()
        Next
        ' If DataNum is below 5 the loop does not run and Right is given a length of -1, which
        ' raises an exception that ends in the Catch block's message box.
        xlabel = Microsoft.VisualBasic.Right(xlabel, Microsoft.VisualBasic.Len(xlabel) - 1)
        If xAxis_AutoValue Then '如果自动设置刻度范围
            ' In the automatic branch the axis has no min, max or splitNumber, so the chart
            ' library chooses the range.
            xAxisStr = "xAxis: [{type: 'category',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',data : [" & xlabel & "],nameTextStyle: {fontSize: " &
                xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
        Else '自定义刻度范围
            ' The custom branch differs only by adding min, max and splitNumber from the settings.
            xAxisStr = "xAxis: [{type: 'category',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',min: " & xAxis_MinValue & ",max: " & xAxis_MaxValue & ",splitNumber: " & xAxis_SplitNum & ",data : [" & xlabel & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"

        End If


        '生成左右两侧Y轴
        yAxisStr = "yAxis: [{type: 'value',name: '" & JsStringContent(Sheet.Range("C4").Text) & "',
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}},
            {type: 'value',name: '" & JsStringContent(Sheet.Range("D4").Text) & "',nameLocation: 'start',inverse: true,
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"

        '是否层叠生成
        Dim ISstack As String
        ' Both series get the same stack name, so when stacking is on they join one stack group.
        If stackShow Then
            ISstack = "stack: '总量',"
        Else
            ISstack = ""
        End If


        '区域填充样式
        Dim AreaData As String
        If AreaShow Then
            AreaData = "areaStyle: {normal: {}},"
        Else
            AreaData = ""
        End If
        '格式化路径符号
        If Microsoft.VisualBasic.Left(SymbolType, 1) = "z" Then
            SymbolType = "path://" & My.Computer.FileSystem.ReadAllText("C:\DataCharts\symbols\" & SymbolType & ".txt").Replace(vbCrLf, " ").Replace(vbLf, " ")
        End If

        '生成左侧Y轴序列数据
        ydata = ""
        DataStr = ""
        For n As Integer = 5 To DataNum
            ' Value is the stored number, so a format such as "12%" or "1,234" does not make it
            ' a quoted string.
            DataStr = DataStr & "," & JsDataValue(Sheet.Cells(n, 3).Value)
            processWin.ProgressBar.Value = n
            Application.DoEvents()
        Next

        DataStr = Microsoft.VisualBasic.Right(DataStr, DataStr.Length - 1)

        ydata = ydata & ",
{type:'" & ChartType & "',yAxisIndex:0," & ISstack & "symbol: '" & SymbolType & "',symbolSize: " & symbolSize & ",
            smooth: " & LineCurve & ",itemStyle: {normal: {borderWidth: " & SymbolFrame & ",lineStyle: { width: " & LineWidth & "},label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}},
            symbolRotate: " & SymbolAngle & ",
            name:'" & JsStringContent(Sheet.Range("C4").text) & "'," & AreaData & "data:[" & DataStr & "]}"
        ' Right removes only the leading comma; the line break after it stays, which is harmless
        ' inside the script.
        ydata = Microsoft.VisualBasic.Right(ydata, ydata.Length - 1)

        DataTextLeft = ydata
        '生成右侧Y轴序列数组
        ydata = ""
        DataStr = ""
        For n As Integer = 5 To DataNum
            DataStr = DataStr & "," & JsDataValue(Sheet.Cells(n, 4).Value)
            processWin.ProgressBar.Value = n
            Application.DoEvents()
        Next

        DataStr = Microsoft.VisualBasic.Right(DataStr, DataStr.Length - 1)

        ydata = ydata & ",
{type:'" & ChartType & "',yAxisIndex:1," & ISstack & "symbol: '" & SymbolType & "',symbolSize: " & symbolSize & ",
            smooth: " & LineCurve & ",itemStyle: {normal: {borderWidth: " & SymbolFrame & ",lineStyle: { width: " & LineWidth & "},label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}},
            symbolRotate: " & SymbolAngle & ",
            name:'" & JsStringContent(Sheet.Range("D4").text) & "'," & AreaData & "data:[" & DataStr & "]}"
        ydata = Microsoft.VisualBasic.Right(ydata, ydata.Length - 1)

        ' The left series comes before the right one in the series array, matching the legend
        ' order from columns C then D.
        DataTextRight = ydata
        '总的序列数据
        ydata = "series : [" & DataTextLeft & "," & DataTextRight & "]"


        tooltipStr = "tooltip: {trigger: 'axis'}," 'tooltip
        '标题
        Dim titleStr As String
        ' Title and subtitle come from A1 and B2, escaped as string content because they sit
        ' inside single quotes.
        titleStr = "title: {show: " & TitleShow & ", text: '" & JsStringContent(Sheet.Range("A1").Text) & "',subtext: '" & JsStringContent(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"
        '绘图区域布局
        gridStr = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"
        '生成右侧工具栏
        toolboxStr = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " &
        ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"
        '生成数据缩放控件
        zoomStr = "dataZoom: [{show: " & ZoomShow & ",type: 'slider',xAxisIndex: 0},{show: " & ZoomShow & ",type: 'slider',yAxisIndex: 0}],"

        '动画效果
        animationStr = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","

        '视觉映射
        If VisualMapShow Then
            ' Any type other than "continuous" produces a piecewise map using VisualMapSplitNum.
            If VisualMapType = "continuous" Then
                VisualMapStr = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
            Else
                VisualMapStr = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
            End If

        Else
            VisualMapStr = ""
        End If

        '生成Option
        str = "option = {" & titleStr & toolboxStr & legendStr & gridStr & zoomStr & VisualMapStr & animationStr & tooltipStr & xAxisStr & yAxisStr & ydata & "};"

        '写入 ，设置Option
        Dim mychartStr As String
        ' The text in myChart goes before the option assignment and the setOption call. The whole
        ' script is also kept in strHtmlCode, so the last chart built can be reused outside this
        ' method.
        mychartStr = myChart & str & "myChart.setOption(option); "

        strHtmlCode = mychartStr  '写入 ，设置Option
        '如果是点击图表窗口按钮
        If Btn_ChartWin.Pressed Then
            ' The pressed state of the chart-window button decides which browser pane runs the
            ' script; the other pane is left unchanged.
            ChartWin.WebBrowser.EvalScript(mychartStr)
        Else
            ChartsPane.WebBrowser.EvalScript(mychartStr)
        End If
        processWin.Close()

        Catch ex As Exception
            ' The progress window is closed here as well, so a failure at any step does not leave
            ' it open.
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

    Private Shared Function JsStringContent(ByVal value As String) As String
        ' Null and empty both give "", so a blank cell produces an empty quoted string in the
        ' script.
        If String.IsNullOrEmpty(value) Then Return ""
        Dim sb As New System.Text.StringBuilder(value.Length)
        For Each c As Char In value
            Select Case c
                Case "\"c
                    sb.Append("\\")
                Case "'"c
                    sb.Append("\'")
                Case """"c
                    sb.Append("\""")
                Case ControlChars.Cr
                    sb.Append("\r")
                Case ControlChars.Lf
                    sb.Append("\n")
                Case Else
                    Dim code As Integer = AscW(c)
                    If code < 32 OrElse c = "<"c OrElse c = ">"c OrElse c = "&"c OrElse code = &H2028 OrElse code = &H2029 Then
                        sb.Append("\u" & code.ToString("x4"))
                    Else
                        sb.Append(c)
                    End If
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Empty text gives "", which leaves an empty slot in the array ("1,,3"). Text that parses as a
    ''' number is written in its round-trip form, and anything else is quoted. So "3.5" stays 3.5,
    ''' "010" becomes 10 and "n/a" becomes 'n/a'.
    ''' </summary>
    Private Shared Function JsDataValue(ByVal value As String) As String
        If String.IsNullOrEmpty(value) Then Return ""
        Dim number As Double
        ' The invariant culture with NumberStyles.Float accepts "." as the decimal point, a sign
        ' and an exponent but no group separators, so "1,234" fails here and is quoted.
        If Double.TryParse(value, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, number) Then
            ' The "R" format writes a value that parses back to the same Double, so 0.1 stays 0.1
            ' and "1e3" becomes 1000.
            Return number.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" & JsStringContent(value) & "'"
    End Function

End Class
