<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sweep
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sweep))
        Me.Btn_SingleSweep = New System.Windows.Forms.Button()
        Me.Combo_Speed = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SweepLamp = New System.Windows.Forms.PictureBox()
        Me.Combo_GraphMode = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Chk_SweepEnable = New System.Windows.Forms.CheckBox()
        Me.Combo_SweepSpeed = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Chk_SwpRFLO = New System.Windows.Forms.CheckBox()
        Me.Chk_SwpLO = New System.Windows.Forms.CheckBox()
        Me.Chk_SwpRF = New System.Windows.Forms.CheckBox()
        Me.Txt_X = New System.Windows.Forms.TextBox()
        Me.Btn_ShwMatrix = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Btn_FillMatrix = New System.Windows.Forms.Button()
        Me.Txt_Y = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.SweepLamp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_SingleSweep
        '
        Me.Btn_SingleSweep.Enabled = False
        Me.Btn_SingleSweep.Location = New System.Drawing.Point(103, 16)
        Me.Btn_SingleSweep.Name = "Btn_SingleSweep"
        Me.Btn_SingleSweep.Size = New System.Drawing.Size(83, 25)
        Me.Btn_SingleSweep.TabIndex = 24
        Me.Btn_SingleSweep.Text = "Single Sweep"
        Me.Btn_SingleSweep.UseVisualStyleBackColor = True
        '
        'Combo_Speed
        '
        Me.Combo_Speed.FormattingEnabled = True
        Me.Combo_Speed.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Combo_Speed.Location = New System.Drawing.Point(123, 142)
        Me.Combo_Speed.Name = "Combo_Speed"
        Me.Combo_Speed.Size = New System.Drawing.Size(41, 21)
        Me.Combo_Speed.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Sweep speed"
        '
        'SweepLamp
        '
        Me.SweepLamp.BackColor = System.Drawing.Color.White
        Me.SweepLamp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SweepLamp.Location = New System.Drawing.Point(174, 118)
        Me.SweepLamp.Name = "SweepLamp"
        Me.SweepLamp.Size = New System.Drawing.Size(12, 12)
        Me.SweepLamp.TabIndex = 8
        Me.SweepLamp.TabStop = False
        '
        'Combo_GraphMode
        '
        Me.Combo_GraphMode.Enabled = False
        Me.Combo_GraphMode.FormattingEnabled = True
        Me.Combo_GraphMode.Items.AddRange(New Object() {"Clear write", "Max hold"})
        Me.Combo_GraphMode.Location = New System.Drawing.Point(93, 169)
        Me.Combo_GraphMode.Name = "Combo_GraphMode"
        Me.Combo_GraphMode.Size = New System.Drawing.Size(93, 21)
        Me.Combo_GraphMode.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Graph mode"
        '
        'Chk_SweepEnable
        '
        Me.Chk_SweepEnable.AutoSize = True
        Me.Chk_SweepEnable.Enabled = False
        Me.Chk_SweepEnable.Location = New System.Drawing.Point(12, 91)
        Me.Chk_SweepEnable.Name = "Chk_SweepEnable"
        Me.Chk_SweepEnable.Size = New System.Drawing.Size(94, 17)
        Me.Chk_SweepEnable.TabIndex = 5
        Me.Chk_SweepEnable.Text = "Sweep enable"
        Me.Chk_SweepEnable.UseVisualStyleBackColor = True
        '
        'Combo_SweepSpeed
        '
        Me.Combo_SweepSpeed.Enabled = False
        Me.Combo_SweepSpeed.FormattingEnabled = True
        Me.Combo_SweepSpeed.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Combo_SweepSpeed.Location = New System.Drawing.Point(123, 115)
        Me.Combo_SweepSpeed.Name = "Combo_SweepSpeed"
        Me.Combo_SweepSpeed.Size = New System.Drawing.Size(41, 21)
        Me.Combo_SweepSpeed.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 118)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Sweep repeat speed"
        '
        'Chk_SwpRFLO
        '
        Me.Chk_SwpRFLO.AutoSize = True
        Me.Chk_SwpRFLO.Enabled = False
        Me.Chk_SwpRFLO.Location = New System.Drawing.Point(12, 67)
        Me.Chk_SwpRFLO.Name = "Chk_SwpRFLO"
        Me.Chk_SwpRFLO.Size = New System.Drawing.Size(101, 17)
        Me.Chk_SwpRFLO.TabIndex = 2
        Me.Chk_SwpRFLO.Text = "Coupled Sweep"
        Me.Chk_SwpRFLO.UseVisualStyleBackColor = True
        '
        'Chk_SwpLO
        '
        Me.Chk_SwpLO.AutoSize = True
        Me.Chk_SwpLO.Enabled = False
        Me.Chk_SwpLO.Location = New System.Drawing.Point(12, 44)
        Me.Chk_SwpLO.Name = "Chk_SwpLO"
        Me.Chk_SwpLO.Size = New System.Drawing.Size(76, 17)
        Me.Chk_SwpLO.TabIndex = 1
        Me.Chk_SwpLO.Text = "Sweep LO"
        Me.Chk_SwpLO.UseVisualStyleBackColor = True
        '
        'Chk_SwpRF
        '
        Me.Chk_SwpRF.AutoSize = True
        Me.Chk_SwpRF.Enabled = False
        Me.Chk_SwpRF.Location = New System.Drawing.Point(12, 21)
        Me.Chk_SwpRF.Name = "Chk_SwpRF"
        Me.Chk_SwpRF.Size = New System.Drawing.Size(76, 17)
        Me.Chk_SwpRF.TabIndex = 0
        Me.Chk_SwpRF.Text = "Sweep RF"
        Me.Chk_SwpRF.UseVisualStyleBackColor = True
        '
        'Txt_X
        '
        Me.Txt_X.Location = New System.Drawing.Point(41, 18)
        Me.Txt_X.Name = "Txt_X"
        Me.Txt_X.Size = New System.Drawing.Size(36, 20)
        Me.Txt_X.TabIndex = 3
        '
        'Btn_ShwMatrix
        '
        Me.Btn_ShwMatrix.Location = New System.Drawing.Point(83, 40)
        Me.Btn_ShwMatrix.Name = "Btn_ShwMatrix"
        Me.Btn_ShwMatrix.Size = New System.Drawing.Size(77, 25)
        Me.Btn_ShwMatrix.TabIndex = 23
        Me.Btn_ShwMatrix.Text = "Show Mtrx"
        Me.Btn_ShwMatrix.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Y-pos"
        '
        'Btn_FillMatrix
        '
        Me.Btn_FillMatrix.Location = New System.Drawing.Point(83, 15)
        Me.Btn_FillMatrix.Name = "Btn_FillMatrix"
        Me.Btn_FillMatrix.Size = New System.Drawing.Size(77, 24)
        Me.Btn_FillMatrix.TabIndex = 22
        Me.Btn_FillMatrix.Text = "Fill Mtrx"
        Me.Btn_FillMatrix.UseVisualStyleBackColor = True
        '
        'Txt_Y
        '
        Me.Txt_Y.Location = New System.Drawing.Point(41, 44)
        Me.Txt_Y.Name = "Txt_Y"
        Me.Txt_Y.Size = New System.Drawing.Size(36, 20)
        Me.Txt_Y.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "X-pos"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Txt_X)
        Me.GroupBox3.Controls.Add(Me.Btn_ShwMatrix)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Btn_FillMatrix)
        Me.GroupBox3.Controls.Add(Me.Txt_Y)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(220, 73)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PictureBox"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Btn_SingleSweep)
        Me.GroupBox2.Controls.Add(Me.Combo_Speed)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.SweepLamp)
        Me.GroupBox2.Controls.Add(Me.Combo_GraphMode)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Chk_SweepEnable)
        Me.GroupBox2.Controls.Add(Me.Combo_SweepSpeed)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Chk_SwpRFLO)
        Me.GroupBox2.Controls.Add(Me.Chk_SwpLO)
        Me.GroupBox2.Controls.Add(Me.Chk_SwpRF)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 127)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(220, 200)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sweep Control"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(393, 24)
        Me.MenuStrip1.TabIndex = 28
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 358)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(393, 22)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(1, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(392, 3)
        Me.pict_TopBar.TabIndex = 30
        Me.pict_TopBar.TabStop = False
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(119, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'Sweep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 380)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Sweep"
        Me.Text = "Sweep"
        CType(Me.SweepLamp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_SingleSweep As System.Windows.Forms.Button
    Friend WithEvents Combo_Speed As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SweepLamp As System.Windows.Forms.PictureBox
    Friend WithEvents Combo_GraphMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Chk_SweepEnable As System.Windows.Forms.CheckBox
    Friend WithEvents Combo_SweepSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Chk_SwpRFLO As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SwpLO As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_SwpRF As System.Windows.Forms.CheckBox
    Friend WithEvents Txt_X As System.Windows.Forms.TextBox
    Friend WithEvents Btn_ShwMatrix As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Btn_FillMatrix As System.Windows.Forms.Button
    Friend WithEvents Txt_Y As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
End Class
