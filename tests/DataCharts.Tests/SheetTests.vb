Imports ClosedXML.Excel

Public Class SheetTests

    Private Shared ReadOnly Types As String() = {"Line_A", "Line_B", "Line_C", "Bar_A", "Bar_B", "Pie_A", "Scatter_A", "Radar_A", "Relation_A", "Pictorial_A", "Polar_A", "WordCloud_A"}

    <Fact>
    Sub EachTemplateWritesTypeHeadingsSampleAndFormats()
        Dim w = StartHost()
        Try
            For i = 0 To 11
                Assert.Empty(Click(w, "数据模板", i))
                Dim s = Sheet(w)
                Assert.Equal(Types(i), s.Cell("B3").GetString())
                Dim width = s.Row(4).CellsUsed().Count()
                Assert.True(width >= 3, Types(i))
                Assert.Equal(1.0, s.Cell("A5").GetDouble())
                Dim last = CInt(s.Column(1).CellsUsed().Count())
                Assert.InRange(last - 4, 5, 10)
                Assert.True(s.Cell(last, width).GetString() <> "", Types(i))
                Assert.Equal("A1:" & Chr(64 + width) & "1", s.MergedRanges.First(Function(m) m.Contains(s.Cell("A1"))).RangeAddress.ToStringRelative())
                Assert.Equal(XLColor.FromArgb(68, 84, 106), s.Cell("B4").Style.Fill.BackgroundColor)
                Assert.Equal(XLColor.FromArgb(217, 217, 217), s.Cell("A5").Style.Fill.BackgroundColor)
                Assert.True(s.Cell("C4").Style.Font.Bold)
            Next
        Finally
            w.Close()
        End Try
    End Sub

End Class
