Partial Class Setting
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。不要使用代码编辑器修改它。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeChartsPages()
        Me.TPage_Charts_Line.Controls.Add(Me.Label132)
        Me.TPage_Charts_Line.Controls.Add(Me.ComBox_stackShow)
        Me.TPage_Charts_Line.Controls.Add(Me.Label131)
        Me.TPage_Charts_Line.Controls.Add(Me.ComBox_AreaShow)
        Me.TPage_Charts_Line.Controls.Add(Me.Label25)
        Me.TPage_Charts_Line.Controls.Add(Me.ComBox_SymbolType)
        Me.TPage_Charts_Line.Controls.Add(Me.Label18)
        Me.TPage_Charts_Line.Controls.Add(Me.Label19)
        Me.TPage_Charts_Line.Controls.Add(Me.TBox_LineWidth)
        Me.TPage_Charts_Line.Controls.Add(Me.TBar_LineWidth)
        Me.TPage_Charts_Line.Controls.Add(Me.Label12)
        Me.TPage_Charts_Line.Controls.Add(Me.Label13)
        Me.TPage_Charts_Line.Controls.Add(Me.TBox_SymbolAngle)
        Me.TPage_Charts_Line.Controls.Add(Me.TBar_Line_SymbolAngle)
        Me.TPage_Charts_Line.Controls.Add(Me.Label10)
        Me.TPage_Charts_Line.Controls.Add(Me.Label11)
        Me.TPage_Charts_Line.Controls.Add(Me.TBox_SymbolFrame)
        Me.TPage_Charts_Line.Controls.Add(Me.TBar_Line_SymbolFrame)
        Me.TPage_Charts_Line.Controls.Add(Me.Label7)
        Me.TPage_Charts_Line.Controls.Add(Me.Label6)
        Me.TPage_Charts_Line.Controls.Add(Me.Label3)
        Me.TPage_Charts_Line.Controls.Add(Me.ComBox_Curve)
        Me.TPage_Charts_Line.Controls.Add(Me.ComBox_ChartType)
        Me.TPage_Charts_Line.Controls.Add(Me.Label1)
        Me.TPage_Charts_Line.Controls.Add(Me.TBox_Line_SymbolSize)
        Me.TPage_Charts_Line.Controls.Add(Me.TBar_Line_SymbolSize)
        Me.TPage_Charts_Line.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Line.Name = "TPage_Charts_Line"
        Me.TPage_Charts_Line.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Line.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Line.TabIndex = 0
        Me.TPage_Charts_Line.Text = "折线"
        Me.TPage_Charts_Line.UseVisualStyleBackColor = True
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(215, 43)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(31, 13)
        Me.Label132.TabIndex = 278
        Me.Label132.Text = "堆叠"
        '
        'ComBox_stackShow
        '
        Me.ComBox_stackShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_stackShow.FormattingEnabled = True
        Me.ComBox_stackShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_stackShow.Location = New System.Drawing.Point(316, 40)
        Me.ComBox_stackShow.Name = "ComBox_stackShow"
        Me.ComBox_stackShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_stackShow.TabIndex = 277
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(215, 15)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(55, 13)
        Me.Label131.TabIndex = 268
        Me.Label131.Text = "面积折线"
        '
        'ComBox_AreaShow
        '
        Me.ComBox_AreaShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_AreaShow.FormattingEnabled = True
        Me.ComBox_AreaShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_AreaShow.Location = New System.Drawing.Point(316, 12)
        Me.ComBox_AreaShow.Name = "ComBox_AreaShow"
        Me.ComBox_AreaShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_AreaShow.TabIndex = 267
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 13)
        Me.Label25.TabIndex = 266
        Me.Label25.Text = "小标志"
        '
        'ComBox_SymbolType
        '
        Me.ComBox_SymbolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_SymbolType.FormattingEnabled = True
        Me.ComBox_SymbolType.Items.AddRange(New Object() {"arrow", "circle", "diamond", "emptyCircle", "emptyDiamond", "emptyRectangle", "emptyTriangle", "pin", "rect", "roundRect", "triangle"})
        Me.ComBox_SymbolType.Location = New System.Drawing.Point(107, 68)
        Me.ComBox_SymbolType.Name = "ComBox_SymbolType"
        Me.ComBox_SymbolType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_SymbolType.Sorted = True
        Me.ComBox_SymbolType.TabIndex = 265
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 194)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 262
        Me.Label18.Text = "线条宽度"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(600, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 13)
        Me.Label19.TabIndex = 261
        Me.Label19.Text = "px"
        '
        'TBox_LineWidth
        '
        Me.TBox_LineWidth.Location = New System.Drawing.Point(537, 184)
        Me.TBox_LineWidth.Name = "TBox_LineWidth"
        Me.TBox_LineWidth.Size = New System.Drawing.Size(57, 20)
        Me.TBox_LineWidth.TabIndex = 260
        Me.TBox_LineWidth.Text = "1"
        '
        'TBar_LineWidth
        '
        Me.TBar_LineWidth.EditValue = 1
        Me.TBar_LineWidth.Location = New System.Drawing.Point(107, 186)
        Me.TBar_LineWidth.Name = "TBar_LineWidth"
        Me.TBar_LineWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LineWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LineWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LineWidth.Properties.Maximum = 20
        Me.TBar_LineWidth.Properties.Minimum = 1
        Me.TBar_LineWidth.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LineWidth.Size = New System.Drawing.Size(424, 45)
        Me.TBar_LineWidth.TabIndex = 259
        Me.TBar_LineWidth.Value = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 165)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 258
        Me.Label12.Text = "小标志旋转角度"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(600, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(11, 13)
        Me.Label13.TabIndex = 257
        Me.Label13.Text = "°"
        '
        'TBox_SymbolAngle
        '
        Me.TBox_SymbolAngle.Location = New System.Drawing.Point(537, 155)
        Me.TBox_SymbolAngle.Name = "TBox_SymbolAngle"
        Me.TBox_SymbolAngle.Size = New System.Drawing.Size(57, 20)
        Me.TBox_SymbolAngle.TabIndex = 256
        Me.TBox_SymbolAngle.Text = "0"
        '
        'TBar_Line_SymbolAngle
        '
        Me.TBar_Line_SymbolAngle.EditValue = Nothing
        Me.TBar_Line_SymbolAngle.Location = New System.Drawing.Point(107, 157)
        Me.TBar_Line_SymbolAngle.Name = "TBar_Line_SymbolAngle"
        Me.TBar_Line_SymbolAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_Line_SymbolAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_Line_SymbolAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_Line_SymbolAngle.Properties.Maximum = 180
        Me.TBar_Line_SymbolAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_Line_SymbolAngle.Size = New System.Drawing.Size(424, 45)
        Me.TBar_Line_SymbolAngle.TabIndex = 255
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 13)
        Me.Label10.TabIndex = 254
        Me.Label10.Text = "小标志边框宽度"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(600, 130)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 13)
        Me.Label11.TabIndex = 253
        Me.Label11.Text = "px"
        '
        'TBox_SymbolFrame
        '
        Me.TBox_SymbolFrame.Location = New System.Drawing.Point(537, 126)
        Me.TBox_SymbolFrame.Name = "TBox_SymbolFrame"
        Me.TBox_SymbolFrame.Size = New System.Drawing.Size(57, 20)
        Me.TBox_SymbolFrame.TabIndex = 252
        Me.TBox_SymbolFrame.Text = "0"
        '
        'TBar_Line_SymbolFrame
        '
        Me.TBar_Line_SymbolFrame.EditValue = Nothing
        Me.TBar_Line_SymbolFrame.Location = New System.Drawing.Point(107, 128)
        Me.TBar_Line_SymbolFrame.Name = "TBar_Line_SymbolFrame"
        Me.TBar_Line_SymbolFrame.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_Line_SymbolFrame.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_Line_SymbolFrame.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_Line_SymbolFrame.Properties.Maximum = 30
        Me.TBar_Line_SymbolFrame.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_Line_SymbolFrame.Size = New System.Drawing.Size(424, 45)
        Me.TBar_Line_SymbolFrame.TabIndex = 251
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 250
        Me.Label7.Text = "折线转为曲线"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 249
        Me.Label6.Text = "小标志大小"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 248
        Me.Label3.Text = "图形类型"
        '
        'ComBox_Curve
        '
        Me.ComBox_Curve.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Curve.FormattingEnabled = True
        Me.ComBox_Curve.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_Curve.Location = New System.Drawing.Point(107, 40)
        Me.ComBox_Curve.Name = "ComBox_Curve"
        Me.ComBox_Curve.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Curve.TabIndex = 247
        '
        'ComBox_ChartType
        '
        Me.ComBox_ChartType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ChartType.FormattingEnabled = True
        Me.ComBox_ChartType.Items.AddRange(New Object() {"line", "bar"})
        Me.ComBox_ChartType.Location = New System.Drawing.Point(107, 12)
        Me.ComBox_ChartType.Name = "ComBox_ChartType"
        Me.ComBox_ChartType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ChartType.TabIndex = 246
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(600, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 245
        Me.Label1.Text = "px"
        '
        'TBox_Line_SymbolSize
        '
        Me.TBox_Line_SymbolSize.Location = New System.Drawing.Point(537, 96)
        Me.TBox_Line_SymbolSize.Name = "TBox_Line_SymbolSize"
        Me.TBox_Line_SymbolSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_Line_SymbolSize.TabIndex = 244
        Me.TBox_Line_SymbolSize.Text = "1"
        '
        'TBar_Line_SymbolSize
        '
        Me.TBar_Line_SymbolSize.EditValue = 1
        Me.TBar_Line_SymbolSize.Location = New System.Drawing.Point(107, 99)
        Me.TBar_Line_SymbolSize.Name = "TBar_Line_SymbolSize"
        Me.TBar_Line_SymbolSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_Line_SymbolSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_Line_SymbolSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_Line_SymbolSize.Properties.Maximum = 80
        Me.TBar_Line_SymbolSize.Properties.Minimum = 1
        Me.TBar_Line_SymbolSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_Line_SymbolSize.Size = New System.Drawing.Size(424, 45)
        Me.TBar_Line_SymbolSize.TabIndex = 243
        Me.TBar_Line_SymbolSize.Value = 1
        '
        'TPage_Charts_Bar
        '
        Me.TPage_Charts_Bar.Controls.Add(Me.Label133)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label134)
        Me.TPage_Charts_Bar.Controls.Add(Me.Tbox_BarWidth)
        Me.TPage_Charts_Bar.Controls.Add(Me.TBar_BarWidth)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label2)
        Me.TPage_Charts_Bar.Controls.Add(Me.ComBox_stackShowB)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label22)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label23)
        Me.TPage_Charts_Bar.Controls.Add(Me.Tbox_DisBTong)
        Me.TPage_Charts_Bar.Controls.Add(Me.TBar_DisBTong)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label20)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label21)
        Me.TPage_Charts_Bar.Controls.Add(Me.Tbox_DisTong)
        Me.TPage_Charts_Bar.Controls.Add(Me.TBar_DisTong)
        Me.TPage_Charts_Bar.Controls.Add(Me.Label4)
        Me.TPage_Charts_Bar.Controls.Add(Me.ComBox_ChartTypeB)
        Me.TPage_Charts_Bar.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Bar.Name = "TPage_Charts_Bar"
        Me.TPage_Charts_Bar.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Bar.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Bar.TabIndex = 1
        Me.TPage_Charts_Bar.Text = "柱形"
        Me.TPage_Charts_Bar.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(12, 100)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(55, 13)
        Me.Label133.TabIndex = 280
        Me.Label133.Text = "柱形宽度"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(604, 100)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(18, 13)
        Me.Label134.TabIndex = 279
        Me.Label134.Text = "px"
        '
        'Tbox_BarWidth
        '
        Me.Tbox_BarWidth.Location = New System.Drawing.Point(541, 98)
        Me.Tbox_BarWidth.Name = "Tbox_BarWidth"
        Me.Tbox_BarWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_BarWidth.TabIndex = 278
        Me.Tbox_BarWidth.Text = "0"
        '
        'TBar_BarWidth
        '
        Me.TBar_BarWidth.EditValue = Nothing
        Me.TBar_BarWidth.Location = New System.Drawing.Point(104, 95)
        Me.TBar_BarWidth.Name = "TBar_BarWidth"
        Me.TBar_BarWidth.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_BarWidth.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_BarWidth.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_BarWidth.Properties.Maximum = 100
        Me.TBar_BarWidth.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_BarWidth.Size = New System.Drawing.Size(431, 45)
        Me.TBar_BarWidth.TabIndex = 277
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(218, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 276
        Me.Label2.Text = "堆叠"
        '
        'ComBox_stackShowB
        '
        Me.ComBox_stackShowB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_stackShowB.FormattingEnabled = True
        Me.ComBox_stackShowB.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_stackShowB.Location = New System.Drawing.Point(310, 9)
        Me.ComBox_stackShowB.Name = "ComBox_stackShowB"
        Me.ComBox_stackShowB.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_stackShowB.TabIndex = 275
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 74)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 13)
        Me.Label22.TabIndex = 274
        Me.Label22.Text = "不同类柱间距离"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(604, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 13)
        Me.Label23.TabIndex = 273
        Me.Label23.Text = "%"
        '
        'Tbox_DisBTong
        '
        Me.Tbox_DisBTong.Location = New System.Drawing.Point(541, 72)
        Me.Tbox_DisBTong.Name = "Tbox_DisBTong"
        Me.Tbox_DisBTong.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_DisBTong.TabIndex = 272
        Me.Tbox_DisBTong.Text = "0"
        '
        'TBar_DisBTong
        '
        Me.TBar_DisBTong.EditValue = Nothing
        Me.TBar_DisBTong.Location = New System.Drawing.Point(104, 69)
        Me.TBar_DisBTong.Name = "TBar_DisBTong"
        Me.TBar_DisBTong.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_DisBTong.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_DisBTong.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_DisBTong.Properties.Maximum = 100
        Me.TBar_DisBTong.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_DisBTong.Size = New System.Drawing.Size(431, 45)
        Me.TBar_DisBTong.TabIndex = 271
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 13)
        Me.Label20.TabIndex = 270
        Me.Label20.Text = "同类柱间距离"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(604, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 13)
        Me.Label21.TabIndex = 269
        Me.Label21.Text = "%"
        '
        'Tbox_DisTong
        '
        Me.Tbox_DisTong.Location = New System.Drawing.Point(541, 42)
        Me.Tbox_DisTong.Name = "Tbox_DisTong"
        Me.Tbox_DisTong.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_DisTong.TabIndex = 268
        Me.Tbox_DisTong.Text = "0"
        '
        'TBar_DisTong
        '
        Me.TBar_DisTong.EditValue = Nothing
        Me.TBar_DisTong.Location = New System.Drawing.Point(104, 40)
        Me.TBar_DisTong.Name = "TBar_DisTong"
        Me.TBar_DisTong.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_DisTong.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_DisTong.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_DisTong.Properties.Maximum = 100
        Me.TBar_DisTong.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_DisTong.Size = New System.Drawing.Size(431, 45)
        Me.TBar_DisTong.TabIndex = 267
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 266
        Me.Label4.Text = "图形类型"
        '
        'ComBox_ChartTypeB
        '
        Me.ComBox_ChartTypeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ChartTypeB.FormattingEnabled = True
        Me.ComBox_ChartTypeB.Items.AddRange(New Object() {"line", "bar"})
        Me.ComBox_ChartTypeB.Location = New System.Drawing.Point(110, 9)
        Me.ComBox_ChartTypeB.Name = "ComBox_ChartTypeB"
        Me.ComBox_ChartTypeB.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ChartTypeB.TabIndex = 264
        '
        'TPage_Charts_Pie
        '
        Me.TPage_Charts_Pie.Controls.Add(Me.Label150)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label151)
        Me.TPage_Charts_Pie.Controls.Add(Me.Tbox_SlectOffset)
        Me.TPage_Charts_Pie.Controls.Add(Me.TBar_SlectOffset)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label147)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label148)
        Me.TPage_Charts_Pie.Controls.Add(Me.Tbox_StartAngle)
        Me.TPage_Charts_Pie.Controls.Add(Me.TBar_StartAngle)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label145)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label146)
        Me.TPage_Charts_Pie.Controls.Add(Me.Tbox_PieRadiusOuter)
        Me.TPage_Charts_Pie.Controls.Add(Me.TBar_PieRadiusOuter)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label143)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label144)
        Me.TPage_Charts_Pie.Controls.Add(Me.Tbox_PieRadiusInner)
        Me.TPage_Charts_Pie.Controls.Add(Me.TBar_PieRadiusInner)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label141)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label142)
        Me.TPage_Charts_Pie.Controls.Add(Me.Tbox_PieCenterY)
        Me.TPage_Charts_Pie.Controls.Add(Me.TBar_PieCenterY)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label139)
        Me.TPage_Charts_Pie.Controls.Add(Me.ComBox_labelLine_Show)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label140)
        Me.TPage_Charts_Pie.Controls.Add(Me.ComBox_PieselectMode)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label135)
        Me.TPage_Charts_Pie.Controls.Add(Me.ComBox_roseType)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label136)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label137)
        Me.TPage_Charts_Pie.Controls.Add(Me.Tbox_PieCenterX)
        Me.TPage_Charts_Pie.Controls.Add(Me.TBar_PieCenterX)
        Me.TPage_Charts_Pie.Controls.Add(Me.Label138)
        Me.TPage_Charts_Pie.Controls.Add(Me.ComBox_roseTypeShow)
        Me.TPage_Charts_Pie.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Pie.Name = "TPage_Charts_Pie"
        Me.TPage_Charts_Pie.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Pie.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Pie.TabIndex = 2
        Me.TPage_Charts_Pie.Text = "饼图"
        Me.TPage_Charts_Pie.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(10, 196)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(79, 13)
        Me.Label150.TabIndex = 308
        Me.Label150.Text = "选择偏移距离"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(602, 197)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(18, 13)
        Me.Label151.TabIndex = 307
        Me.Label151.Text = "px"
        '
        'Tbox_SlectOffset
        '
        Me.Tbox_SlectOffset.Location = New System.Drawing.Point(539, 193)
        Me.Tbox_SlectOffset.Name = "Tbox_SlectOffset"
        Me.Tbox_SlectOffset.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_SlectOffset.TabIndex = 306
        Me.Tbox_SlectOffset.Text = "0"
        '
        'TBar_SlectOffset
        '
        Me.TBar_SlectOffset.EditValue = Nothing
        Me.TBar_SlectOffset.Location = New System.Drawing.Point(110, 191)
        Me.TBar_SlectOffset.Name = "TBar_SlectOffset"
        Me.TBar_SlectOffset.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_SlectOffset.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_SlectOffset.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_SlectOffset.Properties.Maximum = 100
        Me.TBar_SlectOffset.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_SlectOffset.Size = New System.Drawing.Size(423, 45)
        Me.TBar_SlectOffset.TabIndex = 305
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(10, 170)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(55, 13)
        Me.Label147.TabIndex = 304
        Me.Label147.Text = "起始角度"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(602, 171)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(11, 13)
        Me.Label148.TabIndex = 303
        Me.Label148.Text = "°"
        '
        'Tbox_StartAngle
        '
        Me.Tbox_StartAngle.Location = New System.Drawing.Point(539, 167)
        Me.Tbox_StartAngle.Name = "Tbox_StartAngle"
        Me.Tbox_StartAngle.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_StartAngle.TabIndex = 302
        Me.Tbox_StartAngle.Text = "0"
        '
        'TBar_StartAngle
        '
        Me.TBar_StartAngle.EditValue = Nothing
        Me.TBar_StartAngle.Location = New System.Drawing.Point(110, 165)
        Me.TBar_StartAngle.Name = "TBar_StartAngle"
        Me.TBar_StartAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_StartAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_StartAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_StartAngle.Properties.Maximum = 100
        Me.TBar_StartAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_StartAngle.Size = New System.Drawing.Size(423, 45)
        Me.TBar_StartAngle.TabIndex = 301
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(12, 144)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(55, 13)
        Me.Label145.TabIndex = 300
        Me.Label145.Text = "外部半径"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(602, 145)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(15, 13)
        Me.Label146.TabIndex = 299
        Me.Label146.Text = "%"
        '
        'Tbox_PieRadiusOuter
        '
        Me.Tbox_PieRadiusOuter.Location = New System.Drawing.Point(539, 141)
        Me.Tbox_PieRadiusOuter.Name = "Tbox_PieRadiusOuter"
        Me.Tbox_PieRadiusOuter.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_PieRadiusOuter.TabIndex = 298
        Me.Tbox_PieRadiusOuter.Text = "0"
        '
        'TBar_PieRadiusOuter
        '
        Me.TBar_PieRadiusOuter.EditValue = Nothing
        Me.TBar_PieRadiusOuter.Location = New System.Drawing.Point(110, 139)
        Me.TBar_PieRadiusOuter.Name = "TBar_PieRadiusOuter"
        Me.TBar_PieRadiusOuter.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_PieRadiusOuter.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_PieRadiusOuter.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_PieRadiusOuter.Properties.Maximum = 100
        Me.TBar_PieRadiusOuter.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_PieRadiusOuter.Size = New System.Drawing.Size(423, 45)
        Me.TBar_PieRadiusOuter.TabIndex = 297
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(10, 118)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(55, 13)
        Me.Label143.TabIndex = 296
        Me.Label143.Text = "内部半径"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(602, 118)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(15, 13)
        Me.Label144.TabIndex = 295
        Me.Label144.Text = "%"
        '
        'Tbox_PieRadiusInner
        '
        Me.Tbox_PieRadiusInner.Location = New System.Drawing.Point(539, 115)
        Me.Tbox_PieRadiusInner.Name = "Tbox_PieRadiusInner"
        Me.Tbox_PieRadiusInner.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_PieRadiusInner.TabIndex = 294
        Me.Tbox_PieRadiusInner.Text = "0"
        '
        'TBar_PieRadiusInner
        '
        Me.TBar_PieRadiusInner.EditValue = Nothing
        Me.TBar_PieRadiusInner.Location = New System.Drawing.Point(110, 113)
        Me.TBar_PieRadiusInner.Name = "TBar_PieRadiusInner"
        Me.TBar_PieRadiusInner.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_PieRadiusInner.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_PieRadiusInner.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_PieRadiusInner.Properties.Maximum = 100
        Me.TBar_PieRadiusInner.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_PieRadiusInner.Size = New System.Drawing.Size(423, 45)
        Me.TBar_PieRadiusInner.TabIndex = 293
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(10, 93)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(65, 13)
        Me.Label141.TabIndex = 292
        Me.Label141.Text = "中心位置 Y"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(602, 93)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(15, 13)
        Me.Label142.TabIndex = 291
        Me.Label142.Text = "%"
        '
        'Tbox_PieCenterY
        '
        Me.Tbox_PieCenterY.Location = New System.Drawing.Point(539, 89)
        Me.Tbox_PieCenterY.Name = "Tbox_PieCenterY"
        Me.Tbox_PieCenterY.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_PieCenterY.TabIndex = 290
        Me.Tbox_PieCenterY.Text = "0"
        '
        'TBar_PieCenterY
        '
        Me.TBar_PieCenterY.EditValue = Nothing
        Me.TBar_PieCenterY.Location = New System.Drawing.Point(110, 87)
        Me.TBar_PieCenterY.Name = "TBar_PieCenterY"
        Me.TBar_PieCenterY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_PieCenterY.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_PieCenterY.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_PieCenterY.Properties.Maximum = 100
        Me.TBar_PieCenterY.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_PieCenterY.Size = New System.Drawing.Size(423, 45)
        Me.TBar_PieCenterY.TabIndex = 289
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(420, 12)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(67, 13)
        Me.Label139.TabIndex = 288
        Me.Label139.Text = "显示引导线"
        '
        'ComBox_labelLine_Show
        '
        Me.ComBox_labelLine_Show.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_labelLine_Show.FormattingEnabled = True
        Me.ComBox_labelLine_Show.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_labelLine_Show.Location = New System.Drawing.Point(539, 9)
        Me.ComBox_labelLine_Show.Name = "ComBox_labelLine_Show"
        Me.ComBox_labelLine_Show.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_labelLine_Show.TabIndex = 287
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(12, 39)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(55, 13)
        Me.Label140.TabIndex = 286
        Me.Label140.Text = "选择模式"
        '
        'ComBox_PieselectMode
        '
        Me.ComBox_PieselectMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_PieselectMode.FormattingEnabled = True
        Me.ComBox_PieselectMode.Items.AddRange(New Object() {"false", "single", "multiple"})
        Me.ComBox_PieselectMode.Location = New System.Drawing.Point(110, 36)
        Me.ComBox_PieselectMode.Name = "ComBox_PieselectMode"
        Me.ComBox_PieselectMode.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_PieselectMode.TabIndex = 285
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(218, 12)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(31, 13)
        Me.Label135.TabIndex = 284
        Me.Label135.Text = "类型"
        '
        'ComBox_roseType
        '
        Me.ComBox_roseType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_roseType.FormattingEnabled = True
        Me.ComBox_roseType.Items.AddRange(New Object() {"radius", "area"})
        Me.ComBox_roseType.Location = New System.Drawing.Point(310, 9)
        Me.ComBox_roseType.Name = "ComBox_roseType"
        Me.ComBox_roseType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_roseType.TabIndex = 283
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(10, 67)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(65, 13)
        Me.Label136.TabIndex = 282
        Me.Label136.Text = "中心位置 X"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(602, 67)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(15, 13)
        Me.Label137.TabIndex = 281
        Me.Label137.Text = "%"
        '
        'Tbox_PieCenterX
        '
        Me.Tbox_PieCenterX.Location = New System.Drawing.Point(539, 63)
        Me.Tbox_PieCenterX.Name = "Tbox_PieCenterX"
        Me.Tbox_PieCenterX.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_PieCenterX.TabIndex = 280
        Me.Tbox_PieCenterX.Text = "0"
        '
        'TBar_PieCenterX
        '
        Me.TBar_PieCenterX.EditValue = Nothing
        Me.TBar_PieCenterX.Location = New System.Drawing.Point(110, 61)
        Me.TBar_PieCenterX.Name = "TBar_PieCenterX"
        Me.TBar_PieCenterX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_PieCenterX.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_PieCenterX.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_PieCenterX.Properties.Maximum = 100
        Me.TBar_PieCenterX.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_PieCenterX.Size = New System.Drawing.Size(423, 45)
        Me.TBar_PieCenterX.TabIndex = 279
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(12, 12)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(79, 13)
        Me.Label138.TabIndex = 278
        Me.Label138.Text = "南丁格尔玫瑰"
        '
        'ComBox_roseTypeShow
        '
        Me.ComBox_roseTypeShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_roseTypeShow.FormattingEnabled = True
        Me.ComBox_roseTypeShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_roseTypeShow.Location = New System.Drawing.Point(110, 9)
        Me.ComBox_roseTypeShow.Name = "ComBox_roseTypeShow"
        Me.ComBox_roseTypeShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_roseTypeShow.TabIndex = 277
        '
        'TPage_Charts_Scatter
        '
        Me.TPage_Charts_Scatter.Controls.Add(Me.Label158)
        Me.TPage_Charts_Scatter.Controls.Add(Me.ComBox_SSymbolAuto)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Label149)
        Me.TPage_Charts_Scatter.Controls.Add(Me.ComBox_SSymbolType)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Label152)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Label153)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Tbox_SSymbolAngle)
        Me.TPage_Charts_Scatter.Controls.Add(Me.TBar_SSymbolAngle)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Label154)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Label155)
        Me.TPage_Charts_Scatter.Controls.Add(Me.Tbox_SSymbolFrame)
        Me.TPage_Charts_Scatter.Controls.Add(Me.TBar_SSymbolFrame)
        Me.TPage_Charts_Scatter.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Scatter.Name = "TPage_Charts_Scatter"
        Me.TPage_Charts_Scatter.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Scatter.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Scatter.TabIndex = 3
        Me.TPage_Charts_Scatter.Text = "散点图"
        Me.TPage_Charts_Scatter.UseVisualStyleBackColor = True
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(12, 12)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(55, 13)
        Me.Label158.TabIndex = 286
        Me.Label158.Text = "自动散点"
        '
        'ComBox_SSymbolAuto
        '
        Me.ComBox_SSymbolAuto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_SSymbolAuto.FormattingEnabled = True
        Me.ComBox_SSymbolAuto.Items.AddRange(New Object() {"false", "true"})
        Me.ComBox_SSymbolAuto.Location = New System.Drawing.Point(110, 9)
        Me.ComBox_SSymbolAuto.Name = "ComBox_SSymbolAuto"
        Me.ComBox_SSymbolAuto.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_SSymbolAuto.Sorted = True
        Me.ComBox_SSymbolAuto.TabIndex = 285
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(12, 39)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(55, 13)
        Me.Label149.TabIndex = 284
        Me.Label149.Text = "散点形状"
        '
        'ComBox_SSymbolType
        '
        Me.ComBox_SSymbolType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_SSymbolType.FormattingEnabled = True
        Me.ComBox_SSymbolType.Items.AddRange(New Object() {"arrow", "circle", "diamond", "emptyCircle", "emptyDiamond", "emptyRectangle", "emptyTriangle", "pin", "rect", "roundRect", "triangle"})
        Me.ComBox_SSymbolType.Location = New System.Drawing.Point(110, 36)
        Me.ComBox_SSymbolType.Name = "ComBox_SSymbolType"
        Me.ComBox_SSymbolType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_SSymbolType.Sorted = True
        Me.ComBox_SSymbolType.TabIndex = 283
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(12, 100)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(91, 13)
        Me.Label152.TabIndex = 278
        Me.Label152.Text = "小标志旋转角度"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(600, 102)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(11, 13)
        Me.Label153.TabIndex = 277
        Me.Label153.Text = "°"
        '
        'Tbox_SSymbolAngle
        '
        Me.Tbox_SSymbolAngle.Location = New System.Drawing.Point(537, 98)
        Me.Tbox_SSymbolAngle.Name = "Tbox_SSymbolAngle"
        Me.Tbox_SSymbolAngle.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_SSymbolAngle.TabIndex = 276
        Me.Tbox_SSymbolAngle.Text = "0"
        '
        'TBar_SSymbolAngle
        '
        Me.TBar_SSymbolAngle.EditValue = Nothing
        Me.TBar_SSymbolAngle.Location = New System.Drawing.Point(107, 95)
        Me.TBar_SSymbolAngle.Name = "TBar_SSymbolAngle"
        Me.TBar_SSymbolAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_SSymbolAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_SSymbolAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_SSymbolAngle.Properties.Maximum = 180
        Me.TBar_SSymbolAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_SSymbolAngle.Size = New System.Drawing.Size(424, 45)
        Me.TBar_SSymbolAngle.TabIndex = 275
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(12, 72)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(91, 13)
        Me.Label154.TabIndex = 274
        Me.Label154.Text = "小标志边框宽度"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(600, 72)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(18, 13)
        Me.Label155.TabIndex = 273
        Me.Label155.Text = "px"
        '
        'Tbox_SSymbolFrame
        '
        Me.Tbox_SSymbolFrame.Location = New System.Drawing.Point(537, 68)
        Me.Tbox_SSymbolFrame.Name = "Tbox_SSymbolFrame"
        Me.Tbox_SSymbolFrame.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_SSymbolFrame.TabIndex = 272
        Me.Tbox_SSymbolFrame.Text = "0"
        '
        'TBar_SSymbolFrame
        '
        Me.TBar_SSymbolFrame.EditValue = Nothing
        Me.TBar_SSymbolFrame.Location = New System.Drawing.Point(107, 66)
        Me.TBar_SSymbolFrame.Name = "TBar_SSymbolFrame"
        Me.TBar_SSymbolFrame.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_SSymbolFrame.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_SSymbolFrame.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_SSymbolFrame.Properties.Maximum = 30
        Me.TBar_SSymbolFrame.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_SSymbolFrame.Size = New System.Drawing.Size(424, 45)
        Me.TBar_SSymbolFrame.TabIndex = 271
        '
        'TPage_Charts_Radar
        '
        Me.TPage_Charts_Radar.Controls.Add(Me.Label182)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label181)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label180)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadaGridWidth)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label179)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadarAxisWidth)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label177)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadarSplitNum)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RadarSplitNum)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label175)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label176)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadarStartAngle)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RadarStartAngle)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label173)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label174)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadarRadius)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RadarRadius)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label165)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label166)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadarCenterY)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RadarCenterY)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label164)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_RadaGridType)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label171)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_RadarAxisType)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label170)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_RadarAxisLabelShow)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label156)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_RadaGridShow)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label157)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_RadarAxisShow)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label159)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_RSymbolType)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label160)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label161)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RadarCenterX)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RadarCenterX)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label162)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label163)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RSymbolAngle)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RSymbolAngle)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label167)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label168)
        Me.TPage_Charts_Radar.Controls.Add(Me.ComBox_BackShapType)
        Me.TPage_Charts_Radar.Controls.Add(Me.Label169)
        Me.TPage_Charts_Radar.Controls.Add(Me.Tbox_RSymbolSize)
        Me.TPage_Charts_Radar.Controls.Add(Me.TBar_RSymbolSize)
        Me.TPage_Charts_Radar.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_Radar.Name = "TPage_Charts_Radar"
        Me.TPage_Charts_Radar.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_Radar.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_Radar.TabIndex = 4
        Me.TPage_Charts_Radar.Text = "雷达图"
        Me.TPage_Charts_Radar.UseVisualStyleBackColor = True
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(438, 69)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(55, 13)
        Me.Label182.TabIndex = 333
        Me.Label182.Text = "隔线宽度"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(217, 69)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(55, 13)
        Me.Label181.TabIndex = 332
        Me.Label181.Text = "轴线宽度"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(601, 69)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(18, 13)
        Me.Label180.TabIndex = 331
        Me.Label180.Text = "px"
        '
        'Tbox_RadaGridWidth
        '
        Me.Tbox_RadaGridWidth.Location = New System.Drawing.Point(539, 66)
        Me.Tbox_RadaGridWidth.Name = "Tbox_RadaGridWidth"
        Me.Tbox_RadaGridWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadaGridWidth.TabIndex = 330
        Me.Tbox_RadaGridWidth.Text = "1"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(381, 72)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(18, 13)
        Me.Label179.TabIndex = 329
        Me.Label179.Text = "px"
        '
        'Tbox_RadarAxisWidth
        '
        Me.Tbox_RadarAxisWidth.Location = New System.Drawing.Point(318, 66)
        Me.Tbox_RadarAxisWidth.Name = "Tbox_RadarAxisWidth"
        Me.Tbox_RadarAxisWidth.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadarAxisWidth.TabIndex = 328
        Me.Tbox_RadarAxisWidth.Text = "1"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(12, 255)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(67, 13)
        Me.Label177.TabIndex = 327
        Me.Label177.Text = "环形分割数"
        '
        'Tbox_RadarSplitNum
        '
        Me.Tbox_RadarSplitNum.Location = New System.Drawing.Point(540, 251)
        Me.Tbox_RadarSplitNum.Name = "Tbox_RadarSplitNum"
        Me.Tbox_RadarSplitNum.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadarSplitNum.TabIndex = 325
        Me.Tbox_RadarSplitNum.Text = "1"
        '
        'TBar_RadarSplitNum
        '
        Me.TBar_RadarSplitNum.EditValue = 1
        Me.TBar_RadarSplitNum.Location = New System.Drawing.Point(110, 247)
        Me.TBar_RadarSplitNum.Name = "TBar_RadarSplitNum"
        Me.TBar_RadarSplitNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RadarSplitNum.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RadarSplitNum.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RadarSplitNum.Properties.Maximum = 100
        Me.TBar_RadarSplitNum.Properties.Minimum = 1
        Me.TBar_RadarSplitNum.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RadarSplitNum.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RadarSplitNum.TabIndex = 324
        Me.TBar_RadarSplitNum.Value = 1
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(12, 229)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(55, 13)
        Me.Label175.TabIndex = 323
        Me.Label175.Text = "起始角度"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(602, 229)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(11, 13)
        Me.Label176.TabIndex = 322
        Me.Label176.Text = "°"
        '
        'Tbox_RadarStartAngle
        '
        Me.Tbox_RadarStartAngle.Location = New System.Drawing.Point(540, 225)
        Me.Tbox_RadarStartAngle.Name = "Tbox_RadarStartAngle"
        Me.Tbox_RadarStartAngle.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadarStartAngle.TabIndex = 321
        Me.Tbox_RadarStartAngle.Text = "0"
        '
        'TBar_RadarStartAngle
        '
        Me.TBar_RadarStartAngle.EditValue = 1
        Me.TBar_RadarStartAngle.Location = New System.Drawing.Point(110, 221)
        Me.TBar_RadarStartAngle.Name = "TBar_RadarStartAngle"
        Me.TBar_RadarStartAngle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RadarStartAngle.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RadarStartAngle.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RadarStartAngle.Properties.Maximum = 360
        Me.TBar_RadarStartAngle.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RadarStartAngle.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RadarStartAngle.TabIndex = 320
        Me.TBar_RadarStartAngle.Value = 1
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(12, 203)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(55, 13)
        Me.Label173.TabIndex = 319
        Me.Label173.Text = "半径长度"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(602, 203)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(15, 13)
        Me.Label174.TabIndex = 318
        Me.Label174.Text = "%"
        '
        'Tbox_RadarRadius
        '
        Me.Tbox_RadarRadius.Location = New System.Drawing.Point(540, 199)
        Me.Tbox_RadarRadius.Name = "Tbox_RadarRadius"
        Me.Tbox_RadarRadius.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadarRadius.TabIndex = 317
        Me.Tbox_RadarRadius.Text = "0"
        '
        'TBar_RadarRadius
        '
        Me.TBar_RadarRadius.EditValue = Nothing
        Me.TBar_RadarRadius.Location = New System.Drawing.Point(110, 195)
        Me.TBar_RadarRadius.Name = "TBar_RadarRadius"
        Me.TBar_RadarRadius.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RadarRadius.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RadarRadius.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RadarRadius.Properties.Maximum = 100
        Me.TBar_RadarRadius.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RadarRadius.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RadarRadius.TabIndex = 316
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(12, 177)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(62, 13)
        Me.Label165.TabIndex = 315
        Me.Label165.Text = "圆心位置Y"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(602, 177)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(15, 13)
        Me.Label166.TabIndex = 314
        Me.Label166.Text = "%"
        '
        'Tbox_RadarCenterY
        '
        Me.Tbox_RadarCenterY.Location = New System.Drawing.Point(540, 173)
        Me.Tbox_RadarCenterY.Name = "Tbox_RadarCenterY"
        Me.Tbox_RadarCenterY.Size = New System.Drawing.Size(57, 20)
        Me.Tbox_RadarCenterY.TabIndex = 313
        Me.Tbox_RadarCenterY.Text = "0"
        '
        'TBar_RadarCenterY
        '
        Me.TBar_RadarCenterY.EditValue = Nothing
        Me.TBar_RadarCenterY.Location = New System.Drawing.Point(110, 169)
        Me.TBar_RadarCenterY.Name = "TBar_RadarCenterY"
        Me.TBar_RadarCenterY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_RadarCenterY.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_RadarCenterY.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_RadarCenterY.Properties.Maximum = 100
        Me.TBar_RadarCenterY.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_RadarCenterY.Size = New System.Drawing.Size(424, 45)
        Me.TBar_RadarCenterY.TabIndex = 312
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(438, 40)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(79, 13)
        Me.Label164.TabIndex = 311
        Me.Label164.Text = "隔线线条类型"
        '
        'ComBox_RadaGridType
        '
        Me.ComBox_RadaGridType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RadaGridType.FormattingEnabled = True
        Me.ComBox_RadaGridType.Items.AddRange(New Object() {"dashed", "dotted", "solid"})
        Me.ComBox_RadaGridType.Location = New System.Drawing.Point(539, 37)
        Me.ComBox_RadaGridType.Name = "ComBox_RadaGridType"
        Me.ComBox_RadaGridType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RadaGridType.TabIndex = 309
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(438, 12)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(79, 13)
        Me.Label171.TabIndex = 308
        Me.Label171.Text = "轴线线条类型"
        '
        'ComBox_RadarAxisType
        '
        Me.ComBox_RadarAxisType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RadarAxisType.FormattingEnabled = True
        Me.ComBox_RadarAxisType.Items.AddRange(New Object() {"dashed", "dotted", "solid"})
        Me.ComBox_RadarAxisType.Location = New System.Drawing.Point(539, 9)
        Me.ComBox_RadarAxisType.Name = "ComBox_RadarAxisType"
        Me.ComBox_RadarAxisType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_RadarAxisType.TabIndex = 307
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(12, 40)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(91, 13)
        Me.Label170.TabIndex = 306
        Me.Label170.Text = "显示坐标轴标签"
        '
        'ComBox_RadarAxisLabelShow
        '
        Me.ComBox_RadarAxisLabelShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_RadarAxisLabelShow.FormattingEnabled = True
    End Sub
End Class
