<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RCS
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
        Me.ud_TXpower = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ud_TXgain = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ud_RXgain = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_Frequency = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ud_RangeTX = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ud_RangeRX = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ud_RXpower = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_RCS = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_RCSdBsm = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TXpower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TXgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RXgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RangeTX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RangeRX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RXpower, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ud_TXpower
        '
        Me.ud_TXpower.DecimalPlaces = 1
        Me.ud_TXpower.Location = New System.Drawing.Point(200, 40)
        Me.ud_TXpower.Maximum = New Decimal(New Integer() {100000000, 0, 0, 0})
        Me.ud_TXpower.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_TXpower.Name = "ud_TXpower"
        Me.ud_TXpower.Size = New System.Drawing.Size(90, 20)
        Me.ud_TXpower.TabIndex = 2
        Me.ud_TXpower.Value = New Decimal(New Integer() {1000, 0, 0, 0})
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
        Me.Label3.Text = "Transmit antenna gain"
        '
        'ud_TXgain
        '
        Me.ud_TXgain.DecimalPlaces = 1
        Me.ud_TXgain.Location = New System.Drawing.Point(200, 68)
        Me.ud_TXgain.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.ud_TXgain.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.ud_TXgain.Name = "ud_TXgain"
        Me.ud_TXgain.Size = New System.Drawing.Size(90, 20)
        Me.ud_TXgain.TabIndex = 5
        Me.ud_TXgain.Value = New Decimal(New Integer() {30, 0, 0, 0})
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
        Me.Label5.Text = "Receive antenna gain"
        '
        'ud_RXgain
        '
        Me.ud_RXgain.DecimalPlaces = 1
        Me.ud_RXgain.Location = New System.Drawing.Point(200, 96)
        Me.ud_RXgain.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.ud_RXgain.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.ud_RXgain.Name = "ud_RXgain"
        Me.ud_RXgain.Size = New System.Drawing.Size(90, 20)
        Me.ud_RXgain.TabIndex = 8
        Me.ud_RXgain.Value = New Decimal(New Integer() {30, 0, 0, 0})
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
        Me.Label7.Text = "Frequency"
        '
        'ud_Frequency
        '
        Me.ud_Frequency.DecimalPlaces = 1
        Me.ud_Frequency.Location = New System.Drawing.Point(200, 124)
        Me.ud_Frequency.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Frequency.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Frequency.Name = "ud_Frequency"
        Me.ud_Frequency.Size = New System.Drawing.Size(90, 20)
        Me.ud_Frequency.TabIndex = 11
        Me.ud_Frequency.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(300, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "MHz"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Transmitter to target"
        '
        'ud_RangeTX
        '
        Me.ud_RangeTX.DecimalPlaces = 2
        Me.ud_RangeTX.Location = New System.Drawing.Point(200, 152)
        Me.ud_RangeTX.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_RangeTX.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RangeTX.Name = "ud_RangeTX"
        Me.ud_RangeTX.Size = New System.Drawing.Size(90, 20)
        Me.ud_RangeTX.TabIndex = 14
        Me.ud_RangeTX.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(300, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "km"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Target to receiver"
        '
        'ud_RangeRX
        '
        Me.ud_RangeRX.DecimalPlaces = 2
        Me.ud_RangeRX.Location = New System.Drawing.Point(200, 180)
        Me.ud_RangeRX.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_RangeRX.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RangeRX.Name = "ud_RangeRX"
        Me.ud_RangeRX.Size = New System.Drawing.Size(90, 20)
        Me.ud_RangeRX.TabIndex = 17
        Me.ud_RangeRX.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(300, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "km"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 211)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Received power"
        '
        'ud_RXpower
        '
        Me.ud_RXpower.DecimalPlaces = 1
        Me.ud_RXpower.Location = New System.Drawing.Point(200, 208)
        Me.ud_RXpower.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ud_RXpower.Minimum = New Decimal(New Integer() {250, 0, 0, -2147483648})
        Me.ud_RXpower.Name = "ud_RXpower"
        Me.ud_RXpower.Size = New System.Drawing.Size(90, 20)
        Me.ud_RXpower.TabIndex = 20
        Me.ud_RXpower.Value = New Decimal(New Integer() {93, 0, 0, -2147483648})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 211)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "dBm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Radar cross section"
        '
        'txt_RCS
        '
        Me.txt_RCS.Location = New System.Drawing.Point(200, 246)
        Me.txt_RCS.Name = "txt_RCS"
        Me.txt_RCS.ReadOnly = True
        Me.txt_RCS.Size = New System.Drawing.Size(90, 20)
        Me.txt_RCS.TabIndex = 23
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 249)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "m2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Radar cross section"
        '
        'txt_RCSdBsm
        '
        Me.txt_RCSdBsm.Location = New System.Drawing.Point(200, 274)
        Me.txt_RCSdBsm.Name = "txt_RCSdBsm"
        Me.txt_RCSdBsm.ReadOnly = True
        Me.txt_RCSdBsm.Size = New System.Drawing.Size(90, 20)
        Me.txt_RCSdBsm.TabIndex = 26
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(300, 277)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "dBsm"
        '
        'Clc_RCS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 332)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ud_TXpower)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ud_TXgain)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ud_RXgain)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ud_Frequency)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ud_RangeTX)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ud_RangeRX)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ud_RXpower)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt_RCS)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt_RCSdBsm)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_RCS"
        Me.Text = "Bistatic Radar Cross Section Calculator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TXpower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TXgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RXgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RangeTX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RangeRX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RXpower, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ud_TXpower As System.Windows.Forms.NumericUpDown
    Friend Label2 As System.Windows.Forms.Label
    Friend Label3 As System.Windows.Forms.Label
    Friend WithEvents ud_TXgain As System.Windows.Forms.NumericUpDown
    Friend Label4 As System.Windows.Forms.Label
    Friend Label5 As System.Windows.Forms.Label
    Friend WithEvents ud_RXgain As System.Windows.Forms.NumericUpDown
    Friend Label6 As System.Windows.Forms.Label
    Friend Label7 As System.Windows.Forms.Label
    Friend WithEvents ud_Frequency As System.Windows.Forms.NumericUpDown
    Friend Label8 As System.Windows.Forms.Label
    Friend Label9 As System.Windows.Forms.Label
    Friend WithEvents ud_RangeTX As System.Windows.Forms.NumericUpDown
    Friend Label10 As System.Windows.Forms.Label
    Friend Label11 As System.Windows.Forms.Label
    Friend WithEvents ud_RangeRX As System.Windows.Forms.NumericUpDown
    Friend Label12 As System.Windows.Forms.Label
    Friend Label13 As System.Windows.Forms.Label
    Friend WithEvents ud_RXpower As System.Windows.Forms.NumericUpDown
    Friend Label14 As System.Windows.Forms.Label
    Friend Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_RCS As System.Windows.Forms.TextBox
    Friend Label16 As System.Windows.Forms.Label
    Friend Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_RCSdBsm As System.Windows.Forms.TextBox
    Friend Label18 As System.Windows.Forms.Label
End Class
