Public Class ChartsPane

    Public Sub New()
        InitializeComponent()
        EO.Base.Runtime.EnableEOWP = True
        EO.WebBrowser.Runtime.AddLicense("YOUR_EO_LICENSE_KEY")

        WebBrowser.Url = "C:\DataCharts\Charts.html"
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        ' Stopping first makes each arming redraw the chart once, even when the script throws.
        Timer.Enabled = False
        WebBrowser.EvalScript("myChart.resize();")
    End Sub

    Private Sub WebControl_Resize(sender As Object, e As EventArgs) Handles WebControl.Resize
        ' Resizing only arms the timer, so a disabled pane never redraws.
        Timer.Enabled = Me.Enabled
    End Sub

End Class
