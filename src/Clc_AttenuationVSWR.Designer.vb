<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_AttenuationVSWR
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_AttenuationVSWR))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ud_VSWR = New System.Windows.Forms.NumericUpDown()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbo_AttdB = New System.Windows.Forms.ComboBox()
        Me.txt_RL = New System.Windows.Forms.TextBox()
        Me.txt_VSWR = New System.Windows.Forms.TextBox()
        Me.txt_ImprovedVSWR = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_ImprRL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ud_AttdB = New System.Windows.Forms.NumericUpDown()
        Me.pict_TopBa = New System.Windows.Forms.PictureBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.ud_VSWR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_AttdB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ud_VSWR
        '
        Me.ud_VSWR.DecimalPlaces = 1
        Me.ud_VSWR.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_VSWR.Location = New System.Drawing.Point(466, 47)
        Me.ud_VSWR.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ud_VSWR.Name = "ud_VSWR"
        Me.ud_VSWR.Size = New System.Drawing.Size(56, 20)
        Me.ud_VSWR.TabIndex = 65
        Me.ud_VSWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_VSWR, "Enabled in case of th ePro verssion")
        Me.ud_VSWR.Value = New Decimal(New Integer() {1, 0, 0, 0})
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 258)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(546, 22)
        Me.StatusStrip1.TabIndex = 35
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(546, 24)
        Me.MenuStrip1.TabIndex = 33
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(361, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Load VSWR"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(361, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Load return loss"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(361, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Attenuation"
        '
        'cbo_AttdB
        '
        Me.cbo_AttdB.FormattingEnabled = True
        Me.cbo_AttdB.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cbo_AttdB.Location = New System.Drawing.Point(84, 234)
        Me.cbo_AttdB.Name = "cbo_AttdB"
        Me.cbo_AttdB.Size = New System.Drawing.Size(56, 21)
        Me.cbo_AttdB.TabIndex = 40
        Me.cbo_AttdB.Text = "6"
        Me.cbo_AttdB.Visible = False
        '
        'txt_RL
        '
        Me.txt_RL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_RL.Enabled = False
        Me.txt_RL.Location = New System.Drawing.Point(466, 73)
        Me.txt_RL.Name = "txt_RL"
        Me.txt_RL.Size = New System.Drawing.Size(56, 20)
        Me.txt_RL.TabIndex = 41
        Me.txt_RL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_VSWR
        '
        Me.txt_VSWR.Location = New System.Drawing.Point(12, 235)
        Me.txt_VSWR.Name = "txt_VSWR"
        Me.txt_VSWR.Size = New System.Drawing.Size(56, 20)
        Me.txt_VSWR.TabIndex = 42
        Me.txt_VSWR.Text = "6"
        Me.txt_VSWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_VSWR.Visible = False
        '
        'txt_ImprovedVSWR
        '
        Me.txt_ImprovedVSWR.BackColor = System.Drawing.SystemColors.Control
        Me.txt_ImprovedVSWR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ImprovedVSWR.Enabled = False
        Me.txt_ImprovedVSWR.Location = New System.Drawing.Point(466, 215)
        Me.txt_ImprovedVSWR.Name = "txt_ImprovedVSWR"
        Me.txt_ImprovedVSWR.Size = New System.Drawing.Size(56, 20)
        Me.txt_ImprovedVSWR.TabIndex = 44
        Me.txt_ImprovedVSWR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(361, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Improved VSWR"
        '
        'txt_ImprRL
        '
        Me.txt_ImprRL.BackColor = System.Drawing.SystemColors.Control
        Me.txt_ImprRL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_ImprRL.Enabled = False
        Me.txt_ImprRL.Location = New System.Drawing.Point(466, 189)
        Me.txt_ImprRL.Name = "txt_ImprRL"
        Me.txt_ImprRL.Size = New System.Drawing.Size(56, 20)
        Me.txt_ImprRL.TabIndex = 46
        Me.txt_ImprRL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(361, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Improved Rloss"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(524, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 13)
        Me.Label6.TabIndex = 47
        Me.Label6.Text = "dB"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(524, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "dB"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(435, 243)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 12)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "Last update 28-Jun-2023"
        '
        'ud_AttdB
        '
        Me.ud_AttdB.DecimalPlaces = 1
        Me.ud_AttdB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_AttdB.Location = New System.Drawing.Point(466, 130)
        Me.ud_AttdB.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.ud_AttdB.Name = "ud_AttdB"
        Me.ud_AttdB.Size = New System.Drawing.Size(56, 20)
        Me.ud_AttdB.TabIndex = 66
        Me.ud_AttdB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_AttdB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pict_TopBa
        '
        Me.pict_TopBa.Image = CType(resources.GetObject("pict_TopBa.Image"), System.Drawing.Image)
        Me.pict_TopBa.Location = New System.Drawing.Point(12, 45)
        Me.pict_TopBa.Name = "pict_TopBa"
        Me.pict_TopBa.Size = New System.Drawing.Size(338, 192)
        Me.pict_TopBa.TabIndex = 36
        Me.pict_TopBa.TabStop = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(546, 3)
        Me.pict_TopBar.TabIndex = 34
        Me.pict_TopBar.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(524, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "dB"
        '
        'Clc_AttenuationVSWR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 280)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ud_AttdB)
        Me.Controls.Add(Me.ud_VSWR)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txt_ImprRL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_ImprovedVSWR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_VSWR)
        Me.Controls.Add(Me.txt_RL)
        Me.Controls.Add(Me.cbo_AttdB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_TopBa)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_AttenuationVSWR"
        Me.Text = "Improve VSWR by attenuation"
        CType(Me.ud_VSWR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_AttdB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents pict_TopBa As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents cbo_AttdB As ComboBox
    Friend WithEvents txt_RL As TextBox
    Friend WithEvents txt_VSWR As TextBox
    Friend WithEvents txt_ImprovedVSWR As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_ImprRL As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label19 As Label
    Friend WithEvents ud_VSWR As NumericUpDown
    Friend WithEvents ud_AttdB As NumericUpDown
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label8 As Label
End Class
