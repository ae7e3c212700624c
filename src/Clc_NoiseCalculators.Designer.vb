<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_NoiseCalculators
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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Clc_NoiseCalculators))
        ToolStripStatusLabel1 = New ToolStripStatusLabel()
        StatusStrip1 = New StatusStrip()
        ToolStripStatusLabel2 = New ToolStripStatusLabel()
        FeedbackToolStripMenuItem = New ToolStripMenuItem()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        FileToolStripMenuItem = New ToolStripMenuItem()
        OnTopToolStripMenuItem = New ToolStripMenuItem()
        MenuStrip1 = New MenuStrip()
        WikipediaToolStripMenuItem = New ToolStripMenuItem()
        ToolTip1 = New ToolTip(components)
        btn_SFDR = New Button()
        btn_EVM = New Button()
        btn_Mbps = New Button()
        btn_RXsens = New Button()
        btn_NoiseKTB = New Button()
        pict_TopBar = New PictureBox()
        StatusStrip1.SuspendLayout()
        MenuStrip1.SuspendLayout()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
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
        StatusStrip1.Location = New Point(0, 91)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.Size = New Size(334, 22)
        StatusStrip1.TabIndex = 36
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
        ' FileToolStripMenuItem
        ' 
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {OnTopToolStripMenuItem, ExitToolStripMenuItem})
        FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        FileToolStripMenuItem.Size = New Size(37, 20)
        FileToolStripMenuItem.Text = "File"
        ' 
        ' OnTopToolStripMenuItem
        ' 
        OnTopToolStripMenuItem.Name = "OnTopToolStripMenuItem"
        OnTopToolStripMenuItem.Size = New Size(112, 22)
        OnTopToolStripMenuItem.Text = "On Top"
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, FeedbackToolStripMenuItem, WikipediaToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(334, 24)
        MenuStrip1.TabIndex = 35
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' WikipediaToolStripMenuItem
        ' 
        WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        WikipediaToolStripMenuItem.Size = New Size(71, 20)
        WikipediaToolStripMenuItem.Text = "Wikipedia"
        ' 
        ' btn_SFDR
        ' 
        btn_SFDR.Image = My.Resources.Resources.SFDR
        btn_SFDR.Location = New Point(260, 28)
        btn_SFDR.Margin = New Padding(2)
        btn_SFDR.Name = "btn_SFDR"
        btn_SFDR.Size = New Size(60, 60)
        btn_SFDR.TabIndex = 42
        ToolTip1.SetToolTip(btn_SFDR, "Butterworth Low Pass")
        btn_SFDR.UseVisualStyleBackColor = True
        ' 
        ' btn_EVM
        ' 
        btn_EVM.Image = CType(resources.GetObject("btn_EVM.Image"), Image)
        btn_EVM.Location = New Point(196, 28)
        btn_EVM.Margin = New Padding(2)
        btn_EVM.Name = "btn_EVM"
        btn_EVM.Size = New Size(60, 60)
        btn_EVM.TabIndex = 41
        ToolTip1.SetToolTip(btn_EVM, "EVM ( Error Vector Magnitude ) versus Signal" & vbCrLf & "to Noise Ratio (SNR) calculator.")
        btn_EVM.UseVisualStyleBackColor = True
        ' 
        ' btn_Mbps
        ' 
        btn_Mbps.Image = CType(resources.GetObject("btn_Mbps.Image"), Image)
        btn_Mbps.Location = New Point(132, 28)
        btn_Mbps.Margin = New Padding(2)
        btn_Mbps.Name = "btn_Mbps"
        btn_Mbps.Size = New Size(60, 60)
        btn_Mbps.TabIndex = 40
        ToolTip1.SetToolTip(btn_Mbps, "Data Througput calculator. Set bandwidth and " & vbCrLf & "SN-ratio to calculate the Mbps through the" & vbCrLf & "channel.")
        btn_Mbps.UseVisualStyleBackColor = True
        ' 
        ' btn_RXsens
        ' 
        btn_RXsens.Image = CType(resources.GetObject("btn_RXsens.Image"), Image)
        btn_RXsens.Location = New Point(68, 28)
        btn_RXsens.Margin = New Padding(2)
        btn_RXsens.Name = "btn_RXsens"
        btn_RXsens.Size = New Size(60, 60)
        btn_RXsens.TabIndex = 39
        ToolTip1.SetToolTip(btn_RXsens, "Noise factor and receiver sensitivity")
        btn_RXsens.UseCompatibleTextRendering = True
        btn_RXsens.UseVisualStyleBackColor = True
        ' 
        ' btn_NoiseKTB
        ' 
        btn_NoiseKTB.Image = CType(resources.GetObject("btn_NoiseKTB.Image"), Image)
        btn_NoiseKTB.Location = New Point(4, 28)
        btn_NoiseKTB.Margin = New Padding(2)
        btn_NoiseKTB.Name = "btn_NoiseKTB"
        btn_NoiseKTB.Size = New Size(60, 60)
        btn_NoiseKTB.TabIndex = 38
        ToolTip1.SetToolTip(btn_NoiseKTB, "Noise factor and noise temperature")
        btn_NoiseKTB.UseVisualStyleBackColor = True
        ' 
        ' pict_TopBar
        ' 
        pict_TopBar.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        pict_TopBar.BackColor = Color.Red
        pict_TopBar.Location = New Point(0, 24)
        pict_TopBar.Name = "pict_TopBar"
        pict_TopBar.Size = New Size(335, 3)
        pict_TopBar.TabIndex = 37
        pict_TopBar.TabStop = False
        ' 
        ' Clc_NoiseCalculators
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(334, 113)
        Controls.Add(btn_SFDR)
        Controls.Add(btn_EVM)
        Controls.Add(btn_Mbps)
        Controls.Add(btn_RXsens)
        Controls.Add(btn_NoiseKTB)
        Controls.Add(StatusStrip1)
        Controls.Add(MenuStrip1)
        Controls.Add(pict_TopBar)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        Name = "Clc_NoiseCalculators"
        Text = "Noise Calculators"
        StatusStrip1.ResumeLayout(False)
        StatusStrip1.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents WikipediaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents btn_NoiseKTB As Button
    Friend WithEvents btn_RXsens As Button
    Friend WithEvents btn_Mbps As Button
    Friend WithEvents btn_EVM As Button
    Friend WithEvents btn_SFDR As Button
End Class
