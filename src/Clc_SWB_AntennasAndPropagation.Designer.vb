<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SWB_AntennasAndPropagation
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SWB_AntennasAndPropagation))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_AFandTAF = New System.Windows.Forms.Button()
        Me.btn_RadioHorizon = New System.Windows.Forms.Button()
        Me.btn_Friis = New System.Windows.Forms.Button()
        Me.btn_FieldRegions = New System.Windows.Forms.Button()
        Me.btn_GainField = New System.Windows.Forms.Button()
        Me.btn_PdtoVm = New System.Windows.Forms.Button()
        Me.btn_AntennaGain = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.btn_TXhloop = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_AFandTAF
        '
        Me.btn_AFandTAF.Location = New System.Drawing.Point(240, 50)
        Me.btn_AFandTAF.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_AFandTAF.Name = "btn_AFandTAF"
        Me.btn_AFandTAF.Size = New System.Drawing.Size(47, 12)
        Me.btn_AFandTAF.TabIndex = 23
        Me.btn_AFandTAF.Text = "AF and TAF"
        Me.ToolTip1.SetToolTip(Me.btn_AFandTAF, resources.GetString("btn_AFandTAF.ToolTip"))
        Me.btn_AFandTAF.UseVisualStyleBackColor = True
        Me.btn_AFandTAF.Visible = False
        '
        'btn_RadioHorizon
        '
        Me.btn_RadioHorizon.Image = CType(resources.GetObject("btn_RadioHorizon.Image"), System.Drawing.Image)
        Me.btn_RadioHorizon.Location = New System.Drawing.Point(7, 90)
        Me.btn_RadioHorizon.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_RadioHorizon.Name = "btn_RadioHorizon"
        Me.btn_RadioHorizon.Size = New System.Drawing.Size(60, 60)
        Me.btn_RadioHorizon.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.btn_RadioHorizon, "Line of Sight or Radio Horizon calculator")
        Me.btn_RadioHorizon.UseVisualStyleBackColor = True
        '
        'btn_Friis
        '
        Me.btn_Friis.Image = CType(resources.GetObject("btn_Friis.Image"), System.Drawing.Image)
        Me.btn_Friis.Location = New System.Drawing.Point(201, 26)
        Me.btn_Friis.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Friis.Name = "btn_Friis"
        Me.btn_Friis.Size = New System.Drawing.Size(60, 60)
        Me.btn_Friis.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Friis, resources.GetString("btn_Friis.ToolTip"))
        Me.btn_Friis.UseVisualStyleBackColor = True
        '
        'btn_FieldRegions
        '
        Me.btn_FieldRegions.Image = CType(resources.GetObject("btn_FieldRegions.Image"), System.Drawing.Image)
        Me.btn_FieldRegions.Location = New System.Drawing.Point(136, 26)
        Me.btn_FieldRegions.Name = "btn_FieldRegions"
        Me.btn_FieldRegions.Size = New System.Drawing.Size(60, 60)
        Me.btn_FieldRegions.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btn_FieldRegions, "Field regions (Far Field, Near Field) as function of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "antenna size, distance and frequency." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_FieldRegions.UseVisualStyleBackColor = True
        '
        'btn_GainField
        '
        Me.btn_GainField.Image = CType(resources.GetObject("btn_GainField.Image"), System.Drawing.Image)
        Me.btn_GainField.Location = New System.Drawing.Point(265, 26)
        Me.btn_GainField.Name = "btn_GainField"
        Me.btn_GainField.Size = New System.Drawing.Size(60, 60)
        Me.btn_GainField.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.btn_GainField, "Relationships between Antenna Gain and RF-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "field at some standard EMC test distances." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_GainField.UseVisualStyleBackColor = True
        '
        'btn_PdtoVm
        '
        Me.btn_PdtoVm.Image = CType(resources.GetObject("btn_PdtoVm.Image"), System.Drawing.Image)
        Me.btn_PdtoVm.Location = New System.Drawing.Point(71, 26)
        Me.btn_PdtoVm.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_PdtoVm.Name = "btn_PdtoVm"
        Me.btn_PdtoVm.Size = New System.Drawing.Size(60, 60)
        Me.btn_PdtoVm.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_PdtoVm, "Calculate E-Field from Power density and vice versa")
        Me.btn_PdtoVm.UseVisualStyleBackColor = True
        '
        'btn_AntennaGain
        '
        Me.btn_AntennaGain.Image = CType(resources.GetObject("btn_AntennaGain.Image"), System.Drawing.Image)
        Me.btn_AntennaGain.Location = New System.Drawing.Point(7, 26)
        Me.btn_AntennaGain.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_AntennaGain.Name = "btn_AntennaGain"
        Me.btn_AntennaGain.Size = New System.Drawing.Size(60, 60)
        Me.btn_AntennaGain.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btn_AntennaGain, "Dual direction converter between field strength (V/m) and Power Density (W/m2)")
        Me.btn_AntennaGain.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(334, 24)
        Me.MenuStrip1.TabIndex = 21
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 156)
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
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(335, 3)
        Me.pict_TopBar.TabIndex = 20
        Me.pict_TopBar.TabStop = False
        '
        'btn_TXhloop
        '
        Me.btn_TXhloop.Image = CType(resources.GetObject("btn_TXhloop.Image"), System.Drawing.Image)
        Me.btn_TXhloop.Location = New System.Drawing.Point(71, 91)
        Me.btn_TXhloop.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_TXhloop.Name = "btn_TXhloop"
        Me.btn_TXhloop.Size = New System.Drawing.Size(60, 60)
        Me.btn_TXhloop.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.btn_TXhloop, "Line of Sight or Radio Horizon calculator")
        Me.btn_TXhloop.UseVisualStyleBackColor = True
        '
        'Clc_SWB_AntennasAndPropagation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 178)
        Me.Controls.Add(Me.btn_TXhloop)
        Me.Controls.Add(Me.btn_RadioHorizon)
        Me.Controls.Add(Me.btn_Friis)
        Me.Controls.Add(Me.btn_FieldRegions)
        Me.Controls.Add(Me.btn_GainField)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_AFandTAF)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.btn_PdtoVm)
        Me.Controls.Add(Me.btn_AntennaGain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Clc_SWB_AntennasAndPropagation"
        Me.Text = "Antennas And Propagation"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_AntennaGain As Button
    Friend WithEvents btn_PdtoVm As Button
    Friend WithEvents btn_Friis As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_AFandTAF As Button
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_GainField As Button
    Friend WithEvents btn_FieldRegions As Button
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents btn_RadioHorizon As Button
    Friend WithEvents btn_TXhloop As Button
End Class
