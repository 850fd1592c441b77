' Builds a scatter chart from worksheet rows and shows it in an embedded browser.
' ChartsMaker_Scatter_A reads settings from shared fields and turns each one into a fragment of a
' JavaScript option object. It reads x, y and size values from the sheet and joins everything into
' a single script for the chart window or the side pane. JsStringEncode and JsNumberLiteral turn
' cell contents into JavaScript literals, so sheet text cannot break the generated script.
Imports System.Data.OleDb
Imports AddinExpress.MSO
Imports AddinExpress.XL
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "图表经典构件"
    ''' <summary>
    ''' Reports progress while collecting rows, and closes the progress window on both success and
    ''' failure; any exception becomes a message box instead of a partial chart.
    ''' </summary>
    Private Sub ChartsMaker_Scatter_A()
        '   散点图编程
        Try
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            ' The bar's maximum is the last data row, and the loop below sets the value to the
            ' current row number, so the bar fills as rows are read.
            processWin.ProgressBar.Maximum = DataNum
            Dim myPath As String = ""
            Dim myOption As String, myTitle As String, mySeries As String, myScript As String, myGrid As String, myTool As String

            Dim myXAxis As String, myYAxis As String, myZoom As String, myVisual As String, myAnimation As String
            ' In automatic mode, min, max and splitNumber are left out so the chart computes the
            ' axis range itself; otherwise the user's bounds are written in.
            If xAxis_AutoValue = True Then
                myXAxis = "xAxis: [{type: 'value'" &
                    ",position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            Else
                myXAxis = "xAxis: [{type: 'value'" &
                    ",position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',min: " & xAxis_MinValue & ",max: " & xAxis_MaxValue & ",splitNumber: " & xAxis_SplitNum & ",nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            End If
            If yAxis_AutoValue Then
                    myYAxis = "yAxis: [{type: 'value'" &
                    ",position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            Else
                myYAxis = "yAxis: [{type: 'value'" &
                    ",position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',min: " & yAxis_MinValue & ",max: " & yAxis_MaxValue & ",splitNumber: " & yAxis_SplitNum & ",
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            End If

            Dim myData As String = ""
            ' Data starts at row 5, and each row becomes one point with columns B, C and D as x, y
            ' and size.
            For rowNum = 5 To DataNum
                myData = myData & ",[" & JsNumberLiteral(Sheet.Cells(rowNum, 2).Value) & "," & JsNumberLiteral(Sheet.Cells(rowNum, 3).Value) & "," & JsNumberLiteral(Sheet.Cells(rowNum, 4).Value) & "]"
                processWin.ProgressBar.Value = rowNum
                Application.DoEvents()
            Next
            ' Each point was added with a leading comma, so the first character is dropped to give
            ' a valid array such as "var data = [[1,2,3],[4,5,6]];".
            myData = "var data = [" & Microsoft.VisualBasic.Right(myData, myData.Length - 1) & "];"

            ' Symbol names starting with "z" are custom shapes stored as SVG path text; line
            ' breaks are replaced by spaces so the path fits inside a single-quoted JavaScript
            ' string.
            If Microsoft.VisualBasic.Left(SSymbolType, 1) = "z" Then
                SSymbolType = "path://" & My.Computer.FileSystem.ReadAllText("C:\DataCharts\symbols\" & SSymbolType & ".txt").Replace(vbCrLf, " ").Replace(vbLf, " ")
            End If
            Dim mySymbol As String = ""

            ' Both branches size each point from its third value, data[2], which is column D; the
            ' automatic branch omits symbol, so the default marker is drawn.
            If SSymbolAuto = True Then
                mySymbol = "{type:'scatter',symbolSize: function (data) {return data[2];},
            label: {normal: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}, name:'Data',data:data}"
            Else
                mySymbol = "{type:'scatter',symbol: '" & SSymbolType & "',symbolSize: function (data) {return data[2];},
            itemStyle: {normal: {borderWidth: " & SSymbolFrame & "}},label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'},
            symbolRotate: " & SSymbolAngle & ",
            name:'Data',data:data}"
            End If
            mySeries = "series : [" & mySymbol & "]"

            ' Title and subtitle come from A1 and B2 and are encoded because they sit inside
            ' single quotes in the script.
            myTitle = "title: {show: " & TitleShow & ", text: '" & JsStringEncode(Sheet.Range("A1").Text) & "',subtext: '" & JsStringEncode(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"
            myGrid = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"
            myTool = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " & ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"

            ' Two sliders are created, one per axis, and both follow the same visibility flag.
            myZoom = "dataZoom: [{show: " & ZoomShow & ",type: 'slider',xAxisIndex: 0},{show: " & ZoomShow & ",type: 'slider',yAxisIndex: 0}],"
            myAnimation = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","
            ' When the visual map is hidden, its fragment is empty, so the option object simply
            ' has no visualMap key.
            If VisualMapShow = True Then
                If VisualMapType = "continuous" Then
                    myVisual = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    myVisual = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                myVisual = ""
            End If
            ' Every fragment ends with its own trailing comma, which lets them be concatenated in
            ' any order; series comes last because it carries no comma.
            myOption = "option = {" & myTitle & myTool & myPath & myGrid & myZoom & myVisual & myAnimation & "tooltip: {trigger: 'axis'}," & myXAxis & myYAxis & mySeries & "};"
            ' The chart setup text goes first, then the data variable, then the option, so
            ' setOption runs after both exist; strHtmlCode keeps a copy of the same script.
            myScript = myChart & myData & myOption & "myChart.setOption(option); "
            strHtmlCode = myScript
            ' The pressed state of the chart-window button chooses whether the separate window or
            ' the task pane renders the chart.
            If Btn_ChartWin.Pressed Then
                ChartWin.WebBrowser.EvalScript(myScript)
            Else
                ChartsPane.WebBrowser.EvalScript(myScript)
            End If
            processWin.Close()
        Catch ex As Exception
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Escapes text for a JavaScript string literal in either quote style; a null value is treated
    ''' as an empty string.
    ''' </summary>
    Private Shared Function JsStringEncode(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In If(value, "")
            Dim code As Integer = AscW(c)
            ' Backslash is handled first in the chain, so the backslashes added for quotes below
            ' are never escaped a second time.
            If c = "\"c Then
                sb.Append("\\")
            ElseIf c = "'"c Then
                sb.Append("\'")
            ElseIf c = """"c Then
                sb.Append("\""")
            ElseIf code < 32 OrElse c = "<"c OrElse c = ">"c OrElse c = "&"c OrElse code = &H2028 OrElse code = &H2029 Then
                sb.Append("\u").Append(code.ToString("x4"))
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Gives a bare number when the text parses as one, and otherwise a quoted, escaped string, so
    ''' the data array stays valid for text and empty cells.
    ''' </summary>
    Private Shared Function JsNumberLiteral(value As String) As String
        Dim text As String = If(value, "").Trim()
        Dim number As Double
        ' Invariant culture is tried first, then the user's culture. Float style allows no
        ' thousands separators, so "1,5" fails the first parse but gives 1.5 under a comma-decimal
        ' culture.
        If Double.TryParse(text, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, number) OrElse
           Double.TryParse(text, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.CurrentCulture, number) Then
            ' Round-trip format with invariant culture always writes a dot as the decimal
            ' separator, which JavaScript needs, and keeps full precision.
            Return number.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
        End If
        ' Text that is not a number, including an empty cell, is passed on as a string literal
        ' such as ''.
        Return "'" & JsStringEncode(text) & "'"
    End Function
#End Region



End Class
