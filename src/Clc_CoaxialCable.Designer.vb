<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_CoaxialCable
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_CoaxialCable))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pict1 = New System.Windows.Forms.PictureBox()
        Me.txt_Veloc = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_COf = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_Ind = New System.Windows.Forms.TextBox()
        Me.txt_Cap = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.btn_CalcCoaxial = New System.Windows.Forms.Button()
        Me.txt_OuterDia = New System.Windows.Forms.TextBox()
        Me.txt_Epsilon = New System.Windows.Forms.TextBox()
        Me.txt_Length = New System.Windows.Forms.TextBox()
        Me.txt_Fstub = New System.Windows.Forms.TextBox()
        Me.txt_InnerDia = New System.Windows.Forms.TextBox()
        Me.hscrl_Epsilon = New System.Windows.Forms.HScrollBar()
        Me.hscrl_stub = New System.Windows.Forms.HScrollBar()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.hscrl_length = New System.Windows.Forms.HScrollBar()
        Me.hscrl_OuterDiam = New System.Windows.Forms.HScrollBar()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt_StubLength = New System.Windows.Forms.TextBox()
        Me.txt_Z = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.hscrl_InnerDiam = New System.Windows.Forms.HScrollBar()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 269)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(653, 22)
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(653, 24)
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
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(653, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'pict1
        '
        Me.pict1.Image = CType(resources.GetObject("pict1.Image"), System.Drawing.Image)
        Me.pict1.Location = New System.Drawing.Point(12, 39)
        Me.pict1.Name = "pict1"
        Me.pict1.Size = New System.Drawing.Size(242, 148)
        Me.pict1.TabIndex = 38
        Me.pict1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pict1, "Coaxial cable topology:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D:  " &
        "  INside diameter of the OUTER conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d:    OUTside diame" &
        "ter of the INNER conductor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e:    Relative permiti" &
        "vity medium")
        '
        'txt_Veloc
        '
        Me.txt_Veloc.Location = New System.Drawing.Point(563, 237)
        Me.txt_Veloc.Name = "txt_Veloc"
        Me.txt_Veloc.Size = New System.Drawing.Size(51, 20)
        Me.txt_Veloc.TabIndex = 75
        Me.txt_Veloc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(494, 240)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 13)
        Me.Label41.TabIndex = 74
        Me.Label41.Text = "Velocity fact."
        '
        'txt_COf
        '
        Me.txt_COf.Location = New System.Drawing.Point(563, 211)
        Me.txt_COf.Name = "txt_COf"
        Me.txt_COf.Size = New System.Drawing.Size(51, 20)
        Me.txt_COf.TabIndex = 73
        Me.txt_COf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(494, 214)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(64, 13)
        Me.Label42.TabIndex = 72
        Me.Label42.Text = "Cut-Off GHz"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(392, 239)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 13)
        Me.Label37.TabIndex = 71
        Me.Label37.Text = "nH/m"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(391, 213)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 13)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "pF/m"
        '
        'txt_Ind
        '
        Me.txt_Ind.Location = New System.Drawing.Point(337, 236)
        Me.txt_Ind.Name = "txt_Ind"
        Me.txt_Ind.Size = New System.Drawing.Size(51, 20)
        Me.txt_Ind.TabIndex = 69
        Me.txt_Ind.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Cap
        '
        Me.txt_Cap.Location = New System.Drawing.Point(337, 210)
        Me.txt_Cap.Name = "txt_Cap"
        Me.txt_Cap.Size = New System.Drawing.Size(51, 20)
        Me.txt_Cap.TabIndex = 68
        Me.txt_Cap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(271, 239)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(61, 13)
        Me.Label39.TabIndex = 67
        Me.Label39.Text = "Inductance"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(271, 213)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 13)
        Me.Label40.TabIndex = 66
        Me.Label40.Text = "Capacitance"
        '
        'btn_CalcCoaxial
        '
        Me.btn_CalcCoaxial.Location = New System.Drawing.Point(500, 166)
        Me.btn_CalcCoaxial.Name = "btn_CalcCoaxial"
        Me.btn_CalcCoaxial.Size = New System.Drawing.Size(73, 24)
        Me.btn_CalcCoaxial.TabIndex = 65
        Me.btn_CalcCoaxial.Text = "Calculate"
        Me.btn_CalcCoaxial.UseVisualStyleBackColor = True
        '
        'txt_OuterDia
        '
        Me.txt_OuterDia.Enabled = False
        Me.txt_OuterDia.Location = New System.Drawing.Point(584, 66)
        Me.txt_OuterDia.Name = "txt_OuterDia"
        Me.txt_OuterDia.Size = New System.Drawing.Size(30, 20)
        Me.txt_OuterDia.TabIndex = 64
        Me.txt_OuterDia.Text = "1"
        Me.txt_OuterDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Epsilon
        '
        Me.txt_Epsilon.Enabled = False
        Me.txt_Epsilon.Location = New System.Drawing.Point(584, 90)
        Me.txt_Epsilon.Name = "txt_Epsilon"
        Me.txt_Epsilon.Size = New System.Drawing.Size(30, 20)
        Me.txt_Epsilon.TabIndex = 63
        Me.txt_Epsilon.Text = "1"
        Me.txt_Epsilon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Length
        '
        Me.txt_Length.Enabled = False
        Me.txt_Length.Location = New System.Drawing.Point(584, 116)
        Me.txt_Length.Name = "txt_Length"
        Me.txt_Length.Size = New System.Drawing.Size(30, 20)
        Me.txt_Length.TabIndex = 62
        Me.txt_Length.Text = "1000"
        Me.txt_Length.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Fstub
        '
        Me.txt_Fstub.Enabled = False
        Me.txt_Fstub.Location = New System.Drawing.Point(584, 142)
        Me.txt_Fstub.Name = "txt_Fstub"
        Me.txt_Fstub.Size = New System.Drawing.Size(30, 20)
        Me.txt_Fstub.TabIndex = 60
        Me.txt_Fstub.Text = "30"
        Me.txt_Fstub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_InnerDia
        '
        Me.txt_InnerDia.Enabled = False
        Me.txt_InnerDia.Location = New System.Drawing.Point(584, 42)
        Me.txt_InnerDia.Name = "txt_InnerDia"
        Me.txt_InnerDia.Size = New System.Drawing.Size(30, 20)
        Me.txt_InnerDia.TabIndex = 59
        Me.txt_InnerDia.Text = "5"
        Me.txt_InnerDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'hscrl_Epsilon
        '
        Me.hscrl_Epsilon.Location = New System.Drawing.Point(349, 93)
        Me.hscrl_Epsilon.Minimum = 10
        Me.hscrl_Epsilon.Name = "hscrl_Epsilon"
        Me.hscrl_Epsilon.Size = New System.Drawing.Size(220, 13)
        Me.hscrl_Epsilon.TabIndex = 58
        Me.hscrl_Epsilon.Value = 10
        '
        'hscrl_stub
        '
        Me.hscrl_stub.Location = New System.Drawing.Point(349, 144)
        Me.hscrl_stub.Maximum = 1000
        Me.hscrl_stub.Minimum = 30
        Me.hscrl_stub.Name = "hscrl_stub"
        Me.hscrl_stub.Size = New System.Drawing.Size(220, 13)
        Me.hscrl_stub.TabIndex = 57
        Me.hscrl_stub.Value = 30
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(615, 146)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 13)
        Me.Label36.TabIndex = 56
        Me.Label36.Text = "MHz"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(616, 119)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(26, 13)
        Me.Label35.TabIndex = 55
        Me.Label35.Text = "mm"
        '
        'hscrl_length
        '
        Me.hscrl_length.Location = New System.Drawing.Point(349, 119)
        Me.hscrl_length.Maximum = 2000
        Me.hscrl_length.Minimum = 100
        Me.hscrl_length.Name = "hscrl_length"
        Me.hscrl_length.Size = New System.Drawing.Size(220, 13)
        Me.hscrl_length.TabIndex = 54
        Me.hscrl_length.Value = 100
        '
        'hscrl_OuterDiam
        '
        Me.hscrl_OuterDiam.Location = New System.Drawing.Point(349, 69)
        Me.hscrl_OuterDiam.Minimum = 1
        Me.hscrl_OuterDiam.Name = "hscrl_OuterDiam"
        Me.hscrl_OuterDiam.Size = New System.Drawing.Size(220, 13)
        Me.hscrl_OuterDiam.TabIndex = 53
        Me.hscrl_OuterDiam.Value = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(615, 69)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 13)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "mm"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(615, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 13)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "mm"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(187, 240)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 13)
        Me.Label32.TabIndex = 50
        Me.Label32.Text = "Mtr"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(186, 214)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 13)
        Me.Label31.TabIndex = 49
        Me.Label31.Text = "Ohm"
        '
        'txt_StubLength
        '
        Me.txt_StubLength.Location = New System.Drawing.Point(132, 237)
        Me.txt_StubLength.Name = "txt_StubLength"
        Me.txt_StubLength.Size = New System.Drawing.Size(51, 20)
        Me.txt_StubLength.TabIndex = 48
        Me.txt_StubLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Z
        '
        Me.txt_Z.Location = New System.Drawing.Point(132, 211)
        Me.txt_Z.Name = "txt_Z"
        Me.txt_Z.Size = New System.Drawing.Size(51, 20)
        Me.txt_Z.TabIndex = 47
        Me.txt_Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 240)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 13)
        Me.Label30.TabIndex = 46
        Me.Label30.Text = "Length 1/4 wave sub"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(9, 214)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 13)
        Me.Label29.TabIndex = 45
        Me.Label29.Text = "Impedance"
        '
        'hscrl_InnerDiam
        '
        Me.hscrl_InnerDiam.Location = New System.Drawing.Point(349, 45)
        Me.hscrl_InnerDiam.Maximum = 200
        Me.hscrl_InnerDiam.Minimum = 5
        Me.hscrl_InnerDiam.Name = "hscrl_InnerDiam"
        Me.hscrl_InnerDiam.Size = New System.Drawing.Size(220, 13)
        Me.hscrl_InnerDiam.TabIndex = 44
        Me.hscrl_InnerDiam.Value = 5
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(257, 146)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 13)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "F 1/4 wave stub"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(257, 119)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 13)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "Length"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(257, 92)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 13)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "Rel. permitivity"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(257, 66)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 13)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Outer diameter d"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(257, 42)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Inner diameter D"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(12, 202)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(620, 2)
        Me.PictureBox3.TabIndex = 61
        Me.PictureBox3.TabStop = False
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'Clc_CoaxialCable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(653, 291)
        Me.Controls.Add(Me.txt_Veloc)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txt_COf)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txt_Ind)
        Me.Controls.Add(Me.txt_Cap)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.btn_CalcCoaxial)
        Me.Controls.Add(Me.txt_OuterDia)
        Me.Controls.Add(Me.txt_Epsilon)
        Me.Controls.Add(Me.txt_Length)
        Me.Controls.Add(Me.txt_Fstub)
        Me.Controls.Add(Me.txt_InnerDia)
        Me.Controls.Add(Me.hscrl_Epsilon)
        Me.Controls.Add(Me.hscrl_stub)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.hscrl_length)
        Me.Controls.Add(Me.hscrl_OuterDiam)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.txt_StubLength)
        Me.Controls.Add(Me.txt_Z)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.hscrl_InnerDiam)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.pict1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Clc_CoaxialCable"
        Me.Text = "Clc_CoaxialCable"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_Veloc As TextBox
    Friend WithEvents Label41 As Label
    Friend WithEvents txt_COf As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents txt_Ind As TextBox
    Friend WithEvents txt_Cap As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents btn_CalcCoaxial As Button
    Friend WithEvents txt_OuterDia As TextBox
    Friend WithEvents txt_Epsilon As TextBox
    Friend WithEvents txt_Length As TextBox
    Friend WithEvents txt_Fstub As TextBox
    Friend WithEvents txt_InnerDia As TextBox
    Friend WithEvents hscrl_Epsilon As HScrollBar
    Friend WithEvents hscrl_stub As HScrollBar
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents hscrl_length As HScrollBar
    Friend WithEvents hscrl_OuterDiam As HScrollBar
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents txt_StubLength As TextBox
    Friend WithEvents txt_Z As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents hscrl_InnerDiam As HScrollBar
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents pict1 As PictureBox
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
End Class
