<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_Time_Frequency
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
        Me.lbl_Freq = New System.Windows.Forms.Label()
        Me.ud_Freq = New System.Windows.Forms.NumericUpDown()
        Me.lbl_Ampl = New System.Windows.Forms.Label()
        Me.ud_Ampl = New System.Windows.Forms.NumericUpDown()
        Me.lbl_N = New System.Windows.Forms.Label()
        Me.cbo_N = New System.Windows.Forms.ComboBox()
        Me.lbl_Peak = New System.Windows.Forms.Label()
        Me.lbl_Error = New System.Windows.Forms.Label()
        Me.ZG_Time = New ZedGraph.ZedGraphControl()
        Me.ZG_Freq = New ZedGraph.ZedGraphControl()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Ampl, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ud_Fs.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Fs.Location = New System.Drawing.Point(150, 35)
        Me.ud_Fs.Name = "ud_Fs"
        Me.ud_Fs.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Freq
        '
        Me.lbl_Freq.AutoSize = True
        Me.lbl_Freq.Text = "Signal frequency (Hz)"
        Me.lbl_Freq.Location = New System.Drawing.Point(10, 65)
        Me.lbl_Freq.Name = "lbl_Freq"
        '
        'ud_Freq
        '
        Me.ud_Freq.DecimalPlaces = 1
        Me.ud_Freq.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.ud_Freq.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_Freq.Value = New Decimal(New Integer() {125, 0, 0, 0})
        Me.ud_Freq.Location = New System.Drawing.Point(150, 62)
        Me.ud_Freq.Name = "ud_Freq"
        Me.ud_Freq.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_Ampl
        '
        Me.lbl_Ampl.AutoSize = True
        Me.lbl_Ampl.Text = "Amplitude"
        Me.lbl_Ampl.Location = New System.Drawing.Point(10, 92)
        Me.lbl_Ampl.Name = "lbl_Ampl"
        '
        'ud_Ampl
        '
        Me.ud_Ampl.DecimalPlaces = 3
        Me.ud_Ampl.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Ampl.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ud_Ampl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Ampl.Location = New System.Drawing.Point(150, 89)
        Me.ud_Ampl.Name = "ud_Ampl"
        Me.ud_Ampl.Size = New System.Drawing.Size(100, 20)
        '
        'lbl_N
        '
        Me.lbl_N.AutoSize = True
        Me.lbl_N.Text = "FFT points"
        Me.lbl_N.Location = New System.Drawing.Point(10, 119)
        Me.lbl_N.Name = "lbl_N"
        '
        'cbo_N
        '
        Me.cbo_N.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_N.Items.AddRange(New Object() {"64", "128", "256", "512", "1024", "2048", "4096"})
        Me.cbo_N.Location = New System.Drawing.Point(150, 116)
        Me.cbo_N.Name = "cbo_N"
        Me.cbo_N.Size = New System.Drawing.Size(100, 21)
        '
        'lbl_Peak
        '
        Me.lbl_Peak.AutoSize = True
        Me.lbl_Peak.Text = ""
        Me.lbl_Peak.Location = New System.Drawing.Point(10, 151)
        Me.lbl_Peak.Name = "lbl_Peak"
        '
        'lbl_Error
        '
        Me.lbl_Error.AutoSize = True
        Me.lbl_Error.Text = ""
        Me.lbl_Error.Location = New System.Drawing.Point(10, 176)
        Me.lbl_Error.Name = "lbl_Error"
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
        'ZG_Freq
        '
        Me.ZG_Freq.Location = New System.Drawing.Point(270, 240)
        Me.ZG_Freq.Name = "ZG_Freq"
        Me.ZG_Freq.Size = New System.Drawing.Size(520, 200)
        Me.ZG_Freq.ScrollGrace = 0R
        Me.ZG_Freq.ScrollMaxX = 0R
        Me.ZG_Freq.ScrollMaxY = 0R
        Me.ZG_Freq.ScrollMaxY2 = 0R
        Me.ZG_Freq.ScrollMinX = 0R
        Me.ZG_Freq.ScrollMinY = 0R
        Me.ZG_Freq.ScrollMinY2 = 0R
        '
        'Clc_Time_Frequency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 470)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lbl_Fs)
        Me.Controls.Add(Me.ud_Fs)
        Me.Controls.Add(Me.lbl_Freq)
        Me.Controls.Add(Me.ud_Freq)
        Me.Controls.Add(Me.lbl_Ampl)
        Me.Controls.Add(Me.ud_Ampl)
        Me.Controls.Add(Me.lbl_N)
        Me.Controls.Add(Me.cbo_N)
        Me.Controls.Add(Me.lbl_Peak)
        Me.Controls.Add(Me.lbl_Error)
        Me.Controls.Add(Me.ZG_Time)
        Me.Controls.Add(Me.ZG_Freq)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_Time_Frequency"
        Me.Text = "Forward and Inverse FFT"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Ampl, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lbl_Freq As Label
    Friend WithEvents ud_Freq As NumericUpDown
    Friend WithEvents lbl_Ampl As Label
    Friend WithEvents ud_Ampl As NumericUpDown
    Friend WithEvents lbl_N As Label
    Friend WithEvents cbo_N As ComboBox
    Friend WithEvents lbl_Peak As Label
    Friend WithEvents lbl_Error As Label
    Friend WithEvents ZG_Time As ZedGraph.ZedGraphControl
    Friend WithEvents ZG_Freq As ZedGraph.ZedGraphControl
End Class
