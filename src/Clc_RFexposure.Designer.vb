<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RFexposure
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
        Me.ud_Power = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ud_Gain = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ud_Distance = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_PowerDensity = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_Efield = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_Head11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ud_Conductivity = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ud_Density = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_SAR = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Power, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Conductivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Density, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 310)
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
        Me.Label1.Text = "Transmit power"
        '
        'ud_Power
        '
        Me.ud_Power.DecimalPlaces = 2
        Me.ud_Power.Location = New System.Drawing.Point(200, 40)
        Me.ud_Power.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.ud_Power.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_Power.Name = "ud_Power"
        Me.ud_Power.Size = New System.Drawing.Size(90, 20)
        Me.ud_Power.TabIndex = 2
        Me.ud_Power.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(300, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "W"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Antenna gain"
        '
        'ud_Gain
        '
        Me.ud_Gain.DecimalPlaces = 1
        Me.ud_Gain.Location = New System.Drawing.Point(200, 68)
        Me.ud_Gain.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ud_Gain.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.ud_Gain.Name = "ud_Gain"
        Me.ud_Gain.Size = New System.Drawing.Size(90, 20)
        Me.ud_Gain.TabIndex = 5
        Me.ud_Gain.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "dBi"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Distance"
        '
        'ud_Distance
        '
        Me.ud_Distance.DecimalPlaces = 2
        Me.ud_Distance.Location = New System.Drawing.Point(200, 96)
        Me.ud_Distance.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Distance.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Distance.Name = "ud_Distance"
        Me.ud_Distance.Size = New System.Drawing.Size(90, 20)
        Me.ud_Distance.TabIndex = 8
        Me.ud_Distance.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "m"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Power density"
        '
        'txt_PowerDensity
        '
        Me.txt_PowerDensity.Location = New System.Drawing.Point(200, 124)
        Me.txt_PowerDensity.Name = "txt_PowerDensity"
        Me.txt_PowerDensity.ReadOnly = True
        Me.txt_PowerDensity.Size = New System.Drawing.Size(90, 20)
        Me.txt_PowerDensity.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(300, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "W/m2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Field strength"
        '
        'txt_Efield
        '
        Me.txt_Efield.Location = New System.Drawing.Point(200, 152)
        Me.txt_Efield.Name = "txt_Efield"
        Me.txt_Efield.ReadOnly = True
        Me.txt_Efield.Size = New System.Drawing.Size(90, 20)
        Me.txt_Efield.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(300, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "V/m"
        '
        'lbl_Head11
        '
        Me.lbl_Head11.AutoSize = True
        Me.lbl_Head11.Location = New System.Drawing.Point(20, 190)
        Me.lbl_Head11.Name = "lbl_Head11"
        Me.lbl_Head11.TabIndex = 16
        Me.lbl_Head11.Text = "SAR level"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 221)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Tissue conductivity"
        '
        'ud_Conductivity
        '
        Me.ud_Conductivity.DecimalPlaces = 2
        Me.ud_Conductivity.Location = New System.Drawing.Point(200, 218)
        Me.ud_Conductivity.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_Conductivity.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_Conductivity.Name = "ud_Conductivity"
        Me.ud_Conductivity.Size = New System.Drawing.Size(90, 20)
        Me.ud_Conductivity.TabIndex = 18
        Me.ud_Conductivity.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "S/m"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 249)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Tissue density"
        '
        'ud_Density
        '
        Me.ud_Density.Location = New System.Drawing.Point(200, 246)
        Me.ud_Density.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.ud_Density.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Density.Name = "ud_Density"
        Me.ud_Density.Size = New System.Drawing.Size(90, 20)
        Me.ud_Density.TabIndex = 21
        Me.ud_Density.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "kg/m3"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 277)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "SAR"
        '
        'txt_SAR
        '
        Me.txt_SAR.Location = New System.Drawing.Point(200, 274)
        Me.txt_SAR.Name = "txt_SAR"
        Me.txt_SAR.ReadOnly = True
        Me.txt_SAR.Size = New System.Drawing.Size(90, 20)
        Me.txt_SAR.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "W/kg"
        '
        'Clc_RFexposure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 332)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ud_Power)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ud_Gain)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ud_Distance)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_PowerDensity)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txt_Efield)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_Head11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ud_Conductivity)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ud_Density)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txt_SAR)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_RFexposure"
        Me.Text = "RF exposure"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Power, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Gain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Distance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Conductivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Density, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ud_Power As System.Windows.Forms.NumericUpDown
    Friend Label2 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend WithEvents ud_Gain As System.Windows.Forms.NumericUpDown
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend WithEvents ud_Distance As System.Windows.Forms.NumericUpDown
    Friend Label6 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_PowerDensity As System.Windows.Forms.TextBox
    Friend Label8 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_Efield As System.Windows.Forms.TextBox
    Friend Label10 As System.Windows.Forms.Label
    Friend lbl_Head11 As System.Windows.Forms.Label
    Friend Label12 As System.Windows.Forms.Label
    Friend WithEvents ud_Conductivity As System.Windows.Forms.NumericUpDown
    Friend Label13 As System.Windows.Forms.Label
    Friend Label14 As System.Windows.Forms.Label
    Friend WithEvents ud_Density As System.Windows.Forms.NumericUpDown
    Friend Label15 As System.Windows.Forms.Label
    Friend Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_SAR As System.Windows.Forms.TextBox
    Friend Label17 As System.Windows.Forms.Label
End Class
