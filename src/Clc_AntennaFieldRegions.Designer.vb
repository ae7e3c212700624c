<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_AntennaFieldRegions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_AntennaFieldRegions))
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txt_R1 = New System.Windows.Forms.TextBox()
        Me.txt_R2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ud_Frequency = New System.Windows.Forms.NumericUpDown()
        Me.cbo_HzRange = New System.Windows.Forms.ComboBox()
        Me.txt_WaveLength = New System.Windows.Forms.TextBox()
        Me.lbl_R2 = New System.Windows.Forms.Label()
        Me.lbl_R1 = New System.Windows.Forms.Label()
        Me.cbo_AntDiamRange = New System.Windows.Forms.ComboBox()
        Me.ud_AntennaDiam = New System.Windows.Forms.NumericUpDown()
        Me.lbl_WaveLengthUnit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_AntennaDiam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(1, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(440, 3)
        Me.pict_TopBar.TabIndex = 64
        Me.pict_TopBar.TabStop = False
        '
        'txt_R1
        '
        Me.txt_R1.Enabled = False
        Me.txt_R1.Location = New System.Drawing.Point(349, 364)
        Me.txt_R1.Name = "txt_R1"
        Me.txt_R1.Size = New System.Drawing.Size(52, 20)
        Me.txt_R1.TabIndex = 98
        Me.txt_R1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_R1, "Reactive near field region")
        '
        'txt_R2
        '
        Me.txt_R2.Enabled = False
        Me.txt_R2.Location = New System.Drawing.Point(349, 394)
        Me.txt_R2.Name = "txt_R2"
        Me.txt_R2.Size = New System.Drawing.Size(52, 20)
        Me.txt_R2.TabIndex = 99
        Me.txt_R2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_R2, "Radiating near field region")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 424)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Wave length"
        Me.ToolTip1.SetToolTip(Me.Label2, "The wavelength calculated from the frequency in free-space.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(328, 398)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "r2"
        Me.ToolTip1.SetToolTip(Me.Label3, "Radiating near field region")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(327, 368)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "r1"
        Me.ToolTip1.SetToolTip(Me.Label4, "Reactive near field region")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 398)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "D"
        Me.ToolTip1.SetToolTip(Me.Label5, "Biggest dimension of the antenna." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 451)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(441, 22)
        Me.StatusStrip1.TabIndex = 63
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
        Me.MenuStrip1.Size = New System.Drawing.Size(441, 24)
        Me.MenuStrip1.TabIndex = 62
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(310, 433)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 12)
        Me.Label19.TabIndex = 89
        Me.Label19.Text = "Last update 01-Feb-2024"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.FieldRegions
        Me.PictureBox2.Location = New System.Drawing.Point(16, 36)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(403, 321)
        Me.PictureBox2.TabIndex = 90
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 371)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Frequency"
        '
        'ud_Frequency
        '
        Me.ud_Frequency.DecimalPlaces = 1
        Me.ud_Frequency.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Frequency.Location = New System.Drawing.Point(84, 368)
        Me.ud_Frequency.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ud_Frequency.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Frequency.Name = "ud_Frequency"
        Me.ud_Frequency.Size = New System.Drawing.Size(64, 20)
        Me.ud_Frequency.TabIndex = 92
        Me.ud_Frequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Frequency.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cbo_HzRange
        '
        Me.cbo_HzRange.FormattingEnabled = True
        Me.cbo_HzRange.Items.AddRange(New Object() {"MHz", "GHz"})
        Me.cbo_HzRange.Location = New System.Drawing.Point(153, 367)
        Me.cbo_HzRange.Name = "cbo_HzRange"
        Me.cbo_HzRange.Size = New System.Drawing.Size(48, 21)
        Me.cbo_HzRange.TabIndex = 93
        '
        'txt_WaveLength
        '
        Me.txt_WaveLength.Enabled = False
        Me.txt_WaveLength.Location = New System.Drawing.Point(84, 421)
        Me.txt_WaveLength.Name = "txt_WaveLength"
        Me.txt_WaveLength.Size = New System.Drawing.Size(64, 20)
        Me.txt_WaveLength.TabIndex = 95
        Me.txt_WaveLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_R2
        '
        Me.lbl_R2.AutoSize = True
        Me.lbl_R2.Location = New System.Drawing.Point(403, 398)
        Me.lbl_R2.Name = "lbl_R2"
        Me.lbl_R2.Size = New System.Drawing.Size(16, 13)
        Me.lbl_R2.TabIndex = 101
        Me.lbl_R2.Text = "r2"
        '
        'lbl_R1
        '
        Me.lbl_R1.AutoSize = True
        Me.lbl_R1.Location = New System.Drawing.Point(403, 368)
        Me.lbl_R1.Name = "lbl_R1"
        Me.lbl_R1.Size = New System.Drawing.Size(16, 13)
        Me.lbl_R1.TabIndex = 100
        Me.lbl_R1.Text = "r1"
        '
        'cbo_AntDiamRange
        '
        Me.cbo_AntDiamRange.FormattingEnabled = True
        Me.cbo_AntDiamRange.Items.AddRange(New Object() {"m", "mm"})
        Me.cbo_AntDiamRange.Location = New System.Drawing.Point(153, 394)
        Me.cbo_AntDiamRange.Name = "cbo_AntDiamRange"
        Me.cbo_AntDiamRange.Size = New System.Drawing.Size(48, 21)
        Me.cbo_AntDiamRange.TabIndex = 104
        '
        'ud_AntennaDiam
        '
        Me.ud_AntennaDiam.DecimalPlaces = 1
        Me.ud_AntennaDiam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_AntennaDiam.Location = New System.Drawing.Point(84, 395)
        Me.ud_AntennaDiam.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ud_AntennaDiam.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_AntennaDiam.Name = "ud_AntennaDiam"
        Me.ud_AntennaDiam.Size = New System.Drawing.Size(64, 20)
        Me.ud_AntennaDiam.TabIndex = 103
        Me.ud_AntennaDiam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_AntennaDiam.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lbl_WaveLengthUnit
        '
        Me.lbl_WaveLengthUnit.AutoSize = True
        Me.lbl_WaveLengthUnit.Location = New System.Drawing.Point(150, 425)
        Me.lbl_WaveLengthUnit.Name = "lbl_WaveLengthUnit"
        Me.lbl_WaveLengthUnit.Size = New System.Drawing.Size(16, 13)
        Me.lbl_WaveLengthUnit.TabIndex = 105
        Me.lbl_WaveLengthUnit.Text = "r1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(193, 425)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 13)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "D > Wavelength"
        '
        'Clc_AntennaFieldRegions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 473)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_WaveLengthUnit)
        Me.Controls.Add(Me.cbo_AntDiamRange)
        Me.Controls.Add(Me.ud_AntennaDiam)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_R2)
        Me.Controls.Add(Me.lbl_R1)
        Me.Controls.Add(Me.txt_R2)
        Me.Controls.Add(Me.txt_R1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_WaveLength)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbo_HzRange)
        Me.Controls.Add(Me.ud_Frequency)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Clc_AntennaFieldRegions"
        Me.Text = "Antenna Field Regions"
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_AntennaDiam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Label19 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ud_Frequency As NumericUpDown
    Friend WithEvents cbo_HzRange As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_WaveLength As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_R1 As TextBox
    Friend WithEvents txt_R2 As TextBox
    Friend WithEvents lbl_R2 As Label
    Friend WithEvents lbl_R1 As Label
    Friend WithEvents cbo_AntDiamRange As ComboBox
    Friend WithEvents ud_AntennaDiam As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents lbl_WaveLengthUnit As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
