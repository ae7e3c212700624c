<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_TransmissionLines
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_TransmissionLines))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbl_A1 = New System.Windows.Forms.Label()
        Me.lbl_A2 = New System.Windows.Forms.Label()
        Me.lbl_A3 = New System.Windows.Forms.Label()
        Me.lbl_A4 = New System.Windows.Forms.Label()
        Me.lbl_B3 = New System.Windows.Forms.Label()
        Me.lbl_B2 = New System.Windows.Forms.Label()
        Me.lbl_B1 = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ud_A4_Distance = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ud_A4_Width = New System.Windows.Forms.NumericUpDown()
        Me.txt_A4_Z = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ud_A3_Diam = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ud_A3_Distance = New System.Windows.Forms.NumericUpDown()
        Me.txt_A3_Z = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ud_A2_Diam = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ud_A2_Distance = New System.Windows.Forms.NumericUpDown()
        Me.txt_A2_Z = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ud_A1_Diam = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ud_A1_Distance = New System.Windows.Forms.NumericUpDown()
        Me.txt_A1_Z = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PictureBox_A = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.ud_B1_Height = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ud_B3_Diam = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ud_B3_Width = New System.Windows.Forms.NumericUpDown()
        Me.txt_B3_Z = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ud_B2_Diam = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ud_B2_Distance = New System.Windows.Forms.NumericUpDown()
        Me.txt_B2_Z = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ud_B1_Diam = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ud_B1_Width = New System.Windows.Forms.NumericUpDown()
        Me.txt_B1_Z = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.pict_Top = New System.Windows.Forms.PictureBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ud_Permitivity = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ud_A4_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A4_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A3_Diam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A3_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A2_Diam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A2_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A1_Diam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_A1_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ud_B1_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_B3_Diam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_B3_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_B2_Diam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_B2_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_B1_Diam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_B1_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_Top, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Permitivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_A1
        '
        Me.lbl_A1.AutoSize = True
        Me.lbl_A1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_A1.Location = New System.Drawing.Point(622, 44)
        Me.lbl_A1.Name = "lbl_A1"
        Me.lbl_A1.Size = New System.Drawing.Size(11, 15)
        Me.lbl_A1.TabIndex = 101
        Me.lbl_A1.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_A1, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 10  t" &
        "imes the conductor diameter.")
        '
        'lbl_A2
        '
        Me.lbl_A2.AutoSize = True
        Me.lbl_A2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_A2.Location = New System.Drawing.Point(622, 153)
        Me.lbl_A2.Name = "lbl_A2"
        Me.lbl_A2.Size = New System.Drawing.Size(11, 15)
        Me.lbl_A2.TabIndex = 102
        Me.lbl_A2.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_A2, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 4  ti" &
        "mes the conductor diameter.")
        '
        'lbl_A3
        '
        Me.lbl_A3.AutoSize = True
        Me.lbl_A3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_A3.Location = New System.Drawing.Point(622, 265)
        Me.lbl_A3.Name = "lbl_A3"
        Me.lbl_A3.Size = New System.Drawing.Size(11, 15)
        Me.lbl_A3.TabIndex = 103
        Me.lbl_A3.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_A3, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 4  ti" &
        "mes the conductor diameter.")
        '
        'lbl_A4
        '
        Me.lbl_A4.AutoSize = True
        Me.lbl_A4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_A4.Location = New System.Drawing.Point(622, 379)
        Me.lbl_A4.Name = "lbl_A4"
        Me.lbl_A4.Size = New System.Drawing.Size(11, 15)
        Me.lbl_A4.TabIndex = 104
        Me.lbl_A4.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_A4, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 4  ti" &
        "mes the conductor diameter.")
        '
        'lbl_B3
        '
        Me.lbl_B3.AutoSize = True
        Me.lbl_B3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_B3.Location = New System.Drawing.Point(619, 288)
        Me.lbl_B3.Name = "lbl_B3"
        Me.lbl_B3.Size = New System.Drawing.Size(11, 15)
        Me.lbl_B3.TabIndex = 108
        Me.lbl_B3.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_B3, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 4  ti" &
        "mes the conductor diameter.")
        '
        'lbl_B2
        '
        Me.lbl_B2.AutoSize = True
        Me.lbl_B2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_B2.Location = New System.Drawing.Point(619, 158)
        Me.lbl_B2.Name = "lbl_B2"
        Me.lbl_B2.Size = New System.Drawing.Size(11, 15)
        Me.lbl_B2.TabIndex = 107
        Me.lbl_B2.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_B2, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 4  ti" &
        "mes the conductor diameter.")
        '
        'lbl_B1
        '
        Me.lbl_B1.AutoSize = True
        Me.lbl_B1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_B1.Location = New System.Drawing.Point(619, 19)
        Me.lbl_B1.Name = "lbl_B1"
        Me.lbl_B1.Size = New System.Drawing.Size(11, 15)
        Me.lbl_B1.TabIndex = 106
        Me.lbl_B1.Text = "i"
        Me.ToolTip1.SetToolTip(Me.lbl_B1, "The minimum distance between the conductors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "is set to 10  t" &
        "imes the conductor diameter.")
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 579)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(682, 22)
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(682, 24)
        Me.MenuStrip1.TabIndex = 31
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(11, 69)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(659, 498)
        Me.TabControl1.TabIndex = 34
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lbl_A4)
        Me.TabPage1.Controls.Add(Me.lbl_A3)
        Me.TabPage1.Controls.Add(Me.lbl_A2)
        Me.TabPage1.Controls.Add(Me.lbl_A1)
        Me.TabPage1.Controls.Add(Me.Label62)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.ud_A4_Distance)
        Me.TabPage1.Controls.Add(Me.Label66)
        Me.TabPage1.Controls.Add(Me.ud_A4_Width)
        Me.TabPage1.Controls.Add(Me.txt_A4_Z)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.ud_A3_Diam)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.ud_A3_Distance)
        Me.TabPage1.Controls.Add(Me.txt_A3_Z)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.ud_A2_Diam)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.ud_A2_Distance)
        Me.TabPage1.Controls.Add(Me.txt_A2_Z)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.ud_A1_Diam)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.ud_A1_Distance)
        Me.TabPage1.Controls.Add(Me.txt_A1_Z)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.PictureBox_A)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(651, 472)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TL Impedances A"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(580, 431)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 13)
        Me.Label62.TabIndex = 100
        Me.Label62.Text = "Ohm"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(580, 379)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(26, 13)
        Me.Label63.TabIndex = 99
        Me.Label63.Text = "mm"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(580, 405)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(26, 13)
        Me.Label64.TabIndex = 98
        Me.Label64.Text = "mm"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(502, 405)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 13)
        Me.Label65.TabIndex = 97
        Me.Label65.Text = "a"
        '
        'ud_A4_Distance
        '
        Me.ud_A4_Distance.DecimalPlaces = 1
        Me.ud_A4_Distance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A4_Distance.Location = New System.Drawing.Point(523, 402)
        Me.ud_A4_Distance.Name = "ud_A4_Distance"
        Me.ud_A4_Distance.Size = New System.Drawing.Size(55, 20)
        Me.ud_A4_Distance.TabIndex = 96
        Me.ud_A4_Distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A4_Distance.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(502, 379)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(13, 13)
        Me.Label66.TabIndex = 95
        Me.Label66.Text = "b"
        '
        'ud_A4_Width
        '
        Me.ud_A4_Width.DecimalPlaces = 1
        Me.ud_A4_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A4_Width.Location = New System.Drawing.Point(523, 376)
        Me.ud_A4_Width.Name = "ud_A4_Width"
        Me.ud_A4_Width.Size = New System.Drawing.Size(55, 20)
        Me.ud_A4_Width.TabIndex = 94
        Me.ud_A4_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A4_Width.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txt_A4_Z
        '
        Me.txt_A4_Z.Enabled = False
        Me.txt_A4_Z.Location = New System.Drawing.Point(523, 428)
        Me.txt_A4_Z.Name = "txt_A4_Z"
        Me.txt_A4_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_A4_Z.TabIndex = 93
        Me.txt_A4_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(501, 431)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(20, 13)
        Me.Label67.TabIndex = 92
        Me.Label67.Text = "Z0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(580, 319)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 13)
        Me.Label25.TabIndex = 91
        Me.Label25.Text = "Ohm"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(580, 267)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 13)
        Me.Label26.TabIndex = 90
        Me.Label26.Text = "mm"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(580, 293)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 13)
        Me.Label27.TabIndex = 89
        Me.Label27.Text = "mm"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(502, 293)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 88
        Me.Label28.Text = "d"
        '
        'ud_A3_Diam
        '
        Me.ud_A3_Diam.DecimalPlaces = 1
        Me.ud_A3_Diam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A3_Diam.Location = New System.Drawing.Point(523, 290)
        Me.ud_A3_Diam.Name = "ud_A3_Diam"
        Me.ud_A3_Diam.Size = New System.Drawing.Size(55, 20)
        Me.ud_A3_Diam.TabIndex = 87
        Me.ud_A3_Diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A3_Diam.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(502, 267)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(15, 13)
        Me.Label29.TabIndex = 86
        Me.Label29.Text = "D"
        '
        'ud_A3_Distance
        '
        Me.ud_A3_Distance.DecimalPlaces = 1
        Me.ud_A3_Distance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A3_Distance.Location = New System.Drawing.Point(523, 264)
        Me.ud_A3_Distance.Name = "ud_A3_Distance"
        Me.ud_A3_Distance.Size = New System.Drawing.Size(55, 20)
        Me.ud_A3_Distance.TabIndex = 85
        Me.ud_A3_Distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A3_Distance.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txt_A3_Z
        '
        Me.txt_A3_Z.Enabled = False
        Me.txt_A3_Z.Location = New System.Drawing.Point(523, 316)
        Me.txt_A3_Z.Name = "txt_A3_Z"
        Me.txt_A3_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_A3_Z.TabIndex = 84
        Me.txt_A3_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(501, 319)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 13)
        Me.Label30.TabIndex = 83
        Me.Label30.Text = "Z0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(580, 208)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 13)
        Me.Label49.TabIndex = 82
        Me.Label49.Text = "Ohm"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(580, 156)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 13)
        Me.Label50.TabIndex = 81
        Me.Label50.Text = "mm"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(580, 182)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(26, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(502, 182)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 79
        Me.Label52.Text = "d"
        '
        'ud_A2_Diam
        '
        Me.ud_A2_Diam.DecimalPlaces = 1
        Me.ud_A2_Diam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A2_Diam.Location = New System.Drawing.Point(523, 179)
        Me.ud_A2_Diam.Name = "ud_A2_Diam"
        Me.ud_A2_Diam.Size = New System.Drawing.Size(55, 20)
        Me.ud_A2_Diam.TabIndex = 78
        Me.ud_A2_Diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A2_Diam.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(502, 156)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(15, 13)
        Me.Label53.TabIndex = 77
        Me.Label53.Text = "D"
        '
        'ud_A2_Distance
        '
        Me.ud_A2_Distance.DecimalPlaces = 1
        Me.ud_A2_Distance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A2_Distance.Location = New System.Drawing.Point(523, 153)
        Me.ud_A2_Distance.Name = "ud_A2_Distance"
        Me.ud_A2_Distance.Size = New System.Drawing.Size(55, 20)
        Me.ud_A2_Distance.TabIndex = 76
        Me.ud_A2_Distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A2_Distance.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txt_A2_Z
        '
        Me.txt_A2_Z.Enabled = False
        Me.txt_A2_Z.Location = New System.Drawing.Point(523, 205)
        Me.txt_A2_Z.Name = "txt_A2_Z"
        Me.txt_A2_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_A2_Z.TabIndex = 75
        Me.txt_A2_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(501, 208)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 13)
        Me.Label54.TabIndex = 74
        Me.Label54.Text = "Z0"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(580, 97)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 13)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "Ohm"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(580, 45)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(26, 13)
        Me.Label56.TabIndex = 72
        Me.Label56.Text = "mm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(580, 71)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(26, 13)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "mm"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(502, 71)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 13)
        Me.Label58.TabIndex = 70
        Me.Label58.Text = "d"
        '
        'ud_A1_Diam
        '
        Me.ud_A1_Diam.DecimalPlaces = 1
        Me.ud_A1_Diam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A1_Diam.Location = New System.Drawing.Point(523, 68)
        Me.ud_A1_Diam.Name = "ud_A1_Diam"
        Me.ud_A1_Diam.Size = New System.Drawing.Size(55, 20)
        Me.ud_A1_Diam.TabIndex = 69
        Me.ud_A1_Diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A1_Diam.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(502, 45)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(15, 13)
        Me.Label59.TabIndex = 68
        Me.Label59.Text = "D"
        '
        'ud_A1_Distance
        '
        Me.ud_A1_Distance.DecimalPlaces = 1
        Me.ud_A1_Distance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_A1_Distance.Location = New System.Drawing.Point(523, 42)
        Me.ud_A1_Distance.Name = "ud_A1_Distance"
        Me.ud_A1_Distance.Size = New System.Drawing.Size(55, 20)
        Me.ud_A1_Distance.TabIndex = 67
        Me.ud_A1_Distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_A1_Distance.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txt_A1_Z
        '
        Me.txt_A1_Z.Enabled = False
        Me.txt_A1_Z.Location = New System.Drawing.Point(523, 94)
        Me.txt_A1_Z.Name = "txt_A1_Z"
        Me.txt_A1_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_A1_Z.TabIndex = 66
        Me.txt_A1_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(501, 97)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 13)
        Me.Label60.TabIndex = 65
        Me.Label60.Text = "Z0"
        '
        'PictureBox_A
        '
        Me.PictureBox_A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_A.Image = My.Resources.Resources.TL_imp_A1
        Me.PictureBox_A.Location = New System.Drawing.Point(17, 16)
        Me.PictureBox_A.Name = "PictureBox_A"
        Me.PictureBox_A.Size = New System.Drawing.Size(447, 444)
        Me.PictureBox_A.TabIndex = 0
        Me.PictureBox_A.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Controls.Add(Me.ud_B1_Height)
        Me.TabPage2.Controls.Add(Me.lbl_B3)
        Me.TabPage2.Controls.Add(Me.lbl_B2)
        Me.TabPage2.Controls.Add(Me.lbl_B1)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.ud_B3_Diam)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.ud_B3_Width)
        Me.TabPage2.Controls.Add(Me.txt_B3_Z)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.ud_B2_Diam)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.ud_B2_Distance)
        Me.TabPage2.Controls.Add(Me.txt_B2_Z)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.ud_B1_Diam)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.ud_B1_Width)
        Me.TabPage2.Controls.Add(Me.txt_B1_Z)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.pict_Top)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(651, 472)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TL Impedances B"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(574, 44)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(26, 13)
        Me.Label72.TabIndex = 111
        Me.Label72.Text = "mm"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(496, 44)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(15, 13)
        Me.Label73.TabIndex = 110
        Me.Label73.Text = "D"
        '
        'ud_B1_Height
        '
        Me.ud_B1_Height.DecimalPlaces = 1
        Me.ud_B1_Height.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B1_Height.Location = New System.Drawing.Point(517, 41)
        Me.ud_B1_Height.Name = "ud_B1_Height"
        Me.ud_B1_Height.Size = New System.Drawing.Size(55, 20)
        Me.ud_B1_Height.TabIndex = 109
        Me.ud_B1_Height.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B1_Height.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(574, 340)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 13)
        Me.Label31.TabIndex = 64
        Me.Label31.Text = "Ohm"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(574, 288)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(26, 13)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "mm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(574, 314)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 13)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(496, 314)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 61
        Me.Label34.Text = "b"
        '
        'ud_B3_Diam
        '
        Me.ud_B3_Diam.DecimalPlaces = 1
        Me.ud_B3_Diam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B3_Diam.Location = New System.Drawing.Point(517, 311)
        Me.ud_B3_Diam.Name = "ud_B3_Diam"
        Me.ud_B3_Diam.Size = New System.Drawing.Size(55, 20)
        Me.ud_B3_Diam.TabIndex = 60
        Me.ud_B3_Diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B3_Diam.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(496, 288)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(15, 13)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "w"
        '
        'ud_B3_Width
        '
        Me.ud_B3_Width.DecimalPlaces = 1
        Me.ud_B3_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B3_Width.Location = New System.Drawing.Point(517, 285)
        Me.ud_B3_Width.Name = "ud_B3_Width"
        Me.ud_B3_Width.Size = New System.Drawing.Size(55, 20)
        Me.ud_B3_Width.TabIndex = 58
        Me.ud_B3_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B3_Width.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txt_B3_Z
        '
        Me.txt_B3_Z.Enabled = False
        Me.txt_B3_Z.Location = New System.Drawing.Point(517, 337)
        Me.txt_B3_Z.Name = "txt_B3_Z"
        Me.txt_B3_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_B3_Z.TabIndex = 57
        Me.txt_B3_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(495, 340)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 13)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "Z0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(574, 210)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 13)
        Me.Label37.TabIndex = 55
        Me.Label37.Text = "Ohm"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(574, 158)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(26, 13)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "mm"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(574, 184)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 13)
        Me.Label39.TabIndex = 53
        Me.Label39.Text = "mm"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(496, 184)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 13)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "d"
        '
        'ud_B2_Diam
        '
        Me.ud_B2_Diam.DecimalPlaces = 1
        Me.ud_B2_Diam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B2_Diam.Location = New System.Drawing.Point(517, 181)
        Me.ud_B2_Diam.Name = "ud_B2_Diam"
        Me.ud_B2_Diam.Size = New System.Drawing.Size(55, 20)
        Me.ud_B2_Diam.TabIndex = 51
        Me.ud_B2_Diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B2_Diam.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(496, 158)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(15, 13)
        Me.Label41.TabIndex = 50
        Me.Label41.Text = "D"
        '
        'ud_B2_Distance
        '
        Me.ud_B2_Distance.DecimalPlaces = 1
        Me.ud_B2_Distance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B2_Distance.Location = New System.Drawing.Point(517, 155)
        Me.ud_B2_Distance.Name = "ud_B2_Distance"
        Me.ud_B2_Distance.Size = New System.Drawing.Size(55, 20)
        Me.ud_B2_Distance.TabIndex = 49
        Me.ud_B2_Distance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B2_Distance.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'txt_B2_Z
        '
        Me.txt_B2_Z.Enabled = False
        Me.txt_B2_Z.Location = New System.Drawing.Point(517, 207)
        Me.txt_B2_Z.Name = "txt_B2_Z"
        Me.txt_B2_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_B2_Z.TabIndex = 48
        Me.txt_B2_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(495, 210)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 13)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "Z0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(574, 96)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 13)
        Me.Label43.TabIndex = 46
        Me.Label43.Text = "Ohm"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(574, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(26, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "mm"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(574, 70)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(26, 13)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "mm"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(496, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(13, 13)
        Me.Label46.TabIndex = 43
        Me.Label46.Text = "d"
        '
        'ud_B1_Diam
        '
        Me.ud_B1_Diam.DecimalPlaces = 1
        Me.ud_B1_Diam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B1_Diam.Location = New System.Drawing.Point(517, 67)
        Me.ud_B1_Diam.Name = "ud_B1_Diam"
        Me.ud_B1_Diam.Size = New System.Drawing.Size(55, 20)
        Me.ud_B1_Diam.TabIndex = 42
        Me.ud_B1_Diam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B1_Diam.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(496, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(18, 13)
        Me.Label47.TabIndex = 41
        Me.Label47.Text = "W"
        '
        'ud_B1_Width
        '
        Me.ud_B1_Width.DecimalPlaces = 1
        Me.ud_B1_Width.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_B1_Width.Location = New System.Drawing.Point(517, 16)
        Me.ud_B1_Width.Name = "ud_B1_Width"
        Me.ud_B1_Width.Size = New System.Drawing.Size(55, 20)
        Me.ud_B1_Width.TabIndex = 40
        Me.ud_B1_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_B1_Width.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'txt_B1_Z
        '
        Me.txt_B1_Z.Enabled = False
        Me.txt_B1_Z.Location = New System.Drawing.Point(517, 93)
        Me.txt_B1_Z.Name = "txt_B1_Z"
        Me.txt_B1_Z.Size = New System.Drawing.Size(55, 20)
        Me.txt_B1_Z.TabIndex = 39
        Me.txt_B1_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(495, 96)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 13)
        Me.Label48.TabIndex = 38
        Me.Label48.Text = "Z0"
        '
        'pict_Top
        '
        Me.pict_Top.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pict_Top.Image = My.Resources.Resources.TL_imp_B
        Me.pict_Top.Location = New System.Drawing.Point(17, 16)
        Me.pict_Top.Name = "pict_Top"
        Me.pict_Top.Size = New System.Drawing.Size(414, 440)
        Me.pict_Top.TabIndex = 1
        Me.pict_Top.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(15, 41)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(96, 13)
        Me.Label61.TabIndex = 85
        Me.Label61.Text = "Relative Permitivity"
        '
        'ud_Permitivity
        '
        Me.ud_Permitivity.DecimalPlaces = 1
        Me.ud_Permitivity.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Permitivity.Location = New System.Drawing.Point(112, 39)
        Me.ud_Permitivity.Name = "ud_Permitivity"
        Me.ud_Permitivity.Size = New System.Drawing.Size(49, 20)
        Me.ud_Permitivity.TabIndex = 86
        Me.ud_Permitivity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Permitivity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Red
        Me.Label68.Location = New System.Drawing.Point(240, 43)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(367, 13)
        Me.Label68.TabIndex = 87
        Me.Label68.Text = "<------  this value for the permitivity is used for all configurations"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(-7, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(690, 3)
        Me.pict_TopBar.TabIndex = 32
        Me.pict_TopBar.TabStop = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_TransmissionLines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 601)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.ud_Permitivity)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_TransmissionLines"
        Me.Text = "Transmission Line Impedances"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ud_A4_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A4_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A3_Diam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A3_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A2_Diam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A2_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A1_Diam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_A1_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.ud_B1_Height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_B3_Diam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_B3_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_B2_Diam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_B2_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_B1_Diam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_B1_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_Top, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Permitivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox_A As System.Windows.Forms.PictureBox
    Friend WithEvents pict_Top As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ud_B3_Diam As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ud_B3_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_B3_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ud_B2_Diam As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ud_B2_Distance As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_B2_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ud_B1_Diam As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ud_B1_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_B1_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ud_A3_Diam As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ud_A3_Distance As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_A3_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents ud_A2_Diam As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ud_A2_Distance As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_A2_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ud_A1_Diam As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ud_A1_Distance As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_A1_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents ud_Permitivity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ud_A4_Distance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ud_A4_Width As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_A4_Z As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents lbl_A1 As System.Windows.Forms.Label
    Friend WithEvents lbl_A2 As System.Windows.Forms.Label
    Friend WithEvents lbl_A4 As System.Windows.Forms.Label
    Friend WithEvents lbl_A3 As System.Windows.Forms.Label
    Friend WithEvents lbl_B3 As System.Windows.Forms.Label
    Friend WithEvents lbl_B2 As System.Windows.Forms.Label
    Friend WithEvents lbl_B1 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents ud_B1_Height As System.Windows.Forms.NumericUpDown
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
