' Builds a horizontal bar chart script from the active sheet and sends it to a chart browser. Row
' 4 holds the series names from column 3 onward. Column 2, from row 5 to DataNum, holds the
' categories, and the cells between hold the values. Categories go on a category-type y axis and
' values on a value-type x axis, which is what makes the bars horizontal. Each chart section is
' built as a string fragment, the fragments are joined into one option object, and the result is
' evaluated in the popup window or the docked pane. A progress window stays open while the script
' is built and is closed on both the success path and the error path.
Imports AddinExpress.MSO
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Windows.Forms

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Private Sub ChartsMaker_Bar_B()     '后台制作bar图
        Try '用于尝试下列代码，如果有错就执行末尾的Catch代码

            '--------------定位相关需要变量----------------
            Dim yAxisStr, xAxisStr As String  '准备Y轴、X轴数组
            Dim dataStr As String
            Dim echartStr, optionStr As String    '最终脚本
            Dim seriesStr As String   '准备系列
            Dim stackStr, titleStr As String
            Dim seriesItems, gridStr As String
            Dim legendStr As String
            Dim animationStr As String   '准备整体动画
            Dim areaStr As String
            Dim toolboxStr As String
            Dim dataZoomStr As String
            Dim visualMap As String   '准备视觉映射
            Dim colCount As Integer
            ' CountA counts the non-empty cells of row 4, and the loops below use that count as
            ' the last column index, starting from column 3. For example, with A4:E4 all filled,
            ' colCount is 5 and columns 3 to 5 become three series.
            colCount = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4")) '计算总列数
            '------------------定位完毕-------------------
            processWin = New processWin        '生成实例化处理窗体
            processWin.Show()               '打开处理窗体
            processWin.ProgressBar.Minimum = 0     '设置进度条起点
            ' DataNum is the last data row number, not a count, because data starts at row 5. The
            ' series loop sets column indexes, so the bar reaches the larger of the two.
            processWin.ProgressBar.Maximum = Math.Max(DataNum, colCount)   ' 设置进度条终点  
            legendtmpStr = "" '全局变量，用于保存一下图例字符串。
            For i = 3 To colCount
                ' Each header is passed through JsText, wrapped in single quotes and given a
                ' leading comma. For example, headers Sales and Cost build ",'Sales','Cost'".
                legendtmpStr = legendtmpStr & ",'" & JsText(Sheet.Cells(4, i).Text) & "'"
            Next
            ' Drops the leading comma. If there is no series column, the length is -1, Right
            ' throws, and the Catch block reports the error. The same applies to the lists below.
            legendStr = Right(legendtmpStr, (legendtmpStr.Length - 1))   '去掉数组前的逗号
            ' The legend data comes from the same row 4 header text used for the series names, so
            ' each legend entry matches a series by name.
            legendStr = "legend: {show : " & LegendShow & " , data:[" & legendStr & "],selectedMode: '" & LegendSelectType & "',x: '" & Legend_PosX & "',y: '" & Legend_PosY & "',orient: '" & Legend_PosType & "',padding: " & LegendPadding & ",itemWidth: " & LegendWidth & ",itemHeight: " & LegendHeight & ",itemGap: " & LegendGap & ",textStyle: {fontSize: " & LegendFontSize & "}},"  '组装图例串完毕'

            xAxisStr = ""
            ' Categories use the cell Value rather than the displayed Text, so a date or number
            ' appears as stored, not as formatted.
            For j = 5 To DataNum
                xAxisStr = xAxisStr & ",'" & JsText(Sheet.Cells(j, 2).Value) & "'"
            Next
            xAxisStr = Right(xAxisStr, Len(xAxisStr) - 1)   '去掉数组前的逗号
            ' Because the bars are horizontal, the category list goes on the y axis. Only the
            ' manual branch adds min, max and splitNumber.
            If (yAxis_AutoValue) Then '当选择了自动取值时的Y轴参数
                yAxisStr = "yAxis: [{type: 'category',position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',data : [" & xAxisStr & "],nameTextStyle: {fontSize: " & yAxis_NameSize & "}," &
                       "
            boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}}," &
                       "
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}}," &
                       "
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            Else '当不是自动取值时，则加入设定值，
                yAxisStr = "yAxis: [{type: 'category',position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',data : [" & xAxisStr & "],min: " & yAxis_MinValue & ",max: " & yAxis_MaxValue & ",splitNumber: " & yAxis_SplitNum & "," &
                       "
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}}," &
                       "
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}}," &
                       "
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            End If
            ' xAxisStr is reused here. It held the category list, which yAxisStr has already
            ' taken, so yAxisStr must be built before this overwrite.
            If (xAxis_AutoValue) Then '当xAxis_AutoValue选择了自动取值时的X轴参数
                ' The value axis has no data list, so its scale comes from the series values
                ' unless the manual branch sets min and max.
                xAxisStr = "xAxis: [{type: 'value',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "'," &
                       "
            nameTextStyle: {fontSize: " & xAxis_NameSize & "},boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}}," &
                       "
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}}," &
                       "
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            Else '当不是自动取值时，则加入设定值，
                xAxisStr = "xAxis: [{type: 'value',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',min: " & xAxis_MinValue & ",max: " & xAxis_MaxValue & ",splitNumber: " & xAxis_SplitNum & "," &
                       "
            nameTextStyle: {fontSize: " & xAxis_NameSize & "},boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}}," &
                       "
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}}," &
                       "
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            End If


            ' Every series gets the same stack name, so when this is on, all bars for a category
            ' pile into one stacked bar.
            If (stackShowB) Then
                stackStr = "stack: '总量',"
            Else stackStr = ""
            End If
            If (AreaShow) Then
                areaStr = "areaStyle: {normal: {}},"
            Else areaStr = ""
            End If
            seriesItems = ""
            ' The outer loop runs over columns and the inner loop over rows. The n-th value of
            ' each series therefore lines up with the n-th category on the y axis.
            For a = 3 To colCount
                dataStr = ""
                For b = 5 To DataNum
                    ' Value is the cell's stored value, so each value is sent quoted whatever
                    ' number format the sheet shows it in.
                    dataStr = dataStr & ",'" & JsText(Sheet.Cells(b, a).Value) & "'"
                    ' DoEvents lets the progress window repaint and other UI messages run during
                    ' long reads from the sheet.
                    System.Windows.Forms.Application.DoEvents()   '每循环1次执行DoEvents
                Next
                ' The value is the column index, within the bar's Maximum.
                processWin.ProgressBar.Value = a    '更新进度条
                dataStr = Right(dataStr, dataStr.Length - 1)   '去掉数组前的逗号
                seriesItems = seriesItems & ",
{type:'" & ChartTypeB & "'," & stackStr & "itemStyle: {normal: {label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}},
            name:'" & JsText(Sheet.Cells(4, a).text) & "', barGap: '" & Bar_DisTong & "%',barCategoryGap: '" & DisBTong & "%',barWidth: " & BarWidth & ",data:[" & dataStr & "]}"

                System.Windows.Forms.Application.DoEvents()  '每循环1次执行DoEvents
            Next

            ' After this trim, the series entries are separated only by the commas placed between
            ' them.
            seriesItems = Right(seriesItems, seriesItems.Length - 1)   '去掉数组前的逗号
            seriesStr = "series : [
