' Builds an ECharts line chart from the active sheet and runs it in an embedded browser.
' ChartsMaker_Line_B reads series names from row 4, category labels from column B and values from
' rows 5 through DataNum. It assembles each part of the option object as a JavaScript text
' fragment from many shared setting fields. JsText escapes every cell text before it enters a
' single-quoted script literal. The finished script is kept in strHtmlCode and evaluated in
' ChartWin or ChartsPane, while processWin shows progress and is closed on both the success and
' the error path.
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Private Sub ChartsMaker_Line_B() '创建折线图
        Try
            ' CountA counts the non-empty cells of row 4, and the result is used as the last
            ' series column, so row 4 must be filled from column A with no gaps; with A4 through
            ' E4 filled it gives 5, and columns C, D and E become three series.
            Dim DataCol As Integer = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4")) '获取系列名列数
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            ' The first loop below sets Value to row numbers up to DataNum and the second to
            ' column numbers up to DataCol, so the maximum takes the larger of the two to cover
            ' both loops.
            processWin.ProgressBar.Maximum = Math.Max(DataNum, DataCol)
            legendtmpStr = ""
            ' Each name is added with a leading comma, which the Right call after the loop strips;
            ' with fewer than three columns the string stays empty, Right gets a length of -1 and
            ' throws, and the Catch reports it.
            For i As Integer = 3 To DataCol
                legendtmpStr = legendtmpStr + ",'" & JsText(Sheet.Cells(4, i).Text) & "'"
            Next
            Dim legendStr As String = Right(legendtmpStr, legendtmpStr.Length - 1)
            ' Every fragment ends in a comma so the fragments can simply be joined inside the
            ' option object.
            legendStr = "legend: {show : " & LegendShow & " , data:[" & legendStr & "],selectedMode: '" & LegendSelectType & "',x: '" & Legend_PosX & "',y: '" & Legend_PosY & "',orient: '" & Legend_PosType & "',padding: " & LegendPadding & ",itemWidth: " & LegendWidth & ",itemHeight: " & LegendHeight & ",itemGap: " & LegendGap & ",textStyle: {fontSize: " & LegendFontSize & "}},"

            Dim XValueStr, xAxisStr, yAxisStr, seriesItems, TitleStr, GridStr, ToolBoxStr, dataZoomStr, AnimationStr, VisualMapStr As String: Dim tmpStr As String
            XValueStr = ""
            For i As Integer = 5 To DataNum
                ' Category labels come from column B of each data row; DoEvents lets the progress
                ' window repaint during the long loop.
                XValueStr = XValueStr & ",'" & JsText(Sheet.Cells(i, 2).Value) & "'"
                processWin.ProgressBar.Value = i
                System.Windows.Forms.Application.DoEvents()
            Next
            XValueStr = Right(XValueStr, Len(XValueStr) - 1)
            ' The automatic branch leaves out min, max and splitNumber so ECharts picks the range
            ' itself; the other branch writes the stored bounds.
            If xAxis_AutoValue Then
                xAxisStr = "xAxis: [{type: 'category',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',data : [" & XValueStr & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            Else
                xAxisStr = "xAxis: [{type: 'category',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',min: " & xAxis_MinValue & ",max: " & xAxis_MaxValue & ",splitNumber: " & xAxis_SplitNum & ",data : [" & XValueStr & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            End If
            ' Same choice as for the x axis, applied to the value axis.
            If yAxis_AutoValue Then
                yAxisStr = "yAxis: [{type: 'value',position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            Else
                yAxisStr = "yAxis: [{type: 'value',position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',min: " & yAxis_MinValue & ",max: " & yAxis_MaxValue & ",splitNumber: " & yAxis_SplitNum & ",
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            End If

            Dim stackStr As String
            ' Every series gets the same stack name, so ECharts stacks all of them on top of each
            ' other.
            If stackShow Then stackStr = "stack: '总量'," Else stackStr = ""
            Dim AreaStyleStr As String
            ' An empty normal style fills the area under each line with default colors.
            If AreaShow Then AreaStyleStr = "areaStyle: {normal: {}}," Else AreaStyleStr = ""
            If Left(SymbolType, 1) = "z" Then SymbolType = "path://" & My.Computer.FileSystem.ReadAllText("C:\DataCharts\symbols\" & SymbolType & ".txt").Replace(vbCrLf, " ").Replace(vbLf, " ")

            seriesItems = ""
            ' The outer loop walks the series columns and the inner loop the data rows, so
            ' progress advances once per series.
            For i As Integer = 3 To DataCol
                tmpStr = ""
                For j As Integer = 5 To DataNum
                    ' The series values use the stored value, not the displayed text, so the
                    ' cell number format does not change what is plotted. Each value is emitted
                    ' as a quoted string.
                    tmpStr = tmpStr & ",'" & JsText(Sheet.Cells(j, i).Value) & "'"
                    System.Windows.Forms.Application.DoEvents()
                Next
                processWin.ProgressBar.Value = i
                ' Strips the leading comma; if DataNum is below 5 the list is empty and Right
                ' throws, as for the legend.
                tmpStr = Right(tmpStr, tmpStr.Length - 1)
                ' Each series sets step to 'start', so the lines are drawn as steps; the name
                ' repeats the row 4 text used in the legend so legend entries match their series.
                seriesItems = seriesItems & ",
{type:'" & ChartType & "'," & stackStr & "symbol: '" & SymbolType & "',symbolSize: " & symbolSize & ",
            smooth: " & LineCurve & ",itemStyle: {normal: {borderWidth: " & SymbolFrame & ",lineStyle: { width: " & LineWidth & "},label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}},
            symbolRotate: " & SymbolAngle & ",step: 'start',
            name:'" & JsText(Sheet.Cells(4, i).text) & "'," & AreaStyleStr & "data:[" & tmpStr & "]}"
                System.Windows.Forms.Application.DoEvents()
            Next

            seriesItems = Right(seriesItems, seriesItems.Length - 1)
            Dim seriesStr As String = "series : [
" & seriesItems & "]"

            ' The title is taken from A1 and the subtitle from B2, both as displayed text.
            TitleStr = "title: {show: " & TitleShow & ", text: '" & JsText(Sheet.Range("A1").Text) & "',subtext: '" & JsText(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"

            ' The four plot area edges are written as percentages of the chart size.
            GridStr = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"

            ToolBoxStr = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " & ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"

            ' Two slider zoom bars, one on the first x axis and one on the first y axis, are shown
            ' or hidden together by ZoomShow.
            dataZoomStr = "dataZoom: [{show: " & ZoomShow & ",type: 'slider',xAxisIndex: 0},{show: " & ZoomShow & ",type: 'slider',yAxisIndex: 0}],"
            AnimationStr = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","
            If VisualMapShow Then
                ' Any type other than continuous produces a piecewise map.
                If VisualMapType = "continuous" Then
                    VisualMapStr = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    VisualMapStr = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                VisualMapStr = ""
            End If
            ' The series fragment comes last because it is the only one without a trailing comma;
            ' an empty VisualMapStr simply drops the visual map.
            Dim optionstr As String = "option = {" & TitleStr & ToolBoxStr & legendStr & GridStr & dataZoomStr & VisualMapStr & AnimationStr & "tooltip: {trigger: 'axis'}," & xAxisStr & yAxisStr & seriesStr & "};"

            ' The script held in myChart is placed before the option, so setOption runs after it.
            Dim echartstr As String = myChart & optionstr & "myChart.setOption(option); "
            strHtmlCode = echartstr
            ' The pressed state of Btn_ChartWin chooses whether the separate window or the task
            ' pane receives the script.
            If Btn_ChartWin.Pressed Then
                ChartWin.WebBrowser.EvalScript(echartstr)
            Else
                ChartsPane.WebBrowser.EvalScript(echartstr)
            End If

            processWin.Close()
        Catch ex As Exception
            ' The progress window is closed on the error path too, before the message is shown.
            processWin.Close()
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Escapes text so it can sit inside a single-quoted JavaScript literal within an HTML page.
    ''' Cell values reach this method through implicit conversion, so a number 3.5 becomes "3.5",
    ''' and an empty cell, whose value is Nothing, becomes an empty string and is emitted as ''.
    ''' </summary>
    Private Shared Function JsText(text As String) As String
        If text Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder(text.Length)
        For Each c As Char In text
            Select Case c
                Case "\"c : sb.Append("\\")
                ' A quote, as in O'Neil, becomes O\'Neil so it does not end the literal.
                Case "'"c : sb.Append("\'")
                Case """"c : sb.Append("\""")
                Case ControlChars.Cr : sb.Append("\r")
                Case ControlChars.Lf : sb.Append("\n")
                Case Else
                    If AscW(c) < 32 OrElse AscW(c) = &H2028 OrElse AscW(c) = &H2029 OrElse c = "<"c OrElse c = ">"c Then
                        sb.Append("\u").Append(AscW(c).ToString("x4"))
                    Else
                        sb.Append(c)
                    End If
            End Select
        Next
        Return sb.ToString()
    End Function
End Class
