''' <summary>All tests run in this one collection, one after another; at its end the host stops.</summary>
<CollectionDefinition("Desktop")>
Public Class Desktop
    Implements ICollectionFixture(Of Desktop), IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Stop()
    End Sub
End Class

''' <summary>
''' What the tests share, set up once a process as the start command sets up the program: a private
''' machine hive (MONO_REGISTRY_PATH) with the keys made by stubs/windows-registry.sh, the stand-ins
''' of stubs/ first on PATH, the licence stand-in behind http_proxy, and one UI thread on which the
''' default instance frmMain lives. The SSDMan settings in the user's hive are cleared at the start.
''' </summary>
Module Host

    Public Const Prefetch As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters"
    Public Const Memory As String = "SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management"
    Public Const FileSystem As String = "SYSTEM\CurrentControlSet\Control\FileSystem"
    Public Const Explorer As String = "Software\Microsoft\Windows\CurrentVersion\Explorer"

    Public ReadOnly StubState As String = Path.Combine(Path.GetTempPath(), "ssdtweaker-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly LicenceRequests As New List(Of String)
    Private UiControl As Control
    Private Licence As Process

    <Runtime.InteropServices.DllImport("libX11.so.6")>
    Private Function XOpenDisplay(ByVal Name As String) As IntPtr
    End Function

    Private Sub Start()
        If UiControl IsNot Nothing Then Return
        ' Windows Forms opens the display once and for good; its first try sometimes fails on a
        ' fresh Xvfb (EAGAIN). A connection of our own, kept open, is made first until it succeeds.
        For Try_ As Integer = 1 To 50
            If XOpenDisplay(Nothing) <> IntPtr.Zero Then Exit For
            Thread.Sleep(100)
        Next
        Dim Ready As New ManualResetEvent(False)
        Dim Ui As New Thread(Sub()
                                 Dim Owner As New Control()
                                 Owner.CreateControl()
                                 UiControl = Owner
                                 Ready.Set()
                                 Application.Run()
                             End Sub)
        Ui.IsBackground = True
        Ui.SetApartmentState(ApartmentState.STA)
        Ui.Start()
        Ready.WaitOne()

        Dim Root As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(Root, "stubs"))
            Root = Path.GetDirectoryName(Root.TrimEnd("/"c))
        Loop
        Dim Stubs As String = Path.Combine(Root, "stubs")
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(StubState, "registry"))
        Environment.SetEnvironmentVariable("SSDTWEAKER_STUB_STATE", StubState)
        Environment.SetEnvironmentVariable("PATH", Stubs & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Process.Start(New ProcessStartInfo("bash", "windows-registry.sh") With {.WorkingDirectory = Stubs, .UseShellExecute = False}).WaitForExit()
        Try
            DeleteSetting("SSDMan")
        Catch ex As Exception
        End Try

        Dim Probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port As Integer = CType(Probe.LocalEndpoint, Net.IPEndPoint).Port
        Probe.Stop()
        Licence = Process.Start(New ProcessStartInfo("python3", "licence-server.py " & Port) With {
            .WorkingDirectory = Stubs, .UseShellExecute = False, .RedirectStandardError = True})
        AddHandler Licence.ErrorDataReceived, Sub(s, e)
                                                  SyncLock LicenceRequests
                                                      If e.Data IsNot Nothing Then LicenceRequests.Add(e.Data)
                                                  End SyncLock
                                              End Sub
        Licence.BeginErrorReadLine()
        For Try_ As Integer = 1 To 100
            Try
                Using Client As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As Exception
                Thread.Sleep(100)
            End Try
        Next
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
    End Sub

    Sub [Stop]()
        If Licence Is Nothing Then Return
        Licence.Kill()
        Directory.Delete(StubState, True)
    End Sub

    ''' <summary>Runs Work on the UI thread; its failures come back to the test.</summary>
    Sub OnUi(ByVal Work As Action)
        Start()
        UiControl.Invoke(Work)
    End Sub

    Function OnUi(Of T)(ByVal Work As Func(Of T)) As T
        Start()
        Return CType(UiControl.Invoke(Work), T)
    End Function

    ''' <summary>
    ''' A new default instance frmMain, shown as the program shows it, once its activation thread
    ''' has had the licence stand-in's answer.
    ''' </summary>
    Function NewMainForm() As SSDTweaker.frmMain
        Dim Form As SSDTweaker.frmMain = OnUi(Function()
                                                  SSDTweaker.My.MyProject.Forms.frmMain = Nothing
                                                  SSDTweaker.My.MyProject.Forms.frmMain.Show()
                                                  Return SSDTweaker.My.MyProject.Forms.frmMain
                                              End Function)
        CType(Field(Form, "ThreadActivate"), Thread).Join()
        Return Form
    End Function

    Function Field(ByVal Owner As Object, ByVal Name As String) As Object
        Return Owner.GetType().GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Owner)
    End Function

    ''' <summary>Polls Condition on the UI thread, letting its message loop run in between.</summary>
    Sub WaitFor(ByVal Condition As Func(Of Boolean))
        For Poll As Integer = 1 To 200
            If OnUi(Condition) Then Return
            Thread.Sleep(50)
        Next
        Assert.True(False, "timed out")
    End Sub

    ''' <summary>
    ''' Runs Work on the UI thread and answers every modal dialog it opens with Answer, after Inspect
    ''' has seen it. Returns the dialogs' texts: a message box's message, else the title.
    ''' </summary>
    Function Dialogs(ByVal Work As Action, Optional ByVal Answer As DialogResult = DialogResult.OK,
                     Optional ByVal Inspect As Action(Of Form) = Nothing) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Handled As New HashSet(Of Form)
        OnUi(Sub()
                 Dim Watch As New System.Windows.Forms.Timer With {.Interval = 100}
                 AddHandler Watch.Tick, Sub()
                                            For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                If Dialog.Modal AndAlso Handled.Add(Dialog) Then
                                                    Dim Text As FieldInfo = Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                    Seen.Add(If(Text Is Nothing, Dialog.Text, CStr(Text.GetValue(Dialog))))
                                                    If Inspect IsNot Nothing Then Inspect(Dialog)
                                                    Dialog.DialogResult = Answer
                                                End If
                                            Next
                                        End Sub
                 Watch.Start()
                 Try
                     Work()
                 Finally
                     Watch.Dispose()
                 End Try
             End Sub)
        Return Seen
    End Function

    ''' <summary>The command lines the sc.exe, powercfg.exe and control.exe stand-ins recorded.</summary>
    Function Commands() As String()
        Dim Log As String = Path.Combine(StubState, "commands.log")
        Return If(File.Exists(Log), File.ReadAllLines(Log), New String() {})
    End Function

    Sub ClearCommands()
        File.Delete(Path.Combine(StubState, "commands.log"))
    End Sub

    ''' <summary>Waits for a stand-in started through Shell, which does not wait, to record Line.</summary>
    Sub WaitForCommand(ByVal Line As String)
        WaitFor(Function() Commands().Contains(Line))
    End Sub

    Sub SetMachineValue(ByVal Key As String, ByVal Name As String, ByVal Value As Integer)
        Start()
        Registry.LocalMachine.CreateSubKey(Key).SetValue(Name, Value)
    End Sub

    Sub SetSetting(ByVal Name As String, ByVal Value As String)
        Start()
        SaveSetting("SSDMan", "Settings", Name, Value)
    End Sub

    Function MachineValue(ByVal Key As String, ByVal Name As String) As Integer
        Return CInt(Registry.LocalMachine.OpenSubKey(Key).GetValue(Name))
    End Function

End Module
