Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        '注意: 以下过程是 Component Designer 所必需的
        '可以使用 Component Designer 进行修改。
        Me.components = New System.ComponentModel.Container()
        Me.Rib_DataCharts = New AddinExpress.MSO.ADXRibbonTab(Me.components)
        Me.Group_Charts = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.Gly_DataTem = New AddinExpress.MSO.ADXRibbonGallery(Me.components)
        Me.DataTem_00 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_01 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_02 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_03 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_04 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_05 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_06 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_07 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_08 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_09 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_10 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.DataTem_11 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Btn_Sample = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_Stop = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_ClaerData = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_FormatTable = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Gly_Theme = New AddinExpress.MSO.ADXRibbonGallery(Me.components)
        Me.Charttheme1 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme2 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme3 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme4 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme5 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme6 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme7 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme8 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme9 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme10 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme11 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme12 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme13 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Charttheme14 = New AddinExpress.MSO.ADXRibbonItem(Me.components)
        Me.Btn_Echarts = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_Setting = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_ReloadEchart = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Group_Tools = New AddinExpress.MSO.ADXRibbonGroup(Me.components)
        Me.Gly_CMarkers = New AddinExpress.MSO.ADXRibbonGallery(Me.components)
        Me.Btn_AutoUpdate = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_ChartWin = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_SaveHtml = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_SavePic = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_Purchase = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_CNewVersion = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.Btn_About = New AddinExpress.MSO.ADXRibbonButton(Me.components)
        Me.TPanesManager_Charts = New AddinExpress.XL.ADXExcelTaskPanesManager(Me.components)
        Me.ExcelTPanes_Charts = New AddinExpress.XL.ADXExcelTaskPanesCollectionItem(Me.components)
        Me.ExcelEvents_DataCharts = New AddinExpress.MSO.ADXExcelAppEvents(Me.components)
        Me.SaveFileDialog_Html = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog_Pic = New System.Windows.Forms.SaveFileDialog()
        'Rib_DataCharts
        Me.Rib_DataCharts.Caption = "数据图表"
        Me.Rib_DataCharts.Controls.Add(Me.Group_Charts)
        Me.Rib_DataCharts.Controls.Add(Me.Group_Tools)
        Me.Rib_DataCharts.Id = "adxRibbonTab_237afc150d344bed8088e44ba6b609c0"
        Me.Rib_DataCharts.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        'Group_Charts
        Me.Group_Charts.Caption = "Echarts 图表"
        Me.Group_Charts.Controls.Add(Me.Gly_DataTem)
        Me.Group_Charts.Controls.Add(Me.Btn_Sample)
        Me.Group_Charts.Controls.Add(Me.Btn_Stop)
        Me.Group_Charts.Controls.Add(Me.Btn_ClaerData)
        Me.Group_Charts.Controls.Add(Me.Btn_FormatTable)
        Me.Group_Charts.Controls.Add(Me.Gly_Theme)
        Me.Group_Charts.Controls.Add(Me.Btn_Echarts)
        Me.Group_Charts.Controls.Add(Me.Btn_Setting)
        Me.Group_Charts.Controls.Add(Me.Btn_ReloadEchart)
        Me.Group_Charts.Id = "adxRibbonGroup_cc0c4a10e8ee4d839addfbbc7a03876f"
        Me.Group_Charts.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Group_Charts.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        'Gly_DataTem
        Me.Gly_DataTem.Caption = "数据模板"
        Me.Gly_DataTem.Columns = 4
        Me.Gly_DataTem.Glyph = My.Resources.Resources.ICO_DataTable
        Me.Gly_DataTem.Id = "adxRibbonGallery_cd1d2160d6d2448ea32bc0b194ec77c7"
        Me.Gly_DataTem.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Gly_DataTem.Items.Add(Me.DataTem_00)
        Me.Gly_DataTem.Items.Add(Me.DataTem_01)
        Me.Gly_DataTem.Items.Add(Me.DataTem_02)
        Me.Gly_DataTem.Items.Add(Me.DataTem_03)
        Me.Gly_DataTem.Items.Add(Me.DataTem_04)
        Me.Gly_DataTem.Items.Add(Me.DataTem_05)
        Me.Gly_DataTem.Items.Add(Me.DataTem_06)
        Me.Gly_DataTem.Items.Add(Me.DataTem_07)
        Me.Gly_DataTem.Items.Add(Me.DataTem_08)
        Me.Gly_DataTem.Items.Add(Me.DataTem_09)
        Me.Gly_DataTem.Items.Add(Me.DataTem_10)
        Me.Gly_DataTem.Items.Add(Me.DataTem_11)
        Me.Gly_DataTem.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Gly_DataTem.Rows = 5
        Me.Gly_DataTem.ShowItemCaption = False
        Me.Gly_DataTem.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'DataTem_00
        Me.DataTem_00.Caption = "AdxRibbonItem1"
        Me.DataTem_00.Glyph = My.Resources.Resources.DataTem_01
        Me.DataTem_00.Id = "adxRibbonItem_c4a55ec8f3ef4e67ba330237587d1b31"
        Me.DataTem_00.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_01
        Me.DataTem_01.Caption = "AdxRibbonItem2"
        Me.DataTem_01.Glyph = My.Resources.Resources.DataTem_02
        Me.DataTem_01.Id = "adxRibbonItem_d05aa538799e457f8137bf8deae9c993"
        Me.DataTem_01.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_02
        Me.DataTem_02.Caption = "AdxRibbonItem3"
        Me.DataTem_02.Glyph = My.Resources.Resources.DataTem_00
        Me.DataTem_02.Id = "adxRibbonItem_34dee9f1b174462083f1831c141f4732"
        Me.DataTem_02.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_03
        Me.DataTem_03.Caption = "AdxRibbonItem4"
        Me.DataTem_03.Glyph = My.Resources.Resources.DataTem_03
        Me.DataTem_03.Id = "adxRibbonItem_1f16629975c944c4a478769d4665a138"
        Me.DataTem_03.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_04
        Me.DataTem_04.Caption = "AdxRibbonItem1"
        Me.DataTem_04.Glyph = My.Resources.Resources.DataTem_09
        Me.DataTem_04.Id = "adxRibbonItem_a8c9b1eae72c430d81845df9b90c2018"
        Me.DataTem_04.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_05
        Me.DataTem_05.Caption = "AdxRibbonItem2"
        Me.DataTem_05.Glyph = My.Resources.Resources.DataTem_04
        Me.DataTem_05.Id = "adxRibbonItem_0dfa8286b558413fbc426983317281d2"
        Me.DataTem_05.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_06
        Me.DataTem_06.Caption = "AdxRibbonItem1"
        Me.DataTem_06.Glyph = My.Resources.Resources.DataTem_05
        Me.DataTem_06.Id = "adxRibbonItem_18a9f7680cdb4043a3a8e1eed2c4a5e9"
        Me.DataTem_06.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_07
        Me.DataTem_07.Caption = "AdxRibbonItem2"
        Me.DataTem_07.Glyph = My.Resources.Resources.DataTem_06
        Me.DataTem_07.Id = "adxRibbonItem_d65ac51fa8f64d869838df06ea9211be"
        Me.DataTem_07.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_08
        Me.DataTem_08.Caption = "AdxRibbonItem1"
        Me.DataTem_08.Glyph = My.Resources.Resources.DataTem_07
        Me.DataTem_08.Id = "adxRibbonItem_380b71f594d94d5faaa7dc4d5335602e"
        Me.DataTem_08.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_09
        Me.DataTem_09.Caption = "AdxRibbonItem1"
        Me.DataTem_09.Glyph = My.Resources.Resources.DataTem_39
        Me.DataTem_09.Id = "adxRibbonItem_c290df70ce2c479c9f920eb97d2e0913"
        Me.DataTem_09.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_10
        Me.DataTem_10.Caption = "AdxRibbonItem2"
        Me.DataTem_10.Glyph = My.Resources.Resources.DataTem_40
        Me.DataTem_10.Id = "adxRibbonItem_1b70d6b6832c4242ac63a54c667625e8"
        Me.DataTem_10.ImageTransparentColor = System.Drawing.Color.Transparent
        'DataTem_11
        Me.DataTem_11.Caption = "AdxRibbonItem1"
        Me.DataTem_11.Glyph = My.Resources.Resources.DataTem_41
        Me.DataTem_11.Id = "adxRibbonItem_39bbca8ab1fd4406bb34181488a2b122"
        Me.DataTem_11.ImageTransparentColor = System.Drawing.Color.Transparent
        'Btn_Sample
        Me.Btn_Sample.Caption = "样本数据"
        Me.Btn_Sample.Glyph = My.Resources.Resources.ICO_Sample
        Me.Btn_Sample.Id = "adxRibbonButton_a452393d43eb4d0a95c18f119f86960d"
        Me.Btn_Sample.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_Sample.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        'Btn_Stop
        Me.Btn_Stop.Caption = "停止执行"
        Me.Btn_Stop.Enabled = False
        Me.Btn_Stop.Glyph = My.Resources.Resources.ICO_Stop
        Me.Btn_Stop.Id = "adxRibbonButton_7865973731f14769866d3c6b1f3ed8a4"
        Me.Btn_Stop.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_Stop.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_Stop.ToggleButton = True
        'Btn_ClaerData
        Me.Btn_ClaerData.Caption = "清理数据"
        Me.Btn_ClaerData.Glyph = My.Resources.Resources.ICO_Remove
        Me.Btn_ClaerData.Id = "adxRibbonButton_026e9b57039448ae996ded0b8e827da4"
        Me.Btn_ClaerData.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_ClaerData.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        'Btn_FormatTable
        Me.Btn_FormatTable.Caption = "格式化数据表"
        Me.Btn_FormatTable.Glyph = My.Resources.Resources.ICO_FormatTable
        Me.Btn_FormatTable.Id = "adxRibbonButton_5faf933068524ec89d68079261ff64cf"
        Me.Btn_FormatTable.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_FormatTable.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_FormatTable.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Gly_Theme
        Me.Gly_Theme.Caption = "图表主题"
        Me.Gly_Theme.Columns = 4
        Me.Gly_Theme.Glyph = My.Resources.Resources.ICO_Theme
        Me.Gly_Theme.Id = "adxRibbonGallery_c1d4b75bbca84e639f3f12ac1ebd2c11"
        Me.Gly_Theme.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Gly_Theme.Items.Add(Me.Charttheme1)
        Me.Gly_Theme.Items.Add(Me.Charttheme2)
        Me.Gly_Theme.Items.Add(Me.Charttheme3)
        Me.Gly_Theme.Items.Add(Me.Charttheme4)
        Me.Gly_Theme.Items.Add(Me.Charttheme5)
        Me.Gly_Theme.Items.Add(Me.Charttheme6)
        Me.Gly_Theme.Items.Add(Me.Charttheme7)
        Me.Gly_Theme.Items.Add(Me.Charttheme8)
        Me.Gly_Theme.Items.Add(Me.Charttheme9)
        Me.Gly_Theme.Items.Add(Me.Charttheme10)
        Me.Gly_Theme.Items.Add(Me.Charttheme11)
        Me.Gly_Theme.Items.Add(Me.Charttheme12)
        Me.Gly_Theme.Items.Add(Me.Charttheme13)
        Me.Gly_Theme.Items.Add(Me.Charttheme14)
        Me.Gly_Theme.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Gly_Theme.Rows = 4
        Me.Gly_Theme.ShowItemCaption = False
        Me.Gly_Theme.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Charttheme1
        Me.Charttheme1.Caption = "AdxRibbonItem1"
        Me.Charttheme1.Glyph = My.Resources.Resources.theme1
        Me.Charttheme1.Id = "adxRibbonItem_75452da07bc64778ae13fd477863c5e3"
        Me.Charttheme1.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme2
        Me.Charttheme2.Caption = "AdxRibbonItem2"
        Me.Charttheme2.Glyph = My.Resources.Resources.theme2
        Me.Charttheme2.Id = "adxRibbonItem_ae51b21f86c541c189cafa480ed81651"
        Me.Charttheme2.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme3
        Me.Charttheme3.Caption = "AdxRibbonItem3"
        Me.Charttheme3.Glyph = My.Resources.Resources.theme3
        Me.Charttheme3.Id = "adxRibbonItem_9d6712d0341e4945ae66fb4b1b01b958"
        Me.Charttheme3.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme4
        Me.Charttheme4.Caption = "AdxRibbonItem4"
        Me.Charttheme4.Glyph = My.Resources.Resources.theme4
        Me.Charttheme4.Id = "adxRibbonItem_55e01326d9d94fe08d388633cdf98387"
        Me.Charttheme4.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme5
        Me.Charttheme5.Caption = "AdxRibbonItem5"
        Me.Charttheme5.Glyph = My.Resources.Resources.theme5
        Me.Charttheme5.Id = "adxRibbonItem_658715d6a8bb4221a0903b0a8d260e5e"
        Me.Charttheme5.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme6
        Me.Charttheme6.Caption = "AdxRibbonItem6"
        Me.Charttheme6.Glyph = My.Resources.Resources.theme6
        Me.Charttheme6.Id = "adxRibbonItem_d9936bcefe534449a34d988476d6d30c"
        Me.Charttheme6.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme7
        Me.Charttheme7.Caption = "AdxRibbonItem7"
        Me.Charttheme7.Glyph = My.Resources.Resources.theme7
        Me.Charttheme7.Id = "adxRibbonItem_04a31822212f434b8be0ac7639abfd98"
        Me.Charttheme7.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme8
        Me.Charttheme8.Caption = "AdxRibbonItem1"
        Me.Charttheme8.Glyph = My.Resources.Resources.theme8
        Me.Charttheme8.Id = "adxRibbonItem_49b6a3950952440584381d5baddd2fae"
        Me.Charttheme8.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme9
        Me.Charttheme9.Caption = "AdxRibbonItem2"
        Me.Charttheme9.Glyph = My.Resources.Resources.theme9
        Me.Charttheme9.Id = "adxRibbonItem_232ddc9a1b4c467297eee636da799fd6"
        Me.Charttheme9.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme10
        Me.Charttheme10.Caption = "AdxRibbonItem3"
        Me.Charttheme10.Glyph = My.Resources.Resources.theme10
        Me.Charttheme10.Id = "adxRibbonItem_e0e98ead91c54e54a4ebac2e62cb59d1"
        Me.Charttheme10.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme11
        Me.Charttheme11.Caption = "AdxRibbonItem4"
        Me.Charttheme11.Glyph = My.Resources.Resources.theme11
        Me.Charttheme11.Id = "adxRibbonItem_b3e20aef9ec9440b82851f722fecf228"
        Me.Charttheme11.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme12
        Me.Charttheme12.Caption = "AdxRibbonItem5"
        Me.Charttheme12.Glyph = My.Resources.Resources.theme12
        Me.Charttheme12.Id = "adxRibbonItem_0975ee6e08cf4da4a012b406ed1c4df2"
        Me.Charttheme12.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme13
        Me.Charttheme13.Caption = "AdxRibbonItem6"
        Me.Charttheme13.Glyph = My.Resources.Resources.theme13
        Me.Charttheme13.Id = "adxRibbonItem_f929afaa8a5c4e0b8071c2b2ce72bb11"
        Me.Charttheme13.ImageTransparentColor = System.Drawing.Color.Transparent
        'Charttheme14
        Me.Charttheme14.Caption = "AdxRibbonItem1"
        Me.Charttheme14.Glyph = My.Resources.Resources.theme14
        Me.Charttheme14.Id = "adxRibbonItem_8f882ec2efe0464ab29a2d56fcb02099"
        Me.Charttheme14.ImageTransparentColor = System.Drawing.Color.Transparent
        'Btn_Echarts
        Me.Btn_Echarts.Caption = "Echarts图表"
        Me.Btn_Echarts.Glyph = My.Resources.Resources.Echarts
        Me.Btn_Echarts.Id = "adxRibbonButton_d3bbf6cbbdba46068ceddb066874a1de"
        Me.Btn_Echarts.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_Echarts.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_Echarts.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Btn_Setting
        Me.Btn_Setting.Caption = "参数设置"
        Me.Btn_Setting.Glyph = My.Resources.Resources.ICO_Setting
        Me.Btn_Setting.Id = "adxRibbonButton_88953c71dc754f0bb2d7c9bc0e4719f1"
        Me.Btn_Setting.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_Setting.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_Setting.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Btn_ReloadEchart
        Me.Btn_ReloadEchart.Caption = "重载图表"
        Me.Btn_ReloadEchart.Glyph = My.Resources.Resources.ICO_Reload
        Me.Btn_ReloadEchart.Id = "adxRibbonButton_d6180386886c4dc9bbaa61f112be26f3"
        Me.Btn_ReloadEchart.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_ReloadEchart.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_ReloadEchart.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Group_Tools
        Me.Group_Tools.Caption = "工具栏"
        Me.Group_Tools.Controls.Add(Me.Gly_CMarkers)
        Me.Group_Tools.Controls.Add(Me.Btn_AutoUpdate)
        Me.Group_Tools.Controls.Add(Me.Btn_ChartWin)
        Me.Group_Tools.Controls.Add(Me.Btn_SaveHtml)
        Me.Group_Tools.Controls.Add(Me.Btn_SavePic)
        Me.Group_Tools.Controls.Add(Me.Btn_Purchase)
        Me.Group_Tools.Controls.Add(Me.Btn_CNewVersion)
        Me.Group_Tools.Controls.Add(Me.Btn_About)
        Me.Group_Tools.Id = "adxRibbonGroup_d6fc2fa4e71d40efa3ce0b9cdeaa099e"
        Me.Group_Tools.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Group_Tools.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        'Gly_CMarkers
        Me.Gly_CMarkers.Caption = "图标库"
        Me.Gly_CMarkers.Columns = 16
        Me.Gly_CMarkers.Glyph = My.Resources.Resources.ICO_Markers
        Me.Gly_CMarkers.Id = "adxRibbonGallery_76b79039695043669cb7d2f222bb9721"
        Me.Gly_CMarkers.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Gly_CMarkers.ItemHeight = 64
        Me.Gly_CMarkers.ItemWidth = 64
        Me.Gly_CMarkers.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Gly_CMarkers.Rows = 8
        Me.Gly_CMarkers.ShowItemCaption = False
        Me.Gly_CMarkers.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Btn_AutoUpdate
        Me.Btn_AutoUpdate.Caption = "自动更新"
        Me.Btn_AutoUpdate.Glyph = My.Resources.Resources.ICO_AutoUpdate
        Me.Btn_AutoUpdate.Id = "adxRibbonButton_15824ab8cc1749e6b87b6aade3899c57"
        Me.Btn_AutoUpdate.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_AutoUpdate.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_AutoUpdate.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        Me.Btn_AutoUpdate.ToggleButton = True
        'Btn_ChartWin
        Me.Btn_ChartWin.Caption = "浮动窗口"
        Me.Btn_ChartWin.Glyph = My.Resources.Resources.ICO_ShowDW
        Me.Btn_ChartWin.Id = "adxRibbonButton_b3f5d8f4bce74064b40bc281b322935e"
        Me.Btn_ChartWin.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_ChartWin.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_ChartWin.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        Me.Btn_ChartWin.ToggleButton = True
        'Btn_SaveHtml
        Me.Btn_SaveHtml.Caption = "导出网页"
        Me.Btn_SaveHtml.Glyph = My.Resources.Resources.ICO_Export
        Me.Btn_SaveHtml.Id = "adxRibbonButton_48b87400675f42f28c5d38caa09a969c"
        Me.Btn_SaveHtml.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_SaveHtml.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_SaveHtml.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Btn_SavePic
        Me.Btn_SavePic.Caption = "导出图片"
        Me.Btn_SavePic.Glyph = My.Resources.Resources.ICO_SaveAs
        Me.Btn_SavePic.Id = "adxRibbonButton_5606b6fab16d470eb8c7e8715ded30f3"
        Me.Btn_SavePic.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_SavePic.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_SavePic.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Btn_Purchase
        Me.Btn_Purchase.Caption = "教程"
        Me.Btn_Purchase.Glyph = My.Resources.Resources.ICO_Knowledge
        Me.Btn_Purchase.Id = "adxRibbonButton_92939c34bef944ad93a7dcd02271ecd8"
        Me.Btn_Purchase.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_Purchase.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_Purchase.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'Btn_CNewVersion
        Me.Btn_CNewVersion.Caption = "新版本"
        Me.Btn_CNewVersion.Glyph = My.Resources.Resources.ICO_NewVersion
        Me.Btn_CNewVersion.Id = "adxRibbonButton_bc6d6c73fa5e479eac425feefcb80690"
        Me.Btn_CNewVersion.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_CNewVersion.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_CNewVersion.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        Me.Btn_CNewVersion.Visible = False
        'Btn_About
        Me.Btn_About.Caption = "关于"
        Me.Btn_About.Glyph = My.Resources.Resources.ICO_Help
        Me.Btn_About.Id = "adxRibbonButton_1381441f8156480081b24860e078942f"
        Me.Btn_About.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.Btn_About.Ribbons = CType(524288, AddinExpress.MSO.ADXRibbons)
        Me.Btn_About.Size = AddinExpress.MSO.ADXRibbonXControlSize.RibbonXControlSizeLarge
        'TPanesManager_Charts
        Me.TPanesManager_Charts.Items.Add(Me.ExcelTPanes_Charts)
        Me.TPanesManager_Charts.SetOwner(Me)
        'ExcelTPanes_Charts
        Me.ExcelTPanes_Charts.AllowedDropPositions = CType(15, AddinExpress.XL.ADXExcelAllowedDropPositions)
        Me.ExcelTPanes_Charts.AlwaysShowHeader = True
        Me.ExcelTPanes_Charts.IsDragDropAllowed = True
        Me.ExcelTPanes_Charts.Position = CType(3, AddinExpress.XL.ADXExcelTaskPanePosition)
        Me.ExcelTPanes_Charts.TaskPaneClassName = "DataCharts.ChartsPane"
        'AddinModule
        Me.AddinName = "DataCharts"
        Me.SupportedApps = AddinExpress.MSO.ADXOfficeHostApp.ohaExcel
    End Sub

    Private WithEvents Rib_DataCharts As AddinExpress.MSO.ADXRibbonTab
    Friend WithEvents Group_Charts As AddinExpress.MSO.ADXRibbonGroup
    Friend WithEvents Gly_DataTem As AddinExpress.MSO.ADXRibbonGallery
    Friend WithEvents Btn_FormatTable As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Gly_Theme As AddinExpress.MSO.ADXRibbonGallery
    Friend WithEvents Btn_Echarts As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_Setting As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_ReloadEchart As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Group_Tools As AddinExpress.MSO.ADXRibbonGroup
    Friend WithEvents Btn_AutoUpdate As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_SaveHtml As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_SavePic As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_About As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_ChartWin As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents DataTem_00 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_01 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_02 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_03 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme1 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme2 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme3 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme4 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme5 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme6 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme7 As AddinExpress.MSO.ADXRibbonItem
    Private WithEvents TPanesManager_Charts As AddinExpress.XL.ADXExcelTaskPanesManager
    Friend WithEvents ExcelTPanes_Charts As AddinExpress.XL.ADXExcelTaskPanesCollectionItem

    Private WithEvents ExcelEvents_DataCharts As AddinExpress.MSO.ADXExcelAppEvents
    Friend WithEvents SaveFileDialog_Html As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog_Pic As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Charttheme8 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme9 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme10 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme11 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme12 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme13 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Charttheme14 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Btn_Purchase As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents DataTem_04 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_05 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_06 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_07 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_08 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_09 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents DataTem_10 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Btn_CNewVersion As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Gly_CMarkers As AddinExpress.MSO.ADXRibbonGallery
    Friend WithEvents DataTem_11 As AddinExpress.MSO.ADXRibbonItem
    Friend WithEvents Btn_Sample As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_Stop As AddinExpress.MSO.ADXRibbonButton
    Friend WithEvents Btn_ClaerData As AddinExpress.MSO.ADXRibbonButton
End Class
