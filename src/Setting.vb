' On load, fills the symbol and mask combo boxes from fixed folders under C:\DataCharts, then
' calls PLoadSetting once both lists are filled.
Imports System.IO
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    Private Sub Setting_Load(sender As Object, e As EventArgs) Handles Me.Load
        '加载详细设置
        LoadSymbols()
        LoadMasks()
        PLoadSetting()
    End Sub

    Private Sub LoadSymbols()
        '加载symbols库
        Dim _dir As New DirectoryInfo("C:\DataCharts\symbols")
        Try
            For Each fi As FileInfo In _dir.GetFiles("*.txt")
                ' Left drops the last four characters, the extension, so "arrows.txt" becomes
                ' "arrows"; the same name goes into all three symbol boxes.
                ComBox_SymbolType.Items.Add(Microsoft.VisualBasic.Left(fi.Name, Len(fi.Name) - 4))
                ComBox_SSymbolType.Items.Add(Microsoft.VisualBasic.Left(fi.Name, Len(fi.Name) - 4))
                ComBox_ReSymbolType.Items.Add(Microsoft.VisualBasic.Left(fi.Name, Len(fi.Name) - 4))
                Application.DoEvents()
            Next
        Catch ex As Exception
            ' An error such as a missing folder ends the loop, and items already added stay
            ' listed.
            MsgBox("Error: " & vbNewLine & ex.Message)
        End Try
    End Sub

    Private Sub LoadMasks()
        '加载词云遮罩
        Dim _dir As New DirectoryInfo("C:\DataCharts\Masks")
        Try
            For Each fi As FileInfo In _dir.GetFiles("*.png")
                ' ".png" is also four characters, so only the base name remains.
                ComBox_MaskType.Items.Add(Microsoft.VisualBasic.Left(fi.Name, Len(fi.Name) - 4))
                Application.DoEvents()
            Next
        Catch ex As Exception
            MsgBox("Error: " & vbNewLine & ex.Message)
        End Try
    End Sub

End Class
