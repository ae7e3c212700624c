<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_CascadedNF
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_CascadedNF))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbo_Stages = New System.Windows.Forms.ComboBox()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_Gtot = New System.Windows.Forms.TextBox()
        Me.txt_NFtot = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ud_IP1 = New System.Windows.Forms.NumericUpDown()
        Me.ud_1dB1 = New System.Windows.Forms.NumericUpDown()
        Me.ud_NF1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.ud_G1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ud_IP2 = New System.Windows.Forms.NumericUpDown()
        Me.ud_1dB2 = New System.Windows.Forms.NumericUpDown()
        Me.ud_NF2 = New System.Windows.Forms.NumericUpDown()
        Me.ud_G2 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ud_IP3 = New System.Windows.Forms.NumericUpDown()
        Me.ud_1dB3 = New System.Windows.Forms.NumericUpDown()
        Me.ud_NF3 = New System.Windows.Forms.NumericUpDown()
        Me.ud_G3 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ud_IP4 = New System.Windows.Forms.NumericUpDown()
        Me.ud_1dB4 = New System.Windows.Forms.NumericUpDown()
        Me.ud_NF4 = New System.Windows.Forms.NumericUpDown()
        Me.ud_G4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ud_IP5 = New System.Windows.Forms.NumericUpDown()
        Me.ud_1dB5 = New System.Windows.Forms.NumericUpDown()
        Me.ud_NF5 = New System.Windows.Forms.NumericUpDown()
        Me.ud_G5 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ud_IP6 = New System.Windows.Forms.NumericUpDown()
        Me.ud_1dB6 = New System.Windows.Forms.NumericUpDown()
        Me.ud_NF6 = New System.Windows.Forms.NumericUpDown()
        Me.ud_G6 = New System.Windows.Forms.NumericUpDown()
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pict_Top = New System.Windows.Forms.PictureBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.txt_IPtot = New System.Windows.Forms.TextBox()
        Me.txt_P1dBtot = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ud_IP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_1dB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_G1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ud_IP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_1dB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_G2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ud_IP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_1dB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_G3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ud_IP4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_1dB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_G4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ud_IP5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_1dB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_G5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ud_IP6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_1dB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_G6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_Top, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbo_Stages
        '
        Me.cbo_Stages.AutoCompleteCustomSource.AddRange(New String() {"1", "2", "3", "4", "5", "6"})
        Me.cbo_Stages.FormattingEnabled = True
        Me.cbo_Stages.Items.AddRange(New Object() {"2", "3", "4", "5", "6"})
        Me.cbo_Stages.Location = New System.Drawing.Point(44, 106)
        Me.cbo_Stages.Name = "cbo_Stages"
        Me.cbo_Stages.Size = New System.Drawing.Size(31, 21)
        Me.cbo_Stages.TabIndex = 76
        Me.cbo_Stages.Text = "2"
        Me.ToolTip1.SetToolTip(Me.cbo_Stages, "Select the number of stages in the cascade." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Free Trial version 2 stag" & _
        "es max." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pro Edition 6 stages.")
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 317)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(869, 22)
        Me.StatusStrip1.TabIndex = 35
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(869, 24)
        Me.MenuStrip1.TabIndex = 33
        Me.MenuStrip1.Text = "MenuStrip1"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 182)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Gain"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Noise"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(89, 209)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 13)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "dB"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(88, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "dB"
        '
        'txt_Gtot
        '
        Me.txt_Gtot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Gtot.Enabled = False
        Me.txt_Gtot.Location = New System.Drawing.Point(49, 179)
        Me.txt_Gtot.Name = "txt_Gtot"
        Me.txt_Gtot.Size = New System.Drawing.Size(39, 20)
        Me.txt_Gtot.TabIndex = 73
        Me.txt_Gtot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_NFtot
        '
        Me.txt_NFtot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_NFtot.Enabled = False
        Me.txt_NFtot.Location = New System.Drawing.Point(49, 205)
        Me.txt_NFtot.Name = "txt_NFtot"
        Me.txt_NFtot.Size = New System.Drawing.Size(39, 20)
        Me.txt_NFtot.TabIndex = 74
        Me.txt_NFtot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 109)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Stages"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.ud_IP1)
        Me.GroupBox1.Controls.Add(Me.ud_1dB1)
        Me.GroupBox1.Controls.Add(Me.ud_NF1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox1.Controls.Add(Me.ud_G1)
        Me.GroupBox1.Location = New System.Drawing.Point(125, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(108, 131)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stage1"
        '
        'ud_IP1
        '
        Me.ud_IP1.DecimalPlaces = 1
        Me.ud_IP1.Location = New System.Drawing.Point(6, 99)
        Me.ud_IP1.Name = "ud_IP1"
        Me.ud_IP1.Size = New System.Drawing.Size(53, 20)
        Me.ud_IP1.TabIndex = 99
        Me.ud_IP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_IP1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ud_1dB1
        '
        Me.ud_1dB1.DecimalPlaces = 1
        Me.ud_1dB1.Location = New System.Drawing.Point(6, 73)
        Me.ud_1dB1.Name = "ud_1dB1"
        Me.ud_1dB1.Size = New System.Drawing.Size(53, 20)
        Me.ud_1dB1.TabIndex = 98
        Me.ud_1dB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_1dB1.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ud_NF1
        '
        Me.ud_NF1.DecimalPlaces = 1
        Me.ud_NF1.Location = New System.Drawing.Point(6, 46)
        Me.ud_NF1.Name = "ud_NF1"
        Me.ud_NF1.Size = New System.Drawing.Size(53, 20)
        Me.ud_NF1.TabIndex = 92
        Me.ud_NF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_NF1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DecimalPlaces = 1
        Me.NumericUpDown2.Location = New System.Drawing.Point(6, 46)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown2.TabIndex = 93
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.DecimalPlaces = 1
        Me.NumericUpDown3.Location = New System.Drawing.Point(6, 46)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown3.TabIndex = 94
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.DecimalPlaces = 1
        Me.NumericUpDown4.Location = New System.Drawing.Point(6, 46)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown4.TabIndex = 95
        Me.NumericUpDown4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown4.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.DecimalPlaces = 1
        Me.NumericUpDown5.Location = New System.Drawing.Point(6, 46)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown5.TabIndex = 96
        Me.NumericUpDown5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown5.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.DecimalPlaces = 1
        Me.NumericUpDown6.Location = New System.Drawing.Point(6, 46)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown6.TabIndex = 97
        Me.NumericUpDown6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown6.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ud_G1
        '
        Me.ud_G1.DecimalPlaces = 1
        Me.ud_G1.Location = New System.Drawing.Point(6, 20)
        Me.ud_G1.Name = "ud_G1"
        Me.ud_G1.Size = New System.Drawing.Size(53, 20)
        Me.ud_G1.TabIndex = 86
        Me.ud_G1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_G1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.ud_IP2)
        Me.GroupBox2.Controls.Add(Me.ud_1dB2)
        Me.GroupBox2.Controls.Add(Me.ud_NF2)
        Me.GroupBox2.Controls.Add(Me.ud_G2)
        Me.GroupBox2.Location = New System.Drawing.Point(246, 159)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(108, 131)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Stage2"
        '
        'ud_IP2
        '
        Me.ud_IP2.DecimalPlaces = 1
        Me.ud_IP2.Location = New System.Drawing.Point(6, 98)
        Me.ud_IP2.Name = "ud_IP2"
        Me.ud_IP2.Size = New System.Drawing.Size(53, 20)
        Me.ud_IP2.TabIndex = 90
        Me.ud_IP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_IP2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ud_1dB2
        '
        Me.ud_1dB2.DecimalPlaces = 1
        Me.ud_1dB2.Location = New System.Drawing.Point(6, 72)
        Me.ud_1dB2.Name = "ud_1dB2"
        Me.ud_1dB2.Size = New System.Drawing.Size(53, 20)
        Me.ud_1dB2.TabIndex = 89
        Me.ud_1dB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_1dB2.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ud_NF2
        '
        Me.ud_NF2.DecimalPlaces = 1
        Me.ud_NF2.Location = New System.Drawing.Point(6, 46)
        Me.ud_NF2.Name = "ud_NF2"
        Me.ud_NF2.Size = New System.Drawing.Size(53, 20)
        Me.ud_NF2.TabIndex = 88
        Me.ud_NF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_NF2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_G2
        '
        Me.ud_G2.DecimalPlaces = 1
        Me.ud_G2.Location = New System.Drawing.Point(6, 20)
        Me.ud_G2.Name = "ud_G2"
        Me.ud_G2.Size = New System.Drawing.Size(53, 20)
        Me.ud_G2.TabIndex = 87
        Me.ud_G2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_G2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox3.Controls.Add(Me.ud_IP3)
        Me.GroupBox3.Controls.Add(Me.ud_1dB3)
        Me.GroupBox3.Controls.Add(Me.ud_NF3)
        Me.GroupBox3.Controls.Add(Me.ud_G3)
        Me.GroupBox3.Location = New System.Drawing.Point(368, 159)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(108, 131)
        Me.GroupBox3.TabIndex = 78
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Stage3"
        '
        'ud_IP3
        '
        Me.ud_IP3.DecimalPlaces = 1
        Me.ud_IP3.Location = New System.Drawing.Point(6, 98)
        Me.ud_IP3.Name = "ud_IP3"
        Me.ud_IP3.Size = New System.Drawing.Size(53, 20)
        Me.ud_IP3.TabIndex = 91
        Me.ud_IP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_IP3.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ud_1dB3
        '
        Me.ud_1dB3.DecimalPlaces = 1
        Me.ud_1dB3.Location = New System.Drawing.Point(6, 73)
        Me.ud_1dB3.Name = "ud_1dB3"
        Me.ud_1dB3.Size = New System.Drawing.Size(53, 20)
        Me.ud_1dB3.TabIndex = 90
        Me.ud_1dB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_1dB3.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ud_NF3
        '
        Me.ud_NF3.DecimalPlaces = 1
        Me.ud_NF3.Location = New System.Drawing.Point(6, 46)
        Me.ud_NF3.Name = "ud_NF3"
        Me.ud_NF3.Size = New System.Drawing.Size(53, 20)
        Me.ud_NF3.TabIndex = 89
        Me.ud_NF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_NF3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_G3
        '
        Me.ud_G3.DecimalPlaces = 1
        Me.ud_G3.Location = New System.Drawing.Point(6, 20)
        Me.ud_G3.Name = "ud_G3"
        Me.ud_G3.Size = New System.Drawing.Size(53, 20)
        Me.ud_G3.TabIndex = 88
        Me.ud_G3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_G3.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.ud_IP4)
        Me.GroupBox4.Controls.Add(Me.ud_1dB4)
        Me.GroupBox4.Controls.Add(Me.ud_NF4)
        Me.GroupBox4.Controls.Add(Me.ud_G4)
        Me.GroupBox4.Location = New System.Drawing.Point(490, 159)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(108, 131)
        Me.GroupBox4.TabIndex = 78
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Stage4"
        '
        'ud_IP4
        '
        Me.ud_IP4.DecimalPlaces = 1
        Me.ud_IP4.Location = New System.Drawing.Point(6, 98)
        Me.ud_IP4.Name = "ud_IP4"
        Me.ud_IP4.Size = New System.Drawing.Size(53, 20)
        Me.ud_IP4.TabIndex = 93
        Me.ud_IP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_IP4.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ud_1dB4
        '
        Me.ud_1dB4.DecimalPlaces = 1
        Me.ud_1dB4.Location = New System.Drawing.Point(6, 72)
        Me.ud_1dB4.Name = "ud_1dB4"
        Me.ud_1dB4.Size = New System.Drawing.Size(53, 20)
        Me.ud_1dB4.TabIndex = 92
        Me.ud_1dB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_1dB4.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ud_NF4
        '
        Me.ud_NF4.DecimalPlaces = 1
        Me.ud_NF4.Location = New System.Drawing.Point(6, 46)
        Me.ud_NF4.Name = "ud_NF4"
        Me.ud_NF4.Size = New System.Drawing.Size(53, 20)
        Me.ud_NF4.TabIndex = 90
        Me.ud_NF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_NF4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_G4
        '
        Me.ud_G4.DecimalPlaces = 1
        Me.ud_G4.Location = New System.Drawing.Point(6, 20)
        Me.ud_G4.Name = "ud_G4"
        Me.ud_G4.Size = New System.Drawing.Size(53, 20)
        Me.ud_G4.TabIndex = 89
        Me.ud_G4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_G4.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.ud_IP5)
        Me.GroupBox5.Controls.Add(Me.ud_1dB5)
        Me.GroupBox5.Controls.Add(Me.ud_NF5)
        Me.GroupBox5.Controls.Add(Me.ud_G5)
        Me.GroupBox5.Location = New System.Drawing.Point(611, 159)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(108, 131)
        Me.GroupBox5.TabIndex = 78
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Stage5"
        '
        'ud_IP5
        '
        Me.ud_IP5.DecimalPlaces = 1
        Me.ud_IP5.Location = New System.Drawing.Point(6, 98)
        Me.ud_IP5.Name = "ud_IP5"
        Me.ud_IP5.Size = New System.Drawing.Size(53, 20)
        Me.ud_IP5.TabIndex = 93
        Me.ud_IP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_IP5.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ud_1dB5
        '
        Me.ud_1dB5.DecimalPlaces = 1
        Me.ud_1dB5.Location = New System.Drawing.Point(6, 72)
        Me.ud_1dB5.Name = "ud_1dB5"
        Me.ud_1dB5.Size = New System.Drawing.Size(53, 20)
        Me.ud_1dB5.TabIndex = 92
        Me.ud_1dB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_1dB5.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ud_NF5
        '
        Me.ud_NF5.DecimalPlaces = 1
        Me.ud_NF5.Location = New System.Drawing.Point(6, 46)
        Me.ud_NF5.Name = "ud_NF5"
        Me.ud_NF5.Size = New System.Drawing.Size(53, 20)
        Me.ud_NF5.TabIndex = 91
        Me.ud_NF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_NF5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_G5
        '
        Me.ud_G5.DecimalPlaces = 1
        Me.ud_G5.Location = New System.Drawing.Point(6, 20)
        Me.ud_G5.Name = "ud_G5"
        Me.ud_G5.Size = New System.Drawing.Size(53, 20)
        Me.ud_G5.TabIndex = 90
        Me.ud_G5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_G5.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox6.Controls.Add(Me.ud_IP6)
        Me.GroupBox6.Controls.Add(Me.ud_1dB6)
        Me.GroupBox6.Controls.Add(Me.ud_NF6)
        Me.GroupBox6.Controls.Add(Me.ud_G6)
        Me.GroupBox6.Location = New System.Drawing.Point(733, 159)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(108, 131)
        Me.GroupBox6.TabIndex = 78
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Stage6"
        '
        'ud_IP6
        '
        Me.ud_IP6.DecimalPlaces = 1
        Me.ud_IP6.Location = New System.Drawing.Point(6, 98)
        Me.ud_IP6.Name = "ud_IP6"
        Me.ud_IP6.Size = New System.Drawing.Size(53, 20)
        Me.ud_IP6.TabIndex = 94
        Me.ud_IP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_IP6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ud_1dB6
        '
        Me.ud_1dB6.DecimalPlaces = 1
        Me.ud_1dB6.Location = New System.Drawing.Point(6, 72)
        Me.ud_1dB6.Name = "ud_1dB6"
        Me.ud_1dB6.Size = New System.Drawing.Size(53, 20)
        Me.ud_1dB6.TabIndex = 93
        Me.ud_1dB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_1dB6.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'ud_NF6
        '
        Me.ud_NF6.DecimalPlaces = 1
        Me.ud_NF6.Location = New System.Drawing.Point(6, 47)
        Me.ud_NF6.Name = "ud_NF6"
        Me.ud_NF6.Size = New System.Drawing.Size(53, 20)
        Me.ud_NF6.TabIndex = 92
        Me.ud_NF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_NF6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_G6
        '
        Me.ud_G6.DecimalPlaces = 1
        Me.ud_G6.Location = New System.Drawing.Point(6, 20)
        Me.ud_G6.Name = "ud_G6"
        Me.ud_G6.Size = New System.Drawing.Size(53, 20)
        Me.ud_G6.TabIndex = 91
        Me.ud_G6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_G6.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'btn_Calculate
        '
        Me.btn_Calculate.Location = New System.Drawing.Point(5, 38)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.Size = New System.Drawing.Size(68, 27)
        Me.btn_Calculate.TabIndex = 79
        Me.btn_Calculate.Text = "Calculate"
        Me.btn_Calculate.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "IP3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 234)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "P1dB"
        '
        'pict_Top
        '
        Me.pict_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pict_Top.Image = CType(resources.GetObject("pict_Top.Image"), System.Drawing.Image)
        Me.pict_Top.Location = New System.Drawing.Point(79, 38)
        Me.pict_Top.Name = "pict_Top"
        Me.pict_Top.Size = New System.Drawing.Size(784, 115)
        Me.pict_Top.TabIndex = 36
        Me.pict_Top.TabStop = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(867, 3)
        Me.pict_TopBar.TabIndex = 34
        Me.pict_TopBar.TabStop = False
        '
        'txt_IPtot
        '
        Me.txt_IPtot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_IPtot.Enabled = False
        Me.txt_IPtot.Location = New System.Drawing.Point(49, 257)
        Me.txt_IPtot.Name = "txt_IPtot"
        Me.txt_IPtot.Size = New System.Drawing.Size(39, 20)
        Me.txt_IPtot.TabIndex = 85
        Me.txt_IPtot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_P1dBtot
        '
        Me.txt_P1dBtot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_P1dBtot.Enabled = False
        Me.txt_P1dBtot.Location = New System.Drawing.Point(49, 231)
        Me.txt_P1dBtot.Name = "txt_P1dBtot"
        Me.txt_P1dBtot.Size = New System.Drawing.Size(39, 20)
        Me.txt_P1dBtot.TabIndex = 84
        Me.txt_P1dBtot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(88, 235)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "dBm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(89, 261)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "dBm"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(732, 302)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 12)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Last update 2-Feb-2024"
        '
        'Clc_CascadedNF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(869, 339)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txt_IPtot)
        Me.Controls.Add(Me.txt_P1dBtot)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cbo_Stages)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt_NFtot)
        Me.Controls.Add(Me.txt_Gtot)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_Top)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_CascadedNF"
        Me.Text = "Cascaded gain, noise factor, P1dB and IP3"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ud_IP1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_1dB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_G1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.ud_IP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_1dB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_G2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ud_IP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_1dB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_G3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.ud_IP4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_1dB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_G4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.ud_IP5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_1dB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_G5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.ud_IP6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_1dB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_G6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_Top, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents pict_Top As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_Gtot As System.Windows.Forms.TextBox
    Friend WithEvents txt_NFtot As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cbo_Stages As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_IPtot As System.Windows.Forms.TextBox
    Friend WithEvents txt_P1dBtot As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ud_G1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_IP1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_1dB1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_NF1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_IP2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_1dB2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_NF2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_G2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_IP3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_1dB3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_NF3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_G3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_IP4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_1dB4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_NF4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_G4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_IP5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_1dB5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_NF5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_G5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_IP6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_1dB6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_NF6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_G6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
End Class
