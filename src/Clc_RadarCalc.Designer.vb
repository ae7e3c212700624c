<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RadarCalc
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ud_Frequency = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ud_RadarTXpower = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ud_RadarAntGain = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_Range = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ud_TargetRCS = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_TargetPD = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_TargetEfield = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_TargetRXpower = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_TargetGain = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt_ReflectedPower = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_RadarPD = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_RadarEfield = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt_RadarRXpower = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RadarTXpower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RadarAntGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Range, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TargetRCS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(340, 24)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 422)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(340, 22)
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
        Me.pict_TopBar.Size = New System.Drawing.Size(340, 3)
        Me.pict_TopBar.TabIndex = 0
        Me.pict_TopBar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Frequency"
        '
        'ud_Frequency
        '
        Me.ud_Frequency.DecimalPlaces = 1
        Me.ud_Frequency.Location = New System.Drawing.Point(200, 40)
        Me.ud_Frequency.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Frequency.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Frequency.Name = "ud_Frequency"
        Me.ud_Frequency.Size = New System.Drawing.Size(90, 20)
        Me.ud_Frequency.TabIndex = 2
        Me.ud_Frequency.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(300, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "MHz"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Radar transmit power"
        '
        'ud_RadarTXpower
        '
        Me.ud_RadarTXpower.DecimalPlaces = 1
        Me.ud_RadarTXpower.Location = New System.Drawing.Point(200, 68)
        Me.ud_RadarTXpower.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.ud_RadarTXpower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_RadarTXpower.Name = "ud_RadarTXpower"
        Me.ud_RadarTXpower.Size = New System.Drawing.Size(90, 20)
        Me.ud_RadarTXpower.TabIndex = 5
        Me.ud_RadarTXpower.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "W"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Radar antenna gain"
        '
        'ud_RadarAntGain
        '
        Me.ud_RadarAntGain.DecimalPlaces = 1
        Me.ud_RadarAntGain.Location = New System.Drawing.Point(200, 96)
        Me.ud_RadarAntGain.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.ud_RadarAntGain.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.ud_RadarAntGain.Name = "ud_RadarAntGain"
        Me.ud_RadarAntGain.Size = New System.Drawing.Size(90, 20)
        Me.ud_RadarAntGain.TabIndex = 8
        Me.ud_RadarAntGain.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "dBi"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Radar to target range"
        '
        'ud_Range
        '
        Me.ud_Range.Location = New System.Drawing.Point(200, 124)
        Me.ud_Range.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Range.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Range.Name = "ud_Range"
        Me.ud_Range.Size = New System.Drawing.Size(90, 20)
        Me.ud_Range.TabIndex = 11
        Me.ud_Range.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(300, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "km"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Target RCS"
        '
        'ud_TargetRCS
        '
        Me.ud_TargetRCS.DecimalPlaces = 3
        Me.ud_TargetRCS.Location = New System.Drawing.Point(200, 152)
        Me.ud_TargetRCS.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_TargetRCS.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_TargetRCS.Name = "ud_TargetRCS"
        Me.ud_TargetRCS.Size = New System.Drawing.Size(90, 20)
        Me.ud_TargetRCS.TabIndex = 14
        Me.ud_TargetRCS.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(300, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "m2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 193)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Power density at target"
        '
        'txt_TargetPD
        '
        Me.txt_TargetPD.Location = New System.Drawing.Point(200, 190)
        Me.txt_TargetPD.Name = "txt_TargetPD"
        Me.txt_TargetPD.ReadOnly = True
        Me.txt_TargetPD.Size = New System.Drawing.Size(90, 20)
        Me.txt_TargetPD.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(300, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "W/m2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "E-field at target"
        '
        'txt_TargetEfield
        '
        Me.txt_TargetEfield.Location = New System.Drawing.Point(200, 218)
        Me.txt_TargetEfield.Name = "txt_TargetEfield"
        Me.txt_TargetEfield.ReadOnly = True
        Me.txt_TargetEfield.Size = New System.Drawing.Size(90, 20)
        Me.txt_TargetEfield.TabIndex = 20
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 221)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "V/m"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Received power (omni)"
        '
        'txt_TargetRXpower
        '
        Me.txt_TargetRXpower.Location = New System.Drawing.Point(200, 246)
        Me.txt_TargetRXpower.Name = "txt_TargetRXpower"
        Me.txt_TargetRXpower.ReadOnly = True
        Me.txt_TargetRXpower.Size = New System.Drawing.Size(90, 20)
        Me.txt_TargetRXpower.TabIndex = 23
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 249)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "dBm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Target gain 4*pi*RCS/lambda^2"
        '
        'txt_TargetGain
        '
        Me.txt_TargetGain.Location = New System.Drawing.Point(200, 274)
        Me.txt_TargetGain.Name = "txt_TargetGain"
        Me.txt_TargetGain.ReadOnly = True
        Me.txt_TargetGain.Size = New System.Drawing.Size(90, 20)
        Me.txt_TargetGain.TabIndex = 26
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(300, 277)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "dB"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 305)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Reflected power"
        '
        'txt_ReflectedPower
        '
        Me.txt_ReflectedPower.Location = New System.Drawing.Point(200, 302)
        Me.txt_ReflectedPower.Name = "txt_ReflectedPower"
        Me.txt_ReflectedPower.ReadOnly = True
        Me.txt_ReflectedPower.Size = New System.Drawing.Size(90, 20)
        Me.txt_ReflectedPower.TabIndex = 29
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(300, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "dBm"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 333)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Power density at radar"
        '
        'txt_RadarPD
        '
        Me.txt_RadarPD.Location = New System.Drawing.Point(200, 330)
        Me.txt_RadarPD.Name = "txt_RadarPD"
        Me.txt_RadarPD.ReadOnly = True
        Me.txt_RadarPD.Size = New System.Drawing.Size(90, 20)
        Me.txt_RadarPD.TabIndex = 32
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(300, 333)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "W/m2"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 361)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "E-field at radar"
        '
        'txt_RadarEfield
        '
        Me.txt_RadarEfield.Location = New System.Drawing.Point(200, 358)
        Me.txt_RadarEfield.Name = "txt_RadarEfield"
        Me.txt_RadarEfield.ReadOnly = True
        Me.txt_RadarEfield.Size = New System.Drawing.Size(90, 20)
        Me.txt_RadarEfield.TabIndex = 35
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(300, 361)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "V/m"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(20, 389)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Received at the radar"
        '
        'txt_RadarRXpower
        '
        Me.txt_RadarRXpower.Location = New System.Drawing.Point(200, 386)
        Me.txt_RadarRXpower.Name = "txt_RadarRXpower"
        Me.txt_RadarRXpower.ReadOnly = True
        Me.txt_RadarRXpower.Size = New System.Drawing.Size(90, 20)
        Me.txt_RadarRXpower.TabIndex = 38
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(300, 389)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "dBm"
        '
        'Clc_RadarCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 444)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ud_Frequency)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ud_RadarTXpower)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ud_RadarAntGain)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ud_Range)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ud_TargetRCS)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_TargetPD)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt_TargetEfield)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt_TargetRXpower)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt_TargetGain)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txt_ReflectedPower)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txt_RadarPD)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txt_RadarEfield)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txt_RadarRXpower)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_RadarCalc"
        Me.Text = "Radar target simulation"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RadarTXpower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RadarAntGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Range, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TargetRCS, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend Label1 As System.Windows.Forms.Label
    Friend WithEvents ud_Frequency As System.Windows.Forms.NumericUpDown
    Friend Label2 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend WithEvents ud_RadarTXpower As System.Windows.Forms.NumericUpDown
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend WithEvents ud_RadarAntGain As System.Windows.Forms.NumericUpDown
    Friend Label6 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label
    Friend WithEvents ud_Range As System.Windows.Forms.NumericUpDown
    Friend Label8 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend WithEvents ud_TargetRCS As System.Windows.Forms.NumericUpDown
    Friend Label10 As System.Windows.Forms.Label
    Friend Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_TargetPD As System.Windows.Forms.TextBox
    Friend Label12 As System.Windows.Forms.Label
    Friend Label13 As System.Windows.Forms.Label
    Friend WithEvents txt_TargetEfield As System.Windows.Forms.TextBox
    Friend Label14 As System.Windows.Forms.Label
    Friend Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_TargetRXpower As System.Windows.Forms.TextBox
    Friend Label16 As System.Windows.Forms.Label
    Friend Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_TargetGain As System.Windows.Forms.TextBox
    Friend Label18 As System.Windows.Forms.Label
    Friend Label19 As System.Windows.Forms.Label
    Friend WithEvents txt_ReflectedPower As System.Windows.Forms.TextBox
    Friend Label20 As System.Windows.Forms.Label
    Friend Label21 As System.Windows.Forms.Label
    Friend WithEvents txt_RadarPD As System.Windows.Forms.TextBox
    Friend Label22 As System.Windows.Forms.Label
    Friend Label23 As System.Windows.Forms.Label
    Friend WithEvents txt_RadarEfield As System.Windows.Forms.TextBox
    Friend Label24 As System.Windows.Forms.Label
    Friend Label25 As System.Windows.Forms.Label
    Friend WithEvents txt_RadarRXpower As System.Windows.Forms.TextBox
    Friend Label26 As System.Windows.Forms.Label
End Class
