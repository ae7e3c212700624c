<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_Cheb_LowPass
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
        Me.ud_Order = New System.Windows.Forms.NumericUpDown()
        Me.ud_Fc = New System.Windows.Forms.NumericUpDown()
        Me.ud_Z = New System.Windows.Forms.NumericUpDown()
        Me.ud_Ripple = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Order = New System.Windows.Forms.Label()
        Me.lbl_Fc = New System.Windows.Forms.Label()
        Me.lbl_Z = New System.Windows.Forms.Label()
        Me.lbl_Ripple = New System.Windows.Forms.Label()
        Me.cbo_Unit = New System.Windows.Forms.ComboBox()
        Me.lst_Result = New System.Windows.Forms.ListBox()
        Me.ZG_S21 = New ZedGraph.ZedGraphControl()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Ripple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 24)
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
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 418)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(800, 22)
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
        Me.pict_TopBar.Size = New System.Drawing.Size(800, 3)
        Me.pict_TopBar.TabStop = False
        '
        'lbl_Order
        '
        Me.lbl_Order.AutoSize = True
        Me.lbl_Order.Location = New System.Drawing.Point(10, 38)
        Me.lbl_Order.Name = "lbl_Order"
        Me.lbl_Order.Text = "Order"
        '
        'ud_Order
        '
        Me.ud_Order.Location = New System.Drawing.Point(130, 35)
        Me.ud_Order.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_Order.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Order.Name = "ud_Order"
        Me.ud_Order.Size = New System.Drawing.Size(100, 20)
        Me.ud_Order.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'lbl_Fc
        '
        Me.lbl_Fc.AutoSize = True
        Me.lbl_Fc.Location = New System.Drawing.Point(10, 65)
        Me.lbl_Fc.Name = "lbl_Fc"
        Me.lbl_Fc.Text = "Cut-off frequency"
        '
        'ud_Fc
        '
        Me.ud_Fc.Location = New System.Drawing.Point(130, 62)
        Me.ud_Fc.DecimalPlaces = 3
        Me.ud_Fc.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.ud_Fc.Minimum = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.ud_Fc.Name = "ud_Fc"
        Me.ud_Fc.Size = New System.Drawing.Size(100, 20)
        Me.ud_Fc.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lbl_Z
        '
        Me.lbl_Z.AutoSize = True
        Me.lbl_Z.Location = New System.Drawing.Point(10, 92)
        Me.lbl_Z.Name = "lbl_Z"
        Me.lbl_Z.Text = "Impedance (Ω)"
        '
        'ud_Z
        '
        Me.ud_Z.Location = New System.Drawing.Point(130, 89)
        Me.ud_Z.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Z.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Z.Name = "ud_Z"
        Me.ud_Z.Size = New System.Drawing.Size(100, 20)
        Me.ud_Z.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'lbl_Ripple
        '
        Me.lbl_Ripple.AutoSize = True
        Me.lbl_Ripple.Location = New System.Drawing.Point(10, 119)
        Me.lbl_Ripple.Name = "lbl_Ripple"
        Me.lbl_Ripple.Text = "Ripple (dB)"
        '
        'ud_Ripple
        '
        Me.ud_Ripple.Location = New System.Drawing.Point(130, 116)
        Me.ud_Ripple.DecimalPlaces = 2
        Me.ud_Ripple.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Ripple.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ud_Ripple.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Ripple.Name = "ud_Ripple"
        Me.ud_Ripple.Size = New System.Drawing.Size(100, 20)
        Me.ud_Ripple.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'cbo_Unit
        '
        Me.cbo_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Unit.Items.AddRange(New Object() {"Hz", "kHz", "MHz", "GHz"})
        Me.cbo_Unit.Location = New System.Drawing.Point(240, 62)
        Me.cbo_Unit.Name = "cbo_Unit"
        Me.cbo_Unit.Size = New System.Drawing.Size(60, 21)
        '
        'lst_Result
        '
        Me.lst_Result.Location = New System.Drawing.Point(10, 148)
        Me.lst_Result.Name = "lst_Result"
        Me.lst_Result.Size = New System.Drawing.Size(380, 257)
        '
        'ZG_S21
        '
        Me.ZG_S21.Location = New System.Drawing.Point(400, 35)
        Me.ZG_S21.Name = "ZG_S21"
        Me.ZG_S21.ScrollGrace = 0R
        Me.ZG_S21.ScrollMaxX = 0R
        Me.ZG_S21.ScrollMaxY = 0R
        Me.ZG_S21.ScrollMaxY2 = 0R
        Me.ZG_S21.ScrollMinX = 0R
        Me.ZG_S21.ScrollMinY = 0R
        Me.ZG_S21.ScrollMinY2 = 0R
        Me.ZG_S21.Size = New System.Drawing.Size(390, 370)
        '
        'Clc_Cheb_LowPass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 440)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ud_Order)
        Me.Controls.Add(Me.ud_Fc)
        Me.Controls.Add(Me.ud_Z)
        Me.Controls.Add(Me.ud_Ripple)
        Me.Controls.Add(Me.lbl_Order)
        Me.Controls.Add(Me.lbl_Fc)
        Me.Controls.Add(Me.lbl_Z)
        Me.Controls.Add(Me.lbl_Ripple)
        Me.Controls.Add(Me.cbo_Unit)
        Me.Controls.Add(Me.lst_Result)
        Me.Controls.Add(Me.ZG_S21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_Cheb_LowPass"
        Me.Text = "Chebyshev Low Pass Filter"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Ripple, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ud_Order As NumericUpDown
    Friend WithEvents ud_Fc As NumericUpDown
    Friend WithEvents ud_Z As NumericUpDown
    Friend WithEvents ud_Ripple As NumericUpDown
    Friend WithEvents lbl_Order As Label
    Friend WithEvents lbl_Fc As Label
    Friend WithEvents lbl_Z As Label
    Friend WithEvents lbl_Ripple As Label
    Friend WithEvents cbo_Unit As ComboBox
    Friend WithEvents lst_Result As ListBox
    Friend WithEvents ZG_S21 As ZedGraph.ZedGraphControl
End Class
