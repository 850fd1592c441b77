''' <summary>The version check at start, the Tools group's dialogs and the word cloud, with the
''' maker's-server stand-in answering on this machine.</summary>
Public Class ServerTests

    ' Starts the maker's-server stand-in with the latest version it answers; disposing ends it.
    Private Class Server
        Implements IDisposable
        Private ReadOnly p As Process

        Sub New(latest As String)
            ' Port 18080 and the version become MakerServer's two arguments; reading the
            ' "Listening" line blocks until its listener has started, so the host's version check
            ' cannot come too early.
            p = Process.Start(New ProcessStartInfo("mono", "MakerServer.exe 18080 " & latest) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.StartsWith("Listening", p.StandardOutput.ReadLine())
        End Sub

        Sub Dispose() Implements IDisposable.Dispose
            ' Killing and waiting releases port 18080 before the next Server starts on it.
            p.Kill()
            p.WaitForExit()
        End Sub
    End Class

    ' Opens a dialog through the ribbon, reads its text and closes it with its button.
    Private Shared Function Dialog(w As ExcelHost.HostWindow, caption As String) As String
        Dim text = ""
        ' Each Tools dialog casts to About; its type name, such as "UpdateInfo", prefixes the
        ' label text so the result shows which dialog opened.
        Click(w, caption, dialog:=Sub(f)
                                      Dim about = DirectCast(f, About)
                                      text = about.GetType().Name & ":" & about.Label.Text
                                      about.Btn_Close.PerformClick()
                                  End Sub)
        Return text
    End Function

    <Fact>
    Sub NewVersionButtonShowsOnlyWhenTheServerNamesAnother()
        Dim said As List(Of String) = Nothing
        ' "9.9" differs from the add-in's version and the second pass names that same version;
        ' start-up raises no message either way, and the button shows only in the first pass.
        For Each latest In {"9.9", version}
            Using New Server(latest)
                Dim w = StartHost(said)
                Assert.Empty(said)
                Assert.Equal(latest <> version, Addin(w).Btn_CNewVersion.Visible)
                Assert.Equal(latest <> version, w.Ribbon.Items.Cast(Of ToolStripItem)().First(Function(i) i.Text = "新版本").Available)
                w.Close()
            End Using
        Next
        ' With no server running, the check fails with exactly one message and the button stays
        ' hidden.
        Dim offline = StartHost(said)
        Assert.Single(said)
        Assert.False(Addin(offline).Btn_CNewVersion.Visible)
        offline.Close()
    End Sub

    <Fact>
    Sub ToolsDialogsShowTheirTextAndClose()
        Using New Server("9.9")
            Dim w = StartHost()
            Try
                ' Line breaks become spaces so ".*" spans the whole label, and the version's dots
                ' are escaped to match only literally.
                Assert.Matches("^UpdateInfo:.*" & version.Replace(".", "\.") & "$", Dialog(w, "新版本").Replace(vbCrLf, " "))
                Assert.Matches("^About:DataCharts .*" & version.Replace(".", "\.") & "$", Dialog(w, "关于").Replace(vbCrLf, " "))
                Assert.StartsWith("Sharing:1.", Dialog(w, "教程"))
                Assert.Empty(Application.OpenForms.OfType(Of About)())
            Finally
                w.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Sub WordCloudDrawsTheSheetsWords()
        Using New Server(version)
            Dim w = StartHost()
            Try
                Click(w, "数据模板", 11)
                Type(w, "B6", "Cloud")
                Assert.Empty(Click(w, "Echarts图表"))
                Dim page = Addin(w).ChartsPane.WebBrowser
                Assert.Equal("wordCloud", page.EvalScript("myChart.getOption().series[0].type"))
                Assert.Equal("Excel,Cloud,Chart", page.EvalScript("myChart.getOption().series[0].data.slice(0, 3).map(function(d){return d.name}).join()"))
            Finally
                w.Close()
            End Try
        End Using
    End Sub

End Class
