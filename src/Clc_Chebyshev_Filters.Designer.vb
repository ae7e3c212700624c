<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Chebyshev_Filters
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
        components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_Chebyshev_Filters))
        pict_TopBar = New PictureBox()
        btn_CH_HP = New Button()
        btn_CH_BP = New Button()
        btn_CH_BS = New Button()
        btn_CH_LP = New Button()
        ToolTip1 = New ToolTip(components)
        ToolStripStatusLabel1 = New ToolStripStatusLabel()
        StatusStrip1 = New StatusStrip()
        ToolStripStatusLabel2 = New ToolStripStatusLabel()
        FeedbackToolStripMenuItem = New ToolStripMenuItem()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        OnTopToolStripMenuItem = New ToolStripMenuItem()
        FileToolStripMenuItem = New ToolStripMenuItem()
        MenuStrip1 = New MenuStrip()
        YouTubeToolStripMenuItem = New ToolStripMenuItem()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).BeginInit()
        StatusStrip1.SuspendLayout()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' pict_TopBar
        ' 
        pict_TopBar.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        pict_TopBar.BackColor = Color.Red
        pict_TopBar.Location = New Point(0, 20)
        pict_TopBar.Name = "pict_TopBar"
        pict_TopBar.Size = New Size(334, 3)
        pict_TopBar.TabIndex = 35
        pict_TopBar.TabStop = False
        ' 
        ' btn_CH_HP
        ' 
        btn_CH_HP.Image = CType(resources.GetObject("btn_CH_HP.Image"), Image)
        btn_CH_HP.Location = New Point(69, 25)
        btn_CH_HP.Margin = New Padding(2)
        btn_CH_HP.Name = "btn_CH_HP"
        btn_CH_HP.Size = New Size(60, 60)
        btn_CH_HP.TabIndex = 28
        ToolTip1.SetToolTip(btn_CH_HP, "Chebychev High Pass")
        btn_CH_HP.UseVisualStyleBackColor = True
        ' 
        ' btn_CH_BP
        ' 
        btn_CH_BP.Image = CType(resources.GetObject("btn_CH_BP.Image"), Image)
        btn_CH_BP.Location = New Point(133, 25)
        btn_CH_BP.Margin = New Padding(2)
        btn_CH_BP.Name = "btn_CH_BP"
        btn_CH_BP.Size = New Size(60, 60)
        btn_CH_BP.TabIndex = 27
        ToolTip1.SetToolTip(btn_CH_BP, "Chebychev Band Pass")
        btn_CH_BP.UseVisualStyleBackColor = True
        ' 
        ' btn_CH_BS
        ' 
        btn_CH_BS.Image = CType(resources.GetObject("btn_CH_BS.Image"), Image)
        btn_CH_BS.Location = New Point(197, 25)
        btn_CH_BS.Margin = New Padding(2)
        btn_CH_BS.Name = "btn_CH_BS"
        btn_CH_BS.Size = New Size(60, 60)
        btn_CH_BS.TabIndex = 26
        ToolTip1.SetToolTip(btn_CH_BS, "Chebychev Band Reject")
        btn_CH_BS.UseVisualStyleBackColor = True
        ' 
        ' btn_CH_LP
        ' 
        btn_CH_LP.Image = CType(resources.GetObject("btn_CH_LP.Image"), Image)
        btn_CH_LP.Location = New Point(5, 25)
        btn_CH_LP.Margin = New Padding(2)
        btn_CH_LP.Name = "btn_CH_LP"
        btn_CH_LP.Size = New Size(60, 60)
        btn_CH_LP.TabIndex = 25
        ToolTip1.SetToolTip(btn_CH_LP, "Chebychev Low Pass")
        btn_CH_LP.UseVisualStyleBackColor = True
        ' 
        ' ToolStripStatusLabel1
        ' 
        ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        ToolStripStatusLabel1.Size = New Size(119, 17)
        ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        ' 
        ' StatusStrip1
        ' 
        StatusStrip1.Items.AddRange(New ToolStripItem() {ToolStripStatusLabel1, ToolStripStatusLabel2})
        StatusStrip1.Location = New Point(0, 89)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.Size = New Size(334, 22)
        StatusStrip1.TabIndex = 34
        StatusStrip1.Text = "StatusStrip1"
        ' 
        ' ToolStripStatusLabel2
        ' 
        ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        ToolStripStatusLabel2.Size = New Size(119, 17)
        ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        ' 
        ' FeedbackToolStripMenuItem
        ' 
        FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        FeedbackToolStripMenuItem.Size = New Size(69, 20)
        FeedbackToolStripMenuItem.Text = "Feedback"
        ' 
        ' ExitToolStripMenuItem
        ' 
        ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        ExitToolStripMenuItem.Size = New Size(112, 22)
        ExitToolStripMenuItem.Text = "Exit"
        ' 
        ' OnTopToolStripMenuItem
        ' 
        OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        OnTopToolStripMenuItem.Size = New Size(112, 22)
        OnTopToolStripMenuItem.Text = "On Top"
        ' 
        ' FileToolStripMenuItem
        ' 
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {OnTopToolStripMenuItem, ExitToolStripMenuItem})
        FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        FileToolStripMenuItem.Size = New Size(37, 20)
        FileToolStripMenuItem.Text = "File"
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, FeedbackToolStripMenuItem, YouTubeToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(334, 24)
        MenuStrip1.TabIndex = 33
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' YouTubeToolStripMenuItem
        ' 
        YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        YouTubeToolStripMenuItem.Size = New Size(65, 20)
        YouTubeToolStripMenuItem.Text = "YouTube"
        ' 
        ' Clc_Chebyshev_Filters
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(334, 111)
        Controls.Add(btn_CH_HP)
        Controls.Add(pict_TopBar)
        Controls.Add(btn_CH_BP)
        Controls.Add(btn_CH_BS)
        Controls.Add(btn_CH_LP)
        Controls.Add(StatusStrip1)
        Controls.Add(MenuStrip1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        Name = "Clc_Chebyshev_Filters"
        Text = "Chebyshev Filters"
        CType(pict_TopBar, ComponentModel.ISupportInitialize).EndInit()
        StatusStrip1.ResumeLayout(False)
        StatusStrip1.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btn_CH_HP As Button
    Friend WithEvents btn_CH_BP As Button
    Friend WithEvents btn_CH_BS As Button
    Friend WithEvents btn_CH_LP As Button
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
