Imports EO.WebBrowser
Imports EO.WebEngine


Public Class ChartWin

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


        ' ### 1. Set UI Framework to ‘Winform’ = True ###
        EO.Base.Runtime.EnableEOWP = True
        ' ### 2. Add your LicenseKey in the code ###
        EO.WebBrowser.Runtime.AddLicense("YOUR-LICENSE-KEY")
        ' ### 3. Prevent Cross Domain Browser Http Responses ###
        Dim browserOptions As BrowserOptions = New BrowserOptions
        browserOptions.EnableWebSecurity = False
        EngineOptions.Default.SetDefaultBrowserOptions(browserOptions)


        WebBrowser.Url = "C:\DataCharts\Charts.html"

    End Sub

    ''' <summary>
    ''' The chart is resized from the timer, up to 200 ms later, rather than on each Resize event.
    ''' </summary>
    Private Sub WebControl1_Resize(sender As Object, e As EventArgs) Handles WebControl1.Resize
        Timer.Enabled = True
    End Sub


    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        Try
            ' "Charts.html" is 11 characters, so the script runs only while the chart page is
            ' loaded.
            If Microsoft.VisualBasic.Right(WebBrowser.Url.ToString, 11) = "Charts.html" Then
                WebBrowser.EvalScript("if (myChart) {myChart.resize();}")
            End If
            Timer.Enabled = False
        Catch ex As Exception
            ' Stopping the timer on failure too keeps a failing script from being retried every
            ' tick.
            Timer.Enabled = False
        End Try
    End Sub
End Class
