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

        ' Every statement below runs inside this one Try. A missing file, a short file, a line
        ' without a colon and a bad slider value all reach the same Catch.
        Try
            ' The path is fixed. A missing or unreadable file throws, which ends in the message
            ' box with no controls changed.
            Dim str As String = My.Computer.FileSystem.ReadAllText("C:\DataCharts\Setting.ini")

            ' Split returns a zero-based array, and element 0 is never read. The file's first line
            ' is therefore skipped whatever it holds, and field 1 is the file's second line.
            Dim lines() As String
            ' Only CR LF separates entries. A file saved with bare LF line endings comes back as a
            ' single element, so lines(1) throws and no control is filled.
            lines = Split(str, vbCrLf)

            ' Each value is the text between the first and second colon of its line, and the part
            ' before the first colon is not checked. "ChartType:Line" gives "Line" and "Curve:"
            ' gives an empty string. A line with no colon yields a one-element array, so index 1
            ' throws and the load stops here.
            ComBox_ChartType.Text = Split(lines(1), ":")(1)
            ComBox_Curve.Text = Split(lines(2), ":")(1)

            ' Value receives the string through implicit conversion, so text that does not convert
            ' raises an error that goes to the Catch and ends the load. Each slider is paired with
            ' a text box showing the same field, so change both when moving a field. Where the
            ' slider is set first and fails, its box is left unchanged.
            TBar_Line_SymbolSize.Value = Split(lines(3), ":")(1)
            ' Converting the text to the slider's Integer rounds half to even, while the box keeps
            ' the raw text. So "12.5" puts 12 on the slider and "12.5" in the box, and "13.5" puts
            ' 14 on the slider.
            TBox_Line_SymbolSize.Text = Split(lines(3), ":")(1)

            ' Text assignments take the string as it is with no numeric conversion. For combo
            ' boxes only a missing line or a missing colon can stop the load.
            ComBox_InitialAnimation.Text = Split(lines(4), ":")(1)
            TBar_AnimationTime.Value = Split(lines(5), ":")(1)
            TBox_AnimationTime.Text = Split(lines(5), ":")(1)
            ComBox_AnimationType.Text = Split(lines(6), ":")(1)

            TBar_Line_SymbolFrame.Value = Split(lines(7), ":")(1)
            TBox_SymbolFrame.Text = Split(lines(7), ":")(1)

            TBar_Line_SymbolAngle.Value = Split(lines(8), ":")(1)
            TBox_SymbolAngle.Text = Split(lines(8), ":")(1)


            TBar_LineWidth.Value = Split(lines(9), ":")(1)
            TBox_LineWidth.Text = Split(lines(9), ":")(1)

            ' Fields 10 and 11 fill the DisTong and DisBTong pairs here, but fields 96 and 97
            ' overwrite the same four controls further down. After a full load these controls show
            ' fields 96 and 97. Fields 10 and 11 must still convert, because a bad value there
            ' stops the load.
            TBar_DisTong.Value = Split(lines(10), ":")(1)
            Tbox_DisTong.Text = Split(lines(10), ":")(1)

            TBar_DisBTong.Value = Split(lines(11), ":")(1)
            Tbox_DisBTong.Text = Split(lines(11), ":")(1)

            ComBox_DataLableShow.Text = Split(lines(12), ":")(1)

            ComBox_DataLablePos.Text = Split(lines(13), ":")(1)

            TBar_LableFontSize.Value = Split(lines(14), ":")(1)
            TBox_LableFontSize.Text = Split(lines(14), ":")(1)

            ComBox_SymbolType.Text = Split(lines(15), ":")(1)

            ComBox_ExportOnline.Text = Split(lines(16), ":")(1)

            TBar_ExportPhotoSize.Value = Split(lines(17), ":")(1)
            TBox_ExportPhotoSize.Text = Split(lines(17), ":")(1)

            ComBox_ClearSheet.Text = Split(lines(18), ":")(1)

            ComBox_CreateSample.Text = Split(lines(19), ":")(1)

            ComBox_TitleShow.Text = Split(lines(20), ":")(1)

            ComBox_Title_PosX.Text = Split(lines(21), ":")(1)
            ComBox_Title_PosY.Text = Split(lines(22), ":")(1)

            TBar_TitlePadding.Value = Split(lines(23), ":")(1)
            TBox_TitlePadding.Text = Split(lines(23), ":")(1)

            TBar_TitleItemGap.Value = Split(lines(24), ":")(1)
            TBox_TitleItemGap.Text = Split(lines(24), ":")(1)

            TBar_TitleTextSize.Value = Split(lines(25), ":")(1)
            TBox_TitleTextSize.Text = Split(lines(25), ":")(1)

            TBar_TitleSubTextSize.Value = Split(lines(26), ":")(1)
            TBox_TitleSubTextSize.Text = Split(lines(26), ":")(1)

            ' All four view sliders (fields 27 to 30) are set before any of their boxes. If field
            ' 29 fails, the sliders for 27 and 28 hold new values while all four boxes keep their
            ' old text.
            TBar_View_LeftUpX.Value = Split(lines(27), ":")(1)
            TBar_View_LeftUpY.Value = Split(lines(28), ":")(1)
            TBar_View_RightBottomX.Value = Split(lines(29), ":")(1)
            TBar_View_RightBottomY.Value = Split(lines(30), ":")(1)

            TBox_View_LeftUpX.Text = Split(lines(27), ":")(1)
            TBox_View_LeftUpY.Text = Split(lines(28), ":")(1)
            TBox_View_RightBottomX.Text = Split(lines(29), ":")(1)
            TBox_View_RightBottomY.Text = Split(lines(30), ":")(1)

            ComBox_LegendShow.Text = Split(lines(31), ":")(1)
            ComBox_LegendSelectType.Text = Split(lines(32), ":")(1)
            ComBox_Legend_PosX.Text = Split(lines(33), ":")(1)
            ComBox_Legend_PosY.Text = Split(lines(34), ":")(1)
            ComBox_Legend_PosType.Text = Split(lines(35), ":")(1)

            ' The legend fields 36 to 40 use the same grouping. A failure in field 38 leaves the
            ' sliders for 36 and 37 updated and none of the five boxes changed.
            TBar_LegendPadding.Value = Split(lines(36), ":")(1)
            TBar_LegendWidth.Value = Split(lines(37), ":")(1)
            TBar_LegendHeight.Value = Split(lines(38), ":")(1)
            TBar_LegendGap.Value = Split(lines(39), ":")(1)
            TBar_LegendFontSize.Value = Split(lines(40), ":")(1)

            Tbox_LegendPadding.Text = Split(lines(36), ":")(1)
            Tbox_LegendWidth.Text = Split(lines(37), ":")(1)
            Tbox_LegendHeight.Text = Split(lines(38), ":")(1)
            Tbox_LegendGap.Text = Split(lines(39), ":")(1)
            Tbox_LegendFontSize.Text = Split(lines(40), ":")(1)

            ComBox_ToolShow.Text = Split(lines(41), ":")(1)
            ComBox_ToolZoom.Text = Split(lines(42), ":")(1)
            ComBox_ToolMagic.Text = Split(lines(43), ":")(1)
            ComBox_ToolRestore.Text = Split(lines(44), ":")(1)
            ComBox_Tool_PosX.Text = Split(lines(45), ":")(1)
            ComBox_Tool_PosY.Text = Split(lines(46), ":")(1)
            ComBox_Tool__PosType.Text = Split(lines(47), ":")(1)

            '''X
            ComBox_xAxis_Pos.Text = Split(lines(48), ":")(1)
            ' The y-axis block further down mirrors this x-axis block field for field, 15 fields
            ' later. The x position is field 48 and the y position field 63; the x label gap is
            ' field 55 and the y label gap field 70.
            ComBox_xAxis_Gap.Text = Split(lines(49), ":")(1)
            ' A value that contains a colon is cut at it. A line "key:Time: s" gives "Time", and
            ' the rest of the line is lost.
            TBox_xAxis_Name.Text = Split(lines(50), ":")(1)

            TBar_xAxis_NameSize.Value = Split(lines(51), ":")(1)
            TBox_xAxis_NameSize.Text = Split(lines(51), ":")(1)

            ComBox_xAxis_LineShow.Text = Split(lines(52), ":")(1)

            TBar_xAxis_LineWidth.Value = Split(lines(53), ":")(1)
            TBox_xAxis_LineWidth.Text = Split(lines(53), ":")(1)

            ComBox_xAxis_LableShow.Text = Split(lines(54), ":")(1)
            ' Fields 55 to 58 are four sliders first, then the four matching boxes, the same
            ' two-pass order as the view and legend groups.
            TBar_xAxis_LableGap.Value = Split(lines(55), ":")(1)
            TBar_xAxis_LableAngle.Value = Split(lines(56), ":")(1)
            TBar_xAxis_LLGap.Value = Split(lines(57), ":")(1)
            TBar_xAxis_LableFontSize.Value = Split(lines(58), ":")(1)

            TBox_xAxis_LableGap.Text = Split(lines(55), ":")(1)
            TBox_xAxis_LableAngle.Text = Split(lines(56), ":")(1)
            TBox_xAxis_LLGap.Text = Split(lines(57), ":")(1)
            TBox_xAxis_LableFontSize.Text = Split(lines(58), ":")(1)

            ComBox_xAxis_GridShow.Text = Split(lines(59), ":")(1)
            ComBox_xAxis_GridType.Text = Split(lines(60), ":")(1)
            Tbar_xAxis_GridWidth.Value = Split(lines(61), ":")(1)
            TBox_xAxis_GridWidth.Text = Split(lines(61), ":")(1)
            ComBox_xAxis_RegionShow.Text = Split(lines(62), ":")(1)

            ComBox_yAxis_Pos.Text = Split(lines(63), ":")(1)
            ComBox_yAxis_Gap.Text = Split(lines(64), ":")(1)
            Tbox_yAxis_Name.Text = Split(lines(65), ":")(1)
            TBar_yAxis_NameSize.Value = Split(lines(66), ":")(1)
            Tbox_yAxis_NameSize.Text = Split(lines(66), ":")(1)
            ComBox_yAxis_LineShow.Text = Split(lines(67), ":")(1)

            TBar_yAxis_LineWidth.Value = Split(lines(68), ":")(1)
            Tbox_yAxis_LineWidth.Text = Split(lines(68), ":")(1)
            ComBox_yAxis_LableShow.Text = Split(lines(69), ":")(1)
            TBar_yAxis_LableGap.Value = Split(lines(70), ":")(1)
            TBar_yAxis_LableAngle.Value = Split(lines(71), ":")(1)
            TBar_yAxis_LLGap.Value = Split(lines(72), ":")(1)
            TBar_yAxis_LableFontSize.Value = Split(lines(73), ":")(1)

            Tbox_yAxis_LableGap.Text = Split(lines(70), ":")(1)
            Tbox_yAxis_LableAngle.Text = Split(lines(71), ":")(1)
            Tbox_yAxis_LLGap.Text = Split(lines(72), ":")(1)
            Tbox_yAxis_LableFontSize.Text = Split(lines(73), ":")(1)

            ComBox_yAxis_GridShow.Text = Split(lines(74), ":")(1)
            ComBox_yAxis_GridType.Text = Split(lines(75), ":")(1)
            TBar_yAxis_GridWidth.Value = Split(lines(76), ":")(1)
            Tbox_yAxis_GridWidth.Text = Split(lines(76), ":")(1)
            ComBox_yAxis_RegionShow.Text = Split(lines(77), ":")(1)

            ' The y-axis minimum, maximum and split count go only into text boxes. They are not
            ' converted here, so any text, including non-numbers, loads without error.
            TBox_yAxis_MinValue.Text = Split(lines(78), ":")(1)
            TBox_yAxis_MaxValue.Text = Split(lines(79), ":")(1)
            TBox_yAxis_SplitNum.Text = Split(lines(80), ":")(1)

            ComBox_ZoomShow.Text = Split(lines(81), ":")(1)
            ComBox_VisualMapShow.Text = Split(lines(82), ":")(1)
            ComBox_VisualMapType.Text = Split(lines(83), ":")(1)

            TBox_VisualMapTopLabel.Text = Split(lines(84), ":")(1)
            TBox_VisualMapBottomLabel.Text = Split(lines(85), ":")(1)
            ' The visual map minimum and maximum are text only, like the y-axis range. Only the
            ' split count in field 88 also drives a slider.
            TBox_VisualMapMinValue.Text = Split(lines(86), ":")(1)
            TBox_VisualMapMaxValue.Text = Split(lines(87), ":")(1)
            TBox_VisualMapSplitNum.Text = Split(lines(88), ":")(1)

            ' The text box and slider both read field 88. The box is set first, so if the slider
            ' assignment fails, the box already shows the value while the slider keeps its old
            ' one.
            TBar_VisualMapSplitNum.Value = Split(lines(88), ":")(1)

            ComBox_yAxis_AutoValue.Text = Split(lines(89), ":")(1)

            ' Fields 90 to 95 are all combo box text, so none of them can fail on conversion.
            ComBox_xAxis_TickShow.Text = Split(lines(90), ":")(1)
            ComBox_yAxis_TickShow.Text = Split(lines(91), ":")(1)
            ComBox_AreaShow.Text = Split(lines(92), ":")(1)

            ComBox_stackShow.Text = Split(lines(93), ":")(1)
            ComBox_ChartTypeB.Text = Split(lines(94), ":")(1)
            ComBox_stackShowB.Text = Split(lines(95), ":")(1)

            ' This is the second assignment of the DisTong and DisBTong sliders, and fields 96 and
            ' 97 replace what fields 10 and 11 put there. Field 98 is the only new pair in this
            ' group.
            TBar_DisTong.Value = Split(lines(96), ":")(1)
            TBar_DisBTong.Value = Split(lines(97), ":")(1)
            TBar_BarWidth.Value = Split(lines(98), ":")(1)

            Tbox_DisTong.Text = Split(lines(96), ":")(1)
            Tbox_DisBTong.Text = Split(lines(97), ":")(1)
            Tbox_BarWidth.Text = Split(lines(98), ":")(1)

            ComBox_roseTypeShow.Text = Split(lines(99), ":")(1)
            ComBox_roseType.Text = Split(lines(100), ":")(1)


            ComBox_PieselectMode.Text = Split(lines(101), ":")(1)
            ComBox_labelLine_Show.Text = Split(lines(102), ":")(1)
            ' The six pie sliders, fields 103 to 108, are set before their six boxes. A failure
            ' among them leaves every pie box with its old text.
            TBar_PieCenterX.Value = Split(lines(103), ":")(1)
            TBar_PieCenterY.Value = Split(lines(104), ":")(1)
            TBar_PieRadiusInner.Value = Split(lines(105), ":")(1)
            TBar_PieRadiusOuter.Value = Split(lines(106), ":")(1)
            TBar_StartAngle.Value = Split(lines(107), ":")(1)
            TBar_SlectOffset.Value = Split(lines(108), ":")(1)

            Tbox_PieCenterX.Text = Split(lines(103), ":")(1)
            Tbox_PieCenterY.Text = Split(lines(104), ":")(1)
            Tbox_PieRadiusInner.Text = Split(lines(105), ":")(1)
            Tbox_PieRadiusOuter.Text = Split(lines(106), ":")(1)
            Tbox_StartAngle.Text = Split(lines(107), ":")(1)
            Tbox_SlectOffset.Text = Split(lines(108), ":")(1)

            ComBox_SSymbolType.Text = Split(lines(109), ":")(1)
            ' The statement order here differs from the file order (109, 111, 112, 110). Only the
            ' index decides which field a control gets.
            TBar_SSymbolFrame.Value = Split(lines(111), ":")(1)
            TBar_SSymbolAngle.Value = Split(lines(112), ":")(1)
            ComBox_SSymbolAuto.Text = Split(lines(110), ":")(1)
            Tbox_SSymbolFrame.Text = Split(lines(111), ":")(1)
            Tbox_SSymbolAngle.Text = Split(lines(112), ":")(1)

            ComBox_BackShapType.Text = Split(lines(113), ":")(1)
            ComBox_RadarAxisShow.Text = Split(lines(114), ":")(1)
            ComBox_RadarAxisLabelShow.Text = Split(lines(115), ":")(1)
            ComBox_RadaGridShow.Text = Split(lines(116), ":")(1)
            ComBox_RadarAxisType.Text = Split(lines(117), ":")(1)
            ComBox_RadaGridType.Text = Split(lines(118), ":")(1)
            ComBox_RSymbolType.Text = Split(lines(119), ":")(1)

            ' From here the order is reversed: boxes first, then sliders. Fields 120 and 121 have
            ' boxes but no sliders. If a radar slider fails, all nine boxes already show fields
            ' 120 to 128 while that slider and the later ones keep their old values.
            Tbox_RadarAxisWidth.Text = Split(lines(120), ":")(1)
            Tbox_RadaGridWidth.Text = Split(lines(121), ":")(1)
            Tbox_RSymbolSize.Text = Split(lines(122), ":")(1)
            Tbox_RSymbolAngle.Text = Split(lines(123), ":")(1)
            Tbox_RadarCenterX.Text = Split(lines(124), ":")(1)
            Tbox_RadarCenterY.Text = Split(lines(125), ":")(1)
            Tbox_RadarRadius.Text = Split(lines(126), ":")(1)
            Tbox_RadarStartAngle.Text = Split(lines(127), ":")(1)
            Tbox_RadarSplitNum.Text = Split(lines(128), ":")(1)

            TBar_RSymbolSize.Value = Split(lines(122), ":")(1)
            TBar_RSymbolAngle.Value = Split(lines(123), ":")(1)
            TBar_RadarCenterX.Value = Split(lines(124), ":")(1)
            TBar_RadarCenterY.Value = Split(lines(125), ":")(1)
            TBar_RadarRadius.Value = Split(lines(126), ":")(1)
            TBar_RadarStartAngle.Value = Split(lines(127), ":")(1)
            TBar_RadarSplitNum.Value = Split(lines(128), ":")(1)

            ComBox_RelationType.Text = Split(lines(129), ":")(1)
            ComBox_RelationRoam.Text = Split(lines(130), ":")(1)


            ' The relation fields 131 and 132 use the same boxes-first order, and so do 135 and
            ' 136 below.
            Tbox_RelationLineWidth.Text = Split(lines(131), ":")(1)
            Tbox_RelationLineCurve.Text = Split(lines(132), ":")(1)

            TBar_RelationLineWidth.Value = Split(lines(131), ":")(1)
            TBar_RelationLineCurve.Value = Split(lines(132), ":")(1)

            ComBox_ReSymbolType.Text = Split(lines(133), ":")(1)
            ComBox_RotateLabel.Text = Split(lines(134), ":")(1)

            Tbox_Repulsion.Text = Split(lines(135), ":")(1)
            Tbox_ReSymbolFrame.Text = Split(lines(136), ":")(1)

            TBar_Repulsion.Value = Split(lines(135), ":")(1)
            TBar_ReSymbolFrame.Value = Split(lines(136), ":")(1)

            ComBox_PSymbolType.Text = Split(lines(137), ":")(1)
            ' Field 138 sets only a text box, with no paired slider.
            Tbox_PBarWidth.Text = Split(lines(138), ":")(1)

            ' The word cloud font sizes go back to slider-then-box pairs, one field at a time.
            TBar_CloudFontSizeMin.Value = Split(lines(139), ":")(1)
            TBox_CloudFontSizeMin.Text = Split(lines(139), ":")(1)
            TBar_CloudFontSizeMax.Value = Split(lines(140), ":")(1)
            TBox_CloudFontSizeMax.Text = Split(lines(140), ":")(1)
            ComBox_MaskType.Text = Split(lines(141), ":")(1)


            ' Fields 142 to 156 are not read by this method. The x-axis range and auto flag come
            ' from fields 157 to 160, so the file needs at least 161 lines; a shorter file fails
            ' here after every earlier control has already been set.
            Tbox_xAxis_MinValue.Text = Split(lines(157), ":")(1)
            ' The x-axis range uses text boxes only, like the y-axis range in fields 78 to 80.
            Tbox_xAxis_MaxValue.Text = Split(lines(158), ":")(1)
            Tbox_xAxis_SplitNum.Text = Split(lines(159), ":")(1)

            ' Lines after field 160 are never read, including the empty element that a trailing CR
            ' LF adds, so extra lines at the end are ignored.
            ComBox_xAxis_AutoValue.Text = Split(lines(160), ":")(1)

        Catch ex As Exception

            ' Only the message text is shown. Controls set before the failure keep their new
            ' values, and the remaining controls keep what they had.
            MsgBox(ex.Message)

        End Try

    End Sub

End Class
