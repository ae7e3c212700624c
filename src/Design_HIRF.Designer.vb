<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Design_HIRF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Design_HIRF))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenPulsedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SystemDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PulsedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbo_Std = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbo_FreqScale = New System.Windows.Forms.ComboBox()
        Me.cbo_FieldScale = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ud_Scale = New System.Windows.Forms.NumericUpDown()
        Me.cbo_FieldType = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Timer_Initgraph = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk_WattForRequirement = New System.Windows.Forms.CheckBox()
        Me.chk_Requirement_Area = New System.Windows.Forms.CheckBox()
        Me.chk_Requirement_Vm = New System.Windows.Forms.CheckBox()
        Me.chk_CornersVm = New System.Windows.Forms.CheckBox()
        Me.chk_BoreSight = New System.Windows.Forms.CheckBox()
        Me.ZG_hirf = New ZedGraph.ZedGraphControl()
        Me.ud_GrphFstart = New System.Windows.Forms.NumericUpDown()
        Me.ud_GrphFstop = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lb_FreqBands = New System.Windows.Forms.ListBox()
        Me.hs_Distance = New System.Windows.Forms.HScrollBar()
        Me.lbl_EUTdistance = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chk_IlumArea = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ud_Margin = New System.Windows.Forms.NumericUpDown()
        Me.pb_Graphs = New System.Windows.Forms.PictureBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_Scale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ud_GrphFstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_GrphFstop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ud_Margin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Graphs, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 534)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(914, 22)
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
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileToolStripMenuItem, Me.OpenPulsedFileToolStripMenuItem, Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenFileToolStripMenuItem
        '
        Me.OpenFileToolStripMenuItem.Name = "OpenFileToolStripMenuItem"
        Me.OpenFileToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OpenFileToolStripMenuItem.Text = "Open CW file"
        '
        'OpenPulsedFileToolStripMenuItem
        '
        Me.OpenPulsedFileToolStripMenuItem.Name = "OpenPulsedFileToolStripMenuItem"
        Me.OpenPulsedFileToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OpenPulsedFileToolStripMenuItem.Text = "Open Pulsed File"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SystemDataToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(914, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SystemDataToolStripMenuItem
        '
        Me.SystemDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CWToolStripMenuItem, Me.PulsedToolStripMenuItem})
        Me.SystemDataToolStripMenuItem.Name = "SystemDataToolStripMenuItem"
        Me.SystemDataToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.SystemDataToolStripMenuItem.Text = "System data"
        '
        'CWToolStripMenuItem
        '
        Me.CWToolStripMenuItem.Enabled = False
        Me.CWToolStripMenuItem.Name = "CWToolStripMenuItem"
        Me.CWToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.CWToolStripMenuItem.Text = "CW"
        '
        'PulsedToolStripMenuItem
        '
        Me.PulsedToolStripMenuItem.Enabled = False
        Me.PulsedToolStripMenuItem.Name = "PulsedToolStripMenuItem"
        Me.PulsedToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.PulsedToolStripMenuItem.Text = "Pulsed"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(2, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Standard"
        '
        'cbo_Std
        '
        Me.cbo_Std.FormattingEnabled = True
        Me.cbo_Std.Items.AddRange(New Object() {"MIL-STD-464", "SAE ARP5583A", "DO-160G"})
        Me.cbo_Std.Location = New System.Drawing.Point(62, 39)
        Me.cbo_Std.Name = "cbo_Std"
        Me.cbo_Std.Size = New System.Drawing.Size(135, 21)
        Me.cbo_Std.TabIndex = 56
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Freq scale"
        '
        'cbo_FreqScale
        '
        Me.cbo_FreqScale.FormattingEnabled = True
        Me.cbo_FreqScale.Items.AddRange(New Object() {"Lin", "Log"})
        Me.cbo_FreqScale.Location = New System.Drawing.Point(62, 93)
        Me.cbo_FreqScale.Name = "cbo_FreqScale"
        Me.cbo_FreqScale.Size = New System.Drawing.Size(135, 21)
        Me.cbo_FreqScale.TabIndex = 58
        '
        'cbo_FieldScale
        '
        Me.cbo_FieldScale.FormattingEnabled = True
        Me.cbo_FieldScale.Items.AddRange(New Object() {"Lin", "Log"})
        Me.cbo_FieldScale.Location = New System.Drawing.Point(62, 120)
        Me.cbo_FieldScale.Name = "cbo_FieldScale"
        Me.cbo_FieldScale.Size = New System.Drawing.Size(135, 21)
        Me.cbo_FieldScale.TabIndex = 60
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(2, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "Field scale"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(2, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "V/m max"
        '
        'ud_Scale
        '
        Me.ud_Scale.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_Scale.Location = New System.Drawing.Point(62, 147)
        Me.ud_Scale.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.ud_Scale.Name = "ud_Scale"
        Me.ud_Scale.Size = New System.Drawing.Size(135, 20)
        Me.ud_Scale.TabIndex = 62
        Me.ud_Scale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Scale.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'cbo_FieldType
        '
        Me.cbo_FieldType.FormattingEnabled = True
        Me.cbo_FieldType.Items.AddRange(New Object() {"CW", "Pulsed"})
        Me.cbo_FieldType.Location = New System.Drawing.Point(62, 66)
        Me.cbo_FieldType.Name = "cbo_FieldType"
        Me.cbo_FieldType.Size = New System.Drawing.Size(135, 21)
        Me.cbo_FieldType.TabIndex = 65
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(2, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Field type"
        '
        'Timer_Initgraph
        '
        Me.Timer_Initgraph.Interval = 20
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.chk_WattForRequirement)
        Me.GroupBox1.Controls.Add(Me.chk_Requirement_Area)
        Me.GroupBox1.Controls.Add(Me.chk_Requirement_Vm)
        Me.GroupBox1.Location = New System.Drawing.Point(62, 199)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(135, 138)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Requirements"
        '
        'chk_WattForRequirement
        '
        Me.chk_WattForRequirement.AutoSize = True
        Me.chk_WattForRequirement.Location = New System.Drawing.Point(8, 64)
        Me.chk_WattForRequirement.Name = "chk_WattForRequirement"
        Me.chk_WattForRequirement.Size = New System.Drawing.Size(127, 17)
        Me.chk_WattForRequirement.TabIndex = 6
        Me.chk_WattForRequirement.Text = "Watts for requirement"
        Me.chk_WattForRequirement.UseVisualStyleBackColor = True
        '
        'chk_Requirement_Area
        '
        Me.chk_Requirement_Area.AutoSize = True
        Me.chk_Requirement_Area.Location = New System.Drawing.Point(8, 41)
        Me.chk_Requirement_Area.Name = "chk_Requirement_Area"
        Me.chk_Requirement_Area.Size = New System.Drawing.Size(111, 17)
        Me.chk_Requirement_Area.TabIndex = 5
        Me.chk_Requirement_Area.Text = "Requirement Area"
        Me.chk_Requirement_Area.UseVisualStyleBackColor = True
        '
        'chk_Requirement_Vm
        '
        Me.chk_Requirement_Vm.AutoSize = True
        Me.chk_Requirement_Vm.Location = New System.Drawing.Point(8, 19)
        Me.chk_Requirement_Vm.Name = "chk_Requirement_Vm"
        Me.chk_Requirement_Vm.Size = New System.Drawing.Size(109, 17)
        Me.chk_Requirement_Vm.TabIndex = 4
        Me.chk_Requirement_Vm.Text = "Requirement V/m"
        Me.chk_Requirement_Vm.UseVisualStyleBackColor = True
        '
        'chk_CornersVm
        '
        Me.chk_CornersVm.AutoSize = True
        Me.chk_CornersVm.Location = New System.Drawing.Point(8, 42)
        Me.chk_CornersVm.Name = "chk_CornersVm"
        Me.chk_CornersVm.Size = New System.Drawing.Size(85, 17)
        Me.chk_CornersVm.TabIndex = 3
        Me.chk_CornersVm.Text = "Corners V/m"
        Me.chk_CornersVm.UseVisualStyleBackColor = True
        '
        'chk_BoreSight
        '
        Me.chk_BoreSight.AutoSize = True
        Me.chk_BoreSight.Location = New System.Drawing.Point(8, 19)
        Me.chk_BoreSight.Name = "chk_BoreSight"
        Me.chk_BoreSight.Size = New System.Drawing.Size(93, 17)
        Me.chk_BoreSight.TabIndex = 0
        Me.chk_BoreSight.Text = "Boresight V/m"
        Me.chk_BoreSight.UseVisualStyleBackColor = True
        '
        'ZG_hirf
        '
        Me.ZG_hirf.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ZG_hirf.Location = New System.Drawing.Point(288, 39)
        Me.ZG_hirf.Name = "ZG_hirf"
        Me.ZG_hirf.ScrollGrace = 0R
        Me.ZG_hirf.ScrollMaxX = 0R
        Me.ZG_hirf.ScrollMaxY = 0R
        Me.ZG_hirf.ScrollMaxY2 = 0R
        Me.ZG_hirf.ScrollMinX = 0R
        Me.ZG_hirf.ScrollMinY = 0R
        Me.ZG_hirf.ScrollMinY2 = 0R
        Me.ZG_hirf.Size = New System.Drawing.Size(617, 458)
        Me.ZG_hirf.TabIndex = 70
        '
        'ud_GrphFstart
        '
        Me.ud_GrphFstart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ud_GrphFstart.DecimalPlaces = 2
        Me.ud_GrphFstart.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_GrphFstart.Location = New System.Drawing.Point(49, 19)
        Me.ud_GrphFstart.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.ud_GrphFstart.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_GrphFstart.Name = "ud_GrphFstart"
        Me.ud_GrphFstart.Size = New System.Drawing.Size(72, 20)
        Me.ud_GrphFstart.TabIndex = 71
        Me.ud_GrphFstart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_GrphFstart.Value = New Decimal(New Integer() {1, 0, 0, 131072})
        '
        'ud_GrphFstop
        '
        Me.ud_GrphFstop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ud_GrphFstop.DecimalPlaces = 2
        Me.ud_GrphFstop.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_GrphFstop.Location = New System.Drawing.Point(49, 45)
        Me.ud_GrphFstop.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.ud_GrphFstop.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_GrphFstop.Name = "ud_GrphFstop"
        Me.ud_GrphFstop.Size = New System.Drawing.Size(72, 20)
        Me.ud_GrphFstop.TabIndex = 72
        Me.ud_GrphFstop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_GrphFstop.Value = New Decimal(New Integer() {50000, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "F-start"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "F-stop"
        '
        'lb_FreqBands
        '
        Me.lb_FreqBands.FormattingEnabled = True
        Me.lb_FreqBands.Location = New System.Drawing.Point(203, 39)
        Me.lb_FreqBands.Name = "lb_FreqBands"
        Me.lb_FreqBands.Size = New System.Drawing.Size(79, 407)
        Me.lb_FreqBands.TabIndex = 77
        '
        'hs_Distance
        '
        Me.hs_Distance.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hs_Distance.Location = New System.Drawing.Point(475, 509)
        Me.hs_Distance.Maximum = 210
        Me.hs_Distance.Minimum = 10
        Me.hs_Distance.Name = "hs_Distance"
        Me.hs_Distance.Size = New System.Drawing.Size(430, 14)
        Me.hs_Distance.TabIndex = 78
        Me.hs_Distance.Value = 100
        '
        'lbl_EUTdistance
        '
        Me.lbl_EUTdistance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_EUTdistance.AutoSize = True
        Me.lbl_EUTdistance.Location = New System.Drawing.Point(285, 510)
        Me.lbl_EUTdistance.Name = "lbl_EUTdistance"
        Me.lbl_EUTdistance.Size = New System.Drawing.Size(127, 13)
        Me.lbl_EUTdistance.TabIndex = 79
        Me.lbl_EUTdistance.Text = "Antenna to EUT distance"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.chk_IlumArea)
        Me.GroupBox2.Controls.Add(Me.chk_BoreSight)
        Me.GroupBox2.Controls.Add(Me.chk_CornersVm)
        Me.GroupBox2.Location = New System.Drawing.Point(62, 343)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(135, 96)
        Me.GroupBox2.TabIndex = 81
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Performance"
        '
        'chk_IlumArea
        '
        Me.chk_IlumArea.AutoSize = True
        Me.chk_IlumArea.Location = New System.Drawing.Point(8, 65)
        Me.chk_IlumArea.Name = "chk_IlumArea"
        Me.chk_IlumArea.Size = New System.Drawing.Size(119, 17)
        Me.chk_IlumArea.TabIndex = 4
        Me.chk_IlumArea.Text = "Illumination area mtr"
        Me.chk_IlumArea.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.ud_GrphFstart)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.ud_GrphFstop)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Location = New System.Drawing.Point(62, 445)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(135, 78)
        Me.GroupBox3.TabIndex = 82
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Frequency MHz"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Margin dB"
        '
        'ud_Margin
        '
        Me.ud_Margin.DecimalPlaces = 1
        Me.ud_Margin.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Margin.Location = New System.Drawing.Point(62, 173)
        Me.ud_Margin.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ud_Margin.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.ud_Margin.Name = "ud_Margin"
        Me.ud_Margin.Size = New System.Drawing.Size(135, 20)
        Me.ud_Margin.TabIndex = 84
        Me.ud_Margin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Margin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pb_Graphs
        '
        Me.pb_Graphs.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pb_Graphs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pb_Graphs.Location = New System.Drawing.Point(12, 206)
        Me.pb_Graphs.Name = "pb_Graphs"
        Me.pb_Graphs.Size = New System.Drawing.Size(43, 39)
        Me.pb_Graphs.TabIndex = 38
        Me.pb_Graphs.TabStop = False
        Me.pb_Graphs.Visible = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 24)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(914, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'Design_HIRF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(914, 556)
        Me.Controls.Add(Me.ud_Margin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lbl_EUTdistance)
        Me.Controls.Add(Me.hs_Distance)
        Me.Controls.Add(Me.lb_FreqBands)
        Me.Controls.Add(Me.ZG_hirf)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pb_Graphs)
        Me.Controls.Add(Me.cbo_FieldType)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ud_Scale)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cbo_FieldScale)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cbo_FreqScale)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cbo_Std)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Clc_HIRF"
        Me.Text = "HIRF Field level and illumination area calculator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_Scale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ud_GrphFstart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_GrphFstop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ud_Margin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Graphs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Graphs As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbo_Std As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbo_FreqScale As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_FieldScale As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ud_Scale As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbo_FieldType As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Timer_Initgraph As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Requirement_Vm As System.Windows.Forms.CheckBox
    Friend WithEvents chk_CornersVm As System.Windows.Forms.CheckBox
    Friend WithEvents chk_BoreSight As System.Windows.Forms.CheckBox
    Friend WithEvents ZG_hirf As ZedGraph.ZedGraphControl
    Friend WithEvents ud_GrphFstart As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_GrphFstop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lb_FreqBands As System.Windows.Forms.ListBox
    Friend WithEvents hs_Distance As System.Windows.Forms.HScrollBar
    Friend WithEvents lbl_EUTdistance As System.Windows.Forms.Label
    Friend WithEvents chk_Requirement_Area As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chk_IlumArea As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ud_Margin As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenPulsedFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PulsedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chk_WattForRequirement As System.Windows.Forms.CheckBox
End Class