" & seriesItems & "]"

            ' The title comes from A1 and the subtitle from B2, both read as displayed Text.
            titleStr = "title: {show: " & TitleShow & ", text: '" & JsText(Sheet.Range("A1").Text) & "',subtext: '" & JsText(Sheet.Range("B2").Text) &
                                           "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"
            ' Grid edges are written as percentages of the chart area, with y and x for the
            ' top-left corner and x2 and y2 for the bottom-right.
            gridStr = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"
            toolboxStr = "toolbox: {show : " & ToolShow & ",orient: '" & Tool_PosType & "',x: '" & Tool_PosX & "',y: '" & Tool_PosY & "',feature : {dataZoom: {show: " & ToolZoom & "},magicType : {show: " & ToolMagic & ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " & ToolRestore & "}}},"
            ' Two slider zooms are added, one for each axis, and both are shown or hidden together
            ' by ZoomShow.
            dataZoomStr = "dataZoom: [{show: " & ZoomShow & ",type: 'slider',xAxisIndex: 0},{show: " & ZoomShow & ",type: 'slider',yAxisIndex: 0}],"
            animationStr = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","

            If VisualMapShow Then '当选择视觉映射时
                ' Any VisualMapType other than "continuous" produces a piecewise map.
                If VisualMapType = "continuous" Then   '当类型为连续取值时
                    visualMap = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else   '当类型为分段取值时
                    visualMap = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue &
                                           ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                ' An empty string drops the visualMap section from the option entirely.
                visualMap = ""
            End If


            ' Every fragment except seriesStr ends with a comma, which lets them be joined
            ' directly. Placing seriesStr last closes the object without a trailing comma.
            optionStr = "option = {" & titleStr & toolboxStr & legendStr & gridStr & dataZoomStr & visualMap & animationStr & "tooltip: {trigger: 'axis'}," & xAxisStr & yAxisStr & seriesStr & "};"
            ' The myChart text is placed before the option definition, and setOption is called
            ' after it, in the same script.
            echartStr = myChart & optionStr & "myChart.setOption(option); "  '写入新脚本内容，将标题，数据等囊括在内。
            ' The finished script is also kept in strHtmlCode after this method returns.
            strHtmlCode = echartStr

            ' The pressed state of the popup button decides which browser receives the script.
            ' Only one of the two browsers is updated.
            If Me.Btn_ChartWin.Pressed = True Then  '当弹出窗体按钮按下时
                ChartWin.WebBrowser.EvalScript(echartStr) '向弹出窗体的浏览器发脚本，更新图内容
            Else  '否则更新锁定窗体里的图
                ChartsPane.WebBrowser.EvalScript(echartStr) '向锁定窗体的浏览器发脚本，更新图内容
            End If
            processWin.Close()         '关闭处理窗体
            ' Exit Sub leaves before the Catch block, so the error message is shown only when an
            ' exception was raised.
            Exit Sub          '退出结构块
        Catch err As Exception   '如果捕捉到一个异常
            ' The progress window is also closed on error, so it does not stay open after a
            ' failure in any step, including the comma trims.
            processWin.Close()
            MsgBox("Error: " & vbNewLine & err.Message)  '告诉用户可能的得捕捉到得错误类型
        End Try
    End Sub

End Class
