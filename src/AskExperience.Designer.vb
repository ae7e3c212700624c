<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AskExperience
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AskExperience))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Yes = New System.Windows.Forms.Button()
        Me.btn_No = New System.Windows.Forms.Button()
        Me.btn_Later = New System.Windows.Forms.Button()
        Me.btn_SendFeedback = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grp_Feedback = New System.Windows.Forms.GroupBox()
        Me.txt_WhatElse = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_missCalc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_PricePerf = New System.Windows.Forms.TextBox()
        Me.cbo_PricePerf = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_CalcQual = New System.Windows.Forms.TextBox()
        Me.cbo_CalcQual = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Install = New System.Windows.Forms.TextBox()
        Me.cbo_Install = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_Website = New System.Windows.Forms.TextBox()
        Me.cbo_WebSite = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.grp_Feedback.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 237)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(544, 22)
        Me.StatusStrip1.TabIndex = 36
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(544, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'btn_Yes
        '
        Me.btn_Yes.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn_Yes.Location = New System.Drawing.Point(10, 174)
        Me.btn_Yes.Name = "btn_Yes"
        Me.btn_Yes.Size = New System.Drawing.Size(175, 28)
        Me.btn_Yes.TabIndex = 39
        Me.btn_Yes.Text = "Yes, I want to give feedback now"
        Me.ToolTip1.SetToolTip(Me.btn_Yes, "I would like to send my feedback now.")
        Me.btn_Yes.UseVisualStyleBackColor = False
        '
        'btn_No
        '
        Me.btn_No.Location = New System.Drawing.Point(298, 174)
        Me.btn_No.Name = "btn_No"
        Me.btn_No.Size = New System.Drawing.Size(84, 51)
        Me.btn_No.TabIndex = 40
        Me.btn_No.Text = "No, I am not interested"
        Me.ToolTip1.SetToolTip(Me.btn_No, "No, I do not want to give feedback.")
        Me.btn_No.UseVisualStyleBackColor = True
        '
        'btn_Later
        '
        Me.btn_Later.Location = New System.Drawing.Point(200, 174)
        Me.btn_Later.Name = "btn_Later"
        Me.btn_Later.Size = New System.Drawing.Size(82, 51)
        Me.btn_Later.TabIndex = 41
        Me.btn_Later.Text = "Yes, but later. Give me 30 days"
        Me.ToolTip1.SetToolTip(Me.btn_Later, "I want to give my feedback later 30 days from now.")
        Me.btn_Later.UseVisualStyleBackColor = True
        '
        'btn_SendFeedback
        '
        Me.btn_SendFeedback.Enabled = False
        Me.btn_SendFeedback.Location = New System.Drawing.Point(861, 223)
        Me.btn_SendFeedback.Name = "btn_SendFeedback"
        Me.btn_SendFeedback.Size = New System.Drawing.Size(95, 27)
        Me.btn_SendFeedback.TabIndex = 0
        Me.btn_SendFeedback.Text = "Send"
        Me.ToolTip1.SetToolTip(Me.btn_SendFeedback, "When you click this button, a pre-filled contact form on vendor-site.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with become visible. ")
        Me.btn_SendFeedback.UseVisualStyleBackColor = True
        Me.btn_SendFeedback.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 117)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'grp_Feedback
        '
        Me.grp_Feedback.BackColor = System.Drawing.SystemColors.ControlLight
        Me.grp_Feedback.Controls.Add(Me.txt_WhatElse)
        Me.grp_Feedback.Controls.Add(Me.Label7)
        Me.grp_Feedback.Controls.Add(Me.txt_missCalc)
        Me.grp_Feedback.Controls.Add(Me.Label6)
        Me.grp_Feedback.Controls.Add(Me.txt_PricePerf)
        Me.grp_Feedback.Controls.Add(Me.cbo_PricePerf)
        Me.grp_Feedback.Controls.Add(Me.Label5)
        Me.grp_Feedback.Controls.Add(Me.txt_CalcQual)
        Me.grp_Feedback.Controls.Add(Me.cbo_CalcQual)
        Me.grp_Feedback.Controls.Add(Me.Label4)
        Me.grp_Feedback.Controls.Add(Me.txt_Install)
        Me.grp_Feedback.Controls.Add(Me.cbo_Install)
        Me.grp_Feedback.Controls.Add(Me.Label10)
        Me.grp_Feedback.Controls.Add(Me.txt_Website)
        Me.grp_Feedback.Controls.Add(Me.cbo_WebSite)
        Me.grp_Feedback.Controls.Add(Me.Label3)
        Me.grp_Feedback.Controls.Add(Me.btn_SendFeedback)
        Me.grp_Feedback.Location = New System.Drawing.Point(12, 257)
        Me.grp_Feedback.Name = "grp_Feedback"
        Me.grp_Feedback.Size = New System.Drawing.Size(962, 269)
        Me.grp_Feedback.TabIndex = 42
        Me.grp_Feedback.TabStop = False
        Me.grp_Feedback.Text = "Feedback"
        Me.grp_Feedback.Visible = False
        '
        'txt_WhatElse
        '
        Me.txt_WhatElse.Location = New System.Drawing.Point(363, 170)
        Me.txt_WhatElse.Multiline = True
        Me.txt_WhatElse.Name = "txt_WhatElse"
        Me.txt_WhatElse.Size = New System.Drawing.Size(253, 86)
        Me.txt_WhatElse.TabIndex = 16
        Me.txt_WhatElse.Text = "Tell us."
        Me.txt_WhatElse.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(360, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(211, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Any other feedback you would like to give?"
        Me.Label7.Visible = False
        '
        'txt_missCalc
        '
        Me.txt_missCalc.Location = New System.Drawing.Point(19, 170)
        Me.txt_missCalc.Multiline = True
        Me.txt_missCalc.Name = "txt_missCalc"
        Me.txt_missCalc.Size = New System.Drawing.Size(253, 86)
        Me.txt_missCalc.TabIndex = 14
        Me.txt_missCalc.Text = "Please your suggestions here."
        Me.txt_missCalc.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(258, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Are you missing a particular calculator in WinRFCalc?"
        Me.Label6.Visible = False
        '
        'txt_PricePerf
        '
        Me.txt_PricePerf.Location = New System.Drawing.Point(430, 100)
        Me.txt_PricePerf.Name = "txt_PricePerf"
        Me.txt_PricePerf.Size = New System.Drawing.Size(526, 20)
        Me.txt_PricePerf.TabIndex = 12
        Me.txt_PricePerf.Text = "Your suggestion to improve?"
        Me.txt_PricePerf.Visible = False
        '
        'cbo_PricePerf
        '
        Me.cbo_PricePerf.FormattingEnabled = True
        Me.cbo_PricePerf.Items.AddRange(New Object() {"1 Dissapointing", "2", "3", "4", "5", "6 Average", "7", "8", "9", "10 Exceeds my expectations"})
        Me.cbo_PricePerf.Location = New System.Drawing.Point(363, 100)
        Me.cbo_PricePerf.Name = "cbo_PricePerf"
        Me.cbo_PricePerf.Size = New System.Drawing.Size(61, 21)
        Me.cbo_PricePerf.TabIndex = 11
        Me.cbo_PricePerf.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(285, 26)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "How do you rate the price/performance ratio of WinRFCalc" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.Visible = False
        '
        'txt_CalcQual
        '
        Me.txt_CalcQual.Location = New System.Drawing.Point(430, 74)
        Me.txt_CalcQual.Name = "txt_CalcQual"
        Me.txt_CalcQual.Size = New System.Drawing.Size(526, 20)
        Me.txt_CalcQual.TabIndex = 9
        Me.txt_CalcQual.Text = "Your suggestion to improve?"
        Me.txt_CalcQual.Visible = False
        '
        'cbo_CalcQual
        '
        Me.cbo_CalcQual.FormattingEnabled = True
        Me.cbo_CalcQual.Items.AddRange(New Object() {"1 Dissapointing", "2", "3", "4", "5", "6 Average", "7", "8", "9", "10 Exceeds my expectations"})
        Me.cbo_CalcQual.Location = New System.Drawing.Point(363, 74)
        Me.cbo_CalcQual.Name = "cbo_CalcQual"
        Me.cbo_CalcQual.Size = New System.Drawing.Size(61, 21)
        Me.cbo_CalcQual.TabIndex = 8
        Me.cbo_CalcQual.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(226, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "How do you rate the quality of the calculators?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label4.Visible = False
        '
        'txt_Install
        '
        Me.txt_Install.Location = New System.Drawing.Point(430, 48)
        Me.txt_Install.Name = "txt_Install"
        Me.txt_Install.Size = New System.Drawing.Size(526, 20)
        Me.txt_Install.TabIndex = 6
        Me.txt_Install.Text = "Your suggestion to improve?"
        Me.txt_Install.Visible = False
        '
        'cbo_Install
        '
        Me.cbo_Install.FormattingEnabled = True
        Me.cbo_Install.Items.AddRange(New Object() {"1 Dissapointing", "2", "3", "4", "5", "6 Average", "7", "8", "9", "10 Exceeds my expectations"})
        Me.cbo_Install.Location = New System.Drawing.Point(363, 48)
        Me.cbo_Install.Name = "cbo_Install"
        Me.cbo_Install.Size = New System.Drawing.Size(61, 21)
        Me.cbo_Install.TabIndex = 5
        Me.cbo_Install.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(316, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "How do you rate the installation, startup and licencing procedure?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label10.Visible = False
        '
        'txt_Website
        '
        Me.txt_Website.Location = New System.Drawing.Point(430, 22)
        Me.txt_Website.Name = "txt_Website"
        Me.txt_Website.Size = New System.Drawing.Size(526, 20)
        Me.txt_Website.TabIndex = 3
        Me.txt_Website.Text = "Your suggestion to improve?"
        '
        'cbo_WebSite
        '
        Me.cbo_WebSite.FormattingEnabled = True
        Me.cbo_WebSite.Items.AddRange(New Object() {"1 Dissapointing", "2", "3", "4", "5", "6 Average", "7", "8", "9", "10 Exceeds my expectations"})
        Me.cbo_WebSite.Location = New System.Drawing.Point(363, 22)
        Me.cbo_WebSite.Name = "cbo_WebSite"
        Me.cbo_WebSite.Size = New System.Drawing.Size(61, 21)
        Me.cbo_WebSite.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(343, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "How do you rate the information about WinRFCalc on vendor-site.example?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Timer1
        '
        Me.Timer1.Interval = 4000
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(408, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 103)
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 24)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(544, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(404, 156)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 65)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Best regards," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WinRFCalc" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jan Smith BSc" &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Project/Program Manager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'AskExperience
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 259)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.grp_Feedback)
        Me.Controls.Add(Me.btn_Later)
        Me.Controls.Add(Me.btn_No)
        Me.Controls.Add(Me.btn_Yes)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AskExperience"
        Me.Text = "Asking your Experience with WinRFCalc"
        Me.TopMost = True
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grp_Feedback.ResumeLayout(False)
        Me.grp_Feedback.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_Yes As System.Windows.Forms.Button
    Friend WithEvents btn_No As System.Windows.Forms.Button
    Friend WithEvents btn_Later As System.Windows.Forms.Button
    Friend WithEvents grp_Feedback As System.Windows.Forms.GroupBox
    Friend WithEvents btn_SendFeedback As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents cbo_WebSite As ComboBox
    Friend WithEvents txt_Website As TextBox
    Friend WithEvents txt_Install As TextBox
    Friend WithEvents cbo_Install As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txt_PricePerf As TextBox
    Friend WithEvents cbo_PricePerf As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_CalcQual As TextBox
    Friend WithEvents cbo_CalcQual As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txt_WhatElse As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_missCalc As TextBox
End Class
