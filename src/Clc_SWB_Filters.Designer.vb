<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SWB_Filters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SWB_Filters))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_3dBHybrid = New System.Windows.Forms.Button()
        Me.btn_impMatch = New System.Windows.Forms.Button()
        Me.btn_OpenChebyshev = New System.Windows.Forms.Button()
        Me.btn_InterDigital = New System.Windows.Forms.Button()
        Me.btn_OpenButterworth = New System.Windows.Forms.Button()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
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
        Me.MenuStrip1.Size = New System.Drawing.Size(334, 24)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 89)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(334, 22)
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
        'btn_3dBHybrid
        '
        Me.btn_3dBHybrid.Image = CType(resources.GetObject("btn_3dBHybrid.Image"), System.Drawing.Image)
        Me.btn_3dBHybrid.Location = New System.Drawing.Point(260, 25)
        Me.btn_3dBHybrid.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_3dBHybrid.Name = "btn_3dBHybrid"
        Me.btn_3dBHybrid.Size = New System.Drawing.Size(60, 60)
        Me.btn_3dBHybrid.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.btn_3dBHybrid, "3dB hybrid")
        Me.btn_3dBHybrid.UseVisualStyleBackColor = True
        '
        'btn_impMatch
        '
        Me.btn_impMatch.Image = CType(resources.GetObject("btn_impMatch.Image"), System.Drawing.Image)
        Me.btn_impMatch.Location = New System.Drawing.Point(196, 25)
        Me.btn_impMatch.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_impMatch.Name = "btn_impMatch"
        Me.btn_impMatch.Size = New System.Drawing.Size(60, 60)
        Me.btn_impMatch.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.btn_impMatch, "Impedance L-matching")
        Me.btn_impMatch.UseVisualStyleBackColor = True
        '
        'btn_OpenChebyshev
        '
        Me.btn_OpenChebyshev.Image = CType(resources.GetObject("btn_OpenChebyshev.Image"), System.Drawing.Image)
        Me.btn_OpenChebyshev.Location = New System.Drawing.Point(68, 25)
        Me.btn_OpenChebyshev.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_OpenChebyshev.Name = "btn_OpenChebyshev"
        Me.btn_OpenChebyshev.Size = New System.Drawing.Size(60, 60)
        Me.btn_OpenChebyshev.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.btn_OpenChebyshev, "Chebychev filters")
        Me.btn_OpenChebyshev.UseVisualStyleBackColor = True
        '
        'btn_InterDigital
        '
        Me.btn_InterDigital.Image = CType(resources.GetObject("btn_InterDigital.Image"), System.Drawing.Image)
        Me.btn_InterDigital.Location = New System.Drawing.Point(132, 25)
        Me.btn_InterDigital.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_InterDigital.Name = "btn_InterDigital"
        Me.btn_InterDigital.Size = New System.Drawing.Size(60, 60)
        Me.btn_InterDigital.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.btn_InterDigital, "Interdigital filter")
        Me.btn_InterDigital.UseVisualStyleBackColor = True
        '
        'btn_OpenButterworth
        '
        Me.btn_OpenButterworth.Image = CType(resources.GetObject("btn_OpenButterworth.Image"), System.Drawing.Image)
        Me.btn_OpenButterworth.Location = New System.Drawing.Point(4, 25)
        Me.btn_OpenButterworth.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_OpenButterworth.Name = "btn_OpenButterworth"
        Me.btn_OpenButterworth.Size = New System.Drawing.Size(60, 60)
        Me.btn_OpenButterworth.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.btn_OpenButterworth, "Butterworth filters")
        Me.btn_OpenButterworth.UseVisualStyleBackColor = True
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(334, 3)
        Me.pict_TopBar.TabIndex = 18
        Me.pict_TopBar.TabStop = False
        '
        'Clc_SWB_Filters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 111)
        Me.Controls.Add(Me.btn_3dBHybrid)
        Me.Controls.Add(Me.btn_impMatch)
        Me.Controls.Add(Me.btn_OpenChebyshev)
        Me.Controls.Add(Me.btn_InterDigital)
        Me.Controls.Add(Me.btn_OpenButterworth)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_SWB_Filters"
        Me.Text = "Filters"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_InterDigital As Button
    Friend WithEvents btn_impMatch As Button
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btn_OpenButterworth As Button
    Friend WithEvents btn_OpenChebyshev As Button
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents btn_3dBHybrid As Button
End Class
