''' <summary>
''' Checks the state the main window builds as it starts: controls filled from seeded registry
''' values, the free-edition look, and the licence request sent while loading. The second test then
''' speeds up the settings timer to watch it bring back the adverts and keep the TRIM button
''' disabled.
''' </summary>
<Collection("Desktop")>
Public Class StartTests

    <Fact>
    Public Sub MainWindowStartsFromTheRegistry()
        ' The values are seeded before the form exists because it reads them while loading. Some
        ' boxes are inverted: LargeSystemCache 1 leaves its box unchecked, while
        ' NtfsDisableLastAccessUpdate 0 checks its box.
        SetMachineValue(Prefetch, "EnablePrefetcher", 2)
        SetMachineValue(Prefetch, "EnableSuperfetch", 1)
        SetMachineValue(Prefetch, "EnableBootTrace", 1)
        SetMachineValue(Memory, "LargeSystemCache", 1)
        SetMachineValue(FileSystem, "NtfsMemoryUsage", 1)
        SetMachineValue(FileSystem, "NtfsDisableLastAccessUpdate", 0)
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        OnUi(Sub()
                 Assert.Equal("SSD Drive Tweaker", Main.FrameTop.Text)
                 Assert.Equal("Windows Prefetcher", Main.lblPrefetcher.Text)
                 Assert.Equal(6, Main.ddbPrefetcher.Items.Count)
                 ' The combo index equals the stored value, so EnablePrefetcher 2 selects index 2
                 ' and EnableSuperfetch 1 selects index 1.
                 Assert.Equal(2, Main.ddbPrefetcher.SelectedIndex)
                 Assert.Equal(1, Main.ddbSuperfetch.SelectedIndex)
                 Assert.True(Main.chkBootTracing.Checked)
                 Assert.False(Main.chkLargeSystemCache.Checked)
                 Assert.True(Main.chkNtfsMemoryUsage.Checked)
                 Assert.True(Main.chkNtfsDisableLastAccessUpdate.Checked)
                 Assert.Matches("RAM: [0-9]+MB", Main.lblWindows.Text)
                 Assert.True(Main.pbRAM.Value > 0)
                 Assert.StartsWith("SSD Tweaker 2.0.5 for Windows", Main.Text)
                 Assert.True(Main.PictureBoxBuyNow.Visible)
                 Assert.False(Main.frameAdvanced.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub LicenceRefusalKeepsTheFreeEdition()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        Assert.False(CBool(Field(Main, "ProVersion")))
        Assert.Equal("1000", GetSetting("SSDMan", "Settings", "ErrorOutput", ""))
        ' Activate holds the current month as an integer string, for example "7" in July, with no
        ' leading zero.
        Assert.Equal(Now.Month.ToString, GetSetting("SSDMan", "Settings", "Activate", ""))
        SyncLock LicenceRequests
            ' Loading sends an activation request whose Email and Code are both empty.
            Assert.Contains(LicenceRequests, Function(Line) Line.Contains("GET http://www.mimetro.example/Activate.aspx?Action=Activate&Email=&Code=&AppVersion=2.0 "))
        End SyncLock

        ' The timer's path turns ErrorOutput 1000 into the adverts and a disabled TRIM button.
        OnUi(Sub()
                 ' The adverts are hidden first, so the wait can pass only once the timer shows
                 ' them again; the 50 ms interval keeps that wait short.
                 Main.PictureBoxBuyNow.Visible = False
                 Main.lblRegistrationBuyNow.Visible = False
                 Main.TimerGetSettings.Interval = 50
             End Sub)
        WaitFor(Function() Main.PictureBoxBuyNow.Visible AndAlso Main.lblRegistrationBuyNow.Visible AndAlso Not Main.cmdTRIMTrigger.Enabled)
        OnUi(Sub() Assert.False(Main.frameAdvanced.Enabled))
    End Sub

End Class
