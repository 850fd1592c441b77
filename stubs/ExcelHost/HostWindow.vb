' The Excel stand-in program (the host example): plays Excel and Office for the add-in. It makes the
' Excel stand-in Application with one workbook and one worksheet, creates the add-in by its ProgId
' from DataCharts.dll, hands it the Application and raises AddinInitialize (through the Add-in Express
' stand-in), then shows one window: the add-in's ribbon tab, the worksheet as a grid and the task pane
' docked at the side. Clicking a ribbon control raises its event as Office does; editing a cell writes
' the value and recalculates; the grid's selection is Application.Selection.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports AddinExpress.MSO
Imports ClosedXML.Excel
Imports Excel = Microsoft.Office.Interop.Excel

Public Class HostWindow
    Inherits Form

    Public ReadOnly App As New Excel.Application()
    Public Addin As ADXAddinModule
    Public ReadOnly Ribbon As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow}
    Public ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False}
    Private ReadOnly TabTitle As New Label With {.Dock = DockStyle.Top, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft}

    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Dim w As New HostWindow()
        w.Start()
        Application.Run(w)
    End Sub

    Public Sub New()
        Text = "Excel - Book1"
        Size = New Size(1280, 760)
        For c As Integer = 1 To 26
            Grid.Columns.Add(Chr(64 + c), Chr(64 + c))
        Next
        Grid.RowCount = 100
        For r As Integer = 0 To 99
            Grid.Rows(r).HeaderCell.Value = CStr(r + 1)
        Next
        Grid.RowHeadersWidth = 50
        Controls.Add(Grid)
        Controls.Add(Ribbon)
        Controls.Add(TabTitle)
        AddHandler Grid.CellBeginEdit, Sub() App.EditMode = True
        AddHandler Grid.CellEndEdit, AddressOf CellEdited
        AddHandler Grid.SelectionChanged, AddressOf SelectionMoved
        AddHandler Grid.CellStateChanged, AddressOf SelectionMoved
        AddHandler Grid.CellPainting, AddressOf PaintMerged
    End Sub

    ''' <summary>Loads the add-in as Excel does, then shows its ribbon tab and task panes.</summary>
    Public Sub Start()
        Dim addinType = Assembly.Load("DataCharts").GetTypes().First(Function(t) t.GetCustomAttributes(GetType(ProgIdAttribute), False).Cast(Of ProgIdAttribute)().Any(Function(p) p.Value = "DataCharts.AddinModule"))
        Addin = DirectCast(Activator.CreateInstance(addinType), ADXAddinModule)
        Addin.OnConnection(App)
        For Each ribbonTab In Addin.RibbonTabs()
            TabTitle.Text = "  " & ribbonTab.Caption
            For Each group In ribbonTab.Controls.OfType(Of ADXRibbonGroup)()
                Ribbon.Items.Add(New ToolStripLabel("[" & group.Caption & "]"))
                For Each control In group.Controls
                    Ribbon.Items.Add(RibbonItem(control))
                Next
                Ribbon.Items.Add(New ToolStripSeparator())
            Next
        Next
        For Each m In Addin.GetContainer().Components.OfType(Of AddinExpress.XL.ADXExcelTaskPanesManager)()
            For Each item In m.Items
                Dim pane = item.TaskPaneInstance
                pane.Dock = DockStyle.Right
                pane.Width = 460
                Controls.Add(pane)
                pane.BringToFront()
                Grid.BringToFront()
                pane.Show()
            Next
        Next
        ShowSheet()
    End Sub

    ''' <summary>One ribbon control as a tool strip item, kept current when the add-in changes it.</summary>
    Private Function RibbonItem(control As ADXRibbonControl) As ToolStripItem
        Dim item As ToolStripItem
        If TypeOf control Is ADXRibbonGallery Then
            Dim gallery = DirectCast(control, ADXRibbonGallery)
            Dim drop As New ToolStripDropDownButton()
            drop.DropDownItems.Add("")
            AddHandler drop.DropDownOpening,
                Sub()
                    drop.DropDownItems.Clear()
                    For i As Integer = 0 To gallery.Items.Count - 1
                        Dim index = i
                        drop.DropDownItems.Add(gallery.Items(i).Id, gallery.Items(i).Glyph, Sub() Act(Sub() gallery.SelectItem(index)))
                    Next
                End Sub
            item = drop
        Else
            Dim button = DirectCast(control, ADXRibbonButton)
            Dim strip As New ToolStripButton()
            AddHandler strip.Click, Sub() Act(AddressOf button.Click)
            AddHandler button.Changed, Sub() strip.Checked = button.Pressed
            item = strip
        End If
        item.Text = control.Caption
        item.Image = control.Glyph
        item.TextImageRelation = TextImageRelation.ImageAboveText
        item.Visible = control.Visible
        item.Enabled = control.Enabled
        AddHandler control.Changed,
            Sub()
                item.Visible = control.Visible
                item.Enabled = control.Enabled
            End Sub
        Return item
    End Function

    ''' <summary>Runs a ribbon action, then shows the sheet as the add-in left it.</summary>
    Private Sub Act(action As Action)
        action()
        ShowSheet()
    End Sub

    Private ReadOnly Property Sheet As IXLWorksheet
        Get
            Return DirectCast(App.ActiveSheet, Excel.Worksheet).Sheet
        End Get
    End Property

    ''' <summary>Values and formats of A1:Z100 into the grid.</summary>
    Public Sub ShowSheet()
        For r As Integer = 1 To 100
            For c As Integer = 1 To 26
                Dim cell = Sheet.Cell(r, c)
                Dim view = Grid.Rows(r - 1).Cells(c - 1)
                view.Value = New Excel.Range(cell.AsRange()).Text
                Dim style = cell.Style
                view.Style.BackColor = If(style.Fill.PatternType = XLFillPatternValues.None, Color.White, Rgb(style.Fill.BackgroundColor))
                view.Style.ForeColor = Rgb(style.Font.FontColor)
                view.Style.Font = If(style.Font.Bold, New Font(Grid.Font, FontStyle.Bold), Nothing)
            Next
        Next
        Grid.Invalidate()
    End Sub

    Private Shared Function Rgb(c As XLColor) As Color
        Return If(c.ColorType = XLColorType.Color, c.Color, Color.Black)
    End Function

    ''' <summary>A merged range draws its first cell's text across the whole range.</summary>
    Private Sub PaintMerged(sender As Object, e As DataGridViewCellPaintingEventArgs)
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        Dim merged = Sheet.MergedRanges.FirstOrDefault(Function(m) m.Contains(Sheet.Cell(e.RowIndex + 1, e.ColumnIndex + 1)))
        If merged Is Nothing Then Return
        Dim first = merged.FirstCell()
        Dim area = Rectangle.Union(Grid.GetCellDisplayRectangle(first.Address.ColumnNumber - 1, first.Address.RowNumber - 1, False),
                                   Grid.GetCellDisplayRectangle(merged.LastCell().Address.ColumnNumber - 1, merged.LastCell().Address.RowNumber - 1, False))
        e.Graphics.FillRectangle(New SolidBrush(e.CellStyle.BackColor), e.CellBounds)
        e.Graphics.SetClip(e.CellBounds)
        TextRenderer.DrawText(e.Graphics, New Excel.Range(first.AsRange()).Text, If(e.CellStyle.Font, Grid.Font), area, e.CellStyle.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
        e.Graphics.ResetClip()
        e.Handled = True
    End Sub

    ''' <summary>Editing a cell writes its value and recalculates, which raises AfterCalculate.</summary>
    Private Sub CellEdited(sender As Object, e As DataGridViewCellEventArgs)
        Dim typed = CStr(Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        Dim cell = DirectCast(DirectCast(App.ActiveSheet, Excel.Worksheet).Cells(e.RowIndex + 1, e.ColumnIndex + 1), Excel.Range)
        cell.Value = typed
        App.EditMode = False
        App.Calculate()
        ShowSheet()
    End Sub

    Private Sub SelectionMoved(sender As Object, e As EventArgs)
        If Grid.SelectedCells.Count = 0 Then Return
        Dim cells = Grid.SelectedCells.Cast(Of DataGridViewCell)()
        App.Selection = New Excel.Range(Sheet.Range(cells.Min(Function(c) c.RowIndex) + 1, cells.Min(Function(c) c.ColumnIndex) + 1,
                                                    cells.Max(Function(c) c.RowIndex) + 1, cells.Max(Function(c) c.ColumnIndex) + 1))
    End Sub

End Class
