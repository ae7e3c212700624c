<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_MagLoop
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_MagLoop))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ud_HighFreq = New System.Windows.Forms.NumericUpDown()
        Me.ud_CondDiam = New System.Windows.Forms.NumericUpDown()
        Me.ud_Ptx = New System.Windows.Forms.NumericUpDown()
        Me.btn_CapCalc = New System.Windows.Forms.Button()
        Me.btn_cMin = New System.Windows.Forms.Button()
        Me.btn_Cmax = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_EffNum = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt_LoopCurrent = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_VcapPk = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt_LoopRadiusMeter = New System.Windows.Forms.TextBox()
        Me.lbl_sqft = New System.Windows.Forms.Label()
        Me.txt_LoopAreaSqFt = New System.Windows.Forms.TextBox()
        Me.lbl_Feet = New System.Windows.Forms.Label()
        Me.txt_LoopCircumFt = New System.Windows.Forms.TextBox()
        Me.ud_LoopCircum = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_Vcap = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_BW = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_QF = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_LoopReactance = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_LoopInductance = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_Eff = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_LamdbaFHigh = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_RadRes = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_LossRes = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.HS_Cap = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lbl_PF = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txt_Resonance = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_CondDiamInch = New System.Windows.Forms.TextBox()
        Me.cbo_Shape = New System.Windows.Forms.ComboBox()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.lbl_Cmin = New System.Windows.Forms.Label()
        Me.lbl_Cmax = New System.Windows.Forms.Label()
        Me.txt_LoopAreaSqM = New System.Windows.Forms.TextBox()
        Me.txt_LoopCircumM = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_LoopRadiusFeet = New System.Windows.Forms.TextBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_HighFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_CondDiam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Ptx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ud_LoopCircum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 542)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(574, 22)
        Me.StatusStrip1.TabIndex = 36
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
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ReportToolStripMenuItem, Me.ExitToolStripMenuItem})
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
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(574, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'ud_HighFreq
        '
        Me.ud_HighFreq.DecimalPlaces = 1
        Me.ud_HighFreq.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_HighFreq.Location = New System.Drawing.Point(181, 36)
        Me.ud_HighFreq.Name = "ud_HighFreq"
        Me.ud_HighFreq.Size = New System.Drawing.Size(71, 20)
        Me.ud_HighFreq.TabIndex = 42
        Me.ud_HighFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_HighFreq, "The wavelength corresponding to the highest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fequency determines the size of the loop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The design rule i" &
        "s that the circumference is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "maximum 0.75 x wavelength." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ud_CondDiam
        '
        Me.ud_CondDiam.DecimalPlaces = 1
        Me.ud_CondDiam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_CondDiam.Location = New System.Drawing.Point(181, 89)
        Me.ud_CondDiam.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.ud_CondDiam.Name = "ud_CondDiam"
        Me.ud_CondDiam.Size = New System.Drawing.Size(71, 20)
        Me.ud_CondDiam.TabIndex = 43
        Me.ud_CondDiam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_CondDiam, "The wavelength corresponding to the highest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fequency determines the size of the loop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The design rule i" &
        "s that the circumference is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<1/3 of the wavelength.")
        Me.ud_CondDiam.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ud_Ptx
        '
        Me.ud_Ptx.DecimalPlaces = 1
        Me.ud_Ptx.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Ptx.Location = New System.Drawing.Point(181, 115)
        Me.ud_Ptx.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Ptx.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.ud_Ptx.Name = "ud_Ptx"
        Me.ud_Ptx.Size = New System.Drawing.Size(71, 20)
        Me.ud_Ptx.TabIndex = 44
        Me.ud_Ptx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Ptx, "The wavelength corresponding to the highest" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "fequency determines the size of the loop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The design rule i" &
        "s that the circumference is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<1/3 of the wavelength.")
        Me.ud_Ptx.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'btn_CapCalc
        '
        Me.btn_CapCalc.Enabled = False
        Me.btn_CapCalc.Location = New System.Drawing.Point(447, 138)
        Me.btn_CapCalc.Name = "btn_CapCalc"
        Me.btn_CapCalc.Size = New System.Drawing.Size(120, 23)
        Me.btn_CapCalc.TabIndex = 80
        Me.btn_CapCalc.Text = "Capacitor calculator"
        Me.ToolTip1.SetToolTip(Me.btn_CapCalc, "Open the air isolated plate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "capacitor calculator.")
        Me.btn_CapCalc.UseVisualStyleBackColor = True
        '
        'btn_cMin
        '
        Me.btn_cMin.Location = New System.Drawing.Point(443, 34)
        Me.btn_cMin.Name = "btn_cMin"
        Me.btn_cMin.Size = New System.Drawing.Size(67, 23)
        Me.btn_cMin.TabIndex = 81
        Me.btn_cMin.Text = "C-min pF"
        Me.ToolTip1.SetToolTip(Me.btn_cMin, "Copy the capacitor value from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the slider as the MIN value")
        Me.btn_cMin.UseVisualStyleBackColor = True
        '
        'btn_Cmax
        '
        Me.btn_Cmax.Location = New System.Drawing.Point(443, 65)
        Me.btn_Cmax.Name = "btn_Cmax"
        Me.btn_Cmax.Size = New System.Drawing.Size(67, 23)
        Me.btn_Cmax.TabIndex = 82
        Me.btn_Cmax.Text = "C-max pF"
        Me.ToolTip1.SetToolTip(Me.btn_Cmax, "Copy the capacitor value from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the slider as the MAX value" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Turns Red when the S" &
        "lider Value > Cmax")
        Me.btn_Cmax.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(256, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "MHz"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 13)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Highest operating frequency"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.txt_LoopRadiusFeet)
        Me.GroupBox1.Controls.Add(Me.txt_LoopAreaSqM)
        Me.GroupBox1.Controls.Add(Me.txt_LoopCircumM)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txt_LoopAreaSqFt)
        Me.GroupBox1.Controls.Add(Me.txt_EffNum)
        Me.GroupBox1.Controls.Add(Me.txt_LoopCircumFt)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.lbl_Feet)
        Me.GroupBox1.Controls.Add(Me.txt_LoopCurrent)
        Me.GroupBox1.Controls.Add(Me.lbl_sqft)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txt_VcapPk)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.txt_LoopRadiusMeter)
        Me.GroupBox1.Controls.Add(Me.ud_LoopCircum)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txt_Vcap)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txt_BW)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txt_QF)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txt_LoopReactance)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txt_LoopInductance)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txt_Eff)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txt_LamdbaFHigh)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txt_RadRes)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt_LossRes)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(555, 369)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Calculated data"
        '
        'txt_EffNum
        '
        Me.txt_EffNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_EffNum.Enabled = False
        Me.txt_EffNum.Location = New System.Drawing.Point(281, 292)
        Me.txt_EffNum.Name = "txt_EffNum"
        Me.txt_EffNum.Size = New System.Drawing.Size(70, 20)
        Me.txt_EffNum.TabIndex = 84
        Me.txt_EffNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(241, 166)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 13)
        Me.Label31.TabIndex = 83
        Me.Label31.Text = "Ampere"
        '
        'txt_LoopCurrent
        '
        Me.txt_LoopCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopCurrent.Enabled = False
        Me.txt_LoopCurrent.Location = New System.Drawing.Point(168, 162)
        Me.txt_LoopCurrent.Name = "txt_LoopCurrent"
        Me.txt_LoopCurrent.Size = New System.Drawing.Size(71, 20)
        Me.txt_LoopCurrent.TabIndex = 82
        Me.txt_LoopCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(67, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "Loop current"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(354, 270)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 13)
        Me.Label20.TabIndex = 80
        Me.Label20.Text = "kVpk"
        '
        'txt_VcapPk
        '
        Me.txt_VcapPk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_VcapPk.Enabled = False
        Me.txt_VcapPk.Location = New System.Drawing.Point(281, 266)
        Me.txt_VcapPk.Name = "txt_VcapPk"
        Me.txt_VcapPk.Size = New System.Drawing.Size(71, 20)
        Me.txt_VcapPk.TabIndex = 79
        Me.txt_VcapPk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(464, 85)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(73, 13)
        Me.Label19.TabIndex = 78
        Me.Label19.Text = "Loop radius m"
        '
        'txt_LoopRadiusMeter
        '
        Me.txt_LoopRadiusMeter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopRadiusMeter.Enabled = False
        Me.txt_LoopRadiusMeter.Location = New System.Drawing.Point(427, 81)
        Me.txt_LoopRadiusMeter.Name = "txt_LoopRadiusMeter"
        Me.txt_LoopRadiusMeter.Size = New System.Drawing.Size(36, 20)
        Me.txt_LoopRadiusMeter.TabIndex = 77
        Me.txt_LoopRadiusMeter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_sqft
        '
        Me.lbl_sqft.AutoSize = True
        Me.lbl_sqft.Location = New System.Drawing.Point(396, 85)
        Me.lbl_sqft.Name = "lbl_sqft"
        Me.lbl_sqft.Size = New System.Drawing.Size(29, 13)
        Me.lbl_sqft.TabIndex = 76
        Me.lbl_sqft.Text = "SqFt"
        '
        'txt_LoopAreaSqFt
        '
        Me.txt_LoopAreaSqFt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopAreaSqFt.Enabled = False
        Me.txt_LoopAreaSqFt.Location = New System.Drawing.Point(357, 81)
        Me.txt_LoopAreaSqFt.Name = "txt_LoopAreaSqFt"
        Me.txt_LoopAreaSqFt.Size = New System.Drawing.Size(36, 20)
        Me.txt_LoopAreaSqFt.TabIndex = 75
        Me.txt_LoopAreaSqFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Feet
        '
        Me.lbl_Feet.AutoSize = True
        Me.lbl_Feet.Location = New System.Drawing.Point(339, 85)
        Me.lbl_Feet.Name = "lbl_Feet"
        Me.lbl_Feet.Size = New System.Drawing.Size(16, 13)
        Me.lbl_Feet.TabIndex = 74
        Me.lbl_Feet.Text = "Ft"
        '
        'txt_LoopCircumFt
        '
        Me.txt_LoopCircumFt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopCircumFt.Enabled = False
        Me.txt_LoopCircumFt.Location = New System.Drawing.Point(300, 81)
        Me.txt_LoopCircumFt.Name = "txt_LoopCircumFt"
        Me.txt_LoopCircumFt.Size = New System.Drawing.Size(37, 20)
        Me.txt_LoopCircumFt.TabIndex = 73
        Me.txt_LoopCircumFt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ud_LoopCircum
        '
        Me.ud_LoopCircum.DecimalPlaces = 2
        Me.ud_LoopCircum.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_LoopCircum.Location = New System.Drawing.Point(169, 81)
        Me.ud_LoopCircum.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ud_LoopCircum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_LoopCircum.Name = "ud_LoopCircum"
        Me.ud_LoopCircum.Size = New System.Drawing.Size(71, 20)
        Me.ud_LoopCircum.TabIndex = 72
        Me.ud_LoopCircum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_LoopCircum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 329)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(529, 39)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(241, 297)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 13)
        Me.Label28.TabIndex = 70
        Me.Label28.Text = "dB"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(241, 270)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 13)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "kVrms"
        '
        'txt_Vcap
        '
        Me.txt_Vcap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Vcap.Enabled = False
        Me.txt_Vcap.Location = New System.Drawing.Point(168, 266)
        Me.txt_Vcap.Name = "txt_Vcap"
        Me.txt_Vcap.Size = New System.Drawing.Size(71, 20)
        Me.txt_Vcap.TabIndex = 68
        Me.txt_Vcap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 269)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 67
        Me.Label25.Text = "Capacitor voltage"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(241, 244)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 13)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "kHz"
        '
        'txt_BW
        '
        Me.txt_BW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_BW.Enabled = False
        Me.txt_BW.Location = New System.Drawing.Point(168, 240)
        Me.txt_BW.Name = "txt_BW"
        Me.txt_BW.Size = New System.Drawing.Size(71, 20)
        Me.txt_BW.TabIndex = 65
        Me.txt_BW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 243)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(57, 13)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "Bandwidth"
        '
        'txt_QF
        '
        Me.txt_QF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_QF.Enabled = False
        Me.txt_QF.Location = New System.Drawing.Point(281, 214)
        Me.txt_QF.Name = "txt_QF"
        Me.txt_QF.Size = New System.Drawing.Size(71, 20)
        Me.txt_QF.TabIndex = 63
        Me.txt_QF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(354, 218)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Q-factor"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(241, 218)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Ohm"
        '
        'txt_LoopReactance
        '
        Me.txt_LoopReactance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopReactance.Enabled = False
        Me.txt_LoopReactance.Location = New System.Drawing.Point(168, 214)
        Me.txt_LoopReactance.Name = "txt_LoopReactance"
        Me.txt_LoopReactance.Size = New System.Drawing.Size(71, 20)
        Me.txt_LoopReactance.TabIndex = 60
        Me.txt_LoopReactance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 217)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Loop XL"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(241, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "uHenry"
        '
        'txt_LoopInductance
        '
        Me.txt_LoopInductance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopInductance.Enabled = False
        Me.txt_LoopInductance.Location = New System.Drawing.Point(168, 188)
        Me.txt_LoopInductance.Name = "txt_LoopInductance"
        Me.txt_LoopInductance.Size = New System.Drawing.Size(71, 20)
        Me.txt_LoopInductance.TabIndex = 57
        Me.txt_LoopInductance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 13)
        Me.Label16.TabIndex = 56
        Me.Label16.Text = "Loop inductance"
        '
        'txt_Eff
        '
        Me.txt_Eff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Eff.Enabled = False
        Me.txt_Eff.Location = New System.Drawing.Point(168, 292)
        Me.txt_Eff.Name = "txt_Eff"
        Me.txt_Eff.Size = New System.Drawing.Size(70, 20)
        Me.txt_Eff.TabIndex = 55
        Me.txt_Eff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 299)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "Efficiency"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(242, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Meter"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "Loop circumference"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(242, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Meter"
        '
        'txt_LamdbaFHigh
        '
        Me.txt_LamdbaFHigh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LamdbaFHigh.Location = New System.Drawing.Point(169, 53)
        Me.txt_LamdbaFHigh.Name = "txt_LamdbaFHigh"
        Me.txt_LamdbaFHigh.Size = New System.Drawing.Size(71, 20)
        Me.txt_LamdbaFHigh.TabIndex = 49
        Me.txt_LamdbaFHigh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(152, 13)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Wavelength highest frequency"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(242, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "Ohm"
        '
        'txt_RadRes
        '
        Me.txt_RadRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_RadRes.Enabled = False
        Me.txt_RadRes.Location = New System.Drawing.Point(169, 110)
        Me.txt_RadRes.Name = "txt_RadRes"
        Me.txt_RadRes.Size = New System.Drawing.Size(71, 20)
        Me.txt_RadRes.TabIndex = 46
        Me.txt_RadRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Radiation resistance"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(242, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Ohm"
        '
        'txt_LossRes
        '
        Me.txt_LossRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LossRes.Enabled = False
        Me.txt_LossRes.Location = New System.Drawing.Point(169, 136)
        Me.txt_LossRes.Name = "txt_LossRes"
        Me.txt_LossRes.Size = New System.Drawing.Size(71, 20)
        Me.txt_LossRes.TabIndex = 43
        Me.txt_LossRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Loss resistance"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(26, 65)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "Shape of the loop"
        '
        'HS_Cap
        '
        Me.HS_Cap.Location = New System.Drawing.Point(29, 143)
        Me.HS_Cap.Maximum = 1500
        Me.HS_Cap.Minimum = 1
        Me.HS_Cap.Name = "HS_Cap"
        Me.HS_Cap.Size = New System.Drawing.Size(356, 13)
        Me.HS_Cap.TabIndex = 62
        Me.HS_Cap.Value = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(256, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Conductor diameter"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(254, 119)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 71
        Me.Label26.Text = "Watt"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(26, 118)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 13)
        Me.Label27.TabIndex = 69
        Me.Label27.Text = "Transmit power"
        '
        'lbl_PF
        '
        Me.lbl_PF.AutoSize = True
        Me.lbl_PF.Location = New System.Drawing.Point(389, 143)
        Me.lbl_PF.Name = "lbl_PF"
        Me.lbl_PF.Size = New System.Drawing.Size(45, 13)
        Me.lbl_PF.TabIndex = 74
        Me.lbl_PF.Text = "Label30"
        Me.lbl_PF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Location = New System.Drawing.Point(254, 200)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 13)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "MHz"
        '
        'txt_Resonance
        '
        Me.txt_Resonance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Resonance.Enabled = False
        Me.txt_Resonance.Location = New System.Drawing.Point(181, 195)
        Me.txt_Resonance.Name = "txt_Resonance"
        Me.txt_Resonance.Size = New System.Drawing.Size(70, 20)
        Me.txt_Resonance.TabIndex = 76
        Me.txt_Resonance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Location = New System.Drawing.Point(24, 198)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 13)
        Me.Label32.TabIndex = 75
        Me.Label32.Text = "Resonance frequency"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(340, 93)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 13)
        Me.Label35.TabIndex = 78
        Me.Label35.Text = "Inch"
        '
        'txt_CondDiamInch
        '
        Me.txt_CondDiamInch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CondDiamInch.Enabled = False
        Me.txt_CondDiamInch.Location = New System.Drawing.Point(286, 89)
        Me.txt_CondDiamInch.Name = "txt_CondDiamInch"
        Me.txt_CondDiamInch.Size = New System.Drawing.Size(52, 20)
        Me.txt_CondDiamInch.TabIndex = 77
        Me.txt_CondDiamInch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_Shape
        '
        Me.cbo_Shape.FormattingEnabled = True
        Me.cbo_Shape.Items.AddRange(New Object() {"Circle", "Octagon", "Square"})
        Me.cbo_Shape.Location = New System.Drawing.Point(181, 62)
        Me.cbo_Shape.Name = "cbo_Shape"
        Me.cbo_Shape.Size = New System.Drawing.Size(72, 21)
        Me.cbo_Shape.TabIndex = 79
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 25)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(575, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'lbl_Cmin
        '
        Me.lbl_Cmin.AutoSize = True
        Me.lbl_Cmin.Location = New System.Drawing.Point(512, 39)
        Me.lbl_Cmin.Name = "lbl_Cmin"
        Me.lbl_Cmin.Size = New System.Drawing.Size(25, 13)
        Me.lbl_Cmin.TabIndex = 83
        Me.lbl_Cmin.Text = "n.a."
        Me.lbl_Cmin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Cmax
        '
        Me.lbl_Cmax.AutoSize = True
        Me.lbl_Cmax.Location = New System.Drawing.Point(510, 70)
        Me.lbl_Cmax.Name = "lbl_Cmax"
        Me.lbl_Cmax.Size = New System.Drawing.Size(25, 13)
        Me.lbl_Cmax.TabIndex = 84
        Me.lbl_Cmax.Text = "n.a."
        Me.lbl_Cmax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_LoopAreaSqM
        '
        Me.txt_LoopAreaSqM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopAreaSqM.Enabled = False
        Me.txt_LoopAreaSqM.Location = New System.Drawing.Point(357, 110)
        Me.txt_LoopAreaSqM.Name = "txt_LoopAreaSqM"
        Me.txt_LoopAreaSqM.Size = New System.Drawing.Size(36, 20)
        Me.txt_LoopAreaSqM.TabIndex = 87
        Me.txt_LoopAreaSqM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_LoopCircumM
        '
        Me.txt_LoopCircumM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopCircumM.Enabled = False
        Me.txt_LoopCircumM.Location = New System.Drawing.Point(300, 110)
        Me.txt_LoopCircumM.Name = "txt_LoopCircumM"
        Me.txt_LoopCircumM.Size = New System.Drawing.Size(37, 20)
        Me.txt_LoopCircumM.TabIndex = 85
        Me.txt_LoopCircumM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(339, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 13)
        Me.Label33.TabIndex = 86
        Me.Label33.Text = "m"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(396, 114)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 13)
        Me.Label34.TabIndex = 88
        Me.Label34.Text = "Sqm"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(466, 114)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(71, 13)
        Me.Label37.TabIndex = 90
        Me.Label37.Text = "Loop radius ft"
        '
        'txt_LoopRadiusFeet
        '
        Me.txt_LoopRadiusFeet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_LoopRadiusFeet.Enabled = False
        Me.txt_LoopRadiusFeet.Location = New System.Drawing.Point(427, 110)
        Me.txt_LoopRadiusFeet.Name = "txt_LoopRadiusFeet"
        Me.txt_LoopRadiusFeet.Size = New System.Drawing.Size(36, 20)
        Me.txt_LoopRadiusFeet.TabIndex = 89
        Me.txt_LoopRadiusFeet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Clc_MagLoop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(574, 564)
        Me.Controls.Add(Me.txt_Resonance)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.lbl_Cmax)
        Me.Controls.Add(Me.lbl_Cmin)
        Me.Controls.Add(Me.btn_Cmax)
        Me.Controls.Add(Me.btn_cMin)
        Me.Controls.Add(Me.btn_CapCalc)
        Me.Controls.Add(Me.cbo_Shape)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txt_CondDiamInch)
        Me.Controls.Add(Me.lbl_PF)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.ud_Ptx)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ud_CondDiam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.HS_Cap)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ud_HighFreq)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_MagLoop"
        Me.Text = "Magnetic Transmit Loop Antenna"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_HighFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_CondDiam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Ptx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ud_LoopCircum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ud_HighFreq As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents txt_LamdbaFHigh As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_RadRes As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txt_LossRes As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents txt_Vcap As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents txt_BW As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txt_QF As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents txt_LoopReactance As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txt_LoopInductance As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents txt_Eff As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents HS_Cap As HScrollBar
    Friend WithEvents Label1 As Label
    Friend WithEvents ud_CondDiam As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents ud_Ptx As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents lbl_PF As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents txt_Resonance As TextBox
    Friend WithEvents Label32 As Label
    Friend WithEvents ud_LoopCircum As NumericUpDown
    Friend WithEvents lbl_Feet As Label
    Friend WithEvents txt_LoopCircumFt As TextBox
    Friend WithEvents lbl_sqft As Label
    Friend WithEvents txt_LoopAreaSqFt As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents txt_CondDiamInch As TextBox
    Friend WithEvents cbo_Shape As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txt_LoopRadiusMeter As TextBox
    Friend WithEvents btn_CapCalc As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents txt_VcapPk As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txt_LoopCurrent As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents txt_EffNum As TextBox
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents btn_cMin As Button
    Friend WithEvents btn_Cmax As Button
    Friend WithEvents lbl_Cmin As Label
    Friend WithEvents lbl_Cmax As Label
    Friend WithEvents ReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_LoopAreaSqM As TextBox
    Friend WithEvents txt_LoopCircumM As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents txt_LoopRadiusFeet As TextBox
End Class
