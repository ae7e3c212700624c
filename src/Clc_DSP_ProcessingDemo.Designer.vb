<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_DSP_ProcessingDemo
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
        Me.lbl_Modulation = New System.Windows.Forms.Label()
        Me.cbo_Modulation = New System.Windows.Forms.ComboBox()
        Me.lbl_Fc = New System.Windows.Forms.Label()
        Me.ud_Fc = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Fm = New System.Windows.Forms.Label()
        Me.ud_Fm = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Index = New System.Windows.Forms.Label()
        Me.ud_Index = New System.Windows.Forms.NumericUpDown()
        Me.lst_Lines = New System.Windows.Forms.ListBox()
        Me.ZG_Time = New ZedGraph.ZedGraphControl()
        Me.ZG_Spectrum = New ZedGraph.ZedGraphControl()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Index, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 448)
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
        'lbl_Modulation
        '
        Me.lbl_Modulation.AutoSize = True
        Me.lbl_Modulation.Text = "Modulation"
        Me.lbl_Modulation.Location = New System.Drawing.Point(10, 38)
        Me.lbl_Modulation.Name = "lbl_Modulation"
        '
        'cbo_Modulation
        '
        Me.cbo_Modulation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Modulation.Items.AddRange(New Object() {"AM", "FM"})
        Me.cbo_Modulation.Location = New System.Drawing.Point(150, 35)
        Me.cbo_Modulation.Name = "cbo_Modulation"
        Me.cbo_Modulation.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_Fc
        '
        Me.lbl_Fc.AutoSize = True
        Me.lbl_Fc.Text = "Carrier (Hz)"
        Me.lbl_Fc.Location = New System.Drawing.Point(10, 65)
        Me.lbl_Fc.Name = "lbl_Fc"
        '
        'ud_Fc
        '
        Me.ud_Fc.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.ud_Fc.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.ud_Fc.Increment = New Decimal(New Integer() {8, 0, 0, 0})
        Me.ud_Fc.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Fc.Location = New System.Drawing.Point(150, 62)
        Me.ud_Fc.Name = "ud_Fc"
        Me.ud_Fc.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Fm
        '
        Me.lbl_Fm.AutoSize = True
        Me.lbl_Fm.Text = "Modulating tone (Hz)"
        Me.lbl_Fm.Location = New System.Drawing.Point(10, 92)
        Me.lbl_Fm.Name = "lbl_Fm"
        '
        'ud_Fm
        '
        Me.ud_Fm.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.ud_Fm.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.ud_Fm.Increment = New Decimal(New Integer() {8, 0, 0, 0})
        Me.ud_Fm.Value = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_Fm.Location = New System.Drawing.Point(150, 89)
        Me.ud_Fm.Name = "ud_Fm"
        Me.ud_Fm.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Index
        '
        Me.lbl_Index.AutoSize = True
        Me.lbl_Index.Text = "Modulation index"
        Me.lbl_Index.Location = New System.Drawing.Point(10, 119)
        Me.lbl_Index.Name = "lbl_Index"
        '
        'ud_Index
        '
        Me.ud_Index.DecimalPlaces = 2
        Me.ud_Index.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Index.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_Index.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_Index.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ud_Index.Location = New System.Drawing.Point(150, 116)
        Me.ud_Index.Name = "ud_Index"
        Me.ud_Index.Size = New System.Drawing.Size(100, 20)
        '
        'lst_Lines
        '
        Me.lst_Lines.Location = New System.Drawing.Point(10, 148)
        Me.lst_Lines.Name = "lst_Lines"
        Me.lst_Lines.Size = New System.Drawing.Size(240, 200)
        '
        'ZG_Time
        '
        Me.ZG_Time.Location = New System.Drawing.Point(270, 35)
        Me.ZG_Time.Name = "ZG_Time"
        Me.ZG_Time.Size = New System.Drawing.Size(520, 200)
        Me.ZG_Time.ScrollGrace = 0R
        Me.ZG_Time.ScrollMaxX = 0R
        Me.ZG_Time.ScrollMaxY = 0R
        Me.ZG_Time.ScrollMaxY2 = 0R
        Me.ZG_Time.ScrollMinX = 0R
        Me.ZG_Time.ScrollMinY = 0R
        Me.ZG_Time.ScrollMinY2 = 0R
        '
        'ZG_Spectrum
        '
        Me.ZG_Spectrum.Location = New System.Drawing.Point(270, 240)
        Me.ZG_Spectrum.Name = "ZG_Spectrum"
        Me.ZG_Spectrum.Size = New System.Drawing.Size(520, 200)
        Me.ZG_Spectrum.ScrollGrace = 0R
        Me.ZG_Spectrum.ScrollMaxX = 0R
        Me.ZG_Spectrum.ScrollMaxY = 0R
        Me.ZG_Spectrum.ScrollMaxY2 = 0R
        Me.ZG_Spectrum.ScrollMinX = 0R
        Me.ZG_Spectrum.ScrollMinY = 0R
        Me.ZG_Spectrum.ScrollMinY2 = 0R
        '
        'Clc_DSP_ProcessingDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 470)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lbl_Modulation)
        Me.Controls.Add(Me.cbo_Modulation)
        Me.Controls.Add(Me.lbl_Fc)
        Me.Controls.Add(Me.ud_Fc)
        Me.Controls.Add(Me.lbl_Fm)
        Me.Controls.Add(Me.ud_Fm)
        Me.Controls.Add(Me.lbl_Index)
        Me.Controls.Add(Me.ud_Index)
        Me.Controls.Add(Me.lst_Lines)
        Me.Controls.Add(Me.ZG_Time)
        Me.Controls.Add(Me.ZG_Spectrum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_DSP_ProcessingDemo"
        Me.Text = "Digital Modulation Demonstrator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Index, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lbl_Modulation As Label
    Friend WithEvents cbo_Modulation As ComboBox
    Friend WithEvents lbl_Fc As Label
    Friend WithEvents ud_Fc As NumericUpDown
    Friend WithEvents lbl_Fm As Label
    Friend WithEvents ud_Fm As NumericUpDown
    Friend WithEvents lbl_Index As Label
    Friend WithEvents ud_Index As NumericUpDown
    Friend WithEvents lst_Lines As ListBox
    Friend WithEvents ZG_Time As ZedGraph.ZedGraphControl
    Friend WithEvents ZG_Spectrum As ZedGraph.ZedGraphControl
End Class
