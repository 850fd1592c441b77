Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TabCtrl_Setting = New System.Windows.Forms.TabControl()
        Me.NavPage_Basic = New System.Windows.Forms.TabPage()
        Me.TabCtrl_Basic = New System.Windows.Forms.TabControl()
        Me.TPage_Basic_Com = New System.Windows.Forms.TabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComBox_ExportOnline = New System.Windows.Forms.ComboBox()
        Me.TPage_Basic_Animator = New System.Windows.Forms.TabPage()
        Me.ComBox_InitialAnimation = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComBox_AnimationType = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TBox_AnimationTime = New System.Windows.Forms.TextBox()
        Me.TBar_AnimationTime = New DevExpress.XtraEditors.TrackBarControl()
        Me.TPage_Basic_DataLable = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComBox_DataLablePos = New System.Windows.Forms.ComboBox()
        Me.ComBox_DataLableShow = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TBox_LableFontSize = New System.Windows.Forms.TextBox()
        Me.TBar_LableFontSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.TPage_Basic_Export = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TBox_ExportPhotoSize = New System.Windows.Forms.TextBox()
        Me.TBar_ExportPhotoSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.TPage_Basic_Template = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComBox_CreateSample = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComBox_ClearSheet = New System.Windows.Forms.ComboBox()
        Me.NavPage_Charts = New System.Windows.Forms.TabPage()
        Me.TabCtrl_Charts = New System.Windows.Forms.TabControl()
        Me.TPage_Charts_Line = New System.Windows.Forms.TabPage()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.ComBox_stackShow = New System.Windows.Forms.ComboBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.ComBox_AreaShow = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComBox_SymbolType = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TBox_LineWidth = New System.Windows.Forms.TextBox()
        Me.TBar_LineWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TBox_SymbolAngle = New System.Windows.Forms.TextBox()
        Me.TBar_Line_SymbolAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TBox_SymbolFrame = New System.Windows.Forms.TextBox()
        Me.TBar_Line_SymbolFrame = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComBox_Curve = New System.Windows.Forms.ComboBox()
        Me.ComBox_ChartType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TBox_Line_SymbolSize = New System.Windows.Forms.TextBox()
        Me.TBar_Line_SymbolSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.TPage_Charts_Bar = New System.Windows.Forms.TabPage()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Tbox_BarWidth = New System.Windows.Forms.TextBox()
        Me.TBar_BarWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComBox_stackShowB = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Tbox_DisBTong = New System.Windows.Forms.TextBox()
        Me.TBar_DisBTong = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Tbox_DisTong = New System.Windows.Forms.TextBox()
        Me.TBar_DisTong = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComBox_ChartTypeB = New System.Windows.Forms.ComboBox()
        Me.TPage_Charts_Pie = New System.Windows.Forms.TabPage()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Tbox_SlectOffset = New System.Windows.Forms.TextBox()
        Me.TBar_SlectOffset = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Tbox_StartAngle = New System.Windows.Forms.TextBox()
        Me.TBar_StartAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Tbox_PieRadiusOuter = New System.Windows.Forms.TextBox()
        Me.TBar_PieRadiusOuter = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Tbox_PieRadiusInner = New System.Windows.Forms.TextBox()
        Me.TBar_PieRadiusInner = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Tbox_PieCenterY = New System.Windows.Forms.TextBox()
        Me.TBar_PieCenterY = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.ComBox_labelLine_Show = New System.Windows.Forms.ComboBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.ComBox_PieselectMode = New System.Windows.Forms.ComboBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.ComBox_roseType = New System.Windows.Forms.ComboBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Tbox_PieCenterX = New System.Windows.Forms.TextBox()
        Me.TBar_PieCenterX = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ComBox_roseTypeShow = New System.Windows.Forms.ComboBox()
        Me.TPage_Charts_Scatter = New System.Windows.Forms.TabPage()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.ComBox_SSymbolAuto = New System.Windows.Forms.ComboBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.ComBox_SSymbolType = New System.Windows.Forms.ComboBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Tbox_SSymbolAngle = New System.Windows.Forms.TextBox()
        Me.TBar_SSymbolAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Tbox_SSymbolFrame = New System.Windows.Forms.TextBox()
        Me.TBar_SSymbolFrame = New DevExpress.XtraEditors.TrackBarControl()
        Me.TPage_Charts_Radar = New System.Windows.Forms.TabPage()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Tbox_RadaGridWidth = New System.Windows.Forms.TextBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Tbox_RadarAxisWidth = New System.Windows.Forms.TextBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Tbox_RadarSplitNum = New System.Windows.Forms.TextBox()
        Me.TBar_RadarSplitNum = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Tbox_RadarStartAngle = New System.Windows.Forms.TextBox()
        Me.TBar_RadarStartAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Tbox_RadarRadius = New System.Windows.Forms.TextBox()
        Me.TBar_RadarRadius = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Tbox_RadarCenterY = New System.Windows.Forms.TextBox()
        Me.TBar_RadarCenterY = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.ComBox_RadaGridType = New System.Windows.Forms.ComboBox()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.ComBox_RadarAxisType = New System.Windows.Forms.ComboBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.ComBox_RadarAxisLabelShow = New System.Windows.Forms.ComboBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.ComBox_RadaGridShow = New System.Windows.Forms.ComboBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.ComBox_RadarAxisShow = New System.Windows.Forms.ComboBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.ComBox_RSymbolType = New System.Windows.Forms.ComboBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Tbox_RadarCenterX = New System.Windows.Forms.TextBox()
        Me.TBar_RadarCenterX = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Tbox_RSymbolAngle = New System.Windows.Forms.TextBox()
        Me.TBar_RSymbolAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.ComBox_BackShapType = New System.Windows.Forms.ComboBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Tbox_RSymbolSize = New System.Windows.Forms.TextBox()
        Me.TBar_RSymbolSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.TPage_Charts_Relation = New System.Windows.Forms.TabPage()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Tbox_ReSymbolFrame = New System.Windows.Forms.TextBox()
        Me.TBar_ReSymbolFrame = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Tbox_Repulsion = New System.Windows.Forms.TextBox()
        Me.TBar_Repulsion = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.ComBox_RotateLabel = New System.Windows.Forms.ComboBox()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.ComBox_ReSymbolType = New System.Windows.Forms.ComboBox()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Tbox_RelationLineCurve = New System.Windows.Forms.TextBox()
        Me.TBar_RelationLineCurve = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Tbox_RelationLineWidth = New System.Windows.Forms.TextBox()
        Me.TBar_RelationLineWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.ComBox_RelationRoam = New System.Windows.Forms.ComboBox()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.ComBox_RelationType = New System.Windows.Forms.ComboBox()
        Me.TPage_Charts_Pictorial = New System.Windows.Forms.TabPage()
        Me.ComBox_PSymbolType = New System.Windows.Forms.ComboBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Tbox_PBarWidth = New System.Windows.Forms.TextBox()
        Me.TBar_PBarWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.NavPage_Title = New System.Windows.Forms.TabPage()
        Me.ComBox_Title_PosX = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TBox_TitleSubTextSize = New System.Windows.Forms.TextBox()
        Me.TBar_TitleSubTextSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TBox_TitleTextSize = New System.Windows.Forms.TextBox()
        Me.TBar_TitleTextSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TBox_TitleItemGap = New System.Windows.Forms.TextBox()
        Me.TBar_TitleItemGap = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TBox_TitlePadding = New System.Windows.Forms.TextBox()
        Me.TBar_TitlePadding = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_Title_PosY = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComBox_TitleShow = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NavPage_View = New System.Windows.Forms.TabPage()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TBox_View_RightBottomY = New System.Windows.Forms.TextBox()
        Me.TBar_View_RightBottomY = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TBox_View_RightBottomX = New System.Windows.Forms.TextBox()
        Me.TBar_View_RightBottomX = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TBox_View_LeftUpY = New System.Windows.Forms.TextBox()
        Me.TBar_View_LeftUpY = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TBox_View_LeftUpX = New System.Windows.Forms.TextBox()
        Me.TBar_View_LeftUpX = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.NavPage_X = New System.Windows.Forms.TabPage()
        Me.TabCtrl_xAxis = New System.Windows.Forms.TabControl()
        Me.TabCtrl_xAxis_Com = New System.Windows.Forms.TabPage()
        Me.ComBox_xAxis_AutoValue = New System.Windows.Forms.ComboBox()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Tbox_xAxis_SplitNum = New System.Windows.Forms.TextBox()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Tbox_xAxis_MaxValue = New System.Windows.Forms.TextBox()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Tbox_xAxis_MinValue = New System.Windows.Forms.TextBox()
        Me.ComBox_xAxis_TickShow = New System.Windows.Forms.ComboBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_Name = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_NameSize = New System.Windows.Forms.TextBox()
        Me.TBar_xAxis_NameSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_xAxis_Gap = New System.Windows.Forms.ComboBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.ComBox_xAxis_Pos = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TabCtrl_xAxis_Line = New System.Windows.Forms.TabPage()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_LineWidth = New System.Windows.Forms.TextBox()
        Me.TBar_xAxis_LineWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_xAxis_LineShow = New System.Windows.Forms.ComboBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TabCtrl_xAxis_Lable = New System.Windows.Forms.TabPage()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_LableFontSize = New System.Windows.Forms.TextBox()
        Me.TBar_xAxis_LableFontSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_LLGap = New System.Windows.Forms.TextBox()
        Me.TBar_xAxis_LLGap = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_LableAngle = New System.Windows.Forms.TextBox()
        Me.TBar_xAxis_LableAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_LableGap = New System.Windows.Forms.TextBox()
        Me.TBar_xAxis_LableGap = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_xAxis_LableShow = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TabCtrl_xAxis_LineS = New System.Windows.Forms.TabPage()
        Me.ComBox_xAxis_GridType = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.ComBox_xAxis_GridShow = New System.Windows.Forms.ComboBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TBox_xAxis_GridWidth = New System.Windows.Forms.TextBox()
        Me.Tbar_xAxis_GridWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.TabCtrl_xAxis_Region = New System.Windows.Forms.TabPage()
        Me.ComBox_xAxis_RegionShow = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NavPage_Y = New System.Windows.Forms.TabPage()
        Me.TabCtrl_yAxis = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ComBox_yAxis_TickShow = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.ComBox_yAxis_AutoValue = New System.Windows.Forms.ComboBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TBox_yAxis_SplitNum = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TBox_yAxis_MaxValue = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TBox_yAxis_MinValue = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_Name = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_NameSize = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_NameSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_yAxis_Gap = New System.Windows.Forms.ComboBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.ComBox_yAxis_Pos = New System.Windows.Forms.ComboBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_LineWidth = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_LineWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_yAxis_LineShow = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_LableFontSize = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_LableFontSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_LLGap = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_LLGap = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_LableAngle = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_LableAngle = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_LableGap = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_LableGap = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_yAxis_LableShow = New System.Windows.Forms.ComboBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ComBox_yAxis_GridType = New System.Windows.Forms.ComboBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ComBox_yAxis_GridShow = New System.Windows.Forms.ComboBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Tbox_yAxis_GridWidth = New System.Windows.Forms.TextBox()
        Me.TBar_yAxis_GridWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.ComBox_yAxis_RegionShow = New System.Windows.Forms.ComboBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.NavPage_Legend = New System.Windows.Forms.TabPage()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Tbox_LegendFontSize = New System.Windows.Forms.TextBox()
        Me.TBar_LegendFontSize = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Tbox_LegendGap = New System.Windows.Forms.TextBox()
        Me.TBar_LegendGap = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Tbox_LegendHeight = New System.Windows.Forms.TextBox()
        Me.TBar_LegendHeight = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Tbox_LegendWidth = New System.Windows.Forms.TextBox()
        Me.TBar_LegendWidth = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Tbox_LegendPadding = New System.Windows.Forms.TextBox()
        Me.TBar_LegendPadding = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_Legend_PosType = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComBox_Legend_PosY = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComBox_Legend_PosX = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComBox_LegendSelectType = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ComBox_LegendShow = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.NavPage_Tools = New System.Windows.Forms.TabPage()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TBox_VisualMapSplitNum = New System.Windows.Forms.TextBox()
        Me.TBar_VisualMapSplitNum = New DevExpress.XtraEditors.TrackBarControl()
        Me.ComBox_VisualMapType = New System.Windows.Forms.ComboBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.ComBox_ZoomShow = New System.Windows.Forms.ComboBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TBox_VisualMapBottomLabel = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TBox_VisualMapTopLabel = New System.Windows.Forms.TextBox()
        Me.TBox_VisualMapMaxValue = New System.Windows.Forms.TextBox()
        Me.TBox_VisualMapMinValue = New System.Windows.Forms.TextBox()
        Me.ComBox_VisualMapShow = New System.Windows.Forms.ComboBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.ComBox_Tool__PosType = New System.Windows.Forms.ComboBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ComBox_Tool_PosY = New System.Windows.Forms.ComboBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ComBox_Tool_PosX = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ComBox_ToolRestore = New System.Windows.Forms.ComboBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.ComBox_ToolMagic = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ComBox_ToolZoom = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.ComBox_ToolShow = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Summit = New System.Windows.Forms.Button()
        Me.Btn_Apply = New System.Windows.Forms.Button()
        Me.Btn_CreateDefault = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.Btn_Reload = New System.Windows.Forms.Button()
        Me.TPage_Charts_WordCloud = New System.Windows.Forms.TabPage()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.TBox_CloudFontSizeMin = New System.Windows.Forms.TextBox()
        Me.TBar_CloudFontSizeMin = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.TBox_CloudFontSizeMax = New System.Windows.Forms.TextBox()
        Me.TBar_CloudFontSizeMax = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.ComBox_MaskType = New System.Windows.Forms.ComboBox()
        Me.TabCtrl_Setting.SuspendLayout()
        Me.NavPage_Basic.SuspendLayout()
        Me.TabCtrl_Basic.SuspendLayout()
        Me.TPage_Basic_Com.SuspendLayout()
        Me.TPage_Basic_Animator.SuspendLayout()
        CType(Me.TBar_AnimationTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_AnimationTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Basic_DataLable.SuspendLayout()
        CType(Me.TBar_LableFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LableFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Basic_Export.SuspendLayout()
        CType(Me.TBar_ExportPhotoSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_ExportPhotoSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Basic_Template.SuspendLayout()
        Me.NavPage_Charts.SuspendLayout()
        Me.TabCtrl_Charts.SuspendLayout()
        Me.TPage_Charts_Line.SuspendLayout()
        CType(Me.TBar_LineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LineWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Line_SymbolAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Line_SymbolAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Line_SymbolFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Line_SymbolFrame.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Line_SymbolSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Line_SymbolSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Charts_Bar.SuspendLayout()
        CType(Me.TBar_BarWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_BarWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_DisBTong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_DisBTong.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_DisTong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_DisTong.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Charts_Pie.SuspendLayout()
        CType(Me.TBar_SlectOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_SlectOffset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_StartAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_StartAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieRadiusOuter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieRadiusOuter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieRadiusInner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieRadiusInner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieCenterY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieCenterY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieCenterX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PieCenterX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Charts_Scatter.SuspendLayout()
        CType(Me.TBar_SSymbolAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_SSymbolAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_SSymbolFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_SSymbolFrame.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Charts_Radar.SuspendLayout()
        CType(Me.TBar_RadarSplitNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarSplitNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarStartAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarStartAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarRadius.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarCenterY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarCenterY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarCenterX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RadarCenterX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RSymbolAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RSymbolAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RSymbolSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RSymbolSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Charts_Relation.SuspendLayout()
        CType(Me.TBar_ReSymbolFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_ReSymbolFrame.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Repulsion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_Repulsion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RelationLineCurve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RelationLineCurve.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RelationLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_RelationLineWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPage_Charts_Pictorial.SuspendLayout()
        CType(Me.TBar_PBarWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_PBarWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavPage_Title.SuspendLayout()
        CType(Me.TBar_TitleSubTextSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitleSubTextSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitleTextSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitleTextSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitleItemGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitleItemGap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitlePadding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_TitlePadding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavPage_View.SuspendLayout()
        CType(Me.TBar_View_RightBottomY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_RightBottomY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_RightBottomX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_RightBottomX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_LeftUpY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_LeftUpY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_LeftUpX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_View_LeftUpX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavPage_X.SuspendLayout()
        Me.TabCtrl_xAxis.SuspendLayout()
        Me.TabCtrl_xAxis_Com.SuspendLayout()
        CType(Me.TBar_xAxis_NameSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_NameSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrl_xAxis_Line.SuspendLayout()
        CType(Me.TBar_xAxis_LineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LineWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrl_xAxis_Lable.SuspendLayout()
        CType(Me.TBar_xAxis_LableFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LableFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LLGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LLGap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LableAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LableAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LableGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_xAxis_LableGap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrl_xAxis_LineS.SuspendLayout()
        CType(Me.Tbar_xAxis_GridWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbar_xAxis_GridWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrl_xAxis_Region.SuspendLayout()
        Me.NavPage_Y.SuspendLayout()
        Me.TabCtrl_yAxis.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.TBar_yAxis_NameSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_NameSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.TBar_yAxis_LineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LineWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.TBar_yAxis_LableFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LableFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LLGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LLGap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LableAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LableAngle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LableGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_LableGap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.TBar_yAxis_GridWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_yAxis_GridWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.NavPage_Legend.SuspendLayout()
        CType(Me.TBar_LegendFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendGap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendGap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendPadding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_LegendPadding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavPage_Tools.SuspendLayout()
        CType(Me.TBar_VisualMapSplitNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_VisualMapSplitNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TPage_Charts_WordCloud.SuspendLayout()
        CType(Me.TBar_CloudFontSizeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_CloudFontSizeMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_CloudFontSizeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBar_CloudFontSizeMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabCtrl_Setting
        '
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_Basic)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_Charts)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_Title)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_View)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_X)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_Y)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_Legend)
        Me.TabCtrl_Setting.Controls.Add(Me.NavPage_Tools)
        Me.TabCtrl_Setting.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabCtrl_Setting.Location = New System.Drawing.Point(0, 0)
        Me.TabCtrl_Setting.Name = "TabCtrl_Setting"
        Me.TabCtrl_Setting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabCtrl_Setting.SelectedIndex = 0
        Me.TabCtrl_Setting.Size = New System.Drawing.Size(649, 372)
        Me.TabCtrl_Setting.TabIndex = 0
        '
        'NavPage_Basic
        '
        Me.NavPage_Basic.Controls.Add(Me.TabCtrl_Basic)
        Me.NavPage_Basic.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_Basic.Name = "NavPage_Basic"
        Me.NavPage_Basic.Padding = New System.Windows.Forms.Padding(3)
        Me.NavPage_Basic.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_Basic.TabIndex = 0
        Me.NavPage_Basic.Text = "通用"
        Me.NavPage_Basic.UseVisualStyleBackColor = True
        '
        'TabCtrl_Basic
        '
        Me.TabCtrl_Basic.Controls.Add(Me.TPage_Basic_Com)
        Me.TabCtrl_Basic.Controls.Add(Me.TPage_Basic_Animator)
        Me.TabCtrl_Basic.Controls.Add(Me.TPage_Basic_DataLable)
        Me.TabCtrl_Basic.Controls.Add(Me.TPage_Basic_Export)
        Me.TabCtrl_Basic.Controls.Add(Me.TPage_Basic_Template)
        Me.TabCtrl_Basic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabCtrl_Basic.Location = New System.Drawing.Point(3, 3)
        Me.TabCtrl_Basic.Name = "TabCtrl_Basic"
        Me.TabCtrl_Basic.SelectedIndex = 0
        Me.TabCtrl_Basic.Size = New System.Drawing.Size(635, 340)
        Me.TabCtrl_Basic.TabIndex = 0
        '
        'TPage_Basic_Com
        '
        Me.TPage_Basic_Com.Controls.Add(Me.Label29)
        Me.TPage_Basic_Com.Controls.Add(Me.ComBox_ExportOnline)
        Me.TPage_Basic_Com.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Basic_Com.Name = "TPage_Basic_Com"
        Me.TPage_Basic_Com.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Basic_Com.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Basic_Com.TabIndex = 0
        Me.TPage_Basic_Com.Text = "基础"
        Me.TPage_Basic_Com.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 13)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(79, 13)
        Me.Label29.TabIndex = 202
        Me.Label29.Text = "联网使用图表"
        '
        'ComBox_ExportOnline
        '
        Me.ComBox_ExportOnline.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ExportOnline.FormattingEnabled = True
        Me.ComBox_ExportOnline.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ExportOnline.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_ExportOnline.Name = "ComBox_ExportOnline"
        Me.ComBox_ExportOnline.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ExportOnline.TabIndex = 201
        '
        'TPage_Basic_Animator
        '
        Me.TPage_Basic_Animator.Controls.Add(Me.ComBox_InitialAnimation)
        Me.TPage_Basic_Animator.Controls.Add(Me.Label9)
        Me.TPage_Basic_Animator.Controls.Add(Me.Label8)
        Me.TPage_Basic_Animator.Controls.Add(Me.Label5)
        Me.TPage_Basic_Animator.Controls.Add(Me.ComBox_AnimationType)
        Me.TPage_Basic_Animator.Controls.Add(Me.Label14)
        Me.TPage_Basic_Animator.Controls.Add(Me.TBox_AnimationTime)
        Me.TPage_Basic_Animator.Controls.Add(Me.TBar_AnimationTime)
        Me.TPage_Basic_Animator.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Basic_Animator.Name = "TPage_Basic_Animator"
        Me.TPage_Basic_Animator.Padding = New System.Windows.Forms.Padding(3)
        Me.TPage_Basic_Animator.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Basic_Animator.TabIndex = 1
        Me.TPage_Basic_Animator.Text = "动画"
        Me.TPage_Basic_Animator.UseVisualStyleBackColor = True
        '
        'ComBox_InitialAnimation
        '
        Me.ComBox_InitialAnimation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_InitialAnimation.FormattingEnabled = True
        Me.ComBox_InitialAnimation.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_InitialAnimation.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_InitialAnimation.Name = "ComBox_InitialAnimation"
        Me.ComBox_InitialAnimation.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_InitialAnimation.TabIndex = 194
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 193
        Me.Label9.Text = "初始动画"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 192
        Me.Label8.Text = "动画时长"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 191
        Me.Label5.Text = "动画缓动效果"
        '
        'ComBox_AnimationType
        '
        Me.ComBox_AnimationType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_AnimationType.FormattingEnabled = True
        Me.ComBox_AnimationType.Items.AddRange(New Object() {"BackIn", "BackInOut", "BackOut", "BounceIn", "BounceInOut", "BounceOut", "CircularIn", "CircularInOut", "CircularOut", "CubicIn", "CubicInOut", "CubicOut", "ElasticIn", "ElasticInOut", "ElasticOut", "ExponentialIn", "ExponentialInOut", "ExponentialOut", "Linear", "QuadraticIn", "QuadraticInOut", "QuadraticOut", "QuarticIn", "QuarticInOut", "QuarticOut", "QuinticIn", "QuinticInOut", "QuinticOut", "SinusoidalIn", "SinusoidalInOut", "SinusoidalOut"})
        Me.ComBox_AnimationType.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_AnimationType.Name = "ComBox_AnimationType"
        Me.ComBox_AnimationType.Size = New System.Drawing.Size(156, 21)
        Me.ComBox_AnimationType.Sorted = True
        Me.ComBox_AnimationType.TabIndex = 190
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(603, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 13)
        Me.Label14.TabIndex = 189
        Me.Label14.Text = "ms"
        '
        'TBox_AnimationTime
        '
        Me.TBox_AnimationTime.Location = New System.Drawing.Point(540, 66)
        Me.TBox_AnimationTime.Name = "TBox_AnimationTime"
        Me.TBox_AnimationTime.Size = New System.Drawing.Size(57, 20)
        Me.TBox_AnimationTime.TabIndex = 188
        Me.TBox_AnimationTime.Text = "0"
        '
        'TBar_AnimationTime
        '
        Me.TBar_AnimationTime.EditValue = Nothing
        Me.TBar_AnimationTime.Location = New System.Drawing.Point(110, 66)
        Me.TBar_AnimationTime.Name = "TBar_AnimationTime"
        Me.TBar_AnimationTime.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_AnimationTime.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_AnimationTime.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_AnimationTime.Properties.Maximum = 5000
        Me.TBar_AnimationTime.Size = New System.Drawing.Size(424, 45)
        Me.TBar_AnimationTime.TabIndex = 187
        '
        'TPage_Basic_DataLable
        '
        Me.TPage_Basic_DataLable.Controls.Add(Me.Label15)
        Me.TPage_Basic_DataLable.Controls.Add(Me.Label16)
        Me.TPage_Basic_DataLable.Controls.Add(Me.Label17)
        Me.TPage_Basic_DataLable.Controls.Add(Me.ComBox_DataLablePos)
        Me.TPage_Basic_DataLable.Controls.Add(Me.ComBox_DataLableShow)
        Me.TPage_Basic_DataLable.Controls.Add(Me.Label26)
        Me.TPage_Basic_DataLable.Controls.Add(Me.TBox_LableFontSize)
        Me.TPage_Basic_DataLable.Controls.Add(Me.TBar_LableFontSize)
        Me.TPage_Basic_DataLable.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Basic_DataLable.Name = "TPage_Basic_DataLable"
        Me.TPage_Basic_DataLable.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Basic_DataLable.TabIndex = 2
        Me.TPage_Basic_DataLable.Text = "数据标签"
        Me.TPage_Basic_DataLable.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 41)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 13)
        Me.Label15.TabIndex = 202
        Me.Label15.Text = "数据标签位置"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 13)
        Me.Label16.TabIndex = 201
        Me.Label16.Text = "标签字体大小"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(79, 13)
        Me.Label17.TabIndex = 200
        Me.Label17.Text = "显示数据标签"
        '
        'ComBox_DataLablePos
        '
        Me.ComBox_DataLablePos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_DataLablePos.FormattingEnabled = True
        Me.ComBox_DataLablePos.Items.AddRange(New Object() {"bottom", "inside", "insideBottom", "insideBottomLeft", "insideBottomRight", "insideLeft", "insideRight", "insideTop", "insideTopLeft", "insideTopRight", "left", "right", "top"})
        Me.ComBox_DataLablePos.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_DataLablePos.Name = "ComBox_DataLablePos"
        Me.ComBox_DataLablePos.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_DataLablePos.Sorted = True
        Me.ComBox_DataLablePos.TabIndex = 199
        '
        'ComBox_DataLableShow
        '
        Me.ComBox_DataLableShow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_DataLableShow.FormattingEnabled = True
        Me.ComBox_DataLableShow.Items.AddRange(New Object() {"false", "true"})
        Me.ComBox_DataLableShow.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_DataLableShow.Name = "ComBox_DataLableShow"
        Me.ComBox_DataLableShow.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_DataLableShow.TabIndex = 198
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(604, 74)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(18, 13)
        Me.Label26.TabIndex = 197
        Me.Label26.Text = "px"
        '
        'TBox_LableFontSize
        '
        Me.TBox_LableFontSize.Location = New System.Drawing.Point(541, 70)
        Me.TBox_LableFontSize.Name = "TBox_LableFontSize"
        Me.TBox_LableFontSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_LableFontSize.TabIndex = 196
        Me.TBox_LableFontSize.Text = "0"
        '
        'TBar_LableFontSize
        '
        Me.TBar_LableFontSize.EditValue = Nothing
        Me.TBar_LableFontSize.Location = New System.Drawing.Point(110, 66)
        Me.TBar_LableFontSize.Name = "TBar_LableFontSize"
        Me.TBar_LableFontSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_LableFontSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_LableFontSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_LableFontSize.Properties.Maximum = 100
        Me.TBar_LableFontSize.Properties.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TBar_LableFontSize.Size = New System.Drawing.Size(425, 45)
        Me.TBar_LableFontSize.TabIndex = 195
        '
        'TPage_Basic_Export
        '
        Me.TPage_Basic_Export.Controls.Add(Me.Label27)
        Me.TPage_Basic_Export.Controls.Add(Me.Label28)
        Me.TPage_Basic_Export.Controls.Add(Me.TBox_ExportPhotoSize)
        Me.TPage_Basic_Export.Controls.Add(Me.TBar_ExportPhotoSize)
        Me.TPage_Basic_Export.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Basic_Export.Name = "TPage_Basic_Export"
        Me.TPage_Basic_Export.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Basic_Export.TabIndex = 3
        Me.TPage_Basic_Export.Text = "导出"
        Me.TPage_Basic_Export.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 13)
        Me.Label27.TabIndex = 204
        Me.Label27.Text = "图片分辨率比例"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(605, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 203
        Me.Label28.Text = "倍"
        '
        'TBox_ExportPhotoSize
        '
        Me.TBox_ExportPhotoSize.Location = New System.Drawing.Point(538, 10)
        Me.TBox_ExportPhotoSize.Name = "TBox_ExportPhotoSize"
        Me.TBox_ExportPhotoSize.ReadOnly = True
        Me.TBox_ExportPhotoSize.Size = New System.Drawing.Size(57, 20)
        Me.TBox_ExportPhotoSize.TabIndex = 202
        Me.TBox_ExportPhotoSize.Text = "1"
        '
        'TBar_ExportPhotoSize
        '
        Me.TBar_ExportPhotoSize.EditValue = CType(1, Object)
        Me.TBar_ExportPhotoSize.Location = New System.Drawing.Point(110, 10)
        Me.TBar_ExportPhotoSize.Name = "TBar_ExportPhotoSize"
        Me.TBar_ExportPhotoSize.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TBar_ExportPhotoSize.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TBar_ExportPhotoSize.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TBar_ExportPhotoSize.Properties.LargeChange = 1
        Me.TBar_ExportPhotoSize.Properties.Minimum = 1
        Me.TBar_ExportPhotoSize.Size = New System.Drawing.Size(422, 45)
        Me.TBar_ExportPhotoSize.TabIndex = 201
        Me.TBar_ExportPhotoSize.Value = 1
        '
        'TPage_Basic_Template
        '
        Me.TPage_Basic_Template.Controls.Add(Me.Label31)
        Me.TPage_Basic_Template.Controls.Add(Me.ComBox_CreateSample)
        Me.TPage_Basic_Template.Controls.Add(Me.Label30)
        Me.TPage_Basic_Template.Controls.Add(Me.ComBox_ClearSheet)
        Me.TPage_Basic_Template.Location = New System.Drawing.Point(4, 22)
        Me.TPage_Basic_Template.Name = "TPage_Basic_Template"
        Me.TPage_Basic_Template.Size = New System.Drawing.Size(627, 314)
        Me.TPage_Basic_Template.TabIndex = 4
        Me.TPage_Basic_Template.Text = "数据模板"
        Me.TPage_Basic_Template.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 13)
        Me.Label31.TabIndex = 206
        Me.Label31.Text = "创建样本数据"
        '
        'ComBox_CreateSample
        '
        Me.ComBox_CreateSample.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_CreateSample.FormattingEnabled = True
        Me.ComBox_CreateSample.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_CreateSample.Location = New System.Drawing.Point(110, 38)
        Me.ComBox_CreateSample.Name = "ComBox_CreateSample"
        Me.ComBox_CreateSample.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_CreateSample.TabIndex = 205
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 13)
        Me.Label30.TabIndex = 204
        Me.Label30.Text = "清理全表数据"
        '
        'ComBox_ClearSheet
        '
        Me.ComBox_ClearSheet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComBox_ClearSheet.FormattingEnabled = True
        Me.ComBox_ClearSheet.Items.AddRange(New Object() {"true", "false"})
        Me.ComBox_ClearSheet.Location = New System.Drawing.Point(110, 10)
        Me.ComBox_ClearSheet.Name = "ComBox_ClearSheet"
        Me.ComBox_ClearSheet.Size = New System.Drawing.Size(80, 21)
        Me.ComBox_ClearSheet.TabIndex = 203
        '
        'NavPage_Charts
        '
        Me.NavPage_Charts.Controls.Add(Me.TabCtrl_Charts)
        Me.NavPage_Charts.Location = New System.Drawing.Point(4, 22)
        Me.NavPage_Charts.Name = "NavPage_Charts"
        Me.NavPage_Charts.Padding = New System.Windows.Forms.Padding(3)
        Me.NavPage_Charts.Size = New System.Drawing.Size(641, 346)
        Me.NavPage_Charts.TabIndex = 8
        Me.NavPage_Charts.Text = "图表"
        Me.NavPage_Charts.UseVisualStyleBackColor = True
        '
        'TabCtrl_Charts
        '
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Line)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Bar)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Pie)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Scatter)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Radar)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Relation)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_Pictorial)
        Me.TabCtrl_Charts.Controls.Add(Me.TPage_Charts_WordCloud)
        Me.TabCtrl_Charts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabCtrl_Charts.Location = New System.Drawing.Point(3, 3)
        Me.TabCtrl_Charts.Name = "TabCtrl_Charts"
        Me.TabCtrl_Charts.SelectedIndex = 0
        Me.TabCtrl_Charts.Size = New System.Drawing.Size(635, 340)
        Me.TabCtrl_Charts.TabIndex = 0
        InitializeChartsPages()
        InitializeTitleViewXPages()
        InitializeYLegendPages()
        InitializeToolsPageAndForm()
    End Sub

    Friend WithEvents TabCtrl_Setting As System.Windows.Forms.TabControl
    Friend WithEvents NavPage_Basic As System.Windows.Forms.TabPage
    Friend WithEvents TabCtrl_Basic As System.Windows.Forms.TabControl
    Friend WithEvents TPage_Basic_Com As System.Windows.Forms.TabPage
    Friend WithEvents TPage_Basic_Animator As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_Title As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_View As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_X As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_Y As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_Legend As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_Tools As System.Windows.Forms.TabPage
    Friend WithEvents NavPage_Charts As System.Windows.Forms.TabPage
    Friend WithEvents TabCtrl_Charts As System.Windows.Forms.TabControl
    Friend WithEvents TPage_Charts_Line As System.Windows.Forms.TabPage
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComBox_SymbolType As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TBox_LineWidth As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LineWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TBox_SymbolAngle As System.Windows.Forms.TextBox
    Friend WithEvents TBar_Line_SymbolAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TBox_SymbolFrame As System.Windows.Forms.TextBox
    Friend WithEvents TBar_Line_SymbolFrame As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Curve As System.Windows.Forms.ComboBox
    Friend WithEvents ComBox_ChartType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TBox_Line_SymbolSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_Line_SymbolSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents TPage_Charts_Bar As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Tbox_DisBTong As System.Windows.Forms.TextBox
    Friend WithEvents TBar_DisBTong As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Tbox_DisTong As System.Windows.Forms.TextBox
    Friend WithEvents TBar_DisTong As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ChartTypeB As System.Windows.Forms.ComboBox
    Friend WithEvents TPage_Basic_DataLable As System.Windows.Forms.TabPage
    Friend WithEvents TPage_Basic_Export As System.Windows.Forms.TabPage
    Friend WithEvents ComBox_InitialAnimation As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComBox_AnimationType As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TBox_AnimationTime As System.Windows.Forms.TextBox
    Friend WithEvents TBar_AnimationTime As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComBox_DataLablePos As System.Windows.Forms.ComboBox
    Friend WithEvents ComBox_DataLableShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TBox_LableFontSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LableFontSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ExportOnline As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TBox_ExportPhotoSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_ExportPhotoSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Btn_Summit As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Btn_Reload As System.Windows.Forms.Button
    Friend WithEvents TPage_Basic_Template As System.Windows.Forms.TabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComBox_CreateSample As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ClearSheet As System.Windows.Forms.ComboBox
    Friend WithEvents ComBox_TitleShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TBox_TitlePadding As System.Windows.Forms.TextBox
    Friend WithEvents TBar_TitlePadding As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_Title_PosY As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TBox_TitleSubTextSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_TitleSubTextSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TBox_TitleTextSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_TitleTextSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TBox_TitleItemGap As System.Windows.Forms.TextBox
    Friend WithEvents TBar_TitleItemGap As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_stackShowB As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TBox_View_RightBottomY As System.Windows.Forms.TextBox
    Friend WithEvents TBar_View_RightBottomY As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TBox_View_RightBottomX As System.Windows.Forms.TextBox
    Friend WithEvents TBar_View_RightBottomX As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TBox_View_LeftUpY As System.Windows.Forms.TextBox
    Friend WithEvents TBar_View_LeftUpY As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TBox_View_LeftUpX As System.Windows.Forms.TextBox
    Friend WithEvents TBar_View_LeftUpX As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Title_PosX As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Tbox_LegendFontSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LegendFontSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Tbox_LegendGap As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LegendGap As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Tbox_LegendHeight As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LegendHeight As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Tbox_LegendWidth As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LegendWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Tbox_LegendPadding As System.Windows.Forms.TextBox
    Friend WithEvents TBar_LegendPadding As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_Legend_PosType As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Legend_PosY As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Legend_PosX As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComBox_LegendSelectType As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ComBox_LegendShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ToolRestore As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ToolMagic As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ToolZoom As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents ComBox_ToolShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Tool__PosType As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Tool_PosY As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents ComBox_Tool_PosX As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TabCtrl_xAxis As System.Windows.Forms.TabControl
    Friend WithEvents TabCtrl_xAxis_Com As System.Windows.Forms.TabPage
    Friend WithEvents TabCtrl_xAxis_Line As System.Windows.Forms.TabPage
    Friend WithEvents TabCtrl_xAxis_Lable As System.Windows.Forms.TabPage
    Friend WithEvents TabCtrl_xAxis_LineS As System.Windows.Forms.TabPage
    Friend WithEvents TabCtrl_xAxis_Region As System.Windows.Forms.TabPage
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_NameSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_xAxis_NameSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_xAxis_Gap As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComBox_xAxis_Pos As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_LineWidth As System.Windows.Forms.TextBox
    Friend WithEvents TBar_xAxis_LineWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_xAxis_LineShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_LableFontSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_xAxis_LableFontSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_LLGap As System.Windows.Forms.TextBox
    Friend WithEvents TBar_xAxis_LLGap As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_LableAngle As System.Windows.Forms.TextBox
    Friend WithEvents TBar_xAxis_LableAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_LableGap As System.Windows.Forms.TextBox
    Friend WithEvents TBar_xAxis_LableGap As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_xAxis_LableShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents ComBox_xAxis_GridType As System.Windows.Forms.ComboBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents ComBox_xAxis_GridShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TBox_xAxis_GridWidth As System.Windows.Forms.TextBox
    Friend WithEvents Tbar_xAxis_GridWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_xAxis_RegionShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TabCtrl_yAxis As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_NameSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_NameSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_yAxis_Gap As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents ComBox_yAxis_Pos As System.Windows.Forms.ComboBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_LineWidth As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_LineWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_yAxis_LineShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_LableFontSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_LableFontSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_LLGap As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_LLGap As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_LableAngle As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_LableAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_LableGap As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_LableGap As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_yAxis_LableShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents ComBox_yAxis_GridType As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents ComBox_yAxis_GridShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Tbox_yAxis_GridWidth As System.Windows.Forms.TextBox
    Friend WithEvents TBar_yAxis_GridWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ComBox_yAxis_RegionShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TBox_yAxis_SplitNum As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents TBox_yAxis_MaxValue As System.Windows.Forms.TextBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents TBox_yAxis_MinValue As TextBox
    Friend WithEvents Btn_Apply As Button
    Friend WithEvents ComBox_VisualMapType As ComboBox
    Friend WithEvents Label128 As Label
    Friend WithEvents ComBox_ZoomShow As ComboBox
    Friend WithEvents Label127 As Label
    Friend WithEvents TBox_VisualMapBottomLabel As TextBox
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents TBox_VisualMapTopLabel As TextBox
    Friend WithEvents TBox_VisualMapMaxValue As TextBox
    Friend WithEvents TBox_VisualMapMinValue As TextBox
    Friend WithEvents ComBox_VisualMapShow As ComboBox
    Friend WithEvents Label118 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents TBox_VisualMapSplitNum As TextBox
    Friend WithEvents TBar_VisualMapSplitNum As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_yAxis_AutoValue As ComboBox
    Friend WithEvents Label120 As Label
    Friend WithEvents ComBox_yAxis_TickShow As ComboBox
    Friend WithEvents Label122 As Label
    Friend WithEvents ComBox_xAxis_TickShow As ComboBox
    Friend WithEvents Label130 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents ComBox_AreaShow As ComboBox
    Friend WithEvents Label132 As Label
    Friend WithEvents ComBox_stackShow As ComboBox
    Friend WithEvents Label133 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Tbox_BarWidth As TextBox
    Friend WithEvents TBar_BarWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents TPage_Charts_Pie As TabPage
    Friend WithEvents TPage_Charts_Scatter As TabPage
    Friend WithEvents Label147 As Label
    Friend WithEvents Label148 As Label
    Friend WithEvents Tbox_StartAngle As TextBox
    Friend WithEvents TBar_StartAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label145 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents Tbox_PieRadiusOuter As TextBox
    Friend WithEvents TBar_PieRadiusOuter As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Tbox_PieRadiusInner As TextBox
    Friend WithEvents TBar_PieRadiusInner As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Tbox_PieCenterY As TextBox
    Friend WithEvents TBar_PieCenterY As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label139 As Label
    Friend WithEvents ComBox_labelLine_Show As ComboBox
    Friend WithEvents Label140 As Label
    Friend WithEvents ComBox_PieselectMode As ComboBox
    Friend WithEvents Label135 As Label
    Friend WithEvents ComBox_roseType As ComboBox
    Friend WithEvents Label136 As Label
    Friend WithEvents Label137 As Label
    Friend WithEvents Tbox_PieCenterX As TextBox
    Friend WithEvents TBar_PieCenterX As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label138 As Label
    Friend WithEvents ComBox_roseTypeShow As ComboBox
    Friend WithEvents Label149 As Label
    Friend WithEvents ComBox_SSymbolType As ComboBox
    Friend WithEvents Label152 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Tbox_SSymbolAngle As TextBox
    Friend WithEvents TBar_SSymbolAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Tbox_SSymbolFrame As System.Windows.Forms.TextBox
    Friend WithEvents TBar_SSymbolFrame As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Tbox_SlectOffset As System.Windows.Forms.TextBox
    Friend WithEvents TBar_SlectOffset As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents ComBox_SSymbolAuto As System.Windows.Forms.ComboBox
    Friend WithEvents TPage_Charts_Radar As System.Windows.Forms.TabPage
    Friend WithEvents TPage_Charts_Relation As System.Windows.Forms.TabPage
    Friend WithEvents ComBox_RadaGridType As System.Windows.Forms.ComboBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents ComBox_RadarAxisType As System.Windows.Forms.ComboBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents ComBox_RadarAxisLabelShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents ComBox_RadaGridShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents ComBox_RadarAxisShow As System.Windows.Forms.ComboBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents ComBox_RSymbolType As System.Windows.Forms.ComboBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadarCenterX As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RadarCenterX As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RSymbolAngle As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RSymbolAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents ComBox_BackShapType As System.Windows.Forms.ComboBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RSymbolSize As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RSymbolSize As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadarSplitNum As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RadarSplitNum As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadarStartAngle As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RadarStartAngle As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadarRadius As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RadarRadius As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadarCenterY As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RadarCenterY As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadaGridWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RadarAxisWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RelationLineCurve As System.Windows.Forms.TextBox
    Friend WithEvents TBar_RelationLineCurve As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Tbox_RelationLineWidth As TextBox
    Friend WithEvents TBar_RelationLineWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label183 As Label
    Friend WithEvents ComBox_RelationRoam As ComboBox
    Friend WithEvents Label178 As Label
    Friend WithEvents ComBox_RelationType As ComboBox
    Friend WithEvents Label212 As Label
    Friend WithEvents ComBox_ReSymbolType As ComboBox
    Friend WithEvents Label213 As Label
    Friend WithEvents ComBox_RotateLabel As ComboBox
    Friend WithEvents Label216 As Label
    Friend WithEvents Label215 As Label
    Friend WithEvents Tbox_ReSymbolFrame As TextBox
    Friend WithEvents TBar_ReSymbolFrame As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label214 As Label
    Friend WithEvents Tbox_Repulsion As TextBox
    Friend WithEvents TBar_Repulsion As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Btn_CreateDefault As Button
    Friend WithEvents ComBox_xAxis_AutoValue As ComboBox
    Friend WithEvents Label172 As Label
    Friend WithEvents Label192 As Label
    ''' <summary>
    ''' Tbox_xAxis_SplitNum, Tbox_xAxis_MaxValue and Tbox_xAxis_MinValue likewise have no track bar.
    ''' Their text can be empty or non-numeric when it is read.
    ''' </summary>
    Friend WithEvents Tbox_xAxis_SplitNum As TextBox
    Friend WithEvents Label195 As Label
    Friend WithEvents Tbox_xAxis_MaxValue As TextBox
    Friend WithEvents Label206 As Label
    Friend WithEvents Tbox_xAxis_MinValue As TextBox
    Friend WithEvents TPage_Charts_Pictorial As TabPage
    Friend WithEvents Label189 As Label
    Friend WithEvents Label187 As Label
    Friend WithEvents Label188 As Label
    Friend WithEvents Tbox_PBarWidth As TextBox
    Friend WithEvents TBar_PBarWidth As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents ComBox_PSymbolType As ComboBox
    Friend WithEvents TPage_Charts_WordCloud As TabPage
    Friend WithEvents Label196 As Label
    Friend WithEvents ComBox_MaskType As ComboBox
    Friend WithEvents Label193 As Label
    Friend WithEvents Label194 As Label
    ''' <summary>
    ''' The maximum and minimum font sizes are separate controls, and nothing in these declarations
    ''' keeps the maximum at or above the minimum.
    ''' </summary>
    Friend WithEvents TBox_CloudFontSizeMax As TextBox
    Friend WithEvents TBar_CloudFontSizeMax As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents TBox_CloudFontSizeMin As TextBox
    Friend WithEvents TBar_CloudFontSizeMin As DevExpress.XtraEditors.TrackBarControl

    ''' <summary>
    ''' ExcelApp is a plain Public field, so it is Nothing until a caller assigns it, and any member
    ''' that uses it has to run after that assignment. It is not declared WithEvents, so Excel
    ''' application events cannot be wired to it with Handles clauses. It holds an interop reference
    ''' to the running Excel application for as long as this form object stays reachable.
    ''' </summary>
    Public ExcelApp As Microsoft.Office.Interop.Excel.Application

End Class
