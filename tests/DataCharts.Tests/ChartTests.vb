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
        Dim w = StartHost()
        Try
            For i = 0 To 10
                Click(w, "数据模板", i)
                Click(w, "重载图表")
                Sheet(w).Cell("A1").Value = "Chart " & i
                Assert.Empty(Click(w, "Echarts图表"))
                Dim page = Addin(w).ChartsPane.WebBrowser
                Assert.Equal("Chart " & i, page.EvalScript("myChart.getOption().title[0].text"))
                Assert.Equal(Sheet(w).Cell(Reads(i, 1)).GetFormattedString(), CStr(page.EvalScript(Reads(i, 0))))
            Next
        Finally
            w.Close()
        End Try
    End Sub

End Class
