<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_IFSettingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_IFSettingsForm))
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txt_IF4rejectbw = New System.Windows.Forms.TextBox()
        Me.Group_IF3 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Txt_IF3rejection = New System.Windows.Forms.TextBox()
        Me.Txt_IF3rejectbw = New System.Windows.Forms.TextBox()
        Me.Txt_IF3passbw = New System.Windows.Forms.TextBox()
        Me.Txt_IF3cf = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Txt_IF4rejection = New System.Windows.Forms.TextBox()
        Me.Txt_IF4passbw = New System.Windows.Forms.TextBox()
        Me.Group_IF1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_IF1rejection = New System.Windows.Forms.TextBox()
        Me.Txt_IF1rejectbw = New System.Windows.Forms.TextBox()
        Me.Txt_IF1passbw = New System.Windows.Forms.TextBox()
        Me.Txt_IF1cf = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Group_IF2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt_IF2rejection = New System.Windows.Forms.TextBox()
        Me.Txt_IF2rejectbw = New System.Windows.Forms.TextBox()
        Me.Txt_IF2passbw = New System.Windows.Forms.TextBox()
        Me.Txt_IF2cf = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txt_IF4cf = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Group_IF4 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.pict_TopBar = New System.Windows.Forms.PictureBox()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Group_IF3.SuspendLayout()
        Me.Group_IF1.SuspendLayout()
        Me.Group_IF2.SuspendLayout()
        Me.Group_IF4.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(183, 94)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "dB"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(182, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "MHz"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(183, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "MHz"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(183, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "MHz"
        '
        'Txt_IF4rejectbw
        '
        Me.Txt_IF4rejectbw.Location = New System.Drawing.Point(136, 65)
        Me.Txt_IF4rejectbw.Name = "Txt_IF4rejectbw"
        Me.Txt_IF4rejectbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF4rejectbw.TabIndex = 6
        Me.Txt_IF4rejectbw.Text = "0"
        '
        'Group_IF3
        '
        Me.Group_IF3.Controls.Add(Me.Label25)
        Me.Group_IF3.Controls.Add(Me.Label26)
        Me.Group_IF3.Controls.Add(Me.Label27)
        Me.Group_IF3.Controls.Add(Me.Label28)
        Me.Group_IF3.Controls.Add(Me.Txt_IF3rejection)
        Me.Group_IF3.Controls.Add(Me.Txt_IF3rejectbw)
        Me.Group_IF3.Controls.Add(Me.Txt_IF3passbw)
        Me.Group_IF3.Controls.Add(Me.Txt_IF3cf)
        Me.Group_IF3.Controls.Add(Me.Label29)
        Me.Group_IF3.Controls.Add(Me.Label30)
        Me.Group_IF3.Controls.Add(Me.Label31)
        Me.Group_IF3.Controls.Add(Me.Label32)
        Me.Group_IF3.Location = New System.Drawing.Point(12, 195)
        Me.Group_IF3.Name = "Group_IF3"
        Me.Group_IF3.Size = New System.Drawing.Size(229, 150)
        Me.Group_IF3.TabIndex = 23
        Me.Group_IF3.TabStop = False
        Me.Group_IF3.Text = "IF filter 3"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(183, 94)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 13)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "dB"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(182, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "MHz"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(183, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 13)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "MHz"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(183, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "MHz"
        '
        'Txt_IF3rejection
        '
        Me.Txt_IF3rejection.Location = New System.Drawing.Point(136, 90)
        Me.Txt_IF3rejection.Name = "Txt_IF3rejection"
        Me.Txt_IF3rejection.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF3rejection.TabIndex = 7
        Me.Txt_IF3rejection.Text = "0"
        '
        'Txt_IF3rejectbw
        '
        Me.Txt_IF3rejectbw.Location = New System.Drawing.Point(136, 65)
        Me.Txt_IF3rejectbw.Name = "Txt_IF3rejectbw"
        Me.Txt_IF3rejectbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF3rejectbw.TabIndex = 6
        Me.Txt_IF3rejectbw.Text = "0"
        '
        'Txt_IF3passbw
        '
        Me.Txt_IF3passbw.Location = New System.Drawing.Point(136, 40)
        Me.Txt_IF3passbw.Name = "Txt_IF3passbw"
        Me.Txt_IF3passbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF3passbw.TabIndex = 5
        Me.Txt_IF3passbw.Text = "0"
        '
        'Txt_IF3cf
        '
        Me.Txt_IF3cf.Location = New System.Drawing.Point(136, 16)
        Me.Txt_IF3cf.Name = "Txt_IF3cf"
        Me.Txt_IF3cf.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF3cf.TabIndex = 4
        Me.Txt_IF3cf.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 93)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Rejection"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(129, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Reject Band width (RBW)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Pass Band width (PBW)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(113, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Center Frequency (CF)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Magenta
        Me.Label36.Location = New System.Drawing.Point(504, 79)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(52, 13)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Rejection"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(600, 232)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 13)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "RBW"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(600, 78)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "PBW"
        '
        'Txt_IF4rejection
        '
        Me.Txt_IF4rejection.Location = New System.Drawing.Point(136, 90)
        Me.Txt_IF4rejection.Name = "Txt_IF4rejection"
        Me.Txt_IF4rejection.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF4rejection.TabIndex = 7
        Me.Txt_IF4rejection.Text = "0"
        '
        'Txt_IF4passbw
        '
        Me.Txt_IF4passbw.Location = New System.Drawing.Point(136, 40)
        Me.Txt_IF4passbw.Name = "Txt_IF4passbw"
        Me.Txt_IF4passbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF4passbw.TabIndex = 5
        Me.Txt_IF4passbw.Text = "0"
        '
        'Group_IF1
        '
        Me.Group_IF1.Controls.Add(Me.Label8)
        Me.Group_IF1.Controls.Add(Me.Label7)
        Me.Group_IF1.Controls.Add(Me.Label6)
        Me.Group_IF1.Controls.Add(Me.Label5)
        Me.Group_IF1.Controls.Add(Me.Txt_IF1rejection)
        Me.Group_IF1.Controls.Add(Me.Txt_IF1rejectbw)
        Me.Group_IF1.Controls.Add(Me.Txt_IF1passbw)
        Me.Group_IF1.Controls.Add(Me.Txt_IF1cf)
        Me.Group_IF1.Controls.Add(Me.Label4)
        Me.Group_IF1.Controls.Add(Me.Label3)
        Me.Group_IF1.Controls.Add(Me.Label2)
        Me.Group_IF1.Controls.Add(Me.Label1)
        Me.Group_IF1.Location = New System.Drawing.Point(12, 42)
        Me.Group_IF1.Name = "Group_IF1"
        Me.Group_IF1.Size = New System.Drawing.Size(229, 150)
        Me.Group_IF1.TabIndex = 20
        Me.Group_IF1.TabStop = False
        Me.Group_IF1.Text = "IF filter 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(183, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "dB"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(182, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "MHz"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(183, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "MHz"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(183, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "MHz"
        '
        'Txt_IF1rejection
        '
        Me.Txt_IF1rejection.Location = New System.Drawing.Point(136, 90)
        Me.Txt_IF1rejection.Name = "Txt_IF1rejection"
        Me.Txt_IF1rejection.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF1rejection.TabIndex = 7
        Me.Txt_IF1rejection.Text = "0"
        '
        'Txt_IF1rejectbw
        '
        Me.Txt_IF1rejectbw.Location = New System.Drawing.Point(136, 65)
        Me.Txt_IF1rejectbw.Name = "Txt_IF1rejectbw"
        Me.Txt_IF1rejectbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF1rejectbw.TabIndex = 6
        Me.Txt_IF1rejectbw.Text = "0"
        '
        'Txt_IF1passbw
        '
        Me.Txt_IF1passbw.Location = New System.Drawing.Point(136, 40)
        Me.Txt_IF1passbw.Name = "Txt_IF1passbw"
        Me.Txt_IF1passbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF1passbw.TabIndex = 5
        Me.Txt_IF1passbw.Text = "0"
        '
        'Txt_IF1cf
        '
        Me.Txt_IF1cf.Location = New System.Drawing.Point(136, 16)
        Me.Txt_IF1cf.Name = "Txt_IF1cf"
        Me.Txt_IF1cf.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF1cf.TabIndex = 4
        Me.Txt_IF1cf.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Rejection"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Reject Band width (RBW)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Pass Band width (PBW)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Center Frequency (CF)"
        '
        'Group_IF2
        '
        Me.Group_IF2.Controls.Add(Me.Label9)
        Me.Group_IF2.Controls.Add(Me.Label10)
        Me.Group_IF2.Controls.Add(Me.Label11)
        Me.Group_IF2.Controls.Add(Me.Label12)
        Me.Group_IF2.Controls.Add(Me.Txt_IF2rejection)
        Me.Group_IF2.Controls.Add(Me.Txt_IF2rejectbw)
        Me.Group_IF2.Controls.Add(Me.Txt_IF2passbw)
        Me.Group_IF2.Controls.Add(Me.Txt_IF2cf)
        Me.Group_IF2.Controls.Add(Me.Label13)
        Me.Group_IF2.Controls.Add(Me.Label14)
        Me.Group_IF2.Controls.Add(Me.Label15)
        Me.Group_IF2.Controls.Add(Me.Label16)
        Me.Group_IF2.Location = New System.Drawing.Point(247, 44)
        Me.Group_IF2.Name = "Group_IF2"
        Me.Group_IF2.Size = New System.Drawing.Size(229, 150)
        Me.Group_IF2.TabIndex = 22
        Me.Group_IF2.TabStop = False
        Me.Group_IF2.Text = "IF filter 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(183, 94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "dB"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(182, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "MHz"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(183, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "MHz"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(183, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "MHz"
        '
        'Txt_IF2rejection
        '
        Me.Txt_IF2rejection.Location = New System.Drawing.Point(136, 90)
        Me.Txt_IF2rejection.Name = "Txt_IF2rejection"
        Me.Txt_IF2rejection.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF2rejection.TabIndex = 7
        Me.Txt_IF2rejection.Text = "0"
        '
        'Txt_IF2rejectbw
        '
        Me.Txt_IF2rejectbw.Location = New System.Drawing.Point(136, 65)
        Me.Txt_IF2rejectbw.Name = "Txt_IF2rejectbw"
        Me.Txt_IF2rejectbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF2rejectbw.TabIndex = 6
        Me.Txt_IF2rejectbw.Text = "0"
        '
        'Txt_IF2passbw
        '
        Me.Txt_IF2passbw.Location = New System.Drawing.Point(136, 40)
        Me.Txt_IF2passbw.Name = "Txt_IF2passbw"
        Me.Txt_IF2passbw.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF2passbw.TabIndex = 5
        Me.Txt_IF2passbw.Text = "0"
        '
        'Txt_IF2cf
        '
        Me.Txt_IF2cf.Location = New System.Drawing.Point(136, 16)
        Me.Txt_IF2cf.Name = "Txt_IF2cf"
        Me.Txt_IF2cf.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF2cf.TabIndex = 4
        Me.Txt_IF2cf.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Rejection"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(129, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Reject Band width (RBW)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Pass Band width (PBW)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Center Frequency (CF)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 349)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Save and close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txt_IF4cf
        '
        Me.Txt_IF4cf.Location = New System.Drawing.Point(136, 16)
        Me.Txt_IF4cf.Name = "Txt_IF4cf"
        Me.Txt_IF4cf.Size = New System.Drawing.Size(45, 20)
        Me.Txt_IF4cf.TabIndex = 4
        Me.Txt_IF4cf.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Rejection"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 68)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(129, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Reject Band width (RBW)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 43)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Pass Band width (PBW)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(113, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Center Frequency (CF)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(620, 178)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 13)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "CF"
        '
        'Group_IF4
        '
        Me.Group_IF4.Controls.Add(Me.Label17)
        Me.Group_IF4.Controls.Add(Me.Label18)
        Me.Group_IF4.Controls.Add(Me.Label19)
        Me.Group_IF4.Controls.Add(Me.Label20)
        Me.Group_IF4.Controls.Add(Me.Txt_IF4rejection)
        Me.Group_IF4.Controls.Add(Me.Txt_IF4rejectbw)
        Me.Group_IF4.Controls.Add(Me.Txt_IF4passbw)
        Me.Group_IF4.Controls.Add(Me.Txt_IF4cf)
        Me.Group_IF4.Controls.Add(Me.Label21)
        Me.Group_IF4.Controls.Add(Me.Label22)
        Me.Group_IF4.Controls.Add(Me.Label23)
        Me.Group_IF4.Controls.Add(Me.Label24)
        Me.Group_IF4.Location = New System.Drawing.Point(247, 194)
        Me.Group_IF4.Name = "Group_IF4"
        Me.Group_IF4.Size = New System.Drawing.Size(229, 150)
        Me.Group_IF4.TabIndex = 24
        Me.Group_IF4.TabStop = False
        Me.Group_IF4.Text = "IF filter 4"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.FeedbackToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(781, 24)
        Me.MenuStrip2.TabIndex = 31
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(93, 22)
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
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 376)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(781, 22)
        Me.StatusStrip1.TabIndex = 30
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'pict_TopBar
        '
        Me.pict_TopBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pict_TopBar.BackColor = System.Drawing.Color.Red
        Me.pict_TopBar.Location = New System.Drawing.Point(0, 20)
        Me.pict_TopBar.Name = "pict_TopBar"
        Me.pict_TopBar.Size = New System.Drawing.Size(782, 3)
        Me.pict_TopBar.TabIndex = 32
        Me.pict_TopBar.TabStop = False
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
        'Clc_IFSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 398)
        Me.Controls.Add(Me.pict_TopBar)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Group_IF3)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Group_IF1)
        Me.Controls.Add(Me.Group_IF2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Group_IF4)
        Me.Controls.Add(Me.MenuStrip2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Clc_IFSettingsForm"
        Me.Text = "IF Settings"
        Me.Group_IF3.ResumeLayout(False)
        Me.Group_IF3.PerformLayout()
        Me.Group_IF1.ResumeLayout(False)
        Me.Group_IF1.PerformLayout()
        Me.Group_IF2.ResumeLayout(False)
        Me.Group_IF2.PerformLayout()
        Me.Group_IF4.ResumeLayout(False)
        Me.Group_IF4.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.pict_TopBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Txt_IF4rejectbw As System.Windows.Forms.TextBox
    Friend WithEvents Group_IF3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Txt_IF3rejection As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF3rejectbw As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF3passbw As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF3cf As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Txt_IF4rejection As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF4passbw As System.Windows.Forms.TextBox
    Friend WithEvents Group_IF1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt_IF1rejection As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF1rejectbw As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF1passbw As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF1cf As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Group_IF2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt_IF2rejection As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF2rejectbw As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF2passbw As System.Windows.Forms.TextBox
    Friend WithEvents Txt_IF2cf As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txt_IF4cf As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Group_IF4 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents pict_TopBar As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel

End Class
