<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartWin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Timer = New System.Windows.Forms.Timer(components)
        WebControl1 = New EO.WinForm.WebControl()
        WebBrowser = New EO.WebBrowser.WebView()
        SuspendLayout()
        ' 
        ' Timer
        ' 
        Timer.Interval = 200
        ' 
        ' WebControl1
        ' 
        WebControl1.BackColor = System.Drawing.Color.White
        WebControl1.Dock = System.Windows.Forms.DockStyle.Fill
        WebControl1.Location = New System.Drawing.Point(0, 0)
        WebControl1.Name = "WebControl1"
        WebControl1.Size = New System.Drawing.Size(631, 284)
        WebControl1.TabIndex = 0
        WebControl1.Text = "WebControl1"
        WebControl1.WebView = WebBrowser
        ' 
        ' WebBrowser
        ' 
        ' 
        ' ChartWin
        ' 
        AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ClientSize = New System.Drawing.Size(631, 284)
        ControlBox = False
        Controls.Add(WebControl1)
        Name = "ChartWin"
        ShowIcon = False
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "DataCharts For Excel"
        TopMost = True
        ResumeLayout(False)

    End Sub

    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents WebControl1 As EO.WinForm.WebControl
    Friend WithEvents WebBrowser As EO.WebBrowser.WebView
End Class
