' Builds an ECharts pictorial bar chart from the active sheet and runs it in a browser control.
' Rows 5 through DataNum supply a category from column 2, an image name from column 3 and a value
' from column 4. Each part of the chart option (axes, series, title, grid, toolbox, zoom,
' animation, visual map) is assembled as JavaScript text from module-level settings. The parts are
' joined into one option script, placed after myChart and sent to either the chart window or the
' side pane. JsNumberText turns cell values into numeric literals for that script and falls back
' to quoted text.
Imports DataCharts.Module_DataCharts

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    '生成柱形图
    Private Sub ChartsMaker_Pictorial_A()

        ' Any exception while building or sending the script lands in the Catch below, which
        ' closes the progress window and shows the message instead of letting the error reach the
        ' host.
        Try
            ' Starts empty because the loop below puts a comma before every entry, and that first
            ' comma is removed afterwards.
            Dim chartCategories As String = ""
            Dim chartTitle As String
            Dim chartXAxis As String
            Dim chartYAxis As String
            Dim chartStack As String
            Dim chartTool As String
            Dim chartDataZoom As String
            Dim chartVisualMap As String
            Dim chartAnimation As String
            Dim chartGrid As String
            Dim chartOption As String

            ' The bar spans 0 to DataNum so the row index can be written to it directly; it only
            ' advances in the series loop, not during the category loop.
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            processWin.ProgressBar.Maximum = DataNum

            Dim chartPictorial As String
            Dim chartSeries As String
            Dim chartArea As String
            Dim chartSymbols As String

            ' Each category is wrapped in single quotes after JsStringText, so rows A, B, C give
            ' ",'A','B','C'".
            For RowI As Integer = 5 To DataNum
                '生成X轴数据
                chartCategories = chartCategories & ",'" & JsStringText(Sheet.Cells(RowI, 2).Value) & "'"

            Next
            ' Drops the leading comma, turning ",'A','B','C'" into "'A','B','C'". When DataNum is
            ' below 5 the loop never runs, the length passed to Right is -1, and the resulting
            ' exception ends up in the Catch.
            chartCategories = Right(chartCategories, Len(chartCategories) - 1)

            '生成X轴
            If xAxis_AutoValue = True Then
                ' With automatic scaling the category axis carries no min, max or splitNumber, so
                ' ECharts fits the range itself; the other branch adds them from the user
                ' settings.
                chartXAxis = "xAxis: [{type: 'category',position: '" & xAxis_Pos &
                "',name: '" & xAxis_Name & "',data : [" & chartCategories & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: true,axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            Else
                chartXAxis = "xAxis: [{type: 'category',position: '" & xAxis_Pos &
                     "',name: '" & xAxis_Name & "',min: " & xAxis_MinValue & ",max: " & xAxis_MaxValue &
                     ",splitNumber: " & xAxis_SplitNum & ",data : [" & chartCategories & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: true,axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            End If


            '生成y轴
            If yAxis_AutoValue = True Then
                ' The value axis follows the same rule: automatic mode leaves out min, max and
                ' splitNumber.
                chartYAxis = "yAxis: [{type: 'value',position: '" & yAxis_Pos &
                     "',name: '" & yAxis_Name & "',
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: true,axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            Else
                chartYAxis = "yAxis: [{type: 'value',position: '" & yAxis_Pos &
                     "',name: '" & yAxis_Name & "',min: " & yAxis_MinValue & ",max: " & yAxis_MaxValue & ",splitNumber: " & yAxis_SplitNum & ",
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: true,axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            End If


            '是否堆积
            If stackShowB = True Then
                chartStack = "stack: '总量',"
            Else
                chartStack = ""
            End If

            '是否面积柱形图
            If AreaShow = True Then
                chartArea = "areaStyle: {normal: {}},"
            Else
                chartArea = ""
            End If

            '生成系列数据
            chartSymbols = ""
            For RowI As Integer = 5 To DataNum

                '生成系列数据
                chartSymbols = chartSymbols & ",{value: " & JsNumberText(Sheet.Cells(RowI, 4).Value) &
                    ",symbol: " & "'image://C:/DataCharts/Images/" & JsStringText(Sheet.Cells(RowI, 3).text) & ".png'}"

                ' Row indices run from 5 to DataNum, which stays inside the bar's 0 to DataNum
                ' range set above.
                processWin.ProgressBar.Value = RowI
                ' Lets the progress window repaint while the UI thread is busy in this loop.
                Application.DoEvents()
            Next

            ' Strips the leading comma in the same way as the category list; with no rows the
            ' length is -1 and Right throws.
            chartSymbols = Right(chartSymbols, chartSymbols.Length - 1)
            ' One pictorialBar series named Data holds all items. symbolRepeat and barWidth come
            ' from PSymbolType and PBarWidth, and label visibility, position and font size come
            ' from the data label settings.
            chartPictorial = "{type:'pictorialBar'," & " symbolRepeat: " & PSymbolType & ",itemStyle: {emphasis: {opacity: 1},normal: {opacity: 0.8,label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}},
            name:'Data', barWidth: " & PBarWidth & ",data:[" & chartSymbols & "]}"

            chartSeries = "series : [" & vbCrLf & chartPictorial & "]"

            '生成标题
            chartTitle = "title: {show: " & TitleShow & ", " & "text: '" & JsStringText(Sheet.Range("A1").Text) & "'," &
                "subtext: '" & JsStringText(Sheet.Range("B2").Text) & "'," &
                "x: '" & Title_PosX & "', " &
                "y: '" & Title_PosY & "',padding: " & TitlePadding & "," & "itemGap: " & TitleItemGap & "," & "textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"

            '生成绘图区域
            chartGrid = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"

            '生成工具栏
            chartTool = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " & ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"

            '生成缩放条数据
            chartDataZoom = "dataZoom: [{show: " & ZoomShow & ",type: 'slider',xAxisIndex: 0},{show: " & ZoomShow & ",type: 'slider',yAxisIndex: 0}],"

            '生成动画属性
            chartAnimation = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType &
                "',animation: " & InitialAnimation & ","

            '生成视觉映射数据
            If VisualMapShow = True Then
                ' Any type other than "continuous" produces a piecewise map using
                ' VisualMapSplitNum; when the map is switched off, the key is left out altogether.
                If VisualMapType = "continuous" Then
                    chartVisualMap = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    chartVisualMap = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                chartVisualMap = ""
            End If

            ' The title text comes from cells A1 and B2, and the grid edges are written as
            ' percentages. The assembled object is assigned to a script variable named option,
            ' which the setOption call appended next refers to, so the two names must stay in
            ' step.
            chartOption = "option = {" & chartTitle & chartTool & chartGrid & chartDataZoom & chartVisualMap & chartAnimation &
                "tooltip: {trigger: 'axis'}," & chartXAxis & chartYAxis & chartSeries & "};"


            ' myChart is placed in front so its script runs before option is defined and applied
            ' in the same evaluation.
            strHtmlCode = myChart & chartOption & "myChart.setOption(option); "

            '显示文件或侧面板
            If Btn_ChartWin.Pressed = True Then
                ' The pressed state of Btn_ChartWin picks the target: the separate chart window
                ' when pressed, otherwise the side pane.
                ChartWin.WebBrowser.EvalScript(strHtmlCode)
            Else
                ChartsPane.WebBrowser.EvalScript(strHtmlCode)
            End If
            ' The progress window is closed here on success and in the Catch on failure, so it
            ' does not stay open in either case.
            processWin.Close()
        Catch ex As Exception
            processWin.Close()
            '显示错误信息
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Converts a cell value to a JavaScript number literal using the invariant culture, so a
    ''' decimal point is expected whatever the machine's regional settings.
    ''' </summary>
    Private Shared Function JsNumberText(ByVal value As Object) As String
        ' Nothing is treated as empty text, and surrounding spaces are trimmed before parsing.
        Dim s As String = If(value Is Nothing, "", Convert.ToString(value)).Trim()
        Dim d As Double
        ' NumberStyles.Float accepts a sign, a decimal point and an exponent but not thousands
        ' separators, so "1e3" parses while "1,000" does not.
        If Double.TryParse(s, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, d) Then
            ' The "R" format keeps enough digits to round-trip, so "1e3" becomes 1000 and "3.50"
            ' becomes 3.5.
            Return d.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
        End If
        ' Text that fails to parse is emitted as a quoted JavaScript string rather than a bare
        ' token; for example, "1,000" becomes '1,000'.
        Return "'" & JsStringText(s) & "'"
    End Function

End Class
