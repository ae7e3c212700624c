<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SWB_EMC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SWB_EMC))
        Me.btn_RadiatedImm = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btn_CI2023 = New System.Windows.Forms.Button()
        Me.txt_ModIdx = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_RFexposure = New System.Windows.Forms.Button()
        Me.btn_TEMcell = New System.Windows.Forms.Button()
        Me.btn_RI2023 = New System.Windows.Forms.Button()
        Me.btn_ConductedImm = New System.Windows.Forms.Button()
        Me.btn_Stripline = New System.Windows.Forms.Button()
        Me.btn_HIRF = New System.Windows.Forms.Button()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_RadiatedImm
        '
        Me.btn_RadiatedImm.Image = CType(resources.GetObject("btn_RadiatedImm.Image"), System.Drawing.Image)
        Me.btn_RadiatedImm.Location = New System.Drawing.Point(6, 25)
        Me.btn_RadiatedImm.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_RadiatedImm.Name = "btn_RadiatedImm"
        Me.btn_RadiatedImm.Size = New System.Drawing.Size(60, 60)
        Me.btn_RadiatedImm.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.btn_RadiatedImm, resources.GetString("btn_RadiatedImm.ToolTip"))
        Me.btn_RadiatedImm.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(334, 24)
        Me.MenuStrip1.TabIndex = 23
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 154)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(334, 22)
        Me.StatusStrip1.TabIndex = 24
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
        'btn_CI2023
        '
        Me.btn_CI2023.Location = New System.Drawing.Point(99, 44)
        Me.btn_CI2023.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_CI2023.Name = "btn_CI2023"
        Me.btn_CI2023.Size = New System.Drawing.Size(60, 23)
        Me.btn_CI2023.TabIndex = 26
        Me.btn_CI2023.Text = "CI2023"
        Me.ToolTip1.SetToolTip(Me.btn_CI2023, resources.GetString("btn_CI2023.ToolTip"))
        Me.btn_CI2023.UseVisualStyleBackColor = True
        Me.btn_CI2023.Visible = False
        '
        'txt_ModIdx
        '
        Me.txt_ModIdx.Image = CType(resources.GetObject("txt_ModIdx.Image"), System.Drawing.Image)
        Me.txt_ModIdx.Location = New System.Drawing.Point(198, 25)
        Me.txt_ModIdx.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_ModIdx.Name = "txt_ModIdx"
        Me.txt_ModIdx.Size = New System.Drawing.Size(60, 60)
        Me.txt_ModIdx.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.txt_ModIdx, "Make the relationship clear between the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AM modulation index and the a" &
        "dditional" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "required P1dB power for linear operation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.txt_ModIdx.UseVisualStyleBackColor = True
        '
        'btn_RFexposure
        '
        Me.btn_RFexposure.Image = CType(resources.GetObject("btn_RFexposure.Image"), System.Drawing.Image)
        Me.btn_RFexposure.Location = New System.Drawing.Point(70, 25)
        Me.btn_RFexposure.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_RFexposure.Name = "btn_RFexposure"
        Me.btn_RFexposure.Size = New System.Drawing.Size(60, 60)
        Me.btn_RFexposure.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.btn_RFexposure, resources.GetString("btn_RFexposure.ToolTip"))
        Me.btn_RFexposure.UseVisualStyleBackColor = True
        '
        'btn_TEMcell
        '
        Me.btn_TEMcell.Image = CType(resources.GetObject("btn_TEMcell.Image"), System.Drawing.Image)
        Me.btn_TEMcell.Location = New System.Drawing.Point(262, 25)
        Me.btn_TEMcell.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_TEMcell.Name = "btn_TEMcell"
        Me.btn_TEMcell.Size = New System.Drawing.Size(60, 60)
        Me.btn_TEMcell.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.btn_TEMcell, "Calculate the power required to drive a TEM cell")
        Me.btn_TEMcell.UseVisualStyleBackColor = True
        '
        'btn_RI2023
        '
        Me.btn_RI2023.Location = New System.Drawing.Point(227, 44)
        Me.btn_RI2023.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_RI2023.Name = "btn_RI2023"
        Me.btn_RI2023.Size = New System.Drawing.Size(60, 23)
        Me.btn_RI2023.TabIndex = 31
        Me.btn_RI2023.Text = "RI2023"
        Me.ToolTip1.SetToolTip(Me.btn_RI2023, resources.GetString("btn_RI2023.ToolTip"))
        Me.btn_RI2023.UseVisualStyleBackColor = True
        Me.btn_RI2023.Visible = False
        '
        'btn_ConductedImm
        '
        Me.btn_ConductedImm.Image = CType(resources.GetObject("btn_ConductedImm.Image"), System.Drawing.Image)
        Me.btn_ConductedImm.Location = New System.Drawing.Point(134, 25)
        Me.btn_ConductedImm.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_ConductedImm.Name = "btn_ConductedImm"
        Me.btn_ConductedImm.Size = New System.Drawing.Size(60, 60)
        Me.btn_ConductedImm.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.btn_ConductedImm, resources.GetString("btn_ConductedImm.ToolTip"))
        Me.btn_ConductedImm.UseVisualStyleBackColor = True
        '
        'btn_Stripline
        '
        Me.btn_Stripline.Image = CType(resources.GetObject("btn_Stripline.Image"), System.Drawing.Image)
        Me.btn_Stripline.Location = New System.Drawing.Point(6, 89)
        Me.btn_Stripline.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Stripline.Name = "btn_Stripline"
        Me.btn_Stripline.Size = New System.Drawing.Size(60, 60)
        Me.btn_Stripline.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.btn_Stripline, "Calculate the power required to create a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEM field in a stripline.")
        Me.btn_Stripline.UseVisualStyleBackColor = True
        '
        'btn_HIRF
        '
        Me.btn_HIRF.Image = My.Resources.Resources.PIM_aircraft
        Me.btn_HIRF.Location = New System.Drawing.Point(70, 89)
        Me.btn_HIRF.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_HIRF.Name = "btn_HIRF"
        Me.btn_HIRF.Size = New System.Drawing.Size(60, 60)
        Me.btn_HIRF.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.btn_HIRF, "Calculate the power required to create a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEM field in a stripline.")
        Me.btn_HIRF.UseVisualStyleBackColor = True
        Me.btn_HIRF.Visible = False
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(1, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(334, 3)
        Me.pict_TopBar.TabIndex = 25
        Me.pict_TopBar.TabStop = False
        '
        'Clc_SWB_EMC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 176)
        Me.Controls.Add(Me.btn_HIRF)
        Me.Controls.Add(Me.btn_Stripline)
        Me.Controls.Add(Me.btn_ConductedImm)
        Me.Controls.Add(Me.btn_TEMcell)
        Me.Controls.Add(Me.btn_RFexposure)
        Me.Controls.Add(Me.txt_ModIdx)
        Me.Controls.Add(Me.btn_CI2023)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_RadiatedImm)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btn_RI2023)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_SWB_EMC"
        Me.Text = "EMC"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_RadiatedImm As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents btn_CI2023 As Button
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txt_ModIdx As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btn_RFexposure As Button
    Friend WithEvents btn_TEMcell As Button
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_RI2023 As Button
    Friend WithEvents btn_ConductedImm As Button
    Friend WithEvents btn_Stripline As Button
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents btn_HIRF As Button
End Class
