Partial Class Setting
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeToolsPageAndForm()


        Me.NavPage_Tools.Controls.Add(Me.Label71)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_Tool_PosX)
        Me.NavPage_Tools.Controls.Add(Me.Label70)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_ToolRestore)
        Me.NavPage_Tools.Controls.Add(Me.Label69)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_ToolMagic)
        Me.NavPage_Tools.Controls.Add(Me.Label68)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_ToolZoom)
        Me.NavPage_Tools.Controls.Add(Me.Label67)
        Me.NavPage_Tools.Controls.Add(Me.ComBox_ToolShow)
        Me.NavPage_Tools.Controls.Add(Me.Label66)
        Me.NavPage_Tools.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_Tools.Name = "NavPage_Tools"
        Me.NavPage_Tools.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_Tools.TabIndex = 7
        Me.NavPage_Tools.Text = "工具"
        Me.NavPage_Tools.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(12, 272)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(55, 13)
        Me.Label129.TabIndex = 236
        Me.Label129.Text = "分段段数"
        '
        'TBox_VisualMapSplitNum
        '
        Me.TBox_VisualMapSplitNum.Location = New System.Drawing.Point(546, 269)
        Me.TBox_VisualMapSplitNum.Name = "TBox_VisualMapSplitNum"
        Me.TBox_VisualMapSplitNum.Size = New System.Drawing.Size(57, 20)
        Me.TBox_VisualMapSplitNum.TabIndex = 234
        Me.TBox_VisualMapSplitNum.Text = "1"
        '
        'TBar_VisualMapSplitNum
        '
        Me.TBar_VisualMapSplitNum.EditValue = 1
        Me.TBar_VisualMapSplitNum.Location = New System.Drawing.Point(110, 262)
        Me.TBar_VisualMapSplitNum.Name = "TBar_VisualMapSplitNum"
        Me.TBar_VisualMapSplitNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_VisualMapSplitNum.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_VisualMapSplitNum.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_VisualMapSplitNum.Properties.LargeChange = 1
        Me.TBar_VisualMapSplitNum.Properties.Maximum = 100
        Me.TBar_VisualMapSplitNum.Properties.Minimum = 1
        Me.TBar_VisualMapSplitNum.Size = New System.Drawing.Size(430, 45)
        Me.TBar_VisualMapSplitNum.TabIndex = 233
        Me.TBar_VisualMapSplitNum.Value = 1
        '
        'ComBox_VisualMapType
        '
        Me.ComBox_VisualMapType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_VisualMapType.FormattingEnabled = True
        Me.ComBox_VisualMapType.Items.AddRange(New Object() {"continuous", "piecewise"})
        Me.ComBox_VisualMapType.Location = New System.Drawing.Point(110, 176)
        Me.ComBox_VisualMapType.Name = "ComBox_VisualMapType"
        Me.ComBox_VisualMapType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_VisualMapType.TabIndex = 232
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(12, 179)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(55, 13)
        Me.Label128.TabIndex = 231
        Me.Label128.Text = "值域类型"
        '
        'ComBox_ZoomShow
        '
        Me.ComBox_ZoomShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ZoomShow.FormattingEnabled = True
        Me.ComBox_ZoomShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ZoomShow.Location = New System.Drawing.Point(110, 94)
        Me.ComBox_ZoomShow.Name = "ComBox_ZoomShow"
        Me.ComBox_ZoomShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ZoomShow.TabIndex = 230
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(12, 98)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(79, 13)
        Me.Label127.TabIndex = 229
        Me.Label127.Text = "显示缩放控件"
        '
        'TBox_VisualMapBottomLabel
        '
        Me.TBox_VisualMapBottomLabel.Location = New System.Drawing.Point(546, 233)
        Me.TBox_VisualMapBottomLabel.Name = "TBox_VisualMapBottomLabel"
        Me.TBox_VisualMapBottomLabel.Size = New System.Drawing.Size(80, 20)
        Me.TBox_VisualMapBottomLabel.TabIndex = 224
        Me.TBox_VisualMapBottomLabel.Text = "Low"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(448, 236)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(43, 13)
        Me.Label123.TabIndex = 223
        Me.Label123.Text = "下标签"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(448, 207)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(43, 13)
        Me.Label124.TabIndex = 222
        Me.Label124.Text = "上标签"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(12, 236)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(43, 13)
        Me.Label125.TabIndex = 221
        Me.Label125.Text = "最大值"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(12, 207)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(43, 13)
        Me.Label126.TabIndex = 220
        Me.Label126.Text = "最小值"
        '
        'TBox_VisualMapTopLabel
        '
        Me.TBox_VisualMapTopLabel.Location = New System.Drawing.Point(546, 204)
        Me.TBox_VisualMapTopLabel.Name = "TBox_VisualMapTopLabel"
        Me.TBox_VisualMapTopLabel.Size = New System.Drawing.Size(80, 20)
        Me.TBox_VisualMapTopLabel.TabIndex = 219
        Me.TBox_VisualMapTopLabel.Text = "High"
        '
        'TBox_VisualMapMaxValue
        '
        Me.TBox_VisualMapMaxValue.Location = New System.Drawing.Point(110, 233)
        Me.TBox_VisualMapMaxValue.Name = "TBox_VisualMapMaxValue"
        Me.TBox_VisualMapMaxValue.Size = New System.Drawing.Size(80, 20)
        Me.TBox_VisualMapMaxValue.TabIndex = 218
        Me.TBox_VisualMapMaxValue.Text = "100"
        '
        'TBox_VisualMapMinValue
        '
        Me.TBox_VisualMapMinValue.Location = New System.Drawing.Point(110, 204)
        Me.TBox_VisualMapMinValue.Name = "TBox_VisualMapMinValue"
        Me.TBox_VisualMapMinValue.Size = New System.Drawing.Size(80, 20)
        Me.TBox_VisualMapMinValue.TabIndex = 217
        Me.TBox_VisualMapMinValue.Text = "0"
        '
        'ComBox_VisualMapShow
        '
        Me.ComBox_VisualMapShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_VisualMapShow.FormattingEnabled = True
        Me.ComBox_VisualMapShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_VisualMapShow.Location = New System.Drawing.Point(110, 147)
        Me.ComBox_VisualMapShow.Name = "ComBox_VisualMapShow"
        Me.ComBox_VisualMapShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_VisualMapShow.TabIndex = 214
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(12, 151)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(79, 13)
        Me.Label118.TabIndex = 213
        Me.Label118.Text = "显示值域控件"
        '
        'ComBox_Tool__PosType
        '
        Me.ComBox_Tool__PosType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Tool__PosType.FormattingEnabled = True
        Me.ComBox_Tool__PosType.Items.AddRange(New Object() {"horizontal", "vertical"})
        Me.ComBox_Tool__PosType.Location = New System.Drawing.Point(546, 10)
        Me.ComBox_Tool__PosType.Name = "ComBox_Tool__PosType"
        Me.ComBox_Tool__PosType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Tool__PosType.TabIndex = 212
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(448, 13)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(55, 13)
        Me.Label72.TabIndex = 211
        Me.Label72.Text = "工具方向"
        '
        'ComBox_Tool_PosY
        '
        Me.ComBox_Tool_PosY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Tool_PosY.FormattingEnabled = True
        Me.ComBox_Tool_PosY.Items.AddRange(New Object() {"top", "middle", "bottom"})
        Me.ComBox_Tool_PosY.Location = New System.Drawing.Point(546, 66)
        Me.ComBox_Tool_PosY.Name = "ComBox_Tool_PosY"
        Me.ComBox_Tool_PosY.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Tool_PosY.TabIndex = 210
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(448, 69)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(55, 13)
        Me.Label71.TabIndex = 209
        Me.Label71.Text = "垂直位置"
        '
        'ComBox_Tool_PosX
        '
        Me.ComBox_Tool_PosX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_Tool_PosX.FormattingEnabled = True
        Me.ComBox_Tool_PosX.Items.AddRange(New Object() {"left", "center", "right"})
        Me.ComBox_Tool_PosX.Location = New System.Drawing.Point(546, 38)
        Me.ComBox_Tool_PosX.Name = "ComBox_Tool_PosX"
        Me.ComBox_Tool_PosX.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_Tool_PosX.TabIndex = 208
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(448, 41)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(55, 13)
        Me.Label70.TabIndex = 207
        Me.Label70.Text = "水平位置"
        '
        'ComBox_ToolRestore
        '
        Me.ComBox_ToolRestore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ToolRestore.FormattingEnabled = True
        Me.ComBox_ToolRestore.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ToolRestore.Location = New System.Drawing.Point(323, 66)
        Me.ComBox_ToolRestore.Name = "ComBox_ToolRestore"
        Me.ComBox_ToolRestore.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ToolRestore.TabIndex = 206
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(225, 69)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(55, 13)
        Me.Label69.TabIndex = 205
        Me.Label69.Text = "还原工具"
        '
        'ComBox_ToolMagic
        '
        Me.ComBox_ToolMagic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ToolMagic.FormattingEnabled = True
        Me.ComBox_ToolMagic.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ToolMagic.Location = New System.Drawing.Point(323, 38)
        Me.ComBox_ToolMagic.Name = "ComBox_ToolMagic"
        Me.ComBox_ToolMagic.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ToolMagic.TabIndex = 204
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(225, 41)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(55, 13)
        Me.Label68.TabIndex = 203
        Me.Label68.Text = "魔术工具"
        '
        'ComBox_ToolZoom
        '
        Me.ComBox_ToolZoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ToolZoom.FormattingEnabled = True
        Me.ComBox_ToolZoom.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ToolZoom.Location = New System.Drawing.Point(323, 10)
        Me.ComBox_ToolZoom.Name = "ComBox_ToolZoom"
        Me.ComBox_ToolZoom.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ToolZoom.TabIndex = 202
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(225, 13)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(79, 13)
        Me.Label67.TabIndex = 201
        Me.Label67.Text = "区域缩放工具"
        '
        'ComBox_ToolShow
        '
        Me.ComBox_ToolShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ToolShow.FormattingEnabled = True
        Me.ComBox_ToolShow.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ToolShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_ToolShow.Name = "ComBox_ToolShow"
        Me.ComBox_ToolShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ToolShow.TabIndex = 200
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(12, 13)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 13)
        Me.Label66.TabIndex = 199
        Me.Label66.Text = "显示工具箱"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Summit, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Apply, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_CreateDefault, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Cancel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Reload, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(249, 378)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(388, 31)
        Me.TableLayoutPanel1.TabIndex = 160
        '
        'Btn_Summit
        '
        Me.Btn_Summit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_Summit.Location = New System.Drawing.Point(315, 3)
        Me.Btn_Summit.Name = "Btn_Summit"
        Me.Btn_Summit.Size = New System.Drawing.Size(66, 25)
        Me.Btn_Summit.TabIndex = 0
        Me.Btn_Summit.Text = "保存"
        '
        'Btn_Apply
        '
        Me.Btn_Apply.Location = New System.Drawing.Point(234, 3)
        Me.Btn_Apply.Name = "Btn_Apply"
        Me.Btn_Apply.Size = New System.Drawing.Size(66, 25)
        Me.Btn_Apply.TabIndex = 4
        Me.Btn_Apply.Text = "应用"
        Me.Btn_Apply.UseVisualStyleBackColor = True
        '
        'Btn_CreateDefault
        '
        Me.Btn_CreateDefault.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_CreateDefault.Location = New System.Drawing.Point(3, 3)
        Me.Btn_CreateDefault.Name = "Btn_CreateDefault"
        Me.Btn_CreateDefault.Size = New System.Drawing.Size(71, 25)
        Me.Btn_CreateDefault.TabIndex = 5
        Me.Btn_CreateDefault.Text = "初始化"
        Me.Btn_CreateDefault.UseVisualStyleBackColor = False
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Btn_Cancel.Location = New System.Drawing.Point(159, 3)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(66, 25)
        Me.Btn_Cancel.TabIndex = 1
        Me.Btn_Cancel.Text = "取消"
        '
        'Btn_Reload
        '
        Me.Btn_Reload.Location = New System.Drawing.Point(80, 3)
        Me.Btn_Reload.Name = "Btn_Reload"
        Me.Btn_Reload.Size = New System.Drawing.Size(66, 25)
        Me.Btn_Reload.TabIndex = 3
        Me.Btn_Reload.Text = "重载"
        Me.Btn_Reload.UseVisualStyleBackColor = True
        '
        'TPage_Charts_WordCloud
        '
        Me.TPage_Charts_WordCloud.Controls.Add(Me.Label196)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.ComBox_MaskType)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.Label193)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.Label194)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.TBox_CloudFontSizeMax)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.TBar_CloudFontSizeMax)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.Label190)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.Label191)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.TBox_CloudFontSizeMin)
        Me.TPage_Charts_WordCloud.Controls.Add(Me.TBar_CloudFontSizeMin)
        Me.TPage_Charts_WordCloud.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Charts_WordCloud.Name = "TPage_Charts_WordCloud"
        Me.TPage_Charts_WordCloud.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Charts_WordCloud.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Charts_WordCloud.TabIndex = 7
        Me.TPage_Charts_WordCloud.Text = "文字云"
        Me.TPage_Charts_WordCloud.UseVisualStyleBackColor = True
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(15, 11)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(55, 13)
        Me.Label190.TabIndex = 308
        Me.Label190.Text = "最小文字"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(607, 11)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(18, 13)
        Me.Label191.TabIndex = 307
        Me.Label191.Text = "px"
        '
        'TBox_CloudFontSizeMin
        '
        Me.TBox_CloudFontSizeMin.Location = New System.Drawing.Point(544, 9)
        Me.TBox_CloudFontSizeMin.Name = "TBox_CloudFontSizeMin"
        Me.TBox_CloudFontSizeMin.Size = New System.Drawing.Size(57, 20)
        Me.TBox_CloudFontSizeMin.TabIndex = 306
        Me.TBox_CloudFontSizeMin.Text = "0"
        '
        'TBar_CloudFontSizeMin
        '
        Me.TBar_CloudFontSizeMin.EditValue = Nothing
        Me.TBar_CloudFontSizeMin.Location = New System.Drawing.Point(107, 6)
        Me.TBar_CloudFontSizeMin.Name = "TBar_CloudFontSizeMin"
        Me.TBar_CloudFontSizeMin.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_CloudFontSizeMin.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_CloudFontSizeMin.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_CloudFontSizeMin.Properties.Maximum = 100
        Me.TBar_CloudFontSizeMin.Properties.Minimum = 5
        Me.TBar_CloudFontSizeMin.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_CloudFontSizeMin.Size = New System.Drawing.Size(431, 45)
        Me.TBar_CloudFontSizeMin.TabIndex = 305
        Me.TBar_CloudFontSizeMin.Value = 5
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Location = New System.Drawing.Point(15, 40)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(55, 13)
        Me.Label193.TabIndex = 312
        Me.Label193.Text = "最大文字"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Location = New System.Drawing.Point(607, 40)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(18, 13)
        Me.Label194.TabIndex = 311
        Me.Label194.Text = "px"
        '
        'TBox_CloudFontSizeMax
        '
        Me.TBox_CloudFontSizeMax.Location = New System.Drawing.Point(544, 38)
        Me.TBox_CloudFontSizeMax.Name = "TBox_CloudFontSizeMax"
        Me.TBox_CloudFontSizeMax.Size = New System.Drawing.Size(57, 20)
        Me.TBox_CloudFontSizeMax.TabIndex = 310
        Me.TBox_CloudFontSizeMax.Text = "0"
        '
        'TBar_CloudFontSizeMax
        '
        Me.TBar_CloudFontSizeMax.EditValue = Nothing
        Me.TBar_CloudFontSizeMax.Location = New System.Drawing.Point(107, 35)
        Me.TBar_CloudFontSizeMax.Name = "TBar_CloudFontSizeMax"
        Me.TBar_CloudFontSizeMax.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_CloudFontSizeMax.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_CloudFontSizeMax.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_CloudFontSizeMax.Properties.Maximum = 200
        Me.TBar_CloudFontSizeMax.Properties.Minimum = 10
        Me.TBar_CloudFontSizeMax.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_CloudFontSizeMax.Size = New System.Drawing.Size(431, 45)
        Me.TBar_CloudFontSizeMax.TabIndex = 309
        Me.TBar_CloudFontSizeMax.Value = 10
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(15, 67)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(54, 13)
        Me.Label196.TabIndex = 327
        Me.Label196.Text = "蒙版PNG"
        '
        'ComBox_MaskType
        '
        Me.ComBox_MaskType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_MaskType.FormattingEnabled = True
        Me.ComBox_MaskType.Items.AddRange(New Object() {"none"})
        Me.ComBox_MaskType.Location = New System.Drawing.Point(112, 63)
        Me.ComBox_MaskType.Name = "ComBox_MaskType"
        Me.ComBox_MaskType.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_MaskType.Sorted = True
        Me.ComBox_MaskType.TabIndex = 326
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 413)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TabCtrl_Setting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Setting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "参数设置"
        Me.TabCtrl_Setting.ResumeLayout(False)
        Me.NavPage_Basic.ResumeLayout(False)
        Me.TabCtrl_Basic.ResumeLayout(False)
        Me.TPage_Basic_Com.ResumeLayout(False)
        Me.TPage_Basic_Com.PerformLayout()
        Me.TPage_Basic_Animator.ResumeLayout(False)
        Me.TPage_Basic_Animator.PerformLayout()
        CType(Me.TBar_AnimationTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_AnimationTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Basic_DataLable.ResumeLayout(False)
        Me.TPage_Basic_DataLable.PerformLayout()
        CType(Me.TBar_LableFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LableFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Basic_Export.ResumeLayout(False)
        Me.TPage_Basic_Export.PerformLayout()
        CType(Me.TBar_ExportPhotoSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_ExportPhotoSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Basic_Template.ResumeLayout(False)
        Me.TPage_Basic_Template.PerformLayout()
        Me.NavPage_Charts.ResumeLayout(False)
        Me.TabCtrl_Charts.ResumeLayout(False)
        Me.TPage_Charts_Line.ResumeLayout(False)
        Me.TPage_Charts_Line.PerformLayout()
        CType(Me.TBar_LineWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Line_SymbolAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Line_SymbolAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Line_SymbolFrame.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Line_SymbolFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Line_SymbolSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Line_SymbolSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Charts_Bar.ResumeLayout(False)
        Me.TPage_Charts_Bar.PerformLayout()
        CType(Me.TBar_BarWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_BarWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_DisBTong.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_DisBTong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_DisTong.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_DisTong, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Charts_Pie.ResumeLayout(False)
        Me.TPage_Charts_Pie.PerformLayout()
        CType(Me.TBar_SlectOffset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_SlectOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_StartAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_StartAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieRadiusOuter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieRadiusOuter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieRadiusInner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieRadiusInner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieCenterY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieCenterY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieCenterX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PieCenterX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Charts_Scatter.ResumeLayout(False)
        Me.TPage_Charts_Scatter.PerformLayout()
        CType(Me.TBar_SSymbolAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_SSymbolAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_SSymbolFrame.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_SSymbolFrame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Charts_Radar.ResumeLayout(False)
        Me.TPage_Charts_Radar.PerformLayout()
        CType(Me.TBar_RadarSplitNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarSplitNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarStartAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarStartAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarRadius.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarCenterY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarCenterY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarCenterX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RadarCenterX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RSymbolAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RSymbolAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RSymbolSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RSymbolSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Charts_Relation.ResumeLayout(False)
        Me.TPage_Charts_Relation.PerformLayout()
        CType(Me.TBar_ReSymbolFrame.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_ReSymbolFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Repulsion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_Repulsion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RelationLineCurve.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RelationLineCurve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RelationLineWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_RelationLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPage_Charts_Pictorial.ResumeLayout(False)
        Me.TPage_Charts_Pictorial.PerformLayout()
        CType(Me.TBar_PBarWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_PBarWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavPage_Title.ResumeLayout(False)
        Me.NavPage_Title.PerformLayout()
        CType(Me.TBar_TitleSubTextSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitleSubTextSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitleTextSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitleTextSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitleItemGap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitleItemGap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitlePadding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_TitlePadding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavPage_View.ResumeLayout(False)
        Me.NavPage_View.PerformLayout()
        CType(Me.TBar_View_RightBottomY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_RightBottomY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_RightBottomX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_RightBottomX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_LeftUpY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_LeftUpY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_LeftUpX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_View_LeftUpX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavPage_X.ResumeLayout(False)
        Me.TabCtrl_xAxis.ResumeLayout(False)
        Me.TabCtrl_xAxis_Com.ResumeLayout(False)
        Me.TabCtrl_xAxis_Com.PerformLayout()
        CType(Me.TBar_xAxis_NameSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_NameSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrl_xAxis_Line.ResumeLayout(False)
        Me.TabCtrl_xAxis_Line.PerformLayout()
        CType(Me.TBar_xAxis_LineWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrl_xAxis_Lable.ResumeLayout(False)
        Me.TabCtrl_xAxis_Lable.PerformLayout()
        CType(Me.TBar_xAxis_LableFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LableFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LLGap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LLGap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LableAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LableAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LableGap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_xAxis_LableGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrl_xAxis_LineS.ResumeLayout(False)
        Me.TabCtrl_xAxis_LineS.PerformLayout()
        CType(Me.Tbar_xAxis_GridWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbar_xAxis_GridWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrl_xAxis_Region.ResumeLayout(False)
        Me.TabCtrl_xAxis_Region.PerformLayout()
        Me.NavPage_Y.ResumeLayout(False)
        Me.TabCtrl_yAxis.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.TBar_yAxis_NameSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_NameSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TBar_yAxis_LineWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.TBar_yAxis_LableFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LableFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LLGap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LLGap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LableAngle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LableAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LableGap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_LableGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.TBar_yAxis_GridWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_yAxis_GridWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.NavPage_Legend.ResumeLayout(False)
        Me.NavPage_Legend.PerformLayout()
        CType(Me.TBar_LegendFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendGap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendGap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendPadding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_LegendPadding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavPage_Tools.ResumeLayout(False)
        Me.NavPage_Tools.PerformLayout()
        CType(Me.TBar_VisualMapSplitNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_VisualMapSplitNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TPage_Charts_WordCloud.ResumeLayout(False)
        Me.TPage_Charts_WordCloud.PerformLayout()
        CType(Me.TBar_CloudFontSizeMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_CloudFontSizeMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_CloudFontSizeMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBar_CloudFontSizeMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
