Partial Class Clc_SWB_RFtoolbox
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SWB_RFtoolbox))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WwwrfcalculatorcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisclaimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestTrialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PROUpgradeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IHaveANewDeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterYourPROLicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifyRFTFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableLicenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetAskFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PIMChannelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowDevelopmentNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestZOOMFFTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_MicroStripZ = New System.Windows.Forms.Button()
        Me.btn_SliderTools = New System.Windows.Forms.Button()
        Me.btn_PIM = New System.Windows.Forms.Button()
        Me.btn_BinCalc = New System.Windows.Forms.Button()
        Me.btn_ConductorImpedance = New System.Windows.Forms.Button()
        Me.btn_ComplexCalc = New System.Windows.Forms.Button()
        Me.btn_Filters = New System.Windows.Forms.Button()
        Me.btn_BasicElectrical = New System.Windows.Forms.Button()
        Me.PB_InternetConnected = New System.Windows.Forms.PictureBox()
        Me.btn_ShowInfoSheets = New System.Windows.Forms.Button()
        Me.btn_DSP = New System.Windows.Forms.Button()
        Me.btn_GeneralRF = New System.Windows.Forms.Button()
        Me.btn_AttandMatch = New System.Windows.Forms.Button()
        Me.btn_Shielding = New System.Windows.Forms.Button()
        Me.btn_UnitConversions = New System.Windows.Forms.Button()
        Me.btn_RFMixers = New System.Windows.Forms.Button()
        Me.btn_RadarCalc = New System.Windows.Forms.Button()
        Me.btn_EMC = New System.Windows.Forms.Button()
        Me.btn_AntAndProp = New System.Windows.Forms.Button()
        Me.btn_mix2 = New System.Windows.Forms.Button()
        Me.btn_OnlyPIM = New System.Windows.Forms.Button()
        Me.Timer_ChkInet = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PB_DaysLeft = New System.Windows.Forms.ToolStripProgressBar()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PB_InternetConnected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.WwwrfcalculatorcomToolStripMenuItem, Me.HelpToolStripMenuItem, Me.UpgradeToolStripMenuItem, Me.CheckUpdateToolStripMenuItem, Me.MyIDToolStripMenuItem, Me.AdminToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(574, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorsToolStripMenuItem, Me.OnTopToolStripMenuItem, Me.VFavoritesToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CalculatorsToolStripMenuItem
        '
        Me.CalculatorsToolStripMenuItem.Name = "CalculatorsToolStripMenuItem"
        Me.CalculatorsToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CalculatorsToolStripMenuItem.Text = "Calculator list"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OnTopToolStripMenuItem.Text = "On top"
        '
        'VFavoritesToolStripMenuItem
        '
        Me.VFavoritesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.DefineToolStripMenuItem})
        Me.VFavoritesToolStripMenuItem.Name = "VFavoritesToolStripMenuItem"
        Me.VFavoritesToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.VFavoritesToolStripMenuItem.Text = "Favorites shortcut"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'DefineToolStripMenuItem
        '
        Me.DefineToolStripMenuItem.Name = "DefineToolStripMenuItem"
        Me.DefineToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.DefineToolStripMenuItem.Text = "Define"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'WwwrfcalculatorcomToolStripMenuItem
        '
        Me.WwwrfcalculatorcomToolStripMenuItem.Name = "WwwrfcalculatorcomToolStripMenuItem"
        Me.WwwrfcalculatorcomToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.WwwrfcalculatorcomToolStripMenuItem.Text = "toolbox-site.example"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.UserInfoToolStripMenuItem, Me.VersionInformationToolStripMenuItem, Me.YoutubeToolStripMenuItem, Me.DisclaimerToolStripMenuItem, Me.LicenseStatusToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'UserInfoToolStripMenuItem
        '
        Me.UserInfoToolStripMenuItem.Name = "UserInfoToolStripMenuItem"
        Me.UserInfoToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.UserInfoToolStripMenuItem.Text = "User info"
        '
        'VersionInformationToolStripMenuItem
        '
        Me.VersionInformationToolStripMenuItem.Name = "VersionInformationToolStripMenuItem"
        Me.VersionInformationToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.VersionInformationToolStripMenuItem.Text = "Version information"
        Me.VersionInformationToolStripMenuItem.Visible = False
        '
        'YoutubeToolStripMenuItem
        '
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.YoutubeToolStripMenuItem.Text = "YouTube instruction videos"
        '
        'DisclaimerToolStripMenuItem
        '
        Me.DisclaimerToolStripMenuItem.Name = "DisclaimerToolStripMenuItem"
        Me.DisclaimerToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.DisclaimerToolStripMenuItem.Text = "Disclaimer"
        '
        'LicenseStatusToolStripMenuItem
        '
        Me.LicenseStatusToolStripMenuItem.Name = "LicenseStatusToolStripMenuItem"
        Me.LicenseStatusToolStripMenuItem.Size = New System.Drawing.Size(217, 22)
        Me.LicenseStatusToolStripMenuItem.Text = "License status"
        Me.LicenseStatusToolStripMenuItem.Visible = False
        '
        'UpgradeToolStripMenuItem
        '
        Me.UpgradeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RequestTrialToolStripMenuItem, Me.PROUpgradeToolStripMenuItem, Me.IHaveANewDeviceToolStripMenuItem, Me.EnterYourPROLicenseToolStripMenuItem})
        Me.UpgradeToolStripMenuItem.Name = "UpgradeToolStripMenuItem"
        Me.UpgradeToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.UpgradeToolStripMenuItem.Text = "License"
        '
        'RequestTrialToolStripMenuItem
        '
        Me.RequestTrialToolStripMenuItem.Name = "RequestTrialToolStripMenuItem"
        Me.RequestTrialToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.RequestTrialToolStripMenuItem.Text = "Request trial"
        '
        'PROUpgradeToolStripMenuItem
        '
        Me.PROUpgradeToolStripMenuItem.Name = "PROUpgradeToolStripMenuItem"
        Me.PROUpgradeToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.PROUpgradeToolStripMenuItem.Text = "Buy License"
        '
        'IHaveANewDeviceToolStripMenuItem
        '
        Me.IHaveANewDeviceToolStripMenuItem.Name = "IHaveANewDeviceToolStripMenuItem"
        Me.IHaveANewDeviceToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.IHaveANewDeviceToolStripMenuItem.Text = "I have a new device, click for information."
        '
        'EnterYourPROLicenseToolStripMenuItem
        '
        Me.EnterYourPROLicenseToolStripMenuItem.Name = "EnterYourPROLicenseToolStripMenuItem"
        Me.EnterYourPROLicenseToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.EnterYourPROLicenseToolStripMenuItem.Text = "Install your Pro license"
        Me.EnterYourPROLicenseToolStripMenuItem.Visible = False
        '
        'CheckUpdateToolStripMenuItem
        '
        Me.CheckUpdateToolStripMenuItem.Name = "CheckUpdateToolStripMenuItem"
        Me.CheckUpdateToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.CheckUpdateToolStripMenuItem.Text = "Version Check"
        Me.CheckUpdateToolStripMenuItem.ToolTipText = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'MyIDToolStripMenuItem
        '
        Me.MyIDToolStripMenuItem.Name = "MyIDToolStripMenuItem"
        Me.MyIDToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.MyIDToolStripMenuItem.Text = "MyID"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ModifyRFTFileToolStripMenuItem, Me.EnableLicenceToolStripMenuItem, Me.ResetAskFeedbackToolStripMenuItem, Me.PIMChannelsToolStripMenuItem, Me.ShowDevelopmentNotesToolStripMenuItem, Me.TestZOOMFFTToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.AdminToolStripMenuItem.Text = "Admin"
        '
        'ModifyRFTFileToolStripMenuItem
        '
        Me.ModifyRFTFileToolStripMenuItem.Name = "ModifyRFTFileToolStripMenuItem"
        Me.ModifyRFTFileToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ModifyRFTFileToolStripMenuItem.Text = "Modify RFT file"
        '
        'EnableLicenceToolStripMenuItem
        '
        Me.EnableLicenceToolStripMenuItem.Name = "EnableLicenceToolStripMenuItem"
        Me.EnableLicenceToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.EnableLicenceToolStripMenuItem.Text = "Enable licence"
        '
        'ResetAskFeedbackToolStripMenuItem
        '
        Me.ResetAskFeedbackToolStripMenuItem.Name = "ResetAskFeedbackToolStripMenuItem"
        Me.ResetAskFeedbackToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ResetAskFeedbackToolStripMenuItem.Text = "Reset AskFeedback"
        '
        'PIMChannelsToolStripMenuItem
        '
        Me.PIMChannelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChToolStripMenuItem3, Me.ChToolStripMenuItem4, Me.ChToolStripMenuItem, Me.ChToolStripMenuItem1, Me.ChToolStripMenuItem2})
        Me.PIMChannelsToolStripMenuItem.Name = "PIMChannelsToolStripMenuItem"
        Me.PIMChannelsToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PIMChannelsToolStripMenuItem.Text = "PIM channels"
        '
        'ChToolStripMenuItem3
        '
        Me.ChToolStripMenuItem3.Name = "ChToolStripMenuItem3"
        Me.ChToolStripMenuItem3.Size = New System.Drawing.Size(104, 22)
        Me.ChToolStripMenuItem3.Text = "2 Ch"
        '
        'ChToolStripMenuItem4
        '
        Me.ChToolStripMenuItem4.Name = "ChToolStripMenuItem4"
        Me.ChToolStripMenuItem4.Size = New System.Drawing.Size(104, 22)
        Me.ChToolStripMenuItem4.Text = "4 Ch"
        '
        'ChToolStripMenuItem
        '
        Me.ChToolStripMenuItem.Name = "ChToolStripMenuItem"
        Me.ChToolStripMenuItem.Size = New System.Drawing.Size(104, 22)
        Me.ChToolStripMenuItem.Text = "8 Ch"
        '
        'ChToolStripMenuItem1
        '
        Me.ChToolStripMenuItem1.Name = "ChToolStripMenuItem1"
        Me.ChToolStripMenuItem1.Size = New System.Drawing.Size(104, 22)
        Me.ChToolStripMenuItem1.Text = "12 Ch"
        '
        'ChToolStripMenuItem2
        '
        Me.ChToolStripMenuItem2.Name = "ChToolStripMenuItem2"
        Me.ChToolStripMenuItem2.Size = New System.Drawing.Size(104, 22)
        Me.ChToolStripMenuItem2.Text = "16 Ch"
        '
        'ShowDevelopmentNotesToolStripMenuItem
        '
        Me.ShowDevelopmentNotesToolStripMenuItem.Name = "ShowDevelopmentNotesToolStripMenuItem"
        Me.ShowDevelopmentNotesToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ShowDevelopmentNotesToolStripMenuItem.Text = "Show development notes"
        '
        'TestZOOMFFTToolStripMenuItem
        '
        Me.TestZOOMFFTToolStripMenuItem.Name = "TestZOOMFFTToolStripMenuItem"
        Me.TestZOOMFFTToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.TestZOOMFFTToolStripMenuItem.Text = "Test ZOOM FFT"
        '
        'btn_MicroStripZ
        '
        Me.btn_MicroStripZ.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btn_MicroStripZ.Location = New System.Drawing.Point(506, 217)
        Me.btn_MicroStripZ.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_MicroStripZ.Name = "btn_MicroStripZ"
        Me.btn_MicroStripZ.Size = New System.Drawing.Size(58, 24)
        Me.btn_MicroStripZ.TabIndex = 33
        Me.btn_MicroStripZ.Text = "Microstrip impedance"
        Me.ToolTip1.SetToolTip(Me.btn_MicroStripZ, "Various calculators for micro-strip topologies" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_MicroStripZ.UseVisualStyleBackColor = False
        Me.btn_MicroStripZ.Visible = False
        '
        'btn_SliderTools
        '
        Me.btn_SliderTools.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btn_SliderTools.Location = New System.Drawing.Point(506, 240)
        Me.btn_SliderTools.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_SliderTools.Name = "btn_SliderTools"
        Me.btn_SliderTools.Size = New System.Drawing.Size(58, 24)
        Me.btn_SliderTools.TabIndex = 37
        Me.btn_SliderTools.Text = "Slider Tools"
        Me.ToolTip1.SetToolTip(Me.btn_SliderTools, "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- R parallel and C" & 
        " series" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_SliderTools.UseVisualStyleBackColor = False
        Me.btn_SliderTools.Visible = False
        '
        'btn_PIM
        '
        Me.btn_PIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PIM.Image = My.Resources.Resources.PIMprof
        Me.btn_PIM.Location = New System.Drawing.Point(382, 217)
        Me.btn_PIM.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_PIM.Name = "btn_PIM"
        Me.btn_PIM.Size = New System.Drawing.Size(90, 90)
        Me.btn_PIM.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.btn_PIM, "Multi Channel PIM Analyser")
        Me.btn_PIM.UseVisualStyleBackColor = True
        Me.btn_PIM.Visible = False
        '
        'btn_BinCalc
        '
        Me.btn_BinCalc.Image = CType(resources.GetObject("btn_BinCalc.Image"), System.Drawing.Image)
        Me.btn_BinCalc.Location = New System.Drawing.Point(5, 217)
        Me.btn_BinCalc.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_BinCalc.Name = "btn_BinCalc"
        Me.btn_BinCalc.Size = New System.Drawing.Size(90, 90)
        Me.btn_BinCalc.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.btn_BinCalc, "NUMBER CONVERTER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "Convert a decimal number to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "- binary" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "- octal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "- hexadecimal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "f" &
        "ormats.")
        Me.btn_BinCalc.UseVisualStyleBackColor = True
        '
        'btn_ConductorImpedance
        '
        Me.btn_ConductorImpedance.Image = CType(resources.GetObject("btn_ConductorImpedance.Image"), System.Drawing.Image)
        Me.btn_ConductorImpedance.Location = New System.Drawing.Point(99, 217)
        Me.btn_ConductorImpedance.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_ConductorImpedance.Name = "btn_ConductorImpedance"
        Me.btn_ConductorImpedance.Size = New System.Drawing.Size(90, 90)
        Me.btn_ConductorImpedance.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.btn_ConductorImpedance, "TRANSMISSION LINES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calcul" &
        "ators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Impedance of a tr" &
        "ansmission line in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7 different mechanical topologies." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_ConductorImpedance.UseVisualStyleBackColor = True
        '
        'btn_ComplexCalc
        '
        Me.btn_ComplexCalc.Image = CType(resources.GetObject("btn_ComplexCalc.Image"), System.Drawing.Image)
        Me.btn_ComplexCalc.Location = New System.Drawing.Point(100, 29)
        Me.btn_ComplexCalc.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_ComplexCalc.Name = "btn_ComplexCalc"
        Me.btn_ComplexCalc.Size = New System.Drawing.Size(90, 90)
        Me.btn_ComplexCalc.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btn_ComplexCalc, "COMPLEX NUMBER CALCULATIONS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Inpu" &
        "t as cartersian numbers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See the results as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-    Cartesian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-    Polar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-    Phasor nota" &
        "tions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_ComplexCalc.UseVisualStyleBackColor = True
        '
        'btn_Filters
        '
        Me.btn_Filters.Image = CType(resources.GetObject("btn_Filters.Image"), System.Drawing.Image)
        Me.btn_Filters.Location = New System.Drawing.Point(288, 123)
        Me.btn_Filters.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Filters.Name = "btn_Filters"
        Me.btn_Filters.Size = New System.Drawing.Size(90, 90)
        Me.btn_Filters.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.btn_Filters, resources.GetString("btn_Filters.ToolTip"))
        Me.btn_Filters.UseVisualStyleBackColor = True
        '
        'btn_BasicElectrical
        '
        Me.btn_BasicElectrical.Image = CType(resources.GetObject("btn_BasicElectrical.Image"), System.Drawing.Image)
        Me.btn_BasicElectrical.Location = New System.Drawing.Point(99, 123)
        Me.btn_BasicElectrical.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_BasicElectrical.Name = "btn_BasicElectrical"
        Me.btn_BasicElectrical.Size = New System.Drawing.Size(90, 90)
        Me.btn_BasicElectrical.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.btn_BasicElectrical, "BASIC ELECTRICAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- R" &
        "esistors in parallel and Capacitores in series" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Power factor compenstation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_BasicElectrical.UseVisualStyleBackColor = True
        '
        'PB_InternetConnected
        '
        Me.PB_InternetConnected.Location = New System.Drawing.Point(556, 5)
        Me.PB_InternetConnected.Name = "PB_InternetConnected"
        Me.PB_InternetConnected.Size = New System.Drawing.Size(10, 10)
        Me.PB_InternetConnected.TabIndex = 20
        Me.PB_InternetConnected.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PB_InternetConnected, "INTERNET CONNECTION INDICATOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & 
        "Green:  connected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Red:      not connected")
        '
        'btn_ShowInfoSheets
        '
        Me.btn_ShowInfoSheets.BackgroundImage = CType(resources.GetObject("btn_ShowInfoSheets.BackgroundImage"), System.Drawing.Image)
        Me.btn_ShowInfoSheets.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_ShowInfoSheets.Image = CType(resources.GetObject("btn_ShowInfoSheets.Image"), System.Drawing.Image)
        Me.btn_ShowInfoSheets.Location = New System.Drawing.Point(477, 29)
        Me.btn_ShowInfoSheets.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_ShowInfoSheets.Name = "btn_ShowInfoSheets"
        Me.btn_ShowInfoSheets.Size = New System.Drawing.Size(90, 90)
        Me.btn_ShowInfoSheets.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.btn_ShowInfoSheets, "PDF READER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Read all appnotes and help files." &
        "")
        Me.btn_ShowInfoSheets.UseVisualStyleBackColor = True
        '
        'btn_DSP
        '
        Me.btn_DSP.Image = CType(resources.GetObject("btn_DSP.Image"), System.Drawing.Image)
        Me.btn_DSP.Location = New System.Drawing.Point(288, 29)
        Me.btn_DSP.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_DSP.Name = "btn_DSP"
        Me.btn_DSP.Size = New System.Drawing.Size(90, 90)
        Me.btn_DSP.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.btn_DSP, "DIGITAL SIGNAL PROCESSING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- K" &
        "aiser Bessel FIR calculator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- RF processing, Modulation, F" &
        "iltering.")
        Me.btn_DSP.UseVisualStyleBackColor = True
        '
        'btn_GeneralRF
        '
        Me.btn_GeneralRF.Image = CType(resources.GetObject("btn_GeneralRF.Image"), System.Drawing.Image)
        Me.btn_GeneralRF.Location = New System.Drawing.Point(477, 123)
        Me.btn_GeneralRF.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_GeneralRF.Name = "btn_GeneralRF"
        Me.btn_GeneralRF.Size = New System.Drawing.Size(90, 90)
        Me.btn_GeneralRF.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btn_GeneralRF, "GENERAL IF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" &
        " LC resonance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 1/4 wave coaxial stubs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- L and C reactive impedance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- VSWR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- PCB Inductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_GeneralRF.UseVisualStyleBackColor = True
        '
        'btn_AttandMatch
        '
        Me.btn_AttandMatch.Image = CType(resources.GetObject("btn_AttandMatch.Image"), System.Drawing.Image)
        Me.btn_AttandMatch.Location = New System.Drawing.Point(5, 123)
        Me.btn_AttandMatch.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_AttandMatch.Name = "btn_AttandMatch"
        Me.btn_AttandMatch.Size = New System.Drawing.Size(90, 90)
        Me.btn_AttandMatch.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.btn_AttandMatch, "ATTENUATORS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Resistive attenuation " &
        "and matching" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- VSWR improvement")
        Me.btn_AttandMatch.UseVisualStyleBackColor = True
        '
        'btn_Shielding
        '
        Me.btn_Shielding.Image = CType(resources.GetObject("btn_Shielding.Image"), System.Drawing.Image)
        Me.btn_Shielding.Location = New System.Drawing.Point(194, 217)
        Me.btn_Shielding.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Shielding.Name = "btn_Shielding"
        Me.btn_Shielding.Size = New System.Drawing.Size(90, 90)
        Me.btn_Shielding.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btn_Shielding, "SHIELDING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" &
        " Near field shielding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Far field shielding" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Skin depth" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Waveguide cut-off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_Shielding.UseVisualStyleBackColor = True
        '
        'btn_UnitConversions
        '
        Me.btn_UnitConversions.Image = CType(resources.GetObject("btn_UnitConversions.Image"), System.Drawing.Image)
        Me.btn_UnitConversions.Location = New System.Drawing.Point(382, 29)
        Me.btn_UnitConversions.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_UnitConversions.Name = "btn_UnitConversions"
        Me.btn_UnitConversions.Size = New System.Drawing.Size(90, 90)
        Me.btn_UnitConversions.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_UnitConversions, resources.GetString("btn_UnitConversions.ToolTip"))
        Me.btn_UnitConversions.UseVisualStyleBackColor = True
        '
        'btn_RFMixers
        '
        Me.btn_RFMixers.Image = CType(resources.GetObject("btn_RFMixers.Image"), System.Drawing.Image)
        Me.btn_RFMixers.Location = New System.Drawing.Point(194, 29)
        Me.btn_RFMixers.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_RFMixers.Name = "btn_RFMixers"
        Me.btn_RFMixers.Size = New System.Drawing.Size(90, 90)
        Me.btn_RFMixers.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_RFMixers, "RF MIXER SPURIOUS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculates:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With this" &
        " calculator sprious responses from RF mixers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are shown." & " With this tool choices of mixing s" & "ideband, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LO and RF ranges can be made." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_RFMixers.UseVisualStyleBackColor = True
        '
        'btn_RadarCalc
        '
        Me.btn_RadarCalc.Image = CType(resources.GetObject("btn_RadarCalc.Image"), System.Drawing.Image)
        Me.btn_RadarCalc.Location = New System.Drawing.Point(382, 123)
        Me.btn_RadarCalc.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_RadarCalc.Name = "btn_RadarCalc"
        Me.btn_RadarCalc.Size = New System.Drawing.Size(90, 90)
        Me.btn_RadarCalc.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btn_RadarCalc, "RADAR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " &
        "Radar range,  RCS and target simulation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Vari" & "ous calculations like maximum range." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Velocity and doppler analisys." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_RadarCalc.UseVisualStyleBackColor = True
        '
        'btn_EMC
        '
        Me.btn_EMC.Image = CType(resources.GetObject("btn_EMC.Image"), System.Drawing.Image)
        Me.btn_EMC.Location = New System.Drawing.Point(194, 123)
        Me.btn_EMC.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_EMC.Name = "btn_EMC"
        Me.btn_EMC.Size = New System.Drawing.Size(90, 90)
        Me.btn_EMC.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btn_EMC, "EMC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Radiated " &
        "Immunity System calculator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" &
        "- Conducted Immunity system calculator, BCI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Conducted Immunity System calculator, CDN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Modulation Index AM%" &
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- SAR Le" &
        "vels")
        Me.btn_EMC.UseVisualStyleBackColor = True
        '
        'btn_AntAndProp
        '
        Me.btn_AntAndProp.Image = CType(resources.GetObject("btn_AntAndProp.Image"), System.Drawing.Image)
        Me.btn_AntAndProp.Location = New System.Drawing.Point(5, 28)
        Me.btn_AntAndProp.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_AntAndProp.Name = "btn_AntAndProp"
        Me.btn_AntAndProp.Size = New System.Drawing.Size(90, 90)
        Me.btn_AntAndProp.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.btn_AntAndProp, "ANTENNAS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " &
        "Antenna Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Power density to field strength" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Friss transmission form" &
        "ula" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Relation ship transmit and receive antenna factor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AntAndProp.UseVisualStyleBackColor = True
        '
        'btn_mix2
        '
        Me.btn_mix2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btn_mix2.Location = New System.Drawing.Point(506, 266)
        Me.btn_mix2.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_mix2.Name = "btn_mix2"
        Me.btn_mix2.Size = New System.Drawing.Size(56, 24)
        Me.btn_mix2.TabIndex = 67
        Me.btn_mix2.Text = "Mixer Spurs 2"
        Me.ToolTip1.SetToolTip(Me.btn_mix2, "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        "- R parallel and C series" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_mix2.UseVisualStyleBackColor = False
        Me.btn_mix2.Visible = False
        '
        'btn_OnlyPIM
        '
        Me.btn_OnlyPIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OnlyPIM.Image = My.Resources.Resources.PIMprof
        Me.btn_OnlyPIM.Location = New System.Drawing.Point(5, 29)
        Me.btn_OnlyPIM.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_OnlyPIM.Name = "btn_OnlyPIM"
        Me.btn_OnlyPIM.Size = New System.Drawing.Size(90, 90)
        Me.btn_OnlyPIM.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.btn_OnlyPIM, "ANTENNAS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Calculators for:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " &
        "Antenna Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Power density to field strength" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Friss transmission form" &
        "ula" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Relation ship transmit and receive antenna factor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_OnlyPIM.UseVisualStyleBackColor = True
        Me.btn_OnlyPIM.Visible = False
        '
        'Timer_ChkInet
        '
        Me.Timer_ChkInet.Enabled = True
        Me.Timer_ChkInet.Interval = 5000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.PB_DaysLeft})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 311)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(574, 22)
        Me.StatusStrip1.TabIndex = 22
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.ToolTipText = "DD"
        Me.ToolStripStatusLabel2.Visible = False
        '
        'PB_DaysLeft
        '
        Me.PB_DaysLeft.Name = "PB_DaysLeft"
        Me.PB_DaysLeft.Size = New System.Drawing.Size(100, 16)
        Me.PB_DaysLeft.ToolTipText = "This progressbar show the number of days left for this trial license."
        Me.PB_DaysLeft.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(490, 295)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 12)
        Me.Label19.TabIndex = 66
        Me.Label19.Text = "24-May-2024"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(573, 3)
        Me.pict_TopBar.TabIndex = 16
        Me.pict_TopBar.TabStop = False
        '
        'Clc_SWB_RFtoolbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 333)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_BinCalc)
        Me.Controls.Add(Me.btn_ConductorImpedance)
        Me.Controls.Add(Me.btn_ComplexCalc)
        Me.Controls.Add(Me.btn_Filters)
        Me.Controls.Add(Me.btn_BasicElectrical)
        Me.Controls.Add(Me.PB_InternetConnected)
        Me.Controls.Add(Me.btn_ShowInfoSheets)
        Me.Controls.Add(Me.btn_DSP)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.btn_GeneralRF)
        Me.Controls.Add(Me.btn_AttandMatch)
        Me.Controls.Add(Me.btn_Shielding)
        Me.Controls.Add(Me.btn_UnitConversions)
        Me.Controls.Add(Me.btn_RFMixers)
        Me.Controls.Add(Me.btn_RadarCalc)
        Me.Controls.Add(Me.btn_EMC)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btn_AntAndProp)
        Me.Controls.Add(Me.btn_PIM)
        Me.Controls.Add(Me.btn_OnlyPIM)
        Me.Controls.Add(Me.btn_mix2)
        Me.Controls.Add(Me.btn_SliderTools)
        Me.Controls.Add(Me.btn_MicroStripZ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Clc_SWB_RFtoolbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WinRFCalc, Windows RF Calculator 2024"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PB_InternetConnected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
