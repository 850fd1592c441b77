Imports System.Reflection
Imports AddinExpress.MSO
Imports ExcelHost

''' <summary>
''' Starts the add-in through the Excel stand-in program and answers what it asks, as a user would.
''' </summary>
Friend Module Harness

    ''' <summary>Runs the action; each message box it opens is read and answered with OK, and each
    ''' other dialog is handed once to the dialog answer.</summary>
    Function Answer(action As Action, Optional dialog As Action(Of Form) = Nothing) As List(Of String)
        Dim said As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick,
                Sub()
                    Dim forms = Application.OpenForms.Cast(Of Form)().ToList()
                    For Each f In forms.Where(Function(x) x.GetType().Name = "MessageBoxForm")
                        said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        f.Close()
                    Next
                    ' A dialog is answered once it is shown, after its Load and any message box of its own.
                    For Each f In forms
                        If dialog IsNot Nothing AndAlso f.Modal AndAlso f.GetType().Name <> "MessageBoxForm" AndAlso forms.All(Function(x) x.GetType().Name <> "MessageBoxForm") AndAlso
                            CBool(GetType(Form).GetField("shown_raised", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)) AndAlso answered.Add(f) Then
                            ' Posted, so that message boxes the answer opens are answered too.
                            f.BeginInvoke(Sub()
                                              Try
                                                  dialog(f)
                                              Catch ex As Exception
                                                  failure = ex
                                                  f.Close()
                                              End Try
                                          End Sub)
                        End If
                    Next
                End Sub
            t.Start()
            action()
        End Using
        If failure IsNot Nothing Then Throw New Exception("The dialog's answer failed.", failure)
        Return said
    End Function

    ''' <summary>A fresh C:\DataCharts, then Excel's start of the add-in; the window is shown.</summary>
    Function StartHost(Optional ByRef said As List(Of String) = Nothing) As HostWindow
        If IO.Directory.Exists("C:/DataCharts") Then IO.Directory.Delete("C:/DataCharts", True)
        Dim w As New HostWindow()
        said = Answer(AddressOf w.Start)
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    ''' <summary>Runs a test on a freshly started host window, closed at its end.</summary>
    Sub WithHost(test As Action(Of HostWindow))
        Dim w = StartHost()
        Try
            test(w)
        Finally
            w.Close()
        End Try
    End Sub

    Function Addin(w As HostWindow) As AddinModule
        Return DirectCast(w.Addin, AddinModule)
    End Function

    Function Sheet(w As HostWindow) As ClosedXML.Excel.IXLWorksheet
        Return DirectCast(w.App.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet).Sheet
    End Function

    ''' <summary>Clicks a ribbon control of the host window by its caption; for a gallery, its item.</summary>
    Function Click(w As HostWindow, caption As String, Optional item As Integer = -1, Optional dialog As Action(Of Form) = Nothing) As List(Of String)
        Dim control = w.Ribbon.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = caption)
        If item < 0 Then Return Answer(AddressOf control.PerformClick, dialog)
        Dim gallery = DirectCast(control, ToolStripDropDownButton)
        gallery.ShowDropDown()
        Dim chosen = gallery.DropDownItems(item)
        gallery.HideDropDown()
        Return Answer(AddressOf chosen.PerformClick, dialog)
    End Function

    ''' <summary>Types a value into a cell of the host's grid, as a user edits it.</summary>
    Sub Type(w As HostWindow, address As String, value As String)
        Dim cell = Sheet(w).Cell(address)
        w.Grid.CurrentCell = w.Grid.Rows(cell.Address.RowNumber - 1).Cells(cell.Address.ColumnNumber - 1)
        w.Grid.BeginEdit(True)
        w.Grid.EditingControl.Text = value
        w.Grid.EndEdit()
    End Sub

    ''' <summary>Changes one line of Setting.ini, e.g. ("20.CreateSample", "false").</summary>
    Sub SetSetting(key As String, value As String)
        Dim lines = IO.File.ReadAllText("C:/DataCharts/Setting.ini").Split({vbCrLf}, StringSplitOptions.None)
        Dim i = Array.FindIndex(lines, Function(l) l.StartsWith(key & ":"))
        lines(i) = key & ":" & value
        IO.File.WriteAllText("C:/DataCharts/Setting.ini", String.Join(vbCrLf, lines))
    End Sub

    ''' <summary>Answers a file dialog as a user would: types the path and presses Save.</summary>
    Function SaveAs(dialog As FileDialog, path As String) As Action(Of Form)
        Return Sub(f)
                   Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                   DirectCast(field("fileNameComboBox"), ComboBox).Text = path
                   DirectCast(field("openSaveButton"), Button).PerformClick()
               End Sub
    End Function

End Module
