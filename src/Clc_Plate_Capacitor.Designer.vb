<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Plate_Capacitor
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
        Me.ud_Plates = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_Area = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ud_Gap = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Capacitance = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ud_Capacitance = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_PlatesNeeded = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_Vpeak = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ud_Freq = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_MinGap = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Plates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Area, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Gap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Capacitance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Vpeak, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(300, 24)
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
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 300)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(300, 22)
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
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(300, 3)
        Me.pict_TopBar.TabIndex = 2
        Me.pict_TopBar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Number of plates"
        '
        'ud_Plates
        '
        Me.ud_Plates.Location = New System.Drawing.Point(176, 38)
        Me.ud_Plates.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Plates.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ud_Plates.Name = "ud_Plates"
        Me.ud_Plates.Size = New System.Drawing.Size(100, 20)
        Me.ud_Plates.TabIndex = 4
        Me.ud_Plates.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Plates.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Plate area [cm²]"
        '
        'ud_Area
        '
        Me.ud_Area.DecimalPlaces = 2
        Me.ud_Area.Location = New System.Drawing.Point(176, 66)
        Me.ud_Area.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Area.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Area.Name = "ud_Area"
        Me.ud_Area.Size = New System.Drawing.Size(100, 20)
        Me.ud_Area.TabIndex = 6
        Me.ud_Area.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Area.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ToolTip1.SetToolTip(Me.ud_Area, "Area where two plates overlap.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Plate gap [mm]"
        '
        'ud_Gap
        '
        Me.ud_Gap.DecimalPlaces = 2
        Me.ud_Gap.Location = New System.Drawing.Point(176, 94)
        Me.ud_Gap.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Gap.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Gap.Name = "ud_Gap"
        Me.ud_Gap.Size = New System.Drawing.Size(100, 20)
        Me.ud_Gap.TabIndex = 8
        Me.ud_Gap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Gap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Capacitance [pF]"
        '
        'txt_Capacitance
        '
        Me.txt_Capacitance.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txt_Capacitance.Location = New System.Drawing.Point(176, 122)
        Me.txt_Capacitance.Name = "txt_Capacitance"
        Me.txt_Capacitance.ReadOnly = True
        Me.txt_Capacitance.Size = New System.Drawing.Size(100, 20)
        Me.txt_Capacitance.TabIndex = 10
        Me.txt_Capacitance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_Capacitance, "C = ε0·(n−1)·A/d.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Wanted capacitance [pF]"
        '
        'ud_Capacitance
        '
        Me.ud_Capacitance.DecimalPlaces = 1
        Me.ud_Capacitance.Location = New System.Drawing.Point(176, 150)
        Me.ud_Capacitance.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Capacitance.Name = "ud_Capacitance"
        Me.ud_Capacitance.Size = New System.Drawing.Size(100, 20)
        Me.ud_Capacitance.TabIndex = 12
        Me.ud_Capacitance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Capacitance.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Plates needed"
        '
        'txt_PlatesNeeded
        '
        Me.txt_PlatesNeeded.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txt_PlatesNeeded.Location = New System.Drawing.Point(176, 178)
        Me.txt_PlatesNeeded.Name = "txt_PlatesNeeded"
        Me.txt_PlatesNeeded.ReadOnly = True
        Me.txt_PlatesNeeded.Size = New System.Drawing.Size(100, 20)
        Me.txt_PlatesNeeded.TabIndex = 14
        Me.txt_PlatesNeeded.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_PlatesNeeded, "Plates for the wanted capacitance at this area and gap.")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Peak voltage [kV]"
        '
        'ud_Vpeak
        '
        Me.ud_Vpeak.DecimalPlaces = 2
        Me.ud_Vpeak.Location = New System.Drawing.Point(176, 206)
        Me.ud_Vpeak.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Vpeak.Name = "ud_Vpeak"
        Me.ud_Vpeak.Size = New System.Drawing.Size(100, 20)
        Me.ud_Vpeak.TabIndex = 16
        Me.ud_Vpeak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Vpeak.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Frequency [MHz]"
        '
        'ud_Freq
        '
        Me.ud_Freq.DecimalPlaces = 2
        Me.ud_Freq.Location = New System.Drawing.Point(176, 234)
        Me.ud_Freq.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Freq.Name = "ud_Freq"
        Me.ud_Freq.Size = New System.Drawing.Size(100, 20)
        Me.ud_Freq.TabIndex = 18
        Me.ud_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Freq.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 264)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Minimum gap [mm]"
        '
        'txt_MinGap
        '
        Me.txt_MinGap.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txt_MinGap.Location = New System.Drawing.Point(176, 262)
        Me.txt_MinGap.Name = "txt_MinGap"
        Me.txt_MinGap.ReadOnly = True
        Me.txt_MinGap.Size = New System.Drawing.Size(100, 20)
        Me.txt_MinGap.TabIndex = 20
        Me.txt_MinGap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_MinGap, "Gap at which air breaks down at the peak voltage at this frequency.")
        '
        'Clc_Plate_Capacitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 322)
        Me.Controls.Add(Me.txt_MinGap)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ud_Freq)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ud_Vpeak)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txt_PlatesNeeded)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ud_Capacitance)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Capacitance)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ud_Gap)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ud_Area)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_Plates)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_Plate_Capacitor"
        Me.Text = "Multi plate air capacitor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Plates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Area, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Gap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Capacitance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Vpeak, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label1 As Label
    Friend WithEvents ud_Plates As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents ud_Area As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents ud_Gap As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_Capacitance As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ud_Capacitance As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents txt_PlatesNeeded As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ud_Vpeak As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents ud_Freq As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents txt_MinGap As TextBox
End Class
