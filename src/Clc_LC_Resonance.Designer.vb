<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_LC_Resonance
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
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ud_Capacitor = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_Inductor = New System.Windows.Forms.NumericUpDown()
        Me.cbo_CapMulti = New System.Windows.Forms.ComboBox()
        Me.cbo_IndMulti = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbo_FreqMulti = New System.Windows.Forms.ComboBox()
        Me.cbo_WaveLenMulti = New System.Windows.Forms.ComboBox()
        Me.txt_WaveLength = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_stub = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_Velocity = New System.Windows.Forms.NumericUpDown()
        Me.txt_Frequency = New System.Windows.Forms.TextBox()
        Me.lbl_LengthUnit = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Capacitor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Inductor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Velocity, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 186)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(481, 22)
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
        Me.MenuStrip1.Size = New System.Drawing.Size(481, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(481, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'ud_Capacitor
        '
        Me.ud_Capacitor.DecimalPlaces = 2
        Me.ud_Capacitor.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Capacitor.Location = New System.Drawing.Point(90, 28)
        Me.ud_Capacitor.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Capacitor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Capacitor.Name = "ud_Capacitor"
        Me.ud_Capacitor.Size = New System.Drawing.Size(66, 20)
        Me.ud_Capacitor.TabIndex = 38
        Me.ud_Capacitor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Capacitor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Capacitor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Inductor"
        '
        'ud_Inductor
        '
        Me.ud_Inductor.DecimalPlaces = 2
        Me.ud_Inductor.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Inductor.Location = New System.Drawing.Point(90, 54)
        Me.ud_Inductor.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Inductor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Inductor.Name = "ud_Inductor"
        Me.ud_Inductor.Size = New System.Drawing.Size(66, 20)
        Me.ud_Inductor.TabIndex = 40
        Me.ud_Inductor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Inductor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbo_CapMulti
        '
        Me.cbo_CapMulti.FormattingEnabled = True
        Me.cbo_CapMulti.Items.AddRange(New Object() {"pF", "nF", "uF", "mF"})
        Me.cbo_CapMulti.Location = New System.Drawing.Point(168, 27)
        Me.cbo_CapMulti.Name = "cbo_CapMulti"
        Me.cbo_CapMulti.Size = New System.Drawing.Size(52, 21)
        Me.cbo_CapMulti.TabIndex = 42
        '
        'cbo_IndMulti
        '
        Me.cbo_IndMulti.FormattingEnabled = True
        Me.cbo_IndMulti.Items.AddRange(New Object() {"nH", "uH", "mH", "H"})
        Me.cbo_IndMulti.Location = New System.Drawing.Point(168, 53)
        Me.cbo_IndMulti.Name = "cbo_IndMulti"
        Me.cbo_IndMulti.Size = New System.Drawing.Size(53, 21)
        Me.cbo_IndMulti.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Frequency"
        '
        'cbo_FreqMulti
        '
        Me.cbo_FreqMulti.FormattingEnabled = True
        Me.cbo_FreqMulti.Items.AddRange(New Object() {"kHz", "MHz", "GHz"})
        Me.cbo_FreqMulti.Location = New System.Drawing.Point(168, 80)
        Me.cbo_FreqMulti.Name = "cbo_FreqMulti"
        Me.cbo_FreqMulti.Size = New System.Drawing.Size(53, 21)
        Me.cbo_FreqMulti.TabIndex = 46
        '
        'cbo_WaveLenMulti
        '
        Me.cbo_WaveLenMulti.FormattingEnabled = True
        Me.cbo_WaveLenMulti.Items.AddRange(New Object() {"cm", "m", "hm", "km"})
        Me.cbo_WaveLenMulti.Location = New System.Drawing.Point(168, 107)
        Me.cbo_WaveLenMulti.Name = "cbo_WaveLenMulti"
        Me.cbo_WaveLenMulti.Size = New System.Drawing.Size(53, 21)
        Me.cbo_WaveLenMulti.TabIndex = 49
        '
        'txt_WaveLength
        '
        Me.txt_WaveLength.Enabled = False
        Me.txt_WaveLength.Location = New System.Drawing.Point(90, 107)
        Me.txt_WaveLength.Name = "txt_WaveLength"
        Me.txt_WaveLength.Size = New System.Drawing.Size(65, 20)
        Me.txt_WaveLength.TabIndex = 48
        Me.txt_WaveLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Wavelength"
        '
        'txt_stub
        '
        Me.txt_stub.Enabled = False
        Me.txt_stub.Location = New System.Drawing.Point(90, 132)
        Me.txt_stub.Name = "txt_stub"
        Me.txt_stub.Size = New System.Drawing.Size(65, 20)
        Me.txt_stub.TabIndex = 51
        Me.txt_stub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "1/4 wave stub"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 161)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Velocity fact."
        '
        'ud_Velocity
        '
        Me.ud_Velocity.DecimalPlaces = 1
        Me.ud_Velocity.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Velocity.Location = New System.Drawing.Point(90, 158)
        Me.ud_Velocity.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_Velocity.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Velocity.Name = "ud_Velocity"
        Me.ud_Velocity.Size = New System.Drawing.Size(66, 20)
        Me.ud_Velocity.TabIndex = 55
        Me.ud_Velocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Velocity.Value = New Decimal(New Integer() {7, 0, 0, 65536})
        '
        'txt_Frequency
        '
        Me.txt_Frequency.Enabled = False
        Me.txt_Frequency.Location = New System.Drawing.Point(90, 80)
        Me.txt_Frequency.Name = "txt_Frequency"
        Me.txt_Frequency.Size = New System.Drawing.Size(65, 20)
        Me.txt_Frequency.TabIndex = 45
        Me.txt_Frequency.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_LengthUnit
        '
        Me.lbl_LengthUnit.AutoSize = True
        Me.lbl_LengthUnit.Location = New System.Drawing.Point(172, 136)
        Me.lbl_LengthUnit.Name = "lbl_LengthUnit"
        Me.lbl_LengthUnit.Size = New System.Drawing.Size(39, 13)
        Me.lbl_LengthUnit.TabIndex = 56
        Me.lbl_LengthUnit.Text = "Label5"
        '
        'Clc_LC_Resonance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(481, 208)
        Me.Controls.Add(Me.lbl_LengthUnit)
        Me.Controls.Add(Me.ud_Velocity)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_stub)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cbo_WaveLenMulti)
        Me.Controls.Add(Me.txt_WaveLength)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbo_FreqMulti)
        Me.Controls.Add(Me.txt_Frequency)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbo_IndMulti)
        Me.Controls.Add(Me.cbo_CapMulti)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_Inductor)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ud_Capacitor)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MaximizeBox = False
        Me.Name = "Clc_LC_Resonance"
        Me.Text = "LC Resonance"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Capacitor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Inductor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Velocity, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ud_Capacitor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ud_Inductor As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbo_CapMulti As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_IndMulti As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbo_FreqMulti As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_WaveLenMulti As System.Windows.Forms.ComboBox
    Friend WithEvents txt_WaveLength As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_stub As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ud_Velocity As System.Windows.Forms.NumericUpDown
    Friend WithEvents txt_Frequency As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LengthUnit As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
