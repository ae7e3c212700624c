<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Impedance_Matching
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_Impedance_Matching))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Freq = New System.Windows.Forms.TextBox()
        Me.cbo_Range = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_RLa = New System.Windows.Forms.TextBox()
        Me.txt_RGa = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_XCa = New System.Windows.Forms.TextBox()
        Me.txt_Ca = New System.Windows.Forms.TextBox()
        Me.txt_La = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_BWa = New System.Windows.Forms.Label()
        Me.txt_BWa = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_Qa = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_XLa = New System.Windows.Forms.TextBox()
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_BWb = New System.Windows.Forms.Label()
        Me.txt_BWb = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_Qb = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_Cb = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_Lb = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_RLb = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_RGb = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt_XCb = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txt_XLb = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbl_BWc = New System.Windows.Forms.Label()
        Me.txt_BWc = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txt_Qc = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txt_Cc = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_Lc = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_RLc = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_RGc = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt_XCc = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txt_XLc = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbl_BWd = New System.Windows.Forms.Label()
        Me.txt_BWd = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txt_Qd = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txt_Cd = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_Ld = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt_RLd = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt_RGd = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txt_XCd = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txt_XLd = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(658, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 603)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(658, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 76)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(263, 507)
        Me.PictureBox2.TabIndex = 18
        Me.PictureBox2.TabStop = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(659, 3)
        Me.pict_TopBar.TabIndex = 17
        Me.pict_TopBar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(313, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Frequency"
        '
        'txt_Freq
        '
        Me.txt_Freq.BackColor = System.Drawing.Color.Lime
        Me.txt_Freq.Location = New System.Drawing.Point(376, 44)
        Me.txt_Freq.Name = "txt_Freq"
        Me.txt_Freq.Size = New System.Drawing.Size(35, 20)
        Me.txt_Freq.TabIndex = 20
        Me.txt_Freq.Text = "76"
        Me.txt_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_Range
        '
        Me.cbo_Range.BackColor = System.Drawing.Color.Lime
        Me.cbo_Range.FormattingEnabled = True
        Me.cbo_Range.Items.AddRange(New Object() {"kHz", "MHz", "GHz"})
        Me.cbo_Range.Location = New System.Drawing.Point(419, 44)
        Me.cbo_Range.Name = "cbo_Range"
        Me.cbo_Range.Size = New System.Drawing.Size(55, 21)
        Me.cbo_Range.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "RL"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "RG"
        '
        'txt_RLa
        '
        Me.txt_RLa.BackColor = System.Drawing.Color.Lime
        Me.txt_RLa.Location = New System.Drawing.Point(33, 28)
        Me.txt_RLa.Name = "txt_RLa"
        Me.txt_RLa.Size = New System.Drawing.Size(35, 20)
        Me.txt_RLa.TabIndex = 24
        Me.txt_RLa.Text = "50"
        Me.txt_RLa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_RGa
        '
        Me.txt_RGa.BackColor = System.Drawing.Color.Lime
        Me.txt_RGa.Location = New System.Drawing.Point(33, 53)
        Me.txt_RGa.Name = "txt_RGa"
        Me.txt_RGa.Size = New System.Drawing.Size(35, 20)
        Me.txt_RGa.TabIndex = 25
        Me.txt_RGa.Text = "10"
        Me.txt_RGa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(70, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Ohm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(70, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Ohm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(112, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "XC"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(112, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "XL"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(175, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Ohm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(175, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Ohm"
        '
        'txt_XCa
        '
        Me.txt_XCa.Enabled = False
        Me.txt_XCa.Location = New System.Drawing.Point(138, 53)
        Me.txt_XCa.Name = "txt_XCa"
        Me.txt_XCa.Size = New System.Drawing.Size(35, 20)
        Me.txt_XCa.TabIndex = 31
        Me.txt_XCa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Ca
        '
        Me.txt_Ca.Enabled = False
        Me.txt_Ca.Location = New System.Drawing.Point(236, 54)
        Me.txt_Ca.Name = "txt_Ca"
        Me.txt_Ca.Size = New System.Drawing.Size(57, 20)
        Me.txt_Ca.TabIndex = 37
        Me.txt_Ca.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_La
        '
        Me.txt_La.Enabled = False
        Me.txt_La.Location = New System.Drawing.Point(236, 29)
        Me.txt_La.Name = "txt_La"
        Me.txt_La.Size = New System.Drawing.Size(57, 20)
        Me.txt_La.TabIndex = 36
        Me.txt_La.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(221, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "C"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(221, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "L"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl_BWa)
        Me.GroupBox1.Controls.Add(Me.txt_BWa)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txt_Qa)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txt_Ca)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_La)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txt_RLa)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txt_RGa)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt_XCa)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txt_XLa)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(306, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(322, 117)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "A)          Low pass match, RG < RL"
        '
        'lbl_BWa
        '
        Me.lbl_BWa.AutoSize = True
        Me.lbl_BWa.Location = New System.Drawing.Point(174, 83)
        Me.lbl_BWa.Name = "lbl_BWa"
        Me.lbl_BWa.Size = New System.Drawing.Size(29, 13)
        Me.lbl_BWa.TabIndex = 44
        Me.lbl_BWa.Text = "Ohm"
        '
        'txt_BWa
        '
        Me.txt_BWa.Enabled = False
        Me.txt_BWa.Location = New System.Drawing.Point(137, 79)
        Me.txt_BWa.Name = "txt_BWa"
        Me.txt_BWa.Size = New System.Drawing.Size(35, 20)
        Me.txt_BWa.TabIndex = 43
        Me.txt_BWa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(111, 83)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "BW"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 13)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Q"
        '
        'txt_Qa
        '
        Me.txt_Qa.Enabled = False
        Me.txt_Qa.Location = New System.Drawing.Point(33, 79)
        Me.txt_Qa.Name = "txt_Qa"
        Me.txt_Qa.Size = New System.Drawing.Size(35, 20)
        Me.txt_Qa.TabIndex = 41
        Me.txt_Qa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(294, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "F"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(294, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "H"
        '
        'txt_XLa
        '
        Me.txt_XLa.Enabled = False
        Me.txt_XLa.Location = New System.Drawing.Point(138, 28)
        Me.txt_XLa.Name = "txt_XLa"
        Me.txt_XLa.Size = New System.Drawing.Size(35, 20)
        Me.txt_XLa.TabIndex = 30
        Me.txt_XLa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_Calculate
        '
        Me.btn_Calculate.Location = New System.Drawing.Point(559, 44)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.Size = New System.Drawing.Size(59, 20)
        Me.btn_Calculate.TabIndex = 41
        Me.btn_Calculate.Text = "Calculate"
        Me.btn_Calculate.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_BWb)
        Me.GroupBox2.Controls.Add(Me.txt_BWb)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txt_Qb)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txt_Cb)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txt_Lb)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txt_RLb)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.txt_RGb)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.txt_XCb)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.txt_XLb)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Location = New System.Drawing.Point(306, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(322, 117)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "B)          Low pass match, RG > RL"
        '
        'lbl_BWb
        '
        Me.lbl_BWb.AutoSize = True
        Me.lbl_BWb.Location = New System.Drawing.Point(174, 83)
        Me.lbl_BWb.Name = "lbl_BWb"
        Me.lbl_BWb.Size = New System.Drawing.Size(29, 13)
        Me.lbl_BWb.TabIndex = 44
        Me.lbl_BWb.Text = "Ohm"
        '
        'txt_BWb
        '
        Me.txt_BWb.Enabled = False
        Me.txt_BWb.Location = New System.Drawing.Point(137, 79)
        Me.txt_BWb.Name = "txt_BWb"
        Me.txt_BWb.Size = New System.Drawing.Size(35, 20)
        Me.txt_BWb.TabIndex = 43
        Me.txt_BWb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(111, 83)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 13)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "BW"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 82)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(15, 13)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Q"
        '
        'txt_Qb
        '
        Me.txt_Qb.Enabled = False
        Me.txt_Qb.Location = New System.Drawing.Point(33, 79)
        Me.txt_Qb.Name = "txt_Qb"
        Me.txt_Qb.Size = New System.Drawing.Size(35, 20)
        Me.txt_Qb.TabIndex = 41
        Me.txt_Qb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(294, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "F"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(294, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "H"
        '
        'txt_Cb
        '
        Me.txt_Cb.Enabled = False
        Me.txt_Cb.Location = New System.Drawing.Point(236, 54)
        Me.txt_Cb.Name = "txt_Cb"
        Me.txt_Cb.Size = New System.Drawing.Size(57, 20)
        Me.txt_Cb.TabIndex = 37
        Me.txt_Cb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "RL"
        '
        'txt_Lb
        '
        Me.txt_Lb.Enabled = False
        Me.txt_Lb.Location = New System.Drawing.Point(236, 29)
        Me.txt_Lb.Name = "txt_Lb"
        Me.txt_Lb.Size = New System.Drawing.Size(57, 20)
        Me.txt_Lb.TabIndex = 36
        Me.txt_Lb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 56)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "RG"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(221, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "C"
        '
        'txt_RLb
        '
        Me.txt_RLb.BackColor = System.Drawing.Color.Lime
        Me.txt_RLb.Location = New System.Drawing.Point(33, 28)
        Me.txt_RLb.Name = "txt_RLb"
        Me.txt_RLb.Size = New System.Drawing.Size(35, 20)
        Me.txt_RLb.TabIndex = 24
        Me.txt_RLb.Text = "5"
        Me.txt_RLb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(221, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "L"
        '
        'txt_RGb
        '
        Me.txt_RGb.BackColor = System.Drawing.Color.Lime
        Me.txt_RGb.Location = New System.Drawing.Point(33, 53)
        Me.txt_RGb.Name = "txt_RGb"
        Me.txt_RGb.Size = New System.Drawing.Size(35, 20)
        Me.txt_RGb.TabIndex = 25
        Me.txt_RGb.Text = "50"
        Me.txt_RGb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(175, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 13)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Ohm"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(70, 57)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "Ohm"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(175, 57)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "Ohm"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(70, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "Ohm"
        '
        'txt_XCb
        '
        Me.txt_XCb.Enabled = False
        Me.txt_XCb.Location = New System.Drawing.Point(138, 53)
        Me.txt_XCb.Name = "txt_XCb"
        Me.txt_XCb.Size = New System.Drawing.Size(35, 20)
        Me.txt_XCb.TabIndex = 31
        Me.txt_XCb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(112, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 13)
        Me.Label29.TabIndex = 28
        Me.Label29.Text = "XL"
        '
        'txt_XLb
        '
        Me.txt_XLb.Enabled = False
        Me.txt_XLb.Location = New System.Drawing.Point(138, 28)
        Me.txt_XLb.Name = "txt_XLb"
        Me.txt_XLb.Size = New System.Drawing.Size(35, 20)
        Me.txt_XLb.TabIndex = 30
        Me.txt_XLb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(112, 57)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(21, 13)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "XC"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbl_BWc)
        Me.GroupBox3.Controls.Add(Me.txt_BWc)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.txt_Qc)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.txt_Cc)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.txt_Lc)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.txt_RLc)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.txt_RGc)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.txt_XCc)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.txt_XLc)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Location = New System.Drawing.Point(306, 336)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(322, 117)
        Me.GroupBox3.TabIndex = 46
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "C)          High pass match, RG < RL"
        '
        'lbl_BWc
        '
        Me.lbl_BWc.AutoSize = True
        Me.lbl_BWc.Location = New System.Drawing.Point(174, 83)
        Me.lbl_BWc.Name = "lbl_BWc"
        Me.lbl_BWc.Size = New System.Drawing.Size(29, 13)
        Me.lbl_BWc.TabIndex = 44
        Me.lbl_BWc.Text = "Ohm"
        '
        'txt_BWc
        '
        Me.txt_BWc.Enabled = False
        Me.txt_BWc.Location = New System.Drawing.Point(137, 79)
        Me.txt_BWc.Name = "txt_BWc"
        Me.txt_BWc.Size = New System.Drawing.Size(35, 20)
        Me.txt_BWc.TabIndex = 43
        Me.txt_BWc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(111, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 13)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "BW"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 82)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 13)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "Q"
        '
        'txt_Qc
        '
        Me.txt_Qc.Enabled = False
        Me.txt_Qc.Location = New System.Drawing.Point(33, 79)
        Me.txt_Qc.Name = "txt_Qc"
        Me.txt_Qc.Size = New System.Drawing.Size(35, 20)
        Me.txt_Qc.TabIndex = 41
        Me.txt_Qc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(294, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 39
        Me.Label33.Text = "F"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(294, 33)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 13)
        Me.Label34.TabIndex = 38
        Me.Label34.Text = "H"
        '
        'txt_Cc
        '
        Me.txt_Cc.Enabled = False
        Me.txt_Cc.Location = New System.Drawing.Point(236, 54)
        Me.txt_Cc.Name = "txt_Cc"
        Me.txt_Cc.Size = New System.Drawing.Size(57, 20)
        Me.txt_Cc.TabIndex = 37
        Me.txt_Cc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 31)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(21, 13)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "RL"
        '
        'txt_Lc
        '
        Me.txt_Lc.Enabled = False
        Me.txt_Lc.Location = New System.Drawing.Point(236, 29)
        Me.txt_Lc.Name = "txt_Lc"
        Me.txt_Lc.Size = New System.Drawing.Size(57, 20)
        Me.txt_Lc.TabIndex = 36
        Me.txt_Lc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "RG"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(221, 58)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 13)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "C"
        '
        'txt_RLc
        '
        Me.txt_RLc.BackColor = System.Drawing.Color.Lime
        Me.txt_RLc.Location = New System.Drawing.Point(33, 28)
        Me.txt_RLc.Name = "txt_RLc"
        Me.txt_RLc.Size = New System.Drawing.Size(35, 20)
        Me.txt_RLc.TabIndex = 24
        Me.txt_RLc.Text = "50"
        Me.txt_RLc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(221, 33)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(13, 13)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "L"
        '
        'txt_RGc
        '
        Me.txt_RGc.BackColor = System.Drawing.Color.Lime
        Me.txt_RGc.Location = New System.Drawing.Point(33, 53)
        Me.txt_RGc.Name = "txt_RGc"
        Me.txt_RGc.Size = New System.Drawing.Size(35, 20)
        Me.txt_RGc.TabIndex = 25
        Me.txt_RGc.Text = "10"
        Me.txt_RGc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(175, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 13)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "Ohm"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(70, 57)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 13)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Ohm"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(175, 57)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 13)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "Ohm"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(70, 32)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 13)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "Ohm"
        '
        'txt_XCc
        '
        Me.txt_XCc.Enabled = False
        Me.txt_XCc.Location = New System.Drawing.Point(138, 53)
        Me.txt_XCc.Name = "txt_XCc"
        Me.txt_XCc.Size = New System.Drawing.Size(35, 20)
        Me.txt_XCc.TabIndex = 31
        Me.txt_XCc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(112, 32)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(20, 13)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "XL"
        '
        'txt_XLc
        '
        Me.txt_XLc.Enabled = False
        Me.txt_XLc.Location = New System.Drawing.Point(138, 28)
        Me.txt_XLc.Name = "txt_XLc"
        Me.txt_XLc.Size = New System.Drawing.Size(35, 20)
        Me.txt_XLc.TabIndex = 30
        Me.txt_XLc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(112, 57)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 13)
        Me.Label44.TabIndex = 29
        Me.Label44.Text = "XC"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lbl_BWd)
        Me.GroupBox4.Controls.Add(Me.txt_BWd)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.txt_Qd)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.txt_Cd)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.txt_Ld)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.txt_RLd)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.txt_RGd)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.txt_XCd)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.txt_XLd)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Location = New System.Drawing.Point(306, 470)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(322, 117)
        Me.GroupBox4.TabIndex = 47
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "D)          High pass match, RG > RL"
        '
        'lbl_BWd
        '
        Me.lbl_BWd.AutoSize = True
        Me.lbl_BWd.Location = New System.Drawing.Point(174, 83)
        Me.lbl_BWd.Name = "lbl_BWd"
        Me.lbl_BWd.Size = New System.Drawing.Size(29, 13)
        Me.lbl_BWd.TabIndex = 44
        Me.lbl_BWd.Text = "Ohm"
        '
        'txt_BWd
        '
        Me.txt_BWd.Enabled = False
        Me.txt_BWd.Location = New System.Drawing.Point(137, 79)
        Me.txt_BWd.Name = "txt_BWd"
        Me.txt_BWd.Size = New System.Drawing.Size(35, 20)
        Me.txt_BWd.TabIndex = 43
        Me.txt_BWd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(111, 83)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 42
        Me.Label46.Text = "BW"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 82)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(15, 13)
        Me.Label47.TabIndex = 40
        Me.Label47.Text = "Q"
        '
        'txt_Qd
        '
        Me.txt_Qd.Enabled = False
        Me.txt_Qd.Location = New System.Drawing.Point(33, 79)
        Me.txt_Qd.Name = "txt_Qd"
        Me.txt_Qd.Size = New System.Drawing.Size(35, 20)
        Me.txt_Qd.TabIndex = 41
        Me.txt_Qd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(294, 58)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 39
        Me.Label48.Text = "F"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(294, 33)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(15, 13)
        Me.Label49.TabIndex = 38
        Me.Label49.Text = "H"
        '
        'txt_Cd
        '
        Me.txt_Cd.Enabled = False
        Me.txt_Cd.Location = New System.Drawing.Point(236, 54)
        Me.txt_Cd.Name = "txt_Cd"
        Me.txt_Cd.Size = New System.Drawing.Size(57, 20)
        Me.txt_Cd.TabIndex = 37
        Me.txt_Cd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 31)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 13)
        Me.Label50.TabIndex = 22
        Me.Label50.Text = "RL"
        '
        'txt_Ld
        '
        Me.txt_Ld.Enabled = False
        Me.txt_Ld.Location = New System.Drawing.Point(236, 29)
        Me.txt_Ld.Name = "txt_Ld"
        Me.txt_Ld.Size = New System.Drawing.Size(57, 20)
        Me.txt_Ld.TabIndex = 36
        Me.txt_Ld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(10, 56)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(23, 13)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "RG"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(221, 58)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(14, 13)
        Me.Label52.TabIndex = 35
        Me.Label52.Text = "C"
        '
        'txt_RLd
        '
        Me.txt_RLd.BackColor = System.Drawing.Color.Lime
        Me.txt_RLd.Location = New System.Drawing.Point(33, 28)
        Me.txt_RLd.Name = "txt_RLd"
        Me.txt_RLd.Size = New System.Drawing.Size(35, 20)
        Me.txt_RLd.TabIndex = 24
        Me.txt_RLd.Text = "5"
        Me.txt_RLd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(221, 33)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 34
        Me.Label53.Text = "L"
        '
        'txt_RGd
        '
        Me.txt_RGd.BackColor = System.Drawing.Color.Lime
        Me.txt_RGd.Location = New System.Drawing.Point(33, 53)
        Me.txt_RGd.Name = "txt_RGd"
        Me.txt_RGd.Size = New System.Drawing.Size(35, 20)
        Me.txt_RGd.TabIndex = 25
        Me.txt_RGd.Text = "50"
        Me.txt_RGd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(175, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 13)
        Me.Label54.TabIndex = 33
        Me.Label54.Text = "Ohm"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(70, 57)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 13)
        Me.Label55.TabIndex = 26
        Me.Label55.Text = "Ohm"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(175, 57)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 13)
        Me.Label56.TabIndex = 32
        Me.Label56.Text = "Ohm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(70, 32)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 13)
        Me.Label57.TabIndex = 27
        Me.Label57.Text = "Ohm"
        '
        'txt_XCd
        '
        Me.txt_XCd.Enabled = False
        Me.txt_XCd.Location = New System.Drawing.Point(138, 53)
        Me.txt_XCd.Name = "txt_XCd"
        Me.txt_XCd.Size = New System.Drawing.Size(35, 20)
        Me.txt_XCd.TabIndex = 31
        Me.txt_XCd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(112, 32)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 13)
        Me.Label58.TabIndex = 28
        Me.Label58.Text = "XL"
        '
        'txt_XLd
        '
        Me.txt_XLd.Enabled = False
        Me.txt_XLd.Location = New System.Drawing.Point(138, 28)
        Me.txt_XLd.Name = "txt_XLd"
        Me.txt_XLd.Size = New System.Drawing.Size(35, 20)
        Me.txt_XLd.TabIndex = 30
        Me.txt_XLd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(112, 57)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(21, 13)
        Me.Label59.TabIndex = 29
        Me.Label59.Text = "XC"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(12, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(268, 13)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "Input data ONLY in the GREEN marked fields." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_Impedance_Matching
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(658, 625)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.cbo_Range)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txt_Freq)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_Impedance_Matching"
        Me.Text = "Impedance L-Matching"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Freq As System.Windows.Forms.TextBox
    Friend WithEvents cbo_Range As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_RLa As System.Windows.Forms.TextBox
    Friend WithEvents txt_RGa As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_XCa As System.Windows.Forms.TextBox
    Friend WithEvents txt_Ca As System.Windows.Forms.TextBox
    Friend WithEvents txt_La As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_BWa As System.Windows.Forms.Label
    Friend WithEvents txt_BWa As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_Qa As System.Windows.Forms.TextBox
    Friend WithEvents txt_XLa As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_BWb As System.Windows.Forms.Label
    Friend WithEvents txt_BWb As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_Qb As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txt_Cb As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt_Lb As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txt_RLb As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txt_RGb As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txt_XCb As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txt_XLb As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_BWc As System.Windows.Forms.Label
    Friend WithEvents txt_BWc As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txt_Qc As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txt_Cc As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txt_Lc As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txt_RLc As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txt_RGc As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt_XCc As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txt_XLc As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_BWd As System.Windows.Forms.Label
    Friend WithEvents txt_BWd As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt_Qd As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txt_Cd As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txt_Ld As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txt_RLd As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txt_RGd As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txt_XCd As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txt_XLd As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
