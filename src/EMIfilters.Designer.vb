<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EMIfilters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EMIfilters))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.radio_LC = New System.Windows.Forms.RadioButton()
        Me.radio_CL = New System.Windows.Forms.RadioButton()
        Me.radio_PI = New System.Windows.Forms.RadioButton()
        Me.radio_T = New System.Windows.Forms.RadioButton()
        Me.ZG_Amplitude_Phase = New ZedGraph.ZedGraphControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_L1 = New System.Windows.Forms.TextBox()
        Me.txt_C1 = New System.Windows.Forms.TextBox()
        Me.txt_R = New System.Windows.Forms.TextBox()
        Me.cbo_L1 = New System.Windows.Forms.ComboBox()
        Me.cbo_C1 = New System.Windows.Forms.ComboBox()
        Me.cbo_R = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Fstop = New System.Windows.Forms.TextBox()
        Me.txt_Fstart = New System.Windows.Forms.TextBox()
        Me.cbo_Fstop = New System.Windows.Forms.ComboBox()
        Me.cbo_Fstart = New System.Windows.Forms.ComboBox()
        Me.cbo_L2 = New System.Windows.Forms.ComboBox()
        Me.txt_L2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbo_C2 = New System.Windows.Forms.ComboBox()
        Me.txt_C2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbo_SecondAxis = New System.Windows.Forms.ComboBox()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1187, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 420)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1187, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Image = My.Resources.Resources.Filters_A
        Me.pict_TopBar.Location = New System.Drawing.Point(98, 43)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(168, 347)
        Me.pict_TopBar.TabIndex = 2
        Me.pict_TopBar.TabStop = False
        '
        'radio_LC
        '
        Me.radio_LC.AutoSize = True
        Me.radio_LC.Checked = True
        Me.radio_LC.Location = New System.Drawing.Point(13, 76)
        Me.radio_LC.Name = "radio_LC"
        Me.radio_LC.Size = New System.Drawing.Size(66, 17)
        Me.radio_LC.TabIndex = 3
        Me.radio_LC.TabStop = True
        Me.radio_LC.Text = "L-C Filter"
        Me.radio_LC.UseVisualStyleBackColor = True
        '
        'radio_CL
        '
        Me.radio_CL.AutoSize = True
        Me.radio_CL.Location = New System.Drawing.Point(13, 160)
        Me.radio_CL.Name = "radio_CL"
        Me.radio_CL.Size = New System.Drawing.Size(66, 17)
        Me.radio_CL.TabIndex = 4
        Me.radio_CL.Text = "C-L Filter"
        Me.radio_CL.UseVisualStyleBackColor = True
        '
        'radio_PI
        '
        Me.radio_PI.AutoSize = True
        Me.radio_PI.Location = New System.Drawing.Point(13, 246)
        Me.radio_PI.Name = "radio_PI"
        Me.radio_PI.Size = New System.Drawing.Size(60, 17)
        Me.radio_PI.TabIndex = 5
        Me.radio_PI.Text = "PI Filter"
        Me.radio_PI.UseVisualStyleBackColor = True
        '
        'radio_T
        '
        Me.radio_T.AutoSize = True
        Me.radio_T.Location = New System.Drawing.Point(13, 336)
        Me.radio_T.Name = "radio_T"
        Me.radio_T.Size = New System.Drawing.Size(57, 17)
        Me.radio_T.TabIndex = 6
        Me.radio_T.Text = "T Filter"
        Me.radio_T.UseVisualStyleBackColor = True
        '
        'ZG_Amplitude_Phase
        '
        Me.ZG_Amplitude_Phase.Location = New System.Drawing.Point(745, 43)
        Me.ZG_Amplitude_Phase.Name = "ZG_Amplitude_Phase"
        Me.ZG_Amplitude_Phase.ScrollGrace = 0R
        Me.ZG_Amplitude_Phase.ScrollMaxX = 0R
        Me.ZG_Amplitude_Phase.ScrollMaxY = 0R
        Me.ZG_Amplitude_Phase.ScrollMaxY2 = 0R
        Me.ZG_Amplitude_Phase.ScrollMinX = 0R
        Me.ZG_Amplitude_Phase.ScrollMinY = 0R
        Me.ZG_Amplitude_Phase.ScrollMinY2 = 0R
        Me.ZG_Amplitude_Phase.Size = New System.Drawing.Size(420, 344)
        Me.ZG_Amplitude_Phase.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "L1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "C1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "R"
        '
        'txt_L1
        '
        Me.txt_L1.Location = New System.Drawing.Point(52, 22)
        Me.txt_L1.Name = "txt_L1"
        Me.txt_L1.Size = New System.Drawing.Size(46, 20)
        Me.txt_L1.TabIndex = 12
        Me.txt_L1.Text = "1"
        Me.txt_L1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_C1
        '
        Me.txt_C1.Location = New System.Drawing.Point(53, 78)
        Me.txt_C1.Name = "txt_C1"
        Me.txt_C1.Size = New System.Drawing.Size(46, 20)
        Me.txt_C1.TabIndex = 13
        Me.txt_C1.Text = "1"
        Me.txt_C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_R
        '
        Me.txt_R.Location = New System.Drawing.Point(53, 133)
        Me.txt_R.Name = "txt_R"
        Me.txt_R.Size = New System.Drawing.Size(46, 20)
        Me.txt_R.TabIndex = 14
        Me.txt_R.Text = "50"
        Me.txt_R.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_L1
        '
        Me.cbo_L1.FormattingEnabled = True
        Me.cbo_L1.Items.AddRange(New Object() {"nH", "uH", "mH"})
        Me.cbo_L1.Location = New System.Drawing.Point(109, 22)
        Me.cbo_L1.Name = "cbo_L1"
        Me.cbo_L1.Size = New System.Drawing.Size(45, 21)
        Me.cbo_L1.TabIndex = 15
        '
        'cbo_C1
        '
        Me.cbo_C1.FormattingEnabled = True
        Me.cbo_C1.Items.AddRange(New Object() {"pF", "nF", "uF"})
        Me.cbo_C1.Location = New System.Drawing.Point(109, 78)
        Me.cbo_C1.Name = "cbo_C1"
        Me.cbo_C1.Size = New System.Drawing.Size(45, 21)
        Me.cbo_C1.TabIndex = 16
        '
        'cbo_R
        '
        Me.cbo_R.FormattingEnabled = True
        Me.cbo_R.Items.AddRange(New Object() {"Ohm", "kOhm"})
        Me.cbo_R.Location = New System.Drawing.Point(109, 133)
        Me.cbo_R.Name = "cbo_R"
        Me.cbo_R.Size = New System.Drawing.Size(45, 21)
        Me.cbo_R.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(291, 339)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Fstart"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(291, 370)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Fstop"
        '
        'txt_Fstop
        '
        Me.txt_Fstop.Location = New System.Drawing.Point(334, 367)
        Me.txt_Fstop.Name = "txt_Fstop"
        Me.txt_Fstop.Size = New System.Drawing.Size(46, 20)
        Me.txt_Fstop.TabIndex = 21
        Me.txt_Fstop.Text = "100"
        Me.txt_Fstop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Fstart
        '
        Me.txt_Fstart.Location = New System.Drawing.Point(334, 336)
        Me.txt_Fstart.Name = "txt_Fstart"
        Me.txt_Fstart.Size = New System.Drawing.Size(46, 20)
        Me.txt_Fstart.TabIndex = 20
        Me.txt_Fstart.Text = "1"
        Me.txt_Fstart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_Fstop
        '
        Me.cbo_Fstop.FormattingEnabled = True
        Me.cbo_Fstop.Items.AddRange(New Object() {"Hz", "kHz", "MHz"})
        Me.cbo_Fstop.Location = New System.Drawing.Point(390, 366)
        Me.cbo_Fstop.Name = "cbo_Fstop"
        Me.cbo_Fstop.Size = New System.Drawing.Size(45, 21)
        Me.cbo_Fstop.TabIndex = 23
        '
        'cbo_Fstart
        '
        Me.cbo_Fstart.FormattingEnabled = True
        Me.cbo_Fstart.Items.AddRange(New Object() {"Hz", "kHz", "MHz"})
        Me.cbo_Fstart.Location = New System.Drawing.Point(390, 336)
        Me.cbo_Fstart.Name = "cbo_Fstart"
        Me.cbo_Fstart.Size = New System.Drawing.Size(45, 21)
        Me.cbo_Fstart.TabIndex = 22
        '
        'cbo_L2
        '
        Me.cbo_L2.FormattingEnabled = True
        Me.cbo_L2.Items.AddRange(New Object() {"nH", "uH", "mH"})
        Me.cbo_L2.Location = New System.Drawing.Point(109, 49)
        Me.cbo_L2.Name = "cbo_L2"
        Me.cbo_L2.Size = New System.Drawing.Size(45, 21)
        Me.cbo_L2.TabIndex = 26
        '
        'txt_L2
        '
        Me.txt_L2.Location = New System.Drawing.Point(52, 49)
        Me.txt_L2.Name = "txt_L2"
        Me.txt_L2.Size = New System.Drawing.Size(46, 20)
        Me.txt_L2.TabIndex = 25
        Me.txt_L2.Text = "1"
        Me.txt_L2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "L2"
        '
        'cbo_C2
        '
        Me.cbo_C2.FormattingEnabled = True
        Me.cbo_C2.Items.AddRange(New Object() {"pF", "nF", "uF"})
        Me.cbo_C2.Location = New System.Drawing.Point(109, 105)
        Me.cbo_C2.Name = "cbo_C2"
        Me.cbo_C2.Size = New System.Drawing.Size(45, 21)
        Me.cbo_C2.TabIndex = 29
        '
        'txt_C2
        '
        Me.txt_C2.Location = New System.Drawing.Point(53, 105)
        Me.txt_C2.Name = "txt_C2"
        Me.txt_C2.Size = New System.Drawing.Size(46, 20)
        Me.txt_C2.TabIndex = 28
        Me.txt_C2.Text = "1"
        Me.txt_C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 108)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "C2"
        '
        'btn_Calculate
        '
        Me.btn_Calculate.Location = New System.Drawing.Point(53, 159)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.Size = New System.Drawing.Size(101, 21)
        Me.btn_Calculate.TabIndex = 30
        Me.btn_Calculate.Text = "Calculate"
        Me.btn_Calculate.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Red
        Me.PictureBox2.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1187, 5)
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbo_L1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btn_Calculate)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cbo_C2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_C2)
        Me.GroupBox1.Controls.Add(Me.txt_L1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txt_C1)
        Me.GroupBox1.Controls.Add(Me.cbo_L2)
        Me.GroupBox1.Controls.Add(Me.txt_R)
        Me.GroupBox1.Controls.Add(Me.txt_L2)
        Me.GroupBox1.Controls.Add(Me.cbo_C1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cbo_R)
        Me.GroupBox1.Location = New System.Drawing.Point(282, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(172, 187)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Based on components"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(745, 395)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Second axis"
        '
        'cbo_SecondAxis
        '
        Me.cbo_SecondAxis.FormattingEnabled = True
        Me.cbo_SecondAxis.Items.AddRange(New Object() {"Zin", "VSWR"})
        Me.cbo_SecondAxis.Location = New System.Drawing.Point(816, 392)
        Me.cbo_SecondAxis.Name = "cbo_SecondAxis"
        Me.cbo_SecondAxis.Size = New System.Drawing.Size(81, 21)
        Me.cbo_SecondAxis.TabIndex = 35
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'EMIfilters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1187, 442)
        Me.Controls.Add(Me.cbo_SecondAxis)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.cbo_Fstop)
        Me.Controls.Add(Me.cbo_Fstart)
        Me.Controls.Add(Me.txt_Fstop)
        Me.Controls.Add(Me.txt_Fstart)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ZG_Amplitude_Phase)
        Me.Controls.Add(Me.radio_T)
        Me.Controls.Add(Me.radio_PI)
        Me.Controls.Add(Me.radio_CL)
        Me.Controls.Add(Me.radio_LC)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimizeBox = False
        Me.Name = "EMIfilters"
        Me.Text = "EMI filters"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents radio_LC As System.Windows.Forms.RadioButton
    Friend WithEvents radio_CL As System.Windows.Forms.RadioButton
    Friend WithEvents radio_PI As System.Windows.Forms.RadioButton
    Friend WithEvents radio_T As System.Windows.Forms.RadioButton
    Friend WithEvents ZG_Amplitude_Phase As ZedGraph.ZedGraphControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_L1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_C1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_R As System.Windows.Forms.TextBox
    Friend WithEvents cbo_L1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_C1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_R As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Fstop As System.Windows.Forms.TextBox
    Friend WithEvents txt_Fstart As System.Windows.Forms.TextBox
    Friend WithEvents cbo_Fstop As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Fstart As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_L2 As System.Windows.Forms.ComboBox
    Friend WithEvents txt_L2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbo_C2 As System.Windows.Forms.ComboBox
    Friend WithEvents txt_C2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btn_Calculate As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbo_SecondAxis As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
