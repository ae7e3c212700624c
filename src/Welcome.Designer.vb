<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Welcome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Welcome))
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.txt_company = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_email = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_lastname = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk_Trial = New System.Windows.Forms.CheckBox()
        Me.grp_Information = New System.Windows.Forms.GroupBox()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbo_HowFound = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_Information.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_OK
        '
        Me.btn_OK.Location = New System.Drawing.Point(334, 125)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(54, 24)
        Me.btn_OK.TabIndex = 18
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'txt_company
        '
        Me.txt_company.Location = New System.Drawing.Point(69, 99)
        Me.txt_company.Name = "txt_company"
        Me.txt_company.Size = New System.Drawing.Size(319, 20)
        Me.txt_company.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.txt_company, "Optional!")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Company"
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(69, 71)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(96, 20)
        Me.txt_name.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.txt_name, "Enter your first name here")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Name"
        '
        'txt_email
        '
        Me.txt_email.Location = New System.Drawing.Point(69, 45)
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New System.Drawing.Size(319, 20)
        Me.txt_email.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.txt_email, "Enter here your e-mail address.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "E-mail"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(390, 240)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(15, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 15)
        Me.Button1.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.Button1, "Click to open the website rftools.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'txt_lastname
        '
        Me.txt_lastname.Location = New System.Drawing.Point(239, 71)
        Me.txt_lastname.Name = "txt_lastname"
        Me.txt_lastname.Size = New System.Drawing.Size(149, 20)
        Me.txt_lastname.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.txt_lastname, "Enter your last name here")
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 24)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(817, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(818, 3)
        Me.pict_TopBar.TabIndex = 21
        Me.pict_TopBar.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(180, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Last name"
        '
        'chk_Trial
        '
        Me.chk_Trial.AutoSize = True
        Me.chk_Trial.Location = New System.Drawing.Point(70, 21)
        Me.chk_Trial.Name = "chk_Trial"
        Me.chk_Trial.Size = New System.Drawing.Size(261, 17)
        Me.chk_Trial.TabIndex = 24
        Me.chk_Trial.Text = "Yes, I want to have the 30-days PRO trial version."
        Me.chk_Trial.UseVisualStyleBackColor = True
        '
        'grp_Information
        '
        Me.grp_Information.Controls.Add(Me.txt_email)
        Me.grp_Information.Controls.Add(Me.Button1)
        Me.grp_Information.Controls.Add(Me.chk_Trial)
        Me.grp_Information.Controls.Add(Me.Label2)
        Me.grp_Information.Controls.Add(Me.txt_lastname)
        Me.grp_Information.Controls.Add(Me.Label3)
        Me.grp_Information.Controls.Add(Me.Label5)
        Me.grp_Information.Controls.Add(Me.txt_name)
        Me.grp_Information.Controls.Add(Me.Label4)
        Me.grp_Information.Controls.Add(Me.txt_company)
        Me.grp_Information.Controls.Add(Me.btn_OK)
        Me.grp_Information.Enabled = False
        Me.grp_Information.Location = New System.Drawing.Point(408, 137)
        Me.grp_Information.Name = "grp_Information"
        Me.grp_Information.Size = New System.Drawing.Size(397, 157)
        Me.grp_Information.TabIndex = 25
        Me.grp_Information.TabStop = False
        Me.grp_Information.Text = "Information box"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(817, 24)
        Me.MenuStrip2.TabIndex = 26
        Me.MenuStrip2.Text = "MenuStrip2"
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 281)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(384, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "See the WinRFCalc website : https://rftools.example for updates."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbo_HowFound)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(408, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(397, 85)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "We would like to know...thanks for your feedback!"
        '
        'cbo_HowFound
        '
        Me.cbo_HowFound.FormattingEnabled = True
        Me.cbo_HowFound.Items.AddRange(New Object() {"Heard from a friend", "Contoso Enclosures Ltd", "Facebook", "AOL", "Ask.com", "Baidu", "Bing", "DuckDuckGo", "Excite", "Google", "Wolfram Alpha", "Yahoo", "Yandex"})
        Me.cbo_HowFound.Location = New System.Drawing.Point(167, 34)
        Me.cbo_HowFound.Name = "cbo_HowFound"
        Me.cbo_HowFound.Size = New System.Drawing.Size(221, 21)
        Me.cbo_HowFound.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "How did you find WinRFCalc?"
        '
        'Welcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(817, 325)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.grp_Information)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Welcome"
        Me.Text = "Welcome to WinRFCalc"
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_Information.ResumeLayout(False)
        Me.grp_Information.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_OK As Button
    Friend WithEvents txt_company As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_name As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_email As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents txt_lastname As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents chk_Trial As CheckBox
    Friend WithEvents grp_Information As GroupBox
    Friend WithEvents MenuStrip2 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents cbo_HowFound As ComboBox
    Friend WithEvents Label6 As Label
End Class
