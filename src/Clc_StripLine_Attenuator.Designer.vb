<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_StripLine_Attenuator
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
        Me.components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Clc_StripLine_Attenuator))
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel()
        Me.StatusStrip1 = New StatusStrip()
        Me.FeedbackToolStripMenuItem = New ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New ToolStripMenuItem()
        Me.FileToolStripMenuItem = New ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New ToolStripMenuItem()
        Me.MenuStrip1 = New MenuStrip()
        Me.WikipediaToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.pict_TopBar = New PictureBox()
        Me.PictureBox1 = New PictureBox()
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.lbl_R1 = New Label()
        Me.lbl_R2 = New Label()
        Me.lbl_R3 = New Label()
        Me.ToolStripStatusLabel2 = New ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pict_TopBar, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New Point(0, 224)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New Size(448, 22)
        Me.StatusStrip1.TabIndex = 36
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New Size(69, 20)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.OnTopToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OnTopToolStripMenuItem
        '
        Me.OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        Me.OnTopToolStripMenuItem.Size = New Size(112, 22)
        Me.OnTopToolStripMenuItem.Text = "On Top"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem, Me.WikipediaToolStripMenuItem})
        Me.MenuStrip1.Location = New Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New Size(448, 24)
        Me.MenuStrip1.TabIndex = 35
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New Size(71, 20)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.pict_TopBar.BackColor = Color.Red
        Me.pict_TopBar.Location = New Point(0, 26)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New Size(448, 3)
        Me.pict_TopBar.TabIndex = 37
        Me.pict_TopBar.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        Me.PictureBox1.Location = New Point(105, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Size(237, 160)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(32, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(70, 26)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "50 Ohm input" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "impedance"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(353, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(59, 26)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Strip-line " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "impedance"
        '
        'lbl_R1
        '
        Me.lbl_R1.AutoSize = True
        Me.lbl_R1.Location = New Point(126, 184)
        Me.lbl_R1.Name = "lbl_R1"
        Me.lbl_R1.Size = New Size(39, 13)
        Me.lbl_R1.TabIndex = 41
        Me.lbl_R1.Text = "Label3"
        '
        'lbl_R2
        '
        Me.lbl_R2.AutoSize = True
        Me.lbl_R2.Location = New Point(194, 91)
        Me.lbl_R2.Name = "lbl_R2"
        Me.lbl_R2.Size = New Size(39, 13)
        Me.lbl_R2.TabIndex = 42
        Me.lbl_R2.Text = "Label3"
        '
        'lbl_R3
        '
        Me.lbl_R3.AutoSize = True
        Me.lbl_R3.Location = New Point(263, 184)
        Me.lbl_R3.Name = "lbl_R3"
        Me.lbl_R3.Size = New Size(39, 13)
        Me.lbl_R3.TabIndex = 43
        Me.lbl_R3.Text = "Label3"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Clc_StripLine_Attenuator
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(448, 246)
        Me.Controls.Add(Me.lbl_R3)
        Me.Controls.Add(Me.lbl_R2)
        Me.Controls.Add(Me.lbl_R1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Clc_StripLine_Attenuator"
        Me.Text = "TEM Cell matching attenuator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pict_TopBar, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_R1 As Label
    Friend WithEvents lbl_R2 As Label
    Friend WithEvents lbl_R3 As Label
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
End Class
