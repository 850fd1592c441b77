Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

#Region "Private functions"
    ''' <summary>
    ''' Fills the active sheet with the template for the given chart type (0 to 11). Row 1 holds the
    ''' title, row 2 the subtitle, row 3 the type tag in B3 and row 4 the column headings.
    ''' </summary>
    Private Sub TemplateMaker(ByVal type As Integer)
        ' 检查单元格是否处于“编辑”模式
        If IsEditing() Then
            ' Returns before the sheet is touched, so nothing is cleared or written while a cell
            ' is being edited.
            MsgBox("当Excel单元格处于编辑状态，无法执行操作！")
            Return
        End If

        ' The sheet and the count of non-empty cells in column A are taken before any clearing, so
        ' DataNum reflects what the sheet held before the template was written.
        Sheet = CType(ExcelApp.ActiveSheet, Excel.Worksheet)
        '开始计算数据量
        DataNum = ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A"))
        ' 加载面板
        ChartsPane = TryCast(ExcelTPanes_Charts.TaskPaneInstance, ChartsPane)

        '加载设置
        LoadSetting()

        '清除所有Sheet数据
        If CBool(clearSheet) Then
            ' When clearSheet is false, only rows 2 to 4 are cleared. Row 1 is overwritten, and
            ' rows 5 and below keep their existing data.
            Sheet.Cells.ClearContents()
        Else
            '清除第2至4行数据
            Sheet.Range("2:4").ClearContents()
        End If


        '生成模板
        Sheet.Range("A1").Value = "Data Charts Template"
        Sheet.Range("A2").Value = "SubTitle："
        ' Removes any data validation left on row 3, so the Type cells are written without earlier
        ' rules.
        Sheet.Range("A3:M3").Validation.Delete()
        ' Only the template writing is caught here. Errors from the steps above reach the caller,
        ' and errors below show a message and end the method normally.
        Try
            ' A type outside 0 to 11 matches no case. The sheet then keeps only the title and
            ' subtitle, and FormatTabel is not called.
            Select Case type
                Case 0 '生成折线图A模板
                    ' A one-row string array fills the range left to right, so its length matches
                    ' the range width.
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Line_A"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If (sampelData) Then
                        SampleMaker("Line_A")
                        ' Widths are set only when sample data is added, otherwise existing widths
                        ' stay. The range spans A to G, beyond the two heading cells.
                        Sheet.Range("A4:G4").ColumnWidth = {4.43, 8.86, 10.57, 10.57, 10.57, 10.57, 8.43}
                    End If
                    ' Runs whether or not sample data was added.
                    FormatTabel()
                Case 1 '生成折线图B模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Line_B"}
                    Sheet.Range("A4:B4").Value = New String() {"ID", "Category"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    '是否添加样板数据
                    If sampelData Then
                        SampleMaker("Line_B")
                        Sheet.Range("A4:D4").ColumnWidth = {4.38, 8.88, 10.63, 10.63}
                    End If
                    FormatTabel()
                Case 2 '生成气象联动图C模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Line_C"}
                    Sheet.Range("B2").Value = "Add-In & The Template Designed By Alex Morgan"
                    ' Line_C writes four fixed headings instead of the ID and Category pair used
                    ' by most types.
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
                        Sheet.Range("A4:E4").ColumnWidth = {4, 8, 8, 8, 8}
                    End If
                    FormatTabel()
                Case 5 '生成饼状图A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "Pie_A"}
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
                        Sheet.Range("A4:G4").ColumnWidth = {4.43, 8.86, 10.57, 10.57, 10.57, 10.57, 8.43}
                    End If
                    FormatTabel()
                Case 11 '生成词云A模板
                    Sheet.Range("A3:B3").Value = New String() {"Type", "WordCloud_A"}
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

#End Region ' Private functions


End Class
