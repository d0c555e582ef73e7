' Gives hover help for the form's tweak checkboxes and shows a prompt when the form closes. Each
' handler picks one help string and passes it to MoreInfoShow. Most strings come from LanguageText
' with a fixed index, and two are written out in English. Most boxes use MouseMove, which fires
' again and again while the pointer moves over the box. The service boxes and two of the boxes
' declared here use MouseHover, which fires once after the pointer rests. When the form closes and
' ProVersion is False, a Yes/No box asks the user, and a Yes answer calls ShowBuyNow.
Imports System.Management
Imports Microsoft.Win32
Imports System.Security
Imports System.Security.Cryptography
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so that the Handles clauses on the MouseHover handlers below
    ''' can bind to them.
    ''' </summary>
    Public WithEvents chkBootTracing As System.Windows.Forms.CheckBox
    Public WithEvents chkDisablePagingExecutive As System.Windows.Forms.CheckBox
    Public WithEvents chkAlwaysUnloadDLL As System.Windows.Forms.CheckBox

    Private Sub chkclearPageFilesAtShutdown_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkclearPageFilesAtShutdown.MouseMove
        ' MouseMove fires on every pointer movement over the box, so MoreInfoShow gets the same
        ' text many times in a row while the user moves across it.
        MoreInfoShow(LanguageText(38))
    End Sub

    Private Sub chkIndexService_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkIndexService.MouseMove
        MoreInfoShow(LanguageText(39))
    End Sub

    Private Sub chkNtfsDisable8dot3NameCreation_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkNtfsDisable8dot3NameCreation.MouseMove
        MoreInfoShow(LanguageText(40))
    End Sub

    Private Sub chkNtfsDisableLastAccessUpdate_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkNtfsDisableLastAccessUpdate.MouseMove
        MoreInfoShow(LanguageText(41))
    End Sub

    Private Sub chkNtfsMemoryUsage_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkNtfsMemoryUsage.MouseMove
        MoreInfoShow(LanguageText(42))
    End Sub

    Private Sub chkPageFile_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        MoreInfoShow(LanguageText(43))
    End Sub

    ' The language table has no slot for these two, so their help is in English.
    Private Sub chkDisablePagingExecutive_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDisablePagingExecutive.MouseHover
        ' MouseHover fires only after the pointer stops over the box, so this text appears after a
        ' short pause rather than at once.
        MoreInfoShow("Page System Code to HDD: when ticked, Windows may page drivers and system code out to the page file. Unticked keeps them in RAM, which saves page file writes when there is plenty of RAM.")
    End Sub

    Private Sub chkAlwaysUnloadDLL_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlwaysUnloadDLL.MouseHover
        MoreInfoShow("Don't Instantly Unload DLL Files: sets AlwaysUnloadDLL, which tells Windows Explorer whether to unload program libraries (DLL files) from memory as soon as the programs that used them close.")
    End Sub

    Private Sub chkXPSystemRestore_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles chkXPSystemRestore.MouseMove
        MoreInfoShow(LanguageText(44))
    End Sub

    Private Sub chkServiceApplicationExperience_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServiceApplicationExperience.MouseHover
        ' The service boxes use indices 59 to 63, one for each box in order. Indices 57 and 58 are
        ' used by the closing prompt below.
        MoreInfoShow(LanguageText(59))
    End Sub

    Private Sub chkServiceUxSms_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServiceUxSms.MouseHover
        MoreInfoShow(LanguageText(60))
    End Sub

    Private Sub chkServiceTabletPC_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServiceTabletPC.MouseHover
        MoreInfoShow(LanguageText(61))
    End Sub

    Private Sub chkServicesThemes_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServicesThemes.MouseHover
        MoreInfoShow(LanguageText(62))
    End Sub

    Private Sub chkServiceWebClient_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkServiceWebClient.MouseHover
        MoreInfoShow(LanguageText(63))
    End Sub

    Private Sub frmSSD_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs for every close reason, because CloseReason is never checked. The form closes
        ' whatever the answer, since e.Cancel is never set.
        If ProVersion = False Then
            ' The two language entries are joined by a line break into one message. Only Yes leads
            ' to ShowBuyNow; No lets the closing go on.
            If MessageBox.Show(LanguageText(57) & vbNewLine & LanguageText(58), "SSD Tweaker Pro", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ShowBuyNow()
            End If
        End If
    End Sub

End Class
