Imports ClosedXML.Excel

Public Class SheetTests

    ''' <summary>
    ''' Expected B3 text for each template index 0 to 11, in gallery order.
    ''' </summary>
    Private Shared ReadOnly Types As String() = {"Line_A", "Line_B", "Line_C", "Bar_A", "Bar_B", "Pie_A", "Scatter_A", "Radar_A", "Relation_A", "Pictorial_A", "Polar_A", "WordCloud_A"}

    <Fact>
    Sub EachTemplateWritesTypeHeadingsSampleAndFormats()
        WithHost(Sub(w)
            For i = 0 To 11
                Assert.Empty(Click(w, "数据模板", i))
                Dim s = Sheet(w)
                Assert.Equal(Types(i), s.Cell("B3").GetString())
                Dim width = s.Row(4).CellsUsed().Count()
                Assert.True(width >= 3, Types(i))
                Assert.Equal(1.0, s.Cell("A5").GetDouble())
                ' Used cells in column A are counted as the last row, which holds while rows 1 to
                ' the last are all filled; subtracting the four heading rows leaves 5 to 10 data
                ' rows.
                Dim last = CInt(s.Column(1).CellsUsed().Count())
                Assert.InRange(last - 4, 5, 10)
                Assert.True(s.Cell(last, width).GetString() <> "", Types(i))
                ' The title must be merged across the header width: a width of 5 gives Chr(69),
                ' "E", so "A1:E1".
                Assert.Equal("A1:" & Chr(64 + width) & "1", s.MergedRanges.First(Function(m) m.Contains(s.Cell("A1"))).RangeAddress.ToStringRelative())
                Assert.Equal(XLColor.FromArgb(68, 84, 106), s.Cell("B4").Style.Fill.BackgroundColor)
                Assert.Equal(XLColor.FromArgb(217, 217, 217), s.Cell("A5").Style.Fill.BackgroundColor)
                Assert.True(s.Cell("C4").Style.Font.Bold)
            Next
        End Sub)
    End Sub

    <Fact>
    Sub TemplateSettingsDecideSampleAndClearing()
        WithHost(Sub(w)
            Click(w, "数据模板", 0)
            Sheet(w).Cell("H20").Value = "kept"
            SetSetting("19.ClearSheet", "false")
            ' With clearing and sample data both off, template 5 only rewrites the heading rows:
            ' H20 survives and B5 still shows "Mon" from template 0.
            SetSetting("20.CreateSample", "false")
            Click(w, "数据模板", 5)
            Dim s = Sheet(w)
            Assert.Equal("Pie_A", s.Cell("B3").GetString())
            Assert.Equal("kept", s.Cell("H20").GetString())
            Assert.Equal("Mon", s.Cell("B5").GetString())
            SetSetting("19.ClearSheet", "true")
            ' Clearing now empties the sheet, and with sample data still off nothing refills A5.
            Click(w, "数据模板", 5)
            Assert.True(s.Cell("H20").IsEmpty() AndAlso s.Cell("A5").IsEmpty())
        End Sub)
    End Sub

    <Fact>
    Sub SampleButtonWritesTheSampleOfB3AndClearDataKeepsTheHeadings()
        WithHost(Sub(w)
            Click(w, "数据模板", 7)
            Click(w, "清理数据")
            Dim s = Sheet(w)
            ' Clearing data blanks the data rows but keeps B3 and the headings in row 4.
            Assert.True(Blank(s.Range("A5:F30")))
            Assert.Equal("Radar_A", s.Cell("B3").GetString())
            Assert.Equal("开销", s.Cell("F4").GetString())
            Click(w, "样本数据")
            Assert.Equal("Marketing", s.Cell("B10").GetString())
            Assert.Equal(6.0, s.Cell("A10").GetDouble())
            ' With an unknown type in B3, the sample button writes nothing.
            Type(w, "B3", "Unknown")
            Click(w, "清理数据")
            Click(w, "样本数据")
            Assert.True(Blank(s.Range("A5:F30")))
        End Sub)
    End Sub

    <Fact>
    Sub FormatTableChecksIdsAndTheFirstFourCells()
        WithHost(Sub(w)
            Assert.Equal({"工作区无数据或A列未填充ID！"}, Click(w, "格式化数据表"))
            Click(w, "数据模板", 0)
            Type(w, "A2", "")
            Assert.Equal({"A1/A2/A3/A4单元格不允许为空！"}, Click(w, "格式化数据表"))
            Type(w, "A2", "SubTitle")
            Type(w, "H4", "More")
            Assert.Empty(Click(w, "格式化数据表"))
            Assert.Equal("A1:H1", Sheet(w).MergedRanges.First().RangeAddress.ToStringRelative())
            Assert.True(Sheet(w).Cell("H4").Style.Font.Bold)
        End Sub)
    End Sub

    <Fact>
    Sub IconGalleryWritesTheChosenIdIntoTheSelection()
        WithHost(Sub(w)
            w.Grid.ClearSelection()
            ' Grid indices are zero-based, so these are B5 and C6; all four cells of B5:C6 must
            ' receive the id, filling the rectangle the selection spans, while B7 stays empty.
            w.Grid.Rows(4).Cells(1).Selected = True
            w.Grid.Rows(5).Cells(2).Selected = True
            Assert.Empty(Click(w, "图标库", 2))
            Dim id = Addin(w).Gly_CMarkers.Items(2).Id
            Assert.Equal({id, id, id, id}, Sheet(w).Range("B5:C6").Cells().Select(Function(c) c.GetString()))
            Assert.True(Sheet(w).Cell("B7").IsEmpty())
        End Sub)
    End Sub

    <Fact>
    Sub AutoUpdateRedrawsAfterEachEditWhilePressed()
        WithHost(Sub(w)
            Click(w, "数据模板", 0)
            Click(w, "自动更新")
            ' While the button is pressed, an edit rebuilds strHtmlCode; once released, edits
            ' leave it unchanged.
            Type(w, "C5", "777")
            Assert.Contains("777", Addin(w).strHtmlCode)
            Click(w, "自动更新")
            Type(w, "C5", "888")
            Assert.DoesNotContain("888", Addin(w).strHtmlCode)
            Click(w, "自动更新")
            ' Choosing a template releases the auto update button.
            Click(w, "数据模板", 1)
            Assert.False(Addin(w).Btn_AutoUpdate.Pressed)
        End Sub)
    End Sub

    <Fact>
    Sub NothingChangesWhileACellIsBeingEdited()
        WithHost(Sub(w)
            Click(w, "数据模板", 0)
            Dim before = Sheet(w).Range("A1:H12").Cells().Select(Function(c) c.GetString()).ToList()
            w.Grid.CurrentCell = w.Grid.Rows(20).Cells(0)
            ' An edit is left open in A21, and every button must refuse with the same message and
            ' change nothing in A1:H12.
            w.Grid.BeginEdit(False)
            For Each button In {"样本数据", "清理数据", "格式化数据表", "Echarts图表"}
                Assert.Equal({"当Excel单元格处于编辑状态，无法执行操作！"}, Click(w, button))
            Next
            Assert.Equal({"当Excel单元格处于编辑状态，无法执行操作！"}, Click(w, "数据模板", 3))
            Assert.Equal(before, Sheet(w).Range("A1:H12").Cells().Select(Function(c) c.GetString()))
            w.Grid.EndEdit()
        End Sub)
    End Sub

    Private Shared Function Blank(r As IXLRange) As Boolean
        ' GetString returns "" for empty cells, so a range counts as blank when no cell shows any
        ' text.
        Return r.Cells().All(Function(c) c.GetString() = "")
    End Function

End Class
