<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_VolPowCur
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_VolPowCur))
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_Phi = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_AppearantPower = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_CosPhi = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_Xc = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_XL = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_ImagPower = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_RealPower = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ud_Freq = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ud_Voltage = New System.Windows.Forms.NumericUpDown()
        Me.ud_Resistor = New System.Windows.Forms.NumericUpDown()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ud_Inductor = New System.Windows.Forms.NumericUpDown()
        Me.ud_Capacitor = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_Ires = New System.Windows.Forms.TextBox()
        Me.txt_Icap = New System.Windows.Forms.TextBox()
        Me.txt_Iind = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.chk_Compensate = New System.Windows.Forms.CheckBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ud_Voltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Resistor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_Inductor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Capacitor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(85, 217)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 13)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Hz"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(42, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Freq."
        '
        'txt_Phi
        '
        Me.txt_Phi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Phi.Enabled = False
        Me.txt_Phi.Location = New System.Drawing.Point(80, 77)
        Me.txt_Phi.Name = "txt_Phi"
        Me.txt_Phi.Size = New System.Drawing.Size(51, 20)
        Me.txt_Phi.TabIndex = 53
        Me.txt_Phi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_Phi, "The cosine of the angle between " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "voltage and current. A cosine " & _
        "phi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of one means that there is only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "real power." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(1, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Phi"
        '
        'txt_AppearantPower
        '
        Me.txt_AppearantPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AppearantPower.Enabled = False
        Me.txt_AppearantPower.Location = New System.Drawing.Point(258, 23)
        Me.txt_AppearantPower.Name = "txt_AppearantPower"
        Me.txt_AppearantPower.Size = New System.Drawing.Size(52, 20)
        Me.txt_AppearantPower.TabIndex = 51
        Me.txt_AppearantPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_AppearantPower, "Appearant power equals to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage * Current without tak" & _
        "ing the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cosine phi into consideration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(311, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "VA"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(199, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Appearant"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.txt_CosPhi)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txt_Xc)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txt_XL)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txt_ImagPower)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txt_RealPower)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt_Phi)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txt_AppearantPower)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 331)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(341, 132)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analysis"
        '
        'txt_CosPhi
        '
        Me.txt_CosPhi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CosPhi.Enabled = False
        Me.txt_CosPhi.Location = New System.Drawing.Point(80, 105)
        Me.txt_CosPhi.Name = "txt_CosPhi"
        Me.txt_CosPhi.Size = New System.Drawing.Size(51, 20)
        Me.txt_CosPhi.TabIndex = 76
        Me.txt_CosPhi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_CosPhi, "The cosine of the angle between " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "voltage and current. A cosine " & _
        "phi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of one means that there is only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "real power." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(1, 108)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 13)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "Cosine Phi"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(131, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "Degr."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(131, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Ohm"
        '
        'txt_Xc
        '
        Me.txt_Xc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Xc.Enabled = False
        Me.txt_Xc.Location = New System.Drawing.Point(80, 49)
        Me.txt_Xc.Name = "txt_Xc"
        Me.txt_Xc.Size = New System.Drawing.Size(51, 20)
        Me.txt_Xc.TabIndex = 72
        Me.txt_Xc.Text = "n.a."
        Me.txt_Xc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_Xc, "The cosine of the angle between " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "voltage and current. A cosine " & _
        "phi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of one means that there is only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "real power." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 52)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 13)
        Me.Label26.TabIndex = 71
        Me.Label26.Text = "Capacative  Xc"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(133, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "Ohm"
        '
        'txt_XL
        '
        Me.txt_XL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_XL.Enabled = False
        Me.txt_XL.Location = New System.Drawing.Point(80, 22)
        Me.txt_XL.Name = "txt_XL"
        Me.txt_XL.Size = New System.Drawing.Size(51, 20)
        Me.txt_XL.TabIndex = 69
        Me.txt_XL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_XL, "The cosine of the angle between " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "voltage and current. A cosine " & _
        "phi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of one means that there is only " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "real power." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 13)
        Me.Label16.TabIndex = 68
        Me.Label16.Text = "Inductive      Xl"
        '
        'txt_ImagPower
        '
        Me.txt_ImagPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ImagPower.Enabled = False
        Me.txt_ImagPower.Location = New System.Drawing.Point(258, 78)
        Me.txt_ImagPower.Name = "txt_ImagPower"
        Me.txt_ImagPower.Size = New System.Drawing.Size(52, 20)
        Me.txt_ImagPower.TabIndex = 67
        Me.txt_ImagPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_ImagPower, "Appearant power equals to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage * Current without tak" & _
        "ing the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cosine phi into consideration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(312, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "VA"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(200, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Reactive"
        '
        'txt_RealPower
        '
        Me.txt_RealPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_RealPower.Enabled = False
        Me.txt_RealPower.Location = New System.Drawing.Point(258, 50)
        Me.txt_RealPower.Name = "txt_RealPower"
        Me.txt_RealPower.Size = New System.Drawing.Size(52, 20)
        Me.txt_RealPower.TabIndex = 64
        Me.txt_RealPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_RealPower, "Real power is equivalant to:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Appearant power * Cos" & _
        " Phi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(312, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "W"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(201, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Real"
        '
        'ud_Freq
        '
        Me.ud_Freq.DecimalPlaces = 1
        Me.ud_Freq.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Freq.Location = New System.Drawing.Point(39, 214)
        Me.ud_Freq.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.ud_Freq.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Freq.Name = "ud_Freq"
        Me.ud_Freq.Size = New System.Drawing.Size(45, 20)
        Me.ud_Freq.TabIndex = 55
        Me.ud_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Freq, "The impedance is REAL and does not have any Imaginary component.")
        Me.ud_Freq.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(85, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "V"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(40, 137)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Voltage"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(72, 276)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "I-res"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(65, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Resistance"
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 472)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(418, 22)
        Me.StatusStrip1.TabIndex = 53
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(118, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "Ohm"
        '
        'ud_Voltage
        '
        Me.ud_Voltage.Location = New System.Drawing.Point(40, 151)
        Me.ud_Voltage.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Voltage.Name = "ud_Voltage"
        Me.ud_Voltage.Size = New System.Drawing.Size(43, 20)
        Me.ud_Voltage.TabIndex = 58
        Me.ud_Voltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Voltage.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'ud_Resistor
        '
        Me.ud_Resistor.DecimalPlaces = 2
        Me.ud_Resistor.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Resistor.Location = New System.Drawing.Point(68, 79)
        Me.ud_Resistor.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Resistor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Resistor.Name = "ud_Resistor"
        Me.ud_Resistor.Size = New System.Drawing.Size(48, 20)
        Me.ud_Resistor.TabIndex = 55
        Me.ud_Resistor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Resistor, "The impedance is REAL and does not have any Imaginary component.")
        Me.ud_Resistor.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(418, 24)
        Me.MenuStrip1.TabIndex = 52
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Enabled = False
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'ud_Inductor
        '
        Me.ud_Inductor.DecimalPlaces = 3
        Me.ud_Inductor.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Inductor.Location = New System.Drawing.Point(168, 80)
        Me.ud_Inductor.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ud_Inductor.Name = "ud_Inductor"
        Me.ud_Inductor.Size = New System.Drawing.Size(48, 20)
        Me.ud_Inductor.TabIndex = 67
        Me.ud_Inductor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Inductor, "The impedance is REAL and does not have any Imaginary component.")
        Me.ud_Inductor.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'ud_Capacitor
        '
        Me.ud_Capacitor.DecimalPlaces = 3
        Me.ud_Capacitor.Enabled = False
        Me.ud_Capacitor.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Capacitor.Location = New System.Drawing.Point(269, 79)
        Me.ud_Capacitor.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ud_Capacitor.Name = "ud_Capacitor"
        Me.ud_Capacitor.Size = New System.Drawing.Size(48, 20)
        Me.ud_Capacitor.TabIndex = 70
        Me.ud_Capacitor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Capacitor, "The impedance is REAL and does not have any Imaginary component.")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(218, 82)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 68
        Me.Label19.Text = "H"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(165, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 13)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "Inductance"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(319, 83)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "mF"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(263, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 13)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "Capacitance"
        '
        'txt_Ires
        '
        Me.txt_Ires.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Ires.Enabled = False
        Me.txt_Ires.Location = New System.Drawing.Point(101, 273)
        Me.txt_Ires.Name = "txt_Ires"
        Me.txt_Ires.Size = New System.Drawing.Size(34, 20)
        Me.txt_Ires.TabIndex = 62
        Me.txt_Ires.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Icap
        '
        Me.txt_Icap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Icap.Enabled = False
        Me.txt_Icap.Location = New System.Drawing.Point(303, 274)
        Me.txt_Icap.Name = "txt_Icap"
        Me.txt_Icap.Size = New System.Drawing.Size(34, 20)
        Me.txt_Icap.TabIndex = 72
        Me.txt_Icap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Iind
        '
        Me.txt_Iind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Iind.Enabled = False
        Me.txt_Iind.Location = New System.Drawing.Point(203, 274)
        Me.txt_Iind.Name = "txt_Iind"
        Me.txt_Iind.Size = New System.Drawing.Size(34, 20)
        Me.txt_Iind.TabIndex = 73
        Me.txt_Iind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(270, 277)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "I-cap"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(174, 277)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 13)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "I-ind"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(138, 277)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 13)
        Me.Label25.TabIndex = 76
        Me.Label25.Text = "A"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(238, 277)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 13)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "A"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(349, 277)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 13)
        Me.Label29.TabIndex = 80
        Me.Label29.Text = "A"
        '
        'chk_Compensate
        '
        Me.chk_Compensate.AutoSize = True
        Me.chk_Compensate.BackColor = System.Drawing.Color.White
        Me.chk_Compensate.Location = New System.Drawing.Point(248, 105)
        Me.chk_Compensate.Name = "chk_Compensate"
        Me.chk_Compensate.Size = New System.Drawing.Size(93, 17)
        Me.chk_Compensate.TabIndex = 81
        Me.chk_Compensate.Text = "Compensation"
        Me.chk_Compensate.UseVisualStyleBackColor = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(418, 3)
        Me.pict_TopBar.TabIndex = 54
        Me.pict_TopBar.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.ErrorImage = My.Resources.Resources.VIR_cosphi_50
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(34, 46)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(340, 279)
        Me.PictureBox2.TabIndex = 65
        Me.PictureBox2.TabStop = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_VolPowCur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 494)
        Me.Controls.Add(Me.chk_Compensate)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ud_Freq)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt_Iind)
        Me.Controls.Add(Me.txt_Icap)
        Me.Controls.Add(Me.txt_Ires)
        Me.Controls.Add(Me.ud_Capacitor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ud_Inductor)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ud_Resistor)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.ud_Voltage)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_VolPowCur"
        Me.Text = "Power and power factor of the inductive load"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ud_Voltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Resistor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_Inductor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Capacitor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_Phi As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt_AppearantPower As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ud_Freq As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ud_Voltage As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_Resistor As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ud_Inductor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ud_Capacitor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt_Ires As System.Windows.Forms.TextBox
    Friend WithEvents txt_Icap As System.Windows.Forms.TextBox
    Friend WithEvents txt_Iind As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txt_RealPower As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_ImagPower As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chk_Compensate As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_XL As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_Xc As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_CosPhi As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
