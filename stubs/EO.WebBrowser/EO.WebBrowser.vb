' Stand-in for EO.WebBrowser (EO.WebBrowser, EO.WinForm, EO.Base, EO.WebEngine): the browser engine
' is Debian's Chromium, run headless and driven over its DevTools protocol (Chromium.vb), so the
' pages and scripts the add-in makes really run. A WebView is one page; a WebControl shows what the
' page draws, at the control's size. The licence call makes no key valid: without a licence the
' runtime runs in evaluation mode.
Imports System.Drawing

Namespace EO.Base

    Public Class Runtime
        Public Shared Property EnableEOWP As Boolean
    End Class

End Namespace

Namespace EO.WebBrowser

    Public Class Runtime
        ''' <summary>No key is valid here; the runtime stays in evaluation mode.</summary>
        Public Shared Sub AddLicense(key As String)
        End Sub
    End Class

    Public Class BrowserOptions
        Public Property EnableWebSecurity As Boolean = True
    End Class

    Public Class WebView
        Private page As Chromium.Page
        Private address As String
        Friend Control As EO.WinForm.WebControl

        Private ReadOnly Property Tab As Chromium.Page
            Get
                If page Is Nothing Then page = Chromium.OpenPage()
                Return page
            End Get
        End Property

        ''' <summary>Loads the page and returns once it has loaded. A Windows path opens the file that
        ''' the program's own file calls wrote (./C:/... of the working folder under MONO_IOMAP).</summary>
        Public Property Url As String
            Get
                Return address
            End Get
            Set(value As String)
                address = value
                Dim target = value
                If target Like "[A-Za-z]:\*" Then target = New Uri(IO.Path.Combine(Environment.CurrentDirectory, target.Replace("\", "/"))).AbsoluteUri
                Tab.Navigate(target)
                Shown()
            End Set
        End Property

        ''' <summary>Runs the script in the page and returns its value; a script that throws returns
        ''' Nothing and writes the page's message to standard error.</summary>
        Public Function EvalScript(script As String) As Object
            Dim result = Tab.Evaluate(script)
            Shown()
            Return result
        End Function

        Public Sub Reload()
            Tab.Reload()
            Shown()
        End Sub

        Friend Sub Resize(size As Size)
            If size.Width > 0 AndAlso size.Height > 0 Then Tab.SetViewport(size)
            Shown()
        End Sub

        Friend Function Capture() As Image
            Return Tab.Capture()
        End Function

        Friend Sub Close()
            page?.Close()
        End Sub

        Private Sub Shown()
            Control?.Follow()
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

    ''' <summary>Shows its WebView: the page's viewport follows the control's client size, and the
    ''' control paints what the page shows, captured again for about two seconds after each change
    ''' so that animations settle.</summary>
    Public Class WebControl
        Inherits Control

        Private view As EO.WebBrowser.WebView
        Private shot As Image
        Private ReadOnly repaint As New Timer With {.Interval = 400}
        Private pending As Integer

        Public Sub New()
            AddHandler repaint.Tick, AddressOf Recapture
        End Sub

        Public Property WebView As EO.WebBrowser.WebView
            Get
                Return view
            End Get
            Set(value As EO.WebBrowser.WebView)
                view = value
                view.Control = Me
            End Set
        End Property

        Friend Sub Follow()
            pending = 5
            repaint.Start()
        End Sub

        Private Sub Recapture(sender As Object, e As EventArgs)
            pending -= 1
            If pending <= 0 Then repaint.Stop()
            If view Is Nothing OrElse Not Visible Then Return
            shot = view.Capture()
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            view?.Resize(ClientSize)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If shot IsNot Nothing Then e.Graphics.DrawImage(shot, 0, 0)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                repaint.Dispose()
                view?.Close()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
