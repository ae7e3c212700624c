<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_MixerSpurs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_RFlow = New System.Windows.Forms.TextBox()
        Me.Txt_RFHi = New System.Windows.Forms.TextBox()
        Me.Txt_ActualRF = New System.Windows.Forms.TextBox()
        Me.Scrl_RF = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_LOlow = New System.Windows.Forms.TextBox()
        Me.Txt_LOHi = New System.Windows.Forms.TextBox()
        Me.Txt_ActualLO = New System.Windows.Forms.TextBox()
        Me.Scrl_LO = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_IFlow = New System.Windows.Forms.TextBox()
        Me.Txt_IFHi = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_ActualIF = New System.Windows.Forms.TextBox()
        Me.Txt_IFBW = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt_RFdbm = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_LOdbm = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Combo_HarmOrderRF = New System.Windows.Forms.ComboBox()
        Me.Combo_HarmOrderLO = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Combo_LOisolation = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.Lbl_MouseFreq = New System.Windows.Forms.Label()
        Me.Lbl_Mousedb = New System.Windows.Forms.Label()
        Me.PB_Config = New System.Windows.Forms.PictureBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Conversion2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Conversion3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Conversion4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IFSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LOcouplingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SweepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpursListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Config, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(86, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Low"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(125, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "High"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(162, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Actual"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "RF in MHz"
        '
        'Txt_RFlow
        '
        Me.Txt_RFlow.Location = New System.Drawing.Point(81, 28)
        Me.Txt_RFlow.Name = "Txt_RFlow"
        Me.Txt_RFlow.Size = New System.Drawing.Size(35, 20)
        Me.Txt_RFlow.TabIndex = 1
        '
        'Txt_RFHi
        '
        Me.Txt_RFHi.Location = New System.Drawing.Point(120, 28)
        Me.Txt_RFHi.Name = "Txt_RFHi"
        Me.Txt_RFHi.Size = New System.Drawing.Size(35, 20)
        Me.Txt_RFHi.TabIndex = 2
        '
        'Txt_ActualRF
        '
        Me.Txt_ActualRF.Location = New System.Drawing.Point(161, 28)
        Me.Txt_ActualRF.Name = "Txt_ActualRF"
        Me.Txt_ActualRF.Size = New System.Drawing.Size(35, 20)
        Me.Txt_ActualRF.TabIndex = 3
        '
        'Scrl_RF
        '
        Me.Scrl_RF.Enabled = False
        Me.Scrl_RF.Location = New System.Drawing.Point(203, 30)
        Me.Scrl_RF.Name = "Scrl_RF"
        Me.Scrl_RF.Size = New System.Drawing.Size(150, 15)
        Me.Scrl_RF.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "LO MHz"
        '
        'Txt_LOlow
        '
        Me.Txt_LOlow.Location = New System.Drawing.Point(81, 53)
        Me.Txt_LOlow.Name = "Txt_LOlow"
        Me.Txt_LOlow.Size = New System.Drawing.Size(35, 20)
        Me.Txt_LOlow.TabIndex = 5
        Me.Txt_LOlow.Text = "2000"
        '
        'Txt_LOHi
        '
        Me.Txt_LOHi.Location = New System.Drawing.Point(120, 53)
        Me.Txt_LOHi.Name = "Txt_LOHi"
        Me.Txt_LOHi.Size = New System.Drawing.Size(35, 20)
        Me.Txt_LOHi.TabIndex = 6
        Me.Txt_LOHi.Text = "2100"
        '
        'Txt_ActualLO
        '
        Me.Txt_ActualLO.Location = New System.Drawing.Point(161, 53)
        Me.Txt_ActualLO.Name = "Txt_ActualLO"
        Me.Txt_ActualLO.Size = New System.Drawing.Size(35, 20)
        Me.Txt_ActualLO.TabIndex = 7
        '
        'Scrl_LO
        '
        Me.Scrl_LO.Enabled = False
        Me.Scrl_LO.Location = New System.Drawing.Point(203, 55)
        Me.Scrl_LO.Name = "Scrl_LO"
        Me.Scrl_LO.Size = New System.Drawing.Size(150, 15)
        Me.Scrl_LO.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "IF range MHz"
        '
        'Txt_IFlow
        '
        Me.Txt_IFlow.Location = New System.Drawing.Point(81, 78)
        Me.Txt_IFlow.Name = "Txt_IFlow"
        Me.Txt_IFlow.Size = New System.Drawing.Size(35, 20)
        Me.Txt_IFlow.TabIndex = 9
        '
        'Txt_IFHi
        '
        Me.Txt_IFHi.Location = New System.Drawing.Point(120, 78)
        Me.Txt_IFHi.Name = "Txt_IFHi"
        Me.Txt_IFHi.Size = New System.Drawing.Size(35, 20)
        Me.Txt_IFHi.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "IF CF/BW"
        '
        'Txt_ActualIF
        '
        Me.Txt_ActualIF.Location = New System.Drawing.Point(120, 104)
        Me.Txt_ActualIF.Name = "Txt_ActualIF"
        Me.Txt_ActualIF.Size = New System.Drawing.Size(35, 20)
        Me.Txt_ActualIF.TabIndex = 11
        '
        'Txt_IFBW
        '
        Me.Txt_IFBW.Location = New System.Drawing.Point(161, 104)
        Me.Txt_IFBW.Name = "Txt_IFBW"
        Me.Txt_IFBW.Size = New System.Drawing.Size(35, 20)
        Me.Txt_IFBW.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(365, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Power"
        '
        'Txt_RFdbm
        '
        Me.Txt_RFdbm.Location = New System.Drawing.Point(367, 28)
        Me.Txt_RFdbm.Name = "Txt_RFdbm"
        Me.Txt_RFdbm.Size = New System.Drawing.Size(35, 20)
        Me.Txt_RFdbm.TabIndex = 13
        Me.Txt_RFdbm.Text = "-20"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(403, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "dBm"
        '
        'Txt_LOdbm
        '
        Me.Txt_LOdbm.Location = New System.Drawing.Point(367, 53)
        Me.Txt_LOdbm.Name = "Txt_LOdbm"
        Me.Txt_LOdbm.Size = New System.Drawing.Size(35, 20)
        Me.Txt_LOdbm.TabIndex = 14
        Me.Txt_LOdbm.Text = "10"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(403, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "dBm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(441, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Harmonics"
        '
        'Combo_HarmOrderRF
        '
        Me.Combo_HarmOrderRF.FormattingEnabled = True
        Me.Combo_HarmOrderRF.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.Combo_HarmOrderRF.Location = New System.Drawing.Point(445, 28)
        Me.Combo_HarmOrderRF.Name = "Combo_HarmOrderRF"
        Me.Combo_HarmOrderRF.Size = New System.Drawing.Size(50, 21)
        Me.Combo_HarmOrderRF.TabIndex = 15
        '
        'Combo_HarmOrderLO
        '
        Me.Combo_HarmOrderLO.FormattingEnabled = True
        Me.Combo_HarmOrderLO.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.Combo_HarmOrderLO.Location = New System.Drawing.Point(445, 53)
        Me.Combo_HarmOrderLO.Name = "Combo_HarmOrderLO"
        Me.Combo_HarmOrderLO.Size = New System.Drawing.Size(50, 21)
        Me.Combo_HarmOrderLO.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(365, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "LO Isolation "
        '
        'Combo_LOisolation
        '
        Me.Combo_LOisolation.FormattingEnabled = True
        Me.Combo_LOisolation.Items.AddRange(New Object() {"-10", "-15", "-20", "-25", "-30", "-35", "-40", "-45", "-50"})
        Me.Combo_LOisolation.Location = New System.Drawing.Point(445, 104)
        Me.Combo_LOisolation.Name = "Combo_LOisolation"
        Me.Combo_LOisolation.Size = New System.Drawing.Size(50, 21)
        Me.Combo_LOisolation.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(501, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "dB"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Txt_RFlow)
        Me.GroupBox1.Controls.Add(Me.Txt_RFHi)
        Me.GroupBox1.Controls.Add(Me.Txt_ActualRF)
        Me.GroupBox1.Controls.Add(Me.Scrl_RF)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Txt_LOlow)
        Me.GroupBox1.Controls.Add(Me.Txt_LOHi)
        Me.GroupBox1.Controls.Add(Me.Txt_ActualLO)
        Me.GroupBox1.Controls.Add(Me.Scrl_LO)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Txt_IFlow)
        Me.GroupBox1.Controls.Add(Me.Txt_IFHi)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Txt_ActualIF)
        Me.GroupBox1.Controls.Add(Me.Txt_IFBW)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Txt_RFdbm)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Txt_LOdbm)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Combo_HarmOrderRF)
        Me.GroupBox1.Controls.Add(Me.Combo_HarmOrderLO)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Combo_LOisolation)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(29, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(527, 137)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conversion 1"
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.Color.DarkGray
        Me.PB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB.Enabled = False
        Me.PB.Location = New System.Drawing.Point(29, 183)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(527, 279)
        Me.PB.TabIndex = 1
        Me.PB.TabStop = False
        '
        'Lbl_MouseFreq
        '
        Me.Lbl_MouseFreq.AutoSize = True
        Me.Lbl_MouseFreq.Location = New System.Drawing.Point(30, 466)
        Me.Lbl_MouseFreq.Name = "Lbl_MouseFreq"
        '
        'Lbl_Mousedb
        '
        Me.Lbl_Mousedb.AutoSize = True
        Me.Lbl_Mousedb.Location = New System.Drawing.Point(97, 466)
        Me.Lbl_Mousedb.Name = "Lbl_Mousedb"
        '
        'PB_Config
        '
        Me.PB_Config.BackColor = System.Drawing.Color.DarkGray
        Me.PB_Config.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Config.Location = New System.Drawing.Point(29, 485)
        Me.PB_Config.Name = "PB_Config"
        Me.PB_Config.Size = New System.Drawing.Size(527, 130)
        Me.PB_Config.TabIndex = 2
        Me.PB_Config.TabStop = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(585, 3)
        Me.pict_TopBar.TabIndex = 3
        Me.pict_TopBar.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(585, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Conversion2ToolStripMenuItem, Me.Conversion3ToolStripMenuItem, Me.Conversion4ToolStripMenuItem, Me.IFSettingsToolStripMenuItem, Me.LOcouplingToolStripMenuItem, Me.SweepToolStripMenuItem, Me.SpursListToolStripMenuItem, Me.LoggingToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'Conversion2ToolStripMenuItem
        '
        Me.Conversion2ToolStripMenuItem.Name = "Conversion2ToolStripMenuItem"
        Me.Conversion2ToolStripMenuItem.Text = "Conversion 2"
        '
        'Conversion3ToolStripMenuItem
        '
        Me.Conversion3ToolStripMenuItem.Name = "Conversion3ToolStripMenuItem"
        Me.Conversion3ToolStripMenuItem.Text = "Conversion 3"
        '
        'Conversion4ToolStripMenuItem
        '
        Me.Conversion4ToolStripMenuItem.Name = "Conversion4ToolStripMenuItem"
        Me.Conversion4ToolStripMenuItem.Text = "Conversion 4"
        '
        'IFSettingsToolStripMenuItem
        '
        Me.IFSettingsToolStripMenuItem.Name = "IFSettingsToolStripMenuItem"
        Me.IFSettingsToolStripMenuItem.Text = "IF settings"
        '
        'LOcouplingToolStripMenuItem
        '
        Me.LOcouplingToolStripMenuItem.Name = "LOcouplingToolStripMenuItem"
        Me.LOcouplingToolStripMenuItem.Text = "LO coupling"
        '
        'SweepToolStripMenuItem
        '
        Me.SweepToolStripMenuItem.Name = "SweepToolStripMenuItem"
        Me.SweepToolStripMenuItem.Text = "Sweep"
        '
        'SpursListToolStripMenuItem
        '
        Me.SpursListToolStripMenuItem.Name = "SpursListToolStripMenuItem"
        Me.SpursListToolStripMenuItem.Text = "Spurs list"
        '
        'LoggingToolStripMenuItem
        '
        Me.LoggingToolStripMenuItem.Name = "LoggingToolStripMenuItem"
        Me.LoggingToolStripMenuItem.Text = "Logging"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 625)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(585, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_MixerSpurs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(585, 647)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.Lbl_MouseFreq)
        Me.Controls.Add(Me.Lbl_Mousedb)
        Me.Controls.Add(Me.PB_Config)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_MixerSpurs"
        Me.Text = "RF Mixer Spurs"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Config, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Txt_RFlow As TextBox
    Friend WithEvents Txt_RFHi As TextBox
    Friend WithEvents Txt_ActualRF As TextBox
    Friend WithEvents Scrl_RF As HScrollBar
    Friend WithEvents Label2 As Label
    Friend WithEvents Txt_LOlow As TextBox
    Friend WithEvents Txt_LOHi As TextBox
    Friend WithEvents Txt_ActualLO As TextBox
    Friend WithEvents Scrl_LO As HScrollBar
    Friend WithEvents Label5 As Label
    Friend WithEvents Txt_IFlow As TextBox
    Friend WithEvents Txt_IFHi As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Txt_ActualIF As TextBox
    Friend WithEvents Txt_IFBW As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Txt_RFdbm As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Txt_LOdbm As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Combo_HarmOrderRF As ComboBox
    Friend WithEvents Combo_HarmOrderLO As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Combo_LOisolation As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PB As PictureBox
    Friend WithEvents Lbl_MouseFreq As Label
    Friend WithEvents Lbl_Mousedb As Label
    Friend WithEvents PB_Config As PictureBox
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Conversion2ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Conversion3ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Conversion4ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IFSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LOcouplingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SweepToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpursListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LoggingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
