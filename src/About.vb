''' <summary>
''' The About dialog: the add-in's name and version, and a close button. UpdateInfo and Sharing are
''' the same dialog with their own title and text.
''' </summary>
Public Class About

    Public Sub New()
        InitializeComponent()
        Label.Text = "DataCharts" & vbCrLf & "版本：" & version
    End Sub

End Class

''' <summary>Opened by the New version button when the server names a newer version.</summary>
Public Class UpdateInfo
    Inherits About

    Public Sub New()
        Text = "新版本"
        Label.Text = "DataCharts 有新版本可用。" & vbCrLf & "当前版本：" & version
    End Sub

End Class

''' <summary>Opened by the tutorial button: the steps from template to chart.</summary>
Public Class Sharing
    Inherits About

    Public Sub New()
        Text = "教程"
        Label.Text = "1. 在「数据模板」中选择图表模板；" & vbCrLf & "2. 在表中填写数据，或点击「样本数据」；" & vbCrLf & "3. 点击「Echarts图表」，在侧面板中生成图表。"
    End Sub

End Class
