''' <summary>
''' Checks that each tweak control writes its registry value or sends its sc, powercfg or TRIM
''' command, and that merely loading the form does neither. SetTweaks seeds seven values before a
''' form is built, and Tweaks reads them back in the same order, so one array compares a whole
''' one-click path. Commands are cleared after the form is built and then awaited one by one. The
''' TRIM state is read from and written to a DisableDeleteNotify file under StubState.
''' </summary>
<Collection("Desktop")>
Public Class TweakTests

    Private Shared Function Language(ByVal Index As Integer) As String
        Return SSDTweaker.LanguageModule.LanguageText(Index)
    End Function

    ''' <summary>Sets the prefetch, memory and NTFS values the one-click paths change.</summary>
    Private Shared Sub SetTweaks(ByVal Prefetcher As Integer, ByVal Superfetch As Integer, ByVal BootTrace As Integer, ByVal LargeCache As Integer,
                                 ByVal NtfsMemory As Integer, ByVal Ntfs8dot3 As Integer, ByVal LastAccess As Integer)
        SetMachineValue(Prefetch, "EnablePrefetcher", Prefetcher)
        SetMachineValue(Prefetch, "EnableSuperfetch", Superfetch)
        SetMachineValue(Prefetch, "EnableBootTrace", BootTrace)
        SetMachineValue(Memory, "LargeSystemCache", LargeCache)
        SetMachineValue(FileSystem, "NtfsMemoryUsage", NtfsMemory)
        SetMachineValue(FileSystem, "NtfsDisable8dot3NameCreation", Ntfs8dot3)
        SetMachineValue(FileSystem, "NtfsDisableLastAccessUpdate", LastAccess)
    End Sub

    ''' <summary>The values SetTweaks sets, in its order.</summary>
    Private Shared Function Tweaks() As Integer()
        Return {MachineValue(Prefetch, "EnablePrefetcher"), MachineValue(Prefetch, "EnableSuperfetch"), MachineValue(Prefetch, "EnableBootTrace"),
                MachineValue(Memory, "LargeSystemCache"), MachineValue(FileSystem, "NtfsMemoryUsage"),
                MachineValue(FileSystem, "NtfsDisable8dot3NameCreation"), MachineValue(FileSystem, "NtfsDisableLastAccessUpdate")}
    End Function

    <Fact>
    Public Sub PrefetcherAndSuperfetchWriteTheirValues()
        ' Superfetch starts at 3, so selecting index 1 must make a visible change in the registry.
        SetTweaks(3, 3, 0, 0, 1, 0, 0)
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        OnUi(Sub()
                 ' Setting SelectedIndex raises the change handler directly; the index becomes the
                 ' stored value, and the status bar names the key with it.
                 Main.ddbSuperfetch.SelectedIndex = 1
                 Assert.Equal(1, MachineValue(Prefetch, "EnableSuperfetch"))
                 Assert.Equal("EnableSuperfetch set to: 1", Main.lblToolbarStatus.Text)
                 ' The blank entry is never written: the combo moves on to 5.
                 Main.ddbPrefetcher.SelectedIndex = 4
                 Assert.Equal(5, Main.ddbPrefetcher.SelectedIndex)
                 Assert.Equal(5, MachineValue(Prefetch, "EnablePrefetcher"))
             End Sub)
    End Sub

    <Fact>
    Public Sub TweakBoxesWriteTheirValues()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ' Checked is set True before False so that the False is a real change whatever the box
        ' started as, because setting Checked to its current value raises no CheckedChanged. The
        ' two numbers are what each state must write, and several are inverted: LargeSystemCache
        ' writes 0 when checked, and NtfsMemoryUsage writes 1 checked and 2 unchecked.
        Dim Expect As Action(Of CheckBox, String, String, Integer, Integer) =
            Sub(Box, Key, Name, Checked, Unchecked)
                Box.Checked = True
                Box.Checked = False
                Assert.Equal(Unchecked, MachineValue(Key, Name))
                Box.Checked = True
                Assert.Equal(Checked, MachineValue(Key, Name))
                Assert.Equal(Name & " set to: " & Checked, Main.lblToolbarStatus.Text)
            End Sub
        OnUi(Sub()
                 Expect(Main.chkclearPageFilesAtShutdown, Memory, "ClearPageFileAtShutdown", 1, 0)
                 Expect(Main.chkLargeSystemCache, Memory, "LargeSystemCache", 0, 1)
                 Expect(Main.chkDisablePagingExecutive, Memory, "DisablePagingExecutive", 0, 1)
                 Expect(Main.chkNtfsMemoryUsage, FileSystem, "NtfsMemoryUsage", 1, 2)
                 Expect(Main.chkNtfsDisable8dot3NameCreation, FileSystem, "NtfsDisable8dot3NameCreation", 0, 1)
                 Expect(Main.chkNtfsDisableLastAccessUpdate, FileSystem, "NtfsDisableLastAccessUpdate", 0, 1)
                 Expect(Main.chkBootTracing, Prefetch, "EnableBootTrace", 1, 0)
                 Expect(Main.chkAlwaysUnloadDLL, Explorer, "AlwaysUnloadDLL", 1, 0)
             End Sub)
        ' The timer's reload reads the values back into the boxes.
        OnUi(Sub()
                 ' Unchecking writes DisablePagingExecutive 1 and ClearPageFileAtShutdown 0; the
                 ' registry is then changed behind the form for the page file only.
                 Main.chkDisablePagingExecutive.Checked = False
                 Main.chkclearPageFilesAtShutdown.Checked = False
             End Sub)
        SetMachineValue(Memory, "ClearPageFileAtShutdown", 1)
        OnUi(Sub() Main.TimerGetSettings.Interval = 50)
        WaitFor(Function() Main.chkclearPageFilesAtShutdown.Checked)
        ' DisablePagingExecutive still holds the 1 its unchecking wrote, and that value must read
        ' back as unchecked.
        OnUi(Sub() Assert.False(Main.chkDisablePagingExecutive.Checked))
    End Sub

    <Fact>
    Public Sub ServiceBoxesSendTheirCommandsToSc()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ClearCommands()
        OnUi(Sub()
                 ' Each unchecked service box must produce both a config to disabled and a stop;
                 ' sc's syntax needs the space after "start=".
                 Main.chkIndexService.CheckState = CheckState.Unchecked
                 Main.chkXPSystemRestore.CheckState = CheckState.Unchecked
             End Sub)
        WaitForCommand("sc.exe config WSearch start= disabled")
        WaitForCommand("sc.exe stop WSearch")
        WaitForCommand("sc.exe config srservice start= disabled")
        WaitForCommand("sc.exe stop srservice")
        OnUi(Sub() Main.chkIndexService.CheckState = CheckState.Checked)
        WaitForCommand("sc.exe config WSearch start= auto")
        WaitForCommand("sc.exe start WSearch")
    End Sub

    <Fact>
    Public Sub AutoTweakSetsEveryEnabledControl()
        ' Every seeded value differs from what the auto tweak writes, so each position of the
        ' expected array shows a write: 3,3,1,0,1,0,0 becomes 0,0,0,1,2,1,1.
        SetTweaks(3, 3, 1, 0, 1, 0, 0)
        SetMachineValue(Memory, "ClearPageFileAtShutdown", 1)
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ClearCommands()
        Dim Seen As List(Of String) = Dialogs(Sub() Main.cmdAutoTweak.PerformClick(), DialogResult.No)
        ' Only the last dialog is pinned, to language text 15; the earlier ones may vary.
        Assert.Equal(Language(15), Seen.Last())
        Assert.Equal({0, 0, 0, 1, 2, 1, 1}, Tweaks())
        ' The page file box stands in the Pro frame, disabled in the free edition.
        Assert.Equal(1, MachineValue(Memory, "ClearPageFileAtShutdown"))
        WaitForCommand("sc.exe config WSearch start= disabled")
        WaitForCommand("sc.exe config CiSvc start= disabled")
        WaitForCommand("sc.exe config srservice start= disabled")
    End Sub

    <Fact>
    Public Sub RestoreDefaultsSetsEveryEnabledControl()
        ' The seed is exactly what the auto tweak writes, so restoring has to change six of the
        ' seven values back.
        SetTweaks(0, 0, 0, 1, 2, 1, 1)
        SetMachineValue(Memory, "ClearPageFileAtShutdown", 1)
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ClearCommands()
        ' The index box is unchecked after ClearCommands, so this step sends only disabled and
        ' stop; the auto and start awaited below can come only from the restore.
        OnUi(Sub() Main.chkIndexService.CheckState = CheckState.Unchecked)
        Dim Seen As List(Of String) = Dialogs(Sub() Main.cmdDefault.PerformClick(), DialogResult.No)
        Assert.Equal(Language(15), Seen.Last())
        ' Boot tracing is left as it was.
        Assert.Equal({3, 3, 0, 0, 1, 0, 0}, Tweaks())
        Assert.Equal(1, MachineValue(Memory, "ClearPageFileAtShutdown"))
        WaitForCommand("sc.exe config WSearch start= auto")
        WaitForCommand("sc.exe start WSearch")
    End Sub

    <Fact>
    Public Sub LoadingAndReloadingWriteNothing()
        ' Commands are cleared before the form is built, unlike in the other tests, so anything
        ' sent while loading would also be caught.
        ClearCommands()
        SetSetting("HibSetup", "True")
        SetTweaks(2, 1, 1, 1, 2, 1, 1)
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        OnUi(Sub() Main.TimerGetSettings.Interval = 50)
        ' With a 50 ms interval, the half-second sleep lets the timer reload several times;
        ' neither the load nor the reloads may put "set to" in the status bar or send a command.
        Thread.Sleep(500)
        OnUi(Sub() Assert.DoesNotContain("set to", Main.lblToolbarStatus.Text))
        Assert.Empty(Commands())
    End Sub

    <Fact>
    Public Sub ServiceManagerRefusesABadName()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ClearCommands()
        OnUi(Sub()
                 ' The name and the startup type are checked separately, and appending " &
                 ' shutdown" to either one is refused with the same status message.
                 Main.ServiceManager("WSearch & shutdown", "auto")
                 Assert.Equal("Service: invalid name or startup type", Main.lblToolbarStatus.Text)
                 Main.ServiceManager("WSearch", "auto & shutdown")
                 Assert.Equal("Service: invalid name or startup type", Main.lblToolbarStatus.Text)
             End Sub)
        ' The sleep gives any command started in the background time to be recorded before the
        ' test asserts that none was.
        Thread.Sleep(500)
        Assert.Empty(Commands())
    End Sub

    <Fact>
    Public Sub F9ReportsTheTRIMState()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ' Form.OnKeyDown is protected, so it is reached by reflection to raise KeyDown for F9 as a
        ' key press would.
        Dim KeyDown As MethodInfo = GetType(Form).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' A stored "1" reports TRIM disabled and "0" reports it enabled, while other text such as
        ' "junk" gives "could not be detected"; each report is followed by language text 57.
        For Each Answer As String() In {({"1", "Windows TRIM is Disabled"}), ({"junk", "TRIM could not be detected."}), ({"0", "Windows TRIM is Enabled"})}
            File.WriteAllText(Path.Combine(StubState, "DisableDeleteNotify"), Answer(0))
            Dim Seen As List(Of String) = Dialogs(Sub() KeyDown.Invoke(Main, {New KeyEventArgs(Keys.F9)}))
            Assert.Equal({Answer(1), Language(57)}, Seen)
        Next
    End Sub

    <Fact>
    Public Sub HibernationAndTRIMReachPowercfgAndFsutil()
        SetSetting("HibSetup", "True")
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        ClearCommands()
        Dim TRIMState As String = Path.Combine(StubState, "DisableDeleteNotify")
        OnUi(Sub()
                 Main.frameAdvanced.Enabled = True
                 Main.chkAdvancedWHibernation.Checked = False
             End Sub)
        WaitForCommand("powercfg.exe -h off")
        Assert.Equal("False", GetSetting("SSDMan", "Settings", "HibSetup", ""))
        OnUi(Sub() Main.chkAdvancedWHibernation.Checked = True)
        WaitForCommand("powercfg.exe -h on")

        OnUi(Sub()
                 ' Disabling TRIM disables the trigger button at once, but the stored state
                 ' reaches "1" only later, hence the wait. Unchecking reverses both, with "0", and
                 ' Trim ignores any whitespace around the file's text.
                 Main.chkAdvancedTRIMDisable.Checked = True
                 Assert.False(Main.cmdTRIMTrigger.Enabled)
             End Sub)
        WaitFor(Function() File.ReadAllText(TRIMState).Trim() = "1")
        OnUi(Sub()
                 Main.chkAdvancedTRIMDisable.Checked = False
                 Assert.True(Main.cmdTRIMTrigger.Enabled)
             End Sub)
        WaitFor(Function() File.ReadAllText(TRIMState).Trim() = "0")
    End Sub

    <Fact>
    Public Sub TRIMOptimizationListsTheDrivesAndRuns()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        Dim Drives As Integer, Checks As String = "", Output As String = "", Failed As String = ""
        ' The frame and the button are enabled by hand because PerformClick raises no Click on a
        ' button that cannot be selected.
        Dim Seen As List(Of String) = Dialogs(Sub()
                                                  Main.frameAdvanced.Enabled = True
                                                  Main.cmdTRIMTrigger.Enabled = True
                                                  Main.cmdTRIMTrigger.PerformClick()
                                              End Sub, DialogResult.Cancel,
                                              Sub(Dialog)
                                                  Dim TRIMManager As SSDTweaker.dialogTRIM = CType(Dialog, SSDTweaker.dialogTRIM)
                                                  Drives = TRIMManager.cboDriveList.Items.Count
                                                  ' Checks is read before OK, while the box still
                                                  ' holds the detection report; Output is read after
                                                  ' OK and holds the run's report.
                                                  Checks = TRIMManager.txtOutput.Text
                                                  TRIMManager.OK_Button.PerformClick()
                                                  Output = TRIMManager.txtOutput.Text
                                                  ' A drive root that is gone: no fill file can be made.
                                                  TRIMManager.MakeTRIMFile(Path.Combine(StubState, "gone") & "/")
                                                  Failed = TRIMManager.txtOutput.Text
                                              End Sub)
        Assert.Equal({"SSD Tweaker: TRIM Manager"}, Seen)
        Assert.True(Drives > 0)
        Assert.Contains("AHCI Detected. OK", Checks)
        Assert.Matches("Drive Free Space: [0-9]+MB", Checks)
        Assert.Contains("TRIM Data has been reset.", Output)
        Assert.Contains("ERROR: TRIM Data has not been reset.", Failed)
        ' This requires MakeTRIMFile to replace the box's text and not append to the earlier
        ' success report.
        Assert.DoesNotContain("TRIM Data has been reset.", Failed)
    End Sub

End Class
