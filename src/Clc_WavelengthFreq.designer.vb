<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_WavelengthFreq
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_WavelengthFreq))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cbo_Freq = New System.Windows.Forms.ComboBox()
        Me.cbo_wl = New System.Windows.Forms.ComboBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.hs_Freq = New System.Windows.Forms.HScrollBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_FreqValue = New System.Windows.Forms.Label()
        Me.lbl_WLunit = New System.Windows.Forms.Label()
        Me.txt_wl = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_Wl_Value = New System.Windows.Forms.Label()
        Me.lbl_FreqUnit = New System.Windows.Forms.Label()
        Me.txt_freq = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.hs_Wl = New System.Windows.Forms.HScrollBar()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(518, 24)
        Me.MenuStrip1.TabIndex = 32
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
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 296)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(518, 22)
        Me.StatusStrip1.TabIndex = 33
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
        'cbo_Freq
        '
        Me.cbo_Freq.FormattingEnabled = True
        Me.cbo_Freq.Items.AddRange(New Object() {"kHz", "MHz", "GHz"})
        Me.cbo_Freq.Location = New System.Drawing.Point(439, 41)
        Me.cbo_Freq.Name = "cbo_Freq"
        Me.cbo_Freq.Size = New System.Drawing.Size(49, 21)
        Me.cbo_Freq.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.cbo_Freq, "Select multiplier. kHz, MHz and GHz in case of Pro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cbo_wl
        '
        Me.cbo_wl.FormattingEnabled = True
        Me.cbo_wl.Items.AddRange(New Object() {"mm", "cm", "m"})
        Me.cbo_wl.Location = New System.Drawing.Point(439, 30)
        Me.cbo_wl.Name = "cbo_wl"
        Me.cbo_wl.Size = New System.Drawing.Size(49, 21)
        Me.cbo_wl.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.cbo_wl, "Select multipliet. mm, cm en m. in case of Pro")
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Blue
        Me.pict_TopBar.Location = New System.Drawing.Point(1, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(516, 3)
        Me.pict_TopBar.TabIndex = 34
        Me.pict_TopBar.TabStop = False
        '
        'hs_Freq
        '
        Me.hs_Freq.Location = New System.Drawing.Point(14, 41)
        Me.hs_Freq.Maximum = 1009
        Me.hs_Freq.Minimum = 1
        Me.hs_Freq.Name = "hs_Freq"
        Me.hs_Freq.Size = New System.Drawing.Size(413, 19)
        Me.hs_Freq.TabIndex = 72
        Me.hs_Freq.Value = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.lbl_FreqValue)
        Me.GroupBox1.Controls.Add(Me.lbl_WLunit)
        Me.GroupBox1.Controls.Add(Me.txt_wl)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cbo_Freq)
        Me.GroupBox1.Controls.Add(Me.hs_Freq)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(501, 123)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Frequency to wavelength"
        '
        'lbl_FreqValue
        '
        Me.lbl_FreqValue.AutoSize = True
        Me.lbl_FreqValue.Location = New System.Drawing.Point(212, 24)
        Me.lbl_FreqValue.Name = "lbl_FreqValue"
        Me.lbl_FreqValue.Size = New System.Drawing.Size(39, 13)
        Me.lbl_FreqValue.TabIndex = 76
        Me.lbl_FreqValue.Text = "Label4"
        '
        'lbl_WLunit
        '
        Me.lbl_WLunit.AutoSize = True
        Me.lbl_WLunit.Location = New System.Drawing.Point(156, 70)
        Me.lbl_WLunit.Name = "lbl_WLunit"
        Me.lbl_WLunit.Size = New System.Drawing.Size(33, 13)
        Me.lbl_WLunit.TabIndex = 75
        Me.lbl_WLunit.Text = "meter"
        '
        'txt_wl
        '
        Me.txt_wl.Location = New System.Drawing.Point(84, 67)
        Me.txt_wl.Name = "txt_wl"
        Me.txt_wl.Size = New System.Drawing.Size(66, 20)
        Me.txt_wl.TabIndex = 74
        Me.txt_wl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Wavelength"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.lbl_Wl_Value)
        Me.GroupBox2.Controls.Add(Me.lbl_FreqUnit)
        Me.GroupBox2.Controls.Add(Me.txt_freq)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cbo_wl)
        Me.GroupBox2.Controls.Add(Me.hs_Wl)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 166)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(501, 123)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Wavelength to frequency"
        '
        'lbl_Wl_Value
        '
        Me.lbl_Wl_Value.AutoSize = True
        Me.lbl_Wl_Value.Location = New System.Drawing.Point(212, 13)
        Me.lbl_Wl_Value.Name = "lbl_Wl_Value"
        Me.lbl_Wl_Value.Size = New System.Drawing.Size(39, 13)
        Me.lbl_Wl_Value.TabIndex = 77
        Me.lbl_Wl_Value.Text = "Label4"
        '
        'lbl_FreqUnit
        '
        Me.lbl_FreqUnit.AutoSize = True
        Me.lbl_FreqUnit.Location = New System.Drawing.Point(156, 59)
        Me.lbl_FreqUnit.Name = "lbl_FreqUnit"
        Me.lbl_FreqUnit.Size = New System.Drawing.Size(29, 13)
        Me.lbl_FreqUnit.TabIndex = 75
        Me.lbl_FreqUnit.Text = "MHz"
        '
        'txt_freq
        '
        Me.txt_freq.Location = New System.Drawing.Point(84, 56)
        Me.txt_freq.Name = "txt_freq"
        Me.txt_freq.Size = New System.Drawing.Size(66, 20)
        Me.txt_freq.TabIndex = 74
        Me.txt_freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Frequency"
        '
        'hs_Wl
        '
        Me.hs_Wl.Location = New System.Drawing.Point(14, 30)
        Me.hs_Wl.Maximum = 1009
        Me.hs_Wl.Minimum = 1
        Me.hs_Wl.Name = "hs_Wl"
        Me.hs_Wl.Size = New System.Drawing.Size(413, 19)
        Me.hs_Wl.TabIndex = 72
        Me.hs_Wl.Value = 1
        '
        'Clc_WavelengthFreq
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(518, 318)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_WavelengthFreq"
        Me.Text = "Wavelength versus frequency and v.v."
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents cbo_Freq As ComboBox
    Friend WithEvents hs_Freq As HScrollBar
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lbl_FreqValue As Label
    Friend WithEvents lbl_WLunit As Label
    Friend WithEvents txt_wl As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lbl_Wl_Value As Label
    Friend WithEvents lbl_FreqUnit As Label
    Friend WithEvents txt_freq As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cbo_wl As ComboBox
    Friend WithEvents hs_Wl As HScrollBar
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
