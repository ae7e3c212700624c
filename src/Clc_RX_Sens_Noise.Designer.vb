<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_RX_Sens_Noise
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_RX_Sens_Noise))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.hs_Temp = New System.Windows.Forms.HScrollBar()
        Me.cbo_TempUnit = New System.Windows.Forms.ComboBox()
        Me.cbo_BW = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hs_BW = New System.Windows.Forms.HScrollBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hs_SNR = New System.Windows.Forms.HScrollBar()
        Me.txt_Temp = New System.Windows.Forms.TextBox()
        Me.txt_BW = New System.Windows.Forms.TextBox()
        Me.txt_SNR = New System.Windows.Forms.TextBox()
        Me.lbl_Temp = New System.Windows.Forms.Label()
        Me.lbl_BW = New System.Windows.Forms.Label()
        Me.lbl_SNR = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_NF = New System.Windows.Forms.NumericUpDown()
        Me.ud_RXsens = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl_Warning_NF = New System.Windows.Forms.Label()
        Me.txt_SenseIndBuV = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.radio_FixSens = New System.Windows.Forms.RadioButton()
        Me.radio_FixNF = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_NF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RXsens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 232)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(499, 22)
        Me.StatusStrip1.TabIndex = 36
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(499, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 24)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(498, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Temperature"
        '
        'hs_Temp
        '
        Me.hs_Temp.Location = New System.Drawing.Point(182, 36)
        Me.hs_Temp.Maximum = 109
        Me.hs_Temp.Minimum = 1
        Me.hs_Temp.Name = "hs_Temp"
        Me.hs_Temp.Size = New System.Drawing.Size(240, 10)
        Me.hs_Temp.TabIndex = 39
        Me.hs_Temp.Value = 1
        '
        'cbo_TempUnit
        '
        Me.cbo_TempUnit.FormattingEnabled = True
        Me.cbo_TempUnit.Items.AddRange(New Object() {"Celcius", "Fahrenheid", "Kelvin"})
        Me.cbo_TempUnit.Location = New System.Drawing.Point(79, 32)
        Me.cbo_TempUnit.Name = "cbo_TempUnit"
        Me.cbo_TempUnit.Size = New System.Drawing.Size(100, 21)
        Me.cbo_TempUnit.TabIndex = 40
        '
        'cbo_BW
        '
        Me.cbo_BW.FormattingEnabled = True
        Me.cbo_BW.Items.AddRange(New Object() {"Hz", "kHz", "MHz"})
        Me.cbo_BW.Location = New System.Drawing.Point(79, 59)
        Me.cbo_BW.Name = "cbo_BW"
        Me.cbo_BW.Size = New System.Drawing.Size(100, 21)
        Me.cbo_BW.TabIndex = 42
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Bandwidth"
        '
        'hs_BW
        '
        Me.hs_BW.Location = New System.Drawing.Point(182, 63)
        Me.hs_BW.Maximum = 999
        Me.hs_BW.Minimum = 1
        Me.hs_BW.Name = "hs_BW"
        Me.hs_BW.Size = New System.Drawing.Size(240, 10)
        Me.hs_BW.TabIndex = 43
        Me.hs_BW.Value = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(40, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Noise Figure"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(40, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "RX sensitivity"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "S/N Ratio"
        '
        'hs_SNR
        '
        Me.hs_SNR.Location = New System.Drawing.Point(182, 88)
        Me.hs_SNR.Maximum = 40
        Me.hs_SNR.Name = "hs_SNR"
        Me.hs_SNR.Size = New System.Drawing.Size(240, 10)
        Me.hs_SNR.TabIndex = 47
        Me.hs_SNR.Value = 10
        '
        'txt_Temp
        '
        Me.txt_Temp.Enabled = False
        Me.txt_Temp.Location = New System.Drawing.Point(426, 33)
        Me.txt_Temp.Name = "txt_Temp"
        Me.txt_Temp.Size = New System.Drawing.Size(45, 20)
        Me.txt_Temp.TabIndex = 48
        Me.txt_Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_BW
        '
        Me.txt_BW.Enabled = False
        Me.txt_BW.Location = New System.Drawing.Point(426, 59)
        Me.txt_BW.Name = "txt_BW"
        Me.txt_BW.Size = New System.Drawing.Size(45, 20)
        Me.txt_BW.TabIndex = 49
        Me.txt_BW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_SNR
        '
        Me.txt_SNR.Enabled = False
        Me.txt_SNR.Location = New System.Drawing.Point(426, 85)
        Me.txt_SNR.Name = "txt_SNR"
        Me.txt_SNR.Size = New System.Drawing.Size(45, 20)
        Me.txt_SNR.TabIndex = 50
        Me.txt_SNR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Temp
        '
        Me.lbl_Temp.AutoSize = True
        Me.lbl_Temp.Location = New System.Drawing.Point(473, 36)
        Me.lbl_Temp.Name = "lbl_Temp"
        Me.lbl_Temp.Size = New System.Drawing.Size(14, 13)
        Me.lbl_Temp.TabIndex = 51
        Me.lbl_Temp.Text = "C"
        '
        'lbl_BW
        '
        Me.lbl_BW.AutoSize = True
        Me.lbl_BW.Location = New System.Drawing.Point(473, 62)
        Me.lbl_BW.Name = "lbl_BW"
        Me.lbl_BW.Size = New System.Drawing.Size(20, 13)
        Me.lbl_BW.TabIndex = 52
        Me.lbl_BW.Text = "Hz"
        '
        'lbl_SNR
        '
        Me.lbl_SNR.AutoSize = True
        Me.lbl_SNR.Location = New System.Drawing.Point(473, 88)
        Me.lbl_SNR.Name = "lbl_SNR"
        Me.lbl_SNR.Size = New System.Drawing.Size(20, 13)
        Me.lbl_SNR.TabIndex = 53
        Me.lbl_SNR.Text = "dB"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(179, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "dBm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(179, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "dB"
        '
        'ud_NF
        '
        Me.ud_NF.DecimalPlaces = 1
        Me.ud_NF.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_NF.Location = New System.Drawing.Point(111, 18)
        Me.ud_NF.Name = "ud_NF"
        Me.ud_NF.Size = New System.Drawing.Size(65, 20)
        Me.ud_NF.TabIndex = 58
        Me.ud_NF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ud_RXsens
        '
        Me.ud_RXsens.DecimalPlaces = 1
        Me.ud_RXsens.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_RXsens.Location = New System.Drawing.Point(111, 44)
        Me.ud_RXsens.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ud_RXsens.Minimum = New Decimal(New Integer() {300, 0, 0, -2147483648})
        Me.ud_RXsens.Name = "ud_RXsens"
        Me.ud_RXsens.Size = New System.Drawing.Size(65, 20)
        Me.ud_RXsens.TabIndex = 59
        Me.ud_RXsens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.lbl_Warning_NF)
        Me.GroupBox1.Controls.Add(Me.txt_SenseIndBuV)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.radio_FixSens)
        Me.GroupBox1.Controls.Add(Me.radio_FixNF)
        Me.GroupBox1.Controls.Add(Me.ud_NF)
        Me.GroupBox1.Controls.Add(Me.ud_RXsens)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 114)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(481, 99)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Results"
        '
        'lbl_Warning_NF
        '
        Me.lbl_Warning_NF.AutoSize = True
        Me.lbl_Warning_NF.ForeColor = System.Drawing.Color.Red
        Me.lbl_Warning_NF.Location = New System.Drawing.Point(350, 72)
        Me.lbl_Warning_NF.Name = "lbl_Warning_NF"
        Me.lbl_Warning_NF.Size = New System.Drawing.Size(94, 13)
        Me.lbl_Warning_NF.TabIndex = 61
        Me.lbl_Warning_NF.Text = "Noise Factor < 0 !!"
        Me.lbl_Warning_NF.Visible = False
        '
        'txt_SenseIndBuV
        '
        Me.txt_SenseIndBuV.Location = New System.Drawing.Point(111, 70)
        Me.txt_SenseIndBuV.Name = "txt_SenseIndBuV"
        Me.txt_SenseIndBuV.Size = New System.Drawing.Size(65, 20)
        Me.txt_SenseIndBuV.TabIndex = 63
        Me.txt_SenseIndBuV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(179, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "dBuV [ 50 Ohm ]"
        '
        'radio_FixSens
        '
        Me.radio_FixSens.AutoSize = True
        Me.radio_FixSens.Location = New System.Drawing.Point(353, 45)
        Me.radio_FixSens.Name = "radio_FixSens"
        Me.radio_FixSens.Size = New System.Drawing.Size(91, 17)
        Me.radio_FixSens.TabIndex = 61
        Me.radio_FixSens.TabStop = True
        Me.radio_FixSens.Text = "Set Sensitivity"
        Me.radio_FixSens.UseVisualStyleBackColor = True
        '
        'radio_FixNF
        '
        Me.radio_FixNF.AutoSize = True
        Me.radio_FixNF.Location = New System.Drawing.Point(353, 19)
        Me.radio_FixNF.Name = "radio_FixNF"
        Me.radio_FixNF.Size = New System.Drawing.Size(104, 17)
        Me.radio_FixNF.TabIndex = 60
        Me.radio_FixNF.TabStop = True
        Me.radio_FixNF.Text = "Set Noise Factor"
        Me.radio_FixNF.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(387, 216)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 12)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "Last update 08-Jun-2023"
        '
        'Clc_RX_Sens_Noise
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(499, 254)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbl_SNR)
        Me.Controls.Add(Me.lbl_BW)
        Me.Controls.Add(Me.lbl_Temp)
        Me.Controls.Add(Me.txt_SNR)
        Me.Controls.Add(Me.txt_BW)
        Me.Controls.Add(Me.txt_Temp)
        Me.Controls.Add(Me.hs_SNR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.hs_BW)
        Me.Controls.Add(Me.cbo_BW)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cbo_TempUnit)
        Me.Controls.Add(Me.hs_Temp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_RX_Sens_Noise"
        Me.Text = "Noise figure and receiver sensitivity"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_NF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RXsens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hs_Temp As System.Windows.Forms.HScrollBar
    Friend WithEvents cbo_TempUnit As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_BW As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hs_BW As System.Windows.Forms.HScrollBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents hs_SNR As System.Windows.Forms.HScrollBar
    Friend WithEvents txt_Temp As System.Windows.Forms.TextBox
    Friend WithEvents txt_BW As System.Windows.Forms.TextBox
    Friend WithEvents txt_SNR As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Temp As System.Windows.Forms.Label
    Friend WithEvents lbl_BW As System.Windows.Forms.Label
    Friend WithEvents lbl_SNR As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ud_NF As System.Windows.Forms.NumericUpDown
    Friend WithEvents ud_RXsens As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radio_FixSens As System.Windows.Forms.RadioButton
    Friend WithEvents radio_FixNF As System.Windows.Forms.RadioButton
    Friend WithEvents txt_SenseIndBuV As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_Warning_NF As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

End Class
