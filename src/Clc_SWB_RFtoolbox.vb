' Main window of the RF toolbox: it holds the menu, tool buttons, status strip and licence-related
' state, and runs the start-up path when it loads. On load it first fetches the time into
' NISTtime, then fills LicencePage with ten web pages, opens the StartSteps popup near the
' top-left of the screen and finally hands off to StartUpSequence. While that popup is open,
' StartUpPrint lets start-up code append numbered, timestamped lines to it, with StartItem as the
' shared running line number.
Imports System.Management 'for the CPU ID
Imports Microsoft.Web.WebView2.WinForms
Imports Microsoft.Web.WebView2.Core
Imports NAudio.Wave

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Clc_SWB_RFtoolbox
    Inherits System.Windows.Forms.Form

    Dim Calc As New Computations
    Dim LG As New LicenceGenerator
    Private CurrentScreen As Screen
    ''' <summary>
    ''' RecordLen is computed once, as the form object is built, as Len of ProgSet, so it reflects
    ''' ProgSet at that moment rather than later.
    ''' </summary>
    Dim RecordLen As Integer = Len(ProgSet)
    Dim TT As New TextTools
    Private DR As DialogResult
    Dim CodeStr As String = ""
    Dim Answer As String
    Dim StartCode As Integer
    Dim StartCodefrmID As Integer
    Dim MyID As String
    Dim SearchResult As Boolean = False
    Dim startUpCode As Integer = 0
    Private MsgStr As String = ""
    Private ProfessionalPIM As Boolean ' boolean to define that the calculated license is full PIM
    Private RFandPIM As Boolean ' boolean to indicate that this license can access PIM tab and RF tab
    ''' <summary>
    ''' StartUpPrint raises this by one for each line it actually adds, so rows read 1, 2, 3 in the
    ''' order they reach the popup.
    ''' </summary>
    Private StartItem As Integer = 1 ' items added to the log form during start up
    Private EC As Integer 'temp error counter
    ''' <summary>
    ''' Ten slots, indexes 0 to 9, all filled in MyBase_Load; any reader must stay inside that
    ''' range.
    ''' </summary>
    Private LicencePage(9) As String

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents DisclaimerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents PB_InternetConnected As PictureBox
    Friend WithEvents Timer_ChkInet As Timer
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents UserInfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_AntAndProp As Button
    Friend WithEvents btn_EMC As Button
    Friend WithEvents btn_RadarCalc As Button
    Friend WithEvents btn_RFMixers As Button
    Friend WithEvents btn_UnitConversions As Button
    Friend WithEvents btn_Shielding As Button
    Friend WithEvents btn_AttandMatch As Button
    Friend WithEvents btn_GeneralRF As Button
    Friend WithEvents btn_DSP As Button
    Friend WithEvents btn_ShowInfoSheets As Button
    Friend WithEvents btn_BasicElectrical As Button
    Friend WithEvents MyIDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_Filters As Button
    Friend WithEvents btn_ComplexCalc As Button
    Friend WithEvents VersionInformationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_MicroStripZ As Button
    Friend WithEvents btn_ConductorImpedance As Button
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_SliderTools As Button
    Friend WithEvents WwwrfcalculatorcomToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YoutubeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CalculatorsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpgradeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PROUpgradeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnterYourPROLicenseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_BinCalc As Button
    Friend WithEvents CheckUpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VFavoritesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DefineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AdminToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PB_DaysLeft As ToolStripProgressBar
    Friend WithEvents LicenseStatusToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifyRFTFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnableLicenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ResetAskFeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IHaveANewDeviceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PIMChannelsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ChToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ShowDevelopmentNotesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ChToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents TestZOOMFFTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RequestTrialToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_PIM As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents btn_mix2 As Button
    Friend WithEvents btn_OnlyPIM As Button

    ''' <summary>
    ''' InitializeComponent creates the designer controls, so it must run before any handler or
    ''' start-up step touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Done first so NISTtime already holds a value when StartUpPrint stamps lines during
        ' StartUpSequence.
        NISTtime = NIST() ' get the time
        LicencePage(0) = "https://www.toolsite.example/Downloads/"
        LicencePage(1) = "https://www.toolsite.example/General-info/"
        LicencePage(2) = "https://www.toolsite.example/WinRFCalc-calculators/"
        LicencePage(3) = "https://www.toolsite.example/Contact/"
        LicencePage(4) = "https://www.toolsite.example/Antenna/"
        LicencePage(5) = "https://www.toolsite.example/Attenuators/"
        LicencePage(6) = "https://www.toolsite.example/Complex-calculator/"
        LicencePage(7) = "https://www.toolsite.example/DSP/"
        LicencePage(8) = "https://www.toolsite.example/EMC/"
        LicencePage(9) = "https://www.toolsite.example/Low-pass-filter/"

        ' Manual start position is needed for the Location below to be honoured; otherwise Windows
        ' Forms chooses where the popup appears.
        StartSteps.StartPosition = FormStartPosition.Manual
        StartSteps.Location = New System.Drawing.Point(10, 10) ' Set the position to (10, 10)
        ' Shown before StartUpSequence so that StartUpPrint finds the form open; any message
        ' printed before this point would be dropped.
        StartSteps.Show() ' start form up popup with th steps as the program start

        StartUpSequence()
    End Sub
    ''' <summary>
    ''' Appends S to the StartSteps list as line number, tab, short time, tab, text. For example,
    ''' with StartItem at 1 and S set to "Reading settings", the row is 1, the time held in
    ''' NISTtime, then Reading settings, and StartItem becomes 2. The time comes from NISTtime as it
    ''' stands at the call, not from the system clock. When the popup is closed nothing is added and
    ''' the counter is left unchanged, so the numbering has no gaps.
    ''' </summary>
    Private Sub StartUpPrint(ByVal S As String)
        If IsFormOpen(StartSteps) Then
            StartSteps.ListBox.Items.Add(StartItem.ToString & Chr(9) & NISTtime.ToShortTimeString & Chr(9) & S)
            StartItem += 1
        End If
    End Sub

End Class
