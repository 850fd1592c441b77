' Ribbon event handlers that drive the charting add-in. They open dialogs, switch between a
' floating chart window and a task pane, fill or clear sheet data, and insert marker symbols.
' PushHtml wraps the script held in strHtmlCode into an HTML chart page and writes it to disk.
' LoadIcons fills the marker gallery from PNG files, and each item's Id is the text that
' Gly_CMarkers_OnAction writes into cells. Sheet, DataNum and ExcelApp are shared fields that
' Btn_Sample_OnClick sets before it calls SampleMaker.
Imports AddinExpress.MSO
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports System.ComponentModel
Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Script body that PushHtml places inside the page's start() function, so it must be filled
    ''' before PushHtml runs; while empty, start() does nothing.
    ''' </summary>
    Public strHtmlCode As String = ""
    Public StopCmd As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' Visual styles are enabled before InitializeComponent, so the controls created there are
        ' drawn with them.
        Application.EnableVisualStyles()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes base disposal run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Btn_ChartWin_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_ChartWin.OnClick '图表窗格
        ' The two branches always show one of the window and the pane and hide the other.
        Dim Charts_Pane As ChartsPane = TryCast(ExcelTPanes_Charts.TaskPaneInstance, ChartsPane)
        If Btn_ChartWin.Pressed Then
            ' Each press creates a new window, and the unpressed branch closes it.
            ChartWin = New ChartWin
            ChartWin.Show()
            Charts_Pane.Hide()
        Else
            ChartWin.Close()
            Charts_Pane.Show()
        End If

    End Sub


    Private Sub Gly_Theme_OnAction(Sender As Object, Control As IRibbonControl, selectedId As String, selectedIndex As Integer) Handles Gly_Theme.OnAction
        ChartMaker()
    End Sub

    ''' <summary>
    ''' FileName has no type, so it is passed as Object. The file is overwritten, not appended to.
    ''' Errors appear only in a message box and are not rethrown, so the caller cannot tell whether
    ''' the write failed.
    ''' </summary>
    Friend Sub PushHtml(ByVal FileName)
        Dim start, [end], code, echartsSrc As String

        ' In the offline case the relative path resolves against the folder of the written HTML
        ' file, so the script must be copied next to it.
        If Module_DataCharts.ExportOnline Then
            echartsSrc = "http://gallerybox.echartsjs.com/dep/echarts/3.8.0/echarts.min.js"
        Else
            echartsSrc = "js/echarts.js"
        End If
        Try
            ' The body calls start() on load, and the header ends by opening function start(){.
            ' The [end] text closes it, so strHtmlCode becomes the function body. The theme script
            ' comes right after the main chart library.
            start = "<!doctype html><!-- saved from url=(0013)about:internet -->" + vbNewLine + "<!--" + CStr(Module_DataCharts.versionInner) + "-->" + vbNewLine _
            + "   <html><head>" + vbNewLine + "            <meta http-equiv=""Content-Type"" content=""text/html, charset=utf-8"" /><meta name=""viewport"" content=""initial-scale=1.0, user-scalable=no"" />" + vbNewLine _
            + "            <title>DataCharts</title></head><script type=""text/javascript"">" + vbNewLine _
            + "            <!-- window.onerror=function(){return true;} --> </SCRIPT><style type=""text/css"">html {height: 100%}body {height: 100%;margin: 0px;padding: 0px}#main {height: 100%}</style>" + vbNewLine _
            + "            <script type=""text/javascript"" src=""" + echartsSrc + """></script>" _
            + loadthemescript() + _
            "<script type=""text/javascript"" src=""http://charts.example/js/echarts/extension/echarts-wordcloud.min.js""></script><body onLoad=""start()""><div id=""main""></div></body></html>" + vbNewLine + _
            "            <script type=""text/javascript"">var myChart;var option ;function start(){"

            [end] = "}</script>"
            code = start + strHtmlCode + [end]
            My.Computer.FileSystem.WriteAllText(FileName, code, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Btn_CNewVersion_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_CNewVersion.OnClick
        Dim VUp As New UpdateInfo
        VUp.ShowDialog()
    End Sub

    Private Sub pushFilesC()
        Dim isStoreFiles As Boolean
        If isStoreFiles = False Then
            ' Rewrites the sample file from the embedded resource, replacing any existing copy.
            My.Computer.FileSystem.WriteAllText("C:\DataCharts\symbols\z_sample.txt", My.Resources.z_sample, False)
        End If
    End Sub

    Private Sub Gly_CMarkers_OnAction(sender As Object, Control As IRibbonControl, selectedId As String, selectedIndex As Integer) Handles Gly_CMarkers.OnAction
        Try
            ' Writes the chosen item's Id, which is a PNG file name without its extension, into
            ' every selected cell.
            ExcelApp.Selection.value = Gly_CMarkers.SelectedItemId
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadIcons()
        Dim fil As System.IO.FileInfo
        Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo("C:\DataCharts\Images")
        Dim itm As AddinExpress.MSO.ADXRibbonItem = Nothing
        Try
            For Each fil In di.GetFiles("*.png")
                itm = New AddinExpress.MSO.ADXRibbonItem
                ' Drops the last four characters, which are ".png". For example, "star.png"
                ' becomes the Id "star".
                itm.Id = Microsoft.VisualBasic.Left(fil.Name, Microsoft.VisualBasic.Len(fil.Name) - 4)
                itm.Glyph = Image.FromFile(fil.FullName)
                ' Any failure, such as a missing folder or an unreadable image, ends the loop.
                ' Items added before the failure remain in the gallery.
                itm = Gly_CMarkers.Items.Add(itm)
                Application.DoEvents()
            Next
        Catch ex As Exception
            MsgBox("Error: " + vbCrLf + ex.Message)
        End Try
    End Sub

    Private Sub Btn_Sample_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_Sample.OnClick
        ' The Excel object model rejects changes while a cell is being edited, so the work stops
        ' early.
        If IsEditing() = True Then
            MsgBox("当Excel单元格处于编辑状态，无法执行操作！")
            Exit Sub
        End If
        Sheet = ExcelApp.ActiveSheet
        ' DataNum counts non-empty cells in column A, heading rows included. The text in B3 then
        ' selects the sample to build.
        DataNum = ExcelApp.WorksheetFunction.CountA(Sheet.range("A:A"))
        SampleMaker(Sheet.range("B3").Text)
    End Sub

    Private Sub Btn_ClaerData_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_ClaerData.OnClick
        If IsEditing() = True Then
            MsgBox("当Excel单元格处于编辑状态，无法执行操作！")
            Exit Sub
        End If
        Sheet = ExcelApp.ActiveSheet
        ' Title, type and headings (rows 1 to 4) stay; only the data under them is cleared.
        Sheet.range("5:1048576").ClearContents()
    End Sub

    Private Sub Btn_Stop_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_Stop.OnClick
        ' Flips the toggle's own state, whatever value the pressed argument carries.
        If Btn_Stop.Pressed Then
            Btn_Stop.Pressed = False
        Else
            Btn_Stop.Pressed = True
        End If
    End Sub

    Private Sub Btn_Purchase_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_Purchase.OnClick
        Dim purchase As New Sharing
        purchase.ShowDialog()
    End Sub

    ''' <summary>
    ''' A disabled FileNewDefault control is taken to mean that Excel is in cell edit mode.
    ''' </summary>
    Private Function IsEditing() As Boolean
        '判断Excel是否处于在编辑状态，编辑时为False
        Return GetRibbonControlEnabled("FileNewDefault") = False

    End Function
End Class
