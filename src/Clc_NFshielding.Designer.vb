<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_NFshielding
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
        Me.cbo_Material = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_Frequency = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ud_Thickness = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ud_Distance = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Skindepth = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_A = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_R_E = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_R_H = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_SE_E = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_SE_H = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Thickness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Distance, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 338)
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
        Me.Label1.Text = "Material"
        '
        'cbo_Material
        '
        Me.cbo_Material.Location = New System.Drawing.Point(200, 40)
        Me.cbo_Material.Name = "cbo_Material"
        Me.cbo_Material.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Material.Items.AddRange(New Object() {"Copper", "Aluminium", "Gold", "Silver", "Nickel"})
        Me.cbo_Material.Size = New System.Drawing.Size(90, 21)
        Me.cbo_Material.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Frequency"
        '
        'ud_Frequency
        '
        Me.ud_Frequency.DecimalPlaces = 3
        Me.ud_Frequency.Location = New System.Drawing.Point(200, 68)
        Me.ud_Frequency.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_Frequency.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Frequency.Name = "ud_Frequency"
        Me.ud_Frequency.Size = New System.Drawing.Size(90, 20)
        Me.ud_Frequency.TabIndex = 4
        Me.ud_Frequency.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(300, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "MHz"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Thickness"
        '
        'ud_Thickness
        '
        Me.ud_Thickness.DecimalPlaces = 3
        Me.ud_Thickness.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Thickness.Location = New System.Drawing.Point(200, 96)
        Me.ud_Thickness.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_Thickness.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Thickness.Name = "ud_Thickness"
        Me.ud_Thickness.Size = New System.Drawing.Size(90, 20)
        Me.ud_Thickness.TabIndex = 7
        Me.ud_Thickness.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(300, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "mm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Distance to the source"
        '
        'ud_Distance
        '
        Me.ud_Distance.DecimalPlaces = 3
        Me.ud_Distance.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Distance.Location = New System.Drawing.Point(200, 124)
        Me.ud_Distance.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Distance.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Distance.Name = "ud_Distance"
        Me.ud_Distance.Size = New System.Drawing.Size(90, 20)
        Me.ud_Distance.TabIndex = 10
        Me.ud_Distance.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(300, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "m"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 165)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Skin depth"
        '
        'txt_Skindepth
        '
        Me.txt_Skindepth.Location = New System.Drawing.Point(200, 162)
        Me.txt_Skindepth.Name = "txt_Skindepth"
        Me.txt_Skindepth.ReadOnly = True
        Me.txt_Skindepth.Size = New System.Drawing.Size(90, 20)
        Me.txt_Skindepth.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(300, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "um"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Absorption A"
        '
        'txt_A
        '
        Me.txt_A.Location = New System.Drawing.Point(200, 190)
        Me.txt_A.Name = "txt_A"
        Me.txt_A.ReadOnly = True
        Me.txt_A.Size = New System.Drawing.Size(90, 20)
        Me.txt_A.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(300, 193)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "dB"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 221)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Reflection R, E-field source"
        '
        'txt_R_E
        '
        Me.txt_R_E.Location = New System.Drawing.Point(200, 218)
        Me.txt_R_E.Name = "txt_R_E"
        Me.txt_R_E.ReadOnly = True
        Me.txt_R_E.Size = New System.Drawing.Size(90, 20)
        Me.txt_R_E.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(300, 221)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "dB"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 249)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Reflection R, H-field source"
        '
        'txt_R_H
        '
        Me.txt_R_H.Location = New System.Drawing.Point(200, 246)
        Me.txt_R_H.Name = "txt_R_H"
        Me.txt_R_H.ReadOnly = True
        Me.txt_R_H.Size = New System.Drawing.Size(90, 20)
        Me.txt_R_H.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(300, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "dB"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 277)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Shielding, E-field source"
        '
        'txt_SE_E
        '
        Me.txt_SE_E.Location = New System.Drawing.Point(200, 274)
        Me.txt_SE_E.Name = "txt_SE_E"
        Me.txt_SE_E.ReadOnly = True
        Me.txt_SE_E.Size = New System.Drawing.Size(90, 20)
        Me.txt_SE_E.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 277)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "dB"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(20, 305)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Shielding, H-field source"
        '
        'txt_SE_H
        '
        Me.txt_SE_H.Location = New System.Drawing.Point(200, 302)
        Me.txt_SE_H.Name = "txt_SE_H"
        Me.txt_SE_H.ReadOnly = True
        Me.txt_SE_H.Size = New System.Drawing.Size(90, 20)
        Me.txt_SE_H.TabIndex = 28
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(300, 305)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "dB"
        '
        'Clc_NFshielding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 360)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbo_Material)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_Frequency)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ud_Thickness)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ud_Distance)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_Skindepth)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt_A)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_R_E)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt_R_H)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txt_SE_E)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txt_SE_H)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_NFshielding"
        Me.Text = "Near Field Shielding"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Frequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Thickness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Distance, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cbo_Material As System.Windows.Forms.ComboBox
    Friend Label2 As System.Windows.Forms.Label
    Friend WithEvents ud_Frequency As System.Windows.Forms.NumericUpDown
    Friend Label3 As System.Windows.Forms.Label
    Friend Label4 As System.Windows.Forms.Label
    Friend WithEvents ud_Thickness As System.Windows.Forms.NumericUpDown
    Friend Label5 As System.Windows.Forms.Label
    Friend Label6 As System.Windows.Forms.Label
    Friend WithEvents ud_Distance As System.Windows.Forms.NumericUpDown
    Friend Label7 As System.Windows.Forms.Label
    Friend Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_Skindepth As System.Windows.Forms.TextBox
    Friend Label9 As System.Windows.Forms.Label
    Friend Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_A As System.Windows.Forms.TextBox
    Friend Label11 As System.Windows.Forms.Label
    Friend Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_R_E As System.Windows.Forms.TextBox
    Friend Label13 As System.Windows.Forms.Label
    Friend Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_R_H As System.Windows.Forms.TextBox
    Friend Label15 As System.Windows.Forms.Label
    Friend Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_SE_E As System.Windows.Forms.TextBox
    Friend Label17 As System.Windows.Forms.Label
    Friend Label18 As System.Windows.Forms.Label
    Friend WithEvents txt_SE_H As System.Windows.Forms.TextBox
    Friend Label19 As System.Windows.Forms.Label
End Class
