<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_StripLine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_StripLine))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ud_SeptumHeight = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Vstrip_pp = New System.Windows.Forms.TextBox()
        Me.txt_FieldStrength = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_Vstrip_rms = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_AttMin = New System.Windows.Forms.TextBox()
        Me.ud_Ztem = New System.Windows.Forms.NumericUpDown()
        Me.chk_MatchAtt = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_ShowTEMAtt = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ud_Att = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_RFpower = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ud_SeptumHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Ztem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ud_Att, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ud_RFpower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ud_SeptumHeight)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txt_Vstrip_pp)
        Me.GroupBox2.Controls.Add(Me.txt_FieldStrength)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txt_Vstrip_rms)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(363, 369)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 147)
        Me.GroupBox2.TabIndex = 100
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Performance values"
        '
        'ud_SeptumHeight
        '
        Me.ud_SeptumHeight.DecimalPlaces = 1
        Me.ud_SeptumHeight.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_SeptumHeight.Location = New System.Drawing.Point(133, 38)
        Me.ud_SeptumHeight.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_SeptumHeight.Name = "ud_SeptumHeight"
        Me.ud_SeptumHeight.Size = New System.Drawing.Size(54, 20)
        Me.ud_SeptumHeight.TabIndex = 73
        Me.ud_SeptumHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_SeptumHeight.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(190, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 13)
        Me.Label15.TabIndex = 89
        Me.Label15.Text = "Vpp"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Field strength"
        '
        'txt_Vstrip_pp
        '
        Me.txt_Vstrip_pp.Enabled = False
        Me.txt_Vstrip_pp.Location = New System.Drawing.Point(134, 90)
        Me.txt_Vstrip_pp.Name = "txt_Vstrip_pp"
        Me.txt_Vstrip_pp.Size = New System.Drawing.Size(54, 20)
        Me.txt_Vstrip_pp.TabIndex = 88
        Me.txt_Vstrip_pp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_FieldStrength
        '
        Me.txt_FieldStrength.Enabled = False
        Me.txt_FieldStrength.Location = New System.Drawing.Point(134, 116)
        Me.txt_FieldStrength.Name = "txt_FieldStrength"
        Me.txt_FieldStrength.Size = New System.Drawing.Size(54, 20)
        Me.txt_FieldStrength.TabIndex = 71
        Me.txt_FieldStrength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 13)
        Me.Label16.TabIndex = 87
        Me.Label16.Text = "Stripline voltage"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "V/m"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(189, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "Vrms"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 13)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Strip line height [d]"
        '
        'txt_Vstrip_rms
        '
        Me.txt_Vstrip_rms.Enabled = False
        Me.txt_Vstrip_rms.Location = New System.Drawing.Point(133, 64)
        Me.txt_Vstrip_rms.Name = "txt_Vstrip_rms"
        Me.txt_Vstrip_rms.Size = New System.Drawing.Size(54, 20)
        Me.txt_Vstrip_rms.TabIndex = 85
        Me.txt_Vstrip_rms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(189, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "cm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 84
        Me.Label14.Text = "Stripline voltage"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(588, 155)
        Me.PictureBox2.TabIndex = 94
        Me.PictureBox2.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(191, 94)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "dB"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 13)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Minimum attenuation"
        '
        'txt_AttMin
        '
        Me.txt_AttMin.Location = New System.Drawing.Point(133, 90)
        Me.txt_AttMin.Name = "txt_AttMin"
        Me.txt_AttMin.Size = New System.Drawing.Size(54, 20)
        Me.txt_AttMin.TabIndex = 86
        Me.txt_AttMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ud_Ztem
        '
        Me.ud_Ztem.DecimalPlaces = 1
        Me.ud_Ztem.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Ztem.Location = New System.Drawing.Point(133, 116)
        Me.ud_Ztem.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ud_Ztem.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.ud_Ztem.Name = "ud_Ztem"
        Me.ud_Ztem.Size = New System.Drawing.Size(54, 20)
        Me.ud_Ztem.TabIndex = 84
        Me.ud_Ztem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Ztem.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'chk_MatchAtt
        '
        Me.chk_MatchAtt.AutoSize = True
        Me.chk_MatchAtt.Checked = True
        Me.chk_MatchAtt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_MatchAtt.Location = New System.Drawing.Point(16, 40)
        Me.chk_MatchAtt.Name = "chk_MatchAtt"
        Me.chk_MatchAtt.Size = New System.Drawing.Size(121, 17)
        Me.chk_MatchAtt.TabIndex = 76
        Me.chk_MatchAtt.Text = "Matching attenuator"
        Me.chk_MatchAtt.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txt_AttMin)
        Me.GroupBox1.Controls.Add(Me.ud_Ztem)
        Me.GroupBox1.Controls.Add(Me.lbl_ShowTEMAtt)
        Me.GroupBox1.Controls.Add(Me.chk_MatchAtt)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ud_Att)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(364, 217)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 146)
        Me.GroupBox1.TabIndex = 99
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stripline impedance and matching"
        '
        'lbl_ShowTEMAtt
        '
        Me.lbl_ShowTEMAtt.AutoSize = True
        Me.lbl_ShowTEMAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ShowTEMAtt.Location = New System.Drawing.Point(212, 67)
        Me.lbl_ShowTEMAtt.Name = "lbl_ShowTEMAtt"
        Me.lbl_ShowTEMAtt.Size = New System.Drawing.Size(14, 13)
        Me.lbl_ShowTEMAtt.TabIndex = 83
        Me.lbl_ShowTEMAtt.Text = "?"
        Me.ToolTip1.SetToolTip(Me.lbl_ShowTEMAtt, "See the attenuator resistor values.")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(191, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "Ohm"
        '
        'ud_Att
        '
        Me.ud_Att.DecimalPlaces = 1
        Me.ud_Att.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Att.Location = New System.Drawing.Point(133, 64)
        Me.ud_Att.Name = "ud_Att"
        Me.ud_Att.Size = New System.Drawing.Size(54, 20)
        Me.ud_Att.TabIndex = 77
        Me.ud_Att.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Att.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 118)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 13)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "Strip line impedance"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 13)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "Attenuation"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(191, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "dB"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(1, 21)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(610, 3)
        Me.pict_TopBar.TabIndex = 93
        Me.pict_TopBar.TabStop = False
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 531)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(611, 22)
        Me.StatusStrip1.TabIndex = 92
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        Me.WikipediaToolStripMenuItem.ToolTipText = "Read more about SAR on Wikipedia"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(175, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "W"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(21, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "RF amplifier power"
        '
        'ud_RFpower
        '
        Me.ud_RFpower.DecimalPlaces = 2
        Me.ud_RFpower.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RFpower.Location = New System.Drawing.Point(118, 164)
        Me.ud_RFpower.Name = "ud_RFpower"
        Me.ud_RFpower.Size = New System.Drawing.Size(54, 20)
        Me.ud_RFpower.TabIndex = 96
        Me.ud_RFpower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_RFpower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 182)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(611, 24)
        Me.MenuStrip1.TabIndex = 91
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Clc_StripLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 553)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_RFpower)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_StripLine"
        Me.Text = "StripLine calculator."
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ud_SeptumHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Ztem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ud_Att, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ud_RFpower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ud_SeptumHeight As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_Vstrip_pp As TextBox
    Friend WithEvents txt_FieldStrength As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_Vstrip_rms As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txt_AttMin As TextBox
    Friend WithEvents ud_Ztem As NumericUpDown
    Friend WithEvents chk_MatchAtt As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lbl_ShowTEMAtt As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label10 As Label
    Friend WithEvents ud_Att As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ud_RFpower As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
