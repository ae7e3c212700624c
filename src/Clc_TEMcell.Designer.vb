<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_TEMcell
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
        Me.lbl_Head1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_Power = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_PowerdBm = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ud_Impedance = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ud_Height = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_Efield = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_Head12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ud_Efield = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_ReqPower = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txt_ReqPowerdBm = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Power, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Impedance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Efield, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(330, 24)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 338)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(330, 22)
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
        Me.pict_TopBar.Size = New System.Drawing.Size(330, 3)
        Me.pict_TopBar.TabIndex = 0
        Me.pict_TopBar.TabStop = False
        '
        'lbl_Head1
        '
        Me.lbl_Head1.AutoSize = True
        Me.lbl_Head1.Location = New System.Drawing.Point(20, 40)
        Me.lbl_Head1.Name = "lbl_Head1"
        Me.lbl_Head1.TabIndex = 1
        Me.lbl_Head1.Text = "Field strength from power"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "RF power"
        '
        'ud_Power
        '
        Me.ud_Power.DecimalPlaces = 3
        Me.ud_Power.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Power.Location = New System.Drawing.Point(200, 68)
        Me.ud_Power.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Power.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Power.Name = "ud_Power"
        Me.ud_Power.Size = New System.Drawing.Size(90, 20)
        Me.ud_Power.TabIndex = 3
        Me.ud_Power.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "W"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "RF power"
        '
        'txt_PowerdBm
        '
        Me.txt_PowerdBm.Location = New System.Drawing.Point(200, 96)
        Me.txt_PowerdBm.Name = "txt_PowerdBm"
        Me.txt_PowerdBm.ReadOnly = True
        Me.txt_PowerdBm.Size = New System.Drawing.Size(90, 20)
        Me.txt_PowerdBm.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "dBm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "TEM cell impedance"
        '
        'ud_Impedance
        '
        Me.ud_Impedance.DecimalPlaces = 1
        Me.ud_Impedance.Location = New System.Drawing.Point(200, 124)
        Me.ud_Impedance.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Impedance.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Impedance.Name = "ud_Impedance"
        Me.ud_Impedance.Size = New System.Drawing.Size(90, 20)
        Me.ud_Impedance.TabIndex = 9
        Me.ud_Impedance.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Ohm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Septum height [h]"
        '
        'ud_Height
        '
        Me.ud_Height.DecimalPlaces = 3
        Me.ud_Height.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Height.Location = New System.Drawing.Point(200, 152)
        Me.ud_Height.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_Height.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Height.Name = "ud_Height"
        Me.ud_Height.Size = New System.Drawing.Size(90, 20)
        Me.ud_Height.TabIndex = 12
        Me.ud_Height.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "m"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Field strength"
        '
        'txt_Efield
        '
        Me.txt_Efield.Location = New System.Drawing.Point(200, 180)
        Me.txt_Efield.Name = "txt_Efield"
        Me.txt_Efield.ReadOnly = True
        Me.txt_Efield.Size = New System.Drawing.Size(90, 20)
        Me.txt_Efield.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(300, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "V/m"
        '
        'lbl_Head12
        '
        Me.lbl_Head12.AutoSize = True
        Me.lbl_Head12.Location = New System.Drawing.Point(20, 218)
        Me.lbl_Head12.Name = "lbl_Head12"
        Me.lbl_Head12.TabIndex = 17
        Me.lbl_Head12.Text = "Power from field strength"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 249)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Required field strength"
        '
        'ud_Efield
        '
        Me.ud_Efield.DecimalPlaces = 2
        Me.ud_Efield.Location = New System.Drawing.Point(200, 246)
        Me.ud_Efield.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Efield.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Efield.Name = "ud_Efield"
        Me.ud_Efield.Size = New System.Drawing.Size(90, 20)
        Me.ud_Efield.TabIndex = 19
        Me.ud_Efield.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(300, 249)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "V/m"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 277)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Required power"
        '
        'txt_ReqPower
        '
        Me.txt_ReqPower.Location = New System.Drawing.Point(200, 274)
        Me.txt_ReqPower.Name = "txt_ReqPower"
        Me.txt_ReqPower.ReadOnly = True
        Me.txt_ReqPower.Size = New System.Drawing.Size(90, 20)
        Me.txt_ReqPower.TabIndex = 22
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(300, 277)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "W"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 305)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Required power"
        '
        'txt_ReqPowerdBm
        '
        Me.txt_ReqPowerdBm.Location = New System.Drawing.Point(200, 302)
        Me.txt_ReqPowerdBm.Name = "txt_ReqPowerdBm"
        Me.txt_ReqPowerdBm.ReadOnly = True
        Me.txt_ReqPowerdBm.Size = New System.Drawing.Size(90, 20)
        Me.txt_ReqPowerdBm.TabIndex = 25
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(300, 305)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "dBm"
        '
        'Clc_TEMcell
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 360)
        Me.Controls.Add(Me.lbl_Head1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_Power)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_PowerdBm)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ud_Impedance)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ud_Height)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_Efield)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbl_Head12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ud_Efield)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt_ReqPower)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt_ReqPowerdBm)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_TEMcell"
        Me.Text = "TEM cell"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Power, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Impedance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Height, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Efield, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend lbl_Head1 As System.Windows.Forms.Label
    Friend Label2 As System.Windows.Forms.Label
    Friend WithEvents ud_Power As System.Windows.Forms.NumericUpDown
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_PowerdBm As System.Windows.Forms.TextBox
    Friend Label5 As System.Windows.Forms.Label
    Friend Label6 As System.Windows.Forms.Label
    Friend WithEvents ud_Impedance As System.Windows.Forms.NumericUpDown
    Friend Label7 As System.Windows.Forms.Label
    Friend Label8 As System.Windows.Forms.Label
    Friend WithEvents ud_Height As System.Windows.Forms.NumericUpDown
    Friend Label9 As System.Windows.Forms.Label
    Friend Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_Efield As System.Windows.Forms.TextBox
    Friend Label11 As System.Windows.Forms.Label
    Friend lbl_Head12 As System.Windows.Forms.Label
    Friend Label13 As System.Windows.Forms.Label
    Friend WithEvents ud_Efield As System.Windows.Forms.NumericUpDown
    Friend Label14 As System.Windows.Forms.Label
    Friend Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_ReqPower As System.Windows.Forms.TextBox
    Friend Label16 As System.Windows.Forms.Label
    Friend Label17 As System.Windows.Forms.Label
    Friend WithEvents txt_ReqPowerdBm As System.Windows.Forms.TextBox
    Friend Label18 As System.Windows.Forms.Label
End Class
