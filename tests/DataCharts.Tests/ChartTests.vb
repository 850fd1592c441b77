''' <summary>
''' Drives the add-in's chart features end to end: each test starts a fresh host through WithHost,
''' fills the sheet from a template or by typing cells, clicks ribbon captions, and reads the result
''' back by evaluating script against myChart in the pane's or floating window's browser. Click
''' returns the text of every message box raised on the way, so Assert.Empty means a step finished
''' silently and a one-element array pins the exact message. The reload caption is clicked between
''' templates so that each draw starts from a page with no chart left in it.
''' </summary>
Public Class ChartTests

    ' For each template: a script that reads one value back from the drawn chart, and the cell it shows.
    Private Shared ReadOnly Reads As String(,) = {
        {"myChart.getOption().series[0].data[0]", "C5"},
        {"myChart.getOption().series[1].data[2]", "D7"},
        {"myChart.getOption().series[1].data[3]", "D8"},
        {"myChart.getOption().series[2].data[0]", "E5"},
        {"myChart.getOption().series[0].data[4]", "C9"},
        {"myChart.getOption().series[0].data[1].value", "C6"},
        {"myChart.getOption().series[0].data[2][2]", "D7"},
        {"myChart.getOption().series[1].data[0].value[3]", "F8"},
        {"myChart.getOption().series[0].links[3].target", "C8"},
        {"myChart.getOption().series[0].data[2].value", "D7"},
        {"myChart.getOption().series[4].data[6]", "G11"}}

    <Fact>
    Sub EchartsButtonDrawsEachTypeFromTheSheet()
        WithHost(Sub(w)
            For i = 0 To 10
                Click(w, "数据模板", i)
                Click(w, "重载图表")
                ' A1 is overwritten after the template is written, so a matching title proves the
                ' chart was built from this sheet and not left over from the previous template.
                Sheet(w).Cell("A1").Value = "Chart " & i
                Assert.Empty(Click(w, "Echarts图表"))
                Dim page = Addin(w).ChartsPane.WebBrowser
                Assert.Equal("Chart " & i, page.EvalScript("myChart.getOption().title[0].text"))
                ' Both sides are compared as text: the cell's formatted string against the script
                ' value passed through CStr, so a cell showing 120 must come back from the series
                ' as 120.
                Assert.Equal(Sheet(w).Cell(Reads(i, 1)).GetFormattedString(), CStr(page.EvalScript(Reads(i, 0))))
            Next
        End Sub)
    End Sub

    <Fact>
    Sub EchartsButtonChecksTheSheetFirst()
        WithHost(Sub(w)
            ' An empty sheet fails the first check; after template 3 with A3 blanked, the A1–A4
            ' check fails instead, and the page must still hold no myChart, so neither failure
            ' drew anything.
            Assert.Equal({"工作区无数据或A列未填充ID！"}, Click(w, "Echarts图表"))
            Click(w, "数据模板", 3)
            Type(w, "A3", "")
            Assert.Equal({"A1/A2/A3/A4单元格不允许为空！"}, Click(w, "Echarts图表"))
            Assert.Equal("undefined", Addin(w).ChartsPane.WebBrowser.EvalScript("typeof myChart"))
        End Sub)
    End Sub

    <Fact>
    Sub ThemeGalleryAndReloadRedrawWithTheChosenTheme()
        WithHost(Sub(w)
            Dim page = DirectCast(Addin(w).ExcelTPanes_Charts.TaskPaneInstance, ChartsPane).WebBrowser
            Dim themes = "['dark','vintage','macarons','infographic','roma','shine','chalk','essos','halloween','purple-passion','walden','westeros','wonderland']"
            ' Each of the 13 theme names is applied to a scratch div; a theme counts only if its
            ' first colour is not '#c23531', so 13 means every listed theme script is loaded and
            ' changes the palette.
            Assert.Equal(13, CInt(page.EvalScript("(function(){var d=document.createElement('div');d.style.width='50px';d.style.height='50px';document.body.appendChild(d);var n=0;" &
                themes & ".forEach(function(t){var c=echarts.init(d,t);c.setOption({series:[]});if(c.getOption().color[0]!=='#c23531')n++;c.dispose();});return n;})()")))
            Click(w, "数据模板", 3)
            Click(w, "Echarts图表")
            Assert.Equal("object", page.EvalScript("typeof myChart"))
            Click(w, "重载图表")
            ' Reload leaves the page without a chart, so a chart that appears after choosing a
            ' theme was drawn by the theme choice itself.
            Assert.Equal("undefined", page.EvalScript("typeof myChart"))
            ' Choosing gallery item 7 redraws without pressing the chart button: the chart comes
            ' back with that theme's first colour and with the sheet's series name "2016".
            Assert.Empty(Click(w, "图表主题", 7))
            Assert.Equal("#fc97af", page.EvalScript("myChart.getOption().color[0]"))
            Assert.Equal("2016", page.EvalScript("myChart.getOption().series[1].name"))
        End Sub)
    End Sub

    <Fact>
    Sub FloatingWindowTakesTheChartWhilePressed()
        WithHost(Sub(w)
            Click(w, "数据模板", 5)
            Click(w, "Echarts图表")
            ' The toggle moves the chart host: while pressed, ChartWin is shown and ChartsPane
            ' hidden, and the chart button draws into whichever of them is visible.
            Click(w, "浮动窗口")
            Dim a = Addin(w)
            Assert.True(a.ChartWin.Visible)
            Assert.False(a.ChartsPane.Visible)
            Assert.Empty(Click(w, "Echarts图表"))
            Assert.Equal("Direct", a.ChartWin.WebBrowser.EvalScript("myChart.getOption().series[0].data[0].name"))
            ' Painted checks real pixels, so a chart that exists in script but never reached the
            ' screen fails here.
            Assert.True(Painted(a.ChartWin.WebControl1))
            ' The second toggle returns drawing to ChartsPane; the third sends it back to
            ' ChartWin, proving the switch works in both directions more than once.
            Click(w, "浮动窗口")
            Assert.False(a.ChartWin.Visible)
            Assert.True(a.ChartsPane.Visible)
            Assert.Empty(Click(w, "Echarts图表"))
            Assert.Equal("Direct", a.ChartsPane.WebBrowser.EvalScript("myChart.getOption().series[0].data[0].name"))
            Assert.True(Painted(a.ChartsPane.WebControl))
            Click(w, "浮动窗口")
            Assert.Empty(Click(w, "Echarts图表"))
            Assert.Equal("Direct", a.ChartWin.WebBrowser.EvalScript("myChart.getOption().series[0].data[0].name"))
            Assert.True(Painted(a.ChartWin.WebControl1))
        End Sub)
    End Sub

    ''' <summary>Whether the control shows a coloured chart once its repaints (about two seconds) are over.</summary>
    Private Shared Function Painted(control As Control) As Boolean
        ' Messages are pumped for three seconds, sleeping 20 ms between rounds, so that repaints
        ' and chart animation have finished before the control is captured.
        Dim settled = Date.Now.AddSeconds(3)
        Do While Date.Now < settled
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Using picture As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(picture, New Rectangle(Point.Empty, picture.Size))
            ' Every fourth pixel in each direction is sampled; a pixel counts as coloured when its
            ' largest channel exceeds its smallest by more than 80, so white, black and greys
            ' (spread 0) never count, while (194, 53, 49) spreads 145 and returns True at once.
            For x = 0 To picture.Width - 1 Step 4
                For y = 0 To picture.Height - 1 Step 4
                    Dim c = picture.GetPixel(x, y)
                    If Math.Max(c.R, Math.Max(c.G, c.B)) - Math.Min(c.R, Math.Min(c.G, c.B)) > 80 Then Return True
                Next
            Next
        End Using
        ' Reached only when no sampled pixel is coloured, as for a blank or grey capture.
        Return False
    End Function

    <Fact>
    Sub ExportPageWritesItsSupportFilesAndTheChart()
        WithHost(Sub(w)
            Click(w, "数据模板", 0)
            Click(w, "Echarts图表")
            ' A new folder for each run keeps files left by earlier runs from satisfying the
            ' existence checks.
            Dim folder = IO.Path.Combine(Environment.CurrentDirectory, "export-" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(folder)
            Dim file = IO.Path.Combine(folder, "chart.html")
            ' SaveAs types the path into the dialog's file name box and presses its button, as a
            ' user would.
            Assert.Empty(Click(w, "导出网页", dialog:=SaveAs(Addin(w).SaveFileDialog_Html, file)))
            Assert.True(IO.File.Exists(IO.Path.Combine(folder, "js/echarts.js")))
            ' Thirteen theme files match the thirteen theme names checked in the theme gallery
            ' test.
            Assert.Equal(13, IO.Directory.GetFiles(IO.Path.Combine(folder, "theme")).Length)
            Assert.Equal(9, IO.Directory.GetFiles(IO.Path.Combine(folder, "Images")).Length)
            ' The exported file is opened in a separate WebView, so it must draw on its own from
            ' the copied support files; template 0 gives its title and five series.
            Dim view As New EO.WebBrowser.WebView With {.Url = New Uri(file).AbsoluteUri}
            Assert.Equal("Data Charts Template", view.EvalScript("myChart.getOption().title[0].text"))
            Assert.Equal(5, CInt(view.EvalScript("myChart.getOption().series.length")))
        End Sub)
    End Sub

    <Fact>
    Sub ExportPictureWritesPngOrJpegScaledBySetting()
        WithHost(Sub(w)
            Click(w, "数据模板", 3)
            Click(w, "Echarts图表")
            ' The chart's width is read before exporting; with the default settings each image
            ' must be exactly twice that width.
            Dim width = CInt(Addin(w).ChartsPane.WebBrowser.EvalScript("myChart.getWidth()"))
            For Each ext In {".png", ".jpg"}
                Dim file = IO.Path.Combine(Environment.CurrentDirectory, "chart-" & Guid.NewGuid().ToString("N") & ext)
                Assert.Empty(Click(w, "导出图片", dialog:=SaveAs(Addin(w).SaveFileDialog_Pic, file)))
                Using picture = Image.FromFile(file)
                    ' RawFormat reports the encoder actually used, so each file must be written as
                    ' PNG or JPEG according to its extension.
                    Assert.Equal(If(ext = ".png", Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg), picture.RawFormat)
                    Assert.Equal(2 * width, picture.Width)
                End Using
            Next
        End Sub)
    End Sub

    <Fact>
    Sub CellTextReachesTheChartAsWrittenAndNumbersStayNumbers()
        WithHost(Sub(w)
            Click(w, "数据模板", 0)
            ' The text mixes an apostrophe, double quotes, a backslash and HTML markup, all of
            ' which could break when cell text is placed in the page's script, and it must come
            ' back unchanged as title and first axis label.
            Dim text = "It's ""a"" \ <b>&</b>"
            Type(w, "A1", text)
            Type(w, "B5", text)
            Type(w, "C6", "n/a")
            Click(w, "Echarts图表")
            Dim page = Addin(w).ChartsPane.WebBrowser
            Assert.Equal(text, page.EvalScript("myChart.getOption().title[0].text"))
            Assert.Equal(text, page.EvalScript("myChart.getOption().xAxis[0].data[0]"))
            ' A numeric cell must reach the series as a number, while the non-numeric "n/a" in C6
            ' is passed on as its text.
            Assert.Equal("number", page.EvalScript("typeof myChart.getOption().series[0].data[0]"))
            Assert.Equal("n/a", page.EvalScript("myChart.getOption().series[0].data[1]"))
        End Sub)
    End Sub

    <Fact>
    Sub ChartsWithMoreSeriesColumnsThanDataRowsAreDrawn()
        WithHost(Sub(w)
            Dim ws = Sheet(w)
            For Each template In {0, 1, 3, 4, 7, 10}
                Click(w, "数据模板", template)
                Click(w, "重载图表")
                ' Only data row 5 remains; the loop fills row 4 from the first empty column to
                ' column H with headings "S" plus the column number, and row 5 with that number.
                ws.Rows(6, 100).Delete()
                For c = ws.Row(4).LastCellUsed().Address.ColumnNumber + 1 To 8
                    ws.Cell(4, c).Value = "S" & c
                    ws.Cell(5, c).Value = c
                Next
                Assert.Empty(Click(w, "Echarts图表"))
                ' Columns C to H are six columns, matching the six series expected; template 7 is
                ' expected to give four.
                Assert.Equal(If(template = 7, 4, 6), CInt(Addin(w).ChartsPane.WebBrowser.EvalScript("myChart.getOption().series.length")))
            Next
        End Sub)
    End Sub

    <Fact>
    Sub FormattedCellsGiveTheirNumbersAndLegendsNameTheirSeries()
        WithHost(Sub(w)
            Dim ws = Sheet(w)
            Click(w, "数据模板", 0)
            Dim page = Addin(w).ChartsPane.WebBrowser
            ' C4 and C5 both get the "#,##0" format: the heading reaches legend and series name as
            ' its displayed "2,016", while the data value arrives as 1234.5, not as "1,235".
            For Each cell In {ws.Cell("C4").SetValue(2016), ws.Cell("C5").SetValue(1234.5)}
                cell.Style.NumberFormat.Format = "#,##0"
            Next
            Assert.Empty(Click(w, "Echarts图表"))
            Assert.Equal("2,016|2,016|1234.5", page.EvalScript("var o = myChart.getOption(); [o.legend[0].data[0], o.series[0].name, o.series[0].data[0]].join('|')"))
            Click(w, "数据模板", 5)
            Click(w, "重载图表")
            ' A date in B5 of template 5 must appear as its displayed text "6/1/2026" in both the
            ' legend and the data item's name.
            ws.Cell("B5").Value = New Date(2026, 6, 1)
            Assert.Empty(Click(w, "Echarts图表"))
            Assert.Equal("6/1/2026|6/1/2026", page.EvalScript("var o = myChart.getOption(); [o.legend[0].data[0], o.series[0].data[0].name].join('|')"))
        End Sub)
    End Sub

    <Fact>
    Sub ZSymbolIsReadAsAPath()
        WithHost(Sub(w)
            SetSetting("16.SymbolType", "z_sample")
            SetSetting("110.SSymbolType", "z_sample")
            Dim path = "path://" & IO.File.ReadAllText("C:/DataCharts/symbols/z_sample.txt")
            For Each template In {0, 6}
                Click(w, "数据模板", template)
                Click(w, "重载图表")
                Assert.Empty(Click(w, "Echarts图表"))
                Assert.Equal(path, Addin(w).ChartsPane.WebBrowser.EvalScript("myChart.getOption().series[0].symbol"))
            Next
        End Sub)
    End Sub

    <Fact>
    Sub TimesAndDatesShowAsSuchInTheSheetAndOnTheLineCAxis()
        WithHost(Sub(w)
            Click(w, "数据模板", 2)
            ' B5 already holds the template's 8:00 time; the typed "08:30" and "2026/6/1" must be
            ' stored as a time and a date, which the grid then shows in that form.
            Type(w, "B6", "08:30")
            Type(w, "B7", "2026/6/1")
            Assert.Empty(Click(w, "Echarts图表"))
            Assert.Equal({"8:00:00", "8:30:00", "6/1/2026"}, {4, 5, 6}.Select(Function(r) CStr(w.Grid.Rows(r).Cells(1).Value)))
            Dim axis = Addin(w).ChartsPane.WebBrowser.EvalScript("myChart.getOption().xAxis[0].data.slice(0, 3).join('|')")
            ' The expected axis labels are built with CStr of TimeSerial and DateSerial, so they
            ' follow the test's current culture rather than a fixed string.
            Assert.Equal(String.Join("|", CStr(TimeSerial(8, 0, 0)), CStr(TimeSerial(8, 30, 0)), CStr(DateSerial(2026, 6, 1))), axis)
        End Sub)
    End Sub

End Class
