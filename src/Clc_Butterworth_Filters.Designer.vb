<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Butterworth_Filters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_Butterworth_Filters))
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_BW_HP = New System.Windows.Forms.Button()
        Me.btn_BW_BP = New System.Windows.Forms.Button()
        Me.btn_BW_BS = New System.Windows.Forms.Button()
        Me.btn_BW_LP = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 89)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(334, 22)
        Me.StatusStrip1.TabIndex = 34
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
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'btn_BW_HP
        '
        Me.btn_BW_HP.Image = CType(resources.GetObject("btn_BW_HP.Image"), System.Drawing.Image)
        Me.btn_BW_HP.Location = New System.Drawing.Point(68, 26)
        Me.btn_BW_HP.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_BW_HP.Name = "btn_BW_HP"
        Me.btn_BW_HP.Size = New System.Drawing.Size(60, 60)
        Me.btn_BW_HP.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.btn_BW_HP, "Butterworth High Pass")
        Me.btn_BW_HP.UseVisualStyleBackColor = True
        '
        'btn_BW_BP
        '
        Me.btn_BW_BP.Image = CType(resources.GetObject("btn_BW_BP.Image"), System.Drawing.Image)
        Me.btn_BW_BP.Location = New System.Drawing.Point(132, 26)
        Me.btn_BW_BP.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_BW_BP.Name = "btn_BW_BP"
        Me.btn_BW_BP.Size = New System.Drawing.Size(60, 60)
        Me.btn_BW_BP.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.btn_BW_BP, "Butterworth Band Pass")
        Me.btn_BW_BP.UseVisualStyleBackColor = True
        '
        'btn_BW_BS
        '
        Me.btn_BW_BS.Image = CType(resources.GetObject("btn_BW_BS.Image"), System.Drawing.Image)
        Me.btn_BW_BS.Location = New System.Drawing.Point(196, 26)
        Me.btn_BW_BS.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_BW_BS.Name = "btn_BW_BS"
        Me.btn_BW_BS.Size = New System.Drawing.Size(60, 60)
        Me.btn_BW_BS.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btn_BW_BS, "Butterworth Band Stop")
        Me.btn_BW_BS.UseVisualStyleBackColor = True
        '
        'btn_BW_LP
        '
        Me.btn_BW_LP.Image = CType(resources.GetObject("btn_BW_LP.Image"), System.Drawing.Image)
        Me.btn_BW_LP.Location = New System.Drawing.Point(4, 26)
        Me.btn_BW_LP.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_BW_LP.Name = "btn_BW_LP"
        Me.btn_BW_LP.Size = New System.Drawing.Size(60, 60)
        Me.btn_BW_LP.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.btn_BW_LP, "Butterworth Low Pass")
        Me.btn_BW_LP.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.YouTubeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(334, 24)
        Me.MenuStrip1.TabIndex = 33
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(334, 3)
        Me.pict_TopBar.TabIndex = 35
        Me.pict_TopBar.TabStop = False
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'Clc_Butterworth_Filters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 111)
        Me.Controls.Add(Me.btn_BW_BS)
        Me.Controls.Add(Me.btn_BW_BP)
        Me.Controls.Add(Me.btn_BW_HP)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_BW_LP)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_Butterworth_Filters"
        Me.Text = "Butterworth Filters"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents btn_BW_HP As Button
    Friend WithEvents btn_BW_BP As Button
    Friend WithEvents btn_BW_BS As Button
    Friend WithEvents btn_BW_LP As Button
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
End Class
