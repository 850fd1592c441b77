' Builds ECharts relation (graph) charts for the Excel add-in and exports them as a web page or a
' picture. ChartsMaker_Relation_A reads source and target name pairs from columns B and C of rows
' 5 through DataNum. It turns them into node and link JavaScript literals, adds title, visual map
' and animation settings, and runs the script in the chart window or the task pane, chosen by
' Btn_ChartWin. Ribbon handlers reload that browser, open settings, or export: pushFiles copies
' assets beside the page before PushHtml writes it, and pictures are read back from the browser as
' data URLs.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms

Partial Public Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    ''' <summary>
    ''' Generates the graph series from the sheet rows 5..DataNum. Every value it uses besides cell
    ''' text (DataNum, ReSymbolType, RelationType, label and title options) comes from shared fields
    ''' of AddinModule, so those must be set before it runs. Any exception closes the progress
    ''' window and is shown in a message box.
    ''' </summary>
    Private Sub ChartsMaker_Relation_A()
        Dim ColNum As Integer
        Dim strOption, strTitle As String
        Dim strNodes, strVisualMap, strAnimation, strSeries As String
        Dim strGraph, strLinks As String

        Dim ArrData() As String
        Dim strName As String
        Dim NamesDict As Dictionary(Of String, Integer)
        Dim NamesUnique As List(Of String)

        Try
            ColNum = ExcelApp.WorksheetFunction.CountA(Sheet.Range("4:4"))
            ' The progress window stays open for the whole build; both the success path and the
            ' Catch close it.
            processWin = New processWin
            processWin.Show()

            processWin.ProgressBar.Minimum = 0
            ' Maximum is DataNum while each loop starts at 5, so every pass moves the bar from
            ' about 5/DataNum to full, and it jumps back when the next loop begins.
            processWin.ProgressBar.Maximum = DataNum

            ' The array holds all column B values followed by all column C values. For DataNum = 7
            ' there are 3 data rows, so it gets (7 - 4) * 2 = 6 slots: B5..B7 in indices 0..2 and
            ' C5..C7 in indices 3..5.
            ReDim ArrData((DataNum - 4) * 2 - 1)

            For i As Integer = 5 To DataNum
                ArrData(i - 5) = Sheet.Range("B" & i).Text
                processWin.ProgressBar.Value = i
                ' DoEvents keeps the progress window repainting while cells are read one at a
                ' time.
                Application.DoEvents()
            Next

            For i As Integer = 5 To DataNum
                ' The offset DataNum - 4 places column C after the B block; with DataNum = 7, C5
                ' lands at index 3.
                ArrData(i - 5 + DataNum - 4) = Sheet.Range("C" & i).Text
                processWin.ProgressBar.Value = i
                Application.DoEvents()
            Next

            ' The dictionary only removes duplicates, and its stored value is ignored. Sources and
            ' targets share one key set, so a name that appears in both columns becomes a single
            ' node.
            NamesDict = New Dictionary(Of String, Integer)
            For Each strName In ArrData
                NamesDict(strName) = 1
            Next

            ' Each entry of this list becomes exactly one node literal below.
            NamesUnique = New List(Of String)(NamesDict.Keys)

            If Left(ReSymbolType, 1) = "z" Then
                ReSymbolType = "path://" & My.Computer.FileSystem.ReadAllText("C:\DataCharts\symbols\" & ReSymbolType & ".txt").Replace(vbCrLf, " ").Replace(vbLf, " ")
            End If

            strNodes = ""
            For Each item As String In NamesUnique
                ' Node size and value are both the count of cells in B5:C{DataNum} matching the
                ' name, which is its number of link ends. Example: a name found once in B and
                ' twice in C gets symbolSize 3 and value 3. Each literal is prefixed with a comma.
                strNodes = strNodes & ",{name: '" & JsStringText(item) & "'," & "symbol: '" & ReSymbolType & "',itemStyle: {normal: {borderWidth: " & ReSymbolFrame & "}},symbolSize: " & ExcelApp.WorksheetFunction.CountIf(Sheet.Range("B5:C" & DataNum), item) & ",value:" & ExcelApp.WorksheetFunction.CountIf(Sheet.Range("B5:C" & DataNum), item) & ",draggable: true}"
                Application.DoEvents()
            Next
            ' Right(..., Length - 1) drops the comma in front of the first literal, giving data:
            ' [{...},{...}], ready to be followed by the links.
            strNodes = "data: [" & Right(strNodes, strNodes.Length - 1) & "],"

            strLinks = ""

            ' One link per sheet row, in row order, so a pair repeated on several rows produces
            ' several links. The cell text is read from the sheet again rather than taken from
            ' ArrData.
            For j As Integer = 5 To DataNum
                strLinks = strLinks & ",{source: '" & JsStringText(Sheet.Range("B" & j).Text) & "',target: '" & JsStringText(Sheet.Range("C" & j).Text) & "'}"
                processWin.ProgressBar.Value = j
                Application.DoEvents()
            Next
            ' Same leading-comma trim as the node list; no comma follows because links is the last
            ' property of the graph object.
            strLinks = "links: [" & Right(strLinks, strLinks.Length - 1) & "]"

            ' Layout, label and line settings come from shared fields. RelationLineCurve is
            ' divided by 10, so a setting of 3 gives curveness 0.3. The text ends with a comma so
            ' the node and link fragments can follow directly.
            strGraph = "{name: 'Data'," & "type: 'graph'," & "layout: '" & RelationType & "'," & "circular: {rotateLabel: " & RotateLabel & "}," & "roam: " & RelationRoam & "," & "focusNodeAdjacency: true," & "force: {repulsion: " & Repulsion & "}," & "label: {normal: {show: " & DataLableShow & ",position: '" & DataLablePos & "', textStyle: {fontSize: " & LableFontSize & "}}}," & "lineStyle: {normal: {show: " & labelLine_Show & ",color: 'source',width:" & RelationLineWidth & ",curveness: " & RelationLineCurve / 10 & "}},"
            strGraph = strGraph & strNodes & strLinks & "}"

            strSeries = "series : [" & strGraph & "]"

            ' Title text comes from A1 and the subtitle from B2, both escaped by JsStringText.
            ' Position, padding, gap and font sizes are inserted from the settings fields as they
            ' stand.
            strTitle = "title: {show: " & TitleShow & ", text: '" & JsStringText(Sheet.Range("A1").Text) & "',subtext: '" & JsStringText(Sheet.Range("B2").Text) & "',x: '" & Title_PosX & "', y: '" & Title_PosY & "',padding: " & TitlePadding & ",itemGap: " & TitleItemGap & ",textStyle: {" & vbCrLf & "            fontSize: " & TitleTextSize & "},subtextStyle: {fontSize: " & TitleSubTextSize & "}},"

            strAnimation = "animationDuration : " & AnimationTime & ", animationEasing: '" & AnimationType & "',animation: " & InitialAnimation & ","


            ' When the visual map is hidden the fragment is empty and nothing is emitted for it.
            ' Any VisualMapType other than 'continuous' yields a piecewise map split into
            ' VisualMapSplitNum pieces.
            If VisualMapShow Then
                If VisualMapType = "continuous" Then
                    strVisualMap = "visualMap: {show: " & VisualMapShow & ",type: 'continuous',calculable: true,min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",text:['" & VisualMapTopLabel & "','" & VisualMapBottomLabel & "']},"
                Else
                    strVisualMap = "visualMap: {show: " & VisualMapShow & ",type: 'piecewise',min: " & VisualMapMinValue & ",max: " & VisualMapMaxValue & ",splitNumber: " & VisualMapSplitNum & "},"
                End If
            Else
                strVisualMap = ""
            End If

            ' Every fragment ends with a comma, so they can be joined in any order.
            strOption = "option = {" + strTitle + strVisualMap + strAnimation + "tooltip: {}," & strSeries & "};"

            ' myChart is placed before the option text, and the whole script is kept in
            ' strHtmlCode. It is evaluated in one browser only: the chart window when Btn_ChartWin
            ' is pressed, otherwise the task pane.
            strHtmlCode = myChart & strOption & "myChart.setOption(option); "

            If Btn_ChartWin.Pressed = True Then
                ChartWin.WebBrowser.EvalScript(strHtmlCode)
            Else
                ChartsPane.WebBrowser.EvalScript(strHtmlCode)
            End If

            processWin.Close()
        Catch ex As Exception
            processWin.Close()
            MsgBox("Error: " & vbNewLine & ex.Message)
        End Try
    End Sub
    Private Shared Function JsStringText(ByVal value As Object) As String
        Dim text As String = If(value Is Nothing, "", value.ToString())
        Dim sb As New System.Text.StringBuilder(text.Length)
        For Each c As Char In text
            Dim code As Integer = AscW(c)
            If c = "\"c OrElse c = "'"c OrElse c = """"c Then
                sb.Append("\"c).Append(c)
            ElseIf code < 32 OrElse c = "<"c OrElse c = ">"c OrElse c = "&"c OrElse code = &H2028 OrElse code = &H2029 Then
                sb.Append("\u").Append(code.ToString("x4"))
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function
    ''' <summary>
    ''' Maps a theme position 0..13 to its theme name. Any other position returns 'Default' with a
    ''' capital D, unlike position 0.
    ''' </summary>
    Private Function ThemeDes(ByVal Pos As Integer) As String
        Select Case Pos
            Case 0
                Return "default"
            Case 1
                Return "dark"
            Case 2
                Return "vintage"
            Case 3
                Return "macarons"
            Case 4
                Return "infographic"
            Case 5
                Return "roma"
            Case 6
                Return "shine"
            Case 7
                Return "chalk"
            Case 8
                Return "essos"
            Case 9
                Return "halloween"
            Case 10
                Return "purple-passion"
            Case 11
                Return "walden"
            Case 12
                Return "westeros"
            Case 13
                Return "wonderland"
            Case Else
                Return "Default"
        End Select
    End Function
    ''' <summary>
    ''' The settings form is modal, so the ribbon handler waits until it is closed.
    ''' </summary>
    Private Sub Btn_Setting_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles Btn_Setting.OnClick
        Dim setWin As New Setting
        setWin.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reloads the browser the chart is drawn into, using the same Btn_ChartWin choice as
    ''' ChartsMaker_Relation_A. TryCast yields Nothing when the pane instance is not a ChartsPane.
    ''' </summary>
    Private Sub Btn_ReloadEchart_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles Btn_ReloadEchart.OnClick
        Dim taskPane As ChartsPane = TryCast(ExcelTPanes_Charts.TaskPaneInstance, ChartsPane)
        If Btn_ChartWin.Pressed = True Then
            ChartWin.WebBrowser.Reload()
        Else
            taskPane.WebBrowser.Reload()
        End If

    End Sub
    ''' <summary>
    ''' After each workbook recalculation, ChartMaker runs again when auto-update is pressed. Any
    ''' exception is discarded, so recalculation never brings up an error box from here.
    ''' </summary>
    Private Sub ExcelEvents_DataCharts_AfterCalculate(sender As Object, e As EventArgs) Handles ExcelEvents_DataCharts.AfterCalculate
        If Btn_AutoUpdate.Pressed = True Then
            Try
                Call Me.ChartMaker()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub Btn_SaveHtml_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles Btn_SaveHtml.OnClick
        Call Me.SaveHtml()
    End Sub
    ''' <summary>
    ''' LoadSetting runs first so ExportOnline and the other export settings are current. Cancelling
    ''' the dialog leaves the disk untouched; otherwise the chosen file's directory receives the
    ''' asset folders.
    ''' </summary>
    Private Sub SaveHtml()
        Dim FilePath, DirPath, echartsSrc As String
        Call LoadSetting()

        ' Online export points the script source at a hosted copy. Offline export uses the
        ' relative js/echarts.js path that pushFiles writes.
        If CBool(ExportOnline) = True Then
            echartsSrc = "http://gallerybox.echartsjs.com/dep/echarts/3.8.0/echarts.min.js"
        Else
            echartsSrc = "js/echarts.js"
        End If

        Try
            SaveFileDialog_Html.Filter = "Html files (*.html)|*.html|All files (*.*)|*.*"
            SaveFileDialog_Html.FilterIndex = 1
            SaveFileDialog_Html.RestoreDirectory = True
            SaveFileDialog_Html.Title = "导出网页"

            If SaveFileDialog_Html.ShowDialog() = DialogResult.OK Then
                FilePath = SaveFileDialog_Html.FileName
                DirPath = Path.GetDirectoryName(FilePath)
                ' Assets are written into the page's directory before PushHtml produces the page
                ' itself.
                Call pushFiles(DirPath)
                Call PushHtml(FilePath)
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Creates the theme, Images, Masks, js, map and symbols folders under the given directory,
    ''' which is a folder path despite the parameter name. Each bundled resource is written only
    ''' when its file is absent, so existing files, edited ones included, are kept. Masks, map and
    ''' symbols are only created here and receive no files.
    ''' </summary>
    Private Sub pushFiles(ByVal FilePath As String)
        Dim FolderExists, FilesExists As Boolean

        FolderExists = My.Computer.FileSystem.DirectoryExists(FilePath & "\theme")
        If Not FolderExists Then
            My.Computer.FileSystem.CreateDirectory(FilePath & "\theme")
        End If

        FolderExists = My.Computer.FileSystem.DirectoryExists(FilePath & "\Images")
        If Not FolderExists Then
            My.Computer.FileSystem.CreateDirectory(FilePath & "\Images")
        End If

        FolderExists = My.Computer.FileSystem.DirectoryExists(FilePath & "\Masks")
        If Not FolderExists Then
            My.Computer.FileSystem.CreateDirectory(FilePath & "\Masks")
        End If

        FolderExists = My.Computer.FileSystem.DirectoryExists(FilePath & "\js")
        If Not FolderExists Then
            My.Computer.FileSystem.CreateDirectory(FilePath & "\js")
        End If

        FolderExists = My.Computer.FileSystem.DirectoryExists(FilePath & "\map")
        If Not FolderExists Then
            My.Computer.FileSystem.CreateDirectory(FilePath & "\map")
        End If

        FolderExists = My.Computer.FileSystem.DirectoryExists(FilePath & "\symbols")
        If Not FolderExists Then
            My.Computer.FileSystem.CreateDirectory(FilePath & "\symbols")
        End If


        ' js\echarts.js is the local script that the offline export path refers to.
        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\js\echarts.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\js\echarts.js", My.Resources.echarts1, False)
        End If

        ' Theme scripts are written as text under theme\; the purple passion theme is stored under
        ' the file name purple_passion.js.
        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\dark.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\dark.js", My.Resources.dark, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\infographic.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\infographic.js", My.Resources.infographic, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\macarons.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\macarons.js", My.Resources.macarons, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\roma.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\roma.js", My.Resources.roma, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\shine.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\shine.js", My.Resources.shine, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\vintage.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\vintage.js", My.Resources.vintage, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\chalk.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\chalk.js", My.Resources.chalk, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\essos.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\essos.js", My.Resources.essos, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\halloween.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\halloween.js", My.Resources.halloween, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\purple_passion.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\purple_passion.js", My.Resources.purple_passion, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\walden.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\walden.js", My.Resources.walden, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\westeros.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\westeros.js", My.Resources.westeros, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\theme\wonderland.js")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllText(FilePath & "\theme\wonderland.js", My.Resources.wonderland, False)
        End If


        ' Image resources are byte arrays and are written with WriteAllBytes, unlike the text
        ' theme scripts.
        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\apple_green.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\apple_green.png", My.Resources.apple_green, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\apple_red.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\apple_red.png", My.Resources.apple_red, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\chinese_goosebeery.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\chinese_goosebeery.png", My.Resources.chinese_goosebeery, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\hami_melon.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\hami_melon.png", My.Resources.hami_melon, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\lemon.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\lemon.png", My.Resources.lemon, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\orange.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\orange.png", My.Resources.orange, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\pimiento.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\pimiento.png", My.Resources.pimiento, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\pumpkin.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\pumpkin.png", My.Resources.pumpkin, False)
        End If

        FilesExists = My.Computer.FileSystem.FileExists(FilePath & "\Images\tomato.png")
        If Not FilesExists Then
            My.Computer.FileSystem.WriteAllBytes(FilePath & "\Images\tomato.png", My.Resources.tomato, False)
        End If
    End Sub
    ''' <summary>
    ''' Exports the chart as a picture from the same browser it is shown in. The chart renders
    ''' itself to a data URL in script, and the add-in reads that string back. It strips the
    ''' data-URL header, Base64-decodes the rest and saves it through GDI+ in the format matching
    ''' the extension.
    ''' </summary>
    Private Sub Btn_SavePic_OnClick(sender As Object, control As AddinExpress.MSO.IRibbonControl, pressed As Boolean) Handles Btn_SavePic.OnClick
        Dim browser As Object
        If Btn_ChartWin.Pressed = True Then
            browser = ChartWin.WebBrowser
        Else
            Dim PaneExcel As ChartsPane = TryCast(ExcelTPanes_Charts.TaskPaneInstance, ChartsPane)
            browser = PaneExcel.WebBrowser
        End If

        Dim FilePath, DirPath, PicStr As String
        Call LoadSetting()
        SaveFileDialog_Pic.Filter = "jpeg files|*.jpg|png files|*.png"
        SaveFileDialog_Pic.RestoreDirectory = True
        SaveFileDialog_Pic.Title = "导出图片"
        PicStr = ""

        If SaveFileDialog_Pic.ShowDialog() = DialogResult.OK Then

            FilePath = SaveFileDialog_Pic.FileName
            DirPath = Path.GetDirectoryName(FilePath)

            Try
                ' Only .png is tested; every other extension, .jpg included, takes the JPEG
                ' branch.
                If Path.GetExtension(FilePath) = ".png" Then
                    ' pixelRatio scales the exported image. dataurl is left as a page variable so
                    ' the next EvalScript call can read it.
                    browser.EvalScript("var dataurl = myChart.getDataURL({pixelRatio: " & ExportPhotoSize & ",type: 'png'});")
                    Delay(0.5)
                    ' A '+' in the Base64 text is masked as %2B for the trip back from the browser
                    ' and restored below before decoding.
                    PicStr = browser.EvalScript("dataurl.replace('+', '%2B');")
                    ' A PNG data URL begins with 'data:image/png;base64,', which is 22 characters;
                    ' cutting them leaves only the Base64 payload.
                    PicStr = Right(PicStr, Len(PicStr) - 22)
                    PicStr = PicStr.Replace("%2B", "+")

                    Dim bytes As Byte() = System.Convert.FromBase64String(PicStr)
                    ' The image is decoded to a Bitmap and re-encoded in the format chosen by the
                    ' extension; stream and bitmap are released once it is saved.
                    Using Stream As Stream = New MemoryStream(bytes), image As Bitmap = New Bitmap(Stream)
                        image.Save(FilePath, System.Drawing.Imaging.ImageFormat.Png)
                    End Using
                Else
                    ' JPEG has no transparency, so a white background is requested for the
                    ' exported image.
                    browser.EvalScript("var dataurl = myChart.getDataURL({pixelRatio: " & ExportPhotoSize & ",backgroundColor: '#FFFFFF',type: 'jpeg'});")
                    Delay(0.5)
                    PicStr = browser.EvalScript("dataurl.replace('+', '%2B');")
                    ' The JPEG header 'data:image/jpeg;base64,' is 23 characters, one more than
                    ' the PNG one.
                    PicStr = Right(PicStr, Len(PicStr) - 23)
                    PicStr = PicStr.Replace("%2B", "+")
                    Dim bytes As Byte() = System.Convert.FromBase64String(PicStr)
                    Using Stream As Stream = New MemoryStream(bytes), image As Bitmap = New Bitmap(Stream)
                        image.Save(FilePath, System.Drawing.Imaging.ImageFormat.Jpeg)
                    End Using
                End If
            Catch ex As Exception
                ' Decoding and saving failures are reported in a message box, and nothing is
                ' retried.
                MsgBox(ex.Message)
            End Try
        Else
            Exit Sub
        End If
    End Sub
End Class
