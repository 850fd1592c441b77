' Builds a chart-data template on the active worksheet. TemplateMaker takes a numeric chart type,
' writes the title rows and the template name into B3, and lays out the row-4 column headings.
' When the loaded settings enable sample data, it passes the same name to SampleMaker, which fills
' rows from 5 down. The two methods share the class fields Sheet and DataNum, so TemplateMaker
' must set both before SampleMaker runs. Every branch ends with FormatTabel, after its data and
' column widths are written.
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "Private functions"
    ''' <summary>
    ''' Maps type 0 to 11 onto a template name, from 0 = Line_A to 11 = WordCloud_A. Any other value
    ''' matches no Case, so the sheet still gets its title rows but no type, headings or formatting.
    ''' Errors raised inside the Select Case are shown in a message box and not rethrown; the steps
    ''' before it run outside the Try.
    ''' </summary>
    Private Sub TemplateMaker(ByVal type As Integer)
        ' 检查单元格是否处于“编辑”模式
        If IsEditing() Then
            MsgBox("当Excel单元格处于编辑状态，无法执行操作！")
            ' Returning here comes before any sheet access, so the workbook is left untouched
            ' while a cell is being edited.
            Return
        End If

        ' DataNum is counted before any clearing, so it reflects the old table in column A. For
        ' example, four filled cells in A1:A4 plus IDs in rows 5–14 give 14, which equals the last
        ' used row when the IDs have no gaps. SampleMaker relies on that count.
        Sheet = CType(ExcelApp.ActiveSheet, Excel.Worksheet)
        '开始计算数据量
        DataNum = ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A"))
        ' 加载面板
        ChartsPane = TryCast(ExcelTPanes_Charts.TaskPaneInstance, ChartsPane)

        '加载设置
        LoadSetting()

        '清除所有Sheet数据
        If CBool(clearSheet) Then
            ' With clearSheet off, only rows 2–4 are emptied, so old data rows stay until
            ' SampleMaker clears them. ClearContents removes values but keeps cell formats.
            Sheet.Cells.ClearContents()
        Else
            '清除第2至4行数据
            Sheet.Range("2:4").ClearContents()
        End If


        '生成模板
        Sheet.Range("A1").Value = "Data Charts Template"
        Sheet.Range("A2").Value = "SubTitle："
        ' Strips data validation from A3:M3 before the Type label and the template name are
        ' written into row 3.
        Sheet.Range("A3:M3").Validation.Delete()
        Try
            Select Case type
                Case 0 '生成折线图A模板
                    ' The name in B3 is the same string passed to SampleMaker. For Line_A, the
                    ' five series headings come from SampleMaker in C4:G4.
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Line_A"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If (sampelData) Then
                        SampleMaker("Line_A")
                        ' Sample rows span A to G (ID, day and five series), so seven widths are
                        ' given, one for each column of A4:G4.
                        Sheet.Range("A4:G4").ColumnWidth = {4.43, 8.86, 10.57, 10.57, 10.57, 10.57, 8.43}
                    End If
                    FormatTabel()
                Case 1 '生成折线图B模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Line_B"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Line_B")
                        ' Line_B samples fill A to D: ID, day, and the two temperature columns
                        ' that SampleMaker heads in C4:D4.
                        Sheet.Range("A4:D4").ColumnWidth = {4.38, 8.88, 10.63, 10.63}
                    End If
                    FormatTabel()
                Case 2 '生成气象联动图C模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Line_C"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    ' Line_C writes all four headings here because its sample set has no heads.
                    ' These stay above the time, flow and rainfall values in B to D.
                    Sheet.Range("A4:D4").Value = New String() {"ID", "时间", "流量", "降雨量"}
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Line_C")
                        Sheet.Range("A4:D4").ColumnWidth = {6.0, 15.88, 6.88, 6.5}
                    End If
                    FormatTabel()
                Case 3 '生成柱状图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Bar_A"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Bar_A")
                        ' Bar_A samples fill A to E: ID, product name and three yearly values
                        ' headed 2015–2017 by SampleMaker.
                        Sheet.Range("A4:E4").ColumnWidth = {4, 8, 8, 8, 8}
                    End If
                    FormatTabel()
                Case 4 '生成柱状图B模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Bar_B"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Bar_B")
                        ' Bar_B uses the same sample set and the same widths as Bar_A.
                        Sheet.Range("A4:E4").ColumnWidth = {4, 8, 8, 8, 8}
                    End If
                    FormatTabel()
                Case 5 '生成饼状图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Pie_A"}
                    ' Pie_A's headings are complete here; its sample rows put the category in B
                    ' and the value in C.
                    Sheet.Range("A4:C4").Value = New String() {"ID", "Category", "Data"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Pie_A")
                        Sheet.Range("A4:C4").ColumnWidth = {4, 8, 8}
                    End If
                    FormatTabel()
                Case 6 '生成散点图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Scatter_A"}
                    ' Scatter_A sample rows start with a number, so column B receives X, C
                    ' receives Y and D the data value.
                    Sheet.Range("A4:D4").Value = New String() {"ID", "X", "Y", "Data"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Scatter_A")
                        Sheet.Range("A4:D4").ColumnWidth = {6, 8, 8, 8}
                    End If
                    FormatTabel()
                Case 7 '生成雷达图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Radar_A"}
                    ' SampleMaker adds two more headings at E4:F4 for Radar_A. Its sample rows
                    ' therefore reach column F, matching the six widths below.
                    Sheet.Range("A4:D4").Value = New String() {"ID", "项目", "雷达顶点", "雷达圆心"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Radar_A")
                        Sheet.Range("A4:F4").ColumnWidth = {4.43, 7.14, 7.14, 7.14, 7.14, 7.14}
                    End If
                    FormatTabel()
                Case 8 '生成关系图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Relation_A"}
                    ' Each Relation_A sample row links an item in B to a sub-item in C, e.g.
                    ' DataCharts → Line.
                    Sheet.Range("A4:C4").Value = New String() {"ID", "Item", "SubItem"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Relation_A")
                        Sheet.Range("A4:C4").ColumnWidth = {4.43, 10.57, 10.57}
                    End If
                    FormatTabel()
                Case 9 '生成象形图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Pictorial_A"}
                    ' Pictorial_A puts a picture name string in column C, e.g. apple_red for
                    ' Apple, with the count in D.
                    Sheet.Range("A4:D4").Value = New String() {"ID", "Category", "PNG", "Data"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Pictorial_A")
                        Sheet.Range("A4:D4").ColumnWidth = {4, 8, 8, 8}
                    End If
                    FormatTabel()
                Case 10 '生成极向图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Polar_A"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Polar_A")
                        ' Polar_A reuses Line_A's sample set, its C4:G4 headings and its widths.
                        Sheet.Range("A4:G4").ColumnWidth = {4.43, 8.86, 10.57, 10.57, 10.57, 10.57, 8.43}
                    End If
                    FormatTabel()
                Case 11 '生成词云A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "WordCloud_A"}
                    ' The seven widths cover A:G, although WordCloud_A samples only fill A to C
                    ' (ID, word, frequency).
                    Sheet.Range("A4:C4").Value = New String() {"ID", "文字", "频率"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("WordCloud_A")
                        Sheet.Range("A4:G4").ColumnWidth = {4.43, 8.86, 10.57, 10.57, 10.57, 10.57, 8.43}
                    End If
                    FormatTabel()
            End Select
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a small sample table for the given chart type under the template: IDs 1..n in column
    ''' A from row 5 with no gaps, categories in B, the columns that type's chart maker reads, and
    ''' the row-4 headings the template leaves to the data. Rows of an earlier, longer table (up to
    ''' DataNum) are cleared first. An unknown type writes nothing.
    ''' </summary>
    Private Sub SampleMaker(ByVal type As String)
        ' Stays empty for types whose headings TemplateMaker writes in full, and the heading write
        ' below is then skipped.
        Dim heads() As String = {}  '第4行中留给数据的表头
        ' Column number where heads start: 3 = C. Radar_A moves it to 5 = E because C and D
        ' already hold its vertex and centre headings.
        Dim headCol As Integer = 3  '表头起始列
        ' Each inner array becomes one sheet row starting at column B; its length sets how far
        ' right that row is written.
        Dim rows()() As Object      '每行：B列起的数据
        Select Case type
            ' Line_A and Polar_A share this data set, a day plus five values per row.
            Case "Line_A", "Polar_A"
                heads = {"Email", "Ads", "Video", "Direct", "Search"}
                rows = {New Object() {"Mon", 120, 220, 150, 320, 820}, New Object() {"Tue", 132, 182, 232, 332, 932},
                    New Object() {"Wed", 101, 191, 201, 301, 901}, New Object() {"Thu", 134, 234, 154, 334, 934},
                    New Object() {"Fri", 90, 290, 190, 390, 1290}, New Object() {"Sat", 230, 330, 330, 330, 1330},
                    New Object() {"Sun", 210, 310, 410, 320, 1320}}
            Case "Line_B"
                heads = {"最高气温", "最低气温"}
                rows = {New Object() {"Mon", 11, 1}, New Object() {"Tue", 11, -2}, New Object() {"Wed", 15, 2},
                    New Object() {"Thu", 13, 5}, New Object() {"Fri", 12, 3}, New Object() {"Sat", 13, 2}, New Object() {"Sun", 10, 0}}
            Case "Line_C"
                rows = {New Object() {"08:00", 0.97, 0}, New Object() {"09:00", 0.96, 0.5}, New Object() {"10:00", 1.2, 1.5},
                    New Object() {"11:00", 1.8, 3.2}, New Object() {"12:00", 2.6, 2.1}, New Object() {"13:00", 2.2, 0.8},
                    New Object() {"14:00", 1.5, 0}, New Object() {"15:00", 1.1, 0}}
            Case "Bar_A", "Bar_B"
                heads = {"2015", "2016", "2017"}
                rows = {New Object() {"Matcha Latte", 43.3, 85.8, 93.7}, New Object() {"Milk Tea", 83.1, 73.4, 55.1},
                    New Object() {"Cheese Cocoa", 86.4, 65.2, 82.5}, New Object() {"Walnut Brownie", 72.4, 53.9, 39.1},
                    New Object() {"Green Tea", 58.2, 61.7, 70.3}}
            Case "Pie_A"
                rows = {New Object() {"Direct", 335}, New Object() {"Email", 310}, New Object() {"Ads", 234},
                    New Object() {"Video", 135}, New Object() {"Search", 1548}}
            Case "Scatter_A"
                rows = {New Object() {10, 8.04, 20}, New Object() {8, 6.95, 12}, New Object() {13, 7.58, 30},
                    New Object() {9, 8.81, 15}, New Object() {11, 8.33, 24}, New Object() {14, 9.96, 36},
                    New Object() {6, 7.24, 10}, New Object() {4, 4.26, 8}}
            Case "Radar_A"
                heads = {"预算", "开销"}
                headCol = 5
                ' The second and third values fill the vertex and centre columns C and D. For
                ' Sales: 6500 goes in C and 0 in D, then 4300 and 5000 go under the E and F
                ' headings.
                rows = {New Object() {"Sales", 6500, 0, 4300, 5000}, New Object() {"Admin", 16000, 0, 10000, 14000},
                    New Object() {"IT", 30000, 0, 28000, 28000}, New Object() {"Support", 38000, 0, 35000, 31000},
                    New Object() {"Development", 52000, 0, 50000, 42000}, New Object() {"Marketing", 25000, 0, 19000, 21000}}
            Case "Relation_A"
                rows = {New Object() {"DataCharts", "Line"}, New Object() {"DataCharts", "Bar"}, New Object() {"DataCharts", "Pie"},
                    New Object() {"Line", "Line_A"}, New Object() {"Line", "Line_B"}, New Object() {"Bar", "Bar_A"},
                    New Object() {"Bar", "Bar_B"}}
            Case "Pictorial_A"
                rows = {New Object() {"Apple", "apple_red", 12}, New Object() {"Lemon", "lemon", 9},
                    New Object() {"Orange", "orange", 15}, New Object() {"Tomato", "tomato", 7},
                    New Object() {"Pumpkin", "pumpkin", 4}, New Object() {"Melon", "hami_melon", 10}}
            Case "WordCloud_A"
                rows = {New Object() {"Excel", 120}, New Object() {"ECharts", 100}, New Object() {"Chart", 90},
                    New Object() {"Data", 85}, New Object() {"Template", 60}, New Object() {"Theme", 55},
                    New Object() {"Export", 40}, New Object() {"Sample", 30}}
            Case Else
                ' The return comes before the clearing step, so an unknown type also leaves the
                ' old rows in place. For known types, rows 5 to DataNum are cleared only when
                ' column A held at least five non-empty cells.
                Exit Sub
        End Select

        '清除旧数据
        If DataNum >= 5 Then Sheet.Range("5:" & DataNum).ClearContents()
        ' Heading letters come from Chr(n + 64), so 3 gives C. The end letter is start + count −
        ' 1: for Line_A, 3 + 5 + 63 = 71 = G, giving C4:G4; for Radar_A, 5 + 2 + 63 = 70 = F,
        ' giving E4:F4. This arithmetic covers columns A to Z only.
        If heads.Length > 0 Then
            Sheet.Range(Chr(headCol + 64) & "4:" & Chr(headCol + heads.Length + 63) & "4").Value = heads
        End If
        For i As Integer = 0 To rows.Length - 1
            ' Row i goes to sheet row i + 5, with ID i + 1 put in front by LINQ Concat. The end
            ' column is Chr(length + 65), one past the data length because of the ID. For example,
            ' a six-item Line_A row ends at G, and a two-item Relation_A row ends at C.
            Sheet.Range("A" & (i + 5) & ":" & Chr(rows(i).Length + 65) & (i + 5)).Value = New Object() {i + 1}.Concat(rows(i)).ToArray()
        Next
    End Sub

#End Region ' Private functions


End Class
