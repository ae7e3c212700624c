<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_CavityResonances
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbl_Head1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_BoxA = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ud_BoxB = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ud_BoxD = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ud_BoxM = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ud_BoxN = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ud_BoxP = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_BoxFreq = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_Head13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ud_CylRadius = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ud_CylLength = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_CylTM010 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_CylTE111 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_Head22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ud_PcbA = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ud_PcbB = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ud_PcbEr = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ud_PcbM = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ud_PcbN = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt_PcbFreq = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.pict_Box = New System.Windows.Forms.PictureBox()
        Me.pict_Cyl = New System.Windows.Forms.PictureBox()
        Me.pict_Flat = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BoxA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BoxB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BoxD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BoxN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BoxP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_CylRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_CylLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_PcbA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_PcbB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_PcbEr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_PcbM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_PcbN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_Cyl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_Flat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(580, 24)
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
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 628)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(580, 22)
        Me.StatusStrip1.TabIndex = 0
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
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(580, 3)
        Me.pict_TopBar.TabIndex = 0
        Me.pict_TopBar.TabStop = False
        '
        'lbl_Head1
        '
        Me.lbl_Head1.AutoSize = True
        Me.lbl_Head1.Location = New System.Drawing.Point(20, 40)
        Me.lbl_Head1.Name = "lbl_Head1"
        Me.lbl_Head1.TabIndex = 1
        Me.lbl_Head1.Text = "Rectangular box"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Width a"
        '
        'ud_BoxA
        '
        Me.ud_BoxA.DecimalPlaces = 3
        Me.ud_BoxA.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_BoxA.Location = New System.Drawing.Point(200, 68)
        Me.ud_BoxA.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_BoxA.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_BoxA.Name = "ud_BoxA"
        Me.ud_BoxA.Size = New System.Drawing.Size(90, 20)
        Me.ud_BoxA.TabIndex = 3
        Me.ud_BoxA.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "m"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Height b"
        '
        'ud_BoxB
        '
        Me.ud_BoxB.DecimalPlaces = 3
        Me.ud_BoxB.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_BoxB.Location = New System.Drawing.Point(200, 96)
        Me.ud_BoxB.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_BoxB.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_BoxB.Name = "ud_BoxB"
        Me.ud_BoxB.Size = New System.Drawing.Size(90, 20)
        Me.ud_BoxB.TabIndex = 6
        Me.ud_BoxB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "m"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Length d"
        '
        'ud_BoxD
        '
        Me.ud_BoxD.DecimalPlaces = 3
        Me.ud_BoxD.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_BoxD.Location = New System.Drawing.Point(200, 124)
        Me.ud_BoxD.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_BoxD.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_BoxD.Name = "ud_BoxD"
        Me.ud_BoxD.Size = New System.Drawing.Size(90, 20)
        Me.ud_BoxD.TabIndex = 9
        Me.ud_BoxD.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "m"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Mode m"
        '
        'ud_BoxM
        '
        Me.ud_BoxM.Location = New System.Drawing.Point(200, 152)
        Me.ud_BoxM.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_BoxM.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_BoxM.Name = "ud_BoxM"
        Me.ud_BoxM.Size = New System.Drawing.Size(50, 20)
        Me.ud_BoxM.TabIndex = 12
        Me.ud_BoxM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Mode n"
        '
        'ud_BoxN
        '
        Me.ud_BoxN.Location = New System.Drawing.Point(200, 180)
        Me.ud_BoxN.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_BoxN.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_BoxN.Name = "ud_BoxN"
        Me.ud_BoxN.Size = New System.Drawing.Size(50, 20)
        Me.ud_BoxN.TabIndex = 14
        Me.ud_BoxN.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Mode p"
        '
        'ud_BoxP
        '
        Me.ud_BoxP.Location = New System.Drawing.Point(200, 208)
        Me.ud_BoxP.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_BoxP.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_BoxP.Name = "ud_BoxP"
        Me.ud_BoxP.Size = New System.Drawing.Size(50, 20)
        Me.ud_BoxP.TabIndex = 16
        Me.ud_BoxP.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 239)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Resonance"
        '
        'txt_BoxFreq
        '
        Me.txt_BoxFreq.Location = New System.Drawing.Point(200, 236)
        Me.txt_BoxFreq.Name = "txt_BoxFreq"
        Me.txt_BoxFreq.ReadOnly = True
        Me.txt_BoxFreq.Size = New System.Drawing.Size(90, 20)
        Me.txt_BoxFreq.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(300, 239)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "MHz"
        '
        'lbl_Head13
        '
        Me.lbl_Head13.AutoSize = True
        Me.lbl_Head13.Location = New System.Drawing.Point(20, 274)
        Me.lbl_Head13.Name = "lbl_Head13"
        Me.lbl_Head13.TabIndex = 20
        Me.lbl_Head13.Text = "Cylinder"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 305)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Radius R"
        '
        'ud_CylRadius
        '
        Me.ud_CylRadius.DecimalPlaces = 3
        Me.ud_CylRadius.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_CylRadius.Location = New System.Drawing.Point(200, 302)
        Me.ud_CylRadius.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_CylRadius.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_CylRadius.Name = "ud_CylRadius"
        Me.ud_CylRadius.Size = New System.Drawing.Size(90, 20)
        Me.ud_CylRadius.TabIndex = 22
        Me.ud_CylRadius.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 305)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "m"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 333)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Length L"
        '
        'ud_CylLength
        '
        Me.ud_CylLength.DecimalPlaces = 3
        Me.ud_CylLength.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_CylLength.Location = New System.Drawing.Point(200, 330)
        Me.ud_CylLength.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_CylLength.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_CylLength.Name = "ud_CylLength"
        Me.ud_CylLength.Size = New System.Drawing.Size(90, 20)
        Me.ud_CylLength.TabIndex = 25
        Me.ud_CylLength.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 333)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "m"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(20, 361)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "TM010"
        '
        'txt_CylTM010
        '
        Me.txt_CylTM010.Location = New System.Drawing.Point(200, 358)
        Me.txt_CylTM010.Name = "txt_CylTM010"
        Me.txt_CylTM010.ReadOnly = True
        Me.txt_CylTM010.Size = New System.Drawing.Size(90, 20)
        Me.txt_CylTM010.TabIndex = 28
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(300, 361)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "MHz"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 389)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "TE111"
        '
        'txt_CylTE111
        '
        Me.txt_CylTE111.Location = New System.Drawing.Point(200, 386)
        Me.txt_CylTE111.Name = "txt_CylTE111"
        Me.txt_CylTE111.ReadOnly = True
        Me.txt_CylTE111.Size = New System.Drawing.Size(90, 20)
        Me.txt_CylTE111.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(300, 389)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "MHz"
        '
        'lbl_Head22
        '
        Me.lbl_Head22.AutoSize = True
        Me.lbl_Head22.Location = New System.Drawing.Point(20, 424)
        Me.lbl_Head22.Name = "lbl_Head22"
        Me.lbl_Head22.TabIndex = 33
        Me.lbl_Head22.Text = "PCB plane pair"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 455)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Length a"
        '
        'ud_PcbA
        '
        Me.ud_PcbA.DecimalPlaces = 3
        Me.ud_PcbA.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_PcbA.Location = New System.Drawing.Point(200, 452)
        Me.ud_PcbA.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_PcbA.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_PcbA.Name = "ud_PcbA"
        Me.ud_PcbA.Size = New System.Drawing.Size(90, 20)
        Me.ud_PcbA.TabIndex = 35
        Me.ud_PcbA.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(300, 455)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "m"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(20, 483)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Width b"
        '
        'ud_PcbB
        '
        Me.ud_PcbB.DecimalPlaces = 3
        Me.ud_PcbB.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_PcbB.Location = New System.Drawing.Point(200, 480)
        Me.ud_PcbB.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_PcbB.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_PcbB.Name = "ud_PcbB"
        Me.ud_PcbB.Size = New System.Drawing.Size(90, 20)
        Me.ud_PcbB.TabIndex = 38
        Me.ud_PcbB.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(300, 483)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "m"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(20, 511)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Dielectric constant"
        '
        'ud_PcbEr
        '
        Me.ud_PcbEr.DecimalPlaces = 2
        Me.ud_PcbEr.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_PcbEr.Location = New System.Drawing.Point(200, 508)
        Me.ud_PcbEr.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.ud_PcbEr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_PcbEr.Name = "ud_PcbEr"
        Me.ud_PcbEr.Size = New System.Drawing.Size(90, 20)
        Me.ud_PcbEr.TabIndex = 41
        Me.ud_PcbEr.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(20, 539)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "Mode m"
        '
        'ud_PcbM
        '
        Me.ud_PcbM.Location = New System.Drawing.Point(200, 536)
        Me.ud_PcbM.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_PcbM.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_PcbM.Name = "ud_PcbM"
        Me.ud_PcbM.Size = New System.Drawing.Size(50, 20)
        Me.ud_PcbM.TabIndex = 43
        Me.ud_PcbM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 567)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "Mode n"
        '
        'ud_PcbN
        '
        Me.ud_PcbN.Location = New System.Drawing.Point(200, 564)
        Me.ud_PcbN.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_PcbN.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_PcbN.Name = "ud_PcbN"
        Me.ud_PcbN.Size = New System.Drawing.Size(50, 20)
        Me.ud_PcbN.TabIndex = 45
        Me.ud_PcbN.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 595)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "Resonance"
        '
        'txt_PcbFreq
        '
        Me.txt_PcbFreq.Location = New System.Drawing.Point(200, 592)
        Me.txt_PcbFreq.Name = "txt_PcbFreq"
        Me.txt_PcbFreq.ReadOnly = True
        Me.txt_PcbFreq.Size = New System.Drawing.Size(90, 20)
        Me.txt_PcbFreq.TabIndex = 47
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(300, 595)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 48
        Me.Label31.Text = "MHz"
        '
        'pict_Box
        '
        Me.pict_Box.Location = New System.Drawing.Point(360, 40)
        Me.pict_Box.Name = "pict_Box"
        Me.pict_Box.Image = Global.WinRFCalc.My.Resources.Resources.Box_Resonator_dwg
        Me.pict_Box.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pict_Box.Size = New System.Drawing.Size(200, 180)
        Me.pict_Box.TabIndex = 49
        Me.pict_Box.TabStop = False
        '
        'pict_Cyl
        '
        Me.pict_Cyl.Location = New System.Drawing.Point(360, 300)
        Me.pict_Cyl.Name = "pict_Cyl"
        Me.pict_Cyl.Image = Global.WinRFCalc.My.Resources.Resources.Cyl_Resonator_dwg
        Me.pict_Cyl.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pict_Cyl.Size = New System.Drawing.Size(200, 100)
        Me.pict_Cyl.TabIndex = 50
        Me.pict_Cyl.TabStop = False
        '
        'pict_Flat
        '
        Me.pict_Flat.Location = New System.Drawing.Point(360, 440)
        Me.pict_Flat.Name = "pict_Flat"
        Me.pict_Flat.Image = Global.WinRFCalc.My.Resources.Resources.Flat_Resonator_dwg
        Me.pict_Flat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pict_Flat.Size = New System.Drawing.Size(200, 150)
        Me.pict_Flat.TabIndex = 51
        Me.pict_Flat.TabStop = False
        '
        'Clc_CavityResonances
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(580, 650)
        Me.Controls.Add(Me.lbl_Head1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_BoxA)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ud_BoxB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ud_BoxD)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ud_BoxM)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ud_BoxN)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ud_BoxP)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_BoxFreq)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbl_Head13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ud_CylRadius)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ud_CylLength)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txt_CylTM010)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txt_CylTE111)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl_Head22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ud_PcbA)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ud_PcbB)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.ud_PcbEr)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.ud_PcbM)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.ud_PcbN)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txt_PcbFreq)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.pict_Box)
        Me.Controls.Add(Me.pict_Cyl)
        Me.Controls.Add(Me.pict_Flat)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_CavityResonances"
        Me.Text = "Cavity resonances"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BoxA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BoxB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BoxD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BoxN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BoxP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_CylRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_CylLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_PcbA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_PcbB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_PcbEr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_PcbM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_PcbN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_Cyl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_Flat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend lbl_Head1 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend WithEvents ud_BoxA As System.Windows.Forms.NumericUpDown
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend WithEvents ud_BoxB As System.Windows.Forms.NumericUpDown
    Friend Label5 As System.Windows.Forms.Label
    Friend Label6 As System.Windows.Forms.Label
    Friend WithEvents ud_BoxD As System.Windows.Forms.NumericUpDown
    Friend Label7 As System.Windows.Forms.Label
    Friend Label8 As System.Windows.Forms.Label
    Friend WithEvents ud_BoxM As System.Windows.Forms.NumericUpDown
    Friend Label9 As System.Windows.Forms.Label
    Friend WithEvents ud_BoxN As System.Windows.Forms.NumericUpDown
    Friend Label10 As System.Windows.Forms.Label
    Friend WithEvents ud_BoxP As System.Windows.Forms.NumericUpDown
    Friend Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_BoxFreq As System.Windows.Forms.TextBox
    Friend Label12 As System.Windows.Forms.Label
    Friend lbl_Head13 As System.Windows.Forms.Label
    Friend Label14 As System.Windows.Forms.Label
    Friend WithEvents ud_CylRadius As System.Windows.Forms.NumericUpDown
    Friend Label15 As System.Windows.Forms.Label
    Friend Label16 As System.Windows.Forms.Label
    Friend WithEvents ud_CylLength As System.Windows.Forms.NumericUpDown
    Friend Label17 As System.Windows.Forms.Label
    Friend Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_CylTM010 As System.Windows.Forms.TextBox
    Friend Label19 As System.Windows.Forms.Label
    Friend Label20 As System.Windows.Forms.Label
    Friend WithEvents txt_CylTE111 As System.Windows.Forms.TextBox
    Friend Label21 As System.Windows.Forms.Label
    Friend lbl_Head22 As System.Windows.Forms.Label
    Friend Label23 As System.Windows.Forms.Label
    Friend WithEvents ud_PcbA As System.Windows.Forms.NumericUpDown
    Friend Label24 As System.Windows.Forms.Label
    Friend Label25 As System.Windows.Forms.Label
    Friend WithEvents ud_PcbB As System.Windows.Forms.NumericUpDown
    Friend Label26 As System.Windows.Forms.Label
    Friend Label27 As System.Windows.Forms.Label
    Friend WithEvents ud_PcbEr As System.Windows.Forms.NumericUpDown
    Friend Label28 As System.Windows.Forms.Label
    Friend WithEvents ud_PcbM As System.Windows.Forms.NumericUpDown
    Friend Label29 As System.Windows.Forms.Label
    Friend WithEvents ud_PcbN As System.Windows.Forms.NumericUpDown
    Friend Label30 As System.Windows.Forms.Label
    Friend WithEvents txt_PcbFreq As System.Windows.Forms.TextBox
    Friend Label31 As System.Windows.Forms.Label
    Friend pict_Box As System.Windows.Forms.PictureBox
    Friend pict_Cyl As System.Windows.Forms.PictureBox
    Friend pict_Flat As System.Windows.Forms.PictureBox
End Class
