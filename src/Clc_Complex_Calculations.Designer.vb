<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clc_Complex_Calculations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clc_Complex_Calculations))
        MenuStrip1 = New MenuStrip()
        FileToolStripMenuItem = New ToolStripMenuItem()
        OnTopToolStripMenuItem = New ToolStripMenuItem()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        FeedbackToolStripMenuItem = New ToolStripMenuItem()
        HelpToolStripMenuItem = New ToolStripMenuItem()
        StatusStrip1 = New StatusStrip()
        ToolStripStatusLabel1 = New ToolStripStatusLabel()
        ToolStripStatusLabel2 = New ToolStripStatusLabel()
        Label1 = New Label()
        Label2 = New Label()
        txt_RealA = New TextBox()
        txt_RealB = New TextBox()
        txt_ImagB = New TextBox()
        txt_ImagA = New TextBox()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        GroupBox1 = New GroupBox()
        btn_Divide = New Button()
        btn_Multiply = New Button()
        btn_Subtract = New Button()
        btn_Add = New Button()
        Label7 = New Label()
        txt_ResultImag = New TextBox()
        txt_ResultReal = New TextBox()
        Label8 = New Label()
        GroupBox2 = New GroupBox()
        GroupBox4 = New GroupBox()
        Label9 = New Label()
        Label12 = New Label()
        Label13 = New Label()
        Label28 = New Label()
        Label29 = New Label()
        Label30 = New Label()
        txt_CosR = New TextBox()
        txt_CosA = New TextBox()
        txt_CosB = New TextBox()
        Label24 = New Label()
        Label25 = New Label()
        Label26 = New Label()
        txt_PolarRealA = New TextBox()
        txt_PolarRealB = New TextBox()
        txt_SinR = New TextBox()
        txt_SinA = New TextBox()
        txt_PolarRealR = New TextBox()
        txt_SinB = New TextBox()
        Label16 = New Label()
        GroupBox5 = New GroupBox()
        txt_MagnA = New TextBox()
        Label19 = New Label()
        txt_MagnB = New TextBox()
        txt_AngleR = New TextBox()
        txt_AngleA = New TextBox()
        txt_MagnR = New TextBox()
        txt_AngleB = New TextBox()
        Label20 = New Label()
        Label21 = New Label()
        Label22 = New Label()
        Label23 = New Label()
        GroupBox3 = New GroupBox()
        Label17 = New Label()
        Label15 = New Label()
        Label14 = New Label()
        txt_MagnAexp = New TextBox()
        txt_MagnBexp = New TextBox()
        txt_AngleRexp = New TextBox()
        txt_AngleAexp = New TextBox()
        txt_MagnRexp = New TextBox()
        txt_AngleBexp = New TextBox()
        Label10 = New Label()
        Label11 = New Label()
        ToolTip1 = New ToolTip(components)
        PictureBox2 = New PictureBox()
        pict_TopBar = New PictureBox()
        YouTubeToolStripMenuItem = New ToolStripMenuItem()
        MenuStrip1.SuspendLayout()
        StatusStrip1.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        GroupBox4.SuspendLayout()
        GroupBox5.SuspendLayout()
        GroupBox3.SuspendLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, FeedbackToolStripMenuItem, HelpToolStripMenuItem, YouTubeToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(701, 24)
        MenuStrip1.TabIndex = 0
        MenuStrip1.Text = "MenuStrip1"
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
        ' ExitToolStripMenuItem
        ' 
        ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        ExitToolStripMenuItem.Size = New Size(112, 22)
        ExitToolStripMenuItem.Text = "Exit"
        ' 
        ' FeedbackToolStripMenuItem
        ' 
        FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        FeedbackToolStripMenuItem.Size = New Size(69, 20)
        FeedbackToolStripMenuItem.Text = "Feedback"
        ' 
        ' HelpToolStripMenuItem
        ' 
        HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        HelpToolStripMenuItem.Size = New Size(44, 20)
        HelpToolStripMenuItem.Text = "Help"
        ' 
        ' StatusStrip1
        ' 
        StatusStrip1.Items.AddRange(New ToolStripItem() {ToolStripStatusLabel1, ToolStripStatusLabel2})
        StatusStrip1.Location = New Point(0, 266)
        StatusStrip1.Name = "StatusStrip1"
        StatusStrip1.Size = New Size(701, 22)
        StatusStrip1.TabIndex = 1
        StatusStrip1.Text = "StatusStrip1"
        ' 
        ' ToolStripStatusLabel1
        ' 
        ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        ToolStripStatusLabel1.Size = New Size(119, 17)
        ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        ' 
        ' ToolStripStatusLabel2
        ' 
        ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        ToolStripStatusLabel2.Size = New Size(119, 17)
        ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(6, 54)
        Label1.Name = "Label1"
        Label1.Size = New Size(14, 13)
        Label1.TabIndex = 18
        Label1.Text = "A"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(6, 89)
        Label2.Name = "Label2"
        Label2.Size = New Size(14, 13)
        Label2.TabIndex = 19
        Label2.Text = "B"
        ' 
        ' txt_RealA
        ' 
        txt_RealA.Location = New Point(19, 50)
        txt_RealA.Name = "txt_RealA"
        txt_RealA.Size = New Size(44, 20)
        txt_RealA.TabIndex = 20
        txt_RealA.Text = "14"
        txt_RealA.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_RealA, "Enter the real part here")
        ' 
        ' txt_RealB
        ' 
        txt_RealB.Location = New Point(19, 85)
        txt_RealB.Name = "txt_RealB"
        txt_RealB.Size = New Size(44, 20)
        txt_RealB.TabIndex = 21
        txt_RealB.Text = "22"
        txt_RealB.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_RealB, "Enter the real part here")
        ' 
        ' txt_ImagB
        ' 
        txt_ImagB.Location = New Point(78, 85)
        txt_ImagB.Name = "txt_ImagB"
        txt_ImagB.Size = New Size(44, 20)
        txt_ImagB.TabIndex = 23
        txt_ImagB.Text = "4"
        txt_ImagB.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_ImagB, "Enter the imaginairy part here")
        ' 
        ' txt_ImagA
        ' 
        txt_ImagA.Location = New Point(78, 50)
        txt_ImagA.Name = "txt_ImagA"
        txt_ImagA.Size = New Size(44, 20)
        txt_ImagA.TabIndex = 22
        txt_ImagA.Text = "5"
        txt_ImagA.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_ImagA, "Enter the imaginairy part here")
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.Location = New Point(84, 30)
        Label3.Name = "Label3"
        Label3.Size = New Size(34, 13)
        Label3.TabIndex = 24
        Label3.Text = "Imag"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.Location = New Point(24, 30)
        Label4.Name = "Label4"
        Label4.Size = New Size(33, 13)
        Label4.TabIndex = 25
        Label4.Text = "Real"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(71, 89)
        Label5.Name = "Label5"
        Label5.Size = New Size(9, 13)
        Label5.TabIndex = 27
        Label5.Text = "j"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(71, 53)
        Label6.Name = "Label6"
        Label6.Size = New Size(9, 13)
        Label6.TabIndex = 26
        Label6.Text = "j"
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(btn_Divide)
        GroupBox1.Controls.Add(btn_Multiply)
        GroupBox1.Controls.Add(btn_Subtract)
        GroupBox1.Controls.Add(btn_Add)
        GroupBox1.Location = New Point(9, 203)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(379, 55)
        GroupBox1.TabIndex = 28
        GroupBox1.TabStop = False
        GroupBox1.Text = "Operations"
        ' 
        ' btn_Divide
        ' 
        btn_Divide.Location = New Point(298, 19)
        btn_Divide.Name = "btn_Divide"
        btn_Divide.Size = New Size(71, 23)
        btn_Divide.TabIndex = 32
        btn_Divide.Text = "R = A / B"
        btn_Divide.UseVisualStyleBackColor = True
        ' 
        ' btn_Multiply
        ' 
        btn_Multiply.Location = New Point(119, 19)
        btn_Multiply.Name = "btn_Multiply"
        btn_Multiply.Size = New Size(71, 23)
        btn_Multiply.TabIndex = 31
        btn_Multiply.Text = "R = A x B"
        btn_Multiply.UseVisualStyleBackColor = True
        ' 
        ' btn_Subtract
        ' 
        btn_Subtract.Location = New Point(207, 19)
        btn_Subtract.Name = "btn_Subtract"
        btn_Subtract.Size = New Size(71, 23)
        btn_Subtract.TabIndex = 30
        btn_Subtract.Text = "R = A - B"
        btn_Subtract.UseVisualStyleBackColor = True
        ' 
        ' btn_Add
        ' 
        btn_Add.Location = New Point(28, 19)
        btn_Add.Name = "btn_Add"
        btn_Add.Size = New Size(71, 23)
        btn_Add.TabIndex = 29
        btn_Add.Text = "R = A + B"
        btn_Add.UseVisualStyleBackColor = True
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(71, 124)
        Label7.Name = "Label7"
        Label7.Size = New Size(9, 13)
        Label7.TabIndex = 32
        Label7.Text = "j"
        ' 
        ' txt_ResultImag
        ' 
        txt_ResultImag.Location = New Point(78, 120)
        txt_ResultImag.Name = "txt_ResultImag"
        txt_ResultImag.Size = New Size(44, 20)
        txt_ResultImag.TabIndex = 31
        txt_ResultImag.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_ResultImag, "Enter the imaginairy part here")
        ' 
        ' txt_ResultReal
        ' 
        txt_ResultReal.Location = New Point(19, 120)
        txt_ResultReal.Name = "txt_ResultReal"
        txt_ResultReal.Size = New Size(44, 20)
        txt_ResultReal.TabIndex = 30
        txt_ResultReal.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_ResultReal, "Enter the real part here")
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(5, 124)
        Label8.Name = "Label8"
        Label8.Size = New Size(15, 13)
        Label8.TabIndex = 29
        Label8.Text = "R"
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(txt_RealA)
        GroupBox2.Controls.Add(Label7)
        GroupBox2.Controls.Add(txt_RealB)
        GroupBox2.Controls.Add(txt_ResultImag)
        GroupBox2.Controls.Add(Label8)
        GroupBox2.Controls.Add(txt_ImagA)
        GroupBox2.Controls.Add(txt_ResultReal)
        GroupBox2.Controls.Add(Label2)
        GroupBox2.Controls.Add(Label1)
        GroupBox2.Controls.Add(txt_ImagB)
        GroupBox2.Controls.Add(Label3)
        GroupBox2.Controls.Add(Label4)
        GroupBox2.Controls.Add(Label5)
        GroupBox2.Controls.Add(Label6)
        GroupBox2.Location = New Point(9, 38)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(139, 159)
        GroupBox2.TabIndex = 33
        GroupBox2.TabStop = False
        GroupBox2.Text = "Cartesian"
        ' 
        ' GroupBox4
        ' 
        GroupBox4.Controls.Add(Label9)
        GroupBox4.Controls.Add(Label12)
        GroupBox4.Controls.Add(Label13)
        GroupBox4.Controls.Add(Label28)
        GroupBox4.Controls.Add(Label29)
        GroupBox4.Controls.Add(Label30)
        GroupBox4.Controls.Add(txt_CosR)
        GroupBox4.Controls.Add(txt_CosA)
        GroupBox4.Controls.Add(txt_CosB)
        GroupBox4.Controls.Add(Label24)
        GroupBox4.Controls.Add(Label25)
        GroupBox4.Controls.Add(Label26)
        GroupBox4.Controls.Add(txt_PolarRealA)
        GroupBox4.Controls.Add(txt_PolarRealB)
        GroupBox4.Controls.Add(txt_SinR)
        GroupBox4.Controls.Add(txt_SinA)
        GroupBox4.Controls.Add(txt_PolarRealR)
        GroupBox4.Controls.Add(txt_SinB)
        GroupBox4.Controls.Add(Label16)
        GroupBox4.Location = New Point(455, 38)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New Size(240, 159)
        GroupBox4.TabIndex = 35
        GroupBox4.TabStop = False
        GroupBox4.Text = "Polar form"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(145, 125)
        Label9.Name = "Label9"
        Label9.Size = New Size(13, 13)
        Label9.TabIndex = 45
        Label9.Text = "+"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(145, 90)
        Label12.Name = "Label12"
        Label12.Size = New Size(13, 13)
        Label12.TabIndex = 44
        Label12.Text = "+"
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New Point(145, 54)
        Label13.Name = "Label13"
        Label13.Size = New Size(13, 13)
        Label13.TabIndex = 43
        Label13.Text = "+"
        ' 
        ' Label28
        ' 
        Label28.AutoSize = True
        Label28.Location = New Point(226, 125)
        Label28.Name = "Label28"
        Label28.Size = New Size(10, 13)
        Label28.TabIndex = 42
        Label28.Text = ")"
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.Location = New Point(226, 90)
        Label29.Name = "Label29"
        Label29.Size = New Size(10, 13)
        Label29.TabIndex = 41
        Label29.Text = ")"
        ' 
        ' Label30
        ' 
        Label30.AutoSize = True
        Label30.Location = New Point(226, 54)
        Label30.Name = "Label30"
        Label30.Size = New Size(10, 13)
        Label30.TabIndex = 40
        Label30.Text = ")"
        ' 
        ' txt_CosR
        ' 
        txt_CosR.Location = New Point(76, 121)
        txt_CosR.Name = "txt_CosR"
        txt_CosR.Size = New Size(66, 20)
        txt_CosR.TabIndex = 39
        txt_CosR.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_CosA
        ' 
        txt_CosA.Location = New Point(76, 51)
        txt_CosA.Name = "txt_CosA"
        txt_CosA.Size = New Size(66, 20)
        txt_CosA.TabIndex = 36
        txt_CosA.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_CosB
        ' 
        txt_CosB.Location = New Point(76, 86)
        txt_CosB.Name = "txt_CosB"
        txt_CosB.Size = New Size(66, 20)
        txt_CosB.TabIndex = 37
        txt_CosB.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.Location = New Point(56, 124)
        Label24.Name = "Label24"
        Label24.Size = New Size(20, 13)
        Label24.TabIndex = 35
        Label24.Text = "X ("
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.Location = New Point(56, 89)
        Label25.Name = "Label25"
        Label25.Size = New Size(20, 13)
        Label25.TabIndex = 34
        Label25.Text = "X ("
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.Location = New Point(57, 53)
        Label26.Name = "Label26"
        Label26.Size = New Size(20, 13)
        Label26.TabIndex = 33
        Label26.Text = "X ("
        ' 
        ' txt_PolarRealA
        ' 
        txt_PolarRealA.Location = New Point(10, 50)
        txt_PolarRealA.Name = "txt_PolarRealA"
        txt_PolarRealA.Size = New Size(44, 20)
        txt_PolarRealA.TabIndex = 20
        txt_PolarRealA.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_PolarRealB
        ' 
        txt_PolarRealB.Location = New Point(10, 85)
        txt_PolarRealB.Name = "txt_PolarRealB"
        txt_PolarRealB.Size = New Size(44, 20)
        txt_PolarRealB.TabIndex = 21
        txt_PolarRealB.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_SinR
        ' 
        txt_SinR.Location = New Point(158, 121)
        txt_SinR.Name = "txt_SinR"
        txt_SinR.Size = New Size(66, 20)
        txt_SinR.TabIndex = 31
        txt_SinR.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_SinA
        ' 
        txt_SinA.Location = New Point(158, 51)
        txt_SinA.Name = "txt_SinA"
        txt_SinA.Size = New Size(66, 20)
        txt_SinA.TabIndex = 22
        txt_SinA.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_PolarRealR
        ' 
        txt_PolarRealR.Location = New Point(10, 120)
        txt_PolarRealR.Name = "txt_PolarRealR"
        txt_PolarRealR.Size = New Size(44, 20)
        txt_PolarRealR.TabIndex = 30
        txt_PolarRealR.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_SinB
        ' 
        txt_SinB.Location = New Point(158, 86)
        txt_SinB.Name = "txt_SinB"
        txt_SinB.Size = New Size(66, 20)
        txt_SinB.TabIndex = 23
        txt_SinB.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label16.Location = New Point(15, 30)
        Label16.Name = "Label16"
        Label16.Size = New Size(33, 13)
        Label16.TabIndex = 25
        Label16.Text = "Real"
        ' 
        ' GroupBox5
        ' 
        GroupBox5.Controls.Add(txt_MagnA)
        GroupBox5.Controls.Add(Label19)
        GroupBox5.Controls.Add(txt_MagnB)
        GroupBox5.Controls.Add(txt_AngleR)
        GroupBox5.Controls.Add(txt_AngleA)
        GroupBox5.Controls.Add(txt_MagnR)
        GroupBox5.Controls.Add(txt_AngleB)
        GroupBox5.Controls.Add(Label20)
        GroupBox5.Controls.Add(Label21)
        GroupBox5.Controls.Add(Label22)
        GroupBox5.Controls.Add(Label23)
        GroupBox5.Location = New Point(165, 38)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(139, 159)
        GroupBox5.TabIndex = 36
        GroupBox5.TabStop = False
        GroupBox5.Text = "Polar coordinates"
        ' 
        ' txt_MagnA
        ' 
        txt_MagnA.Location = New Point(10, 50)
        txt_MagnA.Name = "txt_MagnA"
        txt_MagnA.Size = New Size(44, 20)
        txt_MagnA.TabIndex = 20
        txt_MagnA.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_MagnA, "The result of SQRT(Re^2 + Im^2)")
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Location = New Point(66, 124)
        Label19.Name = "Label19"
        Label19.Size = New Size(9, 13)
        Label19.TabIndex = 32
        Label19.Text = "j"
        ' 
        ' txt_MagnB
        ' 
        txt_MagnB.Location = New Point(10, 85)
        txt_MagnB.Name = "txt_MagnB"
        txt_MagnB.Size = New Size(44, 20)
        txt_MagnB.TabIndex = 21
        txt_MagnB.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_MagnB, "The result of SQRT(Re^2 + Im^2)")
        ' 
        ' txt_AngleR
        ' 
        txt_AngleR.Location = New Point(78, 120)
        txt_AngleR.Name = "txt_AngleR"
        txt_AngleR.Size = New Size(44, 20)
        txt_AngleR.TabIndex = 31
        txt_AngleR.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_AngleR, "The result of ATAN(Im/Re). If Re<0 then 180 degr subtracted.")
        ' 
        ' txt_AngleA
        ' 
        txt_AngleA.Location = New Point(78, 50)
        txt_AngleA.Name = "txt_AngleA"
        txt_AngleA.Size = New Size(44, 20)
        txt_AngleA.TabIndex = 22
        txt_AngleA.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_AngleA, "The result of ATAN(Im/Re). If Re<0 then 180 degr subtracted.")
        ' 
        ' txt_MagnR
        ' 
        txt_MagnR.Location = New Point(10, 120)
        txt_MagnR.Name = "txt_MagnR"
        txt_MagnR.Size = New Size(44, 20)
        txt_MagnR.TabIndex = 30
        txt_MagnR.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_MagnR, "The result of SQRT(Re^2 + Im^2)")
        ' 
        ' txt_AngleB
        ' 
        txt_AngleB.Location = New Point(78, 85)
        txt_AngleB.Name = "txt_AngleB"
        txt_AngleB.Size = New Size(44, 20)
        txt_AngleB.TabIndex = 23
        txt_AngleB.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_AngleB, "The result of ATAN(Im/Re). If Re<0 then 180 degr subtracted.")
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label20.Location = New Point(84, 30)
        Label20.Name = "Label20"
        Label20.Size = New Size(39, 13)
        Label20.TabIndex = 24
        Label20.Text = "Angle"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label21.Location = New Point(15, 30)
        Label21.Name = "Label21"
        Label21.Size = New Size(42, 13)
        Label21.TabIndex = 25
        Label21.Text = "Magn."
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.Location = New Point(66, 89)
        Label22.Name = "Label22"
        Label22.Size = New Size(9, 13)
        Label22.TabIndex = 27
        Label22.Text = "j"
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.Location = New Point(66, 53)
        Label23.Name = "Label23"
        Label23.Size = New Size(9, 13)
        Label23.TabIndex = 26
        Label23.Text = "j"
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Label17)
        GroupBox3.Controls.Add(Label15)
        GroupBox3.Controls.Add(Label14)
        GroupBox3.Controls.Add(txt_MagnAexp)
        GroupBox3.Controls.Add(txt_MagnBexp)
        GroupBox3.Controls.Add(txt_AngleRexp)
        GroupBox3.Controls.Add(txt_AngleAexp)
        GroupBox3.Controls.Add(txt_MagnRexp)
        GroupBox3.Controls.Add(txt_AngleBexp)
        GroupBox3.Controls.Add(Label10)
        GroupBox3.Controls.Add(Label11)
        GroupBox3.Location = New Point(310, 38)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(139, 159)
        GroupBox3.TabIndex = 37
        GroupBox3.TabStop = False
        GroupBox3.Text = "Exponential"
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Location = New Point(64, 124)
        Label17.Name = "Label17"
        Label17.Size = New Size(19, 13)
        Label17.TabIndex = 40
        Label17.Text = "e^"
        Label17.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Location = New Point(64, 89)
        Label15.Name = "Label15"
        Label15.Size = New Size(19, 13)
        Label15.TabIndex = 39
        Label15.Text = "e^"
        Label15.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Location = New Point(64, 54)
        Label14.Name = "Label14"
        Label14.Size = New Size(19, 13)
        Label14.TabIndex = 38
        Label14.Text = "e^"
        Label14.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' txt_MagnAexp
        ' 
        txt_MagnAexp.Location = New Point(10, 50)
        txt_MagnAexp.Name = "txt_MagnAexp"
        txt_MagnAexp.Size = New Size(44, 20)
        txt_MagnAexp.TabIndex = 20
        txt_MagnAexp.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_MagnAexp, "The result of SQRT(Re^2 + Im^2)")
        ' 
        ' txt_MagnBexp
        ' 
        txt_MagnBexp.Location = New Point(10, 85)
        txt_MagnBexp.Name = "txt_MagnBexp"
        txt_MagnBexp.Size = New Size(44, 20)
        txt_MagnBexp.TabIndex = 21
        txt_MagnBexp.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_MagnBexp, "The result of SQRT(Re^2 + Im^2)")
        ' 
        ' txt_AngleRexp
        ' 
        txt_AngleRexp.Location = New Point(85, 120)
        txt_AngleRexp.Name = "txt_AngleRexp"
        txt_AngleRexp.Size = New Size(44, 20)
        txt_AngleRexp.TabIndex = 31
        txt_AngleRexp.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_AngleAexp
        ' 
        txt_AngleAexp.Location = New Point(85, 50)
        txt_AngleAexp.Name = "txt_AngleAexp"
        txt_AngleAexp.Size = New Size(44, 20)
        txt_AngleAexp.TabIndex = 22
        txt_AngleAexp.TextAlign = HorizontalAlignment.Right
        ' 
        ' txt_MagnRexp
        ' 
        txt_MagnRexp.Location = New Point(10, 120)
        txt_MagnRexp.Name = "txt_MagnRexp"
        txt_MagnRexp.Size = New Size(44, 20)
        txt_MagnRexp.TabIndex = 30
        txt_MagnRexp.TextAlign = HorizontalAlignment.Right
        ToolTip1.SetToolTip(txt_MagnRexp, "The result of SQRT(Re^2 + Im^2)")
        ' 
        ' txt_AngleBexp
        ' 
        txt_AngleBexp.Location = New Point(85, 85)
        txt_AngleBexp.Name = "txt_AngleBexp"
        txt_AngleBexp.Size = New Size(44, 20)
        txt_AngleBexp.TabIndex = 23
        txt_AngleBexp.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label10.Location = New Point(91, 30)
        Label10.Name = "Label10"
        Label10.Size = New Size(39, 13)
        Label10.TabIndex = 24
        Label10.Text = "Angle"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label11.Location = New Point(15, 30)
        Label11.Name = "Label11"
        Label11.Size = New Size(42, 13)
        Label11.TabIndex = 25
        Label11.Text = "Magn."
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Location = New Point(526, 241)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(8, 8)
        PictureBox2.TabIndex = 38
        PictureBox2.TabStop = False
        ' 
        ' pict_TopBar
        ' 
        pict_TopBar.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        pict_TopBar.BackColor = Color.Red
        pict_TopBar.Location = New Point(0, 20)
        pict_TopBar.Name = "pict_TopBar"
        pict_TopBar.Size = New Size(702, 3)
        pict_TopBar.TabIndex = 17
        pict_TopBar.TabStop = False
        ' 
        ' YouTubeToolStripMenuItem
        ' 
        YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        YouTubeToolStripMenuItem.Size = New Size(65, 20)
        YouTubeToolStripMenuItem.Text = "YouTube"
        ' 
        ' Clc_Complex_Calculations
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(701, 288)
        Controls.Add(PictureBox2)
        Controls.Add(GroupBox3)
        Controls.Add(GroupBox5)
        Controls.Add(GroupBox4)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox1)
        Controls.Add(pict_TopBar)
        Controls.Add(StatusStrip1)
        Controls.Add(MenuStrip1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MainMenuStrip = MenuStrip1
        MaximizeBox = False
        Name = "Clc_Complex_Calculations"
        Text = "Complex Calculations"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        StatusStrip1.ResumeLayout(False)
        StatusStrip1.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(pict_TopBar, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents pict_TopBar As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_RealA As TextBox
    Friend WithEvents txt_RealB As TextBox
    Friend WithEvents txt_ImagB As TextBox
    Friend WithEvents txt_ImagA As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn_Divide As Button
    Friend WithEvents btn_Multiply As Button
    Friend WithEvents btn_Subtract As Button
    Friend WithEvents btn_Add As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_ResultImag As TextBox
    Friend WithEvents txt_ResultReal As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents txt_PolarRealA As TextBox
    Friend WithEvents txt_PolarRealB As TextBox
    Friend WithEvents txt_SinR As TextBox
    Friend WithEvents txt_SinA As TextBox
    Friend WithEvents txt_PolarRealR As TextBox
    Friend WithEvents txt_SinB As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents txt_MagnA As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents txt_MagnB As TextBox
    Friend WithEvents txt_AngleR As TextBox
    Friend WithEvents txt_AngleA As TextBox
    Friend WithEvents txt_MagnR As TextBox
    Friend WithEvents txt_AngleB As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents txt_CosR As TextBox
    Friend WithEvents txt_CosA As TextBox
    Friend WithEvents txt_CosB As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txt_MagnAexp As TextBox
    Friend WithEvents txt_MagnBexp As TextBox
    Friend WithEvents txt_AngleRexp As TextBox
    Friend WithEvents txt_AngleAexp As TextBox
    Friend WithEvents txt_MagnRexp As TextBox
    Friend WithEvents txt_AngleBexp As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents OnTopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents YouTubeToolStripMenuItem As ToolStripMenuItem
End Class
