<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_LC_reactance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_LC_reactance))
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WkipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_Freq = New System.Windows.Forms.NumericUpDown()
        Me.cbo_FreqMult = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ud_Cap = New System.Windows.Forms.NumericUpDown()
        Me.ud_Ind = New System.Windows.Forms.NumericUpDown()
        Me.cbo_IndMult = New System.Windows.Forms.ComboBox()
        Me.cbo_CapMult = New System.Windows.Forms.ComboBox()
        Me.txt_CapReactance = New System.Windows.Forms.TextBox()
        Me.txt_IndReactance = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Cap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Ind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(382, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 108)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(382, 22)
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WkipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(382, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WkipediaToolStripMenuItem
        '
        Me.WkipediaToolStripMenuItem.Name = "WkipediaToolStripMenuItem"
        Me.WkipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WkipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(203, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Capacitor XC"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(203, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Inductor XL"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Frequency"
        '
        'ud_Freq
        '
        Me.ud_Freq.DecimalPlaces = 2
        Me.ud_Freq.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Freq.Location = New System.Drawing.Point(63, 29)
        Me.ud_Freq.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Freq.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Freq.Name = "ud_Freq"
        Me.ud_Freq.Size = New System.Drawing.Size(60, 20)
        Me.ud_Freq.TabIndex = 40
        Me.ud_Freq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Freq.ThousandsSeparator = True
        Me.ud_Freq.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbo_FreqMult
        '
        Me.cbo_FreqMult.FormattingEnabled = True
        Me.cbo_FreqMult.Items.AddRange(New Object() {"kHz", "MHz", "GHz"})
        Me.cbo_FreqMult.Location = New System.Drawing.Point(129, 28)
        Me.cbo_FreqMult.Name = "cbo_FreqMult"
        Me.cbo_FreqMult.Size = New System.Drawing.Size(61, 21)
        Me.cbo_FreqMult.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Inductor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Capacitor"
        '
        'ud_Cap
        '
        Me.ud_Cap.DecimalPlaces = 2
        Me.ud_Cap.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Cap.Location = New System.Drawing.Point(63, 55)
        Me.ud_Cap.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Cap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Cap.Name = "ud_Cap"
        Me.ud_Cap.Size = New System.Drawing.Size(60, 20)
        Me.ud_Cap.TabIndex = 44
        Me.ud_Cap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Cap.ThousandsSeparator = True
        Me.ud_Cap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ud_Ind
        '
        Me.ud_Ind.DecimalPlaces = 2
        Me.ud_Ind.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_Ind.Location = New System.Drawing.Point(63, 81)
        Me.ud_Ind.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ud_Ind.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_Ind.Name = "ud_Ind"
        Me.ud_Ind.Size = New System.Drawing.Size(60, 20)
        Me.ud_Ind.TabIndex = 45
        Me.ud_Ind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Ind.ThousandsSeparator = True
        Me.ud_Ind.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbo_IndMult
        '
        Me.cbo_IndMult.FormattingEnabled = True
        Me.cbo_IndMult.Items.AddRange(New Object() {"nH", "uH", "mH", "H"})
        Me.cbo_IndMult.Location = New System.Drawing.Point(129, 81)
        Me.cbo_IndMult.Name = "cbo_IndMult"
        Me.cbo_IndMult.Size = New System.Drawing.Size(61, 21)
        Me.cbo_IndMult.TabIndex = 47
        '
        'cbo_CapMult
        '
        Me.cbo_CapMult.FormattingEnabled = True
        Me.cbo_CapMult.Items.AddRange(New Object() {"pF", "nF", "uF", "mF"})
        Me.cbo_CapMult.Location = New System.Drawing.Point(129, 55)
        Me.cbo_CapMult.Name = "cbo_CapMult"
        Me.cbo_CapMult.Size = New System.Drawing.Size(61, 21)
        Me.cbo_CapMult.TabIndex = 48
        '
        'txt_CapReactance
        '
        Me.txt_CapReactance.Location = New System.Drawing.Point(278, 28)
        Me.txt_CapReactance.Name = "txt_CapReactance"
        Me.txt_CapReactance.Size = New System.Drawing.Size(61, 20)
        Me.txt_CapReactance.TabIndex = 49
        '
        'txt_IndReactance
        '
        Me.txt_IndReactance.Location = New System.Drawing.Point(278, 53)
        Me.txt_IndReactance.Name = "txt_IndReactance"
        Me.txt_IndReactance.Size = New System.Drawing.Size(61, 20)
        Me.txt_IndReactance.TabIndex = 51
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(341, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Ohm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(341, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Ohm"
        '
        'Clc_LC_reactance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 130)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_IndReactance)
        Me.Controls.Add(Me.txt_CapReactance)
        Me.Controls.Add(Me.cbo_CapMult)
        Me.Controls.Add(Me.cbo_IndMult)
        Me.Controls.Add(Me.ud_Ind)
        Me.Controls.Add(Me.ud_Cap)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbo_FreqMult)
        Me.Controls.Add(Me.ud_Freq)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Clc_LC_reactance"
        Me.Text = "L and C reactance calculator"
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_Freq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Cap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Ind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ud_Freq As NumericUpDown
    Friend WithEvents cbo_FreqMult As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ud_Cap As NumericUpDown
    Friend WithEvents ud_Ind As NumericUpDown
    Friend WithEvents cbo_IndMult As ComboBox
    Friend WithEvents cbo_CapMult As ComboBox
    Friend WithEvents WkipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_CapReactance As TextBox
    Friend WithEvents txt_IndReactance As TextBox
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
