<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_IntDigFilter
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
        Me.UnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_Elements = New System.Windows.Forms.Label()
        Me.ud_Elements = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Ripple = New System.Windows.Forms.Label()
        Me.ud_Ripple = New System.Windows.Forms.NumericUpDown()
        Me.lbl_F0 = New System.Windows.Forms.Label()
        Me.ud_F0 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_BW = New System.Windows.Forms.Label()
        Me.ud_BW = New System.Windows.Forms.NumericUpDown()
        Me.lbl_R = New System.Windows.Forms.Label()
        Me.ud_R = New System.Windows.Forms.NumericUpDown()
        Me.lbl_H = New System.Windows.Forms.Label()
        Me.ud_H = New System.Windows.Forms.NumericUpDown()
        Me.lbl_D = New System.Windows.Forms.Label()
        Me.ud_D = New System.Windows.Forms.NumericUpDown()
        Me.btn_Graph = New System.Windows.Forms.Button()
        Me.btn_Mechanical = New System.Windows.Forms.Button()
        Me.lst_Result = New System.Windows.Forms.ListBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Elements, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Ripple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_F0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_BW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_R, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.UnitsToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(705, 24)
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'UnitsToolStripMenuItem
        '
        Me.UnitsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InchToolStripMenuItem, Me.CmToolStripMenuItem})
        Me.UnitsToolStripMenuItem.Name = "UnitsToolStripMenuItem"
        Me.UnitsToolStripMenuItem.Text = "Units"
        '
        'InchToolStripMenuItem
        '
        Me.InchToolStripMenuItem.Name = "InchToolStripMenuItem"
        Me.InchToolStripMenuItem.Text = "Inch"
        Me.InchToolStripMenuItem.Checked = True
        '
        'CmToolStripMenuItem
        '
        Me.CmToolStripMenuItem.Name = "CmToolStripMenuItem"
        Me.CmToolStripMenuItem.Text = "cm"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 338)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(705, 22)
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(705, 3)
        Me.pict_TopBar.TabStop = False
        '
        'lbl_Elements
        '
        Me.lbl_Elements.AutoSize = True
        Me.lbl_Elements.Text = "Elements"
        Me.lbl_Elements.Location = New System.Drawing.Point(10, 38)
        Me.lbl_Elements.Name = "lbl_Elements"
        '
        'ud_Elements
        '
        Me.ud_Elements.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.ud_Elements.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ud_Elements.Value = New Decimal(New Integer() {5, 0, 0, 0})
        Me.ud_Elements.Location = New System.Drawing.Point(150, 35)
        Me.ud_Elements.Name = "ud_Elements"
        Me.ud_Elements.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Ripple
        '
        Me.lbl_Ripple.AutoSize = True
        Me.lbl_Ripple.Text = "Ripple (dB)"
        Me.lbl_Ripple.Location = New System.Drawing.Point(10, 65)
        Me.lbl_Ripple.Name = "lbl_Ripple"
        '
        'ud_Ripple
        '
        Me.ud_Ripple.DecimalPlaces = 2
        Me.ud_Ripple.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Ripple.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ud_Ripple.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Ripple.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Ripple.Location = New System.Drawing.Point(150, 62)
        Me.ud_Ripple.Name = "ud_Ripple"
        Me.ud_Ripple.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_F0
        '
        Me.lbl_F0.AutoSize = True
        Me.lbl_F0.Text = "Centre frequency (GHz)"
        Me.lbl_F0.Location = New System.Drawing.Point(10, 92)
        Me.lbl_F0.Name = "lbl_F0"
        '
        'ud_F0
        '
        Me.ud_F0.DecimalPlaces = 3
        Me.ud_F0.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_F0.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_F0.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_F0.Location = New System.Drawing.Point(150, 89)
        Me.ud_F0.Name = "ud_F0"
        Me.ud_F0.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_BW
        '
        Me.lbl_BW.AutoSize = True
        Me.lbl_BW.Text = "Bandwidth (MHz)"
        Me.lbl_BW.Location = New System.Drawing.Point(10, 119)
        Me.lbl_BW.Name = "lbl_BW"
        '
        'ud_BW
        '
        Me.ud_BW.DecimalPlaces = 1
        Me.ud_BW.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.ud_BW.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_BW.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ud_BW.Location = New System.Drawing.Point(150, 116)
        Me.ud_BW.Name = "ud_BW"
        Me.ud_BW.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_R
        '
        Me.lbl_R.AutoSize = True
        Me.lbl_R.Text = "Impedance (Ω)"
        Me.lbl_R.Location = New System.Drawing.Point(10, 146)
        Me.lbl_R.Name = "lbl_R"
        '
        'ud_R
        '
        Me.ud_R.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_R.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_R.Value = New Decimal(New Integer() {50, 0, 0, 0})
        Me.ud_R.Location = New System.Drawing.Point(150, 143)
        Me.ud_R.Name = "ud_R"
        Me.ud_R.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_H
        '
        Me.lbl_H.AutoSize = True
        Me.lbl_H.Text = "Ground-plane spacing H"
        Me.lbl_H.Location = New System.Drawing.Point(10, 173)
        Me.lbl_H.Name = "lbl_H"
        '
        'ud_H
        '
        Me.ud_H.DecimalPlaces = 3
        Me.ud_H.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_H.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_H.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_H.Location = New System.Drawing.Point(150, 170)
        Me.ud_H.Name = "ud_H"
        Me.ud_H.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_D
        '
        Me.lbl_D.AutoSize = True
        Me.lbl_D.Text = "Rod diameter D"
        Me.lbl_D.Location = New System.Drawing.Point(10, 200)
        Me.lbl_D.Name = "lbl_D"
        '
        'ud_D
        '
        Me.ud_D.DecimalPlaces = 3
        Me.ud_D.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ud_D.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_D.Value = New Decimal(New Integer() {375, 0, 0, 196608})
        Me.ud_D.Location = New System.Drawing.Point(150, 197)
        Me.ud_D.Name = "ud_D"
        Me.ud_D.Size = New System.Drawing.Size(100, 20)
        '
        'btn_Graph
        '
        Me.btn_Graph.Text = "Response"
        Me.btn_Graph.Location = New System.Drawing.Point(10, 229)
        Me.btn_Graph.Name = "btn_Graph"
        Me.btn_Graph.Size = New System.Drawing.Size(120, 25)
        '
        'btn_Mechanical
        '
        Me.btn_Mechanical.Text = "Box drawing"
        Me.btn_Mechanical.Location = New System.Drawing.Point(140, 229)
        Me.btn_Mechanical.Name = "btn_Mechanical"
        Me.btn_Mechanical.Size = New System.Drawing.Size(110, 25)
        '
        'lst_Result
        '
        Me.lst_Result.Location = New System.Drawing.Point(265, 35)
        Me.lst_Result.Name = "lst_Result"
        Me.lst_Result.Size = New System.Drawing.Size(430, 290)
        '
        'Clc_IntDigFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 360)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lbl_Elements)
        Me.Controls.Add(Me.ud_Elements)
        Me.Controls.Add(Me.lbl_Ripple)
        Me.Controls.Add(Me.ud_Ripple)
        Me.Controls.Add(Me.lbl_F0)
        Me.Controls.Add(Me.ud_F0)
        Me.Controls.Add(Me.lbl_BW)
        Me.Controls.Add(Me.ud_BW)
        Me.Controls.Add(Me.lbl_R)
        Me.Controls.Add(Me.ud_R)
        Me.Controls.Add(Me.lbl_H)
        Me.Controls.Add(Me.ud_H)
        Me.Controls.Add(Me.lbl_D)
        Me.Controls.Add(Me.ud_D)
        Me.Controls.Add(Me.btn_Graph)
        Me.Controls.Add(Me.btn_Mechanical)
        Me.Controls.Add(Me.lst_Result)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_IntDigFilter"
        Me.Text = "Interdigital Filter Design"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Elements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Ripple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_F0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_BW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_R, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_D, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lbl_Elements As Label
    Friend WithEvents ud_Elements As NumericUpDown
    Friend WithEvents lbl_Ripple As Label
    Friend WithEvents ud_Ripple As NumericUpDown
    Friend WithEvents lbl_F0 As Label
    Friend WithEvents ud_F0 As NumericUpDown
    Friend WithEvents lbl_BW As Label
    Friend WithEvents ud_BW As NumericUpDown
    Friend WithEvents lbl_R As Label
    Friend WithEvents ud_R As NumericUpDown
    Friend WithEvents lbl_H As Label
    Friend WithEvents ud_H As NumericUpDown
    Friend WithEvents lbl_D As Label
    Friend WithEvents ud_D As NumericUpDown
    Friend WithEvents btn_Graph As Button
    Friend WithEvents btn_Mechanical As Button
    Friend WithEvents lst_Result As ListBox
    Friend WithEvents UnitsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CmToolStripMenuItem As ToolStripMenuItem
End Class
