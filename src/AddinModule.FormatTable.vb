' Ribbon handlers for the add-in: a template gallery, table formatting, an About dialog, and a
' helper that builds script tags from theme files. Table formatting runs in a fixed order: the
' button handler stores the active sheet in the shared Sheet field and checks its layout, then
' FormatTabel formats it. FormatTabel assumes title in row 1, notes in row 2, a caption row 3,
' headers in row 4 and data rows from row 5 down, keyed by IDs in column A.
Imports AddinExpress.MSO
Imports System.IO
Imports EO.WebBrowser
Imports AddinExpress.XL
Imports Microsoft.Office.Interop

Partial Public Class AddinModule
    Inherits ADXAddinModule

    Private Sub Gly_DataTem_OnAction(sender As Object, Control As IRibbonControl, selectedId As String, selectedIndex As Integer) Handles Gly_DataTem.OnAction
        Try
            If Btn_AutoUpdate.Pressed = True Then Btn_AutoUpdate.Pressed = False

            ' The gallery's selected index is passed on as the template choice, after the
            ' auto-update toggle is released.
            TemplateMaker(Gly_DataTem.SelectedItemIndex)
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try
    End Sub

    Private Sub FormatTabel()
        If IsEditing() = True Then
            MsgBox("当Excel单元格处于编辑状态，无法执行操作！")
        Else
            ' Non-empty header cells in row 4 give the column count, so headers must be contiguous
            ' from column A.
            Dim ColNum As Integer = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4"))
            ' DataNum is the last data row only if column A has no gaps, e.g. A1 to A4 plus six
            ' IDs gives 10, so rows 5 to 10 are shaded.
            DataNum = ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A"))

            Try
                '------初始化--------
                Sheet.Cells.ClearFormats()
                Sheet.Range("A1").Font.Size = 16  '标题

                Sheet.Range("A1").RowHeight = 30
                Sheet.Range("A1").HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
                ' Chr(ColNum + 64) turns the count into a column letter, e.g. 3 gives "C" and the
                ' range "A1:C1"; it only yields letters for 1 to 26 columns.
                Sheet.Range("A1:" & Chr(ColNum + 64) & "1").Merge()

                Sheet.Range("A1").RowHeight = 30
                Sheet.Range("A2:" & Chr(ColNum + 64) & "2").Interior.Color = 12566463
                Sheet.Range("B2:" & Chr(ColNum + 64) & "2").Merge()

                Sheet.Range("A2").HorizontalAlignment = Excel.XlHAlign.xlHAlignLeft
                Sheet.Range("A2").Font.Size = 10

                Sheet.Range("A3:" & Chr(ColNum + 64) & "3").Interior.Color = 14277081
                Sheet.Range("A5:A" & DataNum).Interior.Color = 14277081
                Sheet.Range("A:" & Chr(ColNum + 64)).Font.Color = 6968388

                ' This must follow the whole-column font colour above, or the header text would
                ' not end up white.
                Sheet.Range("A4:" & Chr(ColNum + 64) & "4").Font.Color = 16777215
                Sheet.Range("A4:" & Chr(ColNum + 64) & "4").Interior.Color = 6968388

                Sheet.Range("A:" & Chr(ColNum + 64)).Font.Name = "Arial"

                Sheet.Range("A3:" & Chr(ColNum + 64) & "3").Font.Size = 10 ''ECharts 注释需设置10
                Sheet.Range("A1").Font.FontStyle = "Bold"
                Sheet.Range("A4:" & Chr(ColNum + 64) & "4").Font.Bold = True

                Sheet.Range("A4:" & Chr(ColNum + 64) & "4").HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
                Sheet.Range("A5:A" & DataNum).HorizontalAlignment = Excel.XlHAlign.xlHAlignCenter
            Catch ex As Exception
                ' Errors go into A2 rather than a message box, overwriting that cell's text.
                Sheet.Range("A2").Value = "Error:" & ex.Message
            End Try
        End If
    End Sub

    Private Sub Btn_About_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_About.OnClick
        Dim aboutForm As New About
        aboutForm.ShowDialog()
    End Sub

    Private Function loadthemescript() As String
        Dim dir As New DirectoryInfo("C:\DataCharts\theme")
        Dim themefiles As FileInfo

        Dim themestr As String = ""

        Try
            ' Each theme file becomes a script tag with a relative "theme/" path; if the folder is
            ' missing, the error is shown and whatever was built so far, possibly empty, is
            ' returned.
            For Each themefiles In dir.GetFiles("*.js")
                themestr = themestr & "<script src=""theme/" & themefiles.Name & """></script>"
                System.Windows.Forms.Application.DoEvents() '响应消息
            Next
        Catch ex As Exception
            MsgBox("Error: " & vbCrLf & ex.Message)
        End Try

        Return themestr
    End Function

    Private Sub Btn_FormatTable_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_FormatTable.OnClick
        ' Sheet must be set here because FormatTabel works only on that shared field.
        Sheet = ExcelApp.ActiveSheet
        '数据检查
        If ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A")) < 5 Then
            ' Fewer than five entries means column A holds at most the four fixed rows and no
            ' data.
            MsgBox("工作区无数据或A列未填充ID！")
            Exit Sub
        ElseIf Sheet.Range("A1").Text = "" Or Sheet.Range("A2").Text = "" Or Sheet.Range("A3").Text = "" Or Sheet.Range("A4").Text = "" Then
            MsgBox("A1/A2/A3/A4单元格不允许为空！")
            Exit Sub
        Else
            FormatTabel()
        End If
    End Sub
End Class
