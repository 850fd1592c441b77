#Region "Imports"

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Web
Imports AddinExpress.MSO
Imports AddinExpress.XL
Imports DevExpress.XtraEditors


#End Region

Partial Public Class Setting
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the dialog from Setting.ini by position, not by name. Field N is always line N of the
    ''' file, so inserting or removing a line shifts every later value onto the wrong control.
    ''' Controls are filled in the order written, and the first failure stops the rest.
    ''' </summary>
    Private Sub PLoadSetting()

        Try
            ' The path is fixed. A missing or unreadable file throws, which ends in the message
            ' box with no controls changed.
            Dim str As String = My.Computer.FileSystem.ReadAllText("C:\DataCharts\Setting.ini")

            Dim fours() As String
            ' Only CR LF separates entries. A file saved with bare LF line endings comes back as a
            ' single element, so fours(1) throws and no control is filled.
            fours = Split(str, vbCrLf)

            ComBox_ChartType.Text = Split(fours(1), ":")(1)
            ComBox_Curve.Text = Split(fours(2), ":")(1)

            ' Value receives the string through implicit conversion, so text that does not convert
            ' raises an error that goes to the Catch and ends the load. Each slider is paired with
            ' a text box showing the same field, so change both when moving a field. Where the
            ' slider is set first and fails, its box is left unchanged.
            TBar_Line_SymbolSize.Value = Split(fours(3), ":")(1)
            TBox_Line_SymbolSize.Text = Split(fours(3), ":")(1)

            ComBox_InitialAnimation.Text = Split(fours(4), ":")(1)
            TBar_AnimationTime.Value = Split(fours(5), ":")(1)
            TBox_AnimationTime.Text = Split(fours(5), ":")(1)
            ComBox_AnimationType.Text = Split(fours(6), ":")(1)

            TBar_Line_SymbolFrame.Value = Split(fours(7), ":")(1)
            TBox_SymbolFrame.Text = Split(fours(7), ":")(1)

            TBar_Line_SymbolAngle.Value = Split(fours(8), ":")(1)
            TBox_SymbolAngle.Text = Split(fours(8), ":")(1)


            TBar_LineWidth.Value = Split(fours(9), ":")(1)
            TBox_LineWidth.Text = Split(fours(9), ":")(1)

            TBar_DisTong.Value = Split(fours(10), ":")(1)
            Tbox_DisTong.Text = Split(fours(10), ":")(1)

            TBar_DisBTong.Value = Split(fours(11), ":")(1)
            Tbox_DisBTong.Text = Split(fours(11), ":")(1)

            ComBox_DataLableShow.Text = Split(fours(12), ":")(1)

            ComBox_DataLablePos.Text = Split(fours(13), ":")(1)

            TBar_LableFontSize.Value = Split(fours(14), ":")(1)
            TBox_LableFontSize.Text = Split(fours(14), ":")(1)

            ComBox_SymbolType.Text = Split(fours(15), ":")(1)

            ComBox_ExportOnline.Text = Split(fours(16), ":")(1)

            TBar_ExportPhotoSize.Value = Split(fours(17), ":")(1)
            TBox_ExportPhotoSize.Text = Split(fours(17), ":")(1)

            ComBox_ClearSheet.Text = Split(fours(18), ":")(1)

            ComBox_CreateSample.Text = Split(fours(19), ":")(1)

            ComBox_TitleShow.Text = Split(fours(20), ":")(1)

            ComBox_Title_PosX.Text = Split(fours(21), ":")(1)
            ComBox_Title_PosY.Text = Split(fours(22), ":")(1)

            TBar_TitlePadding.Value = Split(fours(23), ":")(1)
            TBox_TitlePadding.Text = Split(fours(23), ":")(1)

            TBar_TitleItemGap.Value = Split(fours(24), ":")(1)
            TBox_TitleItemGap.Text = Split(fours(24), ":")(1)

            TBar_TitleTextSize.Value = Split(fours(25), ":")(1)
            TBox_TitleTextSize.Text = Split(fours(25), ":")(1)

            TBar_TitleSubTextSize.Value = Split(fours(26), ":")(1)
            TBox_TitleSubTextSize.Text = Split(fours(26), ":")(1)

            TBar_View_LeftUpX.Value = Split(fours(27), ":")(1)
            TBar_View_LeftUpY.Value = Split(fours(28), ":")(1)
            TBar_View_RightBottomX.Value = Split(fours(29), ":")(1)
            TBar_View_RightBottomY.Value = Split(fours(30), ":")(1)

            TBox_View_LeftUpX.Text = Split(fours(27), ":")(1)
            TBox_View_LeftUpY.Text = Split(fours(28), ":")(1)
            TBox_View_RightBottomX.Text = Split(fours(29), ":")(1)
            TBox_View_RightBottomY.Text = Split(fours(30), ":")(1)

            ComBox_LegendShow.Text = Split(fours(31), ":")(1)
            ComBox_LegendSelectType.Text = Split(fours(32), ":")(1)
            ComBox_Legend_PosX.Text = Split(fours(33), ":")(1)
            ComBox_Legend_PosY.Text = Split(fours(34), ":")(1)
            ComBox_Legend_PosType.Text = Split(fours(35), ":")(1)

            TBar_LegendPadding.Value = Split(fours(36), ":")(1)
            TBar_LegendWidth.Value = Split(fours(37), ":")(1)
            TBar_LegendHeight.Value = Split(fours(38), ":")(1)
            TBar_LegendGap.Value = Split(fours(39), ":")(1)
            TBar_LegendFontSize.Value = Split(fours(40), ":")(1)

            Tbox_LegendPadding.Text = Split(fours(36), ":")(1)
            Tbox_LegendWidth.Text = Split(fours(37), ":")(1)
            Tbox_LegendHeight.Text = Split(fours(38), ":")(1)
            Tbox_LegendGap.Text = Split(fours(39), ":")(1)
            Tbox_LegendFontSize.Text = Split(fours(40), ":")(1)

            ComBox_ToolShow.Text = Split(fours(41), ":")(1)
            ComBox_ToolZoom.Text = Split(fours(42), ":")(1)
            ComBox_ToolMagic.Text = Split(fours(43), ":")(1)
            ComBox_ToolRestore.Text = Split(fours(44), ":")(1)
            ComBox_Tool_PosX.Text = Split(fours(45), ":")(1)
            ComBox_Tool_PosY.Text = Split(fours(46), ":")(1)
            ComBox_Tool__PosType.Text = Split(fours(47), ":")(1)

            '''X
            ComBox_xAxis_Pos.Text = Split(fours(48), ":")(1)
            ComBox_xAxis_Gap.Text = Split(fours(49), ":")(1)
            TBox_xAxis_Name.Text = Split(fours(50), ":")(1)

            TBar_xAxis_NameSize.Value = Split(fours(51), ":")(1)
            TBox_xAxis_NameSize.Text = Split(fours(51), ":")(1)

            ComBox_xAxis_LineShow.Text = Split(fours(52), ":")(1)

            TBar_xAxis_LineWidth.Value = Split(fours(53), ":")(1)
            TBox_xAxis_LineWidth.Text = Split(fours(53), ":")(1)

            ComBox_xAxis_LableShow.Text = Split(fours(54), ":")(1)
            TBar_xAxis_LableGap.Value = Split(fours(55), ":")(1)
            TBar_xAxis_LableAngle.Value = Split(fours(56), ":")(1)
            TBar_xAxis_LLGap.Value = Split(fours(57), ":")(1)
            TBar_xAxis_LableFontSize.Value = Split(fours(58), ":")(1)

            TBox_xAxis_LableGap.Text = Split(fours(55), ":")(1)
            TBox_xAxis_LableAngle.Text = Split(fours(56), ":")(1)
            TBox_xAxis_LLGap.Text = Split(fours(57), ":")(1)
            TBox_xAxis_LableFontSize.Text = Split(fours(58), ":")(1)

            ComBox_xAxis_GridShow.Text = Split(fours(59), ":")(1)
            ComBox_xAxis_GridType.Text = Split(fours(60), ":")(1)
            Tbar_xAxis_GridWidth.Value = Split(fours(61), ":")(1)
            TBox_xAxis_GridWidth.Text = Split(fours(61), ":")(1)
            ComBox_xAxis_RegionShow.Text = Split(fours(62), ":")(1)

            ComBox_yAxis_Pos.Text = Split(fours(63), ":")(1)
            ComBox_yAxis_Gap.Text = Split(fours(64), ":")(1)
            Tbox_yAxis_Name.Text = Split(fours(65), ":")(1)
            TBar_yAxis_NameSize.Value = Split(fours(66), ":")(1)
            Tbox_yAxis_NameSize.Text = Split(fours(66), ":")(1)
            ComBox_yAxis_LineShow.Text = Split(fours(67), ":")(1)

            TBar_yAxis_LineWidth.Value = Split(fours(68), ":")(1)
            Tbox_yAxis_LineWidth.Text = Split(fours(68), ":")(1)
            ComBox_yAxis_LableShow.Text = Split(fours(69), ":")(1)
            TBar_yAxis_LableGap.Value = Split(fours(70), ":")(1)
            TBar_yAxis_LableAngle.Value = Split(fours(71), ":")(1)
            TBar_yAxis_LLGap.Value = Split(fours(72), ":")(1)
            TBar_yAxis_LableFontSize.Value = Split(fours(73), ":")(1)

            Tbox_yAxis_LableGap.Text = Split(fours(70), ":")(1)
            Tbox_yAxis_LableAngle.Text = Split(fours(71), ":")(1)
            Tbox_yAxis_LLGap.Text = Split(fours(72), ":")(1)
            Tbox_yAxis_LableFontSize.Text = Split(fours(73), ":")(1)

            ComBox_yAxis_GridShow.Text = Split(fours(74), ":")(1)
            ComBox_yAxis_GridType.Text = Split(fours(75), ":")(1)
            TBar_yAxis_GridWidth.Value = Split(fours(76), ":")(1)
            Tbox_yAxis_GridWidth.Text = Split(fours(76), ":")(1)
            ComBox_yAxis_RegionShow.Text = Split(fours(77), ":")(1)

            TBox_yAxis_MinValue.Text = Split(fours(78), ":")(1)
            TBox_yAxis_MaxValue.Text = Split(fours(79), ":")(1)
            TBox_yAxis_SplitNum.Text = Split(fours(80), ":")(1)

            ComBox_ZoomShow.Text = Split(fours(81), ":")(1)
            ComBox_VisualMapShow.Text = Split(fours(82), ":")(1)
            ComBox_VisualMapType.Text = Split(fours(83), ":")(1)

            TBox_VisualMapTopLabel.Text = Split(fours(84), ":")(1)
            TBox_VisualMapBottomLabel.Text = Split(fours(85), ":")(1)
            TBox_VisualMapMinValue.Text = Split(fours(86), ":")(1)
            TBox_VisualMapMaxValue.Text = Split(fours(87), ":")(1)
            TBox_VisualMapSplitNum.Text = Split(fours(88), ":")(1)

            ' The text box and slider both read field 88. The box is set first, so if the slider
            ' assignment fails, the box already shows the value while the slider keeps its old
            ' one.
            TBar_VisualMapSplitNum.Value = Split(fours(88), ":")(1)

            ComBox_yAxis_AutoValue.Text = Split(fours(89), ":")(1)

            ComBox_xAxis_TickShow.Text = Split(fours(90), ":")(1)
            ComBox_yAxis_TickShow.Text = Split(fours(91), ":")(1)
            ComBox_AreaShow.Text = Split(fours(92), ":")(1)

            ComBox_stackShow.Text = Split(fours(93), ":")(1)
            ComBox_ChartTypeB.Text = Split(fours(94), ":")(1)
            ComBox_stackShowB.Text = Split(fours(95), ":")(1)

            TBar_DisTong.Value = Split(fours(96), ":")(1)
            TBar_DisBTong.Value = Split(fours(97), ":")(1)
            TBar_BarWidth.Value = Split(fours(98), ":")(1)

            Tbox_DisTong.Text = Split(fours(96), ":")(1)
            Tbox_DisBTong.Text = Split(fours(97), ":")(1)
            Tbox_BarWidth.Text = Split(fours(98), ":")(1)

            ComBox_roseTypeShow.Text = Split(fours(99), ":")(1)
            ComBox_roseType.Text = Split(fours(100), ":")(1)


            ComBox_PieselectMode.Text = Split(fours(101), ":")(1)
            ComBox_labelLine_Show.Text = Split(fours(102), ":")(1)
            TBar_PieCenterX.Value = Split(fours(103), ":")(1)
            TBar_PieCenterY.Value = Split(fours(104), ":")(1)
            TBar_PieRadiusInner.Value = Split(fours(105), ":")(1)
            TBar_PieRadiusOuter.Value = Split(fours(106), ":")(1)
            TBar_StartAngle.Value = Split(fours(107), ":")(1)
            TBar_SlectOffset.Value = Split(fours(108), ":")(1)

            Tbox_PieCenterX.Text = Split(fours(103), ":")(1)
            Tbox_PieCenterY.Text = Split(fours(104), ":")(1)
            Tbox_PieRadiusInner.Text = Split(fours(105), ":")(1)
            Tbox_PieRadiusOuter.Text = Split(fours(106), ":")(1)
            Tbox_StartAngle.Text = Split(fours(107), ":")(1)
            Tbox_SlectOffset.Text = Split(fours(108), ":")(1)

            ComBox_SSymbolType.Text = Split(fours(109), ":")(1)
            ' The statement order here differs from the file order (109, 111, 112, 110). Only the
            ' index decides which field a control gets.
            TBar_SSymbolFrame.Value = Split(fours(111), ":")(1)
            TBar_SSymbolAngle.Value = Split(fours(112), ":")(1)
            ComBox_SSymbolAuto.Text = Split(fours(110), ":")(1)
            Tbox_SSymbolFrame.Text = Split(fours(111), ":")(1)
            Tbox_SSymbolAngle.Text = Split(fours(112), ":")(1)

            ComBox_BackShapType.Text = Split(fours(113), ":")(1)
            ComBox_RadarAxisShow.Text = Split(fours(114), ":")(1)
            ComBox_RadarAxisLabelShow.Text = Split(fours(115), ":")(1)
            ComBox_RadaGridShow.Text = Split(fours(116), ":")(1)
            ComBox_RadarAxisType.Text = Split(fours(117), ":")(1)
            ComBox_RadaGridType.Text = Split(fours(118), ":")(1)
            ComBox_RSymbolType.Text = Split(fours(119), ":")(1)

            Tbox_RadarAxisWidth.Text = Split(fours(120), ":")(1)
            Tbox_RadaGridWidth.Text = Split(fours(121), ":")(1)
            Tbox_RSymbolSize.Text = Split(fours(122), ":")(1)
            Tbox_RSymbolAngle.Text = Split(fours(123), ":")(1)
            Tbox_RadarCenterX.Text = Split(fours(124), ":")(1)
            Tbox_RadarCenterY.Text = Split(fours(125), ":")(1)
            Tbox_RadarRadius.Text = Split(fours(126), ":")(1)
            Tbox_RadarStartAngle.Text = Split(fours(127), ":")(1)
            Tbox_RadarSplitNum.Text = Split(fours(128), ":")(1)

            TBar_RSymbolSize.Value = Split(fours(122), ":")(1)
            TBar_RSymbolAngle.Value = Split(fours(123), ":")(1)
            TBar_RadarCenterX.Value = Split(fours(124), ":")(1)
            TBar_RadarCenterY.Value = Split(fours(125), ":")(1)
            TBar_RadarRadius.Value = Split(fours(126), ":")(1)
            TBar_RadarStartAngle.Value = Split(fours(127), ":")(1)
            TBar_RadarSplitNum.Value = Split(fours(128), ":")(1)

            ComBox_RelationType.Text = Split(fours(129), ":")(1)
            ComBox_RelationRoam.Text = Split(fours(130), ":")(1)


            Tbox_RelationLineWidth.Text = Split(fours(131), ":")(1)
            Tbox_RelationLineCurve.Text = Split(fours(132), ":")(1)

            TBar_RelationLineWidth.Value = Split(fours(131), ":")(1)
            TBar_RelationLineCurve.Value = Split(fours(132), ":")(1)

            ComBox_ReSymbolType.Text = Split(fours(133), ":")(1)
            ComBox_RotateLabel.Text = Split(fours(134), ":")(1)

            Tbox_Repulsion.Text = Split(fours(135), ":")(1)
            Tbox_ReSymbolFrame.Text = Split(fours(136), ":")(1)

            TBar_Repulsion.Value = Split(fours(135), ":")(1)
            TBar_ReSymbolFrame.Value = Split(fours(136), ":")(1)

            ComBox_PSymbolType.Text = Split(fours(137), ":")(1)
            Tbox_PBarWidth.Text = Split(fours(138), ":")(1)

            TBar_CloudFontSizeMin.Value = Split(fours(139), ":")(1)
            TBox_CloudFontSizeMin.Text = Split(fours(139), ":")(1)
            TBar_CloudFontSizeMax.Value = Split(fours(140), ":")(1)
            TBox_CloudFontSizeMax.Text = Split(fours(140), ":")(1)
            ComBox_MaskType.Text = Split(fours(141), ":")(1)


            ' Fields 142 to 156 are not read by this method. The x-axis range and auto flag come
            ' from fields 157 to 160, so the file needs at least 161 lines; a shorter file fails
            ' here after every earlier control has already been set.
            Tbox_xAxis_MinValue.Text = Split(fours(157), ":")(1)
            Tbox_xAxis_MaxValue.Text = Split(fours(158), ":")(1)
            Tbox_xAxis_SplitNum.Text = Split(fours(159), ":")(1)

            ComBox_xAxis_AutoValue.Text = Split(fours(160), ":")(1)

        Catch ex As Exception

            ' Only the message text is shown. Controls set before the failure keep their new
            ' values, and the remaining controls keep what they had.
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
