''' <summary>
''' Drives the menu items and the registration panel of a freshly built main window, and checks the
''' dialogs, settings, licence requests and label texts each one produces in the free edition. Each
''' test builds its own form and acts through PerformClick or a protected handler reached by
''' reflection. It then compares the texts of the dialogs raised during that action. The shared
''' "Desktop" collection stops these tests from running in parallel with the other window tests.
''' </summary>
<Collection("Desktop")>
Public Class MenuTests

    <Fact>
    Public Sub ExitAsksTheFreeEditionQuestionAndCloses()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        Dim Seen As List(Of String) = Dialogs(Sub() Main.mnuExit.PerformClick(), DialogResult.No)
        ' The prompt is language texts 57 and 58 joined by a newline, and it must be the only
        ' dialog raised; answering No still leaves the form disposed.
        Assert.Equal({SSDTweaker.LanguageModule.LanguageText(57) & vbNewLine & SSDTweaker.LanguageModule.LanguageText(58)}, Seen)
        Assert.True(OnUi(Function() Main.IsDisposed))
    End Sub

    <Fact>
    Public Sub RegisterShowsTheRegistrationPanel()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        OnUi(Sub()
                 Main.mnuRegister.PerformClick()
                 Assert.True(Main.frameRegistration.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub UnlockIsRefusedWithOrWithoutAnAddressAndCode()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        OnUi(Sub() Main.mnuRegister.PerformClick())
        ' One pass types a filled address and code and the other leaves both empty; both must get
        ' the same single refusal, language text 77.
        For Each Typed As String() In {({"user@mail.example", "AB12 CD34"}), ({"", ""})}
            ' ErrorOutput is reset before each attempt, so reading "1000" afterwards shows that
            ' this attempt wrote it and not an earlier one.
            SetSetting("ErrorOutput", "0")
            Dim Seen As List(Of String) = Dialogs(Sub()
                                                      Main.txtRegistrationEmail.Text = Typed(0)
                                                      Main.txtRegistrationCode.Text = Typed(1)
                                                      Main.cmdRegistrationUnlock.PerformClick()
                                                  End Sub)
            Assert.Equal({SSDTweaker.LanguageModule.LanguageText(77)}, Seen)
            ' Refusal leaves the ProVersion field False and the title on the free edition, whether
            ' or not anything was typed.
            Assert.False(CBool(Field(Main, "ProVersion")))
            Assert.Equal("1000", GetSetting("SSDMan", "Settings", "ErrorOutput", ""))
            OnUi(Sub()
                     Assert.StartsWith("SSD Tweaker 2.0.5 for Windows", Main.Text)
                     Assert.Equal(Typed(0), Main.txtRegistrationEmail.Text)
                     Assert.Equal(Typed(1), Main.txtRegistrationCode.Text)
                 End Sub)
        Next
        SyncLock LicenceRequests
            ' The filled pass must have sent its values URL-encoded, so "@" becomes %40 and the
            ' space in the code becomes %20. The trailing space after AppVersion=2.0 means no
            ' further parameter may follow it.
            Assert.Contains(LicenceRequests, Function(Line) Line.Contains("?Action=Unlock&Email=user%40mail.example&Code=AB12%20CD34&AppVersion=2.0 "))
        End SyncLock
    End Sub

    <Fact>
    Public Sub LicenseShowsTheAboutBox()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        Dim Labels As String = ""
        Dim Seen As List(Of String) = Dialogs(Sub() Main.LicenseToolStripMenuItem.PerformClick(), DialogResult.Cancel,
                                              Sub(Dialog)
                                                  Dim About As SSDTweaker.AboutBox = CType(Dialog, SSDTweaker.AboutBox)
                                                  ' The join mixes strings with a Boolean, so the last
                                                  ' part reads "True" only when the description box
                                                  ' holds text.
                                                  Labels = String.Join("|", About.LabelProductName.Text, About.LabelVersion.Text, About.LabelCopyright.Text,
                                                                       About.LabelCompanyName.Text, About.TextBoxDescription.Text.Length > 0)
                                                  About.OKButton.PerformClick()
                                              End Sub)
        Assert.Equal({"About SSD Tweaker"}, Seen)
        Assert.Equal("SSD Tweaker|Version 2.0.5.0|Copyright © mimetro.example 2011|mimetro.example|True", Labels)
    End Sub

    <Fact>
    Public Sub WebPagesFallBackToTextWhereNoBrowserOpens()
        Dim Main As SSDTweaker.frmMain = NewMainForm()
        OnUi(Sub()
                 Main.ChangeLogToolStripMenuItem.PerformClick()
                 Assert.Equal("Please Visit http://www.mimetro.example/ChangeLog.aspx", Main.lblMoreInfo.Text)
                 Main.mnuRegister.PerformClick()
                 Main.lnkLostCode.Links(0).Visited = False
                 ' LinkLabel has no public click method, so its protected OnLinkClicked is invoked
                 ' by reflection to raise LinkClicked as a real click would.
                 Dim LinkClicked As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
                 LinkClicked.Invoke(Main.lnkLostCode, {New LinkLabelLinkClickedEventArgs(Main.lnkLostCode.Links(0))})
                 Assert.Equal("Please Visit http://www.mimetro.example", Main.lblMoreInfo.Text)
             End Sub)
    End Sub

End Class
