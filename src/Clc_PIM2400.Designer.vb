<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Clc_PIM2400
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lst_TXFreq = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lst_RXFreq = New System.Windows.Forms.ListBox()
        Me.btn_Channels = New System.Windows.Forms.Button()
        Me.btn_Calculate = New System.Windows.Forms.Button()
        Me.btn_Sweep = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lst_PIM = New System.Windows.Forms.ListBox()
        Me.ZG_Spectrum = New ZedGraph.ZedGraphControl()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(760, 24)
        Me.MenuStrip1.TabIndex = 0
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
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 498)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(760, 22)
        Me.StatusStrip1.TabIndex = 1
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
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 24)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(760, 3)
        Me.pict_TopBar.TabIndex = 2
        Me.pict_TopBar.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TX channels (MHz)"
        '
        'lst_TXFreq
        '
        Me.lst_TXFreq.FormattingEnabled = True
        Me.lst_TXFreq.Location = New System.Drawing.Point(12, 52)
        Me.lst_TXFreq.Name = "lst_TXFreq"
        Me.lst_TXFreq.Size = New System.Drawing.Size(150, 160)
        Me.lst_TXFreq.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "RX channels (MHz, span MHz)"
        '
        'lst_RXFreq
        '
        Me.lst_RXFreq.FormattingEnabled = True
        Me.lst_RXFreq.Location = New System.Drawing.Point(12, 237)
        Me.lst_RXFreq.Name = "lst_RXFreq"
        Me.lst_RXFreq.Size = New System.Drawing.Size(150, 160)
        Me.lst_RXFreq.TabIndex = 6
        '
        'btn_Channels
        '
        Me.btn_Channels.Location = New System.Drawing.Point(12, 405)
        Me.btn_Channels.Name = "btn_Channels"
        Me.btn_Channels.Size = New System.Drawing.Size(150, 23)
        Me.btn_Channels.TabIndex = 7
        Me.btn_Channels.Text = "Channel settings"
        Me.btn_Channels.UseVisualStyleBackColor = True
        '
        'btn_Calculate
        '
        Me.btn_Calculate.Location = New System.Drawing.Point(12, 434)
        Me.btn_Calculate.Name = "btn_Calculate"
        Me.btn_Calculate.Size = New System.Drawing.Size(150, 23)
        Me.btn_Calculate.TabIndex = 8
        Me.btn_Calculate.Text = "Calculate PIM"
        Me.btn_Calculate.UseVisualStyleBackColor = True
        '
        'btn_Sweep
        '
        Me.btn_Sweep.BackColor = System.Drawing.Color.Gray
        Me.btn_Sweep.Enabled = False
        Me.btn_Sweep.Location = New System.Drawing.Point(12, 463)
        Me.btn_Sweep.Name = "btn_Sweep"
        Me.btn_Sweep.Size = New System.Drawing.Size(150, 23)
        Me.btn_Sweep.TabIndex = 9
        Me.btn_Sweep.Text = "Sweep: next RX channel"
        Me.btn_Sweep.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(175, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "PIM products in the RX channels"
        '
        'lst_PIM
        '
        Me.lst_PIM.FormattingEnabled = True
        Me.lst_PIM.Location = New System.Drawing.Point(175, 52)
        Me.lst_PIM.Name = "lst_PIM"
        Me.lst_PIM.Size = New System.Drawing.Size(573, 121)
        Me.lst_PIM.TabIndex = 11
        '
        'ZG_Spectrum
        '
        Me.ZG_Spectrum.Location = New System.Drawing.Point(175, 181)
        Me.ZG_Spectrum.Name = "ZG_Spectrum"
        Me.ZG_Spectrum.ScrollGrace = 0R
        Me.ZG_Spectrum.ScrollMaxX = 0R
        Me.ZG_Spectrum.ScrollMaxY = 0R
        Me.ZG_Spectrum.ScrollMaxY2 = 0R
        Me.ZG_Spectrum.ScrollMinX = 0R
        Me.ZG_Spectrum.ScrollMinY = 0R
        Me.ZG_Spectrum.ScrollMinY2 = 0R
        Me.ZG_Spectrum.Size = New System.Drawing.Size(573, 305)
        Me.ZG_Spectrum.TabIndex = 12
        '
        'Clc_PIM2400
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.ZG_Spectrum)
        Me.Controls.Add(Me.lst_PIM)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_Sweep)
        Me.Controls.Add(Me.btn_Calculate)
        Me.Controls.Add(Me.btn_Channels)
        Me.Controls.Add(Me.lst_RXFreq)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lst_TXFreq)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_PIM2400"
        Me.Text = "PIM Analyser"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents lst_TXFreq As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lst_RXFreq As ListBox
    Friend WithEvents btn_Channels As Button
    Friend WithEvents btn_Calculate As Button
    Friend WithEvents btn_Sweep As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents lst_PIM As ListBox
    Friend WithEvents ZG_Spectrum As ZedGraph.ZedGraphControl
End Class
