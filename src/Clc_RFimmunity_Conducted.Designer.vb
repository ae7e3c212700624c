<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RFimmunity_Conducted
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_RFimmunity_Conducted))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CableLossFstartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CableLossFstapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowDiagramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ZG_BCI_atP1dB = New ZedGraph.ZedGraphControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_SeeDataSheet = New System.Windows.Forms.Button()
        Me.cbo_Probes = New System.Windows.Forms.ComboBox()
        Me.radio_PreDefined = New System.Windows.Forms.RadioButton()
        Me.radio_ManualEnter = New System.Windows.Forms.RadioButton()
        Me.btn_Reset = New System.Windows.Forms.Button()
        Me.btn_Set = New System.Windows.Forms.Button()
        Me.Timer_Updates = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.cbo_FreqPoints = New System.Windows.Forms.ComboBox()
        Me.mtxt_StopFreq = New System.Windows.Forms.MaskedTextBox()
        Me.mtxt_StartFreq = New System.Windows.Forms.MaskedTextBox()
        Me.mtxt_AMPeakCurrentmA = New System.Windows.Forms.MaskedTextBox()
        Me.mtxt_AMpeakCurrentdB = New System.Windows.Forms.MaskedTextBox()
        Me.mtxt_ModDepth = New System.Windows.Forms.MaskedTextBox()
        Me.mtxt_BCIcurrrent = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ud_BCIcurrent = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_ModDepth = New System.Windows.Forms.TextBox()
        Me.txt_StopFreq = New System.Windows.Forms.TextBox()
        Me.txt_StartFreq = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbo_Zline = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ud_BCIcurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ShowDiagramToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(866, 24)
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
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CableLossFstartToolStripMenuItem, Me.CableLossFstapToolStripMenuItem})
        Me.EditToolStripMenuItem.Enabled = False
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        Me.EditToolStripMenuItem.Visible = False
        '
        'CableLossFstartToolStripMenuItem
        '
        Me.CableLossFstartToolStripMenuItem.Name = "CableLossFstartToolStripMenuItem"
        Me.CableLossFstartToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CableLossFstartToolStripMenuItem.Text = "Cable loss Fstart"
        '
        'CableLossFstapToolStripMenuItem
        '
        Me.CableLossFstapToolStripMenuItem.Name = "CableLossFstapToolStripMenuItem"
        Me.CableLossFstapToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.CableLossFstapToolStripMenuItem.Text = "Cable loss Fstop"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ShowDiagramToolStripMenuItem
        '
        Me.ShowDiagramToolStripMenuItem.Name = "ShowDiagramToolStripMenuItem"
        Me.ShowDiagramToolStripMenuItem.Size = New System.Drawing.Size(96, 20)
        Me.ShowDiagramToolStripMenuItem.Text = "Show Diagram"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 488)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(866, 22)
        Me.StatusStrip1.TabIndex = 1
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
        'ZG_BCI_atP1dB
        '
        Me.ZG_BCI_atP1dB.Location = New System.Drawing.Point(12, 34)
        Me.ZG_BCI_atP1dB.Name = "ZG_BCI_atP1dB"
        Me.ZG_BCI_atP1dB.ScrollGrace = 0.0R
        Me.ZG_BCI_atP1dB.ScrollMaxX = 0.0R
        Me.ZG_BCI_atP1dB.ScrollMaxY = 0.0R
        Me.ZG_BCI_atP1dB.ScrollMaxY2 = 0.0R
        Me.ZG_BCI_atP1dB.ScrollMinX = 0.0R
        Me.ZG_BCI_atP1dB.ScrollMinY = 0.0R
        Me.ZG_BCI_atP1dB.ScrollMinY2 = 0.0R
        Me.ZG_BCI_atP1dB.Size = New System.Drawing.Size(422, 241)
        Me.ZG_BCI_atP1dB.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.ZG_BCI_atP1dB, resources.GetString("ZG_BCI_atP1dB.ToolTip"))
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_SeeDataSheet)
        Me.GroupBox1.Controls.Add(Me.cbo_Probes)
        Me.GroupBox1.Controls.Add(Me.radio_PreDefined)
        Me.GroupBox1.Controls.Add(Me.radio_ManualEnter)
        Me.GroupBox1.Location = New System.Drawing.Point(226, 282)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(208, 104)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Injection Probe injection loss"
        '
        'btn_SeeDataSheet
        '
        Me.btn_SeeDataSheet.Enabled = False
        Me.btn_SeeDataSheet.Location = New System.Drawing.Point(128, 68)
        Me.btn_SeeDataSheet.Name = "btn_SeeDataSheet"
        Me.btn_SeeDataSheet.Size = New System.Drawing.Size(73, 21)
        Me.btn_SeeDataSheet.TabIndex = 3
        Me.btn_SeeDataSheet.Text = "Datasheet"
        Me.ToolTip1.SetToolTip(Me.btn_SeeDataSheet, "Open the datasheet of the BCI probe left")
        Me.btn_SeeDataSheet.UseVisualStyleBackColor = True
        '
        'cbo_Probes
        '
        Me.cbo_Probes.FormattingEnabled = True
        Me.cbo_Probes.Items.AddRange(New Object() {"F-120-6A", "F-120-7B", "F-120-8", "F-120-8F", "F-120-9", "F-120-9A", "F-130-3", "F-130A-1", "F-140", "F-140-HV", "F-150", "F-150-1", "F-150-2", "F-070601-1008-1", "F-080409-1008-1", "F-080729-1008-1", "F-080915-1008-1", "F-161012-1008-1", "F-170501-1008-1", "F-170701-1008-1"})
        Me.cbo_Probes.Location = New System.Drawing.Point(11, 69)
        Me.cbo_Probes.Name = "cbo_Probes"
        Me.cbo_Probes.Size = New System.Drawing.Size(112, 21)
        Me.cbo_Probes.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cbo_Probes, "A list of commercial available probes of")
        '
        'radio_PreDefined
        '
        Me.radio_PreDefined.AutoSize = True
        Me.radio_PreDefined.Location = New System.Drawing.Point(11, 46)
        Me.radio_PreDefined.Name = "radio_PreDefined"
        Me.radio_PreDefined.Size = New System.Drawing.Size(127, 17)
        Me.radio_PreDefined.TabIndex = 1
        Me.radio_PreDefined.TabStop = True
        Me.radio_PreDefined.Text = "Select injection probe"
        Me.ToolTip1.SetToolTip(Me.radio_PreDefined, "When you select the injection probe, the frequency points" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of the probe in the software" &
        " will be used.")
        Me.radio_PreDefined.UseVisualStyleBackColor = True
        '
        'radio_ManualEnter
        '
        Me.radio_ManualEnter.AutoSize = True
        Me.radio_ManualEnter.Location = New System.Drawing.Point(12, 20)
        Me.radio_ManualEnter.Name = "radio_ManualEnter"
        Me.radio_ManualEnter.Size = New System.Drawing.Size(89, 17)
        Me.radio_ManualEnter.TabIndex = 0
        Me.radio_ManualEnter.TabStop = True
        Me.radio_ManualEnter.Text = "Enter yourself"
        Me.ToolTip1.SetToolTip(Me.radio_ManualEnter, "The frequency points are determined by the start and stop frequency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and the number of" &
        " frequency points." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.radio_ManualEnter.UseVisualStyleBackColor = True
        '
        'btn_Reset
        '
        Me.btn_Reset.Location = New System.Drawing.Point(304, 456)
        Me.btn_Reset.Name = "btn_Reset"
        Me.btn_Reset.Size = New System.Drawing.Size(60, 25)
        Me.btn_Reset.TabIndex = 4
        Me.btn_Reset.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.btn_Reset, "Reset system")
        Me.btn_Reset.UseVisualStyleBackColor = True
        '
        'btn_Set
        '
        Me.btn_Set.Enabled = False
        Me.btn_Set.Location = New System.Drawing.Point(238, 455)
        Me.btn_Set.Name = "btn_Set"
        Me.btn_Set.Size = New System.Drawing.Size(60, 25)
        Me.btn_Set.TabIndex = 3
        Me.btn_Set.Text = "Set"
        Me.ToolTip1.SetToolTip(Me.btn_Set, "Start entering the system parameters")
        Me.btn_Set.UseVisualStyleBackColor = True
        '
        'DGV
        '
        Me.DGV.AllowUserToOrderColumns = True
        Me.DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.None
        Me.DGV.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Location = New System.Drawing.Point(440, 34)
        Me.DGV.Name = "DGV"
        Me.DGV.Size = New System.Drawing.Size(415, 418)
        Me.DGV.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.DGV, "Ypu can change the data in all cells, and the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "program will instantly recalculate the" &
        " new system" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "values.")
        '
        'cbo_FreqPoints
        '
        Me.cbo_FreqPoints.FormattingEnabled = True
        Me.cbo_FreqPoints.Items.AddRange(New Object() {"2", "5", "10", "15", "20", "25", "30"})
        Me.cbo_FreqPoints.Location = New System.Drawing.Point(354, 392)
        Me.cbo_FreqPoints.Name = "cbo_FreqPoints"
        Me.cbo_FreqPoints.Size = New System.Drawing.Size(73, 21)
        Me.cbo_FreqPoints.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.cbo_FreqPoints, "Number of frequency points. In case of probe from the list,")
        '
        'mtxt_StopFreq
        '
        Me.mtxt_StopFreq.Location = New System.Drawing.Point(492, 459)
        Me.mtxt_StopFreq.Mask = "0000"
        Me.mtxt_StopFreq.Name = "mtxt_StopFreq"
        Me.mtxt_StopFreq.Size = New System.Drawing.Size(46, 20)
        Me.mtxt_StopFreq.TabIndex = 43
        Me.mtxt_StopFreq.Text = "400"
        Me.mtxt_StopFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mtxt_StopFreq, "Stop frequency")
        Me.mtxt_StopFreq.Visible = False
        '
        'mtxt_StartFreq
        '
        Me.mtxt_StartFreq.Location = New System.Drawing.Point(440, 458)
        Me.mtxt_StartFreq.Mask = "000.0"
        Me.mtxt_StartFreq.Name = "mtxt_StartFreq"
        Me.mtxt_StartFreq.Size = New System.Drawing.Size(46, 20)
        Me.mtxt_StartFreq.TabIndex = 42
        Me.mtxt_StartFreq.Text = "80"
        Me.mtxt_StartFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mtxt_StartFreq, "Start frequency")
        Me.mtxt_StartFreq.Visible = False
        '
        'mtxt_AMPeakCurrentmA
        '
        Me.mtxt_AMPeakCurrentmA.Enabled = False
        Me.mtxt_AMPeakCurrentmA.Location = New System.Drawing.Point(118, 93)
        Me.mtxt_AMPeakCurrentmA.Name = "mtxt_AMPeakCurrentmA"
        Me.mtxt_AMPeakCurrentmA.Size = New System.Drawing.Size(46, 20)
        Me.mtxt_AMPeakCurrentmA.TabIndex = 41
        Me.mtxt_AMPeakCurrentmA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mtxt_AMPeakCurrentmA, "Peak current in top of modulation")
        '
        'mtxt_AMpeakCurrentdB
        '
        Me.mtxt_AMpeakCurrentdB.Enabled = False
        Me.mtxt_AMpeakCurrentdB.Location = New System.Drawing.Point(118, 70)
        Me.mtxt_AMpeakCurrentdB.Name = "mtxt_AMpeakCurrentdB"
        Me.mtxt_AMpeakCurrentdB.Size = New System.Drawing.Size(46, 20)
        Me.mtxt_AMpeakCurrentdB.TabIndex = 40
        Me.mtxt_AMpeakCurrentdB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mtxt_AMpeakCurrentdB, "dB's of peak current above unmodulated")
        '
        'mtxt_ModDepth
        '
        Me.mtxt_ModDepth.Location = New System.Drawing.Point(544, 459)
        Me.mtxt_ModDepth.Mask = "000"
        Me.mtxt_ModDepth.Name = "mtxt_ModDepth"
        Me.mtxt_ModDepth.Size = New System.Drawing.Size(46, 20)
        Me.mtxt_ModDepth.TabIndex = 39
        Me.mtxt_ModDepth.Text = "80"
        Me.mtxt_ModDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mtxt_ModDepth, "Modulation depth in %")
        Me.mtxt_ModDepth.Visible = False
        '
        'mtxt_BCIcurrrent
        '
        Me.mtxt_BCIcurrrent.Location = New System.Drawing.Point(596, 458)
        Me.mtxt_BCIcurrrent.Mask = "000"
        Me.mtxt_BCIcurrrent.Name = "mtxt_BCIcurrrent"
        Me.mtxt_BCIcurrrent.Size = New System.Drawing.Size(46, 20)
        Me.mtxt_BCIcurrrent.TabIndex = 38
        Me.mtxt_BCIcurrrent.Text = "100"
        Me.mtxt_BCIcurrrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.mtxt_BCIcurrrent, "Unmodulated current")
        Me.mtxt_BCIcurrrent.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(235, 395)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Frequency points"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(-1, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(867, 3)
        Me.pict_TopBar.TabIndex = 17
        Me.pict_TopBar.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ud_BCIcurrent)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txt_ModDepth)
        Me.GroupBox2.Controls.Add(Me.txt_StopFreq)
        Me.GroupBox2.Controls.Add(Me.txt_StartFreq)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.cbo_Zline)
        Me.GroupBox2.Controls.Add(Me.mtxt_AMPeakCurrentmA)
        Me.GroupBox2.Controls.Add(Me.mtxt_AMpeakCurrentdB)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 281)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 200)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test settings"
        '
        'ud_BCIcurrent
        '
        Me.ud_BCIcurrent.Location = New System.Drawing.Point(118, 19)
        Me.ud_BCIcurrent.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_BCIcurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_BCIcurrent.Name = "ud_BCIcurrent"
        Me.ud_BCIcurrent.Size = New System.Drawing.Size(45, 20)
        Me.ud_BCIcurrent.TabIndex = 51
        Me.ud_BCIcurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_BCIcurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(165, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 13)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "%"
        '
        'txt_ModDepth
        '
        Me.txt_ModDepth.Location = New System.Drawing.Point(118, 44)
        Me.txt_ModDepth.Name = "txt_ModDepth"
        Me.txt_ModDepth.Size = New System.Drawing.Size(45, 20)
        Me.txt_ModDepth.TabIndex = 49
        Me.txt_ModDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_StopFreq
        '
        Me.txt_StopFreq.Location = New System.Drawing.Point(118, 144)
        Me.txt_StopFreq.Name = "txt_StopFreq"
        Me.txt_StopFreq.Size = New System.Drawing.Size(45, 20)
        Me.txt_StopFreq.TabIndex = 48
        Me.txt_StopFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_StartFreq
        '
        Me.txt_StartFreq.Location = New System.Drawing.Point(118, 118)
        Me.txt_StartFreq.Name = "txt_StartFreq"
        Me.txt_StartFreq.Size = New System.Drawing.Size(45, 20)
        Me.txt_StartFreq.TabIndex = 47
        Me.txt_StartFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Line impedance"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(165, 174)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "Ohm"
        '
        'cbo_Zline
        '
        Me.cbo_Zline.FormattingEnabled = True
        Me.cbo_Zline.Items.AddRange(New Object() {"50", "150"})
        Me.cbo_Zline.Location = New System.Drawing.Point(118, 169)
        Me.cbo_Zline.Name = "cbo_Zline"
        Me.cbo_Zline.Size = New System.Drawing.Size(45, 21)
        Me.cbo_Zline.TabIndex = 44
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "AM peak current"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(165, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "mA"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Required current"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "AM modulation"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(165, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "MHz"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "AM peak current"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Stop frequency"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(165, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "mA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(165, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "dB"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(165, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "MHz"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Start frequency"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(748, 466)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(109, 12)
        Me.Label19.TabIndex = 89
        Me.Label19.Text = "Last update 17-Nov-2022"
        '
        'Clc_RFimmunity_Conducted
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 510)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DGV)
        Me.Controls.Add(Me.cbo_FreqPoints)
        Me.Controls.Add(Me.mtxt_StopFreq)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.mtxt_StartFreq)
        Me.Controls.Add(Me.btn_Reset)
        Me.Controls.Add(Me.mtxt_ModDepth)
        Me.Controls.Add(Me.mtxt_BCIcurrrent)
        Me.Controls.Add(Me.btn_Set)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ZG_BCI_atP1dB)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_RFimmunity_Conducted"
        Me.Text = "Conducted Immunity BCI"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ud_BCIcurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ZG_BCI_atP1dB As ZedGraph.ZedGraphControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents cbo_Probes As ComboBox
    Friend WithEvents radio_PreDefined As RadioButton
    Friend WithEvents radio_ManualEnter As RadioButton
    Friend WithEvents Timer_Updates As Timer
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btn_Reset As Button
    Friend WithEvents btn_Set As Button
    Friend WithEvents cbo_FreqPoints As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ShowDiagramToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DGV As DataGridView
    Friend WithEvents EditToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CableLossFstartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CableLossFstapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_SeeDataSheet As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents mtxt_StopFreq As MaskedTextBox
    Friend WithEvents mtxt_StartFreq As MaskedTextBox
    Friend WithEvents mtxt_AMPeakCurrentmA As MaskedTextBox
    Friend WithEvents mtxt_AMpeakCurrentdB As MaskedTextBox
    Friend WithEvents mtxt_ModDepth As MaskedTextBox
    Friend WithEvents mtxt_BCIcurrrent As MaskedTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents cbo_Zline As ComboBox
    Friend WithEvents txt_StopFreq As TextBox
    Friend WithEvents txt_StartFreq As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txt_ModDepth As TextBox
    Friend WithEvents Label19 As Label
    Private WithEvents ud_BCIcurrent As NumericUpDown
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
