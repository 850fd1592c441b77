Imports System.Resources

Public Class StartTests

    <Fact>
    Sub StartWritesTheFolderLoadsSettingsAndFillsTheIconGallery()
        WithHost(Sub(w)
            ' The expected text comes from the "Setting" string resource in the add-in's own
            ' assembly, so the written file must match it exactly.
            Dim defaults = New ResourceManager("DataCharts.Resources", GetType(AddinModule).Assembly).GetString("Setting")
            Assert.Equal(defaults, IO.File.ReadAllText("C:/DataCharts/Setting.ini"))
            ' Only a size floor is checked, so any full copy of the script passes.
            Assert.True(New IO.FileInfo("C:/DataCharts/js/echarts.js").Length > 100000)
            Assert.Equal(13, IO.Directory.GetFiles("C:/DataCharts/theme", "*.js").Length)
            ' Names are sorted so they can be compared in order with the gallery item ids below.
            Dim pictures = IO.Directory.GetFiles("C:/DataCharts/Images", "*.png").Select(Function(p) IO.Path.GetFileNameWithoutExtension(p)).OrderBy(Function(n) n)
            Assert.Equal(9, pictures.Count())
            Assert.True(IO.File.Exists("C:/DataCharts/symbols/z_sample.txt"))
            ' ReadAllLines is zero-based, so index 1 is the second line.
            Assert.Equal("<!--1200-->", IO.File.ReadAllLines("C:/DataCharts/Charts.html")(1))
            ' Sorting both sides makes the gallery hold exactly one item per png name, with none
            ' missing or extra.
            Assert.Equal(pictures, Addin(w).Gly_CMarkers.Items.Select(Function(i) i.Id).OrderBy(Function(n) n))
            Assert.Equal("line", ChartType)
            Assert.Equal(60, CInt(CloudFontSizeMax))
        End Sub)
    End Sub

End Class
