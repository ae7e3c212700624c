<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RFimmunity_Radiated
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
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_RFimmunity_Radiated))
        ZG_P1dBlevel = New ZedGraph.ZedGraphControl()
        ZG_fixedSigGenlevel = New ZedGraph.ZedGraphControl()
        DGV = New DataGridView()
        btn_Set = New Button()
        btn_Reset = New Button()
        ToolTip = New ToolTip(components)
        ZG_fixedFieldlevel = New ZedGraph.ZedGraphControl()
        mtxt_CFU = New MaskedTextBox()
        mtxt_FixedFld = New MaskedTextBox()
        cbo_FreqPoints = New ComboBox()
        cbo_Testdistance = New ComboBox()
        grp_AntPerf = New GroupBox()
        ComboBox1 = New ComboBox()
        radio_FieldPerWatt = New RadioButton()
        radio_NumGain = New RadioButton()
        MenuStrip1 = New MenuStrip()
        FileToolStripMenuItem = New ToolStripMenuItem()
        OnTopToolStripMenuItem = New ToolStripMenuItem()
        OpenToolStripMenuItem = New ToolStripMenuItem()
        SaveToolStripMenuItem = New ToolStripMenuItem()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        ShowDiagramToolStripMenuItem = New ToolStripMenuItem()
        FeedbackToolStripMenuItem = New ToolStripMenuItem()
        HelpToolStripMenuItem = New ToolStripMenuItem()
        StatusStrip1 = New StatusStrip()
        ToolStripStatusLabel1 = New ToolStripStatusLabel()
        ToolStripStatusLabel2 = New ToolStripStatusLabel()
        cbo_Antennas = New GroupBox()
        GroupBox5 = New GroupBox()
        Label8 = New Label()
        GroupBox2 = New GroupBox()
        Label7 = New Label()
        GroupBox4 = New GroupBox()
        Label1 = New Label()
        Label2 = New Label()
        GroupBox3 = New GroupBox()
        txt_StopFreq = New TextBox()
        Label6 = New Label()
        Label3 = New Label()
        Label5 = New Label()
        Label4 = New Label()
        txt_StartFreq = New TextBox()
        pict_TopBar = New PictureBox()
        CType(DGV, ComponentModel.ISupportInitialize).BeginInit()
        grp_AntPerf.SuspendLayout()
        MenuStrip1.SuspendLayout()
        StatusStrip1.SuspendLayout()
        cbo_Antennas.SuspendLayout()
        GroupBox5.SuspendLayout()
        GroupBox2.SuspendLayout()
        GroupBox4.SuspendLayout()
        GroupBox3.SuspendLayout()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' ZG_P1dBlevel
        ' 
        ZG_P1dBlevel.Location = New Point(9, 37)
        ZG_P1dBlevel.Margin = New Padding(4)
        ZG_P1dBlevel.Name = "ZG_P1dBlevel"
        ZG_P1dBlevel.ScrollGrace = 0R
        ZG_P1dBlevel.ScrollMaxX = 0R
        ZG_P1dBlevel.ScrollMaxY = 0R
        ZG_P1dBlevel.ScrollMaxY2 = 0R
        ZG_P1dBlevel.ScrollMinX = 0R
        ZG_P1dBlevel.ScrollMinY = 0R
        ZG_P1dBlevel.ScrollMinY2 = 0R
        ZG_P1dBlevel.Size = New Size(318, 209)
        ZG_P1dBlevel.TabIndex = 0
        ToolTip.SetToolTip(ZG_P1dBlevel, resources.GetString("ZG_P1dBlevel.ToolTip"))
        ' 
        ' ZG_fixedSigGenlevel
        ' 
        ZG_fixedSigGenlevel.Location = New Point(331, 37)
        ZG_fixedSigGenlevel.Margin = New Padding(4)
        ZG_fixedSigGenlevel.Name = "ZG_fixedSigGenlevel"
        ZG_fixedSigGenlevel.ScrollGrace = 0R
        ZG_fixedSigGenlevel.ScrollMaxX = 0R
        ZG_fixedSigGenlevel.ScrollMaxY = 0R
        ZG_fixedSigGenlevel.ScrollMaxY2 = 0R
        ZG_fixedSigGenlevel.ScrollMinX = 0R
        ZG_fixedSigGenlevel.ScrollMinY = 0R
        ZG_fixedSigGenlevel.ScrollMinY2 = 0R
        ZG_fixedSigGenlevel.Size = New Size(319, 209)
        ZG_fixedSigGenlevel.TabIndex = 1
        ToolTip.SetToolTip(ZG_fixedSigGenlevel, resources.GetString("ZG_fixedSigGenlevel.ToolTip"))
        ' 
        ' DGV
        ' 
        DGV.AllowUserToOrderColumns = True
        DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DGV.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        DGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DGV.Location = New Point(80, 367)
        DGV.Name = "DGV"
        DGV.Size = New Size(893, 270)
        DGV.TabIndex = 15
        ToolTip.SetToolTip(DGV, "Press ENTER after changing a cell value")
        ' 
        ' btn_Set
        ' 
        btn_Set.BackColor = SystemColors.Control
        btn_Set.Enabled = False
        btn_Set.Location = New Point(9, 390)
        btn_Set.Name = "btn_Set"
        btn_Set.Size = New Size(60, 21)
        btn_Set.TabIndex = 1
        btn_Set.Text = "Set"
        ToolTip.SetToolTip(btn_Set, "Start entering system data like:" & vbCrLf & vbCrLf & "- Start and stop frequency" & vbCrLf & "- Gain of the amplifier" & vbCrLf & "- 1dB compression power levels of the amplifier" & vbCrLf & "- Antenna gain numbers")
        btn_Set.UseVisualStyleBackColor = False
        ' 
        ' btn_Reset
        ' 
        btn_Reset.Location = New Point(9, 367)
        btn_Reset.Name = "btn_Reset"
        btn_Reset.Size = New Size(60, 21)
        btn_Reset.TabIndex = 0
        btn_Reset.Text = "Reset"
        ToolTip.SetToolTip(btn_Reset, "Reset all data" & vbCrLf)
        btn_Reset.UseVisualStyleBackColor = True
        ' 
        ' ToolTip
        ' 
        ToolTip.ToolTipTitle = "RF Immunity test calculation method."
        ' 
        ' ZG_fixedFieldlevel
        ' 
        ZG_fixedFieldlevel.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ZG_fixedFieldlevel.Location = New Point(654, 37)
        ZG_fixedFieldlevel.Margin = New Padding(4)
        ZG_fixedFieldlevel.Name = "ZG_fixedFieldlevel"
        ZG_fixedFieldlevel.ScrollGrace = 0R
        ZG_fixedFieldlevel.ScrollMaxX = 0R
        ZG_fixedFieldlevel.ScrollMaxY = 0R
        ZG_fixedFieldlevel.ScrollMaxY2 = 0R
        ZG_fixedFieldlevel.ScrollMinX = 0R
        ZG_fixedFieldlevel.ScrollMinY = 0R
        ZG_fixedFieldlevel.ScrollMinY2 = 0R
        ZG_fixedFieldlevel.Size = New Size(319, 209)
        ZG_fixedFieldlevel.TabIndex = 21
        ToolTip.SetToolTip(ZG_fixedFieldlevel, resources.GetString("ZG_fixedFieldlevel.ToolTip"))
        ' 
        ' mtxt_CFU
        ' 
        mtxt_CFU.Location = New Point(31, 15)
        mtxt_CFU.Mask = "0"
        mtxt_CFU.Name = "mtxt_CFU"
        mtxt_CFU.Size = New Size(31, 20)
        mtxt_CFU.TabIndex = 2
        mtxt_CFU.Text = "3"
        mtxt_CFU.TextAlign = HorizontalAlignment.Right
        ToolTip.SetToolTip(mtxt_CFU, "Enter the Field Uniformity of the chamber." & vbCrLf & "A number beteen 0 and 9 dB")
        ' 
        ' mtxt_FixedFld
        ' 
        mtxt_FixedFld.Location = New Point(17, 18)
        mtxt_FixedFld.Mask = "000"
        mtxt_FixedFld.Name = "mtxt_FixedFld"
        mtxt_FixedFld.Size = New Size(32, 20)
        mtxt_FixedFld.TabIndex = 2
        mtxt_FixedFld.Text = "10"
        mtxt_FixedFld.TextAlign = HorizontalAlignment.Right
        ToolTip.SetToolTip(mtxt_FixedFld, "Enter the field-strength in V/m")
        ' 
        ' cbo_FreqPoints
        ' 
        cbo_FreqPoints.FormattingEnabled = True
        cbo_FreqPoints.Items.AddRange(New Object() {"2", "5", "10", "15", "20", "25", "30"})
        cbo_FreqPoints.Location = New Point(168, 18)
        cbo_FreqPoints.Name = "cbo_FreqPoints"
        cbo_FreqPoints.Size = New Size(39, 21)
        cbo_FreqPoints.TabIndex = 4
        ToolTip.SetToolTip(cbo_FreqPoints, "Based on the number of datapoints the frequencies" & vbCrLf & "and cables insertion losses per each frequency are" & vbCrLf & "interpolated." & vbCrLf)
        ' 
        ' cbo_Testdistance
        ' 
        cbo_Testdistance.FormattingEnabled = True
        cbo_Testdistance.Items.AddRange(New Object() {"1", "3", "5"})
        cbo_Testdistance.Location = New Point(58, 17)
        cbo_Testdistance.Name = "cbo_Testdistance"
        cbo_Testdistance.Size = New Size(39, 21)
        cbo_Testdistance.TabIndex = 2
        ToolTip.SetToolTip(cbo_Testdistance, "Distance between the antenna tip and the DUT." & vbCrLf & vbCrLf & "Setting can be changed at all times. RF performance" & vbCrLf & "data will be recalculated.")
        ' 
        ' grp_AntPerf
        ' 
        grp_AntPerf.BackColor = SystemColors.Control
        grp_AntPerf.Controls.Add(ComboBox1)
        grp_AntPerf.Controls.Add(radio_FieldPerWatt)
        grp_AntPerf.Controls.Add(radio_NumGain)
        grp_AntPerf.Location = New Point(347, 20)
        grp_AntPerf.Name = "grp_AntPerf"
        grp_AntPerf.Size = New Size(193, 74)
        grp_AntPerf.TabIndex = 7
        grp_AntPerf.TabStop = False
        grp_AntPerf.Text = "Antenna performance"
        ToolTip.SetToolTip(grp_AntPerf, "Depending on the antenna manufacturer, antenna" & vbCrLf & "gain is expressed in dBi or Watts per V/m." & vbCrLf & vbCrLf & "Select Numerical gain in case dBi values are available," & vbCrLf & "and V/m per Watt in other cases." & vbCrLf)
        ' 
        ' ComboBox1
        ' 
        ComboBox1.FormattingEnabled = True
        ComboBox1.Location = New Point(9, 42)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New Size(172, 21)
        ComboBox1.TabIndex = 8
        ' 
        ' radio_FieldPerWatt
        ' 
        radio_FieldPerWatt.AutoSize = True
        radio_FieldPerWatt.Location = New Point(102, 19)
        radio_FieldPerWatt.Name = "radio_FieldPerWatt"
        radio_FieldPerWatt.Size = New Size(89, 17)
        radio_FieldPerWatt.TabIndex = 7
        radio_FieldPerWatt.TabStop = True
        radio_FieldPerWatt.Text = "V/m per Watt"
        radio_FieldPerWatt.UseVisualStyleBackColor = True
        ' 
        ' radio_NumGain
        ' 
        radio_NumGain.AutoSize = True
        radio_NumGain.Checked = True
        radio_NumGain.Location = New Point(6, 19)
        radio_NumGain.Name = "radio_NumGain"
        radio_NumGain.Size = New Size(95, 17)
        radio_NumGain.TabIndex = 6
        radio_NumGain.TabStop = True
        radio_NumGain.Text = "Numerical gain"
        radio_NumGain.UseVisualStyleBackColor = True
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, ShowDiagramToolStripMenuItem, FeedbackToolStripMenuItem, HelpToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(1000, 24)
        MenuStrip1.TabIndex = 17
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' FileToolStripMenuItem
        ' 
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {OnTopToolStripMenuItem, OpenToolStripMenuItem, SaveToolStripMenuItem, ExitToolStripMenuItem})
        FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        FileToolStripMenuItem.Size = New Size(37, 20)
        FileToolStripMenuItem.Text = "File"
        ' 
        ' OnTopToolStripMenuItem
        ' 
        OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        OnTopToolStripMenuItem.Size = New Size(112, 22)
        OnTopToolStripMenuItem.Text = "On Top"
        ' 
        ' OpenToolStripMenuItem
        ' 
        OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        OpenToolStripMenuItem.Size = New Size(112, 22)
        OpenToolStripMenuItem.Text = "Open"
        ' 
        ' SaveToolStripMenuItem
        ' 
        SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        SaveToolStripMenuItem.Size = New Size(112, 22)
        SaveToolStripMenuItem.Text = "Save"
        ' 
        ' ExitToolStripMenuItem
        ' 
        ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        ExitToolStripMenuItem.Size = New Size(112, 22)
        ExitToolStripMenuItem.Text = "Exit"
        ' 
        ' ShowDiagramToolStripMenuItem
        ' 
        ShowDiagramToolStripMenuItem.Name = "ShowDiagramToolStripMenuItem"
        ShowDiagramToolStripMenuItem.Size = New Size(96, 20)
        ShowDiagramToolStripMenuItem.Text = "Show Diagram"
        ' 
        ' FeedbackToolStripMenuItem
        ' 
        FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        FeedbackToolStripMenuItem.Size = New Size(69, 20)
        FeedbackToolStripMenuItem.Text = "Feedback"
        ' 
        ' HelpToolStripMenuItem
        ' 
        HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        HelpToolStripMenuItem.Size = New Size(44, 20)
        HelpToolStripMenuItem.Text = "Help"
        ' 
        ' StatusStrip1
        ' 
        StatusStrip1.Items.AddRange(New ToolStripItem() {ToolStripStatusLabel1, ToolStripStatusLabel2})
        StatusStrip1.Location = New Point(0, 648)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.Size = New Size(1000, 22)
        StatusStrip1.TabIndex = 20
        StatusStrip1.Text = "StatusStrip1"
        ' 
        ' ToolStripStatusLabel1
        ' 
        ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        ToolStripStatusLabel1.Size = New Size(119, 17)
        ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        ' 
        ' ToolStripStatusLabel2
        ' 
        ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        ToolStripStatusLabel2.Size = New Size(119, 17)
        ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        ' 
        ' cbo_Antennas
        ' 
        cbo_Antennas.BackColor = SystemColors.GradientInactiveCaption
        cbo_Antennas.Controls.Add(GroupBox5)
        cbo_Antennas.Controls.Add(GroupBox2)
        cbo_Antennas.Controls.Add(GroupBox4)
        cbo_Antennas.Controls.Add(GroupBox3)
        cbo_Antennas.Controls.Add(grp_AntPerf)
        cbo_Antennas.Location = New Point(9, 252)
        cbo_Antennas.Name = "cbo_Antennas"
        cbo_Antennas.Size = New Size(964, 109)
        cbo_Antennas.TabIndex = 22
        cbo_Antennas.TabStop = False
        cbo_Antennas.Text = "System data points"
        ' 
        ' GroupBox5
        ' 
        GroupBox5.BackColor = SystemColors.Control
        GroupBox5.Controls.Add(mtxt_CFU)
        GroupBox5.Controls.Add(Label8)
        GroupBox5.Location = New Point(226, 20)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(115, 44)
        GroupBox5.TabIndex = 17
        GroupBox5.TabStop = False
        GroupBox5.Text = "Chamber FU"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(65, 20)
        Label8.Name = "Label8"
        Label8.Size = New Size(20, 13)
        Label8.TabIndex = 1
        Label8.Text = "dB"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.BackColor = SystemColors.Control
        GroupBox2.Controls.Add(mtxt_FixedFld)
        GroupBox2.Controls.Add(Label7)
        GroupBox2.Location = New Point(546, 19)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(141, 47)
        GroupBox2.TabIndex = 16
        GroupBox2.TabStop = False
        GroupBox2.Text = "Fixed Field"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(50, 21)
        Label7.Name = "Label7"
        Label7.Size = New Size(83, 13)
        Label7.TabIndex = 1
        Label7.Text = "V/m @ 80% AM"
        ' 
        ' GroupBox4
        ' 
        GroupBox4.BackColor = SystemColors.Control
        GroupBox4.Controls.Add(cbo_FreqPoints)
        GroupBox4.Controls.Add(cbo_Testdistance)
        GroupBox4.Controls.Add(Label1)
        GroupBox4.Controls.Add(Label2)
        GroupBox4.Location = New Point(6, 18)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New Size(215, 47)
        GroupBox4.TabIndex = 15
        GroupBox4.TabStop = False
        GroupBox4.Text = "General"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(8, 21)
        Label1.Name = "Label1"
        Label1.Size = New Size(49, 13)
        Label1.TabIndex = 3
        Label1.Text = "Distance"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(105, 21)
        Label2.Name = "Label2"
        Label2.Size = New Size(62, 13)
        Label2.TabIndex = 5
        Label2.Text = "Freq. points"
        ' 
        ' GroupBox3
        ' 
        GroupBox3.BackColor = SystemColors.Control
        GroupBox3.Controls.Add(txt_StopFreq)
        GroupBox3.Controls.Add(Label6)
        GroupBox3.Controls.Add(Label3)
        GroupBox3.Controls.Add(Label5)
        GroupBox3.Controls.Add(Label4)
        GroupBox3.Controls.Add(txt_StartFreq)
        GroupBox3.Location = New Point(695, 19)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(257, 46)
        GroupBox3.TabIndex = 14
        GroupBox3.TabStop = False
        GroupBox3.Text = "Frequency range"
        ' 
        ' txt_StopFreq
        ' 
        txt_StopFreq.Enabled = False
        txt_StopFreq.Location = New Point(184, 18)
        txt_StopFreq.Name = "txt_StopFreq"
        txt_StopFreq.Size = New Size(40, 20)
        txt_StopFreq.TabIndex = 11
        txt_StopFreq.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(225, 22)
        Label6.Name = "Label6"
        Label6.Size = New Size(29, 13)
        Label6.TabIndex = 13
        Label6.Text = "MHz"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(5, 22)
        Label3.Name = "Label3"
        Label3.Size = New Size(50, 13)
        Label3.TabIndex = 8
        Label3.Text = "Start freq"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(100, 22)
        Label5.Name = "Label5"
        Label5.Size = New Size(29, 13)
        Label5.TabIndex = 12
        Label5.Text = "MHz"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(131, 22)
        Label4.Name = "Label4"
        Label4.Size = New Size(50, 13)
        Label4.TabIndex = 9
        Label4.Text = "Stop freq"
        ' 
        ' txt_StartFreq
        ' 
        txt_StartFreq.Enabled = False
        txt_StartFreq.Location = New Point(58, 18)
        txt_StartFreq.Name = "txt_StartFreq"
        txt_StartFreq.Size = New Size(40, 20)
        txt_StartFreq.TabIndex = 10
        txt_StartFreq.TextAlign = HorizontalAlignment.Right
        ' 
        ' pict_TopBar
        ' 
        pict_TopBar.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        pict_TopBar.BackColor = Color.Red
        pict_TopBar.Location = New Point(0, 20)
        pict_TopBar.Name = "pict_TopBar"
        pict_TopBar.Size = New Size(999, 3)
        pict_TopBar.TabIndex = 19
        pict_TopBar.TabStop = False
        ' 
        ' Clc_RFimmunity_Radiated
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1000, 670)
        Controls.Add(cbo_Antennas)
        Controls.Add(ZG_fixedFieldlevel)
        Controls.Add(StatusStrip1)
        Controls.Add(pict_TopBar)
        Controls.Add(DGV)
        Controls.Add(ZG_fixedSigGenlevel)
        Controls.Add(ZG_P1dBlevel)
        Controls.Add(btn_Set)
        Controls.Add(btn_Reset)
        Controls.Add(MenuStrip1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MainMenuStrip = MenuStrip1
        Margin = New Padding(2)
        MaximizeBox = False
        Name = "Clc_RFimmunity_Radiated"
        Text = "EN-61000-4-3 RF Immunity calculator "
        CType(DGV, ComponentModel.ISupportInitialize).EndInit()
        grp_AntPerf.ResumeLayout(False)
        grp_AntPerf.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        StatusStrip1.ResumeLayout(False)
        StatusStrip1.PerformLayout()
        cbo_Antennas.ResumeLayout(False)
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents ZG_P1dBlevel As ZedGraph.ZedGraphControl
    Friend WithEvents ZG_fixedSigGenlevel As ZedGraph.ZedGraphControl
    Friend WithEvents btn_Reset As Button
    Friend WithEvents btn_Set As Button
    Friend WithEvents DGV As DataGridView
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowDiagramToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZG_fixedFieldlevel As ZedGraph.ZedGraphControl
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cbo_Antennas As GroupBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents mtxt_CFU As MaskedTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents mtxt_FixedFld As MaskedTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents cbo_FreqPoints As ComboBox
    Friend WithEvents cbo_Testdistance As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txt_StopFreq As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_StartFreq As TextBox
    Friend WithEvents grp_AntPerf As GroupBox
    Friend WithEvents radio_FieldPerWatt As RadioButton
    Friend WithEvents radio_NumGain As RadioButton
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
