' Loads the form's prefetch, memory, file-system, service, hibernation and TRIM controls from HKLM
' registry values, the per-user Visual Basic settings store and fsutil output, and pushes the
' user's changes back through registry writes or sc.exe, powercfg.exe and fsutil commands.
' GetSettingsFromReg raises the shared DontSave flag, fills the controls, calls GetAdvancedCurrent
' (which ends with TRIMDetect) and then lowers the flag. This keeps the change events that fire
' while controls are being filled from writing anything back. SaveValueDWORD, SaveValueMULTI,
' ServiceManager and the hibernation and TRIM handlers all do nothing while DontSave is True.
' Results and caught errors are shown only in the toolbar status label, and Option Compare Text
' makes the string comparisons in the file ignore case.
Option Compare Text

Imports Microsoft.Win32

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

#Region "General Routines"

    ''' <summary>
    ''' Each read has its own Try, and its Catch is empty, so an unreadable key skips only that read
    ''' and loading carries on. The matching Select, placed in Finally, then works from whatever
    ''' value the variable holds.
    ''' </summary>
    Public Sub GetSettingsFromReg()
        ' If the hive cannot be obtained this stays Nothing, and every later OpenSubKey call
        ' throws a NullReferenceException that its own Catch swallows.
        Dim LocalMachine As RegistryKey = Nothing
        Dim registryValue As Int32
        Dim registryDWORDValue As Decimal
        ' Stays 0 when the prefetch key cannot be opened, because the Catch leaves it untouched;
        ' index 0 is then selected below.
        Dim registryDWORDValueRaw As Int32

        ' Must be raised before any control is assigned. The service checkboxes' CheckStateChanged
        ' handlers call ServiceManager, which would otherwise run sc.exe for every value loaded.
        DontSave = True

        Try
            'Get Registry Hive
            LocalMachine = My.Computer.Registry.LocalMachine
        Catch ex As Exception
            ' Nothing for now
        End Try

        Try
            ' OpenSubKey with writable True needs write access to HKLM; without it the call throws
            ' and the variable keeps its prior value. A missing value returns the string default
            ' "-1", which late-bound conversion turns into Int32 -1.
            registryDWORDValueRaw = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", True).GetValue("EnablePrefetcher", "-1")
        Catch ex As Exception
            ' Nothing for now
        End Try

        ' Values below 6 are used directly as the combo index: 3 selects the fourth item, and -1
        ' clears the selection, which then greys the combo below. Larger values are only reported,
        ' and the selection is left as it was.
        If registryDWORDValueRaw < 6 Then
            ddbPrefetcher.SelectedIndex = registryDWORDValueRaw
        Else
            CurrentStatus("PrefetchBox Error: " & registryDWORDValueRaw)
        End If

        If ddbPrefetcher.SelectedIndex = -1 Then
            ddbPrefetcher.Enabled = False
        End If

        'Get Superfetch from reg
        Try
            ' Same pattern as the prefetch combo with a bound of 4; registryValue keeps its
            ' initial 0 when the key cannot be opened.
            registryValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", True).GetValue("EnableSuperfetch", "-1")
        Catch ex As Exception
            '  Nothing for now
        End Try

        'Set superfetch combobox
        If registryValue < 4 Then
            ddbSuperfetch.SelectedIndex = registryValue
        Else
            CurrentStatus("ddbSuperfetchSelect Error: " & registryValue)
        End If

        'If we have no index for selected combo item, darken it
        If ddbSuperfetch.SelectedIndex = -1 Then
            ddbSuperfetch.Enabled = False
        End If

        'Get boot tracing from reg
        Try
            ' The Select in Finally runs whether or not the read succeeded. For example, a value
            ' of 1 checks the box, and a missing value gives the default "0" and clears it.
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management\PrefetchParameters", True).GetValue("EnableBootTrace", "0")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkBootTracing.CheckState = CheckState.Unchecked
                Case 1
                    chkBootTracing.CheckState = CheckState.Checked
            End Select
        End Try

        'Get Unload DLLs from the reg
        Try
            registryDWORDValue = LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).GetValue("AlwaysUnloadDLL", "0")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkAlwaysUnloadDLL.CheckState = CheckState.Unchecked
                Case 1
                    chkAlwaysUnloadDLL.CheckState = CheckState.Checked
            End Select
        End Try

        'Get Clear PageFiles from the reg
        Try
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", True).GetValue("ClearPageFileAtShutdown", "0")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkclearPageFilesAtShutdown.CheckState = CheckState.Unchecked
                Case 1
                    chkclearPageFilesAtShutdown.CheckState = CheckState.Checked
            End Select
        End Try

        'Get Large System Cache value from the reg
        Try
            ' The default "2" matches neither case, so an absent value leaves the checkbox in its
            ' designer state. Here 0 checks the box and 1 clears it.
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", True).GetValue("LargeSystemCache", "2")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkLargeSystemCache.CheckState = CheckState.Checked
                Case 1
                    chkLargeSystemCache.CheckState = CheckState.Unchecked
            End Select
        End Try

        'Get Disable Paging Executive value from the reg
        Try
            ' Same shape as the block above: 0 checks, 1 clears, and an absent value (default 2)
            ' changes nothing.
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", True).GetValue("DisablePagingExecutive", "2")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkDisablePagingExecutive.CheckState = CheckState.Checked
                Case 1
                    chkDisablePagingExecutive.CheckState = CheckState.Unchecked
            End Select
        End Try

        'Get NTFS Memory usage from the reg
        Try
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True).GetValue("NtfsMemoryUsage", "0")
        Catch ex As Exception
            '  Nothing for now
        Finally
            ' Both 0 and 2 leave the box unchecked; only 1 checks it.
            Select Case registryDWORDValue
                Case 0
                    chkNtfsMemoryUsage.CheckState = CheckState.Unchecked
                Case 1
                    chkNtfsMemoryUsage.CheckState = CheckState.Checked
                Case 2
                    chkNtfsMemoryUsage.CheckState = CheckState.Unchecked
            End Select
        End Try

        'Get Disable Last Access Update from the reg
        Try
            ' 0 checks and 1 clears; the default 2 for an absent value matches no case.
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True).GetValue("NtfsDisableLastAccessUpdate", "2")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkNtfsDisableLastAccessUpdate.CheckState = CheckState.Checked
                Case 1
                    chkNtfsDisableLastAccessUpdate.CheckState = CheckState.Unchecked
            End Select
        End Try

        'Get Disable 8.3 name creation from the reg
        Try
            registryDWORDValue = LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\FileSystem", True).GetValue("NtfsDisable8dot3NameCreation", "2")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case 0
                    chkNtfsDisable8dot3NameCreation.CheckState = CheckState.Checked
                Case 1
                    chkNtfsDisable8dot3NameCreation.CheckState = CheckState.Unchecked
            End Select
        End Try

        'Get SystemRestore Service state from the reg (XP ONLY)
        registryDWORDValue = 5
        ' The variable is preset to 5 just above, so a service key that cannot be opened lands in
        ' the "5" case rather than reusing the previous block's value.
        Try
            registryDWORDValue = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\srservice", True).GetValue("Start", "5")
        Catch ex As Exception
            '  Nothing for now
        Finally
            ' Start values 1 to 3 check the box and 4 clears it. 5, from an absent value or an
            ' unopenable key, greys and checks it. Any other value, such as 0, greys it and leaves
            ' its check state alone.
            Select Case registryDWORDValue
                Case "5"
                    chkXPSystemRestore.Enabled = False
                    chkXPSystemRestore.CheckState = CheckState.Checked
                Case "4"
                    chkXPSystemRestore.CheckState = CheckState.Unchecked
                Case "3"
                    chkXPSystemRestore.CheckState = CheckState.Checked
                Case "2"
                    chkXPSystemRestore.CheckState = CheckState.Checked
                Case "1"
                    chkXPSystemRestore.CheckState = CheckState.Checked
                Case Else
                    chkXPSystemRestore.Enabled = False
            End Select
        End Try

        ' Get Indexer Service state from the reg (XP ONLY)
        registryDWORDValue = 5
        Try
            ' Same preset-to-5 scheme and mapping as the System Restore block, applied to CiSvc.
            registryDWORDValue = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\CiSvc", True).GetValue("Start", "5")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case "5"
                    chkXPIndexService.Enabled = False
                    chkXPIndexService.CheckState = CheckState.Checked
                Case "4"
                    chkXPIndexService.CheckState = CheckState.Unchecked
                Case "3"
                    chkXPIndexService.CheckState = CheckState.Checked
                Case "2"
                    chkXPIndexService.CheckState = CheckState.Checked
                Case "1"
                    chkXPIndexService.CheckState = CheckState.Checked
                Case Else
                    chkXPIndexService.Enabled = False
            End Select
        End Try

        ' Get Indexer Service state from the reg
        registryDWORDValue = 5
        Try
            ' Same preset-to-5 scheme and mapping, applied to Wsearch.
            registryDWORDValue = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\Wsearch", True).GetValue("Start", "5")
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryDWORDValue
                Case "5"
                    chkIndexService.Enabled = False
                    chkIndexService.CheckState = CheckState.Checked
                Case "4"
                    chkIndexService.CheckState = CheckState.Unchecked
                Case "3"
                    chkIndexService.CheckState = CheckState.Checked
                Case "2"
                    chkIndexService.CheckState = CheckState.Checked
                Case "1"
                    chkIndexService.CheckState = CheckState.Checked
                Case Else
                    chkIndexService.Enabled = False
            End Select
        End Try

        ' My.Computer.Info.OSVersion is a dotted version string, so the first three characters
        ' hold the major.minor pair; a string beginning "6.1." matches.
        If Strings.Left(My.Computer.Info.OSVersion, 3) = "6.1" Then   ' 6.1 is Windows 7
            cmdWindowsVistaDefrag.Enabled = False
            cmdVistaSystemRestore.Enabled = False
        End If

        ' Called while DontSave is still True, so the service checkboxes it sets do not reach
        ' ServiceManager.
        GetAdvancedCurrent()

        DontSave = False
    End Sub

    ''' <summary>
    ''' An Int32 passed to SetValue is stored as a REG_DWORD. A missing key makes OpenSubKey return
    ''' Nothing, and SetValue then throws. That error and write-access failures end in GeneralError,
    ''' whose message replaces the status that was set before the write.
    ''' </summary>
    Private Sub SaveValueDWORD(ByVal RegKeyPath As String, ByVal RegKeyName As String, ByVal RegKeyValue As Int32)
        Try
            If DontSave = True Then
            Else
                CurrentStatus(RegKeyName & " set to: " & CStr(RegKeyValue))

                ' set the thing
                Using Key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(RegKeyPath, True)
                    Key.SetValue(RegKeyName, RegKeyValue)
                End Using
            End If
        Catch ex As Exception
            GeneralError("SaveValueDWORD (" & RegKeyName & "): ", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A String passed to SetValue is stored as a plain string value (REG_SZ). The status is set
    ''' after the write, so it appears only when the write succeeded.
    ''' </summary>
    Private Sub SaveValueMULTI(ByVal RegKeyPath As String, ByVal RegKeyName As String, ByVal RegKeyValue As String)
        Try
            If DontSave = True Then
            Else
                ' set the thing
                Using Key As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(RegKeyPath, True)
                    Key.SetValue(RegKeyName, RegKeyValue)
                End Using

                CurrentStatus(RegKeyName & " set to: " & RegKeyValue)
            End If
        Catch ex As Exception
            GeneralError("SaveValueMULTI (" & RegKeyName & "): ", ex)
        End Try
    End Sub

    Public Sub ServiceManager(ByVal ServiceName As String, ByVal StartupType As String)
        Try
            If DontSave = True Then
            Else
                ' Rejects an empty name, a name with any character other than letters, digits and
                ' underscore, and a startup type with any character other than letters and hyphen.
                ' Each piece therefore reaches the command line as one token. For example,
                ' "WebClient" with "auto" passes, while "Web Client" fails on the space.
                If ServiceName = "" Or ServiceName Like "*[!A-Za-z0-9_]*" Or StartupType Like "*[!a-z-]*" Then
                    CurrentStatus("Service: invalid name or startup type")
                    Exit Sub
                End If

                ' The config command is waited for, so a service is no longer disabled when it is
                ' started. Stop/start then runs on its own, and the status line reports that the
                ' commands were issued, not that sc.exe succeeded.
                Shell("sc.exe config " & ServiceName & " start= " & StartupType, AppWinStyle.Hide, True)
                ' Under Option Compare Text, "Disabled" or "DISABLED" also counts here. Every
                ' other accepted type, such as "demand", starts the service.
                If StartupType = "disabled" Then
                    Shell("sc.exe stop " & ServiceName, AppWinStyle.Hide)
                Else
                    Shell("sc.exe start " & ServiceName, AppWinStyle.Hide)
                End If
                CurrentStatus("Service: " & ServiceName & " set to " & StartupType)
            End If

        Catch ex As Exception
            ' Catches exceptions from Shell itself, such as sc.exe not being found. Failures
            ' reported by sc.exe never arrive here, because its exit code is not read.
            GeneralError("ServiceManager (" & ServiceName & "): ", ex)
        End Try

    End Sub

    Public Sub CurrentStatus(ByVal Status As String)
        lblToolbarStatus.Text = Status
    End Sub

    Public Sub MoreInfoShow(ByVal MoreInfo As String)
        lblMoreInfo.Text = MoreInfo
    End Sub

    ''' <summary>
    ''' For example, a routine name "SaveValueDWORD (X): " shows as "Error: 'SaveValueDWORD (X): ':
    ''' " followed by the exception message.
    ''' </summary>
    Public Sub GeneralError(ByVal routineName As String, ByVal theError As Exception)
        CurrentStatus("Error: '" & routineName & "': " & theError.Message)
    End Sub

#End Region

#Region "Advanced"

    ''' <summary>
    ''' Each check state set here raises CheckStateChanged. When DontSave is False, that reaches
    ''' ServiceManager and reconfigures the service, which is why GetSettingsFromReg calls this with
    ''' DontSave True.
    ''' </summary>
    Public Sub GetAdvancedCurrent()
        Dim registryString As String = ""
        Dim LocalMachine As RegistryKey = My.Computer.Registry.LocalMachine

        'Get Resume from Hibernate Advanced setting status from the registry.
        Try
            ' GetSetting reads the per-user Visual Basic settings store under "SSDMan"; with
            ' nothing stored, the default "True" checks the box. CBool turns the stored "True" or
            ' "False" text back into a Boolean.
            chkAdvancedWHibernation.Checked = CBool(GetSetting("SSDMan", "Settings", "HibSetup", CStr(True)))
        Catch ex As Exception
            '  Nothing for now
        End Try

        'Get Application Experience Service state from the reg
        Try
            ' The Start value is turned into a string for the Select. A missing value gives the
            ' default "0", and a failed open leaves the initial empty string; both fall to Case
            ' Else and grey the box.
            registryString = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\AeLookupSvc", True).GetValue("Start", "0").ToString()
        Catch ex As Exception
            '  Nothing for now
        Finally
            ' 1 and 2 check the box, 3 clears it, and 4 also clears it through Checked = False.
            Select Case registryString
                Case "1"
                    chkServiceApplicationExperience.CheckState = CheckState.Checked
                Case "2"
                    chkServiceApplicationExperience.CheckState = CheckState.Checked
                Case "3"
                    chkServiceApplicationExperience.CheckState = CheckState.Unchecked
                Case "4"
                    chkServiceApplicationExperience.Checked = False
                Case Else
                    chkServiceApplicationExperience.Enabled = False
            End Select
        End Try

        'Get Desktop Window Manager Session Manager service state from the reg
        Try
            ' Resetting before each read stops a failed open from reusing the previous service's
            ' value; the empty string then falls to Case Else.
            registryString = ""
            registryString = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\UxSms", True).GetValue("Start", "0").ToString()
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryString
                Case "1"
                    chkServiceUxSms.CheckState = CheckState.Checked
                Case "2"
                    chkServiceUxSms.CheckState = CheckState.Checked
                Case "3"
                    chkServiceUxSms.CheckState = CheckState.Unchecked
                Case "4"
                    chkServiceUxSms.Checked = False
                Case Else
                    chkServiceUxSms.Enabled = False
            End Select
        End Try

        ''Get TabletPC service state from the reg
        Try
            registryString = ""
            registryString = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\TabletInputService", True).GetValue("Start", "0").ToString()
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryString
                Case "1"
                    chkServiceTabletPC.CheckState = CheckState.Checked
                Case "2"
                    chkServiceTabletPC.CheckState = CheckState.Checked
                Case "3"
                    chkServiceTabletPC.CheckState = CheckState.Unchecked
                Case "4"
                    chkServiceTabletPC.Checked = False
                Case Else
                    chkServiceTabletPC.Enabled = False
            End Select
        End Try

        ''Get Themes service state from the reg
        Try
            registryString = ""
            registryString = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\Themes", True).GetValue("Start", "0").ToString()

        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryString
                Case "1"
                    chkServicesThemes.CheckState = CheckState.Checked
                Case "2"
                    chkServicesThemes.CheckState = CheckState.Checked
                Case "3"
                    chkServicesThemes.CheckState = CheckState.Unchecked
                Case "4"
                    chkServicesThemes.Checked = False
                Case Else
                    chkServicesThemes.Enabled = False
            End Select
        End Try

        ''Get WebClient service state from the reg
        Try
            registryString = ""
            registryString = LocalMachine.OpenSubKey("System\CurrentControlSet\Services\WebClient", True).GetValue("Start", "0").ToString()
        Catch ex As Exception
            '  Nothing for now
        Finally
            Select Case registryString
                Case "1"
                    chkServiceWebClient.CheckState = CheckState.Checked
                Case "2"
                    chkServiceWebClient.CheckState = CheckState.Checked
                Case "3"
                    chkServiceWebClient.CheckState = CheckState.Unchecked
                Case "4"
                    chkServiceWebClient.Checked = False
                Case Else
                    chkServiceWebClient.Enabled = False
            End Select
        End Try

        'Detect TRIM status
        TRIMDetect()
    End Sub

    ''' <summary>
    ''' Called last from GetAdvancedCurrent, so during loading the checkbox change it makes does not
    ''' run fsutil again.
    ''' </summary>
    Public Sub TRIMDetect()
        Dim QueryTRIM As New Process
        Dim QueryTRIMOutput As String = ""

        Try
            QueryTRIM.StartInfo.FileName = "cmd.exe"
            QueryTRIM.StartInfo.Arguments = "/c fsutil behavior query DisableDeleteNotify"
            ' Redirecting standard output requires UseShellExecute to be False; CreateNoWindow
            ' keeps the console hidden.
            QueryTRIM.StartInfo.UseShellExecute = False
            QueryTRIM.StartInfo.RedirectStandardOutput = True
            QueryTRIM.StartInfo.CreateNoWindow = True
            QueryTRIM.Start()

            ' ReadToEnd returns only once fsutil's output stream closes, so the whole text is read
            ' before Close releases the process.
            QueryTRIMOutput = QueryTRIM.StandardOutput.ReadToEnd
            QueryTRIM.Close()

        Catch ex As Exception
            '  Nothing for now
        Finally
            ' Exactly 23 characters are compared, the length of "DisableDeleteNotify = 0", so
            ' trailing text and line breaks are ignored. Output beginning any other way, or empty
            ' output after a failed start, leaves the checkbox unchanged and only sets a status.
            Select Case Strings.Left(QueryTRIMOutput, 23)
                Case "DisableDeleteNotify = 0"
                    chkAdvancedTRIMDisable.Checked = False
                Case "DisableDeleteNotify = 1"
                    chkAdvancedTRIMDisable.Checked = True
                Case Else
                    CurrentStatus("TRIM could not be detected.")
            End Select
        End Try

        ' Runs even when detection failed, in which case the button follows the checkbox's
        ' existing state.
        If chkAdvancedTRIMDisable.Checked Then
            cmdTRIMTrigger.Enabled = False
        Else
            cmdTRIMTrigger.Enabled = True
        End If

    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Unchecked and Checked are tested separately, so an Indeterminate state issues no command.
    ''' While DontSave is True, ServiceManager returns at once.
    ''' </summary>
    Private Sub chkServiceApplicationExperience_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkServiceApplicationExperience.CheckStateChanged
        If chkServiceApplicationExperience.CheckState = CheckState.Unchecked Then
            ServiceManager("AeLookupSvc", "disabled")
        End If

        If chkServiceApplicationExperience.CheckState = CheckState.Checked Then
            ServiceManager("AeLookupSvc", "auto")
        End If
    End Sub

    Private Sub chkServiceUxSms_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkServiceUxSms.CheckStateChanged
        If chkServiceUxSms.CheckState = CheckState.Unchecked Then
            ServiceManager("UxSms", "disabled")
        End If

        If chkServiceUxSms.CheckState = CheckState.Checked Then
            ServiceManager("UxSms", "auto")
        End If
    End Sub

    ''' <summary>
    ''' The Else branch sends any state other than Unchecked, including Indeterminate, to "auto";
    ''' the Themes and WebClient handlers below work the same way.
    ''' </summary>
    Private Sub chkServiceTabletPC_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkServiceTabletPC.CheckStateChanged
        If chkServiceTabletPC.CheckState = CheckState.Unchecked Then
            ServiceManager("TabletInputService", "disabled")
        Else
            ServiceManager("TabletInputService", "auto")
        End If
    End Sub

    Private Sub chkServicesThemes_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkServicesThemes.CheckStateChanged
        If chkServicesThemes.CheckState = CheckState.Unchecked Then
            ServiceManager("Themes", "disabled")
        Else
            ServiceManager("Themes", "auto")
        End If
    End Sub

    Private Sub chkServiceWebClient_CheckStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkServiceWebClient.CheckStateChanged
        If chkServiceWebClient.CheckState = CheckState.Unchecked Then
            ServiceManager("WebClient", "disabled")
        Else
            ServiceManager("WebClient", "auto")
        End If
    End Sub

    ''' <summary>
    ''' The early exit stops the stored value loaded by GetAdvancedCurrent from running powercfg.
    ''' The choice is saved before Shell runs, and Shell does not wait, so the status reports the
    ''' command issued, not its result.
    ''' </summary>
    Private Sub chkAdvancedWHibernation_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAdvancedWHibernation.CheckedChanged
        If DontSave = True Then Exit Sub
        Try
            Dim HibState As String = If(chkAdvancedWHibernation.Checked, "on", "off")
            ' Saved where GetAdvancedCurrent reads it back.
            SaveSetting("SSDMan", "Settings", "HibSetup", CStr(chkAdvancedWHibernation.Checked))
            Shell("powercfg.exe -h " & HibState, AppWinStyle.Hide)
            CurrentStatus("Windows Hibernation set to: " & HibState)
        Catch ex As Exception
            GeneralError("chkAdvancedWHibernation_CheckedChanged", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checked writes 1, unchecked writes 0. When DontSave is True, the Exit Sub also skips the
    ''' button update at the end, so TRIMDetect sets the button itself during loading.
    ''' </summary>
    Private Sub chkAdvancedTRIMDisable_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAdvancedTRIMDisable.CheckedChanged
        If DontSave = True Then Exit Sub
        Try
            Dim TRIMDisable As Integer = If(chkAdvancedTRIMDisable.Checked, 1, 0)
            Shell("fsutil behavior set DisableDeleteNotify " & TRIMDisable, AppWinStyle.Hide)
            CurrentStatus("DisableDeleteNotify set to: " & TRIMDisable)
        Catch ex As Exception
            GeneralError("chkAdvancedTRIMDisable_CheckedChanged", ex)
        End Try
        ' As in TRIMDetect, TRIM Optimization is offered only while TRIM is on.
        cmdTRIMTrigger.Enabled = Not chkAdvancedTRIMDisable.Checked
    End Sub

    ''' <summary>
    ''' Using disposes the modal dialog once it closes, and passing Me makes this form its owner.
    ''' </summary>
    Private Sub cmdTRIMTrigger_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdTRIMTrigger.Click
        Using TRIMManager As New dialogTRIM
            TRIMManager.ShowDialog(Me)
        End Using
    End Sub

#End Region

End Class
