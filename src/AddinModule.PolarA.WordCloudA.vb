' Builds ECharts option scripts from the active worksheet for a polar chart and a word cloud, then
' runs each script in a browser control. Both methods read labels and values from row 5 down to
' DataNum. They join JavaScript object literals with styling values held in module fields, prefix
' the result with myChart and keep it in strHtmlCode. Btn_ChartWin decides whether the script is
' evaluated in ChartWin or in ChartsPane. Cell text goes through ToJsText and cell values through
' ToJsValue before they are placed in the script, and a progress window is opened first and closed
' on both success and failure.
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region " 各类别图表函数 "
    ''' <summary>
    ''' Makes one series for each column from 3 to DataXNum and one angle-axis category for each row
    ''' from 5 to DataNum, drawn as ChartTypeB on polar coordinates.
    ''' </summary>
    Private Sub ChartsMaker_Polar_A()
        Try
            ' The non-blank count also serves as the last series column, so it lines up only when
            ' row 4 is filled without gaps from column A.
            Dim DataXNum As Integer = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4")) 'X轴数据数目
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            ' The bar is later advanced by column index, so its Maximum takes the larger of the
            ' row and column counts.
            processWin.ProgressBar.Maximum = Math.Max(DataNum, DataXNum)
            Dim categories As String, echartStr As String, dataStr As String, legend As String, title As String, series As String, grid As String, seriesItems As String, toolbox As String, stack As String, optionStr As String, visualMap As String, Areas As String, angleAxis As String, radiusAxis As String
            legendtmpStr = ""
            For i = 3 To DataXNum
                ' Every name gets a leading comma, giving for example ",'A','B'", and the Right
                ' call below strips the first character.
                legendtmpStr = legendtmpStr & ",'" & ToJsText(Sheet.Cells(4, i).Text) & "'"
            Next
            legend = Right(legendtmpStr, legendtmpStr.Length - 1)
            legend = "legend: {show : " + LegendShow + " , data:[" + legend + "],selectedMode: '" + LegendSelectType + "',x: '" + Legend_PosX + "',y: '" + Legend_PosY + "',orient: '" + Legend_PosType + "',padding: " & LegendPadding & ",itemWidth: " & LegendWidth & ",itemHeight: " & LegendHeight & ",itemGap: " & LegendGap & ",textStyle: {fontSize: " & LegendFontSize & "}},"
            '创建列的数据("Column Data")
            categories = ""
            For i = 5 To DataNum
                ' Categories use Value rather than Text, so they appear in their .NET string form
                ' and not in the sheet's display format; an empty cell becomes an empty string.
                categories = categories & ",'" & ToJsText(Convert.ToString(Sheet.Cells(i, 2).Value)) & "'"
            Next
            categories = Right(categories, Len(categories) - 1)
            ' Categories sit on the angle axis and reuse the xAxis_ settings, while radiusAxis and
            ' polar are left empty so ECharts applies its defaults.
            angleAxis = "angleAxis: [{type: 'category',data : [" + categories + "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " + xAxis_Gap + ",axisTick: {show: " + xAxis_TickShow + "},axisLine: {show: " + xAxis_LineShow + ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " + xAxis_LableShow + ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " + xAxis_GridShow + ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " + xAxis_RegionShow + "}}],"

            radiusAxis = "radiusAxis: {},polar: {},"

            '堆叠("Stack")
            If stackShowB Then
                ' Giving every series the same stack name makes ECharts pile their values on top
                ' of each other.
                stack = "stack: '总量',"
            Else
                stack = ""
            End If
            '区域("Area")
            If AreaShow Then
                Areas = "areaStyle: {normal: {}}," 'Area
            Else
                Areas = ""
            End If
            seriesItems = ""
            For j = 3 To DataXNum
                '系列("Series")
                dataStr = ""
                For i = 5 To DataNum
                    ' Value is the stored number, so a number format with separators or symbols
                    ' does not make ToJsValue quote the cell.
                    dataStr = dataStr & "," & ToJsValue(Convert.ToString(Sheet.Cells(i, j).Value))
                    ' DoEvents lets the progress window repaint during long loops over the cells.
                    System.Windows.Forms.Application.DoEvents()
                Next
                ' The value here is a column index, within the bar's Maximum.
                processWin.ProgressBar.Value = j
                dataStr = Right(dataStr, dataStr.Length - 1)
                ' coordinateSystem 'polar' ties the series to the polar component, and its name is
                ' the same row-4 text used in the legend, so clicking a legend entry toggles this
                ' series.
                seriesItems = seriesItems & ",
{type:'" + ChartTypeB + "'," + stack + "itemStyle: {normal: {label: {textStyle: {fontSize: " & LableFontSize & "},show: " + DataLableShow + ",position: '" + DataLablePos + "'}}},coordinateSystem: 'polar',
            name:'" & ToJsText(Sheet.Cells(4, j).text) & "', barGap: '" & Bar_DisTong & "%',barCategoryGap: '" & DisBTong & "%',barWidth: " & BarWidth & ",data:[" & dataStr & "]}"
                System.Windows.Forms.Application.DoEvents()
            Next
            ' Drops the comma before the first series object.
            seriesItems = Right(seriesItems, Len(seriesItems) - 1)
            series = "series : [
