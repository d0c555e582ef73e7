' Shows a drive-maintenance dialog. It lists ready fixed drives and reports disk models, the
' Windows version, a storage-driver registry setting, and the selected drive's space. On Run, it
' fills that drive's free space with four temporary files and then deletes them. Loading the form
' fills the list and selects the first item, which raises SelectedIndexChanged to print the
' report. Run then passes the item's first three characters to MakeTRIMFile. Every message goes
' through AddOutputText, and the work runs on the UI thread.
Option Compare Text

Imports System
Imports Microsoft.Win32
Imports System.Threading
Imports System.Timers
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.Diagnostics
Imports System.Management
Imports System.IO

Public Class dialogTRIM


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        txtOutput.Text = Replace(txtOutput.Text, "Press Run to start the process.", "")
        ' The first three characters of the list item, such as "C:\", must match
        ' DriveInfo.RootDirectory text exactly, or the space lookups find no drive and return 0.
        ' Disabled before the run, so a click while DoEvents pumps messages cannot start another.
        OK_Button.Enabled = False
        MakeTRIMFile(Microsoft.VisualBasic.Left(cboDriveList.Text, 3))
        ' After a run, this button still only cancels and closes, through Cancel_Button_Click.
        Cancel_Button.Text = "Close"
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub cboDriveList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDriveList.SelectedIndexChanged
        ' Re-enables Run, which is disabled from the start of each run.
        OK_Button.Enabled = True
        txtOutput.Clear()
        GetDriveSerialNumbers()
        DetectWindowsVersion()
        DetectAHCI()
        AddOutputText("")
        AddOutputText("Drive Free Space: " & GetFreeSpace(Microsoft.VisualBasic.Left(cboDriveList.Text, 3)).ToString & "MB")
        AddOutputText("Drive Total Space: " & GetTotalSpace(Microsoft.VisualBasic.Left(cboDriveList.Text, 3)).ToString & "GB")
        AddOutputText("")
        AddOutputText("Press Run to start the process.")
    End Sub


    Sub AddOutputText(ByVal OutputText As String)
        ' VB string comparison treats Nothing as an empty string, so the first line is written
        ' without a leading line break.
        If txtOutput.Text = Nothing Then
            txtOutput.Text = OutputText
        Else
            txtOutput.Text = txtOutput.Text & vbCrLf & OutputText
        End If
        ' Refresh repaints at once, so progress appears even though the UI thread is busy writing
        ' files.
        txtOutput.Refresh()
    End Sub

    Sub MakeTRIMFile(ByVal DriveLetter As String)

        ' With "C:\" as DriveLetter, this gives "C:\TRIM_Fill1.tmp" in the drive's root.
        Dim tmp1 As String = DriveLetter & "TRIM_Fill1" & ".tmp"
        Dim tmp2 As String = DriveLetter & "TRIM_Fill2" & ".tmp"
        Dim tmp3 As String = DriveLetter & "TRIM_Fill3" & ".tmp"
        Dim tmp4 As String = DriveLetter & "TRIM_Fill4" & ".tmp"
        Dim TRIMFailed As Boolean = False

        ' Errors here are ignored, so a leftover file that cannot be deleted shows up later as a
        ' CreateNew error instead.
        Try
            If (File.Exists(tmp1)) Then File.Delete(tmp1)
            If (File.Exists(tmp2)) Then File.Delete(tmp2)
            If (File.Exists(tmp3)) Then File.Delete(tmp3)
            If (File.Exists(tmp4)) Then File.Delete(tmp4)
        Catch ex As Exception
        End Try


        txtOutput.Text = ""
        DetectWindowsVersion()
        DetectAHCI()
        AddOutputText("")
        AddOutputText("Processing TRIM Data....(" & GetFreeSpace(DriveLetter) & "MB)")

        Try
            AddOutputText("Writing TRIM Data....25%")
            ' CreateNew throws if the file already exists, which is why leftover files are deleted
            ' first; the Catch then reports the error and the step is skipped.
            Using fsTRIM1 As New FileStream(tmp1, FileMode.CreateNew)
                ' Seeking past the end and writing one byte makes the file offset+1 bytes long.
                ' Free space is queried again at each step, so each length uses the space reported
                ' at that moment. For example, 10,000 MB seeks to 10,000*1024*1024/2 =
                ' 5,242,880,000.
                fsTRIM1.Seek(GetFreeSpace(DriveLetter) * 1024 * 1024 / 2, SeekOrigin.Begin)
                fsTRIM1.WriteByte(0)
            End Using
        Catch ex As Exception
            AddOutputText("ERROR: " & ex.Message)
            TRIMFailed = True
        End Try
        ' DoEvents handles queued window messages between steps, and the Sleep then blocks the UI
        ' thread for a second.
        Application.DoEvents()
        Thread.Sleep(1000)

        Try
            AddOutputText("Writing TRIM Data....50%")
            Using fsTRIM2 As New FileStream(tmp2, FileMode.CreateNew)
                fsTRIM2.Seek(GetFreeSpace(DriveLetter) * 1024 * 1024 / 2, SeekOrigin.Begin)
                fsTRIM2.WriteByte(0)
            End Using
        Catch ex As Exception
            AddOutputText("ERROR: " & ex.Message)
            TRIMFailed = True
        End Try
        Application.DoEvents()
        Thread.Sleep(1000)

        Try
            AddOutputText("Writing TRIM Data....75%")
            Using fsTRIM3 As New FileStream(tmp3, FileMode.CreateNew)
                fsTRIM3.Seek(GetFreeSpace(DriveLetter) * 1024 * 1024 / 2, SeekOrigin.Begin)
                fsTRIM3.WriteByte(0)
            End Using
        Catch ex As Exception
            AddOutputText("ERROR: " & ex.Message)
            TRIMFailed = True
        End Try
        Application.DoEvents()
        Thread.Sleep(1000)

        Try
            AddOutputText("Writing TRIM Data....100%")
            Using fsTRIM4 As New FileStream(tmp4, FileMode.CreateNew)
                ' Unlike the first three files, this one seeks to the full reported free space,
                ' leaving only the 20 MB that GetFreeSpace subtracts.
                fsTRIM4.Seek(GetFreeSpace(DriveLetter) * 1024 * 1024, SeekOrigin.Begin)
                fsTRIM4.WriteByte(0)
            End Using
        Catch ex As Exception
            AddOutputText("ERROR: " & ex.Message)
            TRIMFailed = True
        End Try
        Application.DoEvents()
        Thread.Sleep(1000)

        AddOutputText("Freeing TRIM Data....")
        ' Each file is deleted in its own Try, so one that fails leaves the others to be freed.
        For Each tmp As String In {tmp1, tmp2, tmp3, tmp4}
            Try
                If (File.Exists(tmp)) Then File.Delete(tmp)
            Catch ex As Exception
                AddOutputText("ERROR: " & ex.Message)
                TRIMFailed = True
            End Try
        Next

        AddOutputText("")
        ' TRIMFailed is set by any create or final delete error, but not by the silent cleanup at
        ' the start.
        If TRIMFailed Then
            AddOutputText("ERROR: TRIM Data has not been reset.")
        Else
            AddOutputText("TRIM Data has been reset.")
        End If
        AddOutputText("")
        AddOutputText("Windows may slowdown for the next few minutes.")
        AddOutputText("Please leave the computer idle for 5-10min.")
        AddOutputText("You can close this window now.")
    End Sub

    ''' <summary>
    ''' Matches the drive whose root text equals DriveLetter, case-insensitively under Option
    ''' Compare Text. It returns 0 if no ready drive matches. The result is megabytes rounded, minus
    ''' 20. For example, 12,345,678,912 bytes is 11,773.76 MB, which rounds to 11,774 and returns
    ''' 11,754. Below 20 MB the result goes negative, and the Seek that uses it then throws.
    ''' </summary>
    Public Function GetFreeSpace(ByVal DriveLetter As String) As Long
        Dim drive As DriveInfo
        For Each drive In DriveInfo.GetDrives
            If drive.RootDirectory.ToString = DriveLetter And drive.IsReady Then GetFreeSpace = CLng(Math.Round(CDec(drive.AvailableFreeSpace / 1024 / 1024), 0) - 20)
        Next
    End Function

    ''' <summary>
    ''' Same lookup as GetFreeSpace, but in whole gigabytes with no margin. For example,
    ''' 500,107,862,016 bytes is 465.76 GB, which returns 466. An unmatched drive gives 0.
    ''' </summary>
    Public Function GetTotalSpace(ByVal DriveLetter As String) As Long
        Dim drive As DriveInfo
        For Each drive In DriveInfo.GetDrives
            If drive.RootDirectory.ToString = DriveLetter And drive.IsReady Then GetTotalSpace = CLng(Math.Round(CDec(drive.TotalSize / 1024 / 1024 / 1024), 0))
        Next
    End Function

    Public Sub FillDriveList()
        cboDriveList.Items.Clear()
        For Each drive As DriveInfo In DriveInfo.GetDrives
            Dim DriveSize As String
            ' Only ready fixed drives are listed. Each item begins with the root, such as "C:\ -
            ' Label (466GB) =  - NTFS", which is what the three-character Left calls read back.
            If drive.IsReady And drive.DriveType = DriveType.Fixed Then
                DriveSize = CStr(GetTotalSpace(drive.RootDirectory.ToString)) & "GB"
                cboDriveList.Items.Add(drive.RootDirectory.ToString & " - " & _
                                       drive.VolumeLabel.ToString & " (" & _
                                       DriveSize & ") =  - " & drive.DriveFormat)
            End If
        Next
    End Sub

    Private Sub dialogTRIM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FillDriveList()
            ' Setting the index raises SelectedIndexChanged and prints the report. With no fixed
            ' drives, this throws and is ignored, leaving the list and output empty.
            cboDriveList.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Public Sub DetectAHCI()
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim AHCICheck As String
        regKey = My.Computer.Registry.LocalMachine
        Try
            ' The key is opened for writing. If the key is missing or access is denied, the
            ' exception is swallowed and nothing is printed. A missing Start value defaults to "5"
            ' and is reported as not detected; only 0, the boot-start value, passes.
            AHCICheck = regKey.OpenSubKey("SYSTEM\CurrentControlSet\services\msahci", True).GetValue("Start", "5").ToString
            If AHCICheck = "0" Then
                AddOutputText("AHCI Detected. OK")
            Else
                AddOutputText("ERROR: AHCI Not Detected.")
                AddOutputText("Download the latest drivers for your Mainboard/Chipset/RAID.")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Sub DetectWindowsVersion()
        AddOutputText("")
        ' "6.1" is the Windows 7 version number. Other versions, such as "10.0" (seen here as
        ' "10."), take the error branch but do not stop the run.
        Dim WinVerCheck As String = Microsoft.VisualBasic.Left(My.Computer.Info.OSVersion, 3)
        If WinVerCheck = "6.1" Then
            AddOutputText("Windows 7 Detected. OK")
        Else
            AddOutputText("Windows 7 Not Detectded. ERROR")
            AddOutputText("This function may not work with your operating system, but your drive may support Garbage Collection still")
        End If
    End Sub

    Sub GetDriveSerialNumbers()
        AddOutputText("Device Info:")
        ' If the WMI query fails, the list simply ends after the header, with no error shown.
        Try
            Dim wmiObj As ManagementObject
            For Each wmiObj In New ManagementObjectSearcher( _
              "SELECT * FROM Win32_DiskDrive").Get()
                ' Option Compare Text makes this match case-insensitive; a null property is shown
                ' as empty text.
                If Not Microsoft.VisualBasic.Left(wmiObj("Model"), 7) = "GENERIC" Then
                    AddOutputText(wmiObj("Model") & " FW:" & wmiObj("FirmwareRevision") & " SN:" & wmiObj("SerialNumber"))
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
End Class
