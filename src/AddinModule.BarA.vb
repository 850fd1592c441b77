' Builds an ECharts bar-chart script from the worksheet layout and runs it in the add-in's
' embedded browser. ChartsMaker_Bar_A reads series names from row 4 starting at column C, category
' labels from column B for rows 5 to DataNum, and the values under each series name. It then joins
' these with the module's shared chart settings into JavaScript option fragments. JsValue turns
' each data cell into a JavaScript literal. The finished script is stored in strHtmlCode and
' evaluated in ChartWin or ChartsPane while processWin shows progress.
Imports AddinExpress
Imports AddinExpress.MSO
Imports AddinExpress.XL
Imports DevExpress.XtraEditors
Imports Excel = Microsoft.Office.Interop.Excel
Imports EO.WebBrowser
Imports System.Globalization

Partial Public Class AddinModule
    Inherits ADXAddinModule

#Region "图表1 柱状图"
    Private Sub ChartsMaker_Bar_A()
        Try
            ' CountA returns how many cells in row 4 are non-empty; the loops below use that count
            ' as the last column number, starting from column 3.
            Dim ColNum As Integer = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4")) '匹配数据所在列    
            processWin = New processWin()
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            ' The bar's Value is set to column numbers no larger than ColNum, so taking the larger
            ' of DataNum and ColNum keeps each assignment within range.
            processWin.ProgressBar.Maximum = Math.Max(DataNum, ColNum)
            Dim echartStr As String

            Dim xAxisStr As String
            Dim yAxisStr As String
            Dim seriesStr As String
            Dim optionStr As String
            Dim titleStr As String
            Dim gridStr As String
            Dim toolboxStr As String
            Dim legendStr As String
            Dim dataZoomStr As String
            Dim visualMapStr As String
            Dim animationStr As String
            Dim areaStr As String
            Dim stackStr As String
            Dim seriesItems As String
            Dim dataStr As String
            legendtmpStr = ""
            ' Each series name is prefixed with a comma, so headers "A" and "B" in C4:D4 build
            ' ",'A','B'".
            For i As Integer = 3 To ColNum
                legendtmpStr = legendtmpStr & ",'" & JsText(Sheet.Cells(4, i).Text) & "'"
            Next

            ' Right drops only the leading comma, giving "'A','B'"; if no column from 3 onward was
            ' read, the string is empty, the length becomes -1, Right throws, and the Catch below
            ' reports it.
            legendStr = Right(legendtmpStr, legendtmpStr.Length - 1)
            legendStr = String.Concat("legend: {show : ", LegendShow, " , data:[", legendStr, "],selectedMode: '", LegendSelectType, "',x: '", Legend_PosX, "',y: '", Legend_PosY,
                               "',orient: '", Legend_PosType, "',padding: ", LegendPadding, ",itemWidth: ", LegendWidth, ",itemHeight: ", LegendHeight, ",itemGap: ", LegendGap, ",textStyle: {fontSize: ", LegendFontSize, "}},")

            xAxisStr = ""
            ' Category labels use the cell Value, while the legend uses the displayed Text.
            For i As Integer = 5 To DataNum
                xAxisStr = xAxisStr & ",'" & JsText(Sheet.Cells(i, 2).Value) & "'"
            Next
            xAxisStr = Right(xAxisStr, Len(xAxisStr) - 1)
            ' With automatic scaling, min, max and splitNumber are left out so ECharts picks them;
            ' otherwise the stored limits are written in.
            If xAxis_AutoValue Then
                xAxisStr = String.Concat("xAxis: [{type: 'category',position: '", xAxis_Pos, "',name: '", xAxis_Name, "',data : [", xAxisStr, "],nameTextStyle: {fontSize: ", xAxis_NameSize, "},
            boundaryGap: ", xAxis_Gap, ",axisTick: {show: ", xAxis_TickShow, "},axisLine: {show: ", xAxis_LineShow, ",lineStyle: {width: ", xAxis_LineWidth, "}},
            axisLabel: {show: ", xAxis_LableShow, ",interval: ", xAxis_LableGap, ",rotate: ", xAxis_LableAngle, ",margin: ", xAxis_LLGap, ",textStyle: {fontSize: ", xAxis_LableFontSize,
                       "}},
            splitLine: {show: ", xAxis_GridShow, ",lineStyle: {width: ", xAxis_GridWidth, ",type: '", xAxis_GridType, "'}},splitArea: {show: ", xAxis_RegionShow, "}}],")
            Else
                xAxisStr = String.Concat("xAxis: [{type: 'category',position: '", xAxis_Pos, "',name: '", xAxis_Name, "',min: ", xAxis_MinValue, ",max: ", xAxis_MaxValue, ",splitNumber: ", xAxis_SplitNum, ",data : [", xAxisStr, "],nameTextStyle: {fontSize: ", xAxis_NameSize, "},
            boundaryGap: ", xAxis_Gap, ",axisTick: {show: ", xAxis_TickShow, "},axisLine: {show: ", xAxis_LineShow, ",lineStyle: {width: ", xAxis_LineWidth, "}},
            axisLabel: {show: ", xAxis_LableShow, ",interval: ", xAxis_LableGap, ",rotate: ", xAxis_LableAngle, ",margin: ", xAxis_LLGap, ",textStyle: {fontSize: ", xAxis_LableFontSize,
                       "}},
            splitLine: {show: ", xAxis_GridShow, ",lineStyle: {width: ", xAxis_GridWidth, ",type: '", xAxis_GridType, "'}},splitArea: {show: ", xAxis_RegionShow, "}}],")
            End If
            ' Same choice for the value axis as for the category axis above.
            If yAxis_AutoValue Then
                yAxisStr = String.Concat("yAxis: [{type: 'value',position: '", yAxis_Pos, "',name: '", yAxis_Name, "',
            nameTextStyle: {fontSize: ", yAxis_NameSize, "},boundaryGap: ", yAxis_Gap, ",axisTick: {show: ", yAxis_TickShow, "},axisLine: {show: ", yAxis_LineShow, ",lineStyle: {width: ", yAxis_LineWidth,
                       "}},
            axisLabel: {show: ", yAxis_LableShow, ",interval: ", yAxis_LableGap, ",rotate: ", yAxis_LableAngle, ",margin: ", yAxis_LLGap, ",textStyle: {fontSize: ", yAxis_LableFontSize, "}},
            splitLine: {show: ", yAxis_GridShow, ",lineStyle: {width: ", yAxis_GridWidth, ",type: '", yAxis_GridType, "'}},splitArea: {show: ", yAxis_RegionShow, "}}],")
            Else
                yAxisStr = String.Concat("yAxis: [{type: 'value',position: '", yAxis_Pos, "',name: '", yAxis_Name, "',min: ", yAxis_MinValue, ",max: ", yAxis_MaxValue, ",splitNumber: ", yAxis_SplitNum, ",
            nameTextStyle: {fontSize: ", yAxis_NameSize, "},boundaryGap: ", yAxis_Gap, ",axisTick: {show: ", yAxis_TickShow, "},axisLine: {show: ", yAxis_LineShow, ",lineStyle: {width: ", yAxis_LineWidth, "}},
            axisLabel: {show: ", yAxis_LableShow, ",interval: ", yAxis_LableGap, ",rotate: ", yAxis_LableAngle, ",margin: ", yAxis_LLGap, ",textStyle: {fontSize: ", yAxis_LableFontSize, "}},
            splitLine: {show: ", yAxis_GridShow, ",lineStyle: {width: ", yAxis_GridWidth, ",type: '", yAxis_GridType, "'}},splitArea: {show: ", yAxis_RegionShow, "}}],")
            End If

            ' Giving every series the same stack name makes ECharts pile the bars of each category
            ' on top of one another instead of placing them side by side.
            If stackShowB Then
                stackStr = "stack: '总量',"
            Else
                stackStr = ""
            End If
            If AreaShow Then
                areaStr = "areaStyle: {normal: {}},"
            Else
                areaStr = ""
            End If

            seriesItems = ""
            ' One series per column; the inner loop walks the same rows 5 to DataNum as the axis
            ' labels, so the n-th data point lines up with the n-th category.
            For i As Integer = 3 To ColNum
                dataStr = ""
                For j As Integer = 5 To DataNum
                    ' Uses the stored value, so cell formatting such as "1,234" or "12%" does not
                    ' turn a number into a quoted string; text still goes in quoted.
                    dataStr = dataStr & "," & JsValue(Sheet.Cells(j, i).Value)
                    ' DoEvents lets the progress window repaint while long sheets are read.
                    Application.DoEvents()
                Next

                processWin.ProgressBar.Value = i
                dataStr = Right(dataStr, dataStr.Length - 1)
                ' Each item starts with a comma and a line break; the Right call after the loop
                ' strips only that first comma, leaving the line break in place.
                seriesItems = String.Concat(seriesItems, ",
{type:'", ChartTypeB, "',", stackStr, "itemStyle: {normal: {label: {textStyle: {fontSize: ", LableFontSize, "},show: ", DataLableShow, ",position: '", DataLablePos, "'}}},
            name:'", JsText(Sheet.Cells(4, i).text), "', barGap: '", Bar_DisTong, "%',barCategoryGap: '", DisBTong, "%',barWidth: ", BarWidth, ",data:[", dataStr, "]}")
                Application.DoEvents()
            Next
            seriesItems = Right(seriesItems, seriesItems.Length - 1)
            seriesStr = String.Concat("series : [
", seriesItems, "]")
            ' The chart title comes from the text of A1 and the subtitle from B2.
            titleStr = String.Concat("title: {show: ", TitleShow, ", text: '", JsText(Sheet.Range("A1").Text), "',subtext: '", JsText(Sheet.Range("B2").Text), "',x: '", Title_PosX, "', y: '", Title_PosY, "',padding: ", TitlePadding, ",itemGap: ", TitleItemGap, ",textStyle: {
            fontSize: ", TitleTextSize, "},subtextStyle: {fontSize: ", TitleSubTextSize, "}},")
            gridStr = String.Concat("grid: {y: '", View_LeftUpY, "%', x: '", View_LeftUpX, "%',x2: '", View_RightBottomX, "%',y2: '", View_RightBottomY, "%'},")
            toolboxStr = String.Concat("toolbox: {show : ", ToolShow, ",orient: '", Tool_PosType, "',x: '", Tool_PosX, "',y: '", Tool_PosY, "',feature : {dataZoom: {show: ", ToolZoom, "},magicType : {show: ", ToolMagic,
                               ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: ", ToolRestore, "}}},")
            ' Two sliders are declared, one on the category axis and one on the value axis, both
            ' switched by the same ZoomShow setting.
            dataZoomStr = String.Concat("dataZoom: [{show: ", ZoomShow, ",type: 'slider',xAxisIndex: 0},{show: ", ZoomShow, ",type: 'slider',yAxisIndex: 0}],") '放大缩小
            animationStr = String.Concat("animationDuration : ", AnimationTime, ", animationEasing: '", AnimationType, "',animation: ", InitialAnimation, ",")
            ' When the visual map is off, its fragment is empty and drops out of the option
            ' object.
            If VisualMapShow Then
                If VisualMapType = "continuous" Then
                    visualMapStr = String.Concat("visualMap: {show: ", VisualMapShow, ",type: 'continuous',calculable: true,min: ", VisualMapMinValue, ",max: ", VisualMapMaxValue,
                                       ",text:['", VisualMapTopLabel, "','", VisualMapBottomLabel, "']},")
                Else
                    visualMapStr = String.Concat("visualMap: {show: ", VisualMapShow, ",type: 'piecewise',min: ", VisualMapMinValue, ",max: ", VisualMapMaxValue, ",splitNumber: ", VisualMapSplitNum, "},")
                End If
            Else
                visualMapStr = ""
            End If
            ' Every fragment except the series ends with a comma, so joining them in this order
            ' yields a single object literal assigned to option.
            optionStr = String.Concat("option = {", titleStr, toolboxStr, legendStr, gridStr, dataZoomStr, visualMapStr, animationStr, "tooltip: {trigger: 'axis'},", xAxisStr, yAxisStr, seriesStr, "};")
            ' The script starts with myChart and ends by passing option to myChart.setOption, so
            ' the front-end chart object must be named myChart.
            echartStr = String.Concat(myChart, optionStr, "myChart.setOption(option); ")
            strHtmlCode = echartStr

            ' The pressed state of Btn_ChartWin chooses whether the chart appears in the separate
            ' chart window or in the task pane.
            If Btn_ChartWin.Pressed Then
                ChartWin.WebBrowser.EvalScript(echartStr) '在EO.WebBrowser中，前端JS控件名要改为myChart才能正确生成图表
            Else
                ChartsPane.WebBrowser.EvalScript(echartStr) '在EO.WebBrowser中，前端JS控件名要改为myChart才能正确生成图表
            End If

            processWin.Close()
        Catch ex As Exception
            ' The progress window is closed on failure too, so it does not stay open behind the
            ' error message.
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Turns one cell value into the text of a JavaScript array element: numbers stay bare, other
    ''' text is quoted.
    ''' </summary>
    Private Shared Function JsValue(ByVal value As Object) As String
        Dim text As String = If(value Is Nothing OrElse TypeOf value Is DBNull, "", CStr(value))
        Dim number As Double
        ' Nothing, DBNull and empty text give an empty string, which leaves an empty slot in the
        ' array; values 1, blank, 3 give "1,,3".
        If text.Length = 0 Then Return text
        ' NumberStyles.Float accepts a sign, a decimal point, an exponent and surrounding spaces
        ' but not thousands separators, so "1e3" becomes 1000. The "R" format writes back a
        ' round-trip form with an invariant decimal point.
        If Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, number) Then Return number.ToString("R", CultureInfo.InvariantCulture)
        ' Anything that does not parse as a number is passed through JsText and wrapped in single
        ' quotes, as the series names are.
        Return "'" & JsText(text) & "'"
    End Function
#End Region

End Class
