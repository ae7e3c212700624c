<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RadarTargetVelocity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_RadarTargetVelocity))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_GroundSpeed = New System.Windows.Forms.TextBox()
        Me.txt_VectorialSpeed = New System.Windows.Forms.TextBox()
        Me.txt_Angle = New System.Windows.Forms.TextBox()
        Me.ud_MHz = New System.Windows.Forms.NumericUpDown()
        Me.ud_Range = New System.Windows.Forms.NumericUpDown()
        Me.ud_FL = New System.Windows.Forms.NumericUpDown()
        Me.ud_Kts = New System.Windows.Forms.NumericUpDown()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_Theta = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_Doppler = New System.Windows.Forms.TextBox()
        Me.pict_TopBa = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_MHz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Range, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_FL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Kts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(546, 24)
        Me.MenuStrip1.TabIndex = 1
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
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'ToolTip1
        '
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(342, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Target FL      i"
        Me.ToolTip1.SetToolTip(Me.Label4, "Enter the Flight Level in thousands of feet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'txt_GroundSpeed
        '
        Me.txt_GroundSpeed.Enabled = False
        Me.txt_GroundSpeed.Location = New System.Drawing.Point(53, 58)
        Me.txt_GroundSpeed.Name = "txt_GroundSpeed"
        Me.txt_GroundSpeed.Size = New System.Drawing.Size(58, 20)
        Me.txt_GroundSpeed.TabIndex = 36
        Me.txt_GroundSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_GroundSpeed, "Speed in km/h")
        '
        'txt_VectorialSpeed
        '
        Me.txt_VectorialSpeed.Enabled = False
        Me.txt_VectorialSpeed.Location = New System.Drawing.Point(89, 149)
        Me.txt_VectorialSpeed.Name = "txt_VectorialSpeed"
        Me.txt_VectorialSpeed.Size = New System.Drawing.Size(62, 20)
        Me.txt_VectorialSpeed.TabIndex = 37
        Me.txt_VectorialSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_VectorialSpeed, "Speed in km/h")
        '
        'txt_Angle
        '
        Me.txt_Angle.Enabled = False
        Me.txt_Angle.Location = New System.Drawing.Point(164, 72)
        Me.txt_Angle.Name = "txt_Angle"
        Me.txt_Angle.Size = New System.Drawing.Size(38, 20)
        Me.txt_Angle.TabIndex = 38
        Me.txt_Angle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_Angle, "Angle in degrees")
        '
        'ud_MHz
        '
        Me.ud_MHz.DecimalPlaces = 1
        Me.ud_MHz.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_MHz.Location = New System.Drawing.Point(430, 38)
        Me.ud_MHz.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.ud_MHz.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_MHz.Name = "ud_MHz"
        Me.ud_MHz.Size = New System.Drawing.Size(76, 20)
        Me.ud_MHz.TabIndex = 41
        Me.ud_MHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_MHz, "1000 to 99999 MHz")
        Me.ud_MHz.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'ud_Range
        '
        Me.ud_Range.DecimalPlaces = 1
        Me.ud_Range.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Range.Location = New System.Drawing.Point(430, 64)
        Me.ud_Range.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Range.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Range.Name = "ud_Range"
        Me.ud_Range.Size = New System.Drawing.Size(76, 20)
        Me.ud_Range.TabIndex = 42
        Me.ud_Range.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Range, "1000 to 99999 MHz")
        Me.ud_Range.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ud_FL
        '
        Me.ud_FL.DecimalPlaces = 2
        Me.ud_FL.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_FL.Location = New System.Drawing.Point(430, 91)
        Me.ud_FL.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ud_FL.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ud_FL.Name = "ud_FL"
        Me.ud_FL.Size = New System.Drawing.Size(76, 20)
        Me.ud_FL.TabIndex = 43
        Me.ud_FL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_FL, "1000 to 99999 MHz")
        Me.ud_FL.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ud_Kts
        '
        Me.ud_Kts.DecimalPlaces = 2
        Me.ud_Kts.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Kts.Location = New System.Drawing.Point(430, 117)
        Me.ud_Kts.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ud_Kts.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ud_Kts.Name = "ud_Kts"
        Me.ud_Kts.Size = New System.Drawing.Size(76, 20)
        Me.ud_Kts.TabIndex = 44
        Me.ud_Kts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Kts, "1000 to 99999 MHz")
        Me.ud_Kts.Value = New Decimal(New Integer() {400, 0, 0, 0})
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 236)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(546, 22)
        Me.StatusStrip1.TabIndex = 2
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(342, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Radar frequency"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(342, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Target speed"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(342, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Target range"
        '
        'txt_Theta
        '
        Me.txt_Theta.Enabled = False
        Me.txt_Theta.Location = New System.Drawing.Point(452, 154)
        Me.txt_Theta.Name = "txt_Theta"
        Me.txt_Theta.Size = New System.Drawing.Size(54, 20)
        Me.txt_Theta.TabIndex = 25
        Me.txt_Theta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(509, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "kts."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(509, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "km."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(509, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "MHz"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(342, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Angle Theta"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(508, 157)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Degr"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(508, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "kHz"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(342, 183)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Doppler shift"
        '
        'txt_Doppler
        '
        Me.txt_Doppler.Enabled = False
        Me.txt_Doppler.Location = New System.Drawing.Point(452, 180)
        Me.txt_Doppler.Name = "txt_Doppler"
        Me.txt_Doppler.Size = New System.Drawing.Size(54, 20)
        Me.txt_Doppler.TabIndex = 33
        Me.txt_Doppler.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pict_TopBa
        '
        Me.pict_TopBa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pict_TopBa.Image = CType(resources.GetObject("pict_TopBa.Image"), System.Drawing.Image)
        Me.pict_TopBa.Location = New System.Drawing.Point(8, 40)
        Me.pict_TopBa.Name = "pict_TopBa"
        Me.pict_TopBa.Size = New System.Drawing.Size(329, 184)
        Me.pict_TopBa.TabIndex = 0
        Me.pict_TopBa.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(153, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "km/h"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(114, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "km/h"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(547, 3)
        Me.pict_TopBar.TabIndex = 17
        Me.pict_TopBar.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(425, 212)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(108, 12)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "Last update 07-Aug-2023"
        '
        'Clc_RadarTargetVelocity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 258)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ud_Kts)
        Me.Controls.Add(Me.ud_FL)
        Me.Controls.Add(Me.ud_Range)
        Me.Controls.Add(Me.ud_MHz)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_Angle)
        Me.Controls.Add(Me.txt_VectorialSpeed)
        Me.Controls.Add(Me.txt_GroundSpeed)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt_Doppler)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Theta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.pict_TopBa)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_RadarTargetVelocity"
        Me.Text = "Target Velocity and Doppler shift"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_MHz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Range, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_FL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Kts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pict_TopBa As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_Theta As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txt_Doppler As TextBox
    Friend WithEvents txt_GroundSpeed As TextBox
    Friend WithEvents txt_VectorialSpeed As TextBox
    Friend WithEvents txt_Angle As TextBox
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ud_MHz As NumericUpDown
    Friend WithEvents ud_Range As NumericUpDown
    Friend WithEvents ud_FL As NumericUpDown
    Friend WithEvents ud_Kts As NumericUpDown
    Friend WithEvents Label19 As Label
End Class
