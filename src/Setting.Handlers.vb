' Backs a settings dialog that keeps every chart option as text in its controls and writes them
' all to C:\DataCharts\Setting.ini. Each track bar's change handler copies the bar's value into a
' paired text box. Setting_Maker reads only text boxes and combo boxes, so a slider reaches the
' file solely through that copy. Submit writes and then closes, Apply writes and then asks
' AddinModule.CurrentInstance to run ChartMaker while the form stays open, Cancel closes without
' writing, and Reload calls PLoadSetting without writing. Create Default replaces the file with
' the embedded Setting resource before reloading, and two helpers convert between a Color and
' comma-separated RGBA text.
Partial Public Class Setting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reorders an "R,G,B,A" string, whose alpha is a 0–1 fraction, into "A,R,G,B" with the alpha
    ''' scaled to 0–255. Split runs four times on the same input and only parts 0 to 3 are used. Any
    ''' extra parts are ignored, and fewer than four parts raise IndexOutOfRangeException.
    ''' </summary>
    Private Function RBGA2PickText(ByVal color As String) As String
        ' Int floors the scaled alpha. Example: "255, 0, 0, 0.5" splits to "255", " 0", " 0", "
        ' 0.5"; 0.5 * 255 = 127.5 floors to 127, giving "127,255, 0, 0". The leading spaces from
        ' the input stay on the colour parts.
        Return Int(CDbl(Split(color, ",")(3)) * 255) & "," & Split(color, ",")(0) & "," & Split(color, ",")(1) & "," & Split(color, ",")(2)
    End Function


    ''' <summary>
    ''' Feeds key 4.LineSymbolSize. Like every handler of this shape, it assigns the numeric Value
    ''' to Text through implicit conversion to its string form. The text box then holds exactly what
    ''' Setting_Maker will write, whatever the bar's range is.
    ''' </summary>
    Private Sub TBar_Line_SymbolSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_Line_SymbolSize.EditValueChanged
        TBox_Line_SymbolSize.Text = TBar_Line_SymbolSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 6.AnimationTime. The bar and the text box are not kept in sync the other way:
    ''' typing in the box does not move the bar.
    ''' </summary>
    Private Sub TBar_AnimationTime_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_AnimationTime.EditValueChanged
        TBox_AnimationTime.Text = TBar_AnimationTime.Value
    End Sub

    ''' <summary>
    ''' Builds the whole settings file as one string and overwrites the file with it. The first line
    ''' is versionInner, and each later line is "number.Key:value", numbered 2 to 163 in a fixed
    ''' order. Values are the raw Text of the controls with no validation or escaping, so a value
    ''' containing a line break would split its line. Changing a key's number, spelling or position
    ''' changes the file layout, so the resource written by Btn_CreateDefault_Click must keep the
    ''' same layout.
    ''' </summary>
    Private Sub Setting_Maker()
        ' Keys 11/12 and 97/98 both read Tbox_DisTong and Tbox_DisBTong, so each pair always holds
        ' equal values. Keys 143 to 157, 162 and 163 are written as the literal 0, so no control
        ' on this form affects them. No line break follows key 163.
        Dim SettingText As String = versionInner & vbCrLf & "2.ChartTyp:" & ComBox_ChartType.Text & vbCrLf & "3.LineCurve:" & ComBox_Curve.Text & vbCrLf & "4.LineSymbolSize:" & TBox_Line_SymbolSize.Text & vbCrLf & "5.InitialAnimation:" & ComBox_InitialAnimation.Text & vbCrLf & "6.AnimationTime:" & TBox_AnimationTime.Text & vbCrLf & "7.AnimationType:" & ComBox_AnimationType.Text & vbCrLf & "8.SymbolFrame:" & TBox_SymbolFrame.Text & vbCrLf & "9.SymbolAngle:" & TBox_SymbolAngle.Text & vbCrLf & "10.LineWidth:" & TBox_LineWidth.Text & vbCrLf & "11.Bar_DisTong:" & Tbox_DisTong.Text & vbCrLf & "12.Bar_DisBTong:" & Tbox_DisBTong.Text & vbCrLf & "13.DataLableShow:" & ComBox_DataLableShow.Text & vbCrLf & "14.DataLablePos:" & ComBox_DataLablePos.Text & vbCrLf & "15.LableFontSize:" & TBox_LableFontSize.Text & vbCrLf & "16.SymbolType:" & ComBox_SymbolType.Text & vbCrLf & "17.ExportOnline:" & ComBox_ExportOnline.Text & vbCrLf & "18.ExportPhotoSize:" & TBox_ExportPhotoSize.Text & vbCrLf & "19.ClearSheet:" & ComBox_ClearSheet.Text & vbCrLf & "20.CreateSample:" & ComBox_CreateSample.Text & vbCrLf & "21.TitleShow:" & ComBox_TitleShow.Text & vbCrLf & "22.Title_PosX:" & ComBox_Title_PosX.Text & vbCrLf & "23.Title_PosY:" & ComBox_Title_PosY.Text & vbCrLf & "24.TitlePadding:" & TBox_TitlePadding.Text & vbCrLf & "25.TitleItemGap:" & TBox_TitleItemGap.Text & vbCrLf & "26.TitleTextSize:" & TBox_TitleTextSize.Text & vbCrLf & "27.TitleSubTextSize:" & TBox_TitleSubTextSize.Text & vbCrLf & "28.View_LeftUpX:" & TBox_View_LeftUpX.Text & vbCrLf & "29.View_LeftUpY:" & TBox_View_LeftUpY.Text & vbCrLf & "30.View_RightBottomX:" & TBox_View_RightBottomX.Text & vbCrLf & "31.View_RightBottomY:" & TBox_View_RightBottomY.Text & vbCrLf & "32.LegendShow:" & ComBox_LegendShow.Text & vbCrLf & "33.LegendSelectType:" & ComBox_LegendSelectType.Text & vbCrLf & "34.Legend_PosX:" & ComBox_Legend_PosX.Text & vbCrLf & "35.Legend_PosY:" & ComBox_Legend_PosY.Text & vbCrLf & "36.Legend_PosType:" & ComBox_Legend_PosType.Text & vbCrLf & "37.LegendPadding:" & Tbox_LegendPadding.Text & vbCrLf & "38.LegendWidth:" & Tbox_LegendWidth.Text & vbCrLf & "39.LegendHeight:" & Tbox_LegendHeight.Text & vbCrLf & "40.LegendGap:" & Tbox_LegendGap.Text & vbCrLf & "41.LegendFontSize:" & Tbox_LegendFontSize.Text & vbCrLf & "42.ToolShow:" & ComBox_ToolShow.Text & vbCrLf & "43.ToolZoom:" & ComBox_ToolZoom.Text & vbCrLf & "44.ToolMagic:" & ComBox_ToolMagic.Text & vbCrLf & "45.ToolRestore:" & ComBox_ToolRestore.Text & vbCrLf & "46.Tool_PosX:" & ComBox_Tool_PosX.Text & vbCrLf & "47.Tool_PosY:" & ComBox_Tool_PosY.Text & vbCrLf & "48.Tool__PosType:" & ComBox_Tool__PosType.Text & vbCrLf & "49.xAxis_Pos:" & ComBox_xAxis_Pos.Text & vbCrLf & "50.xAxis_Gap:" & ComBox_xAxis_Gap.Text & vbCrLf & "51.xAxis_Name:" & TBox_xAxis_Name.Text & vbCrLf & "52.xAxis_NameSize:" & TBox_xAxis_NameSize.Text & vbCrLf & "53.xAxis_LineShow:" & ComBox_xAxis_LineShow.Text & vbCrLf & "54.xAxis_LineWidth:" & TBox_xAxis_LineWidth.Text & vbCrLf & "55.xAxis_LableShow:" & ComBox_xAxis_LableShow.Text & vbCrLf & "56.xAxis_LableGap:" & TBox_xAxis_LableGap.Text & vbCrLf & "57.xAxis_LableAngle:" & TBox_xAxis_LableAngle.Text & vbCrLf & "58.xAxis_LLGap:" & TBox_xAxis_LLGap.Text & vbCrLf & "59.xAxis_LableFontSize:" & TBox_xAxis_LableFontSize.Text & vbCrLf & "60.xAxis_GridShow:" & ComBox_xAxis_GridShow.Text & vbCrLf & "61.xAxis_GridType:" & ComBox_xAxis_GridType.Text & vbCrLf & "62.xAxis_GridWidth:" & TBox_xAxis_GridWidth.Text & vbCrLf & "63.xAxis_RegionShow:" & ComBox_xAxis_RegionShow.Text & vbCrLf & "64.yAxis_Pos:" & ComBox_yAxis_Pos.Text & vbCrLf & "65.yAxis_Gap:" & ComBox_yAxis_Gap.Text & vbCrLf & "66.yAxis_Name:" & Tbox_yAxis_Name.Text & vbCrLf & "67.yAxis_NameSize:" & Tbox_yAxis_NameSize.Text & vbCrLf & "68.yAxis_LineShow:" & ComBox_yAxis_LineShow.Text & vbCrLf & "69.yAxis_LineWidth:" & Tbox_yAxis_LineWidth.Text & vbCrLf & "70.yAxis_LableShow:" & ComBox_yAxis_LableShow.Text & vbCrLf & "71.yAxis_LableGap:" & Tbox_yAxis_LableGap.Text & vbCrLf & "72.yAxis_LableAngle:" & Tbox_yAxis_LableAngle.Text & vbCrLf & "73.yAxis_LLGap:" & Tbox_yAxis_LLGap.Text & vbCrLf & "74.yAxis_LableFontSize:" & Tbox_yAxis_LableFontSize.Text & vbCrLf & "75.yAxis_GridShow:" & ComBox_yAxis_GridShow.Text & vbCrLf & "76.yAxis_GridType:" & ComBox_yAxis_GridType.Text & vbCrLf & "77.yAxis_GridWidth:" & Tbox_yAxis_GridWidth.Text & vbCrLf & "78.yAxis_RegionShow:" & ComBox_yAxis_RegionShow.Text & vbCrLf & "79.yAxis_MinValue:" & TBox_yAxis_MinValue.Text & vbCrLf & "80.yAxis_MaxValue:" & TBox_yAxis_MaxValue.Text & vbCrLf & "81.yAxis_SplitNum:" & TBox_yAxis_SplitNum.Text & vbCrLf & "82.ZoomShow:" & ComBox_ZoomShow.Text & vbCrLf & "83.VisualMapShow:" & ComBox_VisualMapShow.Text & vbCrLf & "84.VisualMapType:" & ComBox_VisualMapType.Text & vbCrLf & "85.VisualMapTopLabel:" & TBox_VisualMapTopLabel.Text & vbCrLf & "86.VisualMapBottomLabel:" & TBox_VisualMapBottomLabel.Text & vbCrLf & "87.VisualMapMinValue:" & TBox_VisualMapMinValue.Text & vbCrLf & "88.VisualMapMaxValue:" & TBox_VisualMapMaxValue.Text & vbCrLf & "89.VisualMapSplitNum:" & TBox_VisualMapSplitNum.Text & vbCrLf & "90.yAxis_AutoValue:" & ComBox_yAxis_AutoValue.Text & vbCrLf & "91.xAxis_TickShow:" & ComBox_xAxis_TickShow.Text & vbCrLf & "92.yAxis_TickShow:" & ComBox_yAxis_TickShow.Text & vbCrLf & "93.AreaShow:" & ComBox_AreaShow.Text & vbCrLf & "94.stackShow:" & ComBox_stackShow.Text & vbCrLf & "95.ChartTypeB:" & ComBox_ChartTypeB.Text & vbCrLf & "96.stackShowB:" & ComBox_stackShowB.Text & vbCrLf & "97.DisTong:" & Tbox_DisTong.Text & vbCrLf & "98.DisBTong:" & Tbox_DisBTong.Text & vbCrLf & "99.BarWidth:" & Tbox_BarWidth.Text & vbCrLf & "100.roseTypeShow:" & ComBox_roseTypeShow.Text & vbCrLf & "101.roseType:" & ComBox_roseType.Text & vbCrLf & "102.PieselectMode:" & ComBox_PieselectMode.Text & vbCrLf & "103.labelLine_Show:" & ComBox_labelLine_Show.Text & vbCrLf & "104.PieCenterX:" & Tbox_PieCenterX.Text & vbCrLf & "105.PieCenterY:" & Tbox_PieCenterY.Text & vbCrLf & "106.PieRadiusInner:" & Tbox_PieRadiusInner.Text & vbCrLf & "107.PieRadiusOuter:" & Tbox_PieRadiusOuter.Text & vbCrLf & "108.StartAngle:" & Tbox_StartAngle.Text & vbCrLf & "109.SlectOffset:" & Tbox_SlectOffset.Text & vbCrLf & "110.SSymbolType:" & ComBox_SSymbolType.Text & vbCrLf & "111.SSymbolAuto:" & ComBox_SSymbolAuto.Text & vbCrLf & "112.SSymbolFrame:" & Tbox_SSymbolFrame.Text & vbCrLf & "113.SSymbolAngle:" & Tbox_SSymbolAngle.Text & vbCrLf & "114.BackShapType:" & ComBox_BackShapType.Text & vbCrLf & "115.RadarAxisShow:" & ComBox_RadarAxisShow.Text & vbCrLf & "116.RadarAxisLabelShow:" & ComBox_RadarAxisLabelShow.Text & vbCrLf & "117.RadaGridShow:" & ComBox_RadaGridShow.Text & vbCrLf & "118.RadarAxisType:" & ComBox_RadarAxisType.Text & vbCrLf & "119.RadaGridType:" & ComBox_RadaGridType.Text & vbCrLf & "120.RSymbolType:" & ComBox_RSymbolType.Text & vbCrLf & "121.RadarAxisWidth:" & Tbox_RadarAxisWidth.Text & vbCrLf & "122.RadaGridWidth:" & Tbox_RadaGridWidth.Text & vbCrLf & "123.RSymbolSize:" & Tbox_RSymbolSize.Text & vbCrLf & "124.RSymbolAngle:" & Tbox_RSymbolAngle.Text & vbCrLf & "125.RadarCenterX:" & Tbox_RadarCenterX.Text & vbCrLf & "126.RadarCenterY:" & Tbox_RadarCenterY.Text & vbCrLf & "127.RadarRadius:" & Tbox_RadarRadius.Text & vbCrLf & "128.RadarStartAngle:" & Tbox_RadarStartAngle.Text & vbCrLf & "129.RadarSplitNum:" & Tbox_RadarSplitNum.Text & vbCrLf & "130.RelationType:" & ComBox_RelationType.Text & vbCrLf & "131.RelationRoam:" & ComBox_RelationRoam.Text & vbCrLf & "132.RelationLineWidth:" & Tbox_RelationLineWidth.Text & vbCrLf & "133.RelationLineCurve:" & Tbox_RelationLineCurve.Text & vbCrLf & "134.ReSymbolType:" & ComBox_ReSymbolType.Text & vbCrLf & "135.RotateLabel:" & ComBox_RotateLabel.Text & vbCrLf & "136.Repulsion:" & Tbox_Repulsion.Text & vbCrLf & "137.ReSymbolFrame:" & Tbox_ReSymbolFrame.Text & vbCrLf & "138.PSymbolType:" & ComBox_PSymbolType.Text & vbCrLf & "139.PBarWidth:" & Tbox_PBarWidth.Text & vbCrLf & "140.CloudFontSizeMin:" & TBox_CloudFontSizeMin.Text & vbCrLf & "141.CloudFontSizeMax:" & TBox_CloudFontSizeMax.Text & vbCrLf & "142.MaskType:" & ComBox_MaskType.Text & vbCrLf & "143.MigrateSymbol:" & 0 & vbCrLf & "144.MSymbolSize:" & 0 & vbCrLf & "145.MigrateLineWidth:" & 0 & vbCrLf & "146.MigrateSpeed:" & 0 & vbCrLf & "147.MigrateCurve:" & 0 & vbCrLf & "148.MapCenterLng:" & 0 & vbCrLf & "149.MapCenterLat:" & 0 & vbCrLf & "150.MapZomSize:" & 0 & vbCrLf & "151.MapLabelFontSize:" & 0 & vbCrLf & "152.MapColor:" & 0 & vbCrLf & "153.MapBackColor:" & 0 & vbCrLf & "154.FrameColor:" & 0 & vbCrLf & "155.MapColorAuto:" & 0 & vbCrLf & "156.MapBackColorAuto:" & 0 & vbCrLf & "157.FrameColorAuto:" & 0 & vbCrLf & "158.xAxis_MinValue:" & Tbox_xAxis_MinValue.Text & vbCrLf & "159.xAxis_MaxValue:" & Tbox_xAxis_MaxValue.Text & vbCrLf & "160.xAxis_SplitNum:" & Tbox_xAxis_SplitNum.Text & vbCrLf & "161.xAxis_AutoValue:" & ComBox_xAxis_AutoValue.Text & vbCrLf & "162.MapTotalPoint:" & 0 & vbCrLf & "163.MigrateSymbolAngel:" & 0
        Try
            ' Append is False, so each call replaces the file rather than extending it. A missing
            ' folder, a locked file or denied access throws and lands in the Catch.
            My.Computer.FileSystem.WriteAllText("C:\DataCharts\Setting.ini", SettingText, False)
        Catch ex As Exception
            ' The error is only shown, and the method still returns normally. Callers such as
            ' Btn_Summit_Click and Btn_Apply_Click therefore go on to close the form or call
            ' ChartMaker even when nothing was saved.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works in the opposite direction to RBGA2PickText: it formats a Color as "R, G, B, a" with ",
    ''' " separators and the alpha as a fraction. Math.Round to two digits uses round-half-to-even.
    ''' </summary>
    Public Function PickColor2RBGA(ByVal color As Color) As String
        ' Example: A = 128 gives 128/255 ≈ 0.50196, rounded to 0.5, so Color.FromArgb(128, 255, 0,
        ' 0) becomes "255, 0, 0, 0.5". Fed back through RBGA2PickText, that alpha becomes 127
        ' rather than 128, because of the rounding here and the floor there.
        Return color.R & ", " & color.G & ", " & color.B & ", " & Math.Round(color.A / 255, 2)
    End Function


    ''' <summary>
    ''' Feeds key 8.SymbolFrame.
    ''' </summary>
    Private Sub TBar_Line_SymbolFrame_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_Line_SymbolFrame.EditValueChanged
        TBox_SymbolFrame.Text = TBar_Line_SymbolFrame.Value

    End Sub

    ''' <summary>
    ''' Feeds key 9.SymbolAngle.
    ''' </summary>
    Private Sub TBar_Line_SymbolAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_Line_SymbolAngle.EditValueChanged
        TBox_SymbolAngle.Text = TBar_Line_SymbolAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 10.LineWidth.
    ''' </summary>
    Private Sub TBar_LineWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LineWidth.EditValueChanged
        TBox_LineWidth.Text = TBar_LineWidth.Value
    End Sub

    ''' <summary>
    ''' The one text box filled here is read twice by Setting_Maker, for keys 11.Bar_DisTong and
    ''' 97.DisTong.
    ''' </summary>
    Private Sub TBar_Bar_DisTong_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_DisTong.EditValueChanged
        Tbox_DisTong.Text = TBar_DisTong.Value
    End Sub

    ''' <summary>
    ''' Fills the single source of keys 12.Bar_DisBTong and 98.DisBTong, so both keys change
    ''' together.
    ''' </summary>
    Private Sub TBar_Bar_DisBTong_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_DisBTong.EditValueChanged
        Tbox_DisBTong.Text = TBar_DisBTong.Value
    End Sub

    ''' <summary>
    ''' Feeds key 15.LableFontSize.
    ''' </summary>
    Private Sub TBar_LableFontSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LableFontSize.EditValueChanged
        TBox_LableFontSize.Text = TBar_LableFontSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 18.ExportPhotoSize.
    ''' </summary>
    Private Sub TBar_ExportPhotoSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_ExportPhotoSize.EditValueChanged
        TBox_ExportPhotoSize.Text = TBar_ExportPhotoSize.Value
    End Sub

    ''' <summary>
    ''' Calls PLoadSetting without writing first, so this button never changes the file itself.
    ''' </summary>
    Private Sub Btn_Reload_Click(sender As Object, e As EventArgs) Handles Btn_Reload.Click
        PLoadSetting()
    End Sub

    ''' <summary>
    ''' Writes, then closes. Because Setting_Maker catches its own exceptions, Close runs even after
    ''' a failed write, and the user only sees the message box from that failure.
    ''' </summary>
    Private Sub Btn_Summit_Click(sender As Object, e As EventArgs) Handles Btn_Summit.Click
        Setting_Maker()
        Close()
    End Sub

    ''' <summary>
    ''' Closes without calling Setting_Maker, so nothing changed in the dialog since the last write
    ''' reaches the file.
    ''' </summary>
    Private Sub Btn_Cancel_Click(sender As Object, e As EventArgs) Handles Btn_Cancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Feeds key 24.TitlePadding.
    ''' </summary>
    Private Sub TBar_TitlePadding_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_TitlePadding.EditValueChanged
        TBox_TitlePadding.Text = TBar_TitlePadding.Value
    End Sub

    ''' <summary>
    ''' Feeds key 25.TitleItemGap.
    ''' </summary>
    Private Sub TBar_TitleItemGap_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_TitleItemGap.EditValueChanged
        TBox_TitleItemGap.Text = TBar_TitleItemGap.Value
    End Sub

    ''' <summary>
    ''' Feeds key 26.TitleTextSize.
    ''' </summary>
    Private Sub TBar_TitleTextSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_TitleTextSize.EditValueChanged
        TBox_TitleTextSize.Text = TBar_TitleTextSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 27.TitleSubTextSize.
    ''' </summary>
    Private Sub TBar_TitleSubTextSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_TitleSubTextSize.EditValueChanged
        TBox_TitleSubTextSize.Text = TBar_TitleSubTextSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 28.View_LeftUpX. The four view bars are copied independently, so nothing here
    ''' keeps the left-up corner before the right-bottom one.
    ''' </summary>
    Private Sub TBar_View_LeftUpX_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_View_LeftUpX.EditValueChanged
        TBox_View_LeftUpX.Text = TBar_View_LeftUpX.Value
    End Sub

    ''' <summary>
    ''' Feeds key 29.View_LeftUpY.
    ''' </summary>
    Private Sub TBar_View_LeftUpY_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_View_LeftUpY.EditValueChanged
        TBox_View_LeftUpY.Text = TBar_View_LeftUpY.Value
    End Sub

    ''' <summary>
    ''' Feeds key 30.View_RightBottomX.
    ''' </summary>
    Private Sub TBar_View_RightBottomX_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_View_RightBottomX.EditValueChanged
        TBox_View_RightBottomX.Text = TBar_View_RightBottomX.Value
    End Sub

    ''' <summary>
    ''' Feeds key 31.View_RightBottomY.
    ''' </summary>
    Private Sub TBar_View_RightBottomY_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_View_RightBottomY.EditValueChanged
        TBox_View_RightBottomY.Text = TBar_View_RightBottomY.Value
    End Sub

    ''' <summary>
    ''' Feeds key 37.LegendPadding.
    ''' </summary>
    Private Sub TBar_LegendPadding_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LegendPadding.EditValueChanged
        Tbox_LegendPadding.Text = TBar_LegendPadding.Value
    End Sub

    ''' <summary>
    ''' Feeds key 38.LegendWidth.
    ''' </summary>
    Private Sub TBar_LegendWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LegendWidth.EditValueChanged
        Tbox_LegendWidth.Text = TBar_LegendWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 39.LegendHeight.
    ''' </summary>
    Private Sub TBar_LegendHeight_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LegendHeight.EditValueChanged
        Tbox_LegendHeight.Text = TBar_LegendHeight.Value
    End Sub

    ''' <summary>
    ''' Feeds key 40.LegendGap.
    ''' </summary>
    Private Sub TBar_LegendGap_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LegendGap.EditValueChanged
        Tbox_LegendGap.Text = TBar_LegendGap.Value
    End Sub

    ''' <summary>
    ''' Feeds key 41.LegendFontSize.
    ''' </summary>
    Private Sub TBar_LegendFontSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_LegendFontSize.EditValueChanged
        Tbox_LegendFontSize.Text = TBar_LegendFontSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 52.xAxis_NameSize.
    ''' </summary>
    Private Sub TBar_xAxis_NameSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_xAxis_NameSize.EditValueChanged
        TBox_xAxis_NameSize.Text = TBar_xAxis_NameSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 54.xAxis_LineWidth.
    ''' </summary>
    Private Sub TBar_xAxis_LineWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_xAxis_LineWidth.EditValueChanged
        TBox_xAxis_LineWidth.Text = TBar_xAxis_LineWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 56.xAxis_LableGap.
    ''' </summary>
    Private Sub TBar_xAxis_LableGap_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_xAxis_LableGap.EditValueChanged
        TBox_xAxis_LableGap.Text = TBar_xAxis_LableGap.Value
    End Sub

    ''' <summary>
    ''' Feeds key 57.xAxis_LableAngle.
    ''' </summary>
    Private Sub TBar_xAxis_LableAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_xAxis_LableAngle.EditValueChanged
        TBox_xAxis_LableAngle.Text = TBar_xAxis_LableAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 58.xAxis_LLGap.
    ''' </summary>
    Private Sub TBar_xAxis_LLGap_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_xAxis_LLGap.EditValueChanged
        TBox_xAxis_LLGap.Text = TBar_xAxis_LLGap.Value
    End Sub

    ''' <summary>
    ''' Feeds key 59.xAxis_LableFontSize.
    ''' </summary>
    Private Sub TBar_xAxis_LableFontSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_xAxis_LableFontSize.EditValueChanged
        TBox_xAxis_LableFontSize.Text = TBar_xAxis_LableFontSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 62.xAxis_GridWidth.
    ''' </summary>
    Private Sub Tbar_xAxis_GridWidth_EditValueChanged(sender As Object, e As EventArgs) Handles Tbar_xAxis_GridWidth.EditValueChanged
        TBox_xAxis_GridWidth.Text = Tbar_xAxis_GridWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 67.yAxis_NameSize.
    ''' </summary>
    Private Sub TBar_yAxis_NameSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_NameSize.EditValueChanged
        Tbox_yAxis_NameSize.Text = TBar_yAxis_NameSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 69.yAxis_LineWidth.
    ''' </summary>
    Private Sub TBar_yAxis_LineWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_LineWidth.EditValueChanged
        Tbox_yAxis_LineWidth.Text = TBar_yAxis_LineWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 71.yAxis_LableGap.
    ''' </summary>
    Private Sub TBar_yAxis_LableGap_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_LableGap.EditValueChanged
        Tbox_yAxis_LableGap.Text = TBar_yAxis_LableGap.Value
    End Sub

    ''' <summary>
    ''' Feeds key 72.yAxis_LableAngle.
    ''' </summary>
    Private Sub TBar_yAxis_LableAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_LableAngle.EditValueChanged
        Tbox_yAxis_LableAngle.Text = TBar_yAxis_LableAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 73.yAxis_LLGap.
    ''' </summary>
    Private Sub TBar_yAxis_LLGap_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_LLGap.EditValueChanged
        Tbox_yAxis_LLGap.Text = TBar_yAxis_LLGap.Value
    End Sub

    ''' <summary>
    ''' Feeds key 74.yAxis_LableFontSize.
    ''' </summary>
    Private Sub TBar_yAxis_LableFontSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_LableFontSize.EditValueChanged
        Tbox_yAxis_LableFontSize.Text = TBar_yAxis_LableFontSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 77.yAxis_GridWidth.
    ''' </summary>
    Private Sub TBar_yAxis_GridWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_yAxis_GridWidth.EditValueChanged
        Tbox_yAxis_GridWidth.Text = TBar_yAxis_GridWidth.Value
    End Sub

    ''' <summary>
    ''' Writes the file first and then calls ChartMaker on AddinModule.CurrentInstance, so the file
    ''' at that path already holds the dialog's values when ChartMaker runs. Unlike
    ''' Btn_Summit_Click, the form stays open for further edits. A failed write is only reported,
    ''' and ChartMaker is still called afterwards.
    ''' </summary>
    Private Sub Btn_Apply_Click(sender As Object, e As EventArgs) Handles Btn_Apply.Click
        Setting_Maker()
        AddinModule.CurrentInstance.ChartMaker()
    End Sub

    ''' <summary>
    ''' Feeds key 89.VisualMapSplitNum.
    ''' </summary>
    Private Sub TBar_VisualMapSplitNum_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_VisualMapSplitNum.EditValueChanged
        TBox_VisualMapSplitNum.Text = TBar_VisualMapSplitNum.Value
    End Sub

    ''' <summary>
    ''' Feeds key 99.BarWidth.
    ''' </summary>
    Private Sub TBar_BarWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_BarWidth.EditValueChanged
        Tbox_BarWidth.Text = TBar_BarWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 139.PBarWidth.
    ''' </summary>
    Private Sub TBar_PBarWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_PBarWidth.EditValueChanged
        Tbox_PBarWidth.Text = TBar_PBarWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 104.PieCenterX.
    ''' </summary>
    Private Sub TBar_PieCenterX_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_PieCenterX.EditValueChanged
        Tbox_PieCenterX.Text = TBar_PieCenterX.Value
    End Sub

    ''' <summary>
    ''' Feeds key 105.PieCenterY.
    ''' </summary>
    Private Sub TBar_PieCenterY_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_PieCenterY.EditValueChanged
        Tbox_PieCenterY.Text = TBar_PieCenterY.Value
    End Sub

    ''' <summary>
    ''' Feeds key 106.PieRadiusInner. The inner and outer bars are copied independently, so the pair
    ''' written can have inner above outer.
    ''' </summary>
    Private Sub TBar_PieRadiusInner_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_PieRadiusInner.EditValueChanged
        Tbox_PieRadiusInner.Text = TBar_PieRadiusInner.Value
    End Sub

    ''' <summary>
    ''' Feeds key 107.PieRadiusOuter.
    ''' </summary>
    Private Sub TBar_PieRadiusOuter_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_PieRadiusOuter.EditValueChanged
        Tbox_PieRadiusOuter.Text = TBar_PieRadiusOuter.Value
    End Sub

    ''' <summary>
    ''' Feeds key 108.StartAngle.
    ''' </summary>
    Private Sub TBar_StartAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_StartAngle.EditValueChanged
        Tbox_StartAngle.Text = TBar_StartAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 109.SlectOffset.
    ''' </summary>
    Private Sub TBar_SlectOffset_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_SlectOffset.EditValueChanged
        Tbox_SlectOffset.Text = TBar_SlectOffset.Value
    End Sub

    ''' <summary>
    ''' Feeds key 112.SSymbolFrame.
    ''' </summary>
    Private Sub TBar_SSymbolFrame_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_SSymbolFrame.EditValueChanged
        Tbox_SSymbolFrame.Text = TBar_SSymbolFrame.Value
    End Sub

    ''' <summary>
    ''' Feeds key 113.SSymbolAngle.
    ''' </summary>
    Private Sub TBar_SSymbolAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_SSymbolAngle.EditValueChanged
        Tbox_SSymbolAngle.Text = TBar_SSymbolAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 123.RSymbolSize.
    ''' </summary>
    Private Sub TBar_RSymbolSize_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RSymbolSize.EditValueChanged
        Tbox_RSymbolSize.Text = TBar_RSymbolSize.Value
    End Sub

    ''' <summary>
    ''' Feeds key 124.RSymbolAngle.
    ''' </summary>
    Private Sub TBar_RSymbolAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RSymbolAngle.EditValueChanged
        Tbox_RSymbolAngle.Text = TBar_RSymbolAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 125.RadarCenterX.
    ''' </summary>
    Private Sub TBar_RadarCenterX_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RadarCenterX.EditValueChanged
        Tbox_RadarCenterX.Text = TBar_RadarCenterX.Value
    End Sub

    ''' <summary>
    ''' Feeds key 126.RadarCenterY.
    ''' </summary>
    Private Sub TBar_RadarCenterY_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RadarCenterY.EditValueChanged
        Tbox_RadarCenterY.Text = TBar_RadarCenterY.Value
    End Sub

    ''' <summary>
    ''' Feeds key 127.RadarRadius.
    ''' </summary>
    Private Sub TBar_RadarRadius_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RadarRadius.EditValueChanged
        Tbox_RadarRadius.Text = TBar_RadarRadius.Value
    End Sub

    ''' <summary>
    ''' Feeds key 128.RadarStartAngle.
    ''' </summary>
    Private Sub TBar_RadarStartAngle_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RadarStartAngle.EditValueChanged
        Tbox_RadarStartAngle.Text = TBar_RadarStartAngle.Value
    End Sub

    ''' <summary>
    ''' Feeds key 129.RadarSplitNum.
    ''' </summary>
    Private Sub TBar_RadarSplitNum_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RadarSplitNum.EditValueChanged
        Tbox_RadarSplitNum.Text = TBar_RadarSplitNum.Value
    End Sub

    ''' <summary>
    ''' Feeds key 132.RelationLineWidth.
    ''' </summary>
    Private Sub TBar_RelationLineWidth_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RelationLineWidth.EditValueChanged
        Tbox_RelationLineWidth.Text = TBar_RelationLineWidth.Value
    End Sub

    ''' <summary>
    ''' Feeds key 133.RelationLineCurve.
    ''' </summary>
    Private Sub TBar_RelationLineCurve_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_RelationLineCurve.EditValueChanged
        Tbox_RelationLineCurve.Text = TBar_RelationLineCurve.Value
    End Sub

    ''' <summary>
    ''' Feeds key 136.Repulsion.
    ''' </summary>
    Private Sub TBar_Repulsion_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_Repulsion.EditValueChanged
        Tbox_Repulsion.Text = TBar_Repulsion.Value
    End Sub

    ''' <summary>
    ''' Feeds key 137.ReSymbolFrame.
    ''' </summary>
    Private Sub TBar_ReSymbolFrame_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_ReSymbolFrame.EditValueChanged
        Tbox_ReSymbolFrame.Text = TBar_ReSymbolFrame.Value
    End Sub

    ''' <summary>
    ''' Feeds key 140.CloudFontSizeMin. The min and max bars are copied independently, so the pair
    ''' written can have min above max.
    ''' </summary>
    Private Sub TBar_CloudFontSizeMin_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_CloudFontSizeMin.EditValueChanged
        TBox_CloudFontSizeMin.Text = TBar_CloudFontSizeMin.Value
    End Sub

    ''' <summary>
    ''' Feeds key 141.CloudFontSizeMax.
    ''' </summary>
    Private Sub TBar_CloudFontSizeMax_EditValueChanged(sender As Object, e As EventArgs) Handles TBar_CloudFontSizeMax.EditValueChanged
        TBox_CloudFontSizeMax.Text = TBar_CloudFontSizeMax.Value
    End Sub

    ''' <summary>
    ''' Runs four steps in sequence with no Try: write the resource, reload, push the HTML path,
    ''' then show the message. An exception in any step skips every later one.
    ''' </summary>
    Private Sub Btn_CreateDefault_Click(sender As Object, e As EventArgs) Handles Btn_CreateDefault.Click
        ' This overwrites the same file that Setting_Maker writes, spelt "Setting.ini" the same way
        ' so that it is one file where paths are case-sensitive. The defaults are written before
        ' PLoadSetting so the dialog is refilled from them. Unlike Setting_Maker, an exception from
        ' this write is not caught here.
        My.Computer.FileSystem.WriteAllText("C:\DataCharts\Setting.ini", My.Resources.Setting, False)
        PLoadSetting()
        ' Passes the Charts.html path, in the same C:\DataCharts folder, to PushHtml on the
        ' add-in's current instance. It runs only after the file write and PLoadSetting have
        ' returned.
        AddinModule.CurrentInstance.PushHtml("C:\DataCharts\Charts.html")
        ' Shown last, so it appears only when all three calls before it succeeded. It tells the
        ' user that initialisation is complete and asks them to restart the host application.
        MsgBox("初始化完毕，请重启Excel！")
    End Sub

End Class
