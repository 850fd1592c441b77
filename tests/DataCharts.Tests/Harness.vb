Imports System.Reflection
Imports AddinExpress.MSO
Imports ExcelHost

''' <summary>
''' Starts the add-in through the Excel stand-in program and answers what it asks, as a user would.
''' </summary>
Friend Module Harness

    ''' <summary>Runs the action; each message box it opens is read and answered with OK.</summary>
    Function Answer(action As Action, Optional dialog As Action(Of Form) = Nothing) As List(Of String)
        Dim said As New List(Of String)
        Dim busy = False
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick,
                Sub()
                    If busy Then Return
                    busy = True
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        If f.GetType().Name = "MessageBoxForm" Then
                            said.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                            f.Close()
                        ElseIf dialog IsNot Nothing AndAlso f.Modal Then
                            dialog(f)
                        End If
                    Next
                    busy = False
                End Sub
            t.Start()
            action()
        End Using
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

    Function Addin(w As HostWindow) As AddinModule
        Return DirectCast(w.Addin, AddinModule)
    End Function

    Function Sheet(w As HostWindow) As ClosedXML.Excel.IXLWorksheet
        Return DirectCast(w.App.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet).Sheet
    End Function

End Module
