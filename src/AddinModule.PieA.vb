' Builds a pie chart option as JavaScript text from worksheet cells and runs it in an embedded
' browser. ChartsMaker_Pie_A reads item names from column B and values from column C for rows 5
' through DataNum, and takes the title from A1, the subtitle from B2 and the series name from B4.
' It builds title, legend, grid, visual map, animation, tooltip and series fragments from settings
' fields and joins them into one option literal. JsEscape escapes every piece of cell text placed
' inside a quoted string. The finished script is kept in strHtmlCode and sent to ChartWin or
' ChartsPane, and a progress window stays open while rows are read.
Imports Microsoft.Win32

Imports AddinExpress.MSO
Imports AddinExpress.XL
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports EO.WebBrowser

Partial Public Class AddinModule
    Inherits ADXAddinModule

    #Region "创建饼图_A列"
    Private Sub ChartsMaker_Pie_A()
        Try
            Dim ColNum As Integer
            ColNum = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4"))
            processWin = New processWin
            processWin.Show()
            processWin.ProgressBar.Minimum = 0
            processWin.ProgressBar.Maximum = DataNum
            legendtmpStr = ""
            Dim i As Integer
            ' If DataNum is below 5 this loop adds nothing, so the Right call below gets a length
            ' of -1 and throws, which lands in the Catch and shows a message box.
            For i = 5 To DataNum
                ' Each name is written with a leading comma, so names "A" and "B" in B5 and B6
                ' give ",'A','B'", and the first comma is cut off next.
                legendtmpStr = legendtmpStr & ",'" & JsEscape(Sheet.Cells(i, 2).Text) & "'"
            Next
            Dim legend As String
            legend = Right(legendtmpStr, legendtmpStr.Length - 1) '删除第一个字符

            ' Only the names are escaped, and the settings values are placed into the text
            ' unchanged. The fragment ends in a comma so that it can be followed by the next key.
            legend = "legend: {" & _
                    "show : " & LegendShow & " , data:[" & legend & "]," & _
                    "selectedMode: '" & LegendSelectType & "',x: '" & Legend_PosX & "',y: '" & Legend_PosY & "',orient: '" & Legend_PosType & "'," & _
                    "padding: " & LegendPadding & "," & _
                    "itemWidth: " & LegendWidth & "," & _
                    "itemHeight: " & LegendHeight & "," & _
                    "itemGap: " & LegendGap & "," & _
                    "textStyle: {fontSize: " & LegendFontSize & "}" & _
                    "}," '组装图例

            Dim series As String
            Dim data As String
            Dim seriesOption As String
            Dim roseTypeStr As String
            data = ""
            seriesOption = ""
            For i = 5 To DataNum
                ' Builds the {name, value} points in the same row order as the legend names, so
                ' each slice matches its legend entry by name.
                data = data & ",{name: '" & JsEscape(Sheet.Cells(i, 2).text) & "'," & "value: " & JsNumber(Sheet.Cells(i, 3).Value) & "}"

                processWin.ProgressBar.Value = i
                ' Pumps pending window messages so that the progress bar repaints during the loop.
                System.Windows.Forms.Application.DoEvents()
            Next
            data = Right(data, data.Length - 1) '删除第一个字符
            ' The rose fragment carries its own trailing comma and sits just before center, so
            ' leaving it empty keeps the series object well formed.
            If roseTypeShow Then
                roseTypeStr = "roseType: '" & roseType & "',"
            Else
                roseTypeStr = ""
            End If


            ' Center and radius values get a percent sign appended. For example, PieCenterX 50 and
            ' PieRadiusOuter 70 become '50%' and '70%'.
            seriesOption = "" & _
                "{name: '" & JsEscape(Sheet.Range("B4").Text) & "',type: 'pie'," & _
                roseTypeStr & "center: ['" & PieCenterX & "%', '" & PieCenterY & "%'],radius: ['" & PieRadiusInner & "%', '" & PieRadiusOuter & "%']," & _
                vbCrLf & "            startAngle: " & StartAngle & "," & _
                "selectedMode: '" & PieselectMode & "'," & _
                "selectedOffset: " & SlectOffset & "," & _
                "label: {" & _
                "normal: {" & _
                "show: " & DataLableShow & "," & _
                "position: '" & DataLablePos & "', textStyle: {fontSize: " & LableFontSize & "}" & _
                "}" & _
                "}," & _
                "labelLine: {" & _
                "normal: {" & _
                "show: " & labelLine_Show & "" & _
                "}" & _
                "}," & _
                "data:[" & data & "]" & _
                "}"
            series = "series : [" & seriesOption & "]"

            Dim title As String
            Dim grid As String
            Dim visualMap As String
            Dim animation As String
            title = "" & _
            "title: {show: " & TitleShow & ", " & _
            "text: '" & JsEscape(Sheet.Range("A1").Text) & "',subtext: '" & JsEscape(Sheet.Range("B2").Text) & "'," & _
            "x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & "," & _
            "itemGap: " & TitleItemGap & "," & _
            "textStyle: {" & vbCrLf & "            " & _
            "fontSize: " & TitleTextSize & "}," & _
            "subtextStyle: {fontSize: " & TitleSubTextSize & "}" & _
            "}," '图表标题

            grid = "grid: {" & _
            "y: '" & View_LeftUpY & "%'," & _
            " x: '" & View_LeftUpX & "%'," & _
            "x2: '" & View_RightBottomX & "%'," & _
            "y2: '" & View_RightBottomY & "%'" & _
            "}," '网格
            animation = "" & _
            "animationDuration : " & AnimationTime & ", " & _
            "animationEasing: '" & AnimationType & "'," & _
            "animation: " & InitialAnimation & "," '动画效果设置
            ' The continuous map adds calculable and end labels, while the piecewise map adds
            ' splitNumber. Both use the same min and max settings.
            If VisualMapShow Then
                If VisualMapType = "continuous" Then
                    visualMap = "" & _
                        "visualMap: {show: " & VisualMapShow & "," & _
                        "type: 'continuous'," & _
                        "calculable: true," & _
                        "min: " & VisualMapMinValue & "," & _
                        "max: " & VisualMapMaxValue & "," & _
                        "text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']" & _
                        "},"
                Else
                    visualMap = "" & _
                        "visualMap: {show: " & VisualMapShow & "," & _
                        "type: 'piecewise'," & _
                        "min: " & VisualMapMinValue & "," & _
                        "max: " & VisualMapMaxValue & "," & _
                        "splitNumber: " & VisualMapSplitNum & "" & _
                        "},"
                End If
            Else
                visualMap = ""
            End If
            Dim chartOption As String
            ' Every fragment ends in a comma and series comes last. An empty visualMap, when
            ' hidden, drops out without breaking the object literal.
            chartOption = "" & _
            "option = {" & _
            title & _
            legend & _
            grid & _
            visualMap & _
            animation & _
            "tooltip: {trigger: 'item',formatter: '{a} <br/>{b}:({d}%)'}," & _
            series & "" & _
            "};"
            ' The same script is stored in strHtmlCode, so it can be used again after it has been
            ' shown.
            strHtmlCode = myChart & chartOption & "myChart.setOption(option); "

            ' The pressed state of the chart window button decides whether the script goes to the
            ' separate window or to the task pane.
            If Btn_ChartWin.Pressed = True Then
                ChartWin.WebBrowser.EvalScript(myChart & chartOption & "myChart.setOption(option); ")
            Else
                ChartsPane.WebBrowser.EvalScript(myChart & chartOption & "myChart.setOption(option); ")
            End If


            processWin.Close()
        Catch ex As Exception
            ' Closing the progress window here too keeps it from staying open when building or
            ' sending the script fails.
            processWin.Close()
            MsgBox("Error: " + vbNewLine + ex.Message)
        End Try
    End Sub

    Private Shared Function JsEscape(ByVal value As Object) As String
        Dim s As String = Convert.ToString(value)
        Dim sb As New System.Text.StringBuilder(s.Length)
        For Each c As Char In s
            Select Case c
                Case "\"c : sb.Append("\\")
                Case "'"c : sb.Append("\'")
                Case """"c : sb.Append("\""")
                Case Else
                    If AscW(c) < 32 OrElse c = "<"c OrElse c = ">"c OrElse c = "&"c OrElse AscW(c) = &H2028 OrElse AscW(c) = &H2029 Then
                        sb.Append("\u").Append(AscW(c).ToString("x4"))
                    Else
                        sb.Append(c)
                    End If
            End Select
        Next
        Return sb.ToString()
    End Function

    #End Region
End Class
