<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SingleLayerCoil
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
        Me.ud_Diameter = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_Length = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ud_Turns = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Inductance = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ud_WantedL = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_TurnsNeeded = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Diameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Length, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Turns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_WantedL, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 216)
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
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Coil diameter [mm]"
        '
        'ud_Diameter
        '
        Me.ud_Diameter.DecimalPlaces = 1
        Me.ud_Diameter.Location = New System.Drawing.Point(176, 38)
        Me.ud_Diameter.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Diameter.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Diameter.Name = "ud_Diameter"
        Me.ud_Diameter.Size = New System.Drawing.Size(100, 20)
        Me.ud_Diameter.TabIndex = 4
        Me.ud_Diameter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Diameter.Value = New Decimal(New Integer() {254, 0, 0, 65536})
        Me.ToolTip1.SetToolTip(Me.ud_Diameter, "Diameter to the centre of the wire.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Coil length [mm]"
        '
        'ud_Length
        '
        Me.ud_Length.DecimalPlaces = 1
        Me.ud_Length.Location = New System.Drawing.Point(176, 66)
        Me.ud_Length.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Length.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Length.Name = "ud_Length"
        Me.ud_Length.Size = New System.Drawing.Size(100, 20)
        Me.ud_Length.TabIndex = 6
        Me.ud_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Length.Value = New Decimal(New Integer() {254, 0, 0, 65536})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Turns"
        '
        'ud_Turns
        '
        Me.ud_Turns.DecimalPlaces = 1
        Me.ud_Turns.Location = New System.Drawing.Point(176, 94)
        Me.ud_Turns.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Turns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Turns.Name = "ud_Turns"
        Me.ud_Turns.Size = New System.Drawing.Size(100, 20)
        Me.ud_Turns.TabIndex = 8
        Me.ud_Turns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Turns.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Inductance [µH]"
        '
        'txt_Inductance
        '
        Me.txt_Inductance.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txt_Inductance.Location = New System.Drawing.Point(176, 122)
        Me.txt_Inductance.Name = "txt_Inductance"
        Me.txt_Inductance.ReadOnly = True
        Me.txt_Inductance.Size = New System.Drawing.Size(100, 20)
        Me.txt_Inductance.TabIndex = 10
        Me.txt_Inductance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_Inductance, "Wheeler: L = d²·n² / (457.2·d + 1016·l), d and l in mm.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Wanted inductance [µH]"
        '
        'ud_WantedL
        '
        Me.ud_WantedL.DecimalPlaces = 3
        Me.ud_WantedL.Location = New System.Drawing.Point(176, 150)
        Me.ud_WantedL.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_WantedL.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_WantedL.Name = "ud_WantedL"
        Me.ud_WantedL.Size = New System.Drawing.Size(100, 20)
        Me.ud_WantedL.TabIndex = 12
        Me.ud_WantedL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_WantedL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Turns needed"
        '
        'txt_TurnsNeeded
        '
        Me.txt_TurnsNeeded.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txt_TurnsNeeded.Location = New System.Drawing.Point(176, 178)
        Me.txt_TurnsNeeded.Name = "txt_TurnsNeeded"
        Me.txt_TurnsNeeded.ReadOnly = True
        Me.txt_TurnsNeeded.Size = New System.Drawing.Size(100, 20)
        Me.txt_TurnsNeeded.TabIndex = 14
        Me.txt_TurnsNeeded.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txt_TurnsNeeded, "Turns for the wanted inductance at this diameter and length.")
        '
        'Clc_SingleLayerCoil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 238)
        Me.Controls.Add(Me.txt_TurnsNeeded)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ud_WantedL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Inductance)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ud_Turns)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ud_Length)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ud_Diameter)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_SingleLayerCoil"
        Me.Text = "Single layer air coil"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Diameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Length, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Turns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_WantedL, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ud_Diameter As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents ud_Length As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents ud_Turns As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_Inductance As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ud_WantedL As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents txt_TurnsNeeded As TextBox
End Class
