<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ZoomFFTDemo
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
        Me.lbl_Fs = New System.Windows.Forms.Label()
        Me.ud_Fs = New System.Windows.Forms.NumericUpDown()
        Me.lbl_F1 = New System.Windows.Forms.Label()
        Me.ud_F1 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_F2 = New System.Windows.Forms.Label()
        Me.ud_F2 = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Centre = New System.Windows.Forms.Label()
        Me.ud_Centre = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Zoom = New System.Windows.Forms.Label()
        Me.cbo_Zoom = New System.Windows.Forms.ComboBox()
        Me.lbl_Resolution = New System.Windows.Forms.Label()
        Me.lst_Peaks = New System.Windows.Forms.ListBox()
        Me.ZG_FFT = New ZedGraph.ZedGraphControl()
        Me.ZG_Zoom = New ZedGraph.ZedGraphControl()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_F1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_F2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Centre, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lbl_Fs
        '
        Me.lbl_Fs.AutoSize = True
        Me.lbl_Fs.Text = "Sampling rate (Hz)"
        Me.lbl_Fs.Location = New System.Drawing.Point(10, 38)
        Me.lbl_Fs.Name = "lbl_Fs"
        '
        'ud_Fs
        '
        Me.ud_Fs.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.ud_Fs.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Fs.Value = New Decimal(New Integer() {40960, 0, 0, 0})
        Me.ud_Fs.Location = New System.Drawing.Point(150, 35)
        Me.ud_Fs.Name = "ud_Fs"
        Me.ud_Fs.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_F1
        '
        Me.lbl_F1.AutoSize = True
        Me.lbl_F1.Text = "Tone 1 (Hz)"
        Me.lbl_F1.Location = New System.Drawing.Point(10, 65)
        Me.lbl_F1.Name = "lbl_F1"
        '
        'ud_F1
        '
        Me.ud_F1.DecimalPlaces = 1
        Me.ud_F1.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.ud_F1.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_F1.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_F1.Location = New System.Drawing.Point(150, 62)
        Me.ud_F1.Name = "ud_F1"
        Me.ud_F1.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_F2
        '
        Me.lbl_F2.AutoSize = True
        Me.lbl_F2.Text = "Tone 2 (Hz)"
        Me.lbl_F2.Location = New System.Drawing.Point(10, 92)
        Me.lbl_F2.Name = "lbl_F2"
        '
        'ud_F2
        '
        Me.ud_F2.DecimalPlaces = 1
        Me.ud_F2.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.ud_F2.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_F2.Value = New Decimal(New Integer() {10020, 0, 0, 0})
        Me.ud_F2.Location = New System.Drawing.Point(150, 89)
        Me.ud_F2.Name = "ud_F2"
        Me.ud_F2.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Centre
        '
        Me.lbl_Centre.AutoSize = True
        Me.lbl_Centre.Text = "Zoom centre (Hz)"
        Me.lbl_Centre.Location = New System.Drawing.Point(10, 119)
        Me.lbl_Centre.Name = "lbl_Centre"
        '
        'ud_Centre
        '
        Me.ud_Centre.DecimalPlaces = 1
        Me.ud_Centre.Maximum = New Decimal(New Integer() {5000000, 0, 0, 0})
        Me.ud_Centre.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_Centre.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Centre.Location = New System.Drawing.Point(150, 116)
        Me.ud_Centre.Name = "ud_Centre"
        Me.ud_Centre.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Zoom
        '
        Me.lbl_Zoom.AutoSize = True
        Me.lbl_Zoom.Text = "Zoom factor"
        Me.lbl_Zoom.Location = New System.Drawing.Point(10, 146)
        Me.lbl_Zoom.Name = "lbl_Zoom"
        '
        'cbo_Zoom
        '
        Me.cbo_Zoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Zoom.Items.AddRange(New Object() {"2", "4", "8", "16", "32"})
        Me.cbo_Zoom.Location = New System.Drawing.Point(150, 143)
        Me.cbo_Zoom.Name = "cbo_Zoom"
        Me.cbo_Zoom.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_Resolution
        '
        Me.lbl_Resolution.AutoSize = True
        Me.lbl_Resolution.Text = ""
        Me.lbl_Resolution.Location = New System.Drawing.Point(10, 178)
        Me.lbl_Resolution.Name = "lbl_Resolution"
        '
        'lst_Peaks
        '
        Me.lst_Peaks.Location = New System.Drawing.Point(10, 203)
        Me.lst_Peaks.Name = "lst_Peaks"
        Me.lst_Peaks.Size = New System.Drawing.Size(240, 120)
        '
        'ZG_FFT
        '
        Me.ZG_FFT.Location = New System.Drawing.Point(270, 35)
        Me.ZG_FFT.Name = "ZG_FFT"
        Me.ZG_FFT.Size = New System.Drawing.Size(520, 200)
        Me.ZG_FFT.ScrollGrace = 0R
        Me.ZG_FFT.ScrollMaxX = 0R
        Me.ZG_FFT.ScrollMaxY = 0R
        Me.ZG_FFT.ScrollMaxY2 = 0R
        Me.ZG_FFT.ScrollMinX = 0R
        Me.ZG_FFT.ScrollMinY = 0R
        Me.ZG_FFT.ScrollMinY2 = 0R
        '
        'ZG_Zoom
        '
        Me.ZG_Zoom.Location = New System.Drawing.Point(270, 240)
        Me.ZG_Zoom.Name = "ZG_Zoom"
        Me.ZG_Zoom.Size = New System.Drawing.Size(520, 200)
        Me.ZG_Zoom.ScrollGrace = 0R
        Me.ZG_Zoom.ScrollMaxX = 0R
        Me.ZG_Zoom.ScrollMaxY = 0R
        Me.ZG_Zoom.ScrollMaxY2 = 0R
        Me.ZG_Zoom.ScrollMinX = 0R
        Me.ZG_Zoom.ScrollMinY = 0R
        Me.ZG_Zoom.ScrollMinY2 = 0R
        '
        'ZoomFFTDemo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 470)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lbl_Fs)
        Me.Controls.Add(Me.ud_Fs)
        Me.Controls.Add(Me.lbl_F1)
        Me.Controls.Add(Me.ud_F1)
        Me.Controls.Add(Me.lbl_F2)
        Me.Controls.Add(Me.ud_F2)
        Me.Controls.Add(Me.lbl_Centre)
        Me.Controls.Add(Me.ud_Centre)
        Me.Controls.Add(Me.lbl_Zoom)
        Me.Controls.Add(Me.cbo_Zoom)
        Me.Controls.Add(Me.lbl_Resolution)
        Me.Controls.Add(Me.lst_Peaks)
        Me.Controls.Add(Me.ZG_FFT)
        Me.Controls.Add(Me.ZG_Zoom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "ZoomFFTDemo"
        Me.Text = "Zoom FFT"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_F1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_F2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Centre, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lbl_Fs As Label
    Friend WithEvents ud_Fs As NumericUpDown
    Friend WithEvents lbl_F1 As Label
    Friend WithEvents ud_F1 As NumericUpDown
    Friend WithEvents lbl_F2 As Label
    Friend WithEvents ud_F2 As NumericUpDown
    Friend WithEvents lbl_Centre As Label
    Friend WithEvents ud_Centre As NumericUpDown
    Friend WithEvents lbl_Zoom As Label
    Friend WithEvents cbo_Zoom As ComboBox
    Friend WithEvents lbl_Resolution As Label
    Friend WithEvents lst_Peaks As ListBox
    Friend WithEvents ZG_FFT As ZedGraph.ZedGraphControl
    Friend WithEvents ZG_Zoom As ZedGraph.ZedGraphControl
End Class
