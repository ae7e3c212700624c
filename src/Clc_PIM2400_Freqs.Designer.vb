Partial Class Clc_PIM2400_Freqs
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_PIM2400_Freqs))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ChannelPowersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ud_DuplexOffset = New System.Windows.Forms.NumericUpDown()
        Me.btn_AutoFill = New System.Windows.Forms.Button()
        Me.grp_RXch = New System.Windows.Forms.GroupBox()
        Me.cbo_BW15 = New System.Windows.Forms.ComboBox()
        Me.ud_RX15 = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.cbo_BW14 = New System.Windows.Forms.ComboBox()
        Me.cbo_BW13 = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ud_RX14 = New System.Windows.Forms.NumericUpDown()
        Me.cbo_BW12 = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.cbo_BW11 = New System.Windows.Forms.ComboBox()
        Me.ud_RX9 = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.cbo_BW10 = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.cbo_BW9 = New System.Windows.Forms.ComboBox()
        Me.ud_RX13 = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.ud_RX10 = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ud_RX12 = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.ud_RX11 = New System.Windows.Forms.NumericUpDown()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ud_RX0 = New System.Windows.Forms.NumericUpDown()
        Me.cbo_BW0 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.chk_RX0 = New System.Windows.Forms.CheckBox()
        Me.chk_RX15 = New System.Windows.Forms.CheckBox()
        Me.chk_RX14 = New System.Windows.Forms.CheckBox()
        Me.chk_RX13 = New System.Windows.Forms.CheckBox()
        Me.chk_RX12 = New System.Windows.Forms.CheckBox()
        Me.chk_RX11 = New System.Windows.Forms.CheckBox()
        Me.chk_RX10 = New System.Windows.Forms.CheckBox()
        Me.chk_RX9 = New System.Windows.Forms.CheckBox()
        Me.cbo_BW8 = New System.Windows.Forms.ComboBox()
        Me.ud_RX8 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbo_BW7 = New System.Windows.Forms.ComboBox()
        Me.chk_RX8 = New System.Windows.Forms.CheckBox()
        Me.cbo_BW6 = New System.Windows.Forms.ComboBox()
        Me.ud_RX1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ud_RX7 = New System.Windows.Forms.NumericUpDown()
        Me.cbo_BW5 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbo_BW4 = New System.Windows.Forms.ComboBox()
        Me.ud_RX2 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk_RX7 = New System.Windows.Forms.CheckBox()
        Me.cbo_BW3 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbo_BW2 = New System.Windows.Forms.ComboBox()
        Me.ud_RX6 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chk_RX6 = New System.Windows.Forms.CheckBox()
        Me.cbo_BW1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ud_RX3 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ud_RX5 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chk_RX5 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ud_RX4 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RX4 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chk_RX3 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chk_RX2 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chk_RX1 = New System.Windows.Forms.CheckBox()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.btn_ClearAll = New System.Windows.Forms.Button()
        Me.btn_AllTXon = New System.Windows.Forms.Button()
        Me.btn_AllTXoff = New System.Windows.Forms.Button()
        Me.btn_AllRXoff = New System.Windows.Forms.Button()
        Me.btn_AllRXon = New System.Windows.Forms.Button()
        Me.btn_AllRWon = New System.Windows.Forms.Button()
        Me.btn_AllRWoff = New System.Windows.Forms.Button()
        Me.grp_TXch = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ud_RW15 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW0 = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ud_RW14 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW15 = New System.Windows.Forms.CheckBox()
        Me.ud_RW13 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW14 = New System.Windows.Forms.CheckBox()
        Me.ud_RW12 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW13 = New System.Windows.Forms.CheckBox()
        Me.ud_RW11 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW12 = New System.Windows.Forms.CheckBox()
        Me.ud_RW10 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW11 = New System.Windows.Forms.CheckBox()
        Me.ud_RW9 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW10 = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ud_TX15 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX14 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX9 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX13 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX10 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX12 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX11 = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ud_RW8 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW9 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ud_TX0 = New System.Windows.Forms.NumericUpDown()
        Me.chk_TX0 = New System.Windows.Forms.CheckBox()
        Me.chk_TX15 = New System.Windows.Forms.CheckBox()
        Me.chk_TX14 = New System.Windows.Forms.CheckBox()
        Me.chk_TX13 = New System.Windows.Forms.CheckBox()
        Me.chk_TX12 = New System.Windows.Forms.CheckBox()
        Me.chk_TX11 = New System.Windows.Forms.CheckBox()
        Me.chk_TX10 = New System.Windows.Forms.CheckBox()
        Me.chk_TX9 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ud_RW7 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW8 = New System.Windows.Forms.CheckBox()
        Me.ud_RW6 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW7 = New System.Windows.Forms.CheckBox()
        Me.ud_RW5 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW6 = New System.Windows.Forms.CheckBox()
        Me.ud_RW4 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW5 = New System.Windows.Forms.CheckBox()
        Me.ud_RW3 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW4 = New System.Windows.Forms.CheckBox()
        Me.ud_RW2 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW3 = New System.Windows.Forms.CheckBox()
        Me.ud_RW1 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW2 = New System.Windows.Forms.CheckBox()
        Me.ud_RW0 = New System.Windows.Forms.NumericUpDown()
        Me.chk_RW1 = New System.Windows.Forms.CheckBox()
        Me.chk_TX8 = New System.Windows.Forms.CheckBox()
        Me.chk_TX7 = New System.Windows.Forms.CheckBox()
        Me.chk_TX6 = New System.Windows.Forms.CheckBox()
        Me.chk_TX5 = New System.Windows.Forms.CheckBox()
        Me.chk_TX4 = New System.Windows.Forms.CheckBox()
        Me.chk_TX3 = New System.Windows.Forms.CheckBox()
        Me.chk_TX2 = New System.Windows.Forms.CheckBox()
        Me.chk_TX1 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ud_TX8 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX1 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX7 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX2 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX6 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX3 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX5 = New System.Windows.Forms.NumericUpDown()
        Me.ud_TX4 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbo_DuplexConfig = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Timer_Msg = New System.Windows.Forms.Timer(Me.components)
        Me.grp_General = New System.Windows.Forms.GroupBox()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ud_DuplexOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_RXch.SuspendLayout()
        CType(Me.ud_RX15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RX4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_TXch.SuspendLayout()
        CType(Me.ud_RW15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_RW0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ud_TX4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_General.SuspendLayout()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 623)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(716, 22)
        Me.StatusStrip1.TabIndex = 36
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(128, 17)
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
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ChannelPowersToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(716, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ChannelPowersToolStripMenuItem
        '
        Me.ChannelPowersToolStripMenuItem.Name = "ChannelPowersToolStripMenuItem"
        Me.ChannelPowersToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.ChannelPowersToolStripMenuItem.Text = "Channel Powers"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'ud_DuplexOffset
        '
        Me.ud_DuplexOffset.DecimalPlaces = 1
        Me.ud_DuplexOffset.Enabled = False
        Me.ud_DuplexOffset.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ud_DuplexOffset.Location = New System.Drawing.Point(340, 42)
        Me.ud_DuplexOffset.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.ud_DuplexOffset.Name = "ud_DuplexOffset"
        Me.ud_DuplexOffset.Size = New System.Drawing.Size(90, 20)
        Me.ud_DuplexOffset.TabIndex = 44
        Me.ud_DuplexOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ud_DuplexOffset, "Offset range is -400 to +400 MHz")
        Me.ud_DuplexOffset.Value = New Decimal(New Integer() {45, 0, 0, -2147483648})
        '
        'btn_AutoFill
        '
        Me.btn_AutoFill.Enabled = False
        Me.btn_AutoFill.Location = New System.Drawing.Point(340, 68)
        Me.btn_AutoFill.Name = "btn_AutoFill"
        Me.btn_AutoFill.Size = New System.Drawing.Size(92, 23)
        Me.btn_AutoFill.TabIndex = 56
        Me.btn_AutoFill.Text = "Auto fill"
        Me.ToolTip1.SetToolTip(Me.btn_AutoFill, "Auto fill the TX and RX channels with a specified start" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "frequency, frequecy step size. The duplex" &
        " offset as set" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the up-down control above.")
        Me.btn_AutoFill.UseVisualStyleBackColor = True
        '
        'grp_RXch
        '
        Me.grp_RXch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_RXch.Controls.Add(Me.cbo_BW15)
        Me.grp_RXch.Controls.Add(Me.ud_RX15)
        Me.grp_RXch.Controls.Add(Me.Label55)
        Me.grp_RXch.Controls.Add(Me.Label56)
        Me.grp_RXch.Controls.Add(Me.cbo_BW14)
        Me.grp_RXch.Controls.Add(Me.cbo_BW13)
        Me.grp_RXch.Controls.Add(Me.Label57)
        Me.grp_RXch.Controls.Add(Me.ud_RX14)
        Me.grp_RXch.Controls.Add(Me.cbo_BW12)
        Me.grp_RXch.Controls.Add(Me.Label58)
        Me.grp_RXch.Controls.Add(Me.cbo_BW11)
        Me.grp_RXch.Controls.Add(Me.ud_RX9)
        Me.grp_RXch.Controls.Add(Me.Label59)
        Me.grp_RXch.Controls.Add(Me.cbo_BW10)
        Me.grp_RXch.Controls.Add(Me.Label60)
        Me.grp_RXch.Controls.Add(Me.cbo_BW9)
        Me.grp_RXch.Controls.Add(Me.ud_RX13)
        Me.grp_RXch.Controls.Add(Me.Label61)
        Me.grp_RXch.Controls.Add(Me.Label62)
        Me.grp_RXch.Controls.Add(Me.ud_RX10)
        Me.grp_RXch.Controls.Add(Me.Label63)
        Me.grp_RXch.Controls.Add(Me.Label64)
        Me.grp_RXch.Controls.Add(Me.Label65)
        Me.grp_RXch.Controls.Add(Me.ud_RX12)
        Me.grp_RXch.Controls.Add(Me.Label66)
        Me.grp_RXch.Controls.Add(Me.ud_RX11)
        Me.grp_RXch.Controls.Add(Me.Label67)
        Me.grp_RXch.Controls.Add(Me.Label68)
        Me.grp_RXch.Controls.Add(Me.ud_RX0)
        Me.grp_RXch.Controls.Add(Me.cbo_BW0)
        Me.grp_RXch.Controls.Add(Me.Label39)
        Me.grp_RXch.Controls.Add(Me.Label40)
        Me.grp_RXch.Controls.Add(Me.chk_RX0)
        Me.grp_RXch.Controls.Add(Me.chk_RX15)
        Me.grp_RXch.Controls.Add(Me.chk_RX14)
        Me.grp_RXch.Controls.Add(Me.chk_RX13)
        Me.grp_RXch.Controls.Add(Me.chk_RX12)
        Me.grp_RXch.Controls.Add(Me.chk_RX11)
        Me.grp_RXch.Controls.Add(Me.chk_RX10)
        Me.grp_RXch.Controls.Add(Me.chk_RX9)
        Me.grp_RXch.Controls.Add(Me.cbo_BW8)
        Me.grp_RXch.Controls.Add(Me.ud_RX8)
        Me.grp_RXch.Controls.Add(Me.Label3)
        Me.grp_RXch.Controls.Add(Me.Label13)
        Me.grp_RXch.Controls.Add(Me.cbo_BW7)
        Me.grp_RXch.Controls.Add(Me.chk_RX8)
        Me.grp_RXch.Controls.Add(Me.cbo_BW6)
        Me.grp_RXch.Controls.Add(Me.ud_RX1)
        Me.grp_RXch.Controls.Add(Me.Label4)
        Me.grp_RXch.Controls.Add(Me.ud_RX7)
        Me.grp_RXch.Controls.Add(Me.cbo_BW5)
        Me.grp_RXch.Controls.Add(Me.Label14)
        Me.grp_RXch.Controls.Add(Me.cbo_BW4)
        Me.grp_RXch.Controls.Add(Me.ud_RX2)
        Me.grp_RXch.Controls.Add(Me.Label5)
        Me.grp_RXch.Controls.Add(Me.chk_RX7)
        Me.grp_RXch.Controls.Add(Me.cbo_BW3)
        Me.grp_RXch.Controls.Add(Me.Label15)
        Me.grp_RXch.Controls.Add(Me.cbo_BW2)
        Me.grp_RXch.Controls.Add(Me.ud_RX6)
        Me.grp_RXch.Controls.Add(Me.Label6)
        Me.grp_RXch.Controls.Add(Me.chk_RX6)
        Me.grp_RXch.Controls.Add(Me.cbo_BW1)
        Me.grp_RXch.Controls.Add(Me.Label7)
        Me.grp_RXch.Controls.Add(Me.ud_RX3)
        Me.grp_RXch.Controls.Add(Me.Label8)
        Me.grp_RXch.Controls.Add(Me.Label16)
        Me.grp_RXch.Controls.Add(Me.Label20)
        Me.grp_RXch.Controls.Add(Me.ud_RX5)
        Me.grp_RXch.Controls.Add(Me.Label21)
        Me.grp_RXch.Controls.Add(Me.chk_RX5)
        Me.grp_RXch.Controls.Add(Me.Label11)
        Me.grp_RXch.Controls.Add(Me.ud_RX4)
        Me.grp_RXch.Controls.Add(Me.chk_RX4)
        Me.grp_RXch.Controls.Add(Me.Label12)
        Me.grp_RXch.Controls.Add(Me.chk_RX3)
        Me.grp_RXch.Controls.Add(Me.Label10)
        Me.grp_RXch.Controls.Add(Me.chk_RX2)
        Me.grp_RXch.Controls.Add(Me.Label9)
        Me.grp_RXch.Controls.Add(Me.chk_RX1)
        Me.grp_RXch.Location = New System.Drawing.Point(450, 35)
        Me.grp_RXch.Name = "grp_RXch"
        Me.grp_RXch.Size = New System.Drawing.Size(257, 466)
        Me.grp_RXch.TabIndex = 39
        Me.grp_RXch.TabStop = False
        Me.grp_RXch.Text = "PIM analysis Center Frequency and Span"
        Me.ToolTip1.SetToolTip(Me.grp_RXch, "Checking the RF channels create RX channel windows" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the sp" &
        "ectral display and enable the PIM analysis in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the channel." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cbo_BW15
        '
        Me.cbo_BW15.FormattingEnabled = True
        Me.cbo_BW15.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW15.Location = New System.Drawing.Point(160, 433)
        Me.cbo_BW15.Name = "cbo_BW15"
        Me.cbo_BW15.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW15.TabIndex = 129
        '
        'ud_RX15
        '
        Me.ud_RX15.DecimalPlaces = 2
        Me.ud_RX15.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX15.Location = New System.Drawing.Point(53, 434)
        Me.ud_RX15.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX15.Name = "ud_RX15"
        Me.ud_RX15.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX15.TabIndex = 55
        Me.ud_RX15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(225, 438)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(29, 13)
        Me.Label55.TabIndex = 121
        Me.Label55.Text = "MHz"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(128, 438)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 13)
        Me.Label56.TabIndex = 122
        Me.Label56.Text = "MHz"
        '
        'cbo_BW14
        '
        Me.cbo_BW14.FormattingEnabled = True
        Me.cbo_BW14.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW14.Location = New System.Drawing.Point(160, 404)
        Me.cbo_BW14.Name = "cbo_BW14"
        Me.cbo_BW14.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW14.TabIndex = 128
        '
        'cbo_BW13
        '
        Me.cbo_BW13.FormattingEnabled = True
        Me.cbo_BW13.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW13.Location = New System.Drawing.Point(160, 379)
        Me.cbo_BW13.Name = "cbo_BW13"
        Me.cbo_BW13.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW13.TabIndex = 127
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(225, 409)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 13)
        Me.Label57.TabIndex = 119
        Me.Label57.Text = "MHz"
        '
        'ud_RX14
        '
        Me.ud_RX14.DecimalPlaces = 2
        Me.ud_RX14.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX14.Location = New System.Drawing.Point(53, 405)
        Me.ud_RX14.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX14.Name = "ud_RX14"
        Me.ud_RX14.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX14.TabIndex = 54
        Me.ud_RX14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_BW12
        '
        Me.cbo_BW12.FormattingEnabled = True
        Me.cbo_BW12.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW12.Location = New System.Drawing.Point(160, 349)
        Me.cbo_BW12.Name = "cbo_BW12"
        Me.cbo_BW12.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW12.TabIndex = 126
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(128, 409)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(29, 13)
        Me.Label58.TabIndex = 120
        Me.Label58.Text = "MHz"
        '
        'cbo_BW11
        '
        Me.cbo_BW11.FormattingEnabled = True
        Me.cbo_BW11.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW11.Location = New System.Drawing.Point(160, 321)
        Me.cbo_BW11.Name = "cbo_BW11"
        Me.cbo_BW11.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW11.TabIndex = 125
        '
        'ud_RX9
        '
        Me.ud_RX9.DecimalPlaces = 2
        Me.ud_RX9.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX9.Location = New System.Drawing.Point(53, 266)
        Me.ud_RX9.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX9.Name = "ud_RX9"
        Me.ud_RX9.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX9.TabIndex = 49
        Me.ud_RX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(225, 384)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 13)
        Me.Label59.TabIndex = 117
        Me.Label59.Text = "MHz"
        '
        'cbo_BW10
        '
        Me.cbo_BW10.FormattingEnabled = True
        Me.cbo_BW10.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW10.Location = New System.Drawing.Point(160, 293)
        Me.cbo_BW10.Name = "cbo_BW10"
        Me.cbo_BW10.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW10.TabIndex = 124
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(128, 384)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 13)
        Me.Label60.TabIndex = 118
        Me.Label60.Text = "MHz"
        '
        'cbo_BW9
        '
        Me.cbo_BW9.FormattingEnabled = True
        Me.cbo_BW9.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW9.Location = New System.Drawing.Point(160, 266)
        Me.cbo_BW9.Name = "cbo_BW9"
        Me.cbo_BW9.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW9.TabIndex = 123
        '
        'ud_RX13
        '
        Me.ud_RX13.DecimalPlaces = 2
        Me.ud_RX13.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX13.Location = New System.Drawing.Point(53, 380)
        Me.ud_RX13.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX13.Name = "ud_RX13"
        Me.ud_RX13.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX13.TabIndex = 53
        Me.ud_RX13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(225, 353)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 13)
        Me.Label61.TabIndex = 116
        Me.Label61.Text = "MHz"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(225, 319)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 13)
        Me.Label62.TabIndex = 114
        Me.Label62.Text = "MHz"
        '
        'ud_RX10
        '
        Me.ud_RX10.DecimalPlaces = 2
        Me.ud_RX10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX10.Location = New System.Drawing.Point(53, 293)
        Me.ud_RX10.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX10.Name = "ud_RX10"
        Me.ud_RX10.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX10.TabIndex = 50
        Me.ud_RX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(225, 295)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 13)
        Me.Label63.TabIndex = 111
        Me.Label63.Text = "MHz"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(126, 352)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(29, 13)
        Me.Label64.TabIndex = 115
        Me.Label64.Text = "MHz"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(225, 269)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(29, 13)
        Me.Label65.TabIndex = 110
        Me.Label65.Text = "MHz"
        '
        'ud_RX12
        '
        Me.ud_RX12.DecimalPlaces = 2
        Me.ud_RX12.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX12.Location = New System.Drawing.Point(53, 349)
        Me.ud_RX12.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX12.Name = "ud_RX12"
        Me.ud_RX12.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX12.TabIndex = 52
        Me.ud_RX12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(128, 325)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(29, 13)
        Me.Label66.TabIndex = 113
        Me.Label66.Text = "MHz"
        '
        'ud_RX11
        '
        Me.ud_RX11.DecimalPlaces = 2
        Me.ud_RX11.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX11.Location = New System.Drawing.Point(53, 321)
        Me.ud_RX11.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX11.Name = "ud_RX11"
        Me.ud_RX11.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX11.TabIndex = 51
        Me.ud_RX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(128, 295)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(29, 13)
        Me.Label67.TabIndex = 112
        Me.Label67.Text = "MHz"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(128, 269)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(29, 13)
        Me.Label68.TabIndex = 109
        Me.Label68.Text = "MHz"
        '
        'ud_RX0
        '
        Me.ud_RX0.DecimalPlaces = 2
        Me.ud_RX0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX0.Location = New System.Drawing.Point(53, 19)
        Me.ud_RX0.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX0.Name = "ud_RX0"
        Me.ud_RX0.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX0.TabIndex = 40
        Me.ud_RX0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_BW0
        '
        Me.cbo_BW0.FormattingEnabled = True
        Me.cbo_BW0.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW0.Location = New System.Drawing.Point(160, 19)
        Me.cbo_BW0.Name = "cbo_BW0"
        Me.cbo_BW0.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW0.TabIndex = 107
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(225, 23)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 13)
        Me.Label39.TabIndex = 105
        Me.Label39.Text = "MHz"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(128, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 13)
        Me.Label40.TabIndex = 106
        Me.Label40.Text = "MHz"
        '
        'chk_RX0
        '
        Me.chk_RX0.AutoSize = True
        Me.chk_RX0.Location = New System.Drawing.Point(6, 22)
        Me.chk_RX0.Name = "chk_RX0"
        Me.chk_RX0.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX0.TabIndex = 104
        Me.chk_RX0.Text = "Ch0"
        Me.chk_RX0.UseVisualStyleBackColor = True
        '
        'chk_RX15
        '
        Me.chk_RX15.AutoSize = True
        Me.chk_RX15.Location = New System.Drawing.Point(6, 436)
        Me.chk_RX15.Name = "chk_RX15"
        Me.chk_RX15.Size = New System.Drawing.Size(51, 17)
        Me.chk_RX15.TabIndex = 103
        Me.chk_RX15.Text = "Ch15"
        Me.chk_RX15.UseVisualStyleBackColor = True
        '
        'chk_RX14
        '
        Me.chk_RX14.AutoSize = True
        Me.chk_RX14.Location = New System.Drawing.Point(6, 406)
        Me.chk_RX14.Name = "chk_RX14"
        Me.chk_RX14.Size = New System.Drawing.Size(51, 17)
        Me.chk_RX14.TabIndex = 102
        Me.chk_RX14.Text = "Ch14"
        Me.chk_RX14.UseVisualStyleBackColor = True
        '
        'chk_RX13
        '
        Me.chk_RX13.AutoSize = True
        Me.chk_RX13.Location = New System.Drawing.Point(6, 381)
        Me.chk_RX13.Name = "chk_RX13"
        Me.chk_RX13.Size = New System.Drawing.Size(51, 17)
        Me.chk_RX13.TabIndex = 101
        Me.chk_RX13.Text = "Ch13"
        Me.chk_RX13.UseVisualStyleBackColor = True
        '
        'chk_RX12
        '
        Me.chk_RX12.AutoSize = True
        Me.chk_RX12.Location = New System.Drawing.Point(6, 352)
        Me.chk_RX12.Name = "chk_RX12"
        Me.chk_RX12.Size = New System.Drawing.Size(51, 17)
        Me.chk_RX12.TabIndex = 100
        Me.chk_RX12.Text = "Ch12"
        Me.chk_RX12.UseVisualStyleBackColor = True
        '
        'chk_RX11
        '
        Me.chk_RX11.AutoSize = True
        Me.chk_RX11.Location = New System.Drawing.Point(6, 323)
        Me.chk_RX11.Name = "chk_RX11"
        Me.chk_RX11.Size = New System.Drawing.Size(51, 17)
        Me.chk_RX11.TabIndex = 99
        Me.chk_RX11.Text = "Ch11"
        Me.chk_RX11.UseVisualStyleBackColor = True
        '
        'chk_RX10
        '
        Me.chk_RX10.AutoSize = True
        Me.chk_RX10.Location = New System.Drawing.Point(6, 294)
        Me.chk_RX10.Name = "chk_RX10"
        Me.chk_RX10.Size = New System.Drawing.Size(51, 17)
        Me.chk_RX10.TabIndex = 98
        Me.chk_RX10.Text = "Ch10"
        Me.chk_RX10.UseVisualStyleBackColor = True
        '
        'chk_RX9
        '
        Me.chk_RX9.AutoSize = True
        Me.chk_RX9.Location = New System.Drawing.Point(6, 268)
        Me.chk_RX9.Name = "chk_RX9"
        Me.chk_RX9.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX9.TabIndex = 97
        Me.chk_RX9.Text = "Ch9"
        Me.chk_RX9.UseVisualStyleBackColor = True
        '
        'cbo_BW8
        '
        Me.cbo_BW8.FormattingEnabled = True
        Me.cbo_BW8.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW8.Location = New System.Drawing.Point(160, 236)
        Me.cbo_BW8.Name = "cbo_BW8"
        Me.cbo_BW8.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW8.TabIndex = 63
        '
        'ud_RX8
        '
        Me.ud_RX8.DecimalPlaces = 2
        Me.ud_RX8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX8.Location = New System.Drawing.Point(53, 237)
        Me.ud_RX8.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX8.Name = "ud_RX8"
        Me.ud_RX8.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX8.TabIndex = 48
        Me.ud_RX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(225, 241)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "MHz"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(128, 244)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "MHz"
        '
        'cbo_BW7
        '
        Me.cbo_BW7.FormattingEnabled = True
        Me.cbo_BW7.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW7.Location = New System.Drawing.Point(160, 207)
        Me.cbo_BW7.Name = "cbo_BW7"
        Me.cbo_BW7.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW7.TabIndex = 62
        '
        'chk_RX8
        '
        Me.chk_RX8.AutoSize = True
        Me.chk_RX8.Location = New System.Drawing.Point(6, 240)
        Me.chk_RX8.Name = "chk_RX8"
        Me.chk_RX8.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX8.TabIndex = 21
        Me.chk_RX8.Text = "Ch8"
        Me.chk_RX8.UseVisualStyleBackColor = True
        '
        'cbo_BW6
        '
        Me.cbo_BW6.FormattingEnabled = True
        Me.cbo_BW6.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW6.Location = New System.Drawing.Point(160, 180)
        Me.cbo_BW6.Name = "cbo_BW6"
        Me.cbo_BW6.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW6.TabIndex = 61
        '
        'ud_RX1
        '
        Me.ud_RX1.DecimalPlaces = 2
        Me.ud_RX1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX1.Location = New System.Drawing.Point(53, 47)
        Me.ud_RX1.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX1.Name = "ud_RX1"
        Me.ud_RX1.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX1.TabIndex = 41
        Me.ud_RX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(225, 212)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "MHz"
        '
        'ud_RX7
        '
        Me.ud_RX7.DecimalPlaces = 2
        Me.ud_RX7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX7.Location = New System.Drawing.Point(53, 208)
        Me.ud_RX7.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX7.Name = "ud_RX7"
        Me.ud_RX7.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX7.TabIndex = 47
        Me.ud_RX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbo_BW5
        '
        Me.cbo_BW5.FormattingEnabled = True
        Me.cbo_BW5.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW5.Location = New System.Drawing.Point(160, 154)
        Me.cbo_BW5.Name = "cbo_BW5"
        Me.cbo_BW5.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW5.TabIndex = 60
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(128, 212)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "MHz"
        '
        'cbo_BW4
        '
        Me.cbo_BW4.FormattingEnabled = True
        Me.cbo_BW4.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW4.Location = New System.Drawing.Point(160, 126)
        Me.cbo_BW4.Name = "cbo_BW4"
        Me.cbo_BW4.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW4.TabIndex = 59
        '
        'ud_RX2
        '
        Me.ud_RX2.DecimalPlaces = 2
        Me.ud_RX2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX2.Location = New System.Drawing.Point(53, 73)
        Me.ud_RX2.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX2.Name = "ud_RX2"
        Me.ud_RX2.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX2.TabIndex = 42
        Me.ud_RX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(225, 185)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "MHz"
        '
        'chk_RX7
        '
        Me.chk_RX7.AutoSize = True
        Me.chk_RX7.Location = New System.Drawing.Point(6, 211)
        Me.chk_RX7.Name = "chk_RX7"
        Me.chk_RX7.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX7.TabIndex = 18
        Me.chk_RX7.Text = "Ch7"
        Me.chk_RX7.UseVisualStyleBackColor = True
        '
        'cbo_BW3
        '
        Me.cbo_BW3.FormattingEnabled = True
        Me.cbo_BW3.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW3.Location = New System.Drawing.Point(160, 99)
        Me.cbo_BW3.Name = "cbo_BW3"
        Me.cbo_BW3.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW3.TabIndex = 58
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(128, 185)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "MHz"
        '
        'cbo_BW2
        '
        Me.cbo_BW2.FormattingEnabled = True
        Me.cbo_BW2.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW2.Location = New System.Drawing.Point(160, 73)
        Me.cbo_BW2.Name = "cbo_BW2"
        Me.cbo_BW2.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW2.TabIndex = 57
        '
        'ud_RX6
        '
        Me.ud_RX6.DecimalPlaces = 2
        Me.ud_RX6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX6.Location = New System.Drawing.Point(53, 181)
        Me.ud_RX6.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX6.Name = "ud_RX6"
        Me.ud_RX6.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX6.TabIndex = 46
        Me.ud_RX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(225, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "MHz"
        '
        'chk_RX6
        '
        Me.chk_RX6.AutoSize = True
        Me.chk_RX6.Location = New System.Drawing.Point(6, 185)
        Me.chk_RX6.Name = "chk_RX6"
        Me.chk_RX6.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX6.TabIndex = 15
        Me.chk_RX6.Text = "Ch6"
        Me.chk_RX6.UseVisualStyleBackColor = True
        '
        'cbo_BW1
        '
        Me.cbo_BW1.FormattingEnabled = True
        Me.cbo_BW1.Items.AddRange(New Object() {"9", "27"})
        Me.cbo_BW1.Location = New System.Drawing.Point(160, 47)
        Me.cbo_BW1.Name = "cbo_BW1"
        Me.cbo_BW1.Size = New System.Drawing.Size(63, 21)
        Me.cbo_BW1.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(225, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "MHz"
        '
        'ud_RX3
        '
        Me.ud_RX3.DecimalPlaces = 2
        Me.ud_RX3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX3.Location = New System.Drawing.Point(53, 100)
        Me.ud_RX3.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX3.Name = "ud_RX3"
        Me.ud_RX3.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX3.TabIndex = 43
        Me.ud_RX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(225, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "MHz"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(128, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "MHz"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(225, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "MHz"
        '
        'ud_RX5
        '
        Me.ud_RX5.DecimalPlaces = 2
        Me.ud_RX5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX5.Location = New System.Drawing.Point(53, 156)
        Me.ud_RX5.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX5.Name = "ud_RX5"
        Me.ud_RX5.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX5.TabIndex = 45
        Me.ud_RX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(225, 51)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "MHz"
        '
        'chk_RX5
        '
        Me.chk_RX5.AutoSize = True
        Me.chk_RX5.Location = New System.Drawing.Point(6, 158)
        Me.chk_RX5.Name = "chk_RX5"
        Me.chk_RX5.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX5.TabIndex = 12
        Me.chk_RX5.Text = "Ch5"
        Me.chk_RX5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(128, 132)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "MHz"
        '
        'ud_RX4
        '
        Me.ud_RX4.DecimalPlaces = 2
        Me.ud_RX4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_RX4.Location = New System.Drawing.Point(53, 127)
        Me.ud_RX4.Maximum = New Decimal(New Integer() {8500, 0, 0, 0})
        Me.ud_RX4.Name = "ud_RX4"
        Me.ud_RX4.Size = New System.Drawing.Size(73, 20)
        Me.ud_RX4.TabIndex = 44
        Me.ud_RX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RX4
        '
        Me.chk_RX4.AutoSize = True
        Me.chk_RX4.Location = New System.Drawing.Point(6, 130)
        Me.chk_RX4.Name = "chk_RX4"
        Me.chk_RX4.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX4.TabIndex = 9
        Me.chk_RX4.Text = "Ch4"
        Me.chk_RX4.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(128, 103)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "MHz"
        '
        'chk_RX3
        '
        Me.chk_RX3.AutoSize = True
        Me.chk_RX3.Location = New System.Drawing.Point(6, 102)
        Me.chk_RX3.Name = "chk_RX3"
        Me.chk_RX3.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX3.TabIndex = 6
        Me.chk_RX3.Text = "Ch3"
        Me.chk_RX3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(128, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "MHz"
        '
        'chk_RX2
        '
        Me.chk_RX2.AutoSize = True
        Me.chk_RX2.Location = New System.Drawing.Point(6, 75)
        Me.chk_RX2.Name = "chk_RX2"
        Me.chk_RX2.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX2.TabIndex = 3
        Me.chk_RX2.Text = "Ch2"
        Me.chk_RX2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(128, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "MHz"
        '
        'chk_RX1
        '
        Me.chk_RX1.AutoSize = True
        Me.chk_RX1.Location = New System.Drawing.Point(6, 49)
        Me.chk_RX1.Name = "chk_RX1"
        Me.chk_RX1.Size = New System.Drawing.Size(45, 17)
        Me.chk_RX1.TabIndex = 0
        Me.chk_RX1.Text = "Ch1"
        Me.chk_RX1.UseVisualStyleBackColor = True
        '
        'btn_Close
        '
        Me.btn_Close.Location = New System.Drawing.Point(528, 68)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(136, 23)
        Me.btn_Close.TabIndex = 58
        Me.btn_Close.Text = "Close and Confirm"
        Me.ToolTip1.SetToolTip(Me.btn_Close, "Close and save this window. All frequency settings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the PIM analyser are updated")
        Me.btn_Close.UseVisualStyleBackColor = True
        '
        'btn_ClearAll
        '
        Me.btn_ClearAll.Location = New System.Drawing.Point(6, 18)
        Me.btn_ClearAll.Name = "btn_ClearAll"
        Me.btn_ClearAll.Size = New System.Drawing.Size(65, 24)
        Me.btn_ClearAll.TabIndex = 60
        Me.btn_ClearAll.Text = "Clear all"
        Me.ToolTip1.SetToolTip(Me.btn_ClearAll, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_ClearAll.UseVisualStyleBackColor = True
        '
        'btn_AllTXon
        '
        Me.btn_AllTXon.Location = New System.Drawing.Point(6, 46)
        Me.btn_AllTXon.Name = "btn_AllTXon"
        Me.btn_AllTXon.Size = New System.Drawing.Size(65, 24)
        Me.btn_AllTXon.TabIndex = 61
        Me.btn_AllTXon.Text = "All TX on"
        Me.ToolTip1.SetToolTip(Me.btn_AllTXon, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AllTXon.UseVisualStyleBackColor = True
        '
        'btn_AllTXoff
        '
        Me.btn_AllTXoff.Location = New System.Drawing.Point(6, 76)
        Me.btn_AllTXoff.Name = "btn_AllTXoff"
        Me.btn_AllTXoff.Size = New System.Drawing.Size(65, 24)
        Me.btn_AllTXoff.TabIndex = 62
        Me.btn_AllTXoff.Text = "All TX off"
        Me.ToolTip1.SetToolTip(Me.btn_AllTXoff, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AllTXoff.UseVisualStyleBackColor = True
        '
        'btn_AllRXoff
        '
        Me.btn_AllRXoff.Location = New System.Drawing.Point(144, 76)
        Me.btn_AllRXoff.Name = "btn_AllRXoff"
        Me.btn_AllRXoff.Size = New System.Drawing.Size(65, 24)
        Me.btn_AllRXoff.TabIndex = 64
        Me.btn_AllRXoff.Text = "All RX off"
        Me.ToolTip1.SetToolTip(Me.btn_AllRXoff, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AllRXoff.UseVisualStyleBackColor = True
        '
        'btn_AllRXon
        '
        Me.btn_AllRXon.Location = New System.Drawing.Point(144, 46)
        Me.btn_AllRXon.Name = "btn_AllRXon"
        Me.btn_AllRXon.Size = New System.Drawing.Size(65, 24)
        Me.btn_AllRXon.TabIndex = 63
        Me.btn_AllRXon.Text = "All RX on"
        Me.ToolTip1.SetToolTip(Me.btn_AllRXon, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AllRXon.UseVisualStyleBackColor = True
        '
        'btn_AllRWon
        '
        Me.btn_AllRWon.Location = New System.Drawing.Point(73, 46)
        Me.btn_AllRWon.Name = "btn_AllRWon"
        Me.btn_AllRWon.Size = New System.Drawing.Size(65, 24)
        Me.btn_AllRWon.TabIndex = 66
        Me.btn_AllRWon.Text = "All RW on"
        Me.ToolTip1.SetToolTip(Me.btn_AllRWon, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AllRWon.UseVisualStyleBackColor = True
        '
        'btn_AllRWoff
        '
        Me.btn_AllRWoff.Location = New System.Drawing.Point(73, 76)
        Me.btn_AllRWoff.Name = "btn_AllRWoff"
        Me.btn_AllRWoff.Size = New System.Drawing.Size(65, 24)
        Me.btn_AllRWoff.TabIndex = 65
        Me.btn_AllRWoff.Text = "All RW off"
        Me.ToolTip1.SetToolTip(Me.btn_AllRWoff, "Clear and set all the control to default:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- all ch" &
        "eck boxes deselected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- TX and RX frequencies to minimum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Random walk ran" &
        "ges to 1 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- IF Bandwidths to 15 kHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_AllRWoff.UseVisualStyleBackColor = True
        '
        'grp_TXch
        '
        Me.grp_TXch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_TXch.Controls.Add(Me.Label48)
        Me.grp_TXch.Controls.Add(Me.ud_RW15)
        Me.grp_TXch.Controls.Add(Me.chk_RW0)
        Me.grp_TXch.Controls.Add(Me.Label49)
        Me.grp_TXch.Controls.Add(Me.Label50)
        Me.grp_TXch.Controls.Add(Me.Label51)
        Me.grp_TXch.Controls.Add(Me.Label52)
        Me.grp_TXch.Controls.Add(Me.Label53)
        Me.grp_TXch.Controls.Add(Me.Label54)
        Me.grp_TXch.Controls.Add(Me.ud_RW14)
        Me.grp_TXch.Controls.Add(Me.chk_RW15)
        Me.grp_TXch.Controls.Add(Me.ud_RW13)
        Me.grp_TXch.Controls.Add(Me.chk_RW14)
        Me.grp_TXch.Controls.Add(Me.ud_RW12)
        Me.grp_TXch.Controls.Add(Me.chk_RW13)
        Me.grp_TXch.Controls.Add(Me.ud_RW11)
        Me.grp_TXch.Controls.Add(Me.chk_RW12)
        Me.grp_TXch.Controls.Add(Me.ud_RW10)
        Me.grp_TXch.Controls.Add(Me.chk_RW11)
        Me.grp_TXch.Controls.Add(Me.ud_RW9)
        Me.grp_TXch.Controls.Add(Me.chk_RW10)
        Me.grp_TXch.Controls.Add(Me.Label41)
        Me.grp_TXch.Controls.Add(Me.Label42)
        Me.grp_TXch.Controls.Add(Me.Label43)
        Me.grp_TXch.Controls.Add(Me.Label44)
        Me.grp_TXch.Controls.Add(Me.Label45)
        Me.grp_TXch.Controls.Add(Me.Label46)
        Me.grp_TXch.Controls.Add(Me.Label47)
        Me.grp_TXch.Controls.Add(Me.ud_TX15)
        Me.grp_TXch.Controls.Add(Me.ud_TX14)
        Me.grp_TXch.Controls.Add(Me.ud_TX9)
        Me.grp_TXch.Controls.Add(Me.ud_TX13)
        Me.grp_TXch.Controls.Add(Me.ud_TX10)
        Me.grp_TXch.Controls.Add(Me.ud_TX12)
        Me.grp_TXch.Controls.Add(Me.ud_TX11)
        Me.grp_TXch.Controls.Add(Me.Label38)
        Me.grp_TXch.Controls.Add(Me.ud_RW8)
        Me.grp_TXch.Controls.Add(Me.chk_RW9)
        Me.grp_TXch.Controls.Add(Me.Label37)
        Me.grp_TXch.Controls.Add(Me.ud_TX0)
        Me.grp_TXch.Controls.Add(Me.chk_TX0)
        Me.grp_TXch.Controls.Add(Me.chk_TX15)
        Me.grp_TXch.Controls.Add(Me.chk_TX14)
        Me.grp_TXch.Controls.Add(Me.chk_TX13)
        Me.grp_TXch.Controls.Add(Me.chk_TX12)
        Me.grp_TXch.Controls.Add(Me.chk_TX11)
        Me.grp_TXch.Controls.Add(Me.chk_TX10)
        Me.grp_TXch.Controls.Add(Me.chk_TX9)
        Me.grp_TXch.Controls.Add(Me.Label24)
        Me.grp_TXch.Controls.Add(Me.Label25)
        Me.grp_TXch.Controls.Add(Me.Label28)
        Me.grp_TXch.Controls.Add(Me.Label32)
        Me.grp_TXch.Controls.Add(Me.Label33)
        Me.grp_TXch.Controls.Add(Me.Label34)
        Me.grp_TXch.Controls.Add(Me.Label35)
        Me.grp_TXch.Controls.Add(Me.Label36)
        Me.grp_TXch.Controls.Add(Me.ud_RW7)
        Me.grp_TXch.Controls.Add(Me.chk_RW8)
        Me.grp_TXch.Controls.Add(Me.ud_RW6)
        Me.grp_TXch.Controls.Add(Me.chk_RW7)
        Me.grp_TXch.Controls.Add(Me.ud_RW5)
        Me.grp_TXch.Controls.Add(Me.chk_RW6)
        Me.grp_TXch.Controls.Add(Me.ud_RW4)
        Me.grp_TXch.Controls.Add(Me.chk_RW5)
        Me.grp_TXch.Controls.Add(Me.ud_RW3)
        Me.grp_TXch.Controls.Add(Me.chk_RW4)
        Me.grp_TXch.Controls.Add(Me.ud_RW2)
        Me.grp_TXch.Controls.Add(Me.chk_RW3)
        Me.grp_TXch.Controls.Add(Me.ud_RW1)
        Me.grp_TXch.Controls.Add(Me.chk_RW2)
        Me.grp_TXch.Controls.Add(Me.ud_RW0)
        Me.grp_TXch.Controls.Add(Me.chk_RW1)
        Me.grp_TXch.Controls.Add(Me.chk_TX8)
        Me.grp_TXch.Controls.Add(Me.chk_TX7)
        Me.grp_TXch.Controls.Add(Me.chk_TX6)
        Me.grp_TXch.Controls.Add(Me.chk_TX5)
        Me.grp_TXch.Controls.Add(Me.chk_TX4)
        Me.grp_TXch.Controls.Add(Me.chk_TX3)
        Me.grp_TXch.Controls.Add(Me.chk_TX2)
        Me.grp_TXch.Controls.Add(Me.chk_TX1)
        Me.grp_TXch.Controls.Add(Me.Label17)
        Me.grp_TXch.Controls.Add(Me.Label18)
        Me.grp_TXch.Controls.Add(Me.Label19)
        Me.grp_TXch.Controls.Add(Me.Label26)
        Me.grp_TXch.Controls.Add(Me.Label27)
        Me.grp_TXch.Controls.Add(Me.Label29)
        Me.grp_TXch.Controls.Add(Me.Label30)
        Me.grp_TXch.Controls.Add(Me.Label31)
        Me.grp_TXch.Controls.Add(Me.ud_TX8)
        Me.grp_TXch.Controls.Add(Me.ud_TX1)
        Me.grp_TXch.Controls.Add(Me.ud_TX7)
        Me.grp_TXch.Controls.Add(Me.ud_TX2)
        Me.grp_TXch.Controls.Add(Me.ud_TX6)
        Me.grp_TXch.Controls.Add(Me.ud_TX3)
        Me.grp_TXch.Controls.Add(Me.ud_TX5)
        Me.grp_TXch.Controls.Add(Me.ud_TX4)
        Me.grp_TXch.Location = New System.Drawing.Point(9, 35)
        Me.grp_TXch.Name = "grp_TXch"
        Me.grp_TXch.Size = New System.Drawing.Size(433, 466)
        Me.grp_TXch.TabIndex = 38
        Me.grp_TXch.TabStop = False
        Me.grp_TXch.Text = "Base station TX channels"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(337, 437)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(75, 13)
        Me.Label48.TabIndex = 136
        Me.Label48.Text = "+/- kHz Fc TX"
        '
        'ud_RW15
        '
        Me.ud_RW15.Location = New System.Drawing.Point(278, 433)
        Me.ud_RW15.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW15.Name = "ud_RW15"
        Me.ud_RW15.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW15.TabIndex = 36
        Me.ud_RW15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW0
        '
        Me.chk_RW0.AutoSize = True
        Me.chk_RW0.Location = New System.Drawing.Point(185, 17)
        Me.chk_RW0.Name = "chk_RW0"
        Me.chk_RW0.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW0.TabIndex = 134
        Me.chk_RW0.Text = "Random walk"
        Me.chk_RW0.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(337, 409)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(75, 13)
        Me.Label49.TabIndex = 133
        Me.Label49.Text = "+/- kHz Fc TX"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(337, 381)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 13)
        Me.Label50.TabIndex = 132
        Me.Label50.Text = "+/- kHz Fc TX"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(337, 353)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 13)
        Me.Label51.TabIndex = 131
        Me.Label51.Text = "+/- kHz Fc TX"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(337, 325)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 13)
        Me.Label52.TabIndex = 130
        Me.Label52.Text = "+/- kHz Fc TX"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(337, 298)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 13)
        Me.Label53.TabIndex = 129
        Me.Label53.Text = "+/- kHz Fc TX"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(337, 271)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(75, 13)
        Me.Label54.TabIndex = 128
        Me.Label54.Text = "+/- kHz Fc TX"
        '
        'ud_RW14
        '
        Me.ud_RW14.Location = New System.Drawing.Point(278, 405)
        Me.ud_RW14.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW14.Name = "ud_RW14"
        Me.ud_RW14.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW14.TabIndex = 35
        Me.ud_RW14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW15
        '
        Me.chk_RW15.AutoSize = True
        Me.chk_RW15.Location = New System.Drawing.Point(185, 435)
        Me.chk_RW15.Name = "chk_RW15"
        Me.chk_RW15.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW15.TabIndex = 126
        Me.chk_RW15.Text = "Random walk"
        Me.chk_RW15.UseVisualStyleBackColor = True
        '
        'ud_RW13
        '
        Me.ud_RW13.Location = New System.Drawing.Point(278, 378)
        Me.ud_RW13.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW13.Name = "ud_RW13"
        Me.ud_RW13.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW13.TabIndex = 34
        Me.ud_RW13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW14
        '
        Me.chk_RW14.AutoSize = True
        Me.chk_RW14.Location = New System.Drawing.Point(185, 407)
        Me.chk_RW14.Name = "chk_RW14"
        Me.chk_RW14.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW14.TabIndex = 124
        Me.chk_RW14.Text = "Random walk"
        Me.chk_RW14.UseVisualStyleBackColor = True
        '
        'ud_RW12
        '
        Me.ud_RW12.Location = New System.Drawing.Point(278, 351)
        Me.ud_RW12.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW12.Name = "ud_RW12"
        Me.ud_RW12.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW12.TabIndex = 33
        Me.ud_RW12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW13
        '
        Me.chk_RW13.AutoSize = True
        Me.chk_RW13.Location = New System.Drawing.Point(185, 380)
        Me.chk_RW13.Name = "chk_RW13"
        Me.chk_RW13.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW13.TabIndex = 122
        Me.chk_RW13.Text = "Random walk"
        Me.chk_RW13.UseVisualStyleBackColor = True
        '
        'ud_RW11
        '
        Me.ud_RW11.Location = New System.Drawing.Point(278, 322)
        Me.ud_RW11.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW11.Name = "ud_RW11"
        Me.ud_RW11.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW11.TabIndex = 32
        Me.ud_RW11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW12
        '
        Me.chk_RW12.AutoSize = True
        Me.chk_RW12.Location = New System.Drawing.Point(185, 352)
        Me.chk_RW12.Name = "chk_RW12"
        Me.chk_RW12.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW12.TabIndex = 120
        Me.chk_RW12.Text = "Random walk"
        Me.chk_RW12.UseVisualStyleBackColor = True
        '
        'ud_RW10
        '
        Me.ud_RW10.Location = New System.Drawing.Point(278, 295)
        Me.ud_RW10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW10.Name = "ud_RW10"
        Me.ud_RW10.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW10.TabIndex = 31
        Me.ud_RW10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW11
        '
        Me.chk_RW11.AutoSize = True
        Me.chk_RW11.Location = New System.Drawing.Point(185, 323)
        Me.chk_RW11.Name = "chk_RW11"
        Me.chk_RW11.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW11.TabIndex = 118
        Me.chk_RW11.Text = "Random walk"
        Me.chk_RW11.UseVisualStyleBackColor = True
        '
        'ud_RW9
        '
        Me.ud_RW9.Location = New System.Drawing.Point(278, 267)
        Me.ud_RW9.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW9.Name = "ud_RW9"
        Me.ud_RW9.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW9.TabIndex = 30
        Me.ud_RW9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW10
        '
        Me.chk_RW10.AutoSize = True
        Me.chk_RW10.Location = New System.Drawing.Point(185, 296)
        Me.chk_RW10.Name = "chk_RW10"
        Me.chk_RW10.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW10.TabIndex = 116
        Me.chk_RW10.Text = "Random walk"
        Me.chk_RW10.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(119, 436)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 13)
        Me.Label41.TabIndex = 108
        Me.Label41.Text = "MHz"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(119, 410)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 13)
        Me.Label42.TabIndex = 107
        Me.Label42.Text = "MHz"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(119, 382)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 13)
        Me.Label43.TabIndex = 106
        Me.Label43.Text = "MHz"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(119, 355)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 13)
        Me.Label44.TabIndex = 105
        Me.Label44.Text = "MHz"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(119, 326)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 13)
        Me.Label45.TabIndex = 104
        Me.Label45.Text = "MHz"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(119, 300)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 13)
        Me.Label46.TabIndex = 103
        Me.Label46.Text = "MHz"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(119, 272)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(29, 13)
        Me.Label47.TabIndex = 102
        Me.Label47.Text = "MHz"
        '
        'ud_TX15
        '
        Me.ud_TX15.DecimalPlaces = 2
        Me.ud_TX15.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX15.Location = New System.Drawing.Point(58, 432)
        Me.ud_TX15.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX15.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX15.Name = "ud_TX15"
        Me.ud_TX15.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX15.TabIndex = 16
        Me.ud_TX15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX15.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX14
        '
        Me.ud_TX14.DecimalPlaces = 2
        Me.ud_TX14.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX14.Location = New System.Drawing.Point(58, 405)
        Me.ud_TX14.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX14.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX14.Name = "ud_TX14"
        Me.ud_TX14.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX14.TabIndex = 15
        Me.ud_TX14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX14.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX9
        '
        Me.ud_TX9.DecimalPlaces = 2
        Me.ud_TX9.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX9.Location = New System.Drawing.Point(58, 267)
        Me.ud_TX9.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX9.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX9.Name = "ud_TX9"
        Me.ud_TX9.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX9.TabIndex = 10
        Me.ud_TX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX9.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX13
        '
        Me.ud_TX13.DecimalPlaces = 2
        Me.ud_TX13.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX13.Location = New System.Drawing.Point(58, 377)
        Me.ud_TX13.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX13.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX13.Name = "ud_TX13"
        Me.ud_TX13.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX13.TabIndex = 14
        Me.ud_TX13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX13.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX10
        '
        Me.ud_TX10.DecimalPlaces = 2
        Me.ud_TX10.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX10.Location = New System.Drawing.Point(58, 295)
        Me.ud_TX10.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX10.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX10.Name = "ud_TX10"
        Me.ud_TX10.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX10.TabIndex = 11
        Me.ud_TX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX10.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX12
        '
        Me.ud_TX12.DecimalPlaces = 2
        Me.ud_TX12.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX12.Location = New System.Drawing.Point(58, 350)
        Me.ud_TX12.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX12.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX12.Name = "ud_TX12"
        Me.ud_TX12.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX12.TabIndex = 13
        Me.ud_TX12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX12.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX11
        '
        Me.ud_TX11.DecimalPlaces = 2
        Me.ud_TX11.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX11.Location = New System.Drawing.Point(58, 321)
        Me.ud_TX11.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX11.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX11.Name = "ud_TX11"
        Me.ud_TX11.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX11.TabIndex = 12
        Me.ud_TX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX11.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(337, 241)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(75, 13)
        Me.Label38.TabIndex = 101
        Me.Label38.Text = "+/- kHz Fc TX"
        '
        'ud_RW8
        '
        Me.ud_RW8.Location = New System.Drawing.Point(278, 237)
        Me.ud_RW8.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW8.Name = "ud_RW8"
        Me.ud_RW8.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW8.TabIndex = 29
        Me.ud_RW8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW9
        '
        Me.chk_RW9.AutoSize = True
        Me.chk_RW9.Location = New System.Drawing.Point(185, 268)
        Me.chk_RW9.Name = "chk_RW9"
        Me.chk_RW9.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW9.TabIndex = 99
        Me.chk_RW9.Text = "Random walk"
        Me.chk_RW9.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(119, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 13)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "MHz"
        '
        'ud_TX0
        '
        Me.ud_TX0.DecimalPlaces = 2
        Me.ud_TX0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX0.Location = New System.Drawing.Point(58, 20)
        Me.ud_TX0.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX0.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX0.Name = "ud_TX0"
        Me.ud_TX0.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX0.TabIndex = 1
        Me.ud_TX0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX0.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'chk_TX0
        '
        Me.chk_TX0.AutoSize = True
        Me.chk_TX0.Location = New System.Drawing.Point(6, 22)
        Me.chk_TX0.Name = "chk_TX0"
        Me.chk_TX0.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX0.TabIndex = 96
        Me.chk_TX0.Text = "Ch0"
        Me.chk_TX0.UseVisualStyleBackColor = True
        '
        'chk_TX15
        '
        Me.chk_TX15.AutoSize = True
        Me.chk_TX15.Location = New System.Drawing.Point(6, 432)
        Me.chk_TX15.Name = "chk_TX15"
        Me.chk_TX15.Size = New System.Drawing.Size(51, 17)
        Me.chk_TX15.TabIndex = 95
        Me.chk_TX15.Text = "Ch15"
        Me.chk_TX15.UseVisualStyleBackColor = True
        '
        'chk_TX14
        '
        Me.chk_TX14.AutoSize = True
        Me.chk_TX14.Location = New System.Drawing.Point(6, 404)
        Me.chk_TX14.Name = "chk_TX14"
        Me.chk_TX14.Size = New System.Drawing.Size(51, 17)
        Me.chk_TX14.TabIndex = 94
        Me.chk_TX14.Text = "Ch14"
        Me.chk_TX14.UseVisualStyleBackColor = True
        '
        'chk_TX13
        '
        Me.chk_TX13.AutoSize = True
        Me.chk_TX13.Location = New System.Drawing.Point(6, 377)
        Me.chk_TX13.Name = "chk_TX13"
        Me.chk_TX13.Size = New System.Drawing.Size(51, 17)
        Me.chk_TX13.TabIndex = 93
        Me.chk_TX13.Text = "Ch13"
        Me.chk_TX13.UseVisualStyleBackColor = True
        '
        'chk_TX12
        '
        Me.chk_TX12.AutoSize = True
        Me.chk_TX12.Location = New System.Drawing.Point(6, 349)
        Me.chk_TX12.Name = "chk_TX12"
        Me.chk_TX12.Size = New System.Drawing.Size(51, 17)
        Me.chk_TX12.TabIndex = 92
        Me.chk_TX12.Text = "Ch12"
        Me.chk_TX12.UseVisualStyleBackColor = True
        '
        'chk_TX11
        '
        Me.chk_TX11.AutoSize = True
        Me.chk_TX11.Location = New System.Drawing.Point(6, 321)
        Me.chk_TX11.Name = "chk_TX11"
        Me.chk_TX11.Size = New System.Drawing.Size(51, 17)
        Me.chk_TX11.TabIndex = 91
        Me.chk_TX11.Text = "Ch11"
        Me.chk_TX11.UseVisualStyleBackColor = True
        '
        'chk_TX10
        '
        Me.chk_TX10.AutoSize = True
        Me.chk_TX10.Location = New System.Drawing.Point(6, 294)
        Me.chk_TX10.Name = "chk_TX10"
        Me.chk_TX10.Size = New System.Drawing.Size(51, 17)
        Me.chk_TX10.TabIndex = 90
        Me.chk_TX10.Text = "Ch10"
        Me.chk_TX10.UseVisualStyleBackColor = True
        '
        'chk_TX9
        '
        Me.chk_TX9.AutoSize = True
        Me.chk_TX9.Location = New System.Drawing.Point(6, 267)
        Me.chk_TX9.Name = "chk_TX9"
        Me.chk_TX9.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX9.TabIndex = 89
        Me.chk_TX9.Text = "Ch9"
        Me.chk_TX9.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(337, 212)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 13)
        Me.Label24.TabIndex = 88
        Me.Label24.Text = "+/- kHz Fc TX"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(337, 184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 13)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "+/- kHz Fc TX"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(337, 156)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 13)
        Me.Label28.TabIndex = 86
        Me.Label28.Text = "+/- kHz Fc TX"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(337, 130)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 13)
        Me.Label32.TabIndex = 85
        Me.Label32.Text = "+/- kHz Fc TX"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(337, 104)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(75, 13)
        Me.Label33.TabIndex = 84
        Me.Label33.Text = "+/- kHz Fc TX"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(337, 77)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(75, 13)
        Me.Label34.TabIndex = 83
        Me.Label34.Text = "+/- kHz Fc TX"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(337, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(75, 13)
        Me.Label35.TabIndex = 82
        Me.Label35.Text = "+/- kHz Fc TX"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(337, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 13)
        Me.Label36.TabIndex = 81
        Me.Label36.Text = "+/- kHz Fc TX"
        '
        'ud_RW7
        '
        Me.ud_RW7.Location = New System.Drawing.Point(278, 208)
        Me.ud_RW7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW7.Name = "ud_RW7"
        Me.ud_RW7.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW7.TabIndex = 28
        Me.ud_RW7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW8
        '
        Me.chk_RW8.AutoSize = True
        Me.chk_RW8.Location = New System.Drawing.Point(185, 240)
        Me.chk_RW8.Name = "chk_RW8"
        Me.chk_RW8.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW8.TabIndex = 79
        Me.chk_RW8.Text = "Random walk"
        Me.chk_RW8.UseVisualStyleBackColor = True
        '
        'ud_RW6
        '
        Me.ud_RW6.Location = New System.Drawing.Point(278, 181)
        Me.ud_RW6.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW6.Name = "ud_RW6"
        Me.ud_RW6.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW6.TabIndex = 26
        Me.ud_RW6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW7
        '
        Me.chk_RW7.AutoSize = True
        Me.chk_RW7.Location = New System.Drawing.Point(185, 210)
        Me.chk_RW7.Name = "chk_RW7"
        Me.chk_RW7.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW7.TabIndex = 77
        Me.chk_RW7.Text = "Random walk"
        Me.chk_RW7.UseVisualStyleBackColor = True
        '
        'ud_RW5
        '
        Me.ud_RW5.Location = New System.Drawing.Point(278, 154)
        Me.ud_RW5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW5.Name = "ud_RW5"
        Me.ud_RW5.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW5.TabIndex = 25
        Me.ud_RW5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW6
        '
        Me.chk_RW6.AutoSize = True
        Me.chk_RW6.Location = New System.Drawing.Point(185, 183)
        Me.chk_RW6.Name = "chk_RW6"
        Me.chk_RW6.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW6.TabIndex = 75
        Me.chk_RW6.Text = "Random walk"
        Me.chk_RW6.UseVisualStyleBackColor = True
        '
        'ud_RW4
        '
        Me.ud_RW4.Location = New System.Drawing.Point(278, 127)
        Me.ud_RW4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW4.Name = "ud_RW4"
        Me.ud_RW4.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW4.TabIndex = 24
        Me.ud_RW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW5
        '
        Me.chk_RW5.AutoSize = True
        Me.chk_RW5.Location = New System.Drawing.Point(185, 155)
        Me.chk_RW5.Name = "chk_RW5"
        Me.chk_RW5.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW5.TabIndex = 73
        Me.chk_RW5.Text = "Random walk"
        Me.chk_RW5.UseVisualStyleBackColor = True
        '
        'ud_RW3
        '
        Me.ud_RW3.Location = New System.Drawing.Point(278, 101)
        Me.ud_RW3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW3.Name = "ud_RW3"
        Me.ud_RW3.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW3.TabIndex = 23
        Me.ud_RW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW4
        '
        Me.chk_RW4.AutoSize = True
        Me.chk_RW4.Location = New System.Drawing.Point(185, 128)
        Me.chk_RW4.Name = "chk_RW4"
        Me.chk_RW4.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW4.TabIndex = 71
        Me.chk_RW4.Text = "Random walk"
        Me.chk_RW4.UseVisualStyleBackColor = True
        '
        'ud_RW2
        '
        Me.ud_RW2.Location = New System.Drawing.Point(278, 73)
        Me.ud_RW2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW2.Name = "ud_RW2"
        Me.ud_RW2.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW2.TabIndex = 22
        Me.ud_RW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW3
        '
        Me.chk_RW3.AutoSize = True
        Me.chk_RW3.Location = New System.Drawing.Point(185, 102)
        Me.chk_RW3.Name = "chk_RW3"
        Me.chk_RW3.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW3.TabIndex = 69
        Me.chk_RW3.Text = "Random walk"
        Me.chk_RW3.UseVisualStyleBackColor = True
        '
        'ud_RW1
        '
        Me.ud_RW1.Location = New System.Drawing.Point(278, 44)
        Me.ud_RW1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW1.Name = "ud_RW1"
        Me.ud_RW1.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW1.TabIndex = 21
        Me.ud_RW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW2
        '
        Me.chk_RW2.AutoSize = True
        Me.chk_RW2.Location = New System.Drawing.Point(185, 75)
        Me.chk_RW2.Name = "chk_RW2"
        Me.chk_RW2.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW2.TabIndex = 67
        Me.chk_RW2.Text = "Random walk"
        Me.chk_RW2.UseVisualStyleBackColor = True
        '
        'ud_RW0
        '
        Me.ud_RW0.Location = New System.Drawing.Point(278, 16)
        Me.ud_RW0.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.ud_RW0.Name = "ud_RW0"
        Me.ud_RW0.Size = New System.Drawing.Size(58, 20)
        Me.ud_RW0.TabIndex = 20
        Me.ud_RW0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chk_RW1
        '
        Me.chk_RW1.AutoSize = True
        Me.chk_RW1.Location = New System.Drawing.Point(185, 45)
        Me.chk_RW1.Name = "chk_RW1"
        Me.chk_RW1.Size = New System.Drawing.Size(91, 17)
        Me.chk_RW1.TabIndex = 65
        Me.chk_RW1.Text = "Random walk"
        Me.chk_RW1.UseVisualStyleBackColor = True
        '
        'chk_TX8
        '
        Me.chk_TX8.AutoSize = True
        Me.chk_TX8.Location = New System.Drawing.Point(6, 240)
        Me.chk_TX8.Name = "chk_TX8"
        Me.chk_TX8.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX8.TabIndex = 55
        Me.chk_TX8.Text = "Ch8"
        Me.chk_TX8.UseVisualStyleBackColor = True
        '
        'chk_TX7
        '
        Me.chk_TX7.AutoSize = True
        Me.chk_TX7.Location = New System.Drawing.Point(6, 213)
        Me.chk_TX7.Name = "chk_TX7"
        Me.chk_TX7.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX7.TabIndex = 54
        Me.chk_TX7.Text = "Ch7"
        Me.chk_TX7.UseVisualStyleBackColor = True
        '
        'chk_TX6
        '
        Me.chk_TX6.AutoSize = True
        Me.chk_TX6.Location = New System.Drawing.Point(6, 185)
        Me.chk_TX6.Name = "chk_TX6"
        Me.chk_TX6.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX6.TabIndex = 53
        Me.chk_TX6.Text = "Ch6"
        Me.chk_TX6.UseVisualStyleBackColor = True
        '
        'chk_TX5
        '
        Me.chk_TX5.AutoSize = True
        Me.chk_TX5.Location = New System.Drawing.Point(6, 158)
        Me.chk_TX5.Name = "chk_TX5"
        Me.chk_TX5.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX5.TabIndex = 52
        Me.chk_TX5.Text = "Ch5"
        Me.chk_TX5.UseVisualStyleBackColor = True
        '
        'chk_TX4
        '
        Me.chk_TX4.AutoSize = True
        Me.chk_TX4.Location = New System.Drawing.Point(6, 131)
        Me.chk_TX4.Name = "chk_TX4"
        Me.chk_TX4.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX4.TabIndex = 51
        Me.chk_TX4.Text = "Ch4"
        Me.chk_TX4.UseVisualStyleBackColor = True
        '
        'chk_TX3
        '
        Me.chk_TX3.AutoSize = True
        Me.chk_TX3.Location = New System.Drawing.Point(6, 105)
        Me.chk_TX3.Name = "chk_TX3"
        Me.chk_TX3.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX3.TabIndex = 50
        Me.chk_TX3.Text = "Ch3"
        Me.chk_TX3.UseVisualStyleBackColor = True
        '
        'chk_TX2
        '
        Me.chk_TX2.AutoSize = True
        Me.chk_TX2.Location = New System.Drawing.Point(6, 78)
        Me.chk_TX2.Name = "chk_TX2"
        Me.chk_TX2.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX2.TabIndex = 49
        Me.chk_TX2.Text = "Ch2"
        Me.chk_TX2.UseVisualStyleBackColor = True
        '
        'chk_TX1
        '
        Me.chk_TX1.AutoSize = True
        Me.chk_TX1.Location = New System.Drawing.Point(6, 49)
        Me.chk_TX1.Name = "chk_TX1"
        Me.chk_TX1.Size = New System.Drawing.Size(45, 17)
        Me.chk_TX1.TabIndex = 48
        Me.chk_TX1.Text = "Ch1"
        Me.chk_TX1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(119, 241)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "MHz"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(119, 215)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "MHz"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(119, 187)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 13)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "MHz"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(119, 160)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "MHz"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(119, 133)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "MHz"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(119, 108)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 13)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "MHz"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(119, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 13)
        Me.Label30.TabIndex = 29
        Me.Label30.Text = "MHz"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(119, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 13)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "MHz"
        '
        'ud_TX8
        '
        Me.ud_TX8.DecimalPlaces = 2
        Me.ud_TX8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX8.Location = New System.Drawing.Point(58, 237)
        Me.ud_TX8.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX8.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX8.Name = "ud_TX8"
        Me.ud_TX8.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX8.TabIndex = 9
        Me.ud_TX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX8.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX1
        '
        Me.ud_TX1.DecimalPlaces = 2
        Me.ud_TX1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX1.Location = New System.Drawing.Point(58, 46)
        Me.ud_TX1.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX1.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX1.Name = "ud_TX1"
        Me.ud_TX1.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX1.TabIndex = 2
        Me.ud_TX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX1.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX7
        '
        Me.ud_TX7.DecimalPlaces = 2
        Me.ud_TX7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX7.Location = New System.Drawing.Point(58, 210)
        Me.ud_TX7.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX7.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX7.Name = "ud_TX7"
        Me.ud_TX7.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX7.TabIndex = 8
        Me.ud_TX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX7.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX2
        '
        Me.ud_TX2.DecimalPlaces = 2
        Me.ud_TX2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX2.Location = New System.Drawing.Point(58, 75)
        Me.ud_TX2.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX2.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX2.Name = "ud_TX2"
        Me.ud_TX2.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX2.TabIndex = 3
        Me.ud_TX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX2.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX6
        '
        Me.ud_TX6.DecimalPlaces = 2
        Me.ud_TX6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX6.Location = New System.Drawing.Point(58, 182)
        Me.ud_TX6.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX6.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX6.Name = "ud_TX6"
        Me.ud_TX6.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX6.TabIndex = 7
        Me.ud_TX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX6.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX3
        '
        Me.ud_TX3.DecimalPlaces = 2
        Me.ud_TX3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX3.Location = New System.Drawing.Point(58, 102)
        Me.ud_TX3.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX3.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX3.Name = "ud_TX3"
        Me.ud_TX3.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX3.TabIndex = 4
        Me.ud_TX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX3.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX5
        '
        Me.ud_TX5.DecimalPlaces = 2
        Me.ud_TX5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX5.Location = New System.Drawing.Point(58, 155)
        Me.ud_TX5.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX5.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX5.Name = "ud_TX5"
        Me.ud_TX5.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX5.TabIndex = 6
        Me.ud_TX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX5.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ud_TX4
        '
        Me.ud_TX4.DecimalPlaces = 2
        Me.ud_TX4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.ud_TX4.Location = New System.Drawing.Point(58, 128)
        Me.ud_TX4.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.ud_TX4.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.ud_TX4.Name = "ud_TX4"
        Me.ud_TX4.Size = New System.Drawing.Size(59, 20)
        Me.ud_TX4.TabIndex = 5
        Me.ud_TX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ud_TX4.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(234, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Duplex configuration"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(234, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Duplex offset"
        '
        'cbo_DuplexConfig
        '
        Me.cbo_DuplexConfig.FormattingEnabled = True
        Me.cbo_DuplexConfig.Items.AddRange(New Object() {"Fixed for all channels", "Free selectable TX RX"})
        Me.cbo_DuplexConfig.Location = New System.Drawing.Point(340, 15)
        Me.cbo_DuplexConfig.Name = "cbo_DuplexConfig"
        Me.cbo_DuplexConfig.Size = New System.Drawing.Size(92, 21)
        Me.cbo_DuplexConfig.TabIndex = 43
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(436, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "MHz"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(458, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(193, 26)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "TX frequency range : 250 to 4000 MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RX frequency range :     0 to 8500 MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 24)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(717, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'Timer_Msg
        '
        Me.Timer_Msg.Interval = 2000
        '
        'grp_General
        '
        Me.grp_General.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grp_General.Controls.Add(Me.btn_AllRWon)
        Me.grp_General.Controls.Add(Me.btn_AllRWoff)
        Me.grp_General.Controls.Add(Me.btn_AllRXoff)
        Me.grp_General.Controls.Add(Me.btn_AllTXoff)
        Me.grp_General.Controls.Add(Me.btn_AllRXon)
        Me.grp_General.Controls.Add(Me.btn_ClearAll)
        Me.grp_General.Controls.Add(Me.cbo_DuplexConfig)
        Me.grp_General.Controls.Add(Me.btn_AllTXon)
        Me.grp_General.Controls.Add(Me.btn_Close)
        Me.grp_General.Controls.Add(Me.Label1)
        Me.grp_General.Controls.Add(Me.Label22)
        Me.grp_General.Controls.Add(Me.Label2)
        Me.grp_General.Controls.Add(Me.btn_AutoFill)
        Me.grp_General.Controls.Add(Me.ud_DuplexOffset)
        Me.grp_General.Controls.Add(Me.Label23)
        Me.grp_General.Location = New System.Drawing.Point(9, 507)
        Me.grp_General.Name = "grp_General"
        Me.grp_General.Size = New System.Drawing.Size(698, 106)
        Me.grp_General.TabIndex = 59
        Me.grp_General.TabStop = False
        Me.grp_General.Text = "General"
        '
        'Clc_PIM2400_Freqs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(716, 645)
        Me.Controls.Add(Me.grp_General)
        Me.Controls.Add(Me.grp_RXch)
        Me.Controls.Add(Me.grp_TXch)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_PIM2400_Freqs"
        Me.Text = "PIM Analyser, Channel Frequency and Bandwidth settings"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ud_DuplexOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_RXch.ResumeLayout(False)
        Me.grp_RXch.PerformLayout()
        CType(Me.ud_RX15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RX4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_TXch.ResumeLayout(False)
        Me.grp_TXch.PerformLayout()
        CType(Me.ud_RW15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_RW0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ud_TX4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_General.ResumeLayout(False)
        Me.grp_General.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
