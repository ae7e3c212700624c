<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_SWB_GeneralRFFormulas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_SWB_GeneralRFFormulas))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_PCBinductors = New System.Windows.Forms.Button()
        Me.btn_IMcalc = New System.Windows.Forms.Button()
        Me.btn_Coaxial_Cable = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btn_KTB = New System.Windows.Forms.Button()
        Me.btn_Resonance = New System.Windows.Forms.Button()
        Me.btn_Reactance = New System.Windows.Forms.Button()
        Me.btn_LamdaFreq = New System.Windows.Forms.Button()
        Me.btn_VSWR_Refl = New System.Windows.Forms.Button()
        Me.btn_TimeFreq = New System.Windows.Forms.Button()
        Me.btn_AMtoPM = New System.Windows.Forms.Button()
        Me.txt_IP3calc = New System.Windows.Forms.Button()
        Me.btn_CascadeNG = New System.Windows.Forms.Button()
        Me.btn_Intermod = New System.Windows.Forms.Button()
        Me.btn_PlateCap = New System.Windows.Forms.Button()
        Me.Pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(327, 24)
        Me.MenuStrip1.TabIndex = 1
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 222)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(327, 22)
        Me.StatusStrip1.TabIndex = 21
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
        'btn_PCBinductors
        '
        Me.btn_PCBinductors.Image = CType(resources.GetObject("btn_PCBinductors.Image"), System.Drawing.Image)
        Me.btn_PCBinductors.Location = New System.Drawing.Point(265, 155)
        Me.btn_PCBinductors.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_PCBinductors.Name = "btn_PCBinductors"
        Me.btn_PCBinductors.Size = New System.Drawing.Size(60, 60)
        Me.btn_PCBinductors.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.btn_PCBinductors, "Calculate the level of AM to PM  conversion in RF Amplifiers")
        Me.btn_PCBinductors.UseVisualStyleBackColor = True
        Me.btn_PCBinductors.Visible = False
        '
        'btn_IMcalc
        '
        Me.btn_IMcalc.Image = CType(resources.GetObject("btn_IMcalc.Image"), System.Drawing.Image)
        Me.btn_IMcalc.Location = New System.Drawing.Point(137, 27)
        Me.btn_IMcalc.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_IMcalc.Name = "btn_IMcalc"
        Me.btn_IMcalc.Size = New System.Drawing.Size(60, 60)
        Me.btn_IMcalc.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.btn_IMcalc, "Calculate the intermodulation product power levels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "given the fundamental power levels and the 3OI" &
        "P (third" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Order Intercept point) level." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_IMcalc.UseVisualStyleBackColor = True
        '
        'btn_Coaxial_Cable
        '
        Me.btn_Coaxial_Cable.Image = CType(resources.GetObject("btn_Coaxial_Cable.Image"), System.Drawing.Image)
        Me.btn_Coaxial_Cable.Location = New System.Drawing.Point(73, 155)
        Me.btn_Coaxial_Cable.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Coaxial_Cable.Name = "btn_Coaxial_Cable"
        Me.btn_Coaxial_Cable.Size = New System.Drawing.Size(60, 60)
        Me.btn_Coaxial_Cable.TabIndex = 38
        Me.btn_Coaxial_Cable.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Coaxial_Cable, "Single layer inductor")
        Me.btn_Coaxial_Cable.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(9, 155)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 60)
        Me.Button1.TabIndex = 37
        Me.Button1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button1, "Coaxial cable, impedance, dielectricum56")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btn_KTB
        '
        Me.btn_KTB.Image = CType(resources.GetObject("btn_KTB.Image"), System.Drawing.Image)
        Me.btn_KTB.Location = New System.Drawing.Point(265, 91)
        Me.btn_KTB.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_KTB.Name = "btn_KTB"
        Me.btn_KTB.Size = New System.Drawing.Size(60, 60)
        Me.btn_KTB.TabIndex = 36
        Me.btn_KTB.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_KTB, "Noise figure, Noise temperature and Noise power in Bandwidth")
        Me.btn_KTB.UseVisualStyleBackColor = True
        '
        'btn_Resonance
        '
        Me.btn_Resonance.Image = CType(resources.GetObject("btn_Resonance.Image"), System.Drawing.Image)
        Me.btn_Resonance.Location = New System.Drawing.Point(201, 91)
        Me.btn_Resonance.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Resonance.Name = "btn_Resonance"
        Me.btn_Resonance.Size = New System.Drawing.Size(60, 60)
        Me.btn_Resonance.TabIndex = 35
        Me.btn_Resonance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Resonance, "Calculate the resonance frequency." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_Resonance.UseVisualStyleBackColor = True
        '
        'btn_Reactance
        '
        Me.btn_Reactance.Image = CType(resources.GetObject("btn_Reactance.Image"), System.Drawing.Image)
        Me.btn_Reactance.Location = New System.Drawing.Point(137, 91)
        Me.btn_Reactance.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Reactance.Name = "btn_Reactance"
        Me.btn_Reactance.Size = New System.Drawing.Size(60, 60)
        Me.btn_Reactance.TabIndex = 34
        Me.btn_Reactance.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_Reactance, "Calculate the capacitive and inductive reactance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "as function of the frequency" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_Reactance.UseVisualStyleBackColor = True
        '
        'btn_LamdaFreq
        '
        Me.btn_LamdaFreq.Image = CType(resources.GetObject("btn_LamdaFreq.Image"), System.Drawing.Image)
        Me.btn_LamdaFreq.Location = New System.Drawing.Point(9, 91)
        Me.btn_LamdaFreq.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_LamdaFreq.Name = "btn_LamdaFreq"
        Me.btn_LamdaFreq.Size = New System.Drawing.Size(60, 60)
        Me.btn_LamdaFreq.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.btn_LamdaFreq, "Conveert frequenct to wavelength and vice versa")
        Me.btn_LamdaFreq.UseVisualStyleBackColor = True
        '
        'btn_VSWR_Refl
        '
        Me.btn_VSWR_Refl.Image = CType(resources.GetObject("btn_VSWR_Refl.Image"), System.Drawing.Image)
        Me.btn_VSWR_Refl.Location = New System.Drawing.Point(265, 27)
        Me.btn_VSWR_Refl.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_VSWR_Refl.Name = "btn_VSWR_Refl"
        Me.btn_VSWR_Refl.Size = New System.Drawing.Size(60, 60)
        Me.btn_VSWR_Refl.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.btn_VSWR_Refl, "VSWR, Reflection loss")
        Me.btn_VSWR_Refl.UseVisualStyleBackColor = True
        '
        'btn_TimeFreq
        '
        Me.btn_TimeFreq.Image = CType(resources.GetObject("btn_TimeFreq.Image"), System.Drawing.Image)
        Me.btn_TimeFreq.Location = New System.Drawing.Point(73, 91)
        Me.btn_TimeFreq.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_TimeFreq.Name = "btn_TimeFreq"
        Me.btn_TimeFreq.Size = New System.Drawing.Size(60, 60)
        Me.btn_TimeFreq.TabIndex = 31
        Me.btn_TimeFreq.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btn_TimeFreq, resources.GetString("btn_TimeFreq.ToolTip"))
        Me.btn_TimeFreq.UseVisualStyleBackColor = True
        '
        'btn_AMtoPM
        '
        Me.btn_AMtoPM.Image = CType(resources.GetObject("btn_AMtoPM.Image"), System.Drawing.Image)
        Me.btn_AMtoPM.Location = New System.Drawing.Point(137, 155)
        Me.btn_AMtoPM.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_AMtoPM.Name = "btn_AMtoPM"
        Me.btn_AMtoPM.Size = New System.Drawing.Size(60, 60)
        Me.btn_AMtoPM.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.btn_AMtoPM, "Calculate the level of AM to PM  conversion in RF Amplifiers")
        Me.btn_AMtoPM.UseVisualStyleBackColor = True
        '
        'txt_IP3calc
        '
        Me.txt_IP3calc.Image = CType(resources.GetObject("txt_IP3calc.Image"), System.Drawing.Image)
        Me.txt_IP3calc.Location = New System.Drawing.Point(73, 27)
        Me.txt_IP3calc.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_IP3calc.Name = "txt_IP3calc"
        Me.txt_IP3calc.Size = New System.Drawing.Size(60, 60)
        Me.txt_IP3calc.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.txt_IP3calc, "Calculate the IP3 (Third Order Intercept Point)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from the power of the fund" &
        "amental frequencies" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and the power of the IM3 products.")
        Me.txt_IP3calc.UseVisualStyleBackColor = True
        '
        'btn_CascadeNG
        '
        Me.btn_CascadeNG.Image = CType(resources.GetObject("btn_CascadeNG.Image"), System.Drawing.Image)
        Me.btn_CascadeNG.Location = New System.Drawing.Point(9, 27)
        Me.btn_CascadeNG.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_CascadeNG.Name = "btn_CascadeNG"
        Me.btn_CascadeNG.Size = New System.Drawing.Size(60, 60)
        Me.btn_CascadeNG.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.btn_CascadeNG, "Calculation of:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Cascaded Gain" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" &
        " Cascaded Noise Figure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Cascaded IP3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- Cascaded P1dB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.btn_CascadeNG.UseVisualStyleBackColor = True
        '
        'btn_Intermod
        '
        Me.btn_Intermod.Image = CType(resources.GetObject("btn_Intermod.Image"), System.Drawing.Image)
        Me.btn_Intermod.Location = New System.Drawing.Point(201, 27)
        Me.btn_Intermod.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Intermod.Name = "btn_Intermod"
        Me.btn_Intermod.Size = New System.Drawing.Size(60, 60)
        Me.btn_Intermod.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.btn_Intermod, "Anlyser to calculate the effect of PIM causing intermod products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in the ups" &
        "link band of a (Mobile Telecom) repeater system, or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "base station.")
        Me.btn_Intermod.UseVisualStyleBackColor = True
        '
        'btn_PlateCap
        '
        Me.btn_PlateCap.Image = CType(resources.GetObject("btn_PlateCap.Image"), System.Drawing.Image)
        Me.btn_PlateCap.Location = New System.Drawing.Point(201, 155)
        Me.btn_PlateCap.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_PlateCap.Name = "btn_PlateCap"
        Me.btn_PlateCap.Size = New System.Drawing.Size(60, 60)
        Me.btn_PlateCap.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.btn_PlateCap, "Multi plate Air Capacitor calculator")
        Me.btn_PlateCap.UseVisualStyleBackColor = True
        '
        'Pict_TopBar
        '
        Me.Pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.Pict_TopBar.Location = New System.Drawing.Point(1, 20)
        Me.Pict_TopBar.Name = "Pict_TopBar"
        Me.Pict_TopBar.Size = New System.Drawing.Size(326, 3)
        Me.Pict_TopBar.TabIndex = 20
        Me.Pict_TopBar.TabStop = False
        '
        'Clc_SWB_GeneralRFFormulas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 244)
        Me.Controls.Add(Me.btn_PlateCap)
        Me.Controls.Add(Me.btn_PCBinductors)
        Me.Controls.Add(Me.btn_IMcalc)
        Me.Controls.Add(Me.btn_Coaxial_Cable)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btn_KTB)
        Me.Controls.Add(Me.btn_Resonance)
        Me.Controls.Add(Me.btn_Reactance)
        Me.Controls.Add(Me.btn_LamdaFreq)
        Me.Controls.Add(Me.btn_VSWR_Refl)
        Me.Controls.Add(Me.btn_TimeFreq)
        Me.Controls.Add(Me.btn_AMtoPM)
        Me.Controls.Add(Me.txt_IP3calc)
        Me.Controls.Add(Me.btn_CascadeNG)
        Me.Controls.Add(Me.btn_Intermod)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Pict_TopBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Clc_SWB_GeneralRFFormulas"
        Me.Text = "General RF Formulas"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Pict_TopBar As PictureBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents btn_Intermod As Button
    Friend WithEvents btn_CascadeNG As Button
    Friend WithEvents txt_IP3calc As Button
    Friend WithEvents btn_AMtoPM As Button
    Friend WithEvents btn_TimeFreq As Button
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents btn_VSWR_Refl As Button
    Friend WithEvents btn_LamdaFreq As Button
    Friend WithEvents btn_Reactance As Button
    Friend WithEvents btn_Resonance As Button
    Friend WithEvents btn_KTB As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents btn_Coaxial_Cable As Button
    Friend WithEvents btn_IMcalc As Button
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents btn_PCBinductors As Button
    Friend WithEvents btn_PlateCap As Button
End Class
