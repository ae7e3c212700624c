<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_AttenuationMatching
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_AttenuationMatching))
        Me.pict_Top = New System.Windows.Forms.PictureBox()
        Me.txt_attlevel = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_R1 = New System.Windows.Forms.TextBox()
        Me.txt_R2 = New System.Windows.Forms.TextBox()
        Me.txt_R3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_AttMin = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txt_Pin = New System.Windows.Forms.TextBox()
        Me.txt_Zin = New System.Windows.Forms.TextBox()
        Me.txt_Zout = New System.Windows.Forms.TextBox()
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ud_Zin = New System.Windows.Forms.NumericUpDown()
        Me.ud_Pin = New System.Windows.Forms.NumericUpDown()
        Me.ud_Att = New System.Windows.Forms.NumericUpDown()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ud_Zout = New System.Windows.Forms.NumericUpDown()
        Me.btn_ViewYT = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_Warning = New System.Windows.Forms.Label()
        Me.txt_Vinrms = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_Vinpp = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_ZinEff = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_Voutpp = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_Voutrms = New System.Windows.Forms.TextBox()
        Me.txt_Pout = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_PwrR3 = New System.Windows.Forms.TextBox()
        Me.txt_PwrR2 = New System.Windows.Forms.TextBox()
        Me.txt_PwrR1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.txt_TotAttDissipation = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        CType(Me.pict_Top, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Zin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Pin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Att, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Zout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pict_Top
        '
        Me.pict_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pict_Top.Image = CType(resources.GetObject("pict_Top.Image"), System.Drawing.Image)
        Me.pict_Top.Location = New System.Drawing.Point(234, 91)
        Me.pict_Top.Name = "pict_Top"
        Me.pict_Top.Size = New System.Drawing.Size(168, 112)
        Me.pict_Top.TabIndex = 0
        Me.pict_Top.TabStop = False
        '
        'txt_attlevel
        '
        Me.txt_attlevel.Enabled = False
        Me.txt_attlevel.Location = New System.Drawing.Point(523, 25)
        Me.txt_attlevel.Name = "txt_attlevel"
        Me.txt_attlevel.Size = New System.Drawing.Size(20, 20)
        Me.txt_attlevel.TabIndex = 3
        Me.txt_attlevel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(281, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "dB"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(232, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 26)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Requested" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attenuation"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Inp. Imp. Ohm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Outp. Imp. Ohm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Input power dBm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Outp. power dBm"
        Me.ToolTip1.SetToolTip(Me.Label8, "This is the power disspated in the load" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "connected to the attenuator.")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(146, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "R1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(405, 245)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "R3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(270, 245)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "R2"
        '
        'txt_R1
        '
        Me.txt_R1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_R1.Enabled = False
        Me.txt_R1.Location = New System.Drawing.Point(133, 261)
        Me.txt_R1.Name = "txt_R1"
        Me.txt_R1.Size = New System.Drawing.Size(52, 20)
        Me.txt_R1.TabIndex = 17
        Me.txt_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_R2
        '
        Me.txt_R2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_R2.Enabled = False
        Me.txt_R2.Location = New System.Drawing.Point(256, 261)
        Me.txt_R2.Name = "txt_R2"
        Me.txt_R2.Size = New System.Drawing.Size(52, 20)
        Me.txt_R2.TabIndex = 18
        Me.txt_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_R3
        '
        Me.txt_R3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_R3.Enabled = False
        Me.txt_R3.Location = New System.Drawing.Point(387, 261)
        Me.txt_R3.Name = "txt_R3"
        Me.txt_R3.Size = New System.Drawing.Size(52, 20)
        Me.txt_R3.TabIndex = 19
        Me.txt_R3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(384, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "dB"
        '
        'txt_AttMin
        '
        Me.txt_AttMin.BackColor = System.Drawing.SystemColors.Control
        Me.txt_AttMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AttMin.Location = New System.Drawing.Point(344, 57)
        Me.txt_AttMin.Name = "txt_AttMin"
        Me.txt_AttMin.Size = New System.Drawing.Size(38, 20)
        Me.txt_AttMin.TabIndex = 21
        Me.txt_AttMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_AttMin, "This is the minimum attentuation in dB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to achieve a good impedance impedance" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "match with a reasonable reflection.")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(630, 24)
        Me.MenuStrip1.TabIndex = 24
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'txt_Pin
        '
        Me.txt_Pin.Location = New System.Drawing.Point(603, 26)
        Me.txt_Pin.Name = "txt_Pin"
        Me.txt_Pin.Size = New System.Drawing.Size(21, 20)
        Me.txt_Pin.TabIndex = 9
        Me.txt_Pin.Text = "0"
        Me.txt_Pin.Visible = False
        '
        'txt_Zin
        '
        Me.txt_Zin.Enabled = False
        Me.txt_Zin.Location = New System.Drawing.Point(549, 25)
        Me.txt_Zin.Name = "txt_Zin"
        Me.txt_Zin.Size = New System.Drawing.Size(21, 20)
        Me.txt_Zin.TabIndex = 28
        Me.txt_Zin.Visible = False
        '
        'txt_Zout
        '
        Me.txt_Zout.Enabled = False
        Me.txt_Zout.Location = New System.Drawing.Point(576, 25)
        Me.txt_Zout.Name = "txt_Zout"
        Me.txt_Zout.Size = New System.Drawing.Size(21, 20)
        Me.txt_Zout.TabIndex = 31
        Me.txt_Zout.Visible = False
        '
        'btn_Calculate
        '
        Me.btn_Calculate.Location = New System.Drawing.Point(542, 55)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.Size = New System.Drawing.Size(82, 24)
        Me.btn_Calculate.TabIndex = 32
        Me.btn_Calculate.Text = "Calculate"
        Me.btn_Calculate.UseVisualStyleBackColor = True
        Me.btn_Calculate.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 390)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(630, 22)
        Me.StatusStrip1.TabIndex = 33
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
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(-2, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(633, 3)
        Me.pict_TopBar.TabIndex = 52
        Me.pict_TopBar.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(310, 265)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "Ohm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(441, 265)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Ohm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(187, 265)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 13)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "Ohm"
        '
        'ud_Zin
        '
        Me.ud_Zin.DecimalPlaces = 1
        Me.ud_Zin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Zin.Location = New System.Drawing.Point(15, 37)
        Me.ud_Zin.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Zin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Zin.Name = "ud_Zin"
        Me.ud_Zin.Size = New System.Drawing.Size(81, 20)
        Me.ud_Zin.TabIndex = 59
        Me.ud_Zin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Zin, "The source impedance is equal to the impedance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set in this conrol. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The range for Zin can be set between 1 and 1000 Ohm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and is disabled for the Trial v" &
        "ersion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ud_Zin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_Pin
        '
        Me.ud_Pin.DecimalPlaces = 1
        Me.ud_Pin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Pin.Location = New System.Drawing.Point(15, 74)
        Me.ud_Pin.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ud_Pin.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.ud_Pin.Name = "ud_Pin"
        Me.ud_Pin.Size = New System.Drawing.Size(81, 20)
        Me.ud_Pin.TabIndex = 61
        Me.ud_Pin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Pin, "The range for Pin is -100 to 60 dBm")
        '
        'ud_Att
        '
        Me.ud_Att.DecimalPlaces = 1
        Me.ud_Att.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Att.Location = New System.Drawing.Point(234, 57)
        Me.ud_Att.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Att.Name = "ud_Att"
        Me.ud_Att.Size = New System.Drawing.Size(45, 20)
        Me.ud_Att.TabIndex = 62
        Me.ud_Att.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Att, "The range for the attenuation is 1 to 190 dB")
        Me.ud_Att.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_Zout
        '
        Me.ud_Zout.DecimalPlaces = 1
        Me.ud_Zout.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Zout.Location = New System.Drawing.Point(14, 34)
        Me.ud_Zout.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Zout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Zout.Name = "ud_Zout"
        Me.ud_Zout.Size = New System.Drawing.Size(81, 20)
        Me.ud_Zout.TabIndex = 72
        Me.ud_Zout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Zout, "The source impedance is equal to the impedance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "set in this conrol. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The range for Zin can be set between 1 and 1000 Ohm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and is disabled for the Trial v" &
        "ersion." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ud_Zout.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btn_ViewYT
        '
        Me.btn_ViewYT.Image = CType(resources.GetObject("btn_ViewYT.Image"), System.Drawing.Image)
        Me.btn_ViewYT.Location = New System.Drawing.Point(576, 359)
        Me.btn_ViewYT.Name = "btn_ViewYT"
        Me.btn_ViewYT.Size = New System.Drawing.Size(45, 27)
        Me.btn_ViewYT.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.btn_ViewYT, "View a YouTube instruction video" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "how to use this calculator.")
        Me.btn_ViewYT.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 368)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 12)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "Last update 16-Mar-23"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(341, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 26)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "Minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Attenuation"
        '
        'lbl_Warning
        '
        Me.lbl_Warning.AutoSize = True
        Me.lbl_Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Warning.ForeColor = System.Drawing.Color.Red
        Me.lbl_Warning.Location = New System.Drawing.Point(120, 366)
        Me.lbl_Warning.Name = "lbl_Warning"
        Me.lbl_Warning.Size = New System.Drawing.Size(348, 15)
        Me.lbl_Warning.TabIndex = 65
        Me.lbl_Warning.Text = "Attenuation level lower than the minimum required attenuation!"
        Me.lbl_Warning.Visible = False
        '
        'txt_Vinrms
        '
        Me.txt_Vinrms.Enabled = False
        Me.txt_Vinrms.Location = New System.Drawing.Point(118, 36)
        Me.txt_Vinrms.Name = "txt_Vinrms"
        Me.txt_Vinrms.Size = New System.Drawing.Size(81, 20)
        Me.txt_Vinrms.TabIndex = 66
        Me.txt_Vinrms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(118, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Input Voltage rms"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(118, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 13)
        Me.Label21.TabIndex = 68
        Me.Label21.Text = "Input Voltage pp"
        '
        'txt_Vinpp
        '
        Me.txt_Vinpp.Enabled = False
        Me.txt_Vinpp.Location = New System.Drawing.Point(118, 74)
        Me.txt_Vinpp.Name = "txt_Vinpp"
        Me.txt_Vinpp.Size = New System.Drawing.Size(81, 20)
        Me.txt_Vinpp.TabIndex = 69
        Me.txt_Vinpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_ZinEff)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.ud_Zin)
        Me.GroupBox1.Controls.Add(Me.txt_Vinpp)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ud_Pin)
        Me.GroupBox1.Controls.Add(Me.txt_Vinrms)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 143)
        Me.GroupBox1.TabIndex = 70
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input parameters"
        '
        'txt_ZinEff
        '
        Me.txt_ZinEff.Enabled = False
        Me.txt_ZinEff.Location = New System.Drawing.Point(15, 114)
        Me.txt_ZinEff.Name = "txt_ZinEff"
        Me.txt_ZinEff.Size = New System.Drawing.Size(81, 20)
        Me.txt_ZinEff.TabIndex = 71
        Me.txt_ZinEff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(15, 98)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(91, 13)
        Me.Label24.TabIndex = 70
        Me.Label24.Text = "Zin effective Ohm"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ud_Zout)
        Me.GroupBox2.Controls.Add(Me.txt_Voutpp)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txt_Voutrms)
        Me.GroupBox2.Controls.Add(Me.txt_Pout)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(408, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 142)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output parameters"
        '
        'txt_Voutpp
        '
        Me.txt_Voutpp.Enabled = False
        Me.txt_Voutpp.Location = New System.Drawing.Point(115, 81)
        Me.txt_Voutpp.Name = "txt_Voutpp"
        Me.txt_Voutpp.Size = New System.Drawing.Size(81, 20)
        Me.txt_Voutpp.TabIndex = 73
        Me.txt_Voutpp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(115, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Output Voltage pp"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(116, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Output Voltage rms"
        '
        'txt_Voutrms
        '
        Me.txt_Voutrms.Enabled = False
        Me.txt_Voutrms.Location = New System.Drawing.Point(116, 34)
        Me.txt_Voutrms.Name = "txt_Voutrms"
        Me.txt_Voutrms.Size = New System.Drawing.Size(81, 20)
        Me.txt_Voutrms.TabIndex = 70
        Me.txt_Voutrms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Pout
        '
        Me.txt_Pout.Enabled = False
        Me.txt_Pout.Location = New System.Drawing.Point(14, 81)
        Me.txt_Pout.Name = "txt_Pout"
        Me.txt_Pout.Size = New System.Drawing.Size(81, 20)
        Me.txt_Pout.TabIndex = 13
        Me.txt_Pout.Text = "0"
        Me.txt_Pout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(311, 291)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 13)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "W"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(442, 291)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "W"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(188, 291)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(18, 13)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "W"
        '
        'txt_PwrR3
        '
        Me.txt_PwrR3.BackColor = System.Drawing.SystemColors.Control
        Me.txt_PwrR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_PwrR3.Enabled = False
        Me.txt_PwrR3.Location = New System.Drawing.Point(387, 287)
        Me.txt_PwrR3.Name = "txt_PwrR3"
        Me.txt_PwrR3.Size = New System.Drawing.Size(52, 20)
        Me.txt_PwrR3.TabIndex = 77
        Me.txt_PwrR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_PwrR2
        '
        Me.txt_PwrR2.BackColor = System.Drawing.SystemColors.Control
        Me.txt_PwrR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_PwrR2.Enabled = False
        Me.txt_PwrR2.Location = New System.Drawing.Point(256, 287)
        Me.txt_PwrR2.Name = "txt_PwrR2"
        Me.txt_PwrR2.Size = New System.Drawing.Size(52, 20)
        Me.txt_PwrR2.TabIndex = 76
        Me.txt_PwrR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_PwrR1
        '
        Me.txt_PwrR1.BackColor = System.Drawing.SystemColors.Control
        Me.txt_PwrR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_PwrR1.Enabled = False
        Me.txt_PwrR1.Location = New System.Drawing.Point(133, 287)
        Me.txt_PwrR1.Name = "txt_PwrR1"
        Me.txt_PwrR1.Size = New System.Drawing.Size(52, 20)
        Me.txt_PwrR1.TabIndex = 75
        Me.txt_PwrR1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Blue
        Me.PictureBox1.Location = New System.Drawing.Point(149, 330)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(269, 2)
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Blue
        Me.PictureBox2.Location = New System.Drawing.Point(149, 311)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(2, 21)
        Me.PictureBox2.TabIndex = 79
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Blue
        Me.PictureBox3.Location = New System.Drawing.Point(282, 310)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(2, 21)
        Me.PictureBox3.TabIndex = 80
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Blue
        Me.PictureBox4.Location = New System.Drawing.Point(416, 310)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(2, 21)
        Me.PictureBox4.TabIndex = 81
        Me.PictureBox4.TabStop = False
        '
        'txt_TotAttDissipation
        '
        Me.txt_TotAttDissipation.Enabled = False
        Me.txt_TotAttDissipation.Location = New System.Drawing.Point(282, 338)
        Me.txt_TotAttDissipation.Name = "txt_TotAttDissipation"
        Me.txt_TotAttDissipation.Size = New System.Drawing.Size(81, 20)
        Me.txt_TotAttDissipation.TabIndex = 73
        Me.txt_TotAttDissipation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(197, 341)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 13)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "Total dissipation"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(365, 342)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "W"
        '
        'Clc_AttenuationMatching
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 412)
        Me.Controls.Add(Me.btn_ViewYT)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txt_TotAttDissipation)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txt_PwrR3)
        Me.Controls.Add(Me.txt_PwrR2)
        Me.Controls.Add(Me.txt_PwrR1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbl_Warning)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ud_Att)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.txt_Zout)
        Me.Controls.Add(Me.txt_Zin)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt_AttMin)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.txt_R3)
        Me.Controls.Add(Me.txt_R2)
        Me.Controls.Add(Me.txt_R1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_Pin)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_attlevel)
        Me.Controls.Add(Me.pict_Top)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_AttenuationMatching"
        Me.Text = "Attenuation and resistive impedance matching"
        CType(Me.pict_Top, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Zin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Pin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Att, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Zout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pict_Top As PictureBox
    Friend WithEvents txt_attlevel As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txt_R1 As TextBox
    Friend WithEvents txt_R2 As TextBox
    Friend WithEvents txt_R3 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txt_AttMin As TextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_Pin As TextBox
    Friend WithEvents txt_Zin As TextBox
    Friend WithEvents txt_Zout As TextBox
    Friend WithEvents btn_Calculate As Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label18 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ud_Zin As NumericUpDown
    Friend WithEvents ud_Pin As NumericUpDown
    Friend WithEvents ud_Att As NumericUpDown
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents lbl_Warning As Label
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_Vinrms As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents txt_Vinpp As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents txt_Voutpp As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_Voutrms As TextBox
    Friend WithEvents txt_Pout As TextBox
    Friend WithEvents txt_ZinEff As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents ud_Zout As NumericUpDown
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txt_PwrR3 As TextBox
    Friend WithEvents txt_PwrR2 As TextBox
    Friend WithEvents txt_PwrR1 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents txt_TotAttDissipation As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents btn_ViewYT As Button
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
End Class
