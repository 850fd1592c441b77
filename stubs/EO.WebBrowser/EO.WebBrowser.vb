' Stand-in for EO.WebBrowser (EO.WebBrowser, EO.WinForm, EO.Base, EO.WebEngine): a WebView holds a
' page, and a WebControl shows it. The licence call makes no key valid: without a licence the
' runtime runs in evaluation mode.

Namespace EO.Base

    Public Class Runtime
        Public Shared Property EnableEOWP As Boolean
    End Class

End Namespace

Namespace EO.WebBrowser

    Public Class Runtime
        ''' <summary>No key is valid here; the runtime stays in evaluation mode.</summary>
        Public Shared ReadOnly Property Licensed As Boolean = False

        Public Shared Sub AddLicense(key As String)
        End Sub
    End Class

    Public Class BrowserOptions
        Public Property EnableWebSecurity As Boolean = True
    End Class

    Public Class WebView
        Public Property Url As String

        Public Function EvalScript(script As String) As Object
            Return Nothing
        End Function

        Public Sub Reload()
        End Sub
    End Class

End Namespace

Namespace EO.WebEngine

    Public Class EngineOptions
        Public Shared ReadOnly Property [Default] As New EngineOptions
        Public Property DefaultBrowserOptions As EO.WebBrowser.BrowserOptions

        Public Sub SetDefaultBrowserOptions(options As EO.WebBrowser.BrowserOptions)
            DefaultBrowserOptions = options
        End Sub
    End Class

End Namespace

Namespace EO.WinForm

    Public Class WebControl
        Inherits Control

        Public Property WebView As EO.WebBrowser.WebView
    End Class

End Namespace
