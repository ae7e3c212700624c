<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_FIRfilter_Design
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_FIRfilter_Design))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDesignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveDesignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveTapsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeebackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAndRecalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ZG_Response = New ZedGraph.ZedGraphControl()
        Me.Pic_BandStop = New System.Windows.Forms.PictureBox()
        Me.GB_FilterData = New System.Windows.Forms.GroupBox()
        Me.ud_M = New System.Windows.Forms.NumericUpDown()
        Me.ud_Att = New System.Windows.Forms.NumericUpDown()
        Me.ud_Fb = New System.Windows.Forms.NumericUpDown()
        Me.ud_Fa = New System.Windows.Forms.NumericUpDown()
        Me.cbo_fs = New System.Windows.Forms.ComboBox()
        Me.Btn_Calculate = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_df2 = New System.Windows.Forms.TextBox()
        Me.HScroll_M = New System.Windows.Forms.HScrollBar()
        Me.Txt_M = New System.Windows.Forms.TextBox()
        Me.Txt_Fs = New System.Windows.Forms.TextBox()
        Me.HScroll_att = New System.Windows.Forms.HScrollBar()
        Me.Txt_Att = New System.Windows.Forms.TextBox()
        Me.Txt_Fa = New System.Windows.Forms.TextBox()
        Me.Txt_Fb = New System.Windows.Forms.TextBox()
        Me.List_Coef = New System.Windows.Forms.ListBox()
        Me.Pic_BandPass = New System.Windows.Forms.PictureBox()
        Me.Pic_LowPass = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Pic_HighPass = New System.Windows.Forms.PictureBox()
        Me.Btn_Export_Coef = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_CoefFiles = New System.Windows.Forms.Button()
        Me.ZG_Coef = New ZedGraph.ZedGraphControl()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_BandStop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_FilterData.SuspendLayout()
        CType(Me.ud_M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Att, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_Fa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_BandPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_LowPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_HighPass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 605)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(667, 22)
        Me.StatusStrip1.TabIndex = 0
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeebackToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(667, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenDesignToolStripMenuItem, Me.SaveDesignToolStripMenuItem, Me.SaveTapsToolStripMenuItem, Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenDesignToolStripMenuItem
        '
        Me.OpenDesignToolStripMenuItem.Name = "OpenDesignToolStripMenuItem"
        Me.OpenDesignToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OpenDesignToolStripMenuItem.Text = "Open design"
        '
        'SaveDesignToolStripMenuItem
        '
        Me.SaveDesignToolStripMenuItem.Name = "SaveDesignToolStripMenuItem"
        Me.SaveDesignToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaveDesignToolStripMenuItem.Text = "Save design"
        '
        'SaveTapsToolStripMenuItem
        '
        Me.SaveTapsToolStripMenuItem.Name = "SaveTapsToolStripMenuItem"
        Me.SaveTapsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaveTapsToolStripMenuItem.Text = "Save taps"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FeebackToolStripMenuItem
        '
        Me.FeebackToolStripMenuItem.Name = "FeebackToolStripMenuItem"
        Me.FeebackToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.FeebackToolStripMenuItem.Text = "Feedback"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralInfoToolStripMenuItem, Me.SaveAndRecalToolStripMenuItem})
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'GeneralInfoToolStripMenuItem
        '
        Me.GeneralInfoToolStripMenuItem.Name = "GeneralInfoToolStripMenuItem"
        Me.GeneralInfoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GeneralInfoToolStripMenuItem.Text = "General info"
        '
        'SaveAndRecalToolStripMenuItem
        '
        Me.SaveAndRecalToolStripMenuItem.Name = "SaveAndRecalToolStripMenuItem"
        Me.SaveAndRecalToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveAndRecalToolStripMenuItem.Text = "Save and Recal"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(666, 3)
        Me.pict_TopBar.TabIndex = 54
        Me.pict_TopBar.TabStop = False
        '
        'ZG_Response
        '
        Me.ZG_Response.Location = New System.Drawing.Point(13, 318)
        Me.ZG_Response.Margin = New System.Windows.Forms.Padding(4)
        Me.ZG_Response.Name = "ZG_Response"
        Me.ZG_Response.ScrollGrace = 0R
        Me.ZG_Response.ScrollMaxX = 0R
        Me.ZG_Response.ScrollMaxY = 0R
        Me.ZG_Response.ScrollMaxY2 = 0R
        Me.ZG_Response.ScrollMinX = 0R
        Me.ZG_Response.ScrollMinY = 0R
        Me.ZG_Response.ScrollMinY2 = 0R
        Me.ZG_Response.Size = New System.Drawing.Size(319, 278)
        Me.ZG_Response.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.ZG_Response, "Frequency response of the filter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double click to zoom a" &
        "nd un-zoom." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Pic_BandStop
        '
        Me.Pic_BandStop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_BandStop.Image = CType(resources.GetObject("Pic_BandStop.Image"), System.Drawing.Image)
        Me.Pic_BandStop.Location = New System.Drawing.Point(147, 148)
        Me.Pic_BandStop.Name = "Pic_BandStop"
        Me.Pic_BandStop.Size = New System.Drawing.Size(125, 86)
        Me.Pic_BandStop.TabIndex = 4
        Me.Pic_BandStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic_BandStop, resources.GetString("Pic_BandStop.ToolTip"))
        '
        'GB_FilterData
        '
        Me.GB_FilterData.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GB_FilterData.Controls.Add(Me.ud_M)
        Me.GB_FilterData.Controls.Add(Me.ud_Att)
        Me.GB_FilterData.Controls.Add(Me.ud_Fb)
        Me.GB_FilterData.Controls.Add(Me.ud_Fa)
        Me.GB_FilterData.Controls.Add(Me.cbo_fs)
        Me.GB_FilterData.Controls.Add(Me.Btn_Calculate)
        Me.GB_FilterData.Controls.Add(Me.Label1)
        Me.GB_FilterData.Controls.Add(Me.Label2)
        Me.GB_FilterData.Controls.Add(Me.Label12)
        Me.GB_FilterData.Controls.Add(Me.Label3)
        Me.GB_FilterData.Controls.Add(Me.Label11)
        Me.GB_FilterData.Controls.Add(Me.Label4)
        Me.GB_FilterData.Controls.Add(Me.Label10)
        Me.GB_FilterData.Controls.Add(Me.Label5)
        Me.GB_FilterData.Controls.Add(Me.Label9)
        Me.GB_FilterData.Controls.Add(Me.Label6)
        Me.GB_FilterData.Controls.Add(Me.Label8)
        Me.GB_FilterData.Controls.Add(Me.Label7)
        Me.GB_FilterData.Controls.Add(Me.Txt_df2)
        Me.GB_FilterData.Location = New System.Drawing.Point(291, 35)
        Me.GB_FilterData.Name = "GB_FilterData"
        Me.GB_FilterData.Size = New System.Drawing.Size(200, 199)
        Me.GB_FilterData.TabIndex = 25
        Me.GB_FilterData.TabStop = False
        Me.GB_FilterData.Text = "Low-pass filter"
        '
        'ud_M
        '
        Me.ud_M.Location = New System.Drawing.Point(10, 82)
        Me.ud_M.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.ud_M.Minimum = New Decimal(New Integer() {19, 0, 0, 0})
        Me.ud_M.Name = "ud_M"
        Me.ud_M.Size = New System.Drawing.Size(60, 20)
        Me.ud_M.TabIndex = 33
        Me.ud_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_M.Value = New Decimal(New Integer() {19, 0, 0, 0})
        '
        'ud_Att
        '
        Me.ud_Att.Location = New System.Drawing.Point(99, 133)
        Me.ud_Att.Maximum = New Decimal(New Integer() {130, 0, 0, 0})
        Me.ud_Att.Minimum = New Decimal(New Integer() {22, 0, 0, 0})
        Me.ud_Att.Name = "ud_Att"
        Me.ud_Att.Size = New System.Drawing.Size(69, 20)
        Me.ud_Att.TabIndex = 32
        Me.ud_Att.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Att, "Set the attenuation level between 20 and 150 dB.")
        Me.ud_Att.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'ud_Fb
        '
        Me.ud_Fb.Location = New System.Drawing.Point(99, 36)
        Me.ud_Fb.Name = "ud_Fb"
        Me.ud_Fb.Size = New System.Drawing.Size(69, 20)
        Me.ud_Fb.TabIndex = 30
        Me.ud_Fb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Fb, "Set the frequency for Fb")
        '
        'ud_Fa
        '
        Me.ud_Fa.Enabled = False
        Me.ud_Fa.Location = New System.Drawing.Point(10, 36)
        Me.ud_Fa.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_Fa.Name = "ud_Fa"
        Me.ud_Fa.Size = New System.Drawing.Size(60, 20)
        Me.ud_Fa.TabIndex = 29
        Me.ud_Fa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_Fa, "Set the frequency for Fa")
        '
        'cbo_fs
        '
        Me.cbo_fs.FormattingEnabled = True
        Me.cbo_fs.Items.AddRange(New Object() {"1024", "2048", "4096", "8192", "16384", "32768", "44100", "65536", "131072", "262144", "524288", "1048576", "2097152", "4194304", "8388608", "16777216", "33554432", "67108864", "134217728", "268435456", "536870912", "1073741824", "2147483648"})
        Me.cbo_fs.Location = New System.Drawing.Point(10, 132)
        Me.cbo_fs.Margin = New System.Windows.Forms.Padding(2)
        Me.cbo_fs.Name = "cbo_fs"
        Me.cbo_fs.Size = New System.Drawing.Size(60, 21)
        Me.cbo_fs.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.cbo_fs, "Select the sampling frequency for the filter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Btn_Calculate
        '
        Me.Btn_Calculate.Location = New System.Drawing.Point(10, 165)
        Me.Btn_Calculate.Name = "Btn_Calculate"
        Me.Btn_Calculate.Size = New System.Drawing.Size(60, 24)
        Me.Btn_Calculate.TabIndex = 23
        Me.Btn_Calculate.Text = "Calculate the filter coefficients"
        Me.Btn_Calculate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Fa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(100, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fb"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(169, 137)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "dB"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "M (odd) Length"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(71, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Pts"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(100, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "dF/2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(71, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Hz"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fs (Sample Freg)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(169, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Hz"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(109, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Att (>21dB)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(169, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Hz"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(70, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Hz"
        '
        'Txt_df2
        '
        Me.Txt_df2.Enabled = False
        Me.Txt_df2.Location = New System.Drawing.Point(99, 80)
        Me.Txt_df2.Name = "Txt_df2"
        Me.Txt_df2.Size = New System.Drawing.Size(69, 20)
        Me.Txt_df2.TabIndex = 14
        '
        'HScroll_M
        '
        Me.HScroll_M.LargeChange = 50
        Me.HScroll_M.Location = New System.Drawing.Point(456, 240)
        Me.HScroll_M.Maximum = 1023
        Me.HScroll_M.Minimum = 5
        Me.HScroll_M.Name = "HScroll_M"
        Me.HScroll_M.Size = New System.Drawing.Size(41, 19)
        Me.HScroll_M.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.HScroll_M, "Set the number of filter taps")
        Me.HScroll_M.Value = 11
        Me.HScroll_M.Visible = False
        '
        'Txt_M
        '
        Me.Txt_M.Enabled = False
        Me.Txt_M.Location = New System.Drawing.Point(428, 239)
        Me.Txt_M.Name = "Txt_M"
        Me.Txt_M.Size = New System.Drawing.Size(20, 20)
        Me.Txt_M.TabIndex = 13
        Me.Txt_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Txt_M, "Set the number of filter taps, coeffiecients.")
        Me.Txt_M.Visible = False
        '
        'Txt_Fs
        '
        Me.Txt_Fs.Location = New System.Drawing.Point(147, 240)
        Me.Txt_Fs.Name = "Txt_Fs"
        Me.Txt_Fs.Size = New System.Drawing.Size(14, 20)
        Me.Txt_Fs.TabIndex = 15
        Me.Txt_Fs.Visible = False
        '
        'HScroll_att
        '
        Me.HScroll_att.Location = New System.Drawing.Point(84, 242)
        Me.HScroll_att.Maximum = 120
        Me.HScroll_att.Minimum = 21
        Me.HScroll_att.Name = "HScroll_att"
        Me.HScroll_att.Size = New System.Drawing.Size(51, 20)
        Me.HScroll_att.TabIndex = 24
        Me.HScroll_att.Value = 21
        Me.HScroll_att.Visible = False
        '
        'Txt_Att
        '
        Me.Txt_Att.Location = New System.Drawing.Point(59, 242)
        Me.Txt_Att.Name = "Txt_Att"
        Me.Txt_Att.Size = New System.Drawing.Size(22, 20)
        Me.Txt_Att.TabIndex = 16
        Me.Txt_Att.Visible = False
        '
        'Txt_Fa
        '
        Me.Txt_Fa.Location = New System.Drawing.Point(10, 242)
        Me.Txt_Fa.Name = "Txt_Fa"
        Me.Txt_Fa.Size = New System.Drawing.Size(22, 20)
        Me.Txt_Fa.TabIndex = 11
        Me.Txt_Fa.Visible = False
        '
        'Txt_Fb
        '
        Me.Txt_Fb.Location = New System.Drawing.Point(37, 242)
        Me.Txt_Fb.Name = "Txt_Fb"
        Me.Txt_Fb.Size = New System.Drawing.Size(16, 20)
        Me.Txt_Fb.TabIndex = 12
        Me.Txt_Fb.Visible = False
        '
        'List_Coef
        '
        Me.List_Coef.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List_Coef.FormattingEnabled = True
        Me.List_Coef.ItemHeight = 15
        Me.List_Coef.Location = New System.Drawing.Point(509, 34)
        Me.List_Coef.Name = "List_Coef"
        Me.List_Coef.Size = New System.Drawing.Size(122, 199)
        Me.List_Coef.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.List_Coef, "List of filter coefficients")
        '
        'Pic_BandPass
        '
        Me.Pic_BandPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_BandPass.Image = CType(resources.GetObject("Pic_BandPass.Image"), System.Drawing.Image)
        Me.Pic_BandPass.Location = New System.Drawing.Point(147, 35)
        Me.Pic_BandPass.Name = "Pic_BandPass"
        Me.Pic_BandPass.Size = New System.Drawing.Size(125, 86)
        Me.Pic_BandPass.TabIndex = 3
        Me.Pic_BandPass.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic_BandPass, resources.GetString("Pic_BandPass.ToolTip"))
        '
        'Pic_LowPass
        '
        Me.Pic_LowPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_LowPass.Image = CType(resources.GetObject("Pic_LowPass.Image"), System.Drawing.Image)
        Me.Pic_LowPass.Location = New System.Drawing.Point(10, 35)
        Me.Pic_LowPass.Name = "Pic_LowPass"
        Me.Pic_LowPass.Size = New System.Drawing.Size(125, 86)
        Me.Pic_LowPass.TabIndex = 1
        Me.Pic_LowPass.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic_LowPass, resources.GetString("Pic_LowPass.ToolTip"))
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(506, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Filter taps"
        '
        'Pic_HighPass
        '
        Me.Pic_HighPass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic_HighPass.Image = CType(resources.GetObject("Pic_HighPass.Image"), System.Drawing.Image)
        Me.Pic_HighPass.Location = New System.Drawing.Point(10, 148)
        Me.Pic_HighPass.Name = "Pic_HighPass"
        Me.Pic_HighPass.Size = New System.Drawing.Size(125, 86)
        Me.Pic_HighPass.TabIndex = 2
        Me.Pic_HighPass.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pic_HighPass, resources.GetString("Pic_HighPass.ToolTip"))
        '
        'Btn_Export_Coef
        '
        Me.Btn_Export_Coef.Enabled = False
        Me.Btn_Export_Coef.Location = New System.Drawing.Point(509, 237)
        Me.Btn_Export_Coef.Name = "Btn_Export_Coef"
        Me.Btn_Export_Coef.Size = New System.Drawing.Size(57, 25)
        Me.Btn_Export_Coef.TabIndex = 28
        Me.Btn_Export_Coef.Text = "Export"
        Me.ToolTip1.SetToolTip(Me.Btn_Export_Coef, "Export the FIR filter coeffiecients to a file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the Public Documents " &
        "folder.")
        Me.Btn_Export_Coef.UseVisualStyleBackColor = True
        Me.Btn_Export_Coef.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_CoefFiles)
        Me.GroupBox1.Controls.Add(Me.Btn_Export_Coef)
        Me.GroupBox1.Controls.Add(Me.Pic_HighPass)
        Me.GroupBox1.Controls.Add(Me.HScroll_M)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Pic_LowPass)
        Me.GroupBox1.Controls.Add(Me.HScroll_att)
        Me.GroupBox1.Controls.Add(Me.Pic_BandPass)
        Me.GroupBox1.Controls.Add(Me.Txt_Fa)
        Me.GroupBox1.Controls.Add(Me.List_Coef)
        Me.GroupBox1.Controls.Add(Me.GB_FilterData)
        Me.GroupBox1.Controls.Add(Me.Txt_M)
        Me.GroupBox1.Controls.Add(Me.Pic_BandStop)
        Me.GroupBox1.Controls.Add(Me.Txt_Fb)
        Me.GroupBox1.Controls.Add(Me.Txt_Att)
        Me.GroupBox1.Controls.Add(Me.Txt_Fs)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 268)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Filter type"
        '
        'btn_CoefFiles
        '
        Me.btn_CoefFiles.Location = New System.Drawing.Point(574, 237)
        Me.btn_CoefFiles.Name = "btn_CoefFiles"
        Me.btn_CoefFiles.Size = New System.Drawing.Size(57, 25)
        Me.btn_CoefFiles.TabIndex = 29
        Me.btn_CoefFiles.Text = "Files"
        Me.ToolTip1.SetToolTip(Me.btn_CoefFiles, "Export the FIR filter coeffiecients to a file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the Public Documents " &
        "folder.")
        Me.btn_CoefFiles.UseVisualStyleBackColor = True
        Me.btn_CoefFiles.Visible = False
        '
        'ZG_Coef
        '
        Me.ZG_Coef.Location = New System.Drawing.Point(338, 318)
        Me.ZG_Coef.Margin = New System.Windows.Forms.Padding(4)
        Me.ZG_Coef.Name = "ZG_Coef"
        Me.ZG_Coef.ScrollGrace = 0R
        Me.ZG_Coef.ScrollMaxX = 0R
        Me.ZG_Coef.ScrollMaxY = 0R
        Me.ZG_Coef.ScrollMaxY2 = 0R
        Me.ZG_Coef.ScrollMinX = 0R
        Me.ZG_Coef.ScrollMinY = 0R
        Me.ZG_Coef.ScrollMinY2 = 0R
        Me.ZG_Coef.Size = New System.Drawing.Size(319, 278)
        Me.ZG_Coef.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.ZG_Coef, "The filter coefficients" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double click to zoom a" &
        "nd un-zoom." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Clc_FIRfilter_Design
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 627)
        Me.Controls.Add(Me.ZG_Coef)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ZG_Response)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_FIRfilter_Design"
        Me.Text = "FIR filter design"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_BandStop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_FilterData.ResumeLayout(False)
        Me.GB_FilterData.PerformLayout()
        CType(Me.ud_M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Att, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_Fa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_BandPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_LowPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_HighPass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ZG_Response As ZedGraph.ZedGraphControl
    Friend WithEvents Pic_BandStop As PictureBox
    Friend WithEvents GB_FilterData As GroupBox
    Friend WithEvents HScroll_M As HScrollBar
    Friend WithEvents HScroll_att As HScrollBar
    Friend WithEvents Btn_Calculate As Button
    Friend WithEvents Txt_Fa As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Txt_Fb As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Txt_M As TextBox
    Friend WithEvents Txt_Att As TextBox
    Friend WithEvents Txt_df2 As TextBox
    Friend WithEvents Txt_Fs As TextBox
    Friend WithEvents List_Coef As ListBox
    Friend WithEvents Pic_BandPass As PictureBox
    Friend WithEvents Pic_LowPass As PictureBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Pic_HighPass As PictureBox
    Friend WithEvents Btn_Export_Coef As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ZG_Coef As ZedGraph.ZedGraphControl
    Friend WithEvents FeebackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_CoefFiles As Button
    Friend WithEvents ud_Fa As NumericUpDown
    Friend WithEvents ud_Fb As NumericUpDown
    Friend WithEvents ud_Att As NumericUpDown
    Friend WithEvents cbo_fs As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents OpenDesignToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveDesignToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveTapsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GeneralInfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAndRecalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ud_M As NumericUpDown
End Class
