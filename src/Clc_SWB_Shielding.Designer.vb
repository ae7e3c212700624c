<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SWB_Shielding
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SWB_Shielding))
        Me.btn_PWshielding = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btn_SkinDepth = New System.Windows.Forms.Button()
        Me.btn_NFshielding = New System.Windows.Forms.Button()
        Me.txt_Wgcutoff = New System.Windows.Forms.Button()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.btn_CavityResonances = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_PWshielding
        '
        Me.btn_PWshielding.Image = CType(resources.GetObject("btn_PWshielding.Image"), System.Drawing.Image)
        Me.btn_PWshielding.Location = New System.Drawing.Point(4, 25)
        Me.btn_PWshielding.Name = "btn_PWshielding"
        Me.btn_PWshielding.Size = New System.Drawing.Size(60, 60)
        Me.btn_PWshielding.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.btn_PWshielding, "Plane Wave Shielding")
        Me.btn_PWshielding.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(334, 24)
        Me.MenuStrip1.TabIndex = 25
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 89)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(334, 22)
        Me.StatusStrip1.TabIndex = 27
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btn_SkinDepth
        '
        Me.btn_SkinDepth.Image = CType(resources.GetObject("btn_SkinDepth.Image"), System.Drawing.Image)
        Me.btn_SkinDepth.Location = New System.Drawing.Point(136, 25)
        Me.btn_SkinDepth.Name = "btn_SkinDepth"
        Me.btn_SkinDepth.Size = New System.Drawing.Size(60, 60)
        Me.btn_SkinDepth.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.btn_SkinDepth, "Skin depth")
        Me.btn_SkinDepth.UseVisualStyleBackColor = True
        '
        'btn_NFshielding
        '
        Me.btn_NFshielding.Image = CType(resources.GetObject("btn_NFshielding.Image"), System.Drawing.Image)
        Me.btn_NFshielding.Location = New System.Drawing.Point(268, 25)
        Me.btn_NFshielding.Name = "btn_NFshielding"
        Me.btn_NFshielding.Size = New System.Drawing.Size(60, 60)
        Me.btn_NFshielding.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.btn_NFshielding, "Near Field Shielding")
        Me.btn_NFshielding.UseVisualStyleBackColor = True
        '
        'txt_Wgcutoff
        '
        Me.txt_Wgcutoff.Image = CType(resources.GetObject("txt_Wgcutoff.Image"), System.Drawing.Image)
        Me.txt_Wgcutoff.Location = New System.Drawing.Point(70, 25)
        Me.txt_Wgcutoff.Name = "txt_Wgcutoff"
        Me.txt_Wgcutoff.Size = New System.Drawing.Size(60, 60)
        Me.txt_Wgcutoff.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.txt_Wgcutoff, "Waveguide CutOff")
        Me.txt_Wgcutoff.UseVisualStyleBackColor = True
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(1, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(333, 3)
        Me.pict_TopBar.TabIndex = 26
        Me.pict_TopBar.TabStop = False
        '
        'btn_CavityResonances
        '
        Me.btn_CavityResonances.Image = CType(resources.GetObject("btn_CavityResonances.Image"), System.Drawing.Image)
        Me.btn_CavityResonances.Location = New System.Drawing.Point(202, 25)
        Me.btn_CavityResonances.Name = "btn_CavityResonances"
        Me.btn_CavityResonances.Size = New System.Drawing.Size(60, 60)
        Me.btn_CavityResonances.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.btn_CavityResonances, "Cavity resonances")
        Me.btn_CavityResonances.UseVisualStyleBackColor = True
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_SWB_Shielding
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 111)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.btn_CavityResonances)
        Me.Controls.Add(Me.txt_Wgcutoff)
        Me.Controls.Add(Me.btn_NFshielding)
        Me.Controls.Add(Me.btn_PWshielding)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_SkinDepth)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_SWB_Shielding"
        Me.Text = "Shielding"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_PWshielding As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents btn_SkinDepth As Button
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents btn_NFshielding As Button
    Friend WithEvents txt_Wgcutoff As Button
    Friend WithEvents btn_CavityResonances As Button
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
