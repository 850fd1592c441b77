''' <summary>
''' Calls the add-in's module functions directly, without ribbon clicks: loading settings from a
''' hand-written Setting.ini, the RegisterSN sum, the MAC address lookup and Delay.
''' </summary>
Public Class ModuleTests

    <Fact>
    Sub LoadSettingStopsAtTheFirstMissingLineWithItsMessage()
        StartHost().Close()
        ' Only three lines are written, so loading stops at the first missing line with one
        ' message; the misspelt second key still yields "bar", so values are taken by line
        ' position.
        IO.File.WriteAllText("C:/DataCharts/Setting.ini", "1200" & vbCrLf & "2.ChartTyp:bar" & vbCrLf & "3.LineCurve:true")
        Dim said = Answer(AddressOf LoadSetting)
        Assert.Single(said)
        Assert.Equal("bar", ChartType)
        Assert.Equal("true", LineCurve)
    End Sub

    <Fact>
    Sub RegisterSNSumsTheCharacterCodes()
        Assert.Equal(1375669619, RegisterSN("A"))
        Assert.Equal(RegisterSN("AB"), RegisterSN("BA"))
    End Sub

    <Fact>
    Sub GetMacAddressIsTheFirstAdapterInHex()
        Dim first = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress().ToString()
        Assert.Equal(first, getMacAddress())
        Assert.Matches("^[0-9A-F]*$", CStr(getMacAddress()))
    End Sub

    <Fact>
    Sub DelayWaitsWhileWindowsStillRun()
        Dim ticks = 0
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub() ticks += 1
            t.Start()
            Dim clock = Stopwatch.StartNew()
            Delay(0.5)
            Assert.InRange(clock.ElapsedMilliseconds, 490, 3000)
        End Using
        Assert.True(ticks > 0)
    End Sub

End Class