" & seriesItems & "]"
            '标题("Title")
            title = "title: {show: " & TitleShow & ", text: '" & ToJsText(Sheet.Range("A1").Text) & "',subtext: '" & ToJsText(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"
            '网格("Grid")
            grid = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"
            '工具箱("Toolbox")
            toolbox = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " & ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"
            '动画设置("Initial Animation")
            Dim AnimationSet As String = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","
            '视觉映射("Visual Map")
            If VisualMapShow Then
                ' Only the exact string "continuous" selects a continuous map; any other type
                ' gives the piecewise form.
                If VisualMapType = "continuous" Then
                    'Continuous
                    visualMap = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    'Piecewise
                    visualMap = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                visualMap = ""
            End If
            '整体样式("Simplify")
            optionStr = "option = {" + title + toolbox + legend + grid + visualMap + AnimationSet + "tooltip: {trigger: 'axis'}," + angleAxis + radiusAxis + series + "};"
            ' The setOption call at the end needs a myChart object, which must come from the
            ' prefix or from the page.
            echartStr = myChart + optionStr + "myChart.setOption(option); "
            ' The generated script is also kept in strHtmlCode.
            strHtmlCode = echartStr
            ' The Pressed state of the ribbon toggle picks the target: the separate chart window
            ' or the task pane.
            If Btn_ChartWin.Pressed Then
                ChartWin.WebBrowser.EvalScript(echartStr)
            Else
                ChartsPane.WebBrowser.EvalScript(echartStr)
            End If
            processWin.Close()
        Catch ex As Exception
            ' The progress window is closed here as well, so it is not left open after an error.
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses column B as the words and column C as their weights, rows 5 to DataNum.
    ''' </summary>
    Private Sub ChartsMaker_WordCloud_A()
        Try
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            processWin.ProgressBar.Maximum = DataNum
            Dim echartStr As String, dataStr As String = "", title As String, series As String, grid As String, toolbox As String, optionStr As String, visualMap As String, Mask As String, Mask_Pic As String
            ' "none" means the cloud has no mask shape. Any other value names a PNG in the Masks
            ' folder, which is embedded as a base64 data URL so the script needs no file access. A
            ' missing file throws, and the Catch reports it.
            Select Case MaskType
                Case "none"
                    Mask = ""
                    Mask_Pic = ""
                Case Else
                    Mask_Pic = "var maskImage = new Image();
                maskImage.src = 'data:image/png;base64," & Convert.ToBase64String(My.Computer.FileSystem.ReadAllBytes("C:/DataCharts/Masks/" & MaskType & ".png")) & "';"
                    Mask = "maskImage:maskImage,"
            End Select

            For i = 5 To DataNum
                dataStr = dataStr & ",{name: '" & ToJsText(Sheet.Cells(i, 2).text) & "',value: " & ToJsValue(Convert.ToString(Sheet.Cells(i, 3).Value)) & "}"
                ' The bar value is the row index i, which stays within Maximum = DataNum.
                processWin.ProgressBar.Value = i
                System.Windows.Forms.Application.DoEvents()
            Next
            dataStr = Right(dataStr, dataStr.Length - 1)
            ' The color function picks each RGB part between 0 and 200 on every render, so word
            ' colors change from draw to draw and never reach pure white.
            series = "{type:'wordCloud'," + Mask + "sizeRange: [" + CloudFontSizeMin + ", " + CloudFontSizeMax + "],
        textRotation: [0, 45, 90, -45],
        textPadding: 0,
        textStyle: {
            normal: {
                color: function() {
                    return 'rgb(' + [
                        Math.round(Math.random() * 200),
                        Math.round(Math.random() * 200),
                        Math.round(Math.random() * 200)
                    ].join(',') + ')';
                }
            },
            emphasis: {
                shadowBlur: 10,
                shadowColor: '#E33'
            }
        },data:[" + dataStr + "]"
            ' Drops the opening brace, leaving "type:'wordCloud',...,data:[...]"; the next line
            ' wraps that back inside "series : {...}".
            series = Right(series, series.Length - 1)
            optionStr = "series : {
" + series + "}" 'Simplify
            ' The title reads A1 as the main text and B2 as the subtext, the same as in the polar
            ' chart.
            title = "title: {show: " & TitleShow & ", text: '" & ToJsText(Sheet.Range("A1").Text) & "',subtext: '" & ToJsText(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"
            '网格样式("Grid")
            grid = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"

            '工具箱("Toolbox")
            toolbox = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " & ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"

            '动画设置("Initial Animation")
            Dim AnimationSet As String = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","

            '视觉映射("Visual Map")
            If VisualMapShow Then
                If VisualMapType = "continuous" Then
                    'Continuous
                    visualMap = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    'Piecewise
                    visualMap = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                visualMap = ""
            End If
            ' The word cloud option has no legend, axes or animation settings, only title,
            ' toolbox, grid, visualMap and the series.
            optionStr = Mask_Pic & "option = {" + title + toolbox + grid + visualMap + optionStr + "};"
            echartStr = myChart + optionStr + "myChart.setOption(option); "
            strHtmlCode = echartStr
            If Btn_ChartWin.Pressed Then
                ChartWin.WebBrowser.EvalScript(echartStr)
            Else
                ChartsPane.WebBrowser.EvalScript(echartStr)
            End If
            processWin.Close()
        Catch ex As Exception
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns text into something that fits inside a single- or double-quoted JavaScript literal.
    ''' Nothing gives an empty string.
    ''' </summary>
    Private Shared Function ToJsText(value As String) As String
        If value Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder(value.Length)
        For Each c As Char In value
            Dim code As Integer = AscW(c)
            If code < 32 OrElse code = &H2028 OrElse code = &H2029 OrElse "\'""<>&".IndexOf(c) >= 0 Then
                sb.Append("\u").Append(code.ToString("x4"))
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' An empty cell reaches here as an empty string, which fails to parse and comes out as ''.
    ''' </summary>
    Private Shared Function ToJsValue(value As String) As String
        Dim number As Double
        ' Text that parses as a number under invariant culture goes in bare, written in its
        ' round-trip form, so 3.5 stays 3.5 and 010 becomes 10 rather than an octal literal.
        ' Anything else is quoted, so 1,5 or abc become strings. Float style has no thousands
        ' flag, so 1,234 is quoted too.
        If Double.TryParse(value, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, number) Then
            Return number.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" & ToJsText(value) & "'"
    End Function

#End Region

End Class
