Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdWindowsVistaDefrag = New System.Windows.Forms.Button()
        Me.chkIndexService = New System.Windows.Forms.CheckBox()
        Me.chkNtfsDisableLastAccessUpdate = New System.Windows.Forms.CheckBox()
        Me.chkNtfsDisable8dot3NameCreation = New System.Windows.Forms.CheckBox()
        Me.chkNtfsMemoryUsage = New System.Windows.Forms.CheckBox()
        Me.chkclearPageFilesAtShutdown = New System.Windows.Forms.CheckBox()
        Me.chkLargeSystemCache = New System.Windows.Forms.CheckBox()
        Me.chkXPSystemRestore = New System.Windows.Forms.CheckBox()
        Me.chkXPIndexService = New System.Windows.Forms.CheckBox()
        Me.chkBootTracing = New System.Windows.Forms.CheckBox()
        Me.pbRAM = New System.Windows.Forms.ProgressBar()
        Me.frameMoreInfo = New System.Windows.Forms.GroupBox()
        Me.frameRegistration = New System.Windows.Forms.Panel()
        Me.lnkLostCode = New System.Windows.Forms.LinkLabel()
        Me.lblRegistrationThanks = New System.Windows.Forms.Label()
        Me.cmdRegistrationUnlock = New System.Windows.Forms.Button()
        Me.lblRegistrationUnlockCode = New System.Windows.Forms.Label()
        Me.lblRegistrationEmail = New System.Windows.Forms.Label()
        Me.txtRegistrationCode = New System.Windows.Forms.TextBox()
        Me.txtRegistrationEmail = New System.Windows.Forms.TextBox()
        Me.lblMoreInfo = New System.Windows.Forms.Label()
        Me.cmdAutoTweak = New System.Windows.Forms.Button()
        Me.linkWebsite = New System.Windows.Forms.TextBox()
        Me.FrameTop = New System.Windows.Forms.GroupBox()
        Me.txtAbout = New System.Windows.Forms.TextBox()
        Me.FrameVista7 = New System.Windows.Forms.GroupBox()
        Me.lblWindows = New System.Windows.Forms.Label()
        Me.cmdVistaSystemRestore = New System.Windows.Forms.Button()
        Me.ddbSuperfetch = New System.Windows.Forms.ComboBox()
        Me.lblSuperfetch = New System.Windows.Forms.Label()
        Me.FrameXPVista = New System.Windows.Forms.GroupBox()
        Me.chkDisablePagingExecutive = New System.Windows.Forms.CheckBox()
        Me.ddbPrefetcher = New System.Windows.Forms.ComboBox()
        Me.lblPrefetcher = New System.Windows.Forms.Label()
        Me.lblReboot = New System.Windows.Forms.Label()
        Me.TimerGetSettings = New System.Windows.Forms.Timer(Me.components)
        Me.ssStatusStrip = New System.Windows.Forms.StatusStrip()
        Me.lblToolbarStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblLanguageStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CboLanguage = New System.Windows.Forms.ComboBox()
        Me.mnuMainMenu = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBuyNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblRegistrationBuyNow = New System.Windows.Forms.Label()
        Me.PictureBoxBuyNow = New System.Windows.Forms.PictureBox()
        Me.frameAdvanced = New System.Windows.Forms.GroupBox()
        Me.chkAlwaysUnloadDLL = New System.Windows.Forms.CheckBox()
        Me.cmdTRIMTrigger = New System.Windows.Forms.Button()
        Me.chkAdvancedTRIMDisable = New System.Windows.Forms.CheckBox()
        Me.lblAdvancedWindowsFeatures = New System.Windows.Forms.Label()
        Me.lblAdvancedWindowsServices = New System.Windows.Forms.Label()
        Me.chkAdvancedWHibernation = New System.Windows.Forms.CheckBox()
        Me.lblMoreToCome = New System.Windows.Forms.Label()
        Me.chkServiceWebClient = New System.Windows.Forms.CheckBox()
        Me.chkServicesThemes = New System.Windows.Forms.CheckBox()
        Me.chkServiceTabletPC = New System.Windows.Forms.CheckBox()
        Me.chkServiceUxSms = New System.Windows.Forms.CheckBox()
        Me.chkServiceApplicationExperience = New System.Windows.Forms.CheckBox()
        Me.frameMoreInfo.SuspendLayout()
        Me.frameRegistration.SuspendLayout()
        Me.FrameTop.SuspendLayout()
        Me.FrameVista7.SuspendLayout()
        Me.FrameXPVista.SuspendLayout()
        Me.ssStatusStrip.SuspendLayout()
        Me.mnuMainMenu.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBoxBuyNow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frameAdvanced.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdWindowsVistaDefrag
        '
        Me.cmdWindowsVistaDefrag.BackColor = System.Drawing.SystemColors.Control
        Me.cmdWindowsVistaDefrag.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdWindowsVistaDefrag.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdWindowsVistaDefrag.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdWindowsVistaDefrag.Location = New System.Drawing.Point(8, 74)
        Me.cmdWindowsVistaDefrag.Name = "cmdWindowsVistaDefrag"
        Me.cmdWindowsVistaDefrag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdWindowsVistaDefrag.Size = New System.Drawing.Size(145, 25)
        Me.cmdWindowsVistaDefrag.TabIndex = 22
        Me.cmdWindowsVistaDefrag.Text = "_Windows Defrag"
        Me.cmdWindowsVistaDefrag.UseVisualStyleBackColor = False
        '
        'chkIndexService
        '
        Me.chkIndexService.BackColor = System.Drawing.SystemColors.Control
        Me.chkIndexService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkIndexService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkIndexService.Location = New System.Drawing.Point(8, 56)
        Me.chkIndexService.Name = "chkIndexService"
        Me.chkIndexService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkIndexService.Size = New System.Drawing.Size(217, 17)
        Me.chkIndexService.TabIndex = 4
        Me.chkIndexService.Text = "_Windows Vista Indexing Service"
        Me.chkIndexService.UseVisualStyleBackColor = False
        '
        'chkNtfsDisableLastAccessUpdate
        '
        Me.chkNtfsDisableLastAccessUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.chkNtfsDisableLastAccessUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNtfsDisableLastAccessUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNtfsDisableLastAccessUpdate.Location = New System.Drawing.Point(8, 151)
        Me.chkNtfsDisableLastAccessUpdate.Name = "chkNtfsDisableLastAccessUpdate"
        Me.chkNtfsDisableLastAccessUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNtfsDisableLastAccessUpdate.Size = New System.Drawing.Size(209, 17)
        Me.chkNtfsDisableLastAccessUpdate.TabIndex = 21
        Me.chkNtfsDisableLastAccessUpdate.Text = "_Enable File Date Stamping"
        Me.chkNtfsDisableLastAccessUpdate.UseVisualStyleBackColor = False
        '
        'chkNtfsDisable8dot3NameCreation
        '
        Me.chkNtfsDisable8dot3NameCreation.BackColor = System.Drawing.SystemColors.Control
        Me.chkNtfsDisable8dot3NameCreation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNtfsDisable8dot3NameCreation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNtfsDisable8dot3NameCreation.Location = New System.Drawing.Point(8, 136)
        Me.chkNtfsDisable8dot3NameCreation.Name = "chkNtfsDisable8dot3NameCreation"
        Me.chkNtfsDisable8dot3NameCreation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNtfsDisable8dot3NameCreation.Size = New System.Drawing.Size(209, 17)
        Me.chkNtfsDisable8dot3NameCreation.TabIndex = 20
        Me.chkNtfsDisable8dot3NameCreation.Text = "_Ntfs 8.3 Name Creation (16bit)"
        Me.chkNtfsDisable8dot3NameCreation.UseVisualStyleBackColor = False
        '
        'chkNtfsMemoryUsage
        '
        Me.chkNtfsMemoryUsage.BackColor = System.Drawing.SystemColors.Control
        Me.chkNtfsMemoryUsage.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkNtfsMemoryUsage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkNtfsMemoryUsage.Location = New System.Drawing.Point(8, 120)
        Me.chkNtfsMemoryUsage.Name = "chkNtfsMemoryUsage"
        Me.chkNtfsMemoryUsage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkNtfsMemoryUsage.Size = New System.Drawing.Size(209, 17)
        Me.chkNtfsMemoryUsage.TabIndex = 15
        Me.chkNtfsMemoryUsage.Text = "_Limit Ntfs Memory Usage"
        Me.chkNtfsMemoryUsage.UseVisualStyleBackColor = False
        '
        'chkclearPageFilesAtShutdown
        '
        Me.chkclearPageFilesAtShutdown.BackColor = System.Drawing.SystemColors.Control
        Me.chkclearPageFilesAtShutdown.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkclearPageFilesAtShutdown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkclearPageFilesAtShutdown.Location = New System.Drawing.Point(6, 215)
        Me.chkclearPageFilesAtShutdown.Name = "chkclearPageFilesAtShutdown"
        Me.chkclearPageFilesAtShutdown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkclearPageFilesAtShutdown.Size = New System.Drawing.Size(209, 17)
        Me.chkclearPageFilesAtShutdown.TabIndex = 14
        Me.chkclearPageFilesAtShutdown.Text = "_Clear Page Files At Shutdown"
        Me.chkclearPageFilesAtShutdown.UseVisualStyleBackColor = False
        '
        'chkLargeSystemCache
        '
        Me.chkLargeSystemCache.BackColor = System.Drawing.SystemColors.Control
        Me.chkLargeSystemCache.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkLargeSystemCache.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkLargeSystemCache.Location = New System.Drawing.Point(8, 104)
        Me.chkLargeSystemCache.Name = "chkLargeSystemCache"
        Me.chkLargeSystemCache.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkLargeSystemCache.Size = New System.Drawing.Size(209, 17)
        Me.chkLargeSystemCache.TabIndex = 13
        Me.chkLargeSystemCache.Text = "_Disable Large System Cache"
        Me.chkLargeSystemCache.UseVisualStyleBackColor = False
        '
        'chkXPSystemRestore
        '
        Me.chkXPSystemRestore.BackColor = System.Drawing.SystemColors.Control
        Me.chkXPSystemRestore.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkXPSystemRestore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkXPSystemRestore.Location = New System.Drawing.Point(8, 72)
        Me.chkXPSystemRestore.Name = "chkXPSystemRestore"
        Me.chkXPSystemRestore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkXPSystemRestore.Size = New System.Drawing.Size(209, 17)
        Me.chkXPSystemRestore.TabIndex = 2
        Me.chkXPSystemRestore.Text = "_Windows XP System Restore Service"
        Me.chkXPSystemRestore.UseVisualStyleBackColor = False
        '
        'chkXPIndexService
        '
        Me.chkXPIndexService.BackColor = System.Drawing.SystemColors.Control
        Me.chkXPIndexService.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkXPIndexService.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkXPIndexService.Location = New System.Drawing.Point(8, 56)
        Me.chkXPIndexService.Name = "chkXPIndexService"
        Me.chkXPIndexService.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkXPIndexService.Size = New System.Drawing.Size(209, 17)
        Me.chkXPIndexService.TabIndex = 1
        Me.chkXPIndexService.Text = "_Windows XP Indexing Service"
        Me.chkXPIndexService.UseVisualStyleBackColor = False
        '
        'chkBootTracing
        '
        Me.chkBootTracing.BackColor = System.Drawing.SystemColors.Control
        Me.chkBootTracing.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBootTracing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBootTracing.Location = New System.Drawing.Point(8, 165)
        Me.chkBootTracing.Name = "chkBootTracing"
        Me.chkBootTracing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBootTracing.Size = New System.Drawing.Size(209, 17)
        Me.chkBootTracing.TabIndex = 22
        Me.chkBootTracing.Text = "_Enable Boot Tracing"
        Me.chkBootTracing.UseVisualStyleBackColor = False
        '
        'pbRAM
        '
        Me.pbRAM.BackColor = System.Drawing.SystemColors.Control
        Me.pbRAM.Location = New System.Drawing.Point(8, 181)
        Me.pbRAM.Name = "pbRAM"
        Me.pbRAM.Size = New System.Drawing.Size(217, 16)
        Me.pbRAM.TabIndex = 28
        '
        'frameMoreInfo
        '
        Me.frameMoreInfo.BackColor = System.Drawing.SystemColors.Control
        Me.frameMoreInfo.Controls.Add(Me.frameRegistration)
        Me.frameMoreInfo.Controls.Add(Me.lblMoreInfo)
        Me.frameMoreInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frameMoreInfo.Location = New System.Drawing.Point(477, 4)
        Me.frameMoreInfo.Name = "frameMoreInfo"
        Me.frameMoreInfo.Padding = New System.Windows.Forms.Padding(0)
        Me.frameMoreInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameMoreInfo.Size = New System.Drawing.Size(161, 277)
        Me.frameMoreInfo.TabIndex = 32
        Me.frameMoreInfo.TabStop = False
        Me.frameMoreInfo.Text = "_More info:"
        '
        'frameRegistration
        '
        Me.frameRegistration.Controls.Add(Me.lnkLostCode)
        Me.frameRegistration.Controls.Add(Me.lblRegistrationThanks)
        Me.frameRegistration.Controls.Add(Me.cmdRegistrationUnlock)
        Me.frameRegistration.Controls.Add(Me.lblRegistrationUnlockCode)
        Me.frameRegistration.Controls.Add(Me.lblRegistrationEmail)
        Me.frameRegistration.Controls.Add(Me.txtRegistrationCode)
        Me.frameRegistration.Controls.Add(Me.txtRegistrationEmail)
        Me.frameRegistration.Location = New System.Drawing.Point(11, 17)
        Me.frameRegistration.Name = "frameRegistration"
        Me.frameRegistration.Size = New System.Drawing.Size(140, 228)
        Me.frameRegistration.TabIndex = 34
        Me.frameRegistration.Visible = False
        '
        'lnkLostCode
        '
        Me.lnkLostCode.AutoSize = True
        Me.lnkLostCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkLostCode.Location = New System.Drawing.Point(2, 76)
        Me.lnkLostCode.Name = "lnkLostCode"
        Me.lnkLostCode.Size = New System.Drawing.Size(100, 13)
        Me.lnkLostCode.TabIndex = 36
        Me.lnkLostCode.TabStop = True
        Me.lnkLostCode.Text = "_Lost Unlock Code?"
        '
        'lblRegistrationThanks
        '
        Me.lblRegistrationThanks.Location = New System.Drawing.Point(3, 116)
        Me.lblRegistrationThanks.Name = "lblRegistrationThanks"
        Me.lblRegistrationThanks.Size = New System.Drawing.Size(134, 45)
        Me.lblRegistrationThanks.TabIndex = 35
        Me.lblRegistrationThanks.Text = "_Thank you for your kind support."
        Me.lblRegistrationThanks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdRegistrationUnlock
        '
        Me.cmdRegistrationUnlock.Location = New System.Drawing.Point(3, 92)
        Me.cmdRegistrationUnlock.Name = "cmdRegistrationUnlock"
        Me.cmdRegistrationUnlock.Size = New System.Drawing.Size(134, 23)
        Me.cmdRegistrationUnlock.TabIndex = 4
        Me.cmdRegistrationUnlock.Text = "_Unlock"
        Me.cmdRegistrationUnlock.UseVisualStyleBackColor = True
        '
        'lblRegistrationUnlockCode
        '
        Me.lblRegistrationUnlockCode.AutoSize = True
        Me.lblRegistrationUnlockCode.Location = New System.Drawing.Point(3, 43)
        Me.lblRegistrationUnlockCode.Name = "lblRegistrationUnlockCode"
        Me.lblRegistrationUnlockCode.Size = New System.Drawing.Size(76, 13)
        Me.lblRegistrationUnlockCode.TabIndex = 3
        Me.lblRegistrationUnlockCode.Text = "_Unlock Code:"
        '
        'lblRegistrationEmail
        '
        Me.lblRegistrationEmail.AutoSize = True
        Me.lblRegistrationEmail.Location = New System.Drawing.Point(3, 3)
        Me.lblRegistrationEmail.Name = "lblRegistrationEmail"
        Me.lblRegistrationEmail.Size = New System.Drawing.Size(83, 13)
        Me.lblRegistrationEmail.TabIndex = 2
        Me.lblRegistrationEmail.Text = "_Email Address:"
        '
        'txtRegistrationCode
        '
        Me.txtRegistrationCode.Location = New System.Drawing.Point(3, 56)
        Me.txtRegistrationCode.Name = "txtRegistrationCode"
        Me.txtRegistrationCode.Size = New System.Drawing.Size(134, 21)
        Me.txtRegistrationCode.TabIndex = 1
        '
        'txtRegistrationEmail
        '
        Me.txtRegistrationEmail.Location = New System.Drawing.Point(3, 19)
        Me.txtRegistrationEmail.Name = "txtRegistrationEmail"
        Me.txtRegistrationEmail.Size = New System.Drawing.Size(134, 21)
        Me.txtRegistrationEmail.TabIndex = 0
        '
        'lblMoreInfo
        '
        Me.lblMoreInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lblMoreInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMoreInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMoreInfo.Location = New System.Drawing.Point(8, 16)
        Me.lblMoreInfo.Name = "lblMoreInfo"
        Me.lblMoreInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMoreInfo.Size = New System.Drawing.Size(145, 254)
        Me.lblMoreInfo.TabIndex = 33
        '
        'cmdAutoTweak
        '
        Me.cmdAutoTweak.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAutoTweak.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAutoTweak.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdAutoTweak.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAutoTweak.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAutoTweak.Location = New System.Drawing.Point(6, 265)
        Me.cmdAutoTweak.Name = "cmdAutoTweak"
        Me.cmdAutoTweak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAutoTweak.Size = New System.Drawing.Size(224, 33)
        Me.cmdAutoTweak.TabIndex = 30
        Me.cmdAutoTweak.Text = "_Auto Tweak Settings"
        Me.cmdAutoTweak.UseVisualStyleBackColor = False
        '
        'linkWebsite
        '
        Me.linkWebsite.AcceptsReturn = True
        Me.linkWebsite.BackColor = System.Drawing.SystemColors.Control
        Me.linkWebsite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.linkWebsite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.linkWebsite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.linkWebsite.Location = New System.Drawing.Point(6, 300)
        Me.linkWebsite.MaxLength = 0
        Me.linkWebsite.Name = "linkWebsite"
        Me.linkWebsite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.linkWebsite.Size = New System.Drawing.Size(224, 21)
        Me.linkWebsite.TabIndex = 17
        Me.linkWebsite.Text = "www.vendor.example"
        Me.linkWebsite.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrameTop
        '
        Me.FrameTop.BackColor = System.Drawing.SystemColors.Control
        Me.FrameTop.Controls.Add(Me.txtAbout)
        Me.FrameTop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameTop.Location = New System.Drawing.Point(6, 3)
        Me.FrameTop.Name = "FrameTop"
        Me.FrameTop.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameTop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameTop.Size = New System.Drawing.Size(465, 72)
        Me.FrameTop.TabIndex = 10
        Me.FrameTop.TabStop = False
        Me.FrameTop.Text = "_SSD Hard Drive Tweaker"
        '
        'txtAbout
        '
        Me.txtAbout.AcceptsReturn = True
        Me.txtAbout.BackColor = System.Drawing.SystemColors.Control
        Me.txtAbout.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAbout.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbout.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAbout.Location = New System.Drawing.Point(8, 17)
        Me.txtAbout.MaxLength = 0
        Me.txtAbout.Multiline = True
        Me.txtAbout.Name = "txtAbout"
        Me.txtAbout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAbout.Size = New System.Drawing.Size(447, 49)
        Me.txtAbout.TabIndex = 11
        Me.txtAbout.Text = "_Disable all of the Options Below to optimise your system for Solid " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "State Drives or Just Press " & _
            """Auto Tweak"" to Automatically " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tweak windows for you." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtAbout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FrameVista7
        '
        Me.FrameVista7.BackColor = System.Drawing.SystemColors.Control
        Me.FrameVista7.Controls.Add(Me.pbRAM)
        Me.FrameVista7.Controls.Add(Me.lblWindows)
        Me.FrameVista7.Controls.Add(Me.cmdVistaSystemRestore)
        Me.FrameVista7.Controls.Add(Me.cmdWindowsVistaDefrag)
        Me.FrameVista7.Controls.Add(Me.chkIndexService)
        Me.FrameVista7.Controls.Add(Me.ddbSuperfetch)
        Me.FrameVista7.Controls.Add(Me.lblSuperfetch)
        Me.FrameVista7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameVista7.Location = New System.Drawing.Point(236, 77)
        Me.FrameVista7.Name = "FrameVista7"
        Me.FrameVista7.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameVista7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameVista7.Size = New System.Drawing.Size(235, 204)
        Me.FrameVista7.TabIndex = 7
        Me.FrameVista7.TabStop = False
        Me.FrameVista7.Text = "_Vista Only Tweaks"
        '
        'lblWindows
        '
        Me.lblWindows.Location = New System.Drawing.Point(8, 127)
        Me.lblWindows.Name = "lblWindows"
        Me.lblWindows.Size = New System.Drawing.Size(224, 48)
        Me.lblWindows.TabIndex = 27
        Me.lblWindows.Text = "Detected"
        '
        'cmdVistaSystemRestore
        '
        Me.cmdVistaSystemRestore.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVistaSystemRestore.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVistaSystemRestore.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdVistaSystemRestore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVistaSystemRestore.Location = New System.Drawing.Point(8, 99)
        Me.cmdVistaSystemRestore.Name = "cmdVistaSystemRestore"
        Me.cmdVistaSystemRestore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVistaSystemRestore.Size = New System.Drawing.Size(145, 25)
        Me.cmdVistaSystemRestore.TabIndex = 23
        Me.cmdVistaSystemRestore.Text = "_System Restore"
        Me.cmdVistaSystemRestore.UseVisualStyleBackColor = False
        '
        'ddbSuperfetch
        '
        Me.ddbSuperfetch.BackColor = System.Drawing.SystemColors.Window
        Me.ddbSuperfetch.Cursor = System.Windows.Forms.Cursors.Default
        Me.ddbSuperfetch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddbSuperfetch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ddbSuperfetch.Location = New System.Drawing.Point(8, 32)
        Me.ddbSuperfetch.Name = "ddbSuperfetch"
        Me.ddbSuperfetch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ddbSuperfetch.Size = New System.Drawing.Size(217, 21)
        Me.ddbSuperfetch.TabIndex = 3
        '
        'lblSuperfetch
        '
        Me.lblSuperfetch.BackColor = System.Drawing.SystemColors.Control
        Me.lblSuperfetch.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSuperfetch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSuperfetch.Location = New System.Drawing.Point(8, 16)
        Me.lblSuperfetch.Name = "lblSuperfetch"
        Me.lblSuperfetch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuperfetch.Size = New System.Drawing.Size(201, 17)
        Me.lblSuperfetch.TabIndex = 8
        Me.lblSuperfetch.Text = "_Windows Vista Superfetch"
        '
        'FrameXPVista
        '
        Me.FrameXPVista.BackColor = System.Drawing.SystemColors.Control
        Me.FrameXPVista.Controls.Add(Me.chkDisablePagingExecutive)
        Me.FrameXPVista.Controls.Add(Me.chkBootTracing)
        Me.FrameXPVista.Controls.Add(Me.chkNtfsDisableLastAccessUpdate)
        Me.FrameXPVista.Controls.Add(Me.chkNtfsDisable8dot3NameCreation)
        Me.FrameXPVista.Controls.Add(Me.chkNtfsMemoryUsage)
        Me.FrameXPVista.Controls.Add(Me.chkLargeSystemCache)
        Me.FrameXPVista.Controls.Add(Me.chkXPSystemRestore)
        Me.FrameXPVista.Controls.Add(Me.chkXPIndexService)
        Me.FrameXPVista.Controls.Add(Me.ddbPrefetcher)
        Me.FrameXPVista.Controls.Add(Me.lblPrefetcher)
        Me.FrameXPVista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameXPVista.Location = New System.Drawing.Point(6, 77)
        Me.FrameXPVista.Name = "FrameXPVista"
        Me.FrameXPVista.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameXPVista.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameXPVista.Size = New System.Drawing.Size(224, 184)
        Me.FrameXPVista.TabIndex = 6
        Me.FrameXPVista.TabStop = False
        Me.FrameXPVista.Text = "_Windows XP && Vista Tweaks"
        '
        'chkDisablePagingExecutive
        '
        Me.chkDisablePagingExecutive.BackColor = System.Drawing.SystemColors.Control
        Me.chkDisablePagingExecutive.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDisablePagingExecutive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDisablePagingExecutive.Location = New System.Drawing.Point(8, 88)
        Me.chkDisablePagingExecutive.Name = "chkDisablePagingExecutive"
        Me.chkDisablePagingExecutive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDisablePagingExecutive.Size = New System.Drawing.Size(209, 17)
        Me.chkDisablePagingExecutive.TabIndex = 23
        Me.chkDisablePagingExecutive.Text = "Page System Code to HDD"
        Me.chkDisablePagingExecutive.UseVisualStyleBackColor = False
        '
        'ddbPrefetcher
        '
        Me.ddbPrefetcher.BackColor = System.Drawing.SystemColors.Window
        Me.ddbPrefetcher.Cursor = System.Windows.Forms.Cursors.Default
        Me.ddbPrefetcher.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddbPrefetcher.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ddbPrefetcher.Location = New System.Drawing.Point(8, 32)
        Me.ddbPrefetcher.Name = "ddbPrefetcher"
        Me.ddbPrefetcher.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ddbPrefetcher.Size = New System.Drawing.Size(209, 21)
        Me.ddbPrefetcher.TabIndex = 0
        '
        'lblPrefetcher
        '
        Me.lblPrefetcher.BackColor = System.Drawing.SystemColors.Control
        Me.lblPrefetcher.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPrefetcher.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrefetcher.Location = New System.Drawing.Point(8, 16)
        Me.lblPrefetcher.Name = "lblPrefetcher"
        Me.lblPrefetcher.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrefetcher.Size = New System.Drawing.Size(201, 17)
        Me.lblPrefetcher.TabIndex = 12
        Me.lblPrefetcher.Text = "_Windows XP && Vista Prefetcher"
        '
        'lblReboot
        '
        Me.lblReboot.BackColor = System.Drawing.SystemColors.Control
        Me.lblReboot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReboot.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReboot.ForeColor = System.Drawing.Color.Red
        Me.lblReboot.Location = New System.Drawing.Point(3, 324)
        Me.lblReboot.Name = "lblReboot"
        Me.lblReboot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReboot.Size = New System.Drawing.Size(383, 17)
        Me.lblReboot.TabIndex = 9
        Me.lblReboot.Text = "_Please Reboot the Computer for settings to take affect."
        '
        'TimerGetSettings
        '
        Me.TimerGetSettings.Enabled = True
        Me.TimerGetSettings.Interval = 5000
        '
        'ssStatusStrip
        '
        Me.ssStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblToolbarStatus, Me.lblLanguageStatus})
        Me.ssStatusStrip.Location = New System.Drawing.Point(0, 371)
        Me.ssStatusStrip.Name = "ssStatusStrip"
        Me.ssStatusStrip.Size = New System.Drawing.Size(894, 22)
        Me.ssStatusStrip.TabIndex = 36
        Me.ssStatusStrip.Text = "StatusStrip"
        '
        'lblToolbarStatus
        '
        Me.lblToolbarStatus.Name = "lblToolbarStatus"
        Me.lblToolbarStatus.Size = New System.Drawing.Size(0, 17)
        Me.lblToolbarStatus.Tag = "     "
        '
        'lblLanguageStatus
        '
        Me.lblLanguageStatus.Name = "lblLanguageStatus"
        Me.lblLanguageStatus.Size = New System.Drawing.Size(96, 17)
        Me.lblLanguageStatus.Text = "_LanguageCredit"
        '
        'CboLanguage
        '
        Me.CboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboLanguage.FormattingEnabled = True
        Me.CboLanguage.Location = New System.Drawing.Point(417, 321)
        Me.CboLanguage.Name = "CboLanguage"
        Me.CboLanguage.Size = New System.Drawing.Size(107, 21)
        Me.CboLanguage.Sorted = True
        Me.CboLanguage.TabIndex = 37
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.AboutToolStripMenuItem})
        Me.mnuMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnuMainMenu.Name = "mnuMainMenu"
        Me.mnuMainMenu.Size = New System.Drawing.Size(894, 24)
        Me.mnuMainMenu.TabIndex = 38
        Me.mnuMainMenu.Text = "mnuMainMenu"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdDefault, Me.ToolStripSeparator2, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'cmdDefault
        '
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.Size = New System.Drawing.Size(164, 22)
        Me.cmdDefault.Text = "_Restore Defaults"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(164, 22)
        Me.mnuExit.Text = "_Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdUpdate, Me.ToolStripSeparator1, Me.mnuBuyNowToolStripMenuItem, Me.mnuRegister, Me.ChangeLogToolStripMenuItem, Me.LicenseToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem.Text = "&Help"
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(174, 22)
        Me.cmdUpdate.Text = "_Download Update"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'mnuBuyNowToolStripMenuItem
        '
        Me.mnuBuyNowToolStripMenuItem.Name = "mnuBuyNowToolStripMenuItem"
        Me.mnuBuyNowToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.mnuBuyNowToolStripMenuItem.Text = "_&Buy Now"
        '
        'mnuRegister
        '
        Me.mnuRegister.Name = "mnuRegister"
        Me.mnuRegister.Size = New System.Drawing.Size(174, 22)
        Me.mnuRegister.Text = "_&Register"
        '
        'ChangeLogToolStripMenuItem
        '
        Me.ChangeLogToolStripMenuItem.Name = "ChangeLogToolStripMenuItem"
        Me.ChangeLogToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ChangeLogToolStripMenuItem.Text = "Change Log"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.LicenseToolStripMenuItem.Text = "&License"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblRegistrationBuyNow)
        Me.Panel1.Controls.Add(Me.PictureBoxBuyNow)
        Me.Panel1.Controls.Add(Me.frameAdvanced)
        Me.Panel1.Controls.Add(Me.CboLanguage)
        Me.Panel1.Controls.Add(Me.FrameVista7)
        Me.Panel1.Controls.Add(Me.FrameXPVista)
        Me.Panel1.Controls.Add(Me.FrameTop)
        Me.Panel1.Controls.Add(Me.frameMoreInfo)
        Me.Panel1.Controls.Add(Me.cmdAutoTweak)
        Me.Panel1.Controls.Add(Me.lblReboot)
        Me.Panel1.Controls.Add(Me.linkWebsite)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(894, 347)
        Me.Panel1.TabIndex = 39
        '
        'lblRegistrationBuyNow
        '
        Me.lblRegistrationBuyNow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRegistrationBuyNow.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistrationBuyNow.Location = New System.Drawing.Point(236, 284)
        Me.lblRegistrationBuyNow.Name = "lblRegistrationBuyNow"
        Me.lblRegistrationBuyNow.Size = New System.Drawing.Size(288, 37)
        Me.lblRegistrationBuyNow.TabIndex = 39
        Me.lblRegistrationBuyNow.Text = "_Buy SSD Tweaker Pro now for only $12.99 to show your support. Registering remove" & _
            "s adverts and adds some advanced features like TRIM Optimization and Diagnostics" & _
            ". Click here for More Info."
        Me.lblRegistrationBuyNow.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxBuyNow
        '
        Me.PictureBoxBuyNow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxBuyNow.Image = My.Resources.Resources.btn_buynowCC_LG
        Me.PictureBoxBuyNow.Location = New System.Drawing.Point(530, 290)
        Me.PictureBoxBuyNow.Name = "PictureBoxBuyNow"
        Me.PictureBoxBuyNow.Size = New System.Drawing.Size(108, 50)
        Me.PictureBoxBuyNow.TabIndex = 38
        Me.PictureBoxBuyNow.TabStop = False
        '
        'frameAdvanced
        '
        Me.frameAdvanced.Controls.Add(Me.chkAlwaysUnloadDLL)
        Me.frameAdvanced.Controls.Add(Me.cmdTRIMTrigger)
        Me.frameAdvanced.Controls.Add(Me.chkAdvancedTRIMDisable)
        Me.frameAdvanced.Controls.Add(Me.lblAdvancedWindowsFeatures)
        Me.frameAdvanced.Controls.Add(Me.lblAdvancedWindowsServices)
        Me.frameAdvanced.Controls.Add(Me.chkclearPageFilesAtShutdown)
        Me.frameAdvanced.Controls.Add(Me.chkAdvancedWHibernation)
        Me.frameAdvanced.Controls.Add(Me.lblMoreToCome)
        Me.frameAdvanced.Controls.Add(Me.chkServiceWebClient)
        Me.frameAdvanced.Controls.Add(Me.chkServicesThemes)
        Me.frameAdvanced.Controls.Add(Me.chkServiceTabletPC)
        Me.frameAdvanced.Controls.Add(Me.chkServiceUxSms)
        Me.frameAdvanced.Controls.Add(Me.chkServiceApplicationExperience)
        Me.frameAdvanced.Location = New System.Drawing.Point(644, 4)
        Me.frameAdvanced.Name = "frameAdvanced"
        Me.frameAdvanced.Size = New System.Drawing.Size(242, 337)
        Me.frameAdvanced.TabIndex = 36
        Me.frameAdvanced.TabStop = False
        Me.frameAdvanced.Text = "_Advanced Options"
        '
        'chkAlwaysUnloadDLL
        '
        Me.chkAlwaysUnloadDLL.BackColor = System.Drawing.SystemColors.Control
        Me.chkAlwaysUnloadDLL.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkAlwaysUnloadDLL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkAlwaysUnloadDLL.Location = New System.Drawing.Point(6, 238)
        Me.chkAlwaysUnloadDLL.Name = "chkAlwaysUnloadDLL"
        Me.chkAlwaysUnloadDLL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkAlwaysUnloadDLL.Size = New System.Drawing.Size(209, 17)
        Me.chkAlwaysUnloadDLL.TabIndex = 32
        Me.chkAlwaysUnloadDLL.Text = "Don't Instantly Unload DLL Files"
        Me.chkAlwaysUnloadDLL.UseVisualStyleBackColor = False
        '
        'cmdTRIMTrigger
        '
        Me.cmdTRIMTrigger.Location = New System.Drawing.Point(6, 261)
        Me.cmdTRIMTrigger.Name = "cmdTRIMTrigger"
        Me.cmdTRIMTrigger.Size = New System.Drawing.Size(189, 25)
        Me.cmdTRIMTrigger.TabIndex = 31
        Me.cmdTRIMTrigger.Text = "_TRIM Optimization"
        Me.cmdTRIMTrigger.UseVisualStyleBackColor = True
        '
        'chkAdvancedTRIMDisable
        '
        Me.chkAdvancedTRIMDisable.AutoSize = True
        Me.chkAdvancedTRIMDisable.Location = New System.Drawing.Point(6, 192)
        Me.chkAdvancedTRIMDisable.Name = "chkAdvancedTRIMDisable"
        Me.chkAdvancedTRIMDisable.Size = New System.Drawing.Size(153, 17)
        Me.chkAdvancedTRIMDisable.TabIndex = 30
        Me.chkAdvancedTRIMDisable.Text = "_Disable Windows 7 TRIM"
        Me.chkAdvancedTRIMDisable.UseVisualStyleBackColor = True
        '
        'lblAdvancedWindowsFeatures
        '
        Me.lblAdvancedWindowsFeatures.AutoSize = True
        Me.lblAdvancedWindowsFeatures.Location = New System.Drawing.Point(6, 153)
        Me.lblAdvancedWindowsFeatures.Name = "lblAdvancedWindowsFeatures"
        Me.lblAdvancedWindowsFeatures.Size = New System.Drawing.Size(102, 13)
        Me.lblAdvancedWindowsFeatures.TabIndex = 29
        Me.lblAdvancedWindowsFeatures.Text = "_Windows Features"
        '
        'lblAdvancedWindowsServices
        '
        Me.lblAdvancedWindowsServices.AutoSize = True
        Me.lblAdvancedWindowsServices.Location = New System.Drawing.Point(6, 19)
        Me.lblAdvancedWindowsServices.Name = "lblAdvancedWindowsServices"
        Me.lblAdvancedWindowsServices.Size = New System.Drawing.Size(99, 13)
        Me.lblAdvancedWindowsServices.TabIndex = 28
        Me.lblAdvancedWindowsServices.Text = "_Windows Services"
        '
        'chkAdvancedWHibernation
        '
        Me.chkAdvancedWHibernation.AutoSize = True
        Me.chkAdvancedWHibernation.Location = New System.Drawing.Point(6, 169)
        Me.chkAdvancedWHibernation.Name = "chkAdvancedWHibernation"
        Me.chkAdvancedWHibernation.Size = New System.Drawing.Size(169, 17)
        Me.chkAdvancedWHibernation.TabIndex = 27
        Me.chkAdvancedWHibernation.Text = "_Enable Windows Hibernation"
        Me.chkAdvancedWHibernation.UseVisualStyleBackColor = True
        '
        'lblMoreToCome
        '
        Me.lblMoreToCome.Location = New System.Drawing.Point(6, 305)
        Me.lblMoreToCome.Name = "lblMoreToCome"
        Me.lblMoreToCome.Size = New System.Drawing.Size(229, 29)
        Me.lblMoreToCome.TabIndex = 26
        Me.lblMoreToCome.Text = "_"
        '
        'chkServiceWebClient
        '
        Me.chkServiceWebClient.AutoSize = True
        Me.chkServiceWebClient.Location = New System.Drawing.Point(6, 129)
        Me.chkServiceWebClient.Name = "chkServiceWebClient"
        Me.chkServiceWebClient.Size = New System.Drawing.Size(117, 17)
        Me.chkServiceWebClient.TabIndex = 10
        Me.chkServiceWebClient.Text = "_Enable WebClient"
        Me.chkServiceWebClient.UseVisualStyleBackColor = True
        '
        'chkServicesThemes
        '
        Me.chkServicesThemes.AutoSize = True
        Me.chkServicesThemes.Location = New System.Drawing.Point(6, 106)
        Me.chkServicesThemes.Name = "chkServicesThemes"
        Me.chkServicesThemes.Size = New System.Drawing.Size(152, 17)
        Me.chkServicesThemes.TabIndex = 9
        Me.chkServicesThemes.Text = "_Enable Vista Aero Theme"
        Me.chkServicesThemes.UseVisualStyleBackColor = True
        '
        'chkServiceTabletPC
        '
        Me.chkServiceTabletPC.AutoSize = True
        Me.chkServiceTabletPC.Location = New System.Drawing.Point(6, 83)
        Me.chkServiceTabletPC.Name = "chkServiceTabletPC"
        Me.chkServiceTabletPC.Size = New System.Drawing.Size(181, 17)
        Me.chkServiceTabletPC.TabIndex = 8
        Me.chkServiceTabletPC.Text = "_Enable Tablet PC Input Service"
        Me.chkServiceTabletPC.UseVisualStyleBackColor = True
        '
        'chkServiceUxSms
        '
        Me.chkServiceUxSms.AutoSize = True
        Me.chkServiceUxSms.Location = New System.Drawing.Point(6, 60)
        Me.chkServiceUxSms.Name = "chkServiceUxSms"
        Me.chkServiceUxSms.Size = New System.Drawing.Size(195, 17)
        Me.chkServiceUxSms.TabIndex = 7
        Me.chkServiceUxSms.Text = "_Enable Desktop Window Manager"
        Me.chkServiceUxSms.UseVisualStyleBackColor = True
        '
        'chkServiceApplicationExperience
        '
        Me.chkServiceApplicationExperience.AutoSize = True
        Me.chkServiceApplicationExperience.Location = New System.Drawing.Point(6, 37)
        Me.chkServiceApplicationExperience.Name = "chkServiceApplicationExperience"
        Me.chkServiceApplicationExperience.Size = New System.Drawing.Size(176, 17)
        Me.chkServiceApplicationExperience.TabIndex = 6
        Me.chkServiceApplicationExperience.Text = "_Enable Application Experience"
        Me.chkServiceApplicationExperience.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(894, 393)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ssStatusStrip)
        Me.Controls.Add(Me.mnuMainMenu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(-1, 25)
        Me.MainMenuStrip = Me.mnuMainMenu
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "_SSD Tweaker"
        Me.frameMoreInfo.ResumeLayout(False)
        Me.frameRegistration.ResumeLayout(False)
        Me.frameRegistration.PerformLayout()
        Me.FrameTop.ResumeLayout(False)
        Me.FrameTop.PerformLayout()
        Me.FrameVista7.ResumeLayout(False)
        Me.FrameXPVista.ResumeLayout(False)
        Me.ssStatusStrip.ResumeLayout(False)
        Me.ssStatusStrip.PerformLayout()
        Me.mnuMainMenu.ResumeLayout(False)
        Me.mnuMainMenu.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBoxBuyNow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frameAdvanced.ResumeLayout(False)
        Me.frameAdvanced.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
