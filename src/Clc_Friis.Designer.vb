<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Friis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_Friis))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_RXpower = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_FreqMHz = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_FSTL = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ud_RadarTXpower = New System.Windows.Forms.NumericUpDown()
        Me.ud_Range = New System.Windows.Forms.NumericUpDown()
        Me.ud_RXantgain = New System.Windows.Forms.NumericUpDown()
        Me.ud_TXantgain = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.picturebox = New System.Windows.Forms.PictureBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_RadarTXpower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Range, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RXantgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TXantgain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picturebox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(136, 233)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 22)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(198, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "dBm"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(198, 155)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "MHz"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(199, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "mtr"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(199, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "dBi"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(199, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "dBi"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(199, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "dBm"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txt_RXpower
        '
        Me.Txt_RXpower.Enabled = False
        Me.Txt_RXpower.Location = New System.Drawing.Point(136, 181)
        Me.Txt_RXpower.Name = "Txt_RXpower"
        Me.Txt_RXpower.Size = New System.Drawing.Size(61, 20)
        Me.Txt_RXpower.TabIndex = 30
        Me.Txt_RXpower.Text = "calc"
        Me.Txt_RXpower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Received power [Prx]"
        '
        'Txt_FreqMHz
        '
        Me.Txt_FreqMHz.Location = New System.Drawing.Point(136, 151)
        Me.Txt_FreqMHz.Name = "Txt_FreqMHz"
        Me.Txt_FreqMHz.Size = New System.Drawing.Size(61, 20)
        Me.Txt_FreqMHz.TabIndex = 28
        Me.Txt_FreqMHz.Text = "100"
        Me.Txt_FreqMHz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Frequency MHz [Freq]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Range [Dist]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "RX antenna gain [Grx]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "TX antenna gain [Gtx]"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Transmit power [Ptx]"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(198, 210)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 13)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "dB"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_FSTL
        '
        Me.txt_FSTL.Enabled = False
        Me.txt_FSTL.Location = New System.Drawing.Point(136, 207)
        Me.txt_FSTL.Name = "txt_FSTL"
        Me.txt_FSTL.Size = New System.Drawing.Size(61, 20)
        Me.txt_FSTL.TabIndex = 40
        Me.txt_FSTL.Text = "calc"
        Me.txt_FSTL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 210)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Path Loss [Ptx-Prx]"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 260)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(713, 22)
        Me.StatusStrip1.TabIndex = 42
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(713, 24)
        Me.MenuStrip1.TabIndex = 53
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
        'ud_RadarTXpower
        '
        Me.ud_RadarTXpower.DecimalPlaces = 1
        Me.ud_RadarTXpower.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_RadarTXpower.Location = New System.Drawing.Point(136, 43)
        Me.ud_RadarTXpower.Name = "ud_RadarTXpower"
        Me.ud_RadarTXpower.Size = New System.Drawing.Size(61, 20)
        Me.ud_RadarTXpower.TabIndex = 54
        Me.ud_RadarTXpower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_RadarTXpower.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ud_Range
        '
        Me.ud_Range.DecimalPlaces = 1
        Me.ud_Range.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_Range.Location = New System.Drawing.Point(136, 125)
        Me.ud_Range.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Range.Name = "ud_Range"
        Me.ud_Range.Size = New System.Drawing.Size(61, 20)
        Me.ud_Range.TabIndex = 55
        Me.ud_Range.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_Range.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ud_RXantgain
        '
        Me.ud_RXantgain.DecimalPlaces = 1
        Me.ud_RXantgain.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_RXantgain.Location = New System.Drawing.Point(136, 98)
        Me.ud_RXantgain.Name = "ud_RXantgain"
        Me.ud_RXantgain.Size = New System.Drawing.Size(61, 20)
        Me.ud_RXantgain.TabIndex = 56
        Me.ud_RXantgain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_RXantgain.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ud_TXantgain
        '
        Me.ud_TXantgain.DecimalPlaces = 1
        Me.ud_TXantgain.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_TXantgain.Location = New System.Drawing.Point(136, 71)
        Me.ud_TXantgain.Name = "ud_TXantgain"
        Me.ud_TXantgain.Size = New System.Drawing.Size(61, 20)
        Me.ud_TXantgain.TabIndex = 57
        Me.ud_TXantgain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TXantgain.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(589, 243)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 12)
        Me.Label19.TabIndex = 93
        Me.Label19.Text = "Last update 24-Oct-2022"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(715, 3)
        Me.pict_TopBar.TabIndex = 52
        Me.pict_TopBar.TabStop = False
        '
        'picturebox
        '
        Me.picturebox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picturebox.Image = CType(resources.GetObject("picturebox.Image"), System.Drawing.Image)
        Me.picturebox.Location = New System.Drawing.Point(233, 43)
        Me.picturebox.Name = "picturebox"
        Me.picturebox.Size = New System.Drawing.Size(462, 184)
        Me.picturebox.TabIndex = 38
        Me.picturebox.TabStop = False
        '
        'Clc_Friis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(713, 282)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ud_TXantgain)
        Me.Controls.Add(Me.ud_RXantgain)
        Me.Controls.Add(Me.ud_Range)
        Me.Controls.Add(Me.ud_RadarTXpower)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt_FSTL)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.picturebox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txt_RXpower)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Txt_FreqMHz)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_Friis"
        Me.Text = "Friss transmission calculator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_RadarTXpower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Range, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RXantgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TXantgain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picturebox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Txt_RXpower As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Txt_FreqMHz As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents picturebox As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents txt_FSTL As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ud_RadarTXpower As NumericUpDown
    Friend WithEvents ud_Range As NumericUpDown
    Friend WithEvents ud_RXantgain As NumericUpDown
    Friend WithEvents ud_TXantgain As NumericUpDown
    Friend WithEvents Label19 As Label
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
End Class
