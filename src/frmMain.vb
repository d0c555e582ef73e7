' Holds the designer half of the main window: control fields for Windows tuning options (prefetch,
' Superfetch, NTFS flags, services, hibernation, TRIM), registration and menu items, plus a few
' state fields for the form. The constructor runs the field initializers first, then
' InitializeComponent builds the controls. Dispose releases the components container before the
' base form. Option Compare Text makes every =, <, > and Like comparison of strings in this file
' ignore case.
Option Compare Text

Imports System.Threading
Imports System.Management
Imports Microsoft.Win32
Imports System.Environment
Imports System.Security

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call. During finalization other managed
        ' objects may already be gone, so the container is touched only in the True case.
        If Disposing Then
            ' components stays Nothing until the designer adds a component that needs a container,
            ' so this check avoids a NullReferenceException.
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form must be disposed on both paths so that its window handle and child
        ' controls are released.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the class itself is Friend, these Public fields reach no further than the Friend
    ''' ones below. WithEvents lets handlers bind to them with Handles clauses.
    ''' </summary>
    Public WithEvents lblMoreInfo As System.Windows.Forms.Label
    Public WithEvents frameMoreInfo As System.Windows.Forms.GroupBox
    Public WithEvents cmdAutoTweak As System.Windows.Forms.Button
    Public WithEvents linkWebsite As System.Windows.Forms.TextBox
    Public WithEvents txtAbout As System.Windows.Forms.TextBox
    Public WithEvents FrameTop As System.Windows.Forms.GroupBox
    Public WithEvents cmdVistaSystemRestore As System.Windows.Forms.Button
    Public WithEvents cmdWindowsVistaDefrag As System.Windows.Forms.Button
    Public WithEvents chkIndexService As System.Windows.Forms.CheckBox
    Public WithEvents ddbSuperfetch As System.Windows.Forms.ComboBox
    Public WithEvents lblSuperfetch As System.Windows.Forms.Label
    Public WithEvents FrameVista7 As System.Windows.Forms.GroupBox
    Public WithEvents chkNtfsDisableLastAccessUpdate As System.Windows.Forms.CheckBox
    Public WithEvents chkNtfsDisable8dot3NameCreation As System.Windows.Forms.CheckBox
    Public WithEvents chkNtfsMemoryUsage As System.Windows.Forms.CheckBox
    Public WithEvents chkclearPageFilesAtShutdown As System.Windows.Forms.CheckBox
    Public WithEvents chkLargeSystemCache As System.Windows.Forms.CheckBox
    Public WithEvents chkXPSystemRestore As System.Windows.Forms.CheckBox
    Public WithEvents chkXPIndexService As System.Windows.Forms.CheckBox
    Public WithEvents ddbPrefetcher As System.Windows.Forms.ComboBox
    Public WithEvents lblPrefetcher As System.Windows.Forms.Label
    Public WithEvents FrameXPVista As System.Windows.Forms.GroupBox
    Public WithEvents lblReboot As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch these controls
    ''' without marshalling.
    ''' </summary>
    Friend WithEvents TimerGetSettings As System.Windows.Forms.Timer
    Friend WithEvents lblWindows As System.Windows.Forms.Label
    Friend WithEvents ssStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lblToolbarStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents mnuMainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents mnuBuyNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents frameAdvanced As System.Windows.Forms.GroupBox
    Friend WithEvents chkServiceWebClient As System.Windows.Forms.CheckBox
    Friend WithEvents chkServicesThemes As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceTabletPC As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceUxSms As System.Windows.Forms.CheckBox
    Friend WithEvents chkServiceApplicationExperience As System.Windows.Forms.CheckBox
    Friend WithEvents frameRegistration As System.Windows.Forms.Panel
    Friend WithEvents lblRegistrationUnlockCode As System.Windows.Forms.Label
    Friend WithEvents lblRegistrationEmail As System.Windows.Forms.Label
    Friend WithEvents txtRegistrationCode As System.Windows.Forms.TextBox
    Friend WithEvents txtRegistrationEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblRegistrationThanks As System.Windows.Forms.Label
    Friend WithEvents cmdRegistrationUnlock As System.Windows.Forms.Button
    Friend WithEvents PictureBoxBuyNow As System.Windows.Forms.PictureBox
    Friend WithEvents lblRegistrationBuyNow As System.Windows.Forms.Label
    Friend WithEvents lblMoreToCome As System.Windows.Forms.Label
    Friend WithEvents chkAdvancedWHibernation As System.Windows.Forms.CheckBox
    Friend WithEvents lblAdvancedWindowsFeatures As System.Windows.Forms.Label
    Friend WithEvents lblAdvancedWindowsServices As System.Windows.Forms.Label
    Friend WithEvents pbRAM As System.Windows.Forms.ProgressBar
    Friend WithEvents chkAdvancedTRIMDisable As System.Windows.Forms.CheckBox
    Friend WithEvents cmdTRIMTrigger As System.Windows.Forms.Button
    Friend WithEvents lnkLostCode As System.Windows.Forms.LinkLabel
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblLanguageStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ChangeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Variables"

    'Date format  = (mmm-yyyy) aka Mar-2011 (Month abbreviated-Year) 
    Private BuildMonthName As String = "Aug-2011"
    'Make sure the Last Registry Key Var doesn't save this time 
    Private DontSave As Boolean
    'Is the registration unlocked?
    Private ProVersion As Boolean
    'Ram advice for XP/Vista proper action 
    Private RAMAdvice As String
    '1.9, 1,9.1(.3,5), 1.9.1(.7) 
    Private AppVersion As String
    ''' <summary>
    ''' The Thread object is built by a field initializer, which VB runs before the constructor
    ''' body, so it exists before InitializeComponent. It is only created here, not started, and one
    ''' Thread instance can be started just once.
    ''' </summary>
    Private ThreadActivate As New Thread(AddressOf ThreadDoActivate)

#End Region

    'If User hits Cancel on reg then this is determined here
    'And then don't save ANYTHING in the Registry this time
    'but don't save the Registry Key changes
    Private NoProPlease As Boolean

    ''' <summary>
    ''' A Const is implicitly Shared and is inlined at each use, so one value serves every frmMain.
    ''' </summary>
    Private Const RAMShouldBe As Integer = 4000

    ''' <summary>
    ''' Field initializers such as ThreadActivate's run before this body. InitializeComponent must
    ''' come first so the control fields above are not Nothing when any other code uses them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
