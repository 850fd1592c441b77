' Builds the script for a line chart from the active worksheet and runs it in the add-in's
' embedded browser. Row 4 from column 3 on gives the series names, column B from row 5 to DataNum
' gives the category labels, and each series column gives one data array. Cells A1 and B2 supply
' the title and subtitle. Module-level settings are placed into a chart option, one fragment per
' section, and the fragments are joined and evaluated in one call. JsText and JsDataValue turn
' cell contents into script literals.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core
Imports System.Windows.Forms
Imports EO.WebBrowser

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    '------------------------------------------------------
    '生成图表代码
    '------------------------------------------------------
    Private Sub ChartsMaker_Line_A()
        ' Each str_ variable holds one option section that ends in a comma, so the sections can be
        ' joined in any order. str is reused as scratch space, first for the category labels, then
        ' for the series, and finally for the whole script.
        Dim str, str_Option, str_series, str_Title, str_Grid, str_toolbox, str_dataZoom, str_Animation, str_VisualMap, str_legend, str_xAxisData, str_yAxis, str_data, stackStr, AreaStr As String

        Try

            ' CountA counts the non-empty cells in row 4, and the loops use that count as the last
            ' column number. The two agree only when row 4 is filled without gaps from column A.
            ' For example, headers in A4:E4 give 5, so the series come from columns C to E.
            Dim colCount As Integer = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4"))

            ' A new progress window is made and shown on every run. Both the normal path and the
            ' error path close it.
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            ' The bar counts data rows first, then series columns, so it reaches the larger.
            processWin.ProgressBar.Maximum = Math.Max(DataNum, colCount)

            '-------------------------------------------------------------------------
            '生成 legend 代码
            '-------------------------------------------------------------------------
            legendtmpStr = ""
            ' Each header becomes ",'name'", so the headers Sales and Cost build ",'Sales','Cost'"
            ' before the leading comma is cut off.
            For colNum = 3 To colCount
                legendtmpStr = legendtmpStr & ",'" & JsText(Sheet.Cells(4, colNum).Text) & "'"
            Next
            ' Right keeps everything except the first character, which is the leading comma. If
            ' there are no headers, the length is -1, Right throws, and the Catch reports the
            ' error.
            str_legend = Right(legendtmpStr, legendtmpStr.Length - 1)
            ' Setting values go in unescaped, so each one must already be valid script text, such
            ' as a number, true/false, or text without quotes.
            str_legend = "legend: {show : " & LegendShow & " , data:[" & str_legend & "],selectedMode: '" & LegendSelectType &
                "',x: '" & Legend_PosX & "',y: '" & Legend_PosY & "',orient: '" & Legend_PosType & "',padding: " & LegendPadding &
                ",itemWidth: " & LegendWidth & ",itemHeight: " & LegendHeight & ",itemGap: " & LegendGap &
                ",textStyle: {fontSize: " & LegendFontSize & "}},"
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            'xAxis data数据
            '-------------------------------------------------------------------------
            'xAxis 数据
            str = ""
            ' DataNum is the last data row and is included, so rows 5 to DataNum give one category
            ' label each, read from column B.
            For rowNum As Integer = 5 To DataNum
                str = str & ",'" & JsText(Sheet.Cells(rowNum, 2).Value) & "'"
                processWin.ProgressBar.Value = rowNum
                ' DoEvents lets the progress window repaint while the loop holds the UI thread.
                Application.DoEvents()
            Next
            ' This needs at least one data row. If DataNum is below 5, the length is -1 and the
            ' error goes to the Catch.
            str = Right(str, Len(str) - 1)

            ' With automatic values the axis has no min, max or splitNumber, so the chart picks
            ' its own range. The other branch fixes all three values.
            If xAxis_AutoValue = True Then
                str_xAxisData = "xAxis: [{type: 'category',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',data : [" & str & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            Else
                str_xAxisData = "xAxis: [{type: 'category',position: '" & xAxis_Pos & "',name: '" & xAxis_Name & "',min: " & xAxis_MinValue & ",max: " & xAxis_MaxValue & ",splitNumber: " & xAxis_SplitNum & ",data : [" & str & "],nameTextStyle: {fontSize: " & xAxis_NameSize & "},
            boundaryGap: " & xAxis_Gap & ",axisTick: {show: " & xAxis_TickShow & "},axisLine: {show: " & xAxis_LineShow & ",lineStyle: {width: " & xAxis_LineWidth & "}},
            axisLabel: {show: " & xAxis_LableShow & ",interval: " & xAxis_LableGap & ",rotate: " & xAxis_LableAngle & ",margin: " & xAxis_LLGap & ",textStyle: {fontSize: " & xAxis_LableFontSize & "}},
            splitLine: {show: " & xAxis_GridShow & ",lineStyle: {width: " & xAxis_GridWidth & ",type: '" & xAxis_GridType & "'}},splitArea: {show: " & xAxis_RegionShow & "}}],"
            End If
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 yAxis 代码
            '-------------------------------------------------------------------------
            If yAxis_AutoValue = True Then
                ' The y axis has type 'value', so its scale comes from the numbers in the series.
                ' Only the manual branch pins it with min, max and splitNumber.
                str_yAxis = "yAxis: [{type: 'value',position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"

            Else
                str_yAxis = "yAxis: [{type: 'value',position: '" & yAxis_Pos & "',name: '" & yAxis_Name & "',min: " & yAxis_MinValue & ",max: " & yAxis_MaxValue & ",splitNumber: " & yAxis_SplitNum & ",
            nameTextStyle: {fontSize: " & yAxis_NameSize & "},boundaryGap: " & yAxis_Gap & ",axisTick: {show: " & yAxis_TickShow & "},axisLine: {show: " & yAxis_LineShow & ",lineStyle: {width: " & yAxis_LineWidth & "}},
            axisLabel: {show: " & yAxis_LableShow & ",interval: " & yAxis_LableGap & ",rotate: " & yAxis_LableAngle & ",margin: " & yAxis_LLGap & ",textStyle: {fontSize: " & yAxis_LableFontSize & "}},
            splitLine: {show: " & yAxis_GridShow & ",lineStyle: {width: " & yAxis_GridWidth & ",type: '" & yAxis_GridType & "'}},splitArea: {show: " & yAxis_RegionShow & "}}],"
            End If

            '-------------------------------------------------------------------------
            If stackShow = True Then
                ' Every series gets the same stack name, so the series are drawn on top of each
                ' other instead of overlapping.
                stackStr = "stack: '总量',"
            Else
                stackStr = ""
            End If
            '设置面积
            If AreaShow = True Then
                ' An empty areaStyle object is enough to fill the area under each line with the
                ' default style.
                AreaStr = "areaStyle: {normal: {}},"
            Else
                AreaStr = ""
            End If
            '设置图形样式
            If Left(SymbolType, 1) = "z" Then
                ' Overwrites the setting with the path text, so the file is read only on the first
                ' run after a "z" symbol is chosen. Line breaks (CRLF or LF) become spaces because
                ' the path goes into a single-quoted string literal, and a raw line break there
                ' would break the script.
                SymbolType = "path://" + My.Computer.FileSystem.ReadAllText("C:\DataCharts\symbols\" + SymbolType + ".txt").Replace(vbCrLf, " ").Replace(vbLf, " ")
            End If
            '-------------------------------------------------------------------------
            '生成series代码
            '-------------------------------------------------------------------------
            str = ""
            ' Each column from 3 to colCount becomes one series. Its name is the header in row 4
            ' and its data comes from rows 5 to DataNum.
            For colNum = 3 To colCount
                str_data = ""
                For rowNum As Integer = 5 To DataNum
                    ' .Value is the stored value, so the cell's number format (separators,
                    ' percent, a column too narrow) does not change what JsDataValue sees.
                    str_data = str_data & "," & JsDataValue(Sheet.Cells(rowNum, colNum).Value)
                    ' DoEvents runs once per cell, so the window stays responsive, but the bar
                    ' moves only once per column.
                    Application.DoEvents()
                Next
                ' This drops the leading comma. For example, the cells 1, blank and 3 give
                ' ",1,,3", which becomes "1,,3".
                str_data = Right(str_data, str_data.Length - 1)
                processWin.ProgressBar.Value = colNum
                ' Every series shares the same type, symbol, size, curve and label settings. Only
                ' the name and data differ between series.
                str = str & ",
{type:'" & ChartType & "'," & stackStr & "symbol: '" & SymbolType & "',symbolSize: " & symbolSize & ",
            smooth: " & LineCurve & ",itemStyle: {normal: {borderWidth: " & SymbolFrame & ",lineStyle: { width: " & LineWidth & "},label: {textStyle: {fontSize: " & LableFontSize & "},show: " & DataLableShow & ",position: '" & DataLablePos & "'}}},
            symbolRotate: " & SymbolAngle & ",
            name:'" & JsText(Sheet.Cells(4, colNum).text) & "'," & AreaStr & "data:[" & str_data & "]}"
                Application.DoEvents()
            Next
            ' This removes only the comma in front of the first series. The line break after it
            ' stays, which the script ignores.
            str = Right(str, str.Length - 1)
            str_series = "series : [
" + str + "]"
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 title 代码
            '-------------------------------------------------------------------------
            str_Title = "title: {show: " & TitleShow & ", text: '" & JsText(Sheet.Range("A1").Text) & "',subtext: '" & JsText(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {
            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"

            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 grid 代码
            '-------------------------------------------------------------------------
            str_Grid = "grid: {y: '" & View_LeftUpY & "%', x: '" & View_LeftUpX & "%',x2: '" & View_RightBottomX & "%',y2: '" & View_RightBottomY & "%'},"
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 toolbox 代码
            '-------------------------------------------------------------------------
            str_toolbox = "toolbox: {show : " + ToolShow + ",orient: '" + Tool_PosType + "',x: '" + Tool_PosX + "',y: '" + Tool_PosY + "',feature : {dataZoom: {show: " + ToolZoom + "},magicType : {show: " + ToolMagic + ", type: ['line', 'bar', 'stack', 'tiled']},restore : {show: " + ToolRestore + "}}},"
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 dataZoom 代码
            '-------------------------------------------------------------------------
            str_dataZoom = "dataZoom: [{show: " + ZoomShow + ",type: 'slider',xAxisIndex: 0},{show: " + ZoomShow + ",type: 'slider',yAxisIndex: 0}],"
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 Animation 代码
            '-------------------------------------------------------------------------
            str_Animation = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","
            '-------------------------------------------------------------------------

            '-------------------------------------------------------------------------
            '生成 VisualMap 代码
            '-------------------------------------------------------------------------

            If VisualMapShow = True Then
                ' Any type other than "continuous" gives a piecewise map, which splits the min–max
                ' range into VisualMapSplitNum pieces. The continuous map instead shows draggable
                ' handles and the two text labels.
                If VisualMapType = "continuous" Then
                    str_VisualMap = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    str_VisualMap = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                ' An empty fragment leaves visualMap out of the option completely.
                str_VisualMap = ""
            End If

            '-------------------------------------------------------------------------

            str_Option = "option = {" + str_Title + str_toolbox + str_legend + str_Grid + str_dataZoom + str_VisualMap + str_Animation + "tooltip: {trigger: 'axis'}," + str_xAxisData + str_yAxis + str_series + "};"
            ' The myChart text is placed before the option so it runs first. Then setOption
            ' applies the option to the object named myChart.
            str = myChart + str_Option + "myChart.setOption(option); "
            ' strHtmlCode keeps the last generated script for use elsewhere in the class.
            strHtmlCode = str

            ' The pressed state of the toggle button chooses the target: the separate chart window
            ' or the task pane. Only one of the two receives the script.
            If Btn_ChartWin.Pressed = True Then
                ChartWin.WebBrowser.EvalScript(str)
            Else
                ChartsPane.WebBrowser.EvalScript(str)
            End If

            processWin.Close()

        Catch ex As Exception
            ' On any error nothing is sent to the browser, so the chart that is already shown
            ' stays as it was.
            processWin.Close()
            MsgBox("Error: " + vbNewLine + ex.Message)
        End Try

    End Sub
    '------------------------------------------------------

    Private Shared Function JsText(ByVal value As Object) As String
        ' Nothing is treated as an empty string, so an empty cell yields an empty literal instead
        ' of failing.
        Dim s As String = If(value Is Nothing, "", CStr(value))
        Dim sb As New System.Text.StringBuilder(s.Length)
        For Each c As Char In s
            Select Case c
                ' Backslash and both quote marks are escaped, so the text can sit inside a single-
                ' or double-quoted literal. For example, it's becomes it\'s.
                Case "\"c : sb.Append("\\")
                Case "'"c : sb.Append("\'")
                Case """"c : sb.Append("\""")
                Case Else
                    If AscW(c) < 32 OrElse c = "<"c OrElse c = ">"c OrElse AscW(c) = &H2028 OrElse AscW(c) = &H2029 Then
                        sb.Append("\u").Append(AscW(c).ToString("x4"))
                    Else
                        sb.Append(c)
                    End If
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Turns one cell's value into one element of a JavaScript array: numbers and blanks go in bare,
    ''' anything else goes in as a quoted string.
    ''' </summary>
    Private Shared Function JsDataValue(ByVal value As Object) As String
        ' Cell values that are not numbers become text through CStr. For example, True becomes
        ' "True", fails the parse and is quoted as 'True'.
        Dim s As String = If(value Is Nothing, "", CStr(value))
        Dim d As Double
        ' The value's text is parsed with the invariant culture, so "1234.5" and "1e3" go in bare,
        ' in round-trip form ("010" gives 10), while text such as "1,234" or "12%" fails to parse
        ' and becomes the strings '1,234' and '12%'. A blank cell is returned as is and leaves an
        ' empty slot, as in "1,,3".
        If s.Trim() = "" Then Return s
        ' NumberStyles.Float accepts surrounding spaces, a sign, a decimal point and an exponent,
        ' but no thousands separator. So " -2.5 " goes in bare as -2.5.
        If Double.TryParse(s, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then
            Return d.ToString("R", Globalization.CultureInfo.InvariantCulture)
        End If
        ' Text that does not parse is escaped and put in single quotes, so N/A becomes 'N/A'.
        Return "'" & JsText(s) & "'"
    End Function

End Class
