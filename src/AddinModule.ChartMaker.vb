' Draws an ECharts chart from the active worksheet when the ribbon button is clicked. The click
' handler stores the active sheet in the class-level Sheet field, checks column A, makes sure the
' charts task pane is showing, and then calls ChartMaker. ChartMaker repeats the data checks,
' builds the echarts.init script line with the theme chosen in the gallery, reloads settings, and
' runs the builder named by cell B3.
#Region " Imports "
Imports AddinExpress.MSO
Imports AddinExpress.XL
Imports Microsoft.Office.Interop.Excel
#End Region

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    Private Sub Btn_Echarts_OnClick(sender As Object, control As IRibbonControl, pressed As Boolean) Handles Btn_Echarts.OnClick

        ' ChartMaker reads this field, so it must be set before ChartMaker runs.
        Sheet = ExcelApp.ActiveSheet

        '计算数据行数
        DataNum = ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A"))

        '对ChartsPane类型强制转换，绝对不可用 “= ExcelTPanes_Charts.TaskPaneInstance”
        Me.ChartsPane = TryCast(ExcelTPanes_Charts.TaskPaneInstance, ChartsPane)
        '设置唯一入口为选择区域，防止模块遍布的Range冲突
        If ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A")) < 5 Then

            ' CountA counts non-empty cells, so if only A1 to A4 are filled (four cells) the code
            ' stops here.
            MsgBox("工作区无数据或A列未填充ID！")

        ElseIf Sheet.Range("A1").Text = "" Or Sheet.Range("A2").Text = "" Or Sheet.Range("A3").Text = "" Or Sheet.Range("A4").Text = "" Then

            MsgBox("A1/A2/A3/A4单元格不允许为空！")

        Else
            If Btn_ChartWin.Pressed = True Then
                ' When Btn_ChartWin is pressed, the pane is neither activated nor unhidden; there
                ' is only the shorter wait before drawing.
                Delay(2)
            Else
                '防止用户使用Excel默认按钮关闭TaskPane后，再次打开时Ribbon按钮状态不对应的情况
                ChartsPane.Activate()
                If ChartsPane.RegionState = ADXRegionState.Hidden Then
                    ChartsPane.RegionState = ADXRegionState.Normal
                    '如果处于关闭状态，创建Chromium内核较慢，给予2.5S
                    Delay(2.5)
                End If
            End If
            ChartMaker()
        End If
    End Sub
    Public Sub ChartMaker()
        If IsEditing() Then
            MsgBox("当Excel单元格处于编辑状态，无法执行操作！")
            Exit Sub
        End If

        '定义主题
        myChart = "myChart = echarts.init(document.getElementById('main'),'" + ThemeDes(Gly_Theme.SelectedItemIndex) + "');"

        '空白不做任何处理
        If ExcelApp.WorksheetFunction.CountA(Sheet.Range("A:A")) < 5 Then
            ' A direct call on an empty or incomplete sheet exits quietly, with no message.
            Exit Sub
        ElseIf Sheet.Range("A1").Text = "" Or Sheet.Range("A2").Text = "" Or Sheet.Range("A3").Text = "" Or Sheet.Range("A4").Text = "" Then
            Exit Sub
        Else

            '更新配置
            LoadSetting()

            '根据选择不同图表类型，执行不同操作
            Select Case Sheet.Range("B3").Text
                ' The match uses B3's displayed text, and an empty or unlisted value draws
                ' nothing.
                Case "Line_A"
                    ChartsMaker_Line_A()
                Case "Line_B"
                    ChartsMaker_Line_B()
                Case "Line_C"
                    ChartsMaker_Line_C()
                Case "Bar_A"
                    ChartsMaker_Bar_A()
                Case "Bar_B"
                    ChartsMaker_Bar_B()
                Case "Pie_A"
                    ChartsMaker_Pie_A()
                Case "Scatter_A"
                    ChartsMaker_Scatter_A()
                Case "Radar_A"
                    ChartsMaker_Radar_A()
                Case "Relation_A"
                    ChartsMaker_Relation_A()
                Case "Pictorial_A"
                    ChartsMaker_Pictorial_A()
                Case "Polar_A"
                    ChartsMaker_Polar_A()
                Case "WordCloud_A"
                    ChartsMaker_WordCloud_A()
            End Select
        End If
    End Sub

End Class
