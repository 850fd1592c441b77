Partial Class Setting
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeYLegendPages()
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBox_xAxis_LableGap)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBar_xAxis_LableGap)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.ComBox_xAxis_LableShow)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label83)
        Me.TabCtrl_xAxis_Lable.Location = New System.Drawing.Point(4, 22)
        Me.TabCtrl_xAxis_Lable.Name = "TabCtrl_xAxis_Lable"
        Me.TabCtrl_xAxis_Lable.Size = New System.Drawing.Size(627, 314)
        Me.TabCtrl_xAxis_Lable.TabIndex = 2
        Me.TabCtrl_xAxis_Lable.Text = "标签"
        Me.TabCtrl_xAxis_Lable.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(12, 132)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(103, 13)
        Me.Label88.TabIndex = 240
        Me.Label88.Text = "文本标签字体大小"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(604, 132)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(18, 13)
        Me.Label89.TabIndex = 239
        Me.Label89.Text = "px"
        '
        'TBox_xAxis_LableFontSize
        '
        Me.TBox_xAxis_LableFontSize.Location = New System.Drawing.Point(541, 129)
        Me.TBox_xAxis_LableFontSize.Name = "TBox_xAxis_LableFontSize"
        Me.TBox_xAxis_LableFontSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_LableFontSize.TabIndex = 238
        Me.TBox_xAxis_LableFontSize.Text = "0"
        '
        'TBar_xAxis_LableFontSize
        '
        Me.TBar_xAxis_LableFontSize.EditValue = Nothing
        Me.TBar_xAxis_LableFontSize.Location = New System.Drawing.Point(110, 126)
        Me.TBar_xAxis_LableFontSize.Name = "TBar_xAxis_LableFontSize"
        Me.TBar_xAxis_LableFontSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_xAxis_LableFontSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_xAxis_LableFontSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_xAxis_LableFontSize.Properties.Maximum = 100
        Me.TBar_xAxis_LableFontSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_xAxis_LableFontSize.Size = New System.Drawing.Size(425, 45)
        Me.TBar_xAxis_LableFontSize.TabIndex = 237
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(12, 103)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(79, 13)
        Me.Label86.TabIndex = 236
        Me.Label86.Text = "文本标签轴距"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(604, 103)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(18, 13)
        Me.Label87.TabIndex = 235
        Me.Label87.Text = "px"
        '
        'TBox_xAxis_LLGap
        '
        Me.TBox_xAxis_LLGap.Location = New System.Drawing.Point(541, 100)
        Me.TBox_xAxis_LLGap.Name = "TBox_xAxis_LLGap"
        Me.TBox_xAxis_LLGap.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_LLGap.TabIndex = 234
        Me.TBox_xAxis_LLGap.Text = "0"
        '
        'TBar_xAxis_LLGap
        '
        Me.TBar_xAxis_LLGap.EditValue = Nothing
        Me.TBar_xAxis_LLGap.Location = New System.Drawing.Point(110, 96)
        Me.TBar_xAxis_LLGap.Name = "TBar_xAxis_LLGap"
        Me.TBar_xAxis_LLGap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_xAxis_LLGap.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_xAxis_LLGap.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_xAxis_LLGap.Properties.Maximum = 100
        Me.TBar_xAxis_LLGap.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_xAxis_LLGap.Size = New System.Drawing.Size(425, 45)
        Me.TBar_xAxis_LLGap.TabIndex = 233
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(12, 74)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(79, 13)
        Me.Label84.TabIndex = 232
        Me.Label84.Text = "文本标签旋转"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(604, 74)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(11, 13)
        Me.Label85.TabIndex = 231
        Me.Label85.Text = "°"
        '
        'TBox_xAxis_LableAngle
        '
        Me.TBox_xAxis_LableAngle.Location = New System.Drawing.Point(541, 70)
        Me.TBox_xAxis_LableAngle.Name = "TBox_xAxis_LableAngle"
        Me.TBox_xAxis_LableAngle.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_LableAngle.TabIndex = 230
        Me.TBox_xAxis_LableAngle.Text = "0"
        '
        'TBar_xAxis_LableAngle
        '
        Me.TBar_xAxis_LableAngle.Location = New System.Drawing.Point(110, 67)
        Me.TBar_xAxis_LableAngle.Name = "TBar_xAxis_LableAngle"
        Me.TBar_xAxis_LableAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_xAxis_LableAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_xAxis_LableAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_xAxis_LableAngle.Properties.Maximum = 180
        Me.TBar_xAxis_LableAngle.Properties.Minimum = -180
        Me.TBar_xAxis_LableAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_xAxis_LableAngle.Size = New System.Drawing.Size(425, 45)
        Me.TBar_xAxis_LableAngle.TabIndex = 229
        Me.TBar_xAxis_LableAngle.Value = 0
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(12, 44)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 13)
        Me.Label81.TabIndex = 228
        Me.Label81.Text = "文本标签间隔"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(604, 44)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(18, 13)
        Me.Label82.TabIndex = 227
        Me.Label82.Text = "px"
        '
        'TBox_xAxis_LableGap
        '
        Me.TBox_xAxis_LableGap.Location = New System.Drawing.Point(541, 41)
        Me.TBox_xAxis_LableGap.Name = "TBox_xAxis_LableGap"
        Me.TBox_xAxis_LableGap.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_LableGap.TabIndex = 226
        Me.TBox_xAxis_LableGap.Text = "0"
        '
        'TBar_xAxis_LableGap
        '
        Me.TBar_xAxis_LableGap.EditValue = Nothing
        Me.TBar_xAxis_LableGap.Location = New System.Drawing.Point(110, 38)
        Me.TBar_xAxis_LableGap.Name = "TBar_xAxis_LableGap"
        Me.TBar_xAxis_LableGap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_xAxis_LableGap.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_xAxis_LableGap.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_xAxis_LableGap.Properties.Maximum = 100
        Me.TBar_xAxis_LableGap.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_xAxis_LableGap.Size = New System.Drawing.Size(425, 45)
        Me.TBar_xAxis_LableGap.TabIndex = 225
        '
        'ComBox_xAxis_LableShow
        '
        Me.ComBox_xAxis_LableShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_LableShow.FormattingEnabled = True
        Me.ComBox_xAxis_LableShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_LableShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_xAxis_LableShow.Name = "ComBox_xAxis_LableShow"
        Me.ComBox_xAxis_LableShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_LableShow.TabIndex = 224
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(12, 13)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(55, 13)
        Me.Label83.TabIndex = 223
        Me.Label83.Text = "显示标签"
        '
        'TabCtrl_xAxis_LineS
        '
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.ComBox_xAxis_GridType)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.Label93)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.ComBox_xAxis_GridShow)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.Label92)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.Label90)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.Label91)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.TBox_xAxis_GridWidth)
        Me.TabCtrl_xAxis_LineS.Controls.Add(Me.Tbar_xAxis_GridWidth)
        Me.TabCtrl_xAxis_LineS.Location = New System.Drawing.Point(4, 22)
        Me.TabCtrl_xAxis_LineS.Name = "TabCtrl_xAxis_LineS"
        Me.TabCtrl_xAxis_LineS.Size = New System.Drawing.Size(627, 314)
        Me.TabCtrl_xAxis_LineS.TabIndex = 3
        Me.TabCtrl_xAxis_LineS.Text = "隔线"
        Me.TabCtrl_xAxis_LineS.UseVisualStyleBackColor = True
        '
        'ComBox_xAxis_GridType
        '
        Me.ComBox_xAxis_GridType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_GridType.FormattingEnabled = True
        Me.ComBox_xAxis_GridType.Items.AddRange(New Object() {"dashed", "dotted", "solid"})
        Me.ComBox_xAxis_GridType.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_xAxis_GridType.Name = "ComBox_xAxis_GridType"
        Me.ComBox_xAxis_GridType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_GridType.Sorted = True
        Me.ComBox_xAxis_GridType.TabIndex = 244
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(12, 41)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(55, 13)
        Me.Label93.TabIndex = 243
        Me.Label93.Text = "线条类型"
        '
        'ComBox_xAxis_GridShow
        '
        Me.ComBox_xAxis_GridShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_GridShow.FormattingEnabled = True
        Me.ComBox_xAxis_GridShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_GridShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_xAxis_GridShow.Name = "ComBox_xAxis_GridShow"
        Me.ComBox_xAxis_GridShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_GridShow.TabIndex = 242
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(12, 13)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(67, 13)
        Me.Label92.TabIndex = 241
        Me.Label92.Text = "显示网格线"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(12, 69)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(43, 13)
        Me.Label90.TabIndex = 240
        Me.Label90.Text = "线宽度"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(605, 69)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(18, 13)
        Me.Label91.TabIndex = 239
        Me.Label91.Text = "px"
        '
        'TBox_xAxis_GridWidth
        '
        Me.TBox_xAxis_GridWidth.Location = New System.Drawing.Point(542, 66)
        Me.TBox_xAxis_GridWidth.Name = "TBox_xAxis_GridWidth"
        Me.TBox_xAxis_GridWidth.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_GridWidth.TabIndex = 238
        Me.TBox_xAxis_GridWidth.Text = "0"
        '
        'Tbar_xAxis_GridWidth
        '
        Me.Tbar_xAxis_GridWidth.EditValue = Nothing
        Me.Tbar_xAxis_GridWidth.Location = New System.Drawing.Point(110, 66)
        Me.Tbar_xAxis_GridWidth.Name = "Tbar_xAxis_GridWidth"
        Me.Tbar_xAxis_GridWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Tbar_xAxis_GridWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.Tbar_xAxis_GridWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Tbar_xAxis_GridWidth.Properties.Maximum = 20
        Me.Tbar_xAxis_GridWidth.Size = New System.Drawing.Size(426, 45)
        Me.Tbar_xAxis_GridWidth.TabIndex = 237
        '
        'TabCtrl_xAxis_Region
        '
        Me.TabCtrl_xAxis_Region.Controls.Add(Me.ComBox_xAxis_RegionShow)
        Me.TabCtrl_xAxis_Region.Controls.Add(Me.Label94)
        Me.TabCtrl_xAxis_Region.Location = New System.Drawing.Point(4, 22)
        Me.TabCtrl_xAxis_Region.Name = "TabCtrl_xAxis_Region"
        Me.TabCtrl_xAxis_Region.Size = New System.Drawing.Size(627, 314)
        Me.TabCtrl_xAxis_Region.TabIndex = 4
        Me.TabCtrl_xAxis_Region.Text = "隔区"
        Me.TabCtrl_xAxis_Region.UseVisualStyleBackColor = True
        '
        'ComBox_xAxis_RegionShow
        '
        Me.ComBox_xAxis_RegionShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_RegionShow.FormattingEnabled = True
        Me.ComBox_xAxis_RegionShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_RegionShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_xAxis_RegionShow.Name = "ComBox_xAxis_RegionShow"
        Me.ComBox_xAxis_RegionShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_RegionShow.TabIndex = 244
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(12, 13)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(55, 13)
        Me.Label94.TabIndex = 243
        Me.Label94.Text = "显示隔区"
        '
        'NavPage_Y
        '
        Me.NavPage_Y.Controls.Add(Me.TabCtrl_yAxis)
        Me.NavPage_Y.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_Y.Name = "NavPage_Y"
        Me.NavPage_Y.Padding = New System.Windows.Forms.Padding(3)
        Me.NavPage_Y.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_Y.TabIndex = 4
        Me.NavPage_Y.Text = "Y轴"
        Me.NavPage_Y.UseVisualStyleBackColor = True
        '
        'TabCtrl_yAxis
        '
        Me.TabCtrl_yAxis.Controls.Add(Me.TabPage1)
        Me.TabCtrl_yAxis.Controls.Add(Me.TabPage2)
        Me.TabCtrl_yAxis.Controls.Add(Me.TabPage3)
        Me.TabCtrl_yAxis.Controls.Add(Me.TabPage4)
        Me.TabCtrl_yAxis.Controls.Add(Me.TabPage5)
        Me.TabCtrl_yAxis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabCtrl_yAxis.Location = New System.Drawing.Point(3, 3)
        Me.TabCtrl_yAxis.Name = "TabCtrl_yAxis"
        Me.TabCtrl_yAxis.SelectedIndex = 0
        Me.TabCtrl_yAxis.Size = New System.Drawing.Size(635, 340)
        Me.TabCtrl_yAxis.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ComBox_yAxis_TickShow)
        Me.TabPage1.Controls.Add(Me.Label122)
        Me.TabPage1.Controls.Add(Me.ComBox_yAxis_AutoValue)
        Me.TabPage1.Controls.Add(Me.Label120)
        Me.TabPage1.Controls.Add(Me.Label121)
        Me.TabPage1.Controls.Add(Me.TBox_yAxis_SplitNum)
        Me.TabPage1.Controls.Add(Me.Label119)
        Me.TabPage1.Controls.Add(Me.TBox_yAxis_MaxValue)
        Me.TabPage1.Controls.Add(Me.Label117)
        Me.TabPage1.Controls.Add(Me.TBox_yAxis_MinValue)
        Me.TabPage1.Controls.Add(Me.Label95)
        Me.TabPage1.Controls.Add(Me.Tbox_yAxis_Name)
        Me.TabPage1.Controls.Add(Me.Label96)
        Me.TabPage1.Controls.Add(Me.Label97)
        Me.TabPage1.Controls.Add(Me.Tbox_yAxis_NameSize)
        Me.TabPage1.Controls.Add(Me.TBar_yAxis_NameSize)
        Me.TabPage1.Controls.Add(Me.ComBox_yAxis_Gap)
        Me.TabPage1.Controls.Add(Me.Label98)
        Me.TabPage1.Controls.Add(Me.ComBox_yAxis_Pos)
        Me.TabPage1.Controls.Add(Me.Label99)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(627, 314)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基础"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ComBox_yAxis_TickShow
        '
        Me.ComBox_yAxis_TickShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_TickShow.FormattingEnabled = True
        Me.ComBox_yAxis_TickShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_TickShow.Location = New System.Drawing.Point(316, 10)
        Me.ComBox_yAxis_TickShow.Name = "ComBox_yAxis_TickShow"
        Me.ComBox_yAxis_TickShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_TickShow.TabIndex = 234
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(218, 13)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(55, 13)
        Me.Label122.TabIndex = 233
        Me.Label122.Text = "显示刻度"
        '
        'ComBox_yAxis_AutoValue
        '
        Me.ComBox_yAxis_AutoValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_AutoValue.FormattingEnabled = True
        Me.ComBox_yAxis_AutoValue.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_AutoValue.Location = New System.Drawing.Point(316, 142)
        Me.ComBox_yAxis_AutoValue.Name = "ComBox_yAxis_AutoValue"
        Me.ComBox_yAxis_AutoValue.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_AutoValue.TabIndex = 232
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(218, 145)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(74, 13)
        Me.Label120.TabIndex = 231
        Me.Label120.Text = "Y轴标值自动"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(12, 204)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(43, 13)
        Me.Label121.TabIndex = 230
        Me.Label121.Text = "分段数"
        '
        'TBox_yAxis_SplitNum
        '
        Me.TBox_yAxis_SplitNum.Location = New System.Drawing.Point(110, 200)
        Me.TBox_yAxis_SplitNum.Name = "TBox_yAxis_SplitNum"
        Me.TBox_yAxis_SplitNum.Size = New System.Drawing.Size(80, 20)
        Me.TBox_yAxis_SplitNum.TabIndex = 228
        Me.TBox_yAxis_SplitNum.Text = "5"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(12, 174)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(79, 13)
        Me.Label119.TabIndex = 226
        Me.Label119.Text = "坐标轴最大值"
        '
        'TBox_yAxis_MaxValue
        '
        Me.TBox_yAxis_MaxValue.Location = New System.Drawing.Point(110, 171)
        Me.TBox_yAxis_MaxValue.Name = "TBox_yAxis_MaxValue"
        Me.TBox_yAxis_MaxValue.Size = New System.Drawing.Size(80, 20)
        Me.TBox_yAxis_MaxValue.TabIndex = 224
        Me.TBox_yAxis_MaxValue.Text = "1000"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(12, 145)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(79, 13)
        Me.Label117.TabIndex = 222
        Me.Label117.Text = "坐标轴最小值"
        '
        'TBox_yAxis_MinValue
        '
        Me.TBox_yAxis_MinValue.Location = New System.Drawing.Point(110, 142)
        Me.TBox_yAxis_MinValue.Name = "TBox_yAxis_MinValue"
        Me.TBox_yAxis_MinValue.Size = New System.Drawing.Size(80, 20)
        Me.TBox_yAxis_MinValue.TabIndex = 220
        Me.TBox_yAxis_MinValue.Text = "0"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(12, 69)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(67, 13)
        Me.Label95.TabIndex = 218
        Me.Label95.Text = "坐标轴名称"
        '
        'Tbox_yAxis_Name
        '
        Me.Tbox_yAxis_Name.Location = New System.Drawing.Point(110, 66)
        Me.Tbox_yAxis_Name.Name = "Tbox_yAxis_Name"
        Me.Tbox_yAxis_Name.Size = New System.Drawing.Size(120, 20)
        Me.Tbox_yAxis_Name.TabIndex = 217
        Me.Tbox_yAxis_Name.Text = "y"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(12, 105)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(79, 13)
        Me.Label96.TabIndex = 216
        Me.Label96.Text = "名称文字大小"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(607, 99)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(18, 13)
        Me.Label97.TabIndex = 215
        Me.Label97.Text = "px"
        '
        'Tbox_yAxis_NameSize
        '
        Me.Tbox_yAxis_NameSize.Location = New System.Drawing.Point(546, 95)
        Me.Tbox_yAxis_NameSize.Name = "Tbox_yAxis_NameSize"
        Me.Tbox_yAxis_NameSize.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_NameSize.TabIndex = 214
        Me.Tbox_yAxis_NameSize.Text = "0"
        '
        'TBar_yAxis_NameSize
        '
        Me.TBar_yAxis_NameSize.EditValue = Nothing
        Me.TBar_yAxis_NameSize.Location = New System.Drawing.Point(110, 95)
        Me.TBar_yAxis_NameSize.Name = "TBar_yAxis_NameSize"
        Me.TBar_yAxis_NameSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_NameSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_NameSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_NameSize.Properties.Maximum = 100
        Me.TBar_yAxis_NameSize.Size = New System.Drawing.Size(430, 45)
        Me.TBar_yAxis_NameSize.TabIndex = 213
        '
        'ComBox_yAxis_Gap
        '
        Me.ComBox_yAxis_Gap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_Gap.FormattingEnabled = True
        Me.ComBox_yAxis_Gap.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_Gap.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_yAxis_Gap.Name = "ComBox_yAxis_Gap"
        Me.ComBox_yAxis_Gap.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_Gap.TabIndex = 212
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(12, 41)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(79, 13)
        Me.Label98.TabIndex = 211
        Me.Label98.Text = "两端留空策略"
        '
        'ComBox_yAxis_Pos
        '
        Me.ComBox_yAxis_Pos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_Pos.FormattingEnabled = True
        Me.ComBox_yAxis_Pos.Items.AddRange(New Object() {"left", "right"})
        Me.ComBox_yAxis_Pos.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_yAxis_Pos.Name = "ComBox_yAxis_Pos"
        Me.ComBox_yAxis_Pos.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_Pos.TabIndex = 210
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(12, 13)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(67, 13)
        Me.Label99.TabIndex = 209
        Me.Label99.Text = "坐标轴位置"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.Label101)
        Me.TabPage2.Controls.Add(Me.Tbox_yAxis_LineWidth)
        Me.TabPage2.Controls.Add(Me.TBar_yAxis_LineWidth)
        Me.TabPage2.Controls.Add(Me.ComBox_yAxis_LineShow)
        Me.TabPage2.Controls.Add(Me.Label102)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(627, 314)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "轴线"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(12, 50)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(55, 13)
        Me.Label100.TabIndex = 222
        Me.Label100.Text = "轴线宽度"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(609, 43)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(18, 13)
        Me.Label101.TabIndex = 221
        Me.Label101.Text = "px"
        '
        'Tbox_yAxis_LineWidth
        '
        Me.Tbox_yAxis_LineWidth.Location = New System.Drawing.Point(546, 40)
        Me.Tbox_yAxis_LineWidth.Name = "Tbox_yAxis_LineWidth"
        Me.Tbox_yAxis_LineWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_LineWidth.TabIndex = 220
        Me.Tbox_yAxis_LineWidth.Text = "0"
        '
        'TBar_yAxis_LineWidth
        '
        Me.TBar_yAxis_LineWidth.EditValue = Nothing
        Me.TBar_yAxis_LineWidth.Location = New System.Drawing.Point(110, 40)
        Me.TBar_yAxis_LineWidth.Name = "TBar_yAxis_LineWidth"
        Me.TBar_yAxis_LineWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_LineWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_LineWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_LineWidth.Properties.Maximum = 20
        Me.TBar_yAxis_LineWidth.Size = New System.Drawing.Size(430, 45)
        Me.TBar_yAxis_LineWidth.TabIndex = 219
        '
        'ComBox_yAxis_LineShow
        '
        Me.ComBox_yAxis_LineShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_LineShow.FormattingEnabled = True
        Me.ComBox_yAxis_LineShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_LineShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_yAxis_LineShow.Name = "ComBox_yAxis_LineShow"
        Me.ComBox_yAxis_LineShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_LineShow.TabIndex = 218
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(12, 13)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(55, 13)
        Me.Label102.TabIndex = 217
        Me.Label102.Text = "显示轴线"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label103)
        Me.TabPage3.Controls.Add(Me.Label104)
        Me.TabPage3.Controls.Add(Me.Tbox_yAxis_LableFontSize)
        Me.TabPage3.Controls.Add(Me.TBar_yAxis_LableFontSize)
        Me.TabPage3.Controls.Add(Me.Label105)
        Me.TabPage3.Controls.Add(Me.Label106)
        Me.TabPage3.Controls.Add(Me.Tbox_yAxis_LLGap)
        Me.TabPage3.Controls.Add(Me.TBar_yAxis_LLGap)
        Me.TabPage3.Controls.Add(Me.Label107)
        Me.TabPage3.Controls.Add(Me.Label108)
        Me.TabPage3.Controls.Add(Me.Tbox_yAxis_LableAngle)
        Me.TabPage3.Controls.Add(Me.TBar_yAxis_LableAngle)
        Me.TabPage3.Controls.Add(Me.Label109)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.Tbox_yAxis_LableGap)
        Me.TabPage3.Controls.Add(Me.TBar_yAxis_LableGap)
        Me.TabPage3.Controls.Add(Me.ComBox_yAxis_LableShow)
        Me.TabPage3.Controls.Add(Me.Label111)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(627, 314)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "标签"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(12, 132)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(103, 13)
        Me.Label103.TabIndex = 240
        Me.Label103.Text = "文本标签字体大小"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(606, 129)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(18, 13)
        Me.Label104.TabIndex = 239
        Me.Label104.Text = "px"
        '
        'Tbox_yAxis_LableFontSize
        '
        Me.Tbox_yAxis_LableFontSize.Location = New System.Drawing.Point(543, 126)
        Me.Tbox_yAxis_LableFontSize.Name = "Tbox_yAxis_LableFontSize"
        Me.Tbox_yAxis_LableFontSize.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_LableFontSize.TabIndex = 238
        Me.Tbox_yAxis_LableFontSize.Text = "0"
        '
        'TBar_yAxis_LableFontSize
        '
        Me.TBar_yAxis_LableFontSize.EditValue = Nothing
        Me.TBar_yAxis_LableFontSize.Location = New System.Drawing.Point(110, 126)
        Me.TBar_yAxis_LableFontSize.Name = "TBar_yAxis_LableFontSize"
        Me.TBar_yAxis_LableFontSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_LableFontSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_LableFontSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_LableFontSize.Properties.Maximum = 100
        Me.TBar_yAxis_LableFontSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_yAxis_LableFontSize.Size = New System.Drawing.Size(427, 45)
        Me.TBar_yAxis_LableFontSize.TabIndex = 237
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(12, 103)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(79, 13)
        Me.Label105.TabIndex = 236
        Me.Label105.Text = "文本标签轴距"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(606, 100)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(18, 13)
        Me.Label106.TabIndex = 235
        Me.Label106.Text = "px"
        '
        'Tbox_yAxis_LLGap
        '
        Me.Tbox_yAxis_LLGap.Location = New System.Drawing.Point(543, 96)
        Me.Tbox_yAxis_LLGap.Name = "Tbox_yAxis_LLGap"
        Me.Tbox_yAxis_LLGap.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_LLGap.TabIndex = 234
        Me.Tbox_yAxis_LLGap.Text = "0"
        '
        'TBar_yAxis_LLGap
        '
        Me.TBar_yAxis_LLGap.EditValue = Nothing
        Me.TBar_yAxis_LLGap.Location = New System.Drawing.Point(110, 96)
        Me.TBar_yAxis_LLGap.Name = "TBar_yAxis_LLGap"
        Me.TBar_yAxis_LLGap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_LLGap.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_LLGap.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_LLGap.Properties.Maximum = 100
        Me.TBar_yAxis_LLGap.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_yAxis_LLGap.Size = New System.Drawing.Size(427, 45)
        Me.TBar_yAxis_LLGap.TabIndex = 233
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(12, 74)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(79, 13)
        Me.Label107.TabIndex = 232
        Me.Label107.Text = "文本标签旋转"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(606, 70)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(11, 13)
        Me.Label108.TabIndex = 231
        Me.Label108.Text = "°"
        '
        'Tbox_yAxis_LableAngle
        '
        Me.Tbox_yAxis_LableAngle.Location = New System.Drawing.Point(543, 67)
        Me.Tbox_yAxis_LableAngle.Name = "Tbox_yAxis_LableAngle"
        Me.Tbox_yAxis_LableAngle.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_LableAngle.TabIndex = 230
        Me.Tbox_yAxis_LableAngle.Text = "0"
        '
        'TBar_yAxis_LableAngle
        '
        Me.TBar_yAxis_LableAngle.Location = New System.Drawing.Point(110, 67)
        Me.TBar_yAxis_LableAngle.Name = "TBar_yAxis_LableAngle"
        Me.TBar_yAxis_LableAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_LableAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_LableAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_LableAngle.Properties.Maximum = 180
        Me.TBar_yAxis_LableAngle.Properties.Minimum = -180
        Me.TBar_yAxis_LableAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_yAxis_LableAngle.Size = New System.Drawing.Size(427, 45)
        Me.TBar_yAxis_LableAngle.TabIndex = 229
        Me.TBar_yAxis_LableAngle.Value = 0
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(12, 44)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(79, 13)
        Me.Label109.TabIndex = 228
        Me.Label109.Text = "文本标签间隔"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(606, 41)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(18, 13)
        Me.Label110.TabIndex = 227
        Me.Label110.Text = "px"
        '
        'Tbox_yAxis_LableGap
        '
        Me.Tbox_yAxis_LableGap.Location = New System.Drawing.Point(543, 38)
        Me.Tbox_yAxis_LableGap.Name = "Tbox_yAxis_LableGap"
        Me.Tbox_yAxis_LableGap.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_LableGap.TabIndex = 226
        Me.Tbox_yAxis_LableGap.Text = "0"
        '
        'TBar_yAxis_LableGap
        '
        Me.TBar_yAxis_LableGap.EditValue = Nothing
        Me.TBar_yAxis_LableGap.Location = New System.Drawing.Point(110, 38)
        Me.TBar_yAxis_LableGap.Name = "TBar_yAxis_LableGap"
        Me.TBar_yAxis_LableGap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_LableGap.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_LableGap.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_LableGap.Properties.Maximum = 100
        Me.TBar_yAxis_LableGap.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_yAxis_LableGap.Size = New System.Drawing.Size(427, 45)
        Me.TBar_yAxis_LableGap.TabIndex = 225
        '
        'ComBox_yAxis_LableShow
        '
        Me.ComBox_yAxis_LableShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_LableShow.FormattingEnabled = True
        Me.ComBox_yAxis_LableShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_LableShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_yAxis_LableShow.Name = "ComBox_yAxis_LableShow"
        Me.ComBox_yAxis_LableShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_LableShow.TabIndex = 224
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(12, 13)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(55, 13)
        Me.Label111.TabIndex = 223
        Me.Label111.Text = "显示标签"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ComBox_yAxis_GridType)
        Me.TabPage4.Controls.Add(Me.Label112)
        Me.TabPage4.Controls.Add(Me.ComBox_yAxis_GridShow)
        Me.TabPage4.Controls.Add(Me.Label113)
        Me.TabPage4.Controls.Add(Me.Label114)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Tbox_yAxis_GridWidth)
        Me.TabPage4.Controls.Add(Me.TBar_yAxis_GridWidth)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(627, 314)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "隔线"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ComBox_yAxis_GridType
        '
        Me.ComBox_yAxis_GridType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_GridType.FormattingEnabled = True
        Me.ComBox_yAxis_GridType.Items.AddRange(New Object() {"dashed", "dotted", "solid"})
        Me.ComBox_yAxis_GridType.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_yAxis_GridType.Name = "ComBox_yAxis_GridType"
        Me.ComBox_yAxis_GridType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_GridType.Sorted = True
        Me.ComBox_yAxis_GridType.TabIndex = 244
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(12, 41)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(55, 13)
        Me.Label112.TabIndex = 243
        Me.Label112.Text = "线条类型"
        '
        'ComBox_yAxis_GridShow
        '
        Me.ComBox_yAxis_GridShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_GridShow.FormattingEnabled = True
        Me.ComBox_yAxis_GridShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_GridShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_yAxis_GridShow.Name = "ComBox_yAxis_GridShow"
        Me.ComBox_yAxis_GridShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_GridShow.TabIndex = 242
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(12, 13)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(67, 13)
        Me.Label113.TabIndex = 241
        Me.Label113.Text = "显示网格线"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(12, 73)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(43, 13)
        Me.Label114.TabIndex = 240
        Me.Label114.Text = "线宽度"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(607, 69)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(18, 13)
        Me.Label115.TabIndex = 239
        Me.Label115.Text = "px"
        '
        'Tbox_yAxis_GridWidth
        '
        Me.Tbox_yAxis_GridWidth.Location = New System.Drawing.Point(544, 66)
        Me.Tbox_yAxis_GridWidth.Name = "Tbox_yAxis_GridWidth"
        Me.Tbox_yAxis_GridWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_yAxis_GridWidth.TabIndex = 238
        Me.Tbox_yAxis_GridWidth.Text = "0"
        '
        'TBar_yAxis_GridWidth
        '
        Me.TBar_yAxis_GridWidth.EditValue = Nothing
        Me.TBar_yAxis_GridWidth.Location = New System.Drawing.Point(110, 66)
        Me.TBar_yAxis_GridWidth.Name = "TBar_yAxis_GridWidth"
        Me.TBar_yAxis_GridWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_yAxis_GridWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_yAxis_GridWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_yAxis_GridWidth.Properties.Maximum = 20
        Me.TBar_yAxis_GridWidth.Size = New System.Drawing.Size(428, 45)
        Me.TBar_yAxis_GridWidth.TabIndex = 237
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ComBox_yAxis_RegionShow)
        Me.TabPage5.Controls.Add(Me.Label116)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(627, 314)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "隔区"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'ComBox_yAxis_RegionShow
        '
        Me.ComBox_yAxis_RegionShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_yAxis_RegionShow.FormattingEnabled = True
        Me.ComBox_yAxis_RegionShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_yAxis_RegionShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_yAxis_RegionShow.Name = "ComBox_yAxis_RegionShow"
        Me.ComBox_yAxis_RegionShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_yAxis_RegionShow.TabIndex = 244
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(12, 13)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(55, 13)
        Me.Label116.TabIndex = 243
        Me.Label116.Text = "显示隔区"
        '
        'NavPage_Legend
        '
        Me.NavPage_Legend.Controls.Add(Me.Label64)
        Me.NavPage_Legend.Controls.Add(Me.Label65)
        Me.NavPage_Legend.Controls.Add(Me.Tbox_LegendFontSize)
        Me.NavPage_Legend.Controls.Add(Me.TBar_LegendFontSize)
        Me.NavPage_Legend.Controls.Add(Me.Label62)
        Me.NavPage_Legend.Controls.Add(Me.Label63)
        Me.NavPage_Legend.Controls.Add(Me.Tbox_LegendGap)
        Me.NavPage_Legend.Controls.Add(Me.TBar_LegendGap)
        Me.NavPage_Legend.Controls.Add(Me.Label60)
        Me.NavPage_Legend.Controls.Add(Me.Label61)
        Me.NavPage_Legend.Controls.Add(Me.Tbox_LegendHeight)
        Me.NavPage_Legend.Controls.Add(Me.TBar_LegendHeight)
        Me.NavPage_Legend.Controls.Add(Me.Label58)
        Me.NavPage_Legend.Controls.Add(Me.Label59)
        Me.NavPage_Legend.Controls.Add(Me.Tbox_LegendWidth)
        Me.NavPage_Legend.Controls.Add(Me.TBar_LegendWidth)
        Me.NavPage_Legend.Controls.Add(Me.Label56)
        Me.NavPage_Legend.Controls.Add(Me.Label57)
        Me.NavPage_Legend.Controls.Add(Me.Tbox_LegendPadding)
        Me.NavPage_Legend.Controls.Add(Me.TBar_LegendPadding)
        Me.NavPage_Legend.Controls.Add(Me.ComBox_Legend_PosType)
        Me.NavPage_Legend.Controls.Add(Me.Label55)
        Me.NavPage_Legend.Controls.Add(Me.ComBox_Legend_PosY)
        Me.NavPage_Legend.Controls.Add(Me.Label54)
        Me.NavPage_Legend.Controls.Add(Me.ComBox_Legend_PosX)
        Me.NavPage_Legend.Controls.Add(Me.Label53)
        Me.NavPage_Legend.Controls.Add(Me.ComBox_LegendSelectType)
        Me.NavPage_Legend.Controls.Add(Me.Label51)
        Me.NavPage_Legend.Controls.Add(Me.ComBox_LegendShow)
        Me.NavPage_Legend.Controls.Add(Me.Label50)
        Me.NavPage_Legend.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_Legend.Name = "NavPage_Legend"
        Me.NavPage_Legend.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_Legend.TabIndex = 5
        Me.NavPage_Legend.Text = "图例"
        Me.NavPage_Legend.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(12, 269)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(79, 13)
        Me.Label64.TabIndex = 226
        Me.Label64.Text = "图例文本大小"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(609, 267)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(18, 13)
        Me.Label65.TabIndex = 225
        Me.Label65.Text = "px"
        '
        'Tbox_LegendFontSize
        '
        Me.Tbox_LegendFontSize.Location = New System.Drawing.Point(546, 263)
        Me.Tbox_LegendFontSize.Name = "Tbox_LegendFontSize"
        Me.Tbox_LegendFontSize.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_LegendFontSize.TabIndex = 224
        Me.Tbox_LegendFontSize.Text = "0"
        '
        'TBar_LegendFontSize
        '
        Me.TBar_LegendFontSize.EditValue = Nothing
        Me.TBar_LegendFontSize.Location = New System.Drawing.Point(110, 261)
        Me.TBar_LegendFontSize.Name = "TBar_LegendFontSize"
        Me.TBar_LegendFontSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LegendFontSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LegendFontSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LegendFontSize.Properties.LargeChange = 1
        Me.TBar_LegendFontSize.Properties.Maximum = 100
        Me.TBar_LegendFontSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LegendFontSize.Size = New System.Drawing.Size(430, 45)
        Me.TBar_LegendFontSize.TabIndex = 223
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(12, 242)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 13)
        Me.Label62.TabIndex = 222
        Me.Label62.Text = "图例间隔"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(609, 238)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(18, 13)
        Me.Label63.TabIndex = 221
        Me.Label63.Text = "px"
        '
        'Tbox_LegendGap
        '
        Me.Tbox_LegendGap.Location = New System.Drawing.Point(546, 235)
        Me.Tbox_LegendGap.Name = "Tbox_LegendGap"
        Me.Tbox_LegendGap.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_LegendGap.TabIndex = 220
        Me.Tbox_LegendGap.Text = "0"
        '
        'TBar_LegendGap
        '
        Me.TBar_LegendGap.EditValue = Nothing
        Me.TBar_LegendGap.Location = New System.Drawing.Point(110, 233)
        Me.TBar_LegendGap.Name = "TBar_LegendGap"
        Me.TBar_LegendGap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LegendGap.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LegendGap.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LegendGap.Properties.LargeChange = 1
        Me.TBar_LegendGap.Properties.Maximum = 100
        Me.TBar_LegendGap.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LegendGap.Size = New System.Drawing.Size(430, 45)
        Me.TBar_LegendGap.TabIndex = 219
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 218)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(67, 13)
        Me.Label60.TabIndex = 218
        Me.Label60.Text = "图例项高度"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(609, 211)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 13)
        Me.Label61.TabIndex = 217
        Me.Label61.Text = "px"
        '
        'Tbox_LegendHeight
        '
        Me.Tbox_LegendHeight.Location = New System.Drawing.Point(546, 208)
        Me.Tbox_LegendHeight.Name = "Tbox_LegendHeight"
        Me.Tbox_LegendHeight.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_LegendHeight.TabIndex = 216
        Me.Tbox_LegendHeight.Text = "0"
        '
        'TBar_LegendHeight
        '
        Me.TBar_LegendHeight.EditValue = Nothing
        Me.TBar_LegendHeight.Location = New System.Drawing.Point(110, 206)
        Me.TBar_LegendHeight.Name = "TBar_LegendHeight"
        Me.TBar_LegendHeight.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LegendHeight.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LegendHeight.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LegendHeight.Properties.LargeChange = 1
        Me.TBar_LegendHeight.Properties.Maximum = 100
        Me.TBar_LegendHeight.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LegendHeight.Size = New System.Drawing.Size(430, 45)
        Me.TBar_LegendHeight.TabIndex = 215
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(12, 190)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(67, 13)
        Me.Label58.TabIndex = 214
        Me.Label58.Text = "图例项宽度"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(609, 181)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(18, 13)
        Me.Label59.TabIndex = 213
        Me.Label59.Text = "px"
        '
        'Tbox_LegendWidth
        '
        Me.Tbox_LegendWidth.Location = New System.Drawing.Point(546, 180)
        Me.Tbox_LegendWidth.Name = "Tbox_LegendWidth"
        Me.Tbox_LegendWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_LegendWidth.TabIndex = 212
        Me.Tbox_LegendWidth.Text = "0"
        '
        'TBar_LegendWidth
        '
        Me.TBar_LegendWidth.EditValue = Nothing
        Me.TBar_LegendWidth.Location = New System.Drawing.Point(110, 178)
        Me.TBar_LegendWidth.Name = "TBar_LegendWidth"
        Me.TBar_LegendWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LegendWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LegendWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LegendWidth.Properties.LargeChange = 1
        Me.TBar_LegendWidth.Properties.Maximum = 100
        Me.TBar_LegendWidth.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LegendWidth.Size = New System.Drawing.Size(430, 45)
        Me.TBar_LegendWidth.TabIndex = 211
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(12, 160)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(67, 13)
        Me.Label56.TabIndex = 210
        Me.Label56.Text = "图例内边距"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(609, 154)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(18, 13)
        Me.Label57.TabIndex = 209
        Me.Label57.Text = "px"
        '
        'Tbox_LegendPadding
        '
        Me.Tbox_LegendPadding.Location = New System.Drawing.Point(546, 151)
        Me.Tbox_LegendPadding.Name = "Tbox_LegendPadding"
        Me.Tbox_LegendPadding.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_LegendPadding.TabIndex = 208
        Me.Tbox_LegendPadding.Text = "0"
        '
        'TBar_LegendPadding
        '
        Me.TBar_LegendPadding.EditValue = Nothing
        Me.TBar_LegendPadding.Location = New System.Drawing.Point(110, 151)
        Me.TBar_LegendPadding.Name = "TBar_LegendPadding"
        Me.TBar_LegendPadding.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LegendPadding.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LegendPadding.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LegendPadding.Properties.LargeChange = 1
        Me.TBar_LegendPadding.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LegendPadding.ShowToolTips = False
        Me.TBar_LegendPadding.Size = New System.Drawing.Size(430, 45)
        Me.TBar_LegendPadding.TabIndex = 207
        '
        'ComBox_Legend_PosType
        '
        Me.ComBox_Legend_PosType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Legend_PosType.FormattingEnabled = True
        Me.ComBox_Legend_PosType.Items.AddRange(New Object() {"horizontal", "vertical"})
        Me.ComBox_Legend_PosType.Location = New System.Drawing.Point(110, 122)
        Me.ComBox_Legend_PosType.Name = "ComBox_Legend_PosType"
        Me.ComBox_Legend_PosType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Legend_PosType.TabIndex = 206
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(12, 126)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(55, 13)
        Me.Label55.TabIndex = 205
        Me.Label55.Text = "图例方向"
        '
        'ComBox_Legend_PosY
        '
        Me.ComBox_Legend_PosY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Legend_PosY.FormattingEnabled = True
        Me.ComBox_Legend_PosY.Items.AddRange(New Object() {"top", "middle", "bottom"})
        Me.ComBox_Legend_PosY.Location = New System.Drawing.Point(110, 94)
        Me.ComBox_Legend_PosY.Name = "ComBox_Legend_PosY"
        Me.ComBox_Legend_PosY.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Legend_PosY.TabIndex = 204
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(12, 98)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 13)
        Me.Label54.TabIndex = 203
        Me.Label54.Text = "垂直位置"
        '
        'ComBox_Legend_PosX
        '
        Me.ComBox_Legend_PosX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Legend_PosX.FormattingEnabled = True
        Me.ComBox_Legend_PosX.Items.AddRange(New Object() {"left", "center", "right"})
        Me.ComBox_Legend_PosX.Location = New System.Drawing.Point(110, 66)
        Me.ComBox_Legend_PosX.Name = "ComBox_Legend_PosX"
        Me.ComBox_Legend_PosX.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Legend_PosX.TabIndex = 202
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(12, 69)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(55, 13)
        Me.Label53.TabIndex = 201
        Me.Label53.Text = "水平位置"
        '
        'ComBox_LegendSelectType
        '
        Me.ComBox_LegendSelectType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_LegendSelectType.FormattingEnabled = True
        Me.ComBox_LegendSelectType.Items.AddRange(New Object() {"false", "single", "multiple"})
        Me.ComBox_LegendSelectType.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_LegendSelectType.Name = "ComBox_LegendSelectType"
        Me.ComBox_LegendSelectType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_LegendSelectType.TabIndex = 200
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(12, 41)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(79, 13)
        Me.Label51.TabIndex = 199
        Me.Label51.Text = "图例选择模式"
        '
        'ComBox_LegendShow
        '
        Me.ComBox_LegendShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_LegendShow.FormattingEnabled = True
        Me.ComBox_LegendShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_LegendShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_LegendShow.Name = "ComBox_LegendShow"
        Me.ComBox_LegendShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_LegendShow.TabIndex = 198
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 13)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 13)
        Me.Label50.TabIndex = 197
        Me.Label50.Text = "显示图例"
        '
        'NavPage_Tools
        '
        Me.NavPage_Tools.Controls.Add(Me.Label129)
        Me.NavPage_Tools.Controls.Add(Me.TBox_VisualMapSplitNum)
        Me.NavPage_Tools.Controls.Add(Me.TBar_VisualMapSplitNum)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_VisualMapType)
        Me.NavPage_Tools.Controls.Add(Me.Label128)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_ZoomShow)
        Me.NavPage_Tools.Controls.Add(Me.Label127)
        Me.NavPage_Tools.Controls.Add(Me.TBox_VisualMapBottomLabel)
        Me.NavPage_Tools.Controls.Add(Me.Label123)
        Me.NavPage_Tools.Controls.Add(Me.Label124)
        Me.NavPage_Tools.Controls.Add(Me.Label125)
        Me.NavPage_Tools.Controls.Add(Me.Label126)
        Me.NavPage_Tools.Controls.Add(Me.TBox_VisualMapTopLabel)
        Me.NavPage_Tools.Controls.Add(Me.TBox_VisualMapMaxValue)
        Me.NavPage_Tools.Controls.Add(Me.TBox_VisualMapMinValue)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_VisualMapShow)
        Me.NavPage_Tools.Controls.Add(Me.Label118)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_Tool__PosType)
        Me.NavPage_Tools.Controls.Add(Me.Label72)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_Tool_PosY)
    End Sub

End Class
