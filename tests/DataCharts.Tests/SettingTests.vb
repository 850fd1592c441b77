Imports DevExpress.XtraEditors

Public Class SettingTests

    ' Opens the Settings dialog through the ribbon and hands it to the answer, as a user fills it.
    Private Shared Function Settings(w As ExcelHost.HostWindow, answer As Action(Of Setting)) As List(Of String)
        ' The answer runs once the dialog is shown; the returned list holds the text of every
        ' message box raised while it was open.
        Return Click(w, "参数设置", dialog:=Sub(f) answer(DirectCast(f, Setting)))
    End Function

    Private Shared Function Bars(f As Setting) As IEnumerable(Of TrackBarControl)
        ' Every private TrackBarControl field is collected by reflection, so sliders added to the
        ' form are covered without listing them.
        Return f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Where(Function(x) x.FieldType Is GetType(TrackBarControl)).Select(Function(x) DirectCast(x.GetValue(f), TrackBarControl))
    End Function

    <Fact>
    Sub OpenShowsEveryLineAndSubmitWritesThemBack()
        WithHost(Sub(w)
            Dim defaults = IO.File.ReadAllText("C:/DataCharts/Setting.ini")
            ' Opening and submitting without any change must write Setting.ini back identical to
            ' the defaults.
            Assert.Empty(Settings(w, Sub(f)
                                         Assert.Contains("z_sample", f.ComBox_SymbolType.Items.Cast(Of String)())
                                         Assert.Contains("circle", f.ComBox_SymbolType.Items.Cast(Of String)())
                                         Assert.Equal({"none"}, f.ComBox_MaskType.Items.Cast(Of String)())
                                         Assert.Equal(1000, f.TBar_AnimationTime.Value)
                                         f.Btn_Summit.PerformClick()
                                     End Sub))
            Assert.Equal(defaults, IO.File.ReadAllText("C:/DataCharts/Setting.ini"))
        End Sub)
    End Sub

    <Fact>
    Sub EverySliderPutsItsValueInItsBox()
        WithHost(Sub(w)
            Settings(w, Sub(f)
                            For Each bar In Bars(f)
                                ' A slider is paired with the text box whose name matches after
                                ' its first five characters, lower-cased and without "line_":
                                ' TBar_AnimationTime and TBox_AnimationTime both give
                                ' "animationtime".
                                Dim suffix = bar.Name.Substring(5).ToLower().Replace("line_", "")
                                Dim box = f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                    Select(Function(x) TryCast(x.GetValue(f), TextBox)).
                                    First(Function(t) t IsNot Nothing AndAlso t.Name.Substring(5).ToLower().Replace("line_", "") = suffix)
                                ' Moving to the opposite end always changes the value, even when a
                                ' slider starts at its maximum.
                                bar.Value = If(bar.Value = bar.Properties.Maximum, bar.Properties.Minimum, bar.Properties.Maximum)
                                Assert.True(CStr(bar.Value) = box.Text, bar.Name)
                            Next
                            ' Cancelling keeps the moved sliders out of Setting.ini.
                            f.Btn_Cancel.PerformClick()
                        End Sub)
        End Sub)
    End Sub

    <Fact>
    Sub SubmitApplyCancelReloadAndCreateDefault()
        WithHost(Sub(w)
            Dim defaults = IO.File.ReadAllText("C:/DataCharts/Setting.ini")
            Settings(w, Sub(f)
                            f.TBar_CloudFontSizeMax.Value = 150
                            f.Btn_Cancel.PerformClick()
                        End Sub)
            ' Cancel must leave the file untouched even after a slider moved.
            Assert.Equal(defaults, IO.File.ReadAllText("C:/DataCharts/Setting.ini"))
            Settings(w, Sub(f)
                            f.TBar_CloudFontSizeMax.Value = 150
                            f.Btn_Summit.PerformClick()
                        End Sub)
            Dim lines = IO.File.ReadAllText("C:/DataCharts/Setting.ini").Split({vbCrLf}, StringSplitOptions.None)
            ' The file has 163 lines with "1200" first, and each key's number is its one-based
            ' line, so key 141 sits at index 140; no other line may change.
            Assert.Equal(163, lines.Length)
            Assert.Equal("1200", lines(0))
            Assert.Equal("141.CloudFontSizeMax:150", lines(140))
            Assert.Equal(defaults.Replace("141.CloudFontSizeMax:60", "141.CloudFontSizeMax:150"), String.Join(vbCrLf, lines))

            Click(w, "数据模板", 3)
            Click(w, "Echarts图表")
            Settings(w, Sub(f)
                            Assert.Equal("150", f.TBox_CloudFontSizeMax.Text)
                            f.TBar_TitleTextSize.Value = 30
                            ' Apply stores 30; Reload then brings back 30 over the unsaved 40, and
                            ' the chart keeps font size 30 although the dialog is cancelled
                            ' afterwards.
                            f.Btn_Apply.PerformClick()
                            f.TBar_TitleTextSize.Value = 40
                            f.Btn_Reload.PerformClick()
                            Assert.Equal(30, f.TBar_TitleTextSize.Value)
                            f.Btn_Cancel.PerformClick()
                        End Sub)
            Assert.Equal(30, CInt(Addin(w).ChartsPane.WebBrowser.EvalScript("myChart.getOption().title[0].textStyle.fontSize")))

            ' Charts.html is spoiled first, so the checks show that Create Default rewrites it:
            ' the box returns to 60, one message is raised, Setting.ini equals the defaults, and
            ' Charts.html's second line carries the same "1200" as Setting.ini's first line.
            IO.File.WriteAllText("C:/DataCharts/Charts.html", "old")
            Assert.Equal({"初始化完毕，请重启Excel！"}, Settings(w, Sub(f)
                                                             f.Btn_CreateDefault.PerformClick()
                                                             Assert.Equal("60", f.TBox_CloudFontSizeMax.Text)
                                                             f.Btn_Cancel.PerformClick()
                                                         End Sub))
            Assert.Equal(defaults, IO.File.ReadAllText("C:/DataCharts/Setting.ini"))
            Assert.Equal("<!--1200-->", IO.File.ReadAllLines("C:/DataCharts/Charts.html")(1))
        End Sub)
    End Sub

    <Fact>
    Sub ATextInANumericFieldStopsLoadingWithItsMessage()
        WithHost(Sub(w)
            SetSetting("3.LineCurve", "true")
            SetSetting("6.AnimationTime", "slow")
            Dim said = Settings(w, Sub(f)
                                       Assert.Equal("true", f.ComBox_Curve.Text)
                                       Assert.Equal("0", f.TBox_AnimationTime.Text)
                                       f.Btn_Cancel.PerformClick()
                                   End Sub)
            Assert.Single(said)
        End Sub)
    End Sub

End Class
