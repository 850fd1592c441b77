Partial Class Setting
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTitleViewXPages()

        '
        'ComBox_RadarAxisLabelShow
        '
        Me.ComBox_RadarAxisLabelShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_RadarAxisLabelShow.Location = New System.Drawing.Point(109, 37)
        Me.ComBox_RadarAxisLabelShow.Name = "ComBox_RadarAxisLabelShow"
        Me.ComBox_RadarAxisLabelShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RadarAxisLabelShow.TabIndex = 305
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(217, 40)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(55, 13)
        Me.Label156.TabIndex = 304
        Me.Label156.Text = "显示隔线"
        '
        'ComBox_RadaGridShow
        '
        Me.ComBox_RadaGridShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RadaGridShow.FormattingEnabled = True
        Me.ComBox_RadaGridShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_RadaGridShow.Location = New System.Drawing.Point(318, 37)
        Me.ComBox_RadaGridShow.Name = "ComBox_RadaGridShow"
        Me.ComBox_RadaGridShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RadaGridShow.TabIndex = 303
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(217, 12)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(55, 13)
        Me.Label157.TabIndex = 302
        Me.Label157.Text = "显示轴线"
        '
        'ComBox_RadarAxisShow
        '
        Me.ComBox_RadarAxisShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RadarAxisShow.FormattingEnabled = True
        Me.ComBox_RadarAxisShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_RadarAxisShow.Location = New System.Drawing.Point(318, 9)
        Me.ComBox_RadarAxisShow.Name = "ComBox_RadarAxisShow"
        Me.ComBox_RadarAxisShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RadarAxisShow.TabIndex = 301
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(12, 69)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(67, 13)
        Me.Label159.TabIndex = 300
        Me.Label159.Text = "小标志类型"
        '
        'ComBox_RSymbolType
        '
        Me.ComBox_RSymbolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RSymbolType.FormattingEnabled = True
        Me.ComBox_RSymbolType.Items.AddRange(New Object() {"arrow", "circle", "diamond", "emptyCircle", "emptyDiamond", "emptyRectangle", "emptyTriangle", "pin", "rect", "roundRect", "triangle"})
        Me.ComBox_RSymbolType.Location = New System.Drawing.Point(109, 65)
        Me.ComBox_RSymbolType.Name = "ComBox_RSymbolType"
        Me.ComBox_RSymbolType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RSymbolType.Sorted = True
        Me.ComBox_RSymbolType.TabIndex = 299
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(12, 151)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(62, 13)
        Me.Label160.TabIndex = 298
        Me.Label160.Text = "圆心位置X"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(602, 151)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(15, 13)
        Me.Label161.TabIndex = 297
        Me.Label161.Text = "%"
        '
        'Tbox_RadarCenterX
        '
        Me.Tbox_RadarCenterX.Location = New System.Drawing.Point(540, 147)
        Me.Tbox_RadarCenterX.Name = "Tbox_RadarCenterX"
        Me.Tbox_RadarCenterX.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadarCenterX.TabIndex = 296
        Me.Tbox_RadarCenterX.Text = "0"
        '
        'TBar_RadarCenterX
        '
        Me.TBar_RadarCenterX.EditValue = Nothing
        Me.TBar_RadarCenterX.Location = New System.Drawing.Point(110, 143)
        Me.TBar_RadarCenterX.Name = "TBar_RadarCenterX"
        Me.TBar_RadarCenterX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RadarCenterX.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RadarCenterX.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RadarCenterX.Properties.Maximum = 100
        Me.TBar_RadarCenterX.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RadarCenterX.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RadarCenterX.TabIndex = 295
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(12, 125)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(91, 13)
        Me.Label162.TabIndex = 294
        Me.Label162.Text = "小标志旋转角度"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(602, 125)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(11, 13)
        Me.Label163.TabIndex = 293
        Me.Label163.Text = "°"
        '
        'Tbox_RSymbolAngle
        '
        Me.Tbox_RSymbolAngle.Location = New System.Drawing.Point(540, 121)
        Me.Tbox_RSymbolAngle.Name = "Tbox_RSymbolAngle"
        Me.Tbox_RSymbolAngle.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RSymbolAngle.TabIndex = 292
        Me.Tbox_RSymbolAngle.Text = "0"
        '
        'TBar_RSymbolAngle
        '
        Me.TBar_RSymbolAngle.EditValue = Nothing
        Me.TBar_RSymbolAngle.Location = New System.Drawing.Point(110, 117)
        Me.TBar_RSymbolAngle.Name = "TBar_RSymbolAngle"
        Me.TBar_RSymbolAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RSymbolAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RSymbolAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RSymbolAngle.Properties.Maximum = 180
        Me.TBar_RSymbolAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RSymbolAngle.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RSymbolAngle.TabIndex = 291
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(12, 99)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(67, 13)
        Me.Label167.TabIndex = 285
        Me.Label167.Text = "小标志大小"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(12, 12)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(55, 13)
        Me.Label168.TabIndex = 284
        Me.Label168.Text = "底盘形状"
        '
        'ComBox_BackShapType
        '
        Me.ComBox_BackShapType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_BackShapType.FormattingEnabled = True
        Me.ComBox_BackShapType.Items.AddRange(New Object() {"circle", "polygon"})
        Me.ComBox_BackShapType.Location = New System.Drawing.Point(109, 9)
        Me.ComBox_BackShapType.Name = "ComBox_BackShapType"
        Me.ComBox_BackShapType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_BackShapType.TabIndex = 282
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(602, 100)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(18, 13)
        Me.Label169.TabIndex = 281
        Me.Label169.Text = "px"
        '
        'Tbox_RSymbolSize
        '
        Me.Tbox_RSymbolSize.Location = New System.Drawing.Point(540, 95)
        Me.Tbox_RSymbolSize.Name = "Tbox_RSymbolSize"
        Me.Tbox_RSymbolSize.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RSymbolSize.TabIndex = 280
        Me.Tbox_RSymbolSize.Text = "1"
        '
        'TBar_RSymbolSize
        '
        Me.TBar_RSymbolSize.EditValue = 1
        Me.TBar_RSymbolSize.Location = New System.Drawing.Point(110, 92)
        Me.TBar_RSymbolSize.Name = "TBar_RSymbolSize"
        Me.TBar_RSymbolSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RSymbolSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RSymbolSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RSymbolSize.Properties.Maximum = 80
        Me.TBar_RSymbolSize.Properties.Minimum = 1
        Me.TBar_RSymbolSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RSymbolSize.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RSymbolSize.TabIndex = 279
        Me.TBar_RSymbolSize.Value = 1
        '
        'TPage_Charts_Relation
        '
        Me.TPage_Charts_Relation.Controls.Add(Me.Label216)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label215)
        Me.TPage_Charts_Relation.Controls.Add(Me.Tbox_ReSymbolFrame)
        Me.TPage_Charts_Relation.Controls.Add(Me.TBar_ReSymbolFrame)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label214)
        Me.TPage_Charts_Relation.Controls.Add(Me.Tbox_Repulsion)
        Me.TPage_Charts_Relation.Controls.Add(Me.TBar_Repulsion)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label213)
        Me.TPage_Charts_Relation.Controls.Add(Me.ComBox_RotateLabel)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label212)
        Me.TPage_Charts_Relation.Controls.Add(Me.ComBox_ReSymbolType)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label186)
        Me.TPage_Charts_Relation.Controls.Add(Me.Tbox_RelationLineCurve)
        Me.TPage_Charts_Relation.Controls.Add(Me.TBar_RelationLineCurve)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label184)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label185)
        Me.TPage_Charts_Relation.Controls.Add(Me.Tbox_RelationLineWidth)
        Me.TPage_Charts_Relation.Controls.Add(Me.TBar_RelationLineWidth)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label183)
        Me.TPage_Charts_Relation.Controls.Add(Me.ComBox_RelationRoam)
        Me.TPage_Charts_Relation.Controls.Add(Me.Label178)
        Me.TPage_Charts_Relation.Controls.Add(Me.ComBox_RelationType)
        Me.TPage_Charts_Relation.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Relation.Name = "TPage_Charts_Relation"
        Me.TPage_Charts_Relation.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Relation.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Relation.TabIndex = 5
        Me.TPage_Charts_Relation.Text = "关系图"
        Me.TPage_Charts_Relation.UseVisualStyleBackColor = True
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(602, 151)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(18, 13)
        Me.Label216.TabIndex = 334
        Me.Label216.Text = "px"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(12, 150)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(91, 13)
        Me.Label215.TabIndex = 333
        Me.Label215.Text = "小标志边框大小"
        '
        'Tbox_ReSymbolFrame
        '
        Me.Tbox_ReSymbolFrame.Location = New System.Drawing.Point(542, 146)
        Me.Tbox_ReSymbolFrame.Name = "Tbox_ReSymbolFrame"
        Me.Tbox_ReSymbolFrame.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_ReSymbolFrame.TabIndex = 332
        Me.Tbox_ReSymbolFrame.Text = "0"
        '
        'TBar_ReSymbolFrame
        '
        Me.TBar_ReSymbolFrame.EditValue = Nothing
        Me.TBar_ReSymbolFrame.Location = New System.Drawing.Point(112, 144)
        Me.TBar_ReSymbolFrame.Name = "TBar_ReSymbolFrame"
        Me.TBar_ReSymbolFrame.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_ReSymbolFrame.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_ReSymbolFrame.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_ReSymbolFrame.Properties.Maximum = 100
        Me.TBar_ReSymbolFrame.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_ReSymbolFrame.Size = New System.Drawing.Size(424, 45)
        Me.TBar_ReSymbolFrame.TabIndex = 331
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(12, 120)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(43, 13)
        Me.Label214.TabIndex = 330
        Me.Label214.Text = "斥力值"
        '
        'Tbox_Repulsion
        '
        Me.Tbox_Repulsion.Location = New System.Drawing.Point(542, 117)
        Me.Tbox_Repulsion.Name = "Tbox_Repulsion"
        Me.Tbox_Repulsion.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_Repulsion.TabIndex = 329
        Me.Tbox_Repulsion.Text = "0"
        '
        'TBar_Repulsion
        '
        Me.TBar_Repulsion.EditValue = 1
        Me.TBar_Repulsion.Location = New System.Drawing.Point(112, 115)
        Me.TBar_Repulsion.Name = "TBar_Repulsion"
        Me.TBar_Repulsion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_Repulsion.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_Repulsion.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_Repulsion.Properties.Maximum = 1000
        Me.TBar_Repulsion.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_Repulsion.Size = New System.Drawing.Size(424, 45)
        Me.TBar_Repulsion.TabIndex = 328
        Me.TBar_Repulsion.Value = 1
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(219, 40)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(55, 13)
        Me.Label213.TabIndex = 327
        Me.Label213.Text = "标签旋转"
        '
        'ComBox_RotateLabel
        '
        Me.ComBox_RotateLabel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RotateLabel.FormattingEnabled = True
        Me.ComBox_RotateLabel.Items.AddRange(New Object() {"false", "true"})
        Me.ComBox_RotateLabel.Location = New System.Drawing.Point(316, 36)
        Me.ComBox_RotateLabel.Name = "ComBox_RotateLabel"
        Me.ComBox_RotateLabel.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RotateLabel.Sorted = True
        Me.ComBox_RotateLabel.TabIndex = 326
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Location = New System.Drawing.Point(219, 13)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(67, 13)
        Me.Label212.TabIndex = 325
        Me.Label212.Text = "小标志类型"
        '
        'ComBox_ReSymbolType
        '
        Me.ComBox_ReSymbolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ReSymbolType.FormattingEnabled = True
        Me.ComBox_ReSymbolType.Items.AddRange(New Object() {"arrow", "circle", "diamond", "emptyCircle", "emptyDiamond", "emptyRectangle", "emptyTriangle", "pin", "rect", "roundRect", "triangle"})
        Me.ComBox_ReSymbolType.Location = New System.Drawing.Point(316, 9)
        Me.ComBox_ReSymbolType.Name = "ComBox_ReSymbolType"
        Me.ComBox_ReSymbolType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ReSymbolType.Sorted = True
        Me.ComBox_ReSymbolType.TabIndex = 324
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(12, 91)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(67, 13)
        Me.Label186.TabIndex = 323
        Me.Label186.Text = "关系线曲率"
        '
        'Tbox_RelationLineCurve
        '
        Me.Tbox_RelationLineCurve.Location = New System.Drawing.Point(542, 88)
        Me.Tbox_RelationLineCurve.Name = "Tbox_RelationLineCurve"
        Me.Tbox_RelationLineCurve.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RelationLineCurve.TabIndex = 321
        Me.Tbox_RelationLineCurve.Text = "0"
        '
        'TBar_RelationLineCurve
        '
        Me.TBar_RelationLineCurve.EditValue = Nothing
        Me.TBar_RelationLineCurve.Location = New System.Drawing.Point(112, 86)
        Me.TBar_RelationLineCurve.Name = "TBar_RelationLineCurve"
        Me.TBar_RelationLineCurve.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RelationLineCurve.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RelationLineCurve.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RelationLineCurve.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RelationLineCurve.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RelationLineCurve.TabIndex = 320
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(12, 66)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(67, 13)
        Me.Label184.TabIndex = 319
        Me.Label184.Text = "关系线宽度"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(605, 66)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(18, 13)
        Me.Label185.TabIndex = 318
        Me.Label185.Text = "px"
        '
        'Tbox_RelationLineWidth
        '
        Me.Tbox_RelationLineWidth.Location = New System.Drawing.Point(542, 62)
        Me.Tbox_RelationLineWidth.Name = "Tbox_RelationLineWidth"
        Me.Tbox_RelationLineWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RelationLineWidth.TabIndex = 317
        Me.Tbox_RelationLineWidth.Text = "0"
        '
        'TBar_RelationLineWidth
        '
        Me.TBar_RelationLineWidth.EditValue = Nothing
        Me.TBar_RelationLineWidth.Location = New System.Drawing.Point(112, 60)
        Me.TBar_RelationLineWidth.Name = "TBar_RelationLineWidth"
        Me.TBar_RelationLineWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RelationLineWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RelationLineWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RelationLineWidth.Properties.Maximum = 100
        Me.TBar_RelationLineWidth.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RelationLineWidth.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RelationLineWidth.TabIndex = 316
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(12, 39)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(79, 13)
        Me.Label183.TabIndex = 288
        Me.Label183.Text = "允许漂移缩放"
        '
        'ComBox_RelationRoam
        '
        Me.ComBox_RelationRoam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RelationRoam.FormattingEnabled = True
        Me.ComBox_RelationRoam.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_RelationRoam.Location = New System.Drawing.Point(110, 36)
        Me.ComBox_RelationRoam.Name = "ComBox_RelationRoam"
        Me.ComBox_RelationRoam.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RelationRoam.TabIndex = 287
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(12, 12)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(55, 13)
        Me.Label178.TabIndex = 286
        Me.Label178.Text = "关系类型"
        '
        'ComBox_RelationType
        '
        Me.ComBox_RelationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RelationType.FormattingEnabled = True
        Me.ComBox_RelationType.Items.AddRange(New Object() {"circular", "force"})
        Me.ComBox_RelationType.Location = New System.Drawing.Point(110, 9)
        Me.ComBox_RelationType.Name = "ComBox_RelationType"
        Me.ComBox_RelationType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RelationType.TabIndex = 285
        '
        'TPage_Charts_Pictorial
        '
        Me.TPage_Charts_Pictorial.Controls.Add(Me.ComBox_PSymbolType)
        Me.TPage_Charts_Pictorial.Controls.Add(Me.Label187)
        Me.TPage_Charts_Pictorial.Controls.Add(Me.Label188)
        Me.TPage_Charts_Pictorial.Controls.Add(Me.Tbox_PBarWidth)
        Me.TPage_Charts_Pictorial.Controls.Add(Me.TBar_PBarWidth)
        Me.TPage_Charts_Pictorial.Controls.Add(Me.Label189)
        Me.TPage_Charts_Pictorial.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Pictorial.Name = "TPage_Charts_Pictorial"
        Me.TPage_Charts_Pictorial.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Pictorial.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Pictorial.TabIndex = 6
        Me.TPage_Charts_Pictorial.Text = "象形图"
        Me.TPage_Charts_Pictorial.UseVisualStyleBackColor = True
        '
        'ComBox_PSymbolType
        '
        Me.ComBox_PSymbolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_PSymbolType.FormattingEnabled = True
        Me.ComBox_PSymbolType.Items.AddRange(New Object() {"false", "true"})
        Me.ComBox_PSymbolType.Location = New System.Drawing.Point(107, 6)
        Me.ComBox_PSymbolType.Name = "ComBox_PSymbolType"
        Me.ComBox_PSymbolType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_PSymbolType.Sorted = True
        Me.ComBox_PSymbolType.TabIndex = 327
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(15, 38)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(55, 13)
        Me.Label187.TabIndex = 304
        Me.Label187.Text = "柱形宽度"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(607, 38)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(18, 13)
        Me.Label188.TabIndex = 303
        Me.Label188.Text = "px"
        '
        'Tbox_PBarWidth
        '
        Me.Tbox_PBarWidth.Location = New System.Drawing.Point(544, 36)
        Me.Tbox_PBarWidth.Name = "Tbox_PBarWidth"
        Me.Tbox_PBarWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_PBarWidth.TabIndex = 302
        Me.Tbox_PBarWidth.Text = "0"
        '
        'TBar_PBarWidth
        '
        Me.TBar_PBarWidth.EditValue = Nothing
        Me.TBar_PBarWidth.Location = New System.Drawing.Point(107, 33)
        Me.TBar_PBarWidth.Name = "TBar_PBarWidth"
        Me.TBar_PBarWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_PBarWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_PBarWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_PBarWidth.Properties.Maximum = 100
        Me.TBar_PBarWidth.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_PBarWidth.Size = New System.Drawing.Size(431, 45)
        Me.TBar_PBarWidth.TabIndex = 301
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(15, 9)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(55, 13)
        Me.Label189.TabIndex = 300
        Me.Label189.Text = "图形重复"
        '
        'NavPage_Title
        '
        Me.NavPage_Title.Controls.Add(Me.ComBox_Title_PosX)
        Me.NavPage_Title.Controls.Add(Me.Label32)
        Me.NavPage_Title.Controls.Add(Me.Label40)
        Me.NavPage_Title.Controls.Add(Me.Label41)
        Me.NavPage_Title.Controls.Add(Me.TBox_TitleSubTextSize)
        Me.NavPage_Title.Controls.Add(Me.TBar_TitleSubTextSize)
        Me.NavPage_Title.Controls.Add(Me.Label38)
        Me.NavPage_Title.Controls.Add(Me.Label39)
        Me.NavPage_Title.Controls.Add(Me.TBox_TitleTextSize)
        Me.NavPage_Title.Controls.Add(Me.TBar_TitleTextSize)
        Me.NavPage_Title.Controls.Add(Me.Label36)
        Me.NavPage_Title.Controls.Add(Me.Label37)
        Me.NavPage_Title.Controls.Add(Me.TBox_TitleItemGap)
        Me.NavPage_Title.Controls.Add(Me.TBar_TitleItemGap)
        Me.NavPage_Title.Controls.Add(Me.Label34)
        Me.NavPage_Title.Controls.Add(Me.Label35)
        Me.NavPage_Title.Controls.Add(Me.TBox_TitlePadding)
        Me.NavPage_Title.Controls.Add(Me.TBar_TitlePadding)
        Me.NavPage_Title.Controls.Add(Me.ComBox_Title_PosY)
        Me.NavPage_Title.Controls.Add(Me.Label33)
        Me.NavPage_Title.Controls.Add(Me.ComBox_TitleShow)
        Me.NavPage_Title.Controls.Add(Me.Label24)
        Me.NavPage_Title.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_Title.Name = "NavPage_Title"
        Me.NavPage_Title.Padding = New System.Windows.Forms.Padding(3)
        Me.NavPage_Title.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_Title.TabIndex = 1
        Me.NavPage_Title.Text = "标题"
        Me.NavPage_Title.UseVisualStyleBackColor = True
        '
        'ComBox_Title_PosX
        '
        Me.ComBox_Title_PosX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Title_PosX.FormattingEnabled = True
        Me.ComBox_Title_PosX.Items.AddRange(New Object() {"left", "center", "right"})
        Me.ComBox_Title_PosX.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_Title_PosX.Name = "ComBox_Title_PosX"
        Me.ComBox_Title_PosX.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Title_PosX.TabIndex = 218
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 13)
        Me.Label32.TabIndex = 217
        Me.Label32.Text = "水平位置"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 185)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(91, 13)
        Me.Label40.TabIndex = 216
        Me.Label40.Text = "副标题文字大小"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(613, 181)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(18, 13)
        Me.Label41.TabIndex = 215
        Me.Label41.Text = "px"
        '
        'TBox_TitleSubTextSize
        '
        Me.TBox_TitleSubTextSize.Location = New System.Drawing.Point(551, 178)
        Me.TBox_TitleSubTextSize.Name = "TBox_TitleSubTextSize"
        Me.TBox_TitleSubTextSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_TitleSubTextSize.TabIndex = 214
        Me.TBox_TitleSubTextSize.Text = "0"
        '
        'TBar_TitleSubTextSize
        '
        Me.TBar_TitleSubTextSize.EditValue = Nothing
        Me.TBar_TitleSubTextSize.Location = New System.Drawing.Point(110, 178)
        Me.TBar_TitleSubTextSize.Name = "TBar_TitleSubTextSize"
        Me.TBar_TitleSubTextSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_TitleSubTextSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_TitleSubTextSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_TitleSubTextSize.Properties.Maximum = 100
        Me.TBar_TitleSubTextSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_TitleSubTextSize.Size = New System.Drawing.Size(436, 45)
        Me.TBar_TitleSubTextSize.TabIndex = 213
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 157)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 13)
        Me.Label38.TabIndex = 212
        Me.Label38.Text = "主标题文字大小"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(613, 153)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 13)
        Me.Label39.TabIndex = 211
        Me.Label39.Text = "px"
        '
        'TBox_TitleTextSize
        '
        Me.TBox_TitleTextSize.Location = New System.Drawing.Point(551, 150)
        Me.TBox_TitleTextSize.Name = "TBox_TitleTextSize"
        Me.TBox_TitleTextSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_TitleTextSize.TabIndex = 210
        Me.TBox_TitleTextSize.Text = "0"
        '
        'TBar_TitleTextSize
        '
        Me.TBar_TitleTextSize.EditValue = Nothing
        Me.TBar_TitleTextSize.Location = New System.Drawing.Point(110, 150)
        Me.TBar_TitleTextSize.Name = "TBar_TitleTextSize"
        Me.TBar_TitleTextSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_TitleTextSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_TitleTextSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_TitleTextSize.Properties.Maximum = 100
        Me.TBar_TitleTextSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_TitleTextSize.Size = New System.Drawing.Size(436, 45)
        Me.TBar_TitleTextSize.TabIndex = 209
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 130)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(79, 13)
        Me.Label36.TabIndex = 208
        Me.Label36.Text = "主副标题间距"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(613, 126)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(18, 13)
        Me.Label37.TabIndex = 207
        Me.Label37.Text = "px"
        '
        'TBox_TitleItemGap
        '
        Me.TBox_TitleItemGap.Location = New System.Drawing.Point(551, 122)
        Me.TBox_TitleItemGap.Name = "TBox_TitleItemGap"
        Me.TBox_TitleItemGap.Size = New System.Drawing.Size(57, 20)
        Me.TBox_TitleItemGap.TabIndex = 206
        Me.TBox_TitleItemGap.Text = "0"
        '
        'TBar_TitleItemGap
        '
        Me.TBar_TitleItemGap.EditValue = Nothing
        Me.TBar_TitleItemGap.Location = New System.Drawing.Point(110, 122)
        Me.TBar_TitleItemGap.Name = "TBar_TitleItemGap"
        Me.TBar_TitleItemGap.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_TitleItemGap.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_TitleItemGap.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_TitleItemGap.Properties.Maximum = 100
        Me.TBar_TitleItemGap.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_TitleItemGap.Size = New System.Drawing.Size(436, 45)
        Me.TBar_TitleItemGap.TabIndex = 205
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 102)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 13)
        Me.Label34.TabIndex = 204
        Me.Label34.Text = "主标题内边距"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(613, 98)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(18, 13)
        Me.Label35.TabIndex = 203
        Me.Label35.Text = "px"
        '
        'TBox_TitlePadding
        '
        Me.TBox_TitlePadding.Location = New System.Drawing.Point(551, 94)
        Me.TBox_TitlePadding.Name = "TBox_TitlePadding"
        Me.TBox_TitlePadding.Size = New System.Drawing.Size(57, 20)
        Me.TBox_TitlePadding.TabIndex = 202
        Me.TBox_TitlePadding.Text = "0"
        '
        'TBar_TitlePadding
        '
        Me.TBar_TitlePadding.EditValue = Nothing
        Me.TBar_TitlePadding.Location = New System.Drawing.Point(110, 94)
        Me.TBar_TitlePadding.Name = "TBar_TitlePadding"
        Me.TBar_TitlePadding.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_TitlePadding.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_TitlePadding.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_TitlePadding.Properties.LargeChange = 1
        Me.TBar_TitlePadding.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_TitlePadding.Size = New System.Drawing.Size(436, 45)
        Me.TBar_TitlePadding.TabIndex = 201
        '
        'ComBox_Title_PosY
        '
        Me.ComBox_Title_PosY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Title_PosY.FormattingEnabled = True
        Me.ComBox_Title_PosY.Items.AddRange(New Object() {"top", "middle", "bottom"})
        Me.ComBox_Title_PosY.Location = New System.Drawing.Point(110, 66)
        Me.ComBox_Title_PosY.Name = "ComBox_Title_PosY"
        Me.ComBox_Title_PosY.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Title_PosY.TabIndex = 200
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 69)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 199
        Me.Label33.Text = "垂直位置"
        '
        'ComBox_TitleShow
        '
        Me.ComBox_TitleShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_TitleShow.FormattingEnabled = True
        Me.ComBox_TitleShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_TitleShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_TitleShow.Name = "ComBox_TitleShow"
        Me.ComBox_TitleShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_TitleShow.TabIndex = 196
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 13)
        Me.Label24.TabIndex = 195
        Me.Label24.Text = "显示标题"
        '
        'NavPage_View
        '
        Me.NavPage_View.Controls.Add(Me.Label42)
        Me.NavPage_View.Controls.Add(Me.Label43)
        Me.NavPage_View.Controls.Add(Me.TBox_View_RightBottomY)
        Me.NavPage_View.Controls.Add(Me.TBar_View_RightBottomY)
        Me.NavPage_View.Controls.Add(Me.Label44)
        Me.NavPage_View.Controls.Add(Me.Label45)
        Me.NavPage_View.Controls.Add(Me.TBox_View_RightBottomX)
        Me.NavPage_View.Controls.Add(Me.TBar_View_RightBottomX)
        Me.NavPage_View.Controls.Add(Me.Label46)
        Me.NavPage_View.Controls.Add(Me.Label47)
        Me.NavPage_View.Controls.Add(Me.TBox_View_LeftUpY)
        Me.NavPage_View.Controls.Add(Me.TBar_View_LeftUpY)
        Me.NavPage_View.Controls.Add(Me.Label48)
        Me.NavPage_View.Controls.Add(Me.Label49)
        Me.NavPage_View.Controls.Add(Me.TBox_View_LeftUpX)
        Me.NavPage_View.Controls.Add(Me.TBar_View_LeftUpX)
        Me.NavPage_View.Controls.Add(Me.Label52)
        Me.NavPage_View.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_View.Name = "NavPage_View"
        Me.NavPage_View.Padding = New System.Windows.Forms.Padding(3)
        Me.NavPage_View.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_View.TabIndex = 2
        Me.NavPage_View.Text = "视图"
        Me.NavPage_View.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 120)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(86, 13)
        Me.Label42.TabIndex = 238
        Me.Label42.Text = "右下角横坐标Y"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(622, 120)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(15, 13)
        Me.Label43.TabIndex = 237
        Me.Label43.Text = "%"
        '
        'TBox_View_RightBottomY
        '
        Me.TBox_View_RightBottomY.Location = New System.Drawing.Point(560, 117)
        Me.TBox_View_RightBottomY.Name = "TBox_View_RightBottomY"
        Me.TBox_View_RightBottomY.Size = New System.Drawing.Size(57, 20)
        Me.TBox_View_RightBottomY.TabIndex = 236
        Me.TBox_View_RightBottomY.Text = "0"
        '
        'TBar_View_RightBottomY
        '
        Me.TBar_View_RightBottomY.EditValue = Nothing
        Me.TBar_View_RightBottomY.Location = New System.Drawing.Point(110, 117)
        Me.TBar_View_RightBottomY.Name = "TBar_View_RightBottomY"
        Me.TBar_View_RightBottomY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_View_RightBottomY.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_View_RightBottomY.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_View_RightBottomY.Properties.Maximum = 100
        Me.TBar_View_RightBottomY.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_View_RightBottomY.Size = New System.Drawing.Size(444, 45)
        Me.TBar_View_RightBottomY.TabIndex = 235
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 92)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(86, 13)
        Me.Label44.TabIndex = 234
        Me.Label44.Text = "右下角横坐标X"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(622, 92)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(15, 13)
        Me.Label45.TabIndex = 233
        Me.Label45.Text = "%"
        '
        'TBox_View_RightBottomX
        '
        Me.TBox_View_RightBottomX.Location = New System.Drawing.Point(560, 89)
        Me.TBox_View_RightBottomX.Name = "TBox_View_RightBottomX"
        Me.TBox_View_RightBottomX.Size = New System.Drawing.Size(57, 20)
        Me.TBox_View_RightBottomX.TabIndex = 232
        Me.TBox_View_RightBottomX.Text = "0"
        '
        'TBar_View_RightBottomX
        '
        Me.TBar_View_RightBottomX.EditValue = Nothing
        Me.TBar_View_RightBottomX.Location = New System.Drawing.Point(110, 89)
        Me.TBar_View_RightBottomX.Name = "TBar_View_RightBottomX"
        Me.TBar_View_RightBottomX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_View_RightBottomX.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_View_RightBottomX.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_View_RightBottomX.Properties.Maximum = 100
        Me.TBar_View_RightBottomX.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_View_RightBottomX.Size = New System.Drawing.Size(444, 45)
        Me.TBar_View_RightBottomX.TabIndex = 231
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(12, 65)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 13)
        Me.Label46.TabIndex = 230
        Me.Label46.Text = "左上角横坐标Y"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(622, 65)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(15, 13)
        Me.Label47.TabIndex = 229
        Me.Label47.Text = "%"
        '
        'TBox_View_LeftUpY
        '
        Me.TBox_View_LeftUpY.Location = New System.Drawing.Point(560, 62)
        Me.TBox_View_LeftUpY.Name = "TBox_View_LeftUpY"
        Me.TBox_View_LeftUpY.Size = New System.Drawing.Size(57, 20)
        Me.TBox_View_LeftUpY.TabIndex = 228
        Me.TBox_View_LeftUpY.Text = "0"
        '
        'TBar_View_LeftUpY
        '
        Me.TBar_View_LeftUpY.EditValue = Nothing
        Me.TBar_View_LeftUpY.Location = New System.Drawing.Point(110, 62)
        Me.TBar_View_LeftUpY.Name = "TBar_View_LeftUpY"
        Me.TBar_View_LeftUpY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_View_LeftUpY.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_View_LeftUpY.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_View_LeftUpY.Properties.Maximum = 100
        Me.TBar_View_LeftUpY.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_View_LeftUpY.Size = New System.Drawing.Size(444, 45)
        Me.TBar_View_LeftUpY.TabIndex = 227
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 37)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 13)
        Me.Label48.TabIndex = 226
        Me.Label48.Text = "左上角横坐标X"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(622, 37)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(15, 13)
        Me.Label49.TabIndex = 225
        Me.Label49.Text = "%"
        '
        'TBox_View_LeftUpX
        '
        Me.TBox_View_LeftUpX.Location = New System.Drawing.Point(560, 34)
        Me.TBox_View_LeftUpX.Name = "TBox_View_LeftUpX"
        Me.TBox_View_LeftUpX.Size = New System.Drawing.Size(57, 20)
        Me.TBox_View_LeftUpX.TabIndex = 224
        Me.TBox_View_LeftUpX.Text = "0"
        '
        'TBar_View_LeftUpX
        '
        Me.TBar_View_LeftUpX.EditValue = Nothing
        Me.TBar_View_LeftUpX.Location = New System.Drawing.Point(110, 34)
        Me.TBar_View_LeftUpX.Name = "TBar_View_LeftUpX"
        Me.TBar_View_LeftUpX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_View_LeftUpX.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_View_LeftUpX.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_View_LeftUpX.Properties.LargeChange = 1
        Me.TBar_View_LeftUpX.Properties.Maximum = 100
        Me.TBar_View_LeftUpX.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_View_LeftUpX.Size = New System.Drawing.Size(444, 45)
        Me.TBar_View_LeftUpX.TabIndex = 223
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(12, 13)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(187, 13)
        Me.Label52.TabIndex = 217
        Me.Label52.Text = "绘图区域设置仅对直角坐标系有效"
        '
        'NavPage_X
        '
        Me.NavPage_X.Controls.Add(Me.TabCtrl_xAxis)
        Me.NavPage_X.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_X.Name = "NavPage_X"
        Me.NavPage_X.Padding = New System.Windows.Forms.Padding(3)
        Me.NavPage_X.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_X.TabIndex = 3
        Me.NavPage_X.Text = "X轴"
        Me.NavPage_X.UseVisualStyleBackColor = True
        '
        'TabCtrl_xAxis
        '
        Me.TabCtrl_xAxis.Controls.Add(Me.TabCtrl_xAxis_Com)
        Me.TabCtrl_xAxis.Controls.Add(Me.TabCtrl_xAxis_Line)
        Me.TabCtrl_xAxis.Controls.Add(Me.TabCtrl_xAxis_Lable)
        Me.TabCtrl_xAxis.Controls.Add(Me.TabCtrl_xAxis_LineS)
        Me.TabCtrl_xAxis.Controls.Add(Me.TabCtrl_xAxis_Region)
        Me.TabCtrl_xAxis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabCtrl_xAxis.Location = New System.Drawing.Point(3, 3)
        Me.TabCtrl_xAxis.Name = "TabCtrl_xAxis"
        Me.TabCtrl_xAxis.SelectedIndex = 0
        Me.TabCtrl_xAxis.Size = New System.Drawing.Size(635, 340)
        Me.TabCtrl_xAxis.TabIndex = 0
        '
        'TabCtrl_xAxis_Com
        '
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.ComBox_xAxis_AutoValue)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label172)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label192)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Tbox_xAxis_SplitNum)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label195)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Tbox_xAxis_MaxValue)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label206)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Tbox_xAxis_MinValue)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.ComBox_xAxis_TickShow)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label130)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label77)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.TBox_xAxis_Name)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label75)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label76)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.TBox_xAxis_NameSize)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.TBar_xAxis_NameSize)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.ComBox_xAxis_Gap)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label74)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.ComBox_xAxis_Pos)
        Me.TabCtrl_xAxis_Com.Controls.Add(Me.Label73)
        Me.TabCtrl_xAxis_Com.Location = New System.Drawing.Point(4, 22)
        Me.TabCtrl_xAxis_Com.Name = "TabCtrl_xAxis_Com"
        Me.TabCtrl_xAxis_Com.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCtrl_xAxis_Com.Size = New System.Drawing.Size(627, 314)
        Me.TabCtrl_xAxis_Com.TabIndex = 0
        Me.TabCtrl_xAxis_Com.Text = "基础"
        Me.TabCtrl_xAxis_Com.UseVisualStyleBackColor = True
        '
        'ComBox_xAxis_AutoValue
        '
        Me.ComBox_xAxis_AutoValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_AutoValue.FormattingEnabled = True
        Me.ComBox_xAxis_AutoValue.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_AutoValue.Location = New System.Drawing.Point(316, 141)
        Me.ComBox_xAxis_AutoValue.Name = "ComBox_xAxis_AutoValue"
        Me.ComBox_xAxis_AutoValue.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_AutoValue.TabIndex = 244
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(218, 144)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(74, 13)
        Me.Label172.TabIndex = 243
        Me.Label172.Text = "X轴标值自动"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(12, 203)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(43, 13)
        Me.Label192.TabIndex = 242
        Me.Label192.Text = "分段数"
        '
        'Tbox_xAxis_SplitNum
        '
        Me.Tbox_xAxis_SplitNum.Location = New System.Drawing.Point(110, 199)
        Me.Tbox_xAxis_SplitNum.Name = "Tbox_xAxis_SplitNum"
        Me.Tbox_xAxis_SplitNum.Size = New System.Drawing.Size(80, 20)
        Me.Tbox_xAxis_SplitNum.TabIndex = 241
        Me.Tbox_xAxis_SplitNum.Text = "5"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Location = New System.Drawing.Point(12, 173)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(79, 13)
        Me.Label195.TabIndex = 240
        Me.Label195.Text = "坐标轴最大值"
        '
        'Tbox_xAxis_MaxValue
        '
        Me.Tbox_xAxis_MaxValue.Location = New System.Drawing.Point(110, 170)
        Me.Tbox_xAxis_MaxValue.Name = "Tbox_xAxis_MaxValue"
        Me.Tbox_xAxis_MaxValue.Size = New System.Drawing.Size(80, 20)
        Me.Tbox_xAxis_MaxValue.TabIndex = 239
        Me.Tbox_xAxis_MaxValue.Text = "1000"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(12, 144)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(79, 13)
        Me.Label206.TabIndex = 238
        Me.Label206.Text = "坐标轴最小值"
        '
        'Tbox_xAxis_MinValue
        '
        Me.Tbox_xAxis_MinValue.Location = New System.Drawing.Point(110, 141)
        Me.Tbox_xAxis_MinValue.Name = "Tbox_xAxis_MinValue"
        Me.Tbox_xAxis_MinValue.Size = New System.Drawing.Size(80, 20)
        Me.Tbox_xAxis_MinValue.TabIndex = 237
        Me.Tbox_xAxis_MinValue.Text = "0"
        '
        'ComBox_xAxis_TickShow
        '
        Me.ComBox_xAxis_TickShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_TickShow.FormattingEnabled = True
        Me.ComBox_xAxis_TickShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_TickShow.Location = New System.Drawing.Point(316, 10)
        Me.ComBox_xAxis_TickShow.Name = "ComBox_xAxis_TickShow"
        Me.ComBox_xAxis_TickShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_TickShow.TabIndex = 236
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(218, 13)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(55, 13)
        Me.Label130.TabIndex = 235
        Me.Label130.Text = "显示刻度"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(12, 69)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(67, 13)
        Me.Label77.TabIndex = 218
        Me.Label77.Text = "坐标轴名称"
        '
        'TBox_xAxis_Name
        '
        Me.TBox_xAxis_Name.Location = New System.Drawing.Point(110, 66)
        Me.TBox_xAxis_Name.Name = "TBox_xAxis_Name"
        Me.TBox_xAxis_Name.Size = New System.Drawing.Size(120, 20)
        Me.TBox_xAxis_Name.TabIndex = 217
        Me.TBox_xAxis_Name.Text = "x"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(12, 102)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(79, 13)
        Me.Label75.TabIndex = 216
        Me.Label75.Text = "名称文字大小"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(604, 99)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(18, 13)
        Me.Label76.TabIndex = 215
        Me.Label76.Text = "px"
        '
        'TBox_xAxis_NameSize
        '
        Me.TBox_xAxis_NameSize.Location = New System.Drawing.Point(541, 95)
        Me.TBox_xAxis_NameSize.Name = "TBox_xAxis_NameSize"
        Me.TBox_xAxis_NameSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_NameSize.TabIndex = 214
        Me.TBox_xAxis_NameSize.Text = "0"
        '
        'TBar_xAxis_NameSize
        '
        Me.TBar_xAxis_NameSize.EditValue = Nothing
        Me.TBar_xAxis_NameSize.Location = New System.Drawing.Point(110, 95)
        Me.TBar_xAxis_NameSize.Name = "TBar_xAxis_NameSize"
        Me.TBar_xAxis_NameSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_xAxis_NameSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_xAxis_NameSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_xAxis_NameSize.Properties.Maximum = 100
        Me.TBar_xAxis_NameSize.Size = New System.Drawing.Size(425, 45)
        Me.TBar_xAxis_NameSize.TabIndex = 213
        '
        'ComBox_xAxis_Gap
        '
        Me.ComBox_xAxis_Gap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_Gap.FormattingEnabled = True
        Me.ComBox_xAxis_Gap.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_Gap.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_xAxis_Gap.Name = "ComBox_xAxis_Gap"
        Me.ComBox_xAxis_Gap.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_Gap.TabIndex = 212
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(12, 41)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(79, 13)
        Me.Label74.TabIndex = 211
        Me.Label74.Text = "两端留空策略"
        '
        'ComBox_xAxis_Pos
        '
        Me.ComBox_xAxis_Pos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_Pos.FormattingEnabled = True
        Me.ComBox_xAxis_Pos.Items.AddRange(New Object() {"top", "bottom"})
        Me.ComBox_xAxis_Pos.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_xAxis_Pos.Name = "ComBox_xAxis_Pos"
        Me.ComBox_xAxis_Pos.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_Pos.TabIndex = 210
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(12, 13)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(67, 13)
        Me.Label73.TabIndex = 209
        Me.Label73.Text = "坐标轴位置"
        '
        'TabCtrl_xAxis_Line
        '
        Me.TabCtrl_xAxis_Line.Controls.Add(Me.Label78)
        Me.TabCtrl_xAxis_Line.Controls.Add(Me.Label79)
        Me.TabCtrl_xAxis_Line.Controls.Add(Me.TBox_xAxis_LineWidth)
        Me.TabCtrl_xAxis_Line.Controls.Add(Me.TBar_xAxis_LineWidth)
        Me.TabCtrl_xAxis_Line.Controls.Add(Me.ComBox_xAxis_LineShow)
        Me.TabCtrl_xAxis_Line.Controls.Add(Me.Label80)
        Me.TabCtrl_xAxis_Line.Location = New System.Drawing.Point(4, 22)
        Me.TabCtrl_xAxis_Line.Name = "TabCtrl_xAxis_Line"
        Me.TabCtrl_xAxis_Line.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCtrl_xAxis_Line.Size = New System.Drawing.Size(627, 314)
        Me.TabCtrl_xAxis_Line.TabIndex = 1
        Me.TabCtrl_xAxis_Line.Text = "轴线"
        Me.TabCtrl_xAxis_Line.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(12, 47)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(55, 13)
        Me.Label78.TabIndex = 222
        Me.Label78.Text = "轴线宽度"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(606, 43)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(18, 13)
        Me.Label79.TabIndex = 221
        Me.Label79.Text = "px"
        '
        'TBox_xAxis_LineWidth
        '
        Me.TBox_xAxis_LineWidth.Location = New System.Drawing.Point(543, 40)
        Me.TBox_xAxis_LineWidth.Name = "TBox_xAxis_LineWidth"
        Me.TBox_xAxis_LineWidth.Size = New System.Drawing.Size(57, 20)
        Me.TBox_xAxis_LineWidth.TabIndex = 220
        Me.TBox_xAxis_LineWidth.Text = "0"
        '
        'TBar_xAxis_LineWidth
        '
        Me.TBar_xAxis_LineWidth.EditValue = Nothing
        Me.TBar_xAxis_LineWidth.Location = New System.Drawing.Point(110, 40)
        Me.TBar_xAxis_LineWidth.Name = "TBar_xAxis_LineWidth"
        Me.TBar_xAxis_LineWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_xAxis_LineWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_xAxis_LineWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_xAxis_LineWidth.Properties.Maximum = 20
        Me.TBar_xAxis_LineWidth.Size = New System.Drawing.Size(427, 45)
        Me.TBar_xAxis_LineWidth.TabIndex = 219
        '
        'ComBox_xAxis_LineShow
        '
        Me.ComBox_xAxis_LineShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_xAxis_LineShow.FormattingEnabled = True
        Me.ComBox_xAxis_LineShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_xAxis_LineShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_xAxis_LineShow.Name = "ComBox_xAxis_LineShow"
        Me.ComBox_xAxis_LineShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_xAxis_LineShow.TabIndex = 218
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(12, 13)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(55, 13)
        Me.Label80.TabIndex = 217
        Me.Label80.Text = "显示轴线"
        '
        'TabCtrl_xAxis_Lable
        '
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label88)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label89)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBox_xAxis_LableFontSize)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBar_xAxis_LableFontSize)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label86)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label87)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBox_xAxis_LLGap)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBar_xAxis_LLGap)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label84)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label85)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBox_xAxis_LableAngle)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.TBar_xAxis_LableAngle)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label81)
        Me.TabCtrl_xAxis_Lable.Controls.Add(Me.Label82)
    End Sub
End Class
