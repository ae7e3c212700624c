<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_DataThroughput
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_DataThroughput))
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
        Me.lbl_SNR = New System.Windows.Forms.Label()
        Me.lbl_BW = New System.Windows.Forms.Label()
        Me.txt_SNR = New System.Windows.Forms.TextBox()
        Me.txt_BW = New System.Windows.Forms.TextBox()
        Me.hs_SNR = New System.Windows.Forms.HScrollBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hs_BW = New System.Windows.Forms.HScrollBar()
        Me.cbo_BW = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Mbps = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 121)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(444, 22)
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
        Me.MenuStrip1.Size = New System.Drawing.Size(444, 24)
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
        Me.pict_TopBar.Size = New System.Drawing.Size(445, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'lbl_SNR
        '
        Me.lbl_SNR.AutoSize = True
        Me.lbl_SNR.Location = New System.Drawing.Point(406, 67)
        Me.lbl_SNR.Name = "lbl_SNR"
        Me.lbl_SNR.Size = New System.Drawing.Size(20, 13)
        Me.lbl_SNR.TabIndex = 62
        Me.lbl_SNR.Text = "dB"
        '
        'lbl_BW
        '
        Me.lbl_BW.AutoSize = True
        Me.lbl_BW.Location = New System.Drawing.Point(406, 41)
        Me.lbl_BW.Name = "lbl_BW"
        Me.lbl_BW.Size = New System.Drawing.Size(20, 13)
        Me.lbl_BW.TabIndex = 61
        Me.lbl_BW.Text = "Hz"
        '
        'txt_SNR
        '
        Me.txt_SNR.Enabled = False
        Me.txt_SNR.Location = New System.Drawing.Point(359, 64)
        Me.txt_SNR.Name = "txt_SNR"
        Me.txt_SNR.Size = New System.Drawing.Size(45, 20)
        Me.txt_SNR.TabIndex = 60
        Me.txt_SNR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_BW
        '
        Me.txt_BW.Enabled = False
        Me.txt_BW.Location = New System.Drawing.Point(359, 38)
        Me.txt_BW.Name = "txt_BW"
        Me.txt_BW.Size = New System.Drawing.Size(45, 20)
        Me.txt_BW.TabIndex = 59
        Me.txt_BW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'hs_SNR
        '
        Me.hs_SNR.Location = New System.Drawing.Point(154, 67)
        Me.hs_SNR.Maximum = 50
        Me.hs_SNR.Name = "hs_SNR"
        Me.hs_SNR.Size = New System.Drawing.Size(201, 10)
        Me.hs_SNR.TabIndex = 58
        Me.hs_SNR.Value = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "S/N Ratio"
        '
        'hs_BW
        '
        Me.hs_BW.Location = New System.Drawing.Point(154, 42)
        Me.hs_BW.Maximum = 999
        Me.hs_BW.Minimum = 1
        Me.hs_BW.Name = "hs_BW"
        Me.hs_BW.Size = New System.Drawing.Size(201, 10)
        Me.hs_BW.TabIndex = 56
        Me.hs_BW.Value = 1
        '
        'cbo_BW
        '
        Me.cbo_BW.FormattingEnabled = True
        Me.cbo_BW.Items.AddRange(New Object() {"Hz", "kHz", "MHz"})
        Me.cbo_BW.Location = New System.Drawing.Point(96, 38)
        Me.cbo_BW.Name = "cbo_BW"
        Me.cbo_BW.Size = New System.Drawing.Size(55, 21)
        Me.cbo_BW.TabIndex = 55
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Bandwidth"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Data throughput"
        '
        'txt_Mbps
        '
        Me.txt_Mbps.Enabled = False
        Me.txt_Mbps.Location = New System.Drawing.Point(96, 92)
        Me.txt_Mbps.Name = "txt_Mbps"
        Me.txt_Mbps.Size = New System.Drawing.Size(55, 20)
        Me.txt_Mbps.TabIndex = 64
        Me.txt_Mbps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(152, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "Mpbs"
        '
        'Clc_DataThroughput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 143)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_Mbps)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_SNR)
        Me.Controls.Add(Me.lbl_BW)
        Me.Controls.Add(Me.txt_SNR)
        Me.Controls.Add(Me.txt_BW)
        Me.Controls.Add(Me.hs_SNR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.hs_BW)
        Me.Controls.Add(Me.cbo_BW)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_DataThroughput"
        Me.Text = "Data Throughput calculator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents lbl_SNR As Label
    Friend WithEvents lbl_BW As Label
    Friend WithEvents txt_SNR As TextBox
    Friend WithEvents txt_BW As TextBox
    Friend WithEvents hs_SNR As HScrollBar
    Friend WithEvents Label5 As Label
    Friend WithEvents hs_BW As HScrollBar
    Friend WithEvents cbo_BW As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_Mbps As TextBox
    Friend WithEvents Label3 As Label
End Class
