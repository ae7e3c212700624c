<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SliderTools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SliderTools))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbo_Power = New System.Windows.Forms.ComboBox()
        Me.hscrl_Power = New System.Windows.Forms.HScrollBar()
        Me.txt_uW = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_mW = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_W = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_dBuW = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_dBmW = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_dBW = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbo_Impedance = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_dBV = New System.Windows.Forms.TextBox()
        Me.txt_dBmV = New System.Windows.Forms.TextBox()
        Me.txt_dBuV = New System.Windows.Forms.TextBox()
        Me.txt_V = New System.Windows.Forms.TextBox()
        Me.txt_mV = New System.Windows.Forms.TextBox()
        Me.txt_uV = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.hscrl_Impedance = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_Impedance = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_dBA = New System.Windows.Forms.TextBox()
        Me.txt_dBmA = New System.Windows.Forms.TextBox()
        Me.txt_dBuA = New System.Windows.Forms.TextBox()
        Me.txt_A = New System.Windows.Forms.TextBox()
        Me.txt_mA = New System.Windows.Forms.TextBox()
        Me.txt_uA = New System.Windows.Forms.TextBox()
        Me.lbl_Level = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 291)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(729, 22)
        Me.StatusStrip1.TabIndex = 33
        Me.StatusStrip1.Text = "StatusStrip1"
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(729, 24)
        Me.MenuStrip1.TabIndex = 32
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(730, 3)
        Me.pict_TopBar.TabIndex = 34
        Me.pict_TopBar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(136, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Scroll to set power level."
        '
        'cbo_Power
        '
        Me.cbo_Power.FormattingEnabled = True
        Me.cbo_Power.Items.AddRange(New Object() {"uW", "mW", "W", "dBuW", "dBmW", "dBW"})
        Me.cbo_Power.Location = New System.Drawing.Point(71, 39)
        Me.cbo_Power.Name = "cbo_Power"
        Me.cbo_Power.Size = New System.Drawing.Size(59, 21)
        Me.cbo_Power.TabIndex = 36
        '
        'hscrl_Power
        '
        Me.hscrl_Power.Location = New System.Drawing.Point(139, 43)
        Me.hscrl_Power.Maximum = 999
        Me.hscrl_Power.Minimum = 1
        Me.hscrl_Power.Name = "hscrl_Power"
        Me.hscrl_Power.Size = New System.Drawing.Size(194, 19)
        Me.hscrl_Power.TabIndex = 37
        Me.hscrl_Power.Value = 1
        '
        'txt_uW
        '
        Me.txt_uW.BackColor = System.Drawing.Color.White
        Me.txt_uW.Enabled = False
        Me.txt_uW.Location = New System.Drawing.Point(357, 42)
        Me.txt_uW.Name = "txt_uW"
        Me.txt_uW.Size = New System.Drawing.Size(52, 20)
        Me.txt_uW.TabIndex = 38
        Me.txt_uW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(364, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "uW"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(418, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "mW"
        '
        'txt_mW
        '
        Me.txt_mW.Enabled = False
        Me.txt_mW.Location = New System.Drawing.Point(411, 42)
        Me.txt_mW.Name = "txt_mW"
        Me.txt_mW.Size = New System.Drawing.Size(52, 20)
        Me.txt_mW.TabIndex = 40
        Me.txt_mW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(472, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "W"
        '
        'txt_W
        '
        Me.txt_W.Enabled = False
        Me.txt_W.Location = New System.Drawing.Point(465, 42)
        Me.txt_W.Name = "txt_W"
        Me.txt_W.Size = New System.Drawing.Size(52, 20)
        Me.txt_W.TabIndex = 42
        Me.txt_W.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(634, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "dBuW"
        '
        'txt_dBuW
        '
        Me.txt_dBuW.Enabled = False
        Me.txt_dBuW.Location = New System.Drawing.Point(627, 42)
        Me.txt_dBuW.Name = "txt_dBuW"
        Me.txt_dBuW.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBuW.TabIndex = 44
        Me.txt_dBuW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(580, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "dBmW"
        '
        'txt_dBmW
        '
        Me.txt_dBmW.Enabled = False
        Me.txt_dBmW.Location = New System.Drawing.Point(573, 42)
        Me.txt_dBmW.Name = "txt_dBmW"
        Me.txt_dBmW.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBmW.TabIndex = 46
        Me.txt_dBmW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(526, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "dBW"
        '
        'txt_dBW
        '
        Me.txt_dBW.Enabled = False
        Me.txt_dBW.Location = New System.Drawing.Point(519, 42)
        Me.txt_dBW.Name = "txt_dBW"
        Me.txt_dBW.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBW.TabIndex = 48
        Me.txt_dBW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Impedance"
        '
        'cbo_Impedance
        '
        Me.cbo_Impedance.FormattingEnabled = True
        Me.cbo_Impedance.Items.AddRange(New Object() {"50", "75", "150", "300"})
        Me.cbo_Impedance.Location = New System.Drawing.Point(71, 70)
        Me.cbo_Impedance.Name = "cbo_Impedance"
        Me.cbo_Impedance.Size = New System.Drawing.Size(59, 21)
        Me.cbo_Impedance.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Power Unit"
        '
        'txt_dBV
        '
        Me.txt_dBV.Location = New System.Drawing.Point(279, 36)
        Me.txt_dBV.Name = "txt_dBV"
        Me.txt_dBV.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBV.TabIndex = 58
        Me.txt_dBV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_dBmV
        '
        Me.txt_dBmV.Location = New System.Drawing.Point(225, 36)
        Me.txt_dBmV.Name = "txt_dBmV"
        Me.txt_dBmV.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBmV.TabIndex = 57
        Me.txt_dBmV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_dBuV
        '
        Me.txt_dBuV.Location = New System.Drawing.Point(171, 36)
        Me.txt_dBuV.Name = "txt_dBuV"
        Me.txt_dBuV.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBuV.TabIndex = 56
        Me.txt_dBuV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_V
        '
        Me.txt_V.Location = New System.Drawing.Point(117, 36)
        Me.txt_V.Name = "txt_V"
        Me.txt_V.Size = New System.Drawing.Size(52, 20)
        Me.txt_V.TabIndex = 55
        Me.txt_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_mV
        '
        Me.txt_mV.Location = New System.Drawing.Point(63, 36)
        Me.txt_mV.Name = "txt_mV"
        Me.txt_mV.Size = New System.Drawing.Size(52, 20)
        Me.txt_mV.TabIndex = 54
        Me.txt_mV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_uV
        '
        Me.txt_uV.Location = New System.Drawing.Point(9, 36)
        Me.txt_uV.Name = "txt_uV"
        Me.txt_uV.Size = New System.Drawing.Size(52, 20)
        Me.txt_uV.TabIndex = 53
        Me.txt_uV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(286, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "dBV"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(232, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "dBmV"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(178, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "dBuV"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(124, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "V"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(70, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 13)
        Me.Label14.TabIndex = 60
        Me.Label14.Text = "mV"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "uV"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.hscrl_Impedance)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.lbl_Level)
        Me.GroupBox1.Controls.Add(Me.hscrl_Power)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_dBuW)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cbo_Power)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txt_dBmW)
        Me.GroupBox1.Controls.Add(Me.txt_uW)
        Me.GroupBox1.Controls.Add(Me.txt_dBW)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txt_mW)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_W)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cbo_Impedance)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(702, 217)
        Me.GroupBox1.TabIndex = 65
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Power Voltage Current Impedance"
        '
        'hscrl_Impedance
        '
        Me.hscrl_Impedance.Location = New System.Drawing.Point(139, 73)
        Me.hscrl_Impedance.Maximum = 1000
        Me.hscrl_Impedance.Minimum = 1
        Me.hscrl_Impedance.Name = "hscrl_Impedance"
        Me.hscrl_Impedance.Size = New System.Drawing.Size(194, 18)
        Me.hscrl_Impedance.TabIndex = 79
        Me.hscrl_Impedance.Value = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_Impedance)
        Me.GroupBox2.Controls.Add(Me.txt_V)
        Me.GroupBox2.Controls.Add(Me.txt_uV)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txt_mV)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txt_dBuV)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txt_dBmV)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.txt_dBV)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txt_dBA)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txt_dBmA)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txt_dBuA)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txt_A)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txt_mA)
        Me.GroupBox2.Controls.Add(Me.txt_uA)
        Me.GroupBox2.Location = New System.Drawing.Point(348, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 135)
        Me.GroupBox2.TabIndex = 78
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Voltage and Current"
        '
        'lbl_Impedance
        '
        Me.lbl_Impedance.AutoSize = True
        Me.lbl_Impedance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Impedance.ForeColor = System.Drawing.Color.Red
        Me.lbl_Impedance.Location = New System.Drawing.Point(64, 69)
        Me.lbl_Impedance.Name = "lbl_Impedance"
        Me.lbl_Impedance.Size = New System.Drawing.Size(84, 13)
        Me.lbl_Impedance.TabIndex = 77
        Me.lbl_Impedance.Text = "Impedance = "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(286, 91)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "dBA"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(232, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "dBmA"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(178, 91)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "dBuA"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(124, 91)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 13)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "A"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(70, 91)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 13)
        Me.Label20.TabIndex = 72
        Me.Label20.Text = "mA"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(16, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 13)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "uA"
        '
        'txt_dBA
        '
        Me.txt_dBA.Location = New System.Drawing.Point(279, 106)
        Me.txt_dBA.Name = "txt_dBA"
        Me.txt_dBA.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBA.TabIndex = 70
        Me.txt_dBA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_dBmA
        '
        Me.txt_dBmA.Location = New System.Drawing.Point(225, 106)
        Me.txt_dBmA.Name = "txt_dBmA"
        Me.txt_dBmA.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBmA.TabIndex = 69
        Me.txt_dBmA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_dBuA
        '
        Me.txt_dBuA.Location = New System.Drawing.Point(171, 106)
        Me.txt_dBuA.Name = "txt_dBuA"
        Me.txt_dBuA.Size = New System.Drawing.Size(52, 20)
        Me.txt_dBuA.TabIndex = 68
        Me.txt_dBuA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_A
        '
        Me.txt_A.Location = New System.Drawing.Point(117, 106)
        Me.txt_A.Name = "txt_A"
        Me.txt_A.Size = New System.Drawing.Size(52, 20)
        Me.txt_A.TabIndex = 67
        Me.txt_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_mA
        '
        Me.txt_mA.Location = New System.Drawing.Point(63, 106)
        Me.txt_mA.Name = "txt_mA"
        Me.txt_mA.Size = New System.Drawing.Size(52, 20)
        Me.txt_mA.TabIndex = 66
        Me.txt_mA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_uA
        '
        Me.txt_uA.Location = New System.Drawing.Point(9, 106)
        Me.txt_uA.Name = "txt_uA"
        Me.txt_uA.Size = New System.Drawing.Size(52, 20)
        Me.txt_uA.TabIndex = 65
        Me.txt_uA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Level
        '
        Me.lbl_Level.AutoSize = True
        Me.lbl_Level.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_Level.Location = New System.Drawing.Point(261, 24)
        Me.lbl_Level.Name = "lbl_Level"
        Me.lbl_Level.Size = New System.Drawing.Size(47, 15)
        Me.lbl_Level.TabIndex = 77
        Me.lbl_Level.Text = "Label22"
        Me.lbl_Level.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_SliderTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(729, 313)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_SliderTools"
        Me.Text = "Slider Tools"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbo_Power As System.Windows.Forms.ComboBox
    Friend WithEvents hscrl_Power As System.Windows.Forms.HScrollBar
    Friend WithEvents txt_uW As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_mW As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_W As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_dBuW As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_dBmW As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_dBW As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbo_Impedance As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_dBV As System.Windows.Forms.TextBox
    Friend WithEvents txt_dBmV As System.Windows.Forms.TextBox
    Friend WithEvents txt_dBuV As System.Windows.Forms.TextBox
    Friend WithEvents txt_V As System.Windows.Forms.TextBox
    Friend WithEvents txt_mV As System.Windows.Forms.TextBox
    Friend WithEvents txt_uV As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt_dBA As System.Windows.Forms.TextBox
    Friend WithEvents txt_dBmA As System.Windows.Forms.TextBox
    Friend WithEvents txt_dBuA As System.Windows.Forms.TextBox
    Friend WithEvents txt_A As System.Windows.Forms.TextBox
    Friend WithEvents txt_mA As System.Windows.Forms.TextBox
    Friend WithEvents txt_uA As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Level As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents hscrl_Impedance As System.Windows.Forms.HScrollBar
    Friend WithEvents lbl_Impedance As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
