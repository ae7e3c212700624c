''' <summary>
''' Does complex-number arithmetic on two operands A and B, typed as real and imaginary parts, and
''' shows the result with the polar and exponential forms of A, B and the result. Each of the four
''' arithmetic handlers parses the inputs into the shared fields, computes Rr and Ri, then fills
''' magnitude boxes, angle boxes in degrees and radians, and cos/sin boxes. The cos/sin boxes are
''' built from the text of the angle boxes, so within each handler they must be written after the
''' angles. Load sets colour, icon and version text, and when ProVersion is False it leaves only
''' addition enabled. The menu handlers open the feedback and help windows and toggle whether the
''' form stays on top.
''' </summary>
Public Class Clc_Complex_Calculations
    ''' <summary>
    ''' All six fields are form-level and shared by the four arithmetic handlers; each handler
    ''' assigns every one it reads before reading it, so no value carries from one click to the
    ''' next.
    ''' </summary>
    Dim Ar As Double '  real value a
    Dim Ai As Double '  imaginary value a
    Dim Br As Double '  real value b
    Dim Bi As Double '  imaginary value b
    Dim Rr As Double '  real result
    Dim Ri As Double '  imaginary result

    Private TT As New TextTools
    ''' <summary>
    ''' Each handler reloads the four inputs from the text boxes. The conversion follows the
    ''' current culture; empty or non-numeric text ends the handler before anything is written,
    ''' so the previous results stay on screen.
    ''' </summary>
    Private Sub btn_Add_Click(sender As Object, e As EventArgs) Handles btn_Add.Click
        '  R = A + B
        If Not Double.TryParse(txt_RealA.Text, Ar) Then Exit Sub
        ' Parsing runs in the order RealA, RealB, ImagA, ImagB; a failed TryParse still sets its
        ' field to 0 before the exit, so a field can change even though nothing on screen does.
        If Not Double.TryParse(txt_RealB.Text, Br) Then Exit Sub
        If Not Double.TryParse(txt_ImagA.Text, Ai) Then Exit Sub
        If Not Double.TryParse(txt_ImagB.Text, Bi) Then Exit Sub
        '-------------------------------------------------------------
        '  Basic addition
        Rr = Ar + Br
        Ri = Ai + Bi
        ' Text receives the Double by implicit conversion, so the result parts show full precision
        ' rather than the two-decimal format of the other boxes; A=3+4i and B=1+2i show 4 and 6.
        txt_ResultReal.Text = Rr
        txt_ResultImag.Text = Ri
        '-------------------------------------------------------------
        '  Convert SUM to polar form and display
        txt_MagnA.Text = Format(Math.Sqrt(Ar ^ 2 + Ai ^ 2), "0.00")
        ' Magnitude is sqrt(re²+im²): A=3+4i gives 5.00 and the sum 4+6i gives sqrt(52)=7.21;
        ' parts large enough to square past Double's range give Infinity.
        txt_MagnB.Text = Format(Math.Sqrt(Br ^ 2 + Bi ^ 2), "0.00")
        txt_MagnR.Text = Format(Math.Sqrt(Rr ^ 2 + Ri ^ 2), "0.00")
        '----------------------------------------------------------------
        '  Convert SUM to Exponential (e^j-angle) form and display
        txt_MagnAexp.Text = txt_MagnA.Text
        ' These copy the already formatted magnitude text, so they only hold the right values
        ' while they follow the magnitude lines.
        txt_MagnBexp.Text = txt_MagnB.Text
        txt_MagnRexp.Text = txt_MagnR.Text
        '----------------------------------------------------------------
        '  Calculate angle for entry A
        txt_AngleA.Text = Format(Math.Atan2(Ai, Ar) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for entry B
        txt_AngleB.Text = Format(Math.Atan2(Bi, Br) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for the result (sum) R
        txt_AngleR.Text = Format(Math.Atan2(Ri, Rr) * 180 / Math.PI, "0.00" & Chr(248))
        '----------------------------------------------------------------------------------------------
        '  Convert entries to Exponential (e^j-angle) form and display
        txt_AngleAexp.Text = "i" & Format(Math.Atan2(Ai, Ar), "0.00")
        ' Atan2 returns radians in (-π, π] and takes the quadrant from both signs; the degree
        ' boxes scale the same angle by 180/π, so A=3+4i shows 53.13 there and 0.93 here, and 0+0i
        ' gives 0 in both.
        txt_AngleBexp.Text = "i" & Format(Math.Atan2(Bi, Br), "0.00")
        txt_AngleRexp.Text = "i" & Format(Math.Atan2(Ri, Rr), "0.00")
        '----------------------------------------------------------------------------------------------
        txt_PolarRealA.Text = Format(Math.Sqrt(Ar ^ 2 + Ai ^ 2), "0.00")
        ' The polar boxes recompute the magnitude from the fields instead of copying text, so they
        ' match the magnitude boxes.
        txt_PolarRealB.Text = Format(Math.Sqrt(Br ^ 2 + Bi ^ 2), "0.00")
        txt_PolarRealR.Text = Format(Math.Sqrt(Rr ^ 2 + Ri ^ 2), "0.00")
        '----------------------------------------------------------------
        txt_CosA.Text = "cos " & Format(txt_AngleA.Text & Chr(248), "")
        ' These read the angle boxes' text, so they depend on the angle lines above having run in
        ' this handler.
        txt_CosB.Text = "cos " & Format(txt_AngleB.Text & Chr(248), "")
        txt_CosR.Text = "cos " & Format(txt_AngleR.Text & Chr(248), "")
        '---------------------------------------------------------------- 
        txt_SinA.Text = "i*sin " & Format(txt_AngleA.Text & Chr(248), "")
        txt_SinB.Text = "i*sin " & Format(txt_AngleB.Text & Chr(248), "")
        txt_SinR.Text = "i*sin " & Format(txt_AngleR.Text & Chr(248), "")
    End Sub
    ''' <summary>
    ''' Same flow as addition with the difference in place of the sum: 3+4i minus 1+2i gives 2+2i,
    ''' magnitude 2.83, angle 45.00 degrees or 0.79 radians.
    ''' </summary>
    Private Sub btn_Subtract_Click(sender As Object, e As EventArgs) Handles btn_Subtract.Click
        '  R = A - B
        If Not Double.TryParse(txt_RealA.Text, Ar) Then Exit Sub
        If Not Double.TryParse(txt_RealB.Text, Br) Then Exit Sub
        If Not Double.TryParse(txt_ImagA.Text, Ai) Then Exit Sub
        If Not Double.TryParse(txt_ImagB.Text, Bi) Then Exit Sub
        '-------------------------------------------------------------
        '  Basic subtraction
        Rr = Ar - Br
        Ri = Ai - Bi
        txt_ResultReal.Text = Rr
        txt_ResultImag.Text = Ri
        '-------------------------------------------------------------
        '  Convert to polar form and display
        txt_MagnA.Text = Format(Math.Sqrt(Ar ^ 2 + Ai ^ 2), "0.00")
        txt_MagnB.Text = Format(Math.Sqrt(Br ^ 2 + Bi ^ 2), "0.00")
        txt_MagnR.Text = Format(Math.Sqrt(Rr ^ 2 + Ri ^ 2), "0.00")
        ' Here the exponential and polar magnitude boxes copy the formatted magnitude text rather
        ' than recomputing it.
        txt_MagnAexp.Text = txt_MagnA.Text
        txt_MagnBexp.Text = txt_MagnB.Text
        txt_MagnRexp.Text = txt_MagnR.Text
        txt_PolarRealA.Text = txt_MagnA.Text
        txt_PolarRealB.Text = txt_MagnB.Text
        txt_PolarRealR.Text = txt_MagnR.Text
        '----------------------------------------------------------------
        '  Calculate angle for entry A
        txt_AngleA.Text = Format(Math.Atan2(Ai, Ar) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for entry B
        txt_AngleB.Text = Format(Math.Atan2(Bi, Br) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for the result R
        txt_AngleR.Text = Format(Math.Atan2(Ri, Rr) * 180 / Math.PI, "0.00" & Chr(248))
        '----------------------------------------------------------------------------------------------
        '  Convert entries to Exponential (e^j-angle) form and display
        txt_AngleAexp.Text = "i" & Format(Math.Atan2(Ai, Ar), "0.00")
        txt_AngleBexp.Text = "i" & Format(Math.Atan2(Bi, Br), "0.00")
        txt_AngleRexp.Text = "i" & Format(Math.Atan2(Ri, Rr), "0.00")
        '----------------------------------------------------------------------------------------------
        txt_CosA.Text = "cos " & Format(AtanDeg((Ai / Ar)), "0.00" & Chr(248))
        ' AtanDeg takes the ratio im/re, so its angle stays in (-90, 90) and loses the quadrant:
        ' -1-1i gives 45 just like 1+1i, and re = 0 divides to ±Infinity (NaN when both parts are
        ' 0), giving ±90 or NaN. The cos and sin boxes are written again from the angle boxes
        ' further down this handler, so the Atan2-based angle is what ends on screen.
        txt_CosB.Text = "cos " & Format(AtanDeg((Bi / Br)), "0.00" & Chr(248))
        txt_CosR.Text = "cos " & Format(AtanDeg((Ri / Rr)), "0.00" & Chr(248))

        txt_SinA.Text = "i*sin " & Format(AtanDeg((Ai / Ar)), "0.00" & Chr(248))
        txt_SinB.Text = "i*sin " & Format(AtanDeg((Bi / Br)), "0.00" & Chr(248))
        txt_SinR.Text = "i*sin " & Format(AtanDeg((Ri / Rr)), "0.00" & Chr(248))
        '----------------------------------------------------------------------------------------------
        '  Convert entries to Exponential (e^j-angle) form and display
        txt_AngleAexp.Text = "i" & Format(Math.Atan2(Ai, Ar), "0.00")
        ' These repeat the same Atan2 values written above, so the boxes end with unchanged text.
        txt_AngleBexp.Text = "i" & Format(Math.Atan2(Bi, Br), "0.00")
        txt_AngleRexp.Text = "i" & Format(Math.Atan2(Ri, Rr), "0.00")
        '----------------------------------------------------------------
        txt_CosA.Text = "cos " & Format(txt_AngleA.Text & Chr(248), "")
        txt_CosB.Text = "cos " & Format(txt_AngleB.Text & Chr(248), "")
        txt_CosR.Text = "cos " & Format(txt_AngleR.Text & Chr(248), "")
        '---------------------------------------------------------------- 
        txt_SinA.Text = "i*sin " & Format(txt_AngleA.Text & Chr(248), "")
        txt_SinB.Text = "i*sin " & Format(txt_AngleB.Text & Chr(248), "")
        txt_SinR.Text = "i*sin " & Format(txt_AngleR.Text & Chr(248), "")
    End Sub

    ''' <summary>
    ''' Multiplies with the same display steps as addition.
    ''' </summary>
    Private Sub btn_Multiply_Click(sender As Object, e As EventArgs) Handles btn_Multiply.Click
        '  R = A x B
        If Not Double.TryParse(txt_RealA.Text, Ar) Then Exit Sub
        If Not Double.TryParse(txt_RealB.Text, Br) Then Exit Sub
        If Not Double.TryParse(txt_ImagA.Text, Ai) Then Exit Sub
        If Not Double.TryParse(txt_ImagB.Text, Bi) Then Exit Sub
        '-------------------------------------------------------------
        '  Basic multiplication
        Rr = Ar * Br - Ai * Bi
        ' Expands (Ar + iAi)(Br + iBi) with i² = -1: 3+4i times 1+2i gives -5+10i, whose magnitude
        ' 11.18 is 5.00 × 2.24 and whose angle 116.57 degrees is the sum of the input angles, kept
        ' in (-180, 180] by Atan2.
        Ri = Ar * Bi + Ai * Br
        txt_ResultReal.Text = Rr
        txt_ResultImag.Text = Ri
        '-------------------------------------------------------------
        '  Convert to polar form and display
        txt_MagnA.Text = Format(Math.Sqrt(Ar ^ 2 + Ai ^ 2), "0.00")
        txt_MagnB.Text = Format(Math.Sqrt(Br ^ 2 + Bi ^ 2), "0.00")
        txt_MagnR.Text = Format(Math.Sqrt(Rr ^ 2 + Ri ^ 2), "0.00")
        txt_MagnAexp.Text = txt_MagnA.Text
        txt_MagnBexp.Text = txt_MagnB.Text
        txt_MagnRexp.Text = txt_MagnR.Text
        txt_PolarRealA.Text = txt_MagnA.Text
        txt_PolarRealB.Text = txt_MagnB.Text
        txt_PolarRealR.Text = txt_MagnR.Text
        '----------------------------------------------------------------
        '  Calculate angle for entry A
        txt_AngleA.Text = Format(Math.Atan2(Ai, Ar) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for entry B
        txt_AngleB.Text = Format(Math.Atan2(Bi, Br) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for the result R
        txt_AngleR.Text = Format(Math.Atan2(Ri, Rr) * 180 / Math.PI, "0.00" & Chr(248))
        '----------------------------------------------------------------------------------------------
        '  Convert entries to Exponential (e^j-angle) form and display
        txt_AngleAexp.Text = "i" & Format(Math.Atan2(Ai, Ar), "0.00")
        txt_AngleBexp.Text = "i" & Format(Math.Atan2(Bi, Br), "0.00")
        txt_AngleRexp.Text = "i" & Format(Math.Atan2(Ri, Rr), "0.00")
        '----------------------------------------------------------------
        txt_CosA.Text = "cos " & Format(txt_AngleA.Text & Chr(248), "")
        txt_CosB.Text = "cos " & Format(txt_AngleB.Text & Chr(248), "")
        txt_CosR.Text = "cos " & Format(txt_AngleR.Text & Chr(248), "")
        '---------------------------------------------------------------- 
        txt_SinA.Text = "i*sin " & Format(txt_AngleA.Text & Chr(248), "")
        txt_SinB.Text = "i*sin " & Format(txt_AngleB.Text & Chr(248), "")
        txt_SinR.Text = "i*sin " & Format(txt_AngleR.Text & Chr(248), "")
    End Sub

    Private Sub btn_Divide_Click(sender As Object, e As EventArgs) Handles btn_Divide.Click
        '  R = A / B
        If Not Double.TryParse(txt_RealA.Text, Ar) Then Exit Sub
        If Not Double.TryParse(txt_RealB.Text, Br) Then Exit Sub
        If Not Double.TryParse(txt_ImagA.Text, Ai) Then Exit Sub
        If Not Double.TryParse(txt_ImagB.Text, Bi) Then Exit Sub
        '-------------------------------------------------------------
        '  Basic division
        Rr = (Ar * Br + Ai * Bi) / (Br ^ 2 + Bi ^ 2)
        ' Multiplies by the conjugate of B and divides by |B|²: 3+4i over 1+2i has denominator 5,
        ' giving Rr = (3+8)/5 = 2.2 and Ri = (-6+4)/5 = -0.4. With B = 0 both numerator and
        ' denominator are 0, so Double division yields NaN for both parts instead of raising an
        ' exception.
        Ri = (-Ar * Bi + Ai * Br) / (Br ^ 2 + Bi ^ 2)
        txt_ResultReal.Text = Rr
        txt_ResultImag.Text = Ri
        '-------------------------------------------------------------
        '  Convert to polar form and display
        txt_MagnA.Text = Format(Math.Sqrt(Ar ^ 2 + Ai ^ 2), "0.00")
        txt_MagnB.Text = Format(Math.Sqrt(Br ^ 2 + Bi ^ 2), "0.00")
        ' The quotient's magnitude equals |A|/|B|: 5.00/2.24 shows 2.24 for the example above.
        txt_MagnR.Text = Format(Math.Sqrt(Rr ^ 2 + Ri ^ 2), "0.00")
        txt_MagnAexp.Text = txt_MagnA.Text
        txt_MagnBexp.Text = txt_MagnB.Text
        txt_MagnRexp.Text = txt_MagnR.Text
        txt_PolarRealA.Text = txt_MagnA.Text
        txt_PolarRealB.Text = txt_MagnB.Text
        txt_PolarRealR.Text = txt_MagnR.Text
        '----------------------------------------------------------------
        '  Calculate angle for entry A
        txt_AngleA.Text = Format(Math.Atan2(Ai, Ar) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for entry B
        txt_AngleB.Text = Format(Math.Atan2(Bi, Br) * 180 / Math.PI, "0.00" & Chr(248))
        '  Calculate angle for the result R
        txt_AngleR.Text = Format(Math.Atan2(Ri, Rr) * 180 / Math.PI, "0.00" & Chr(248))
        '----------------------------------------------------------------------------------------------
        '  Convert entries to Exponential (e^j-angle) form and display
        txt_AngleAexp.Text = "i" & Format(Math.Atan2(Ai, Ar), "0.00")
        txt_AngleBexp.Text = "i" & Format(Math.Atan2(Bi, Br), "0.00")
        txt_AngleRexp.Text = "i" & Format(Math.Atan2(Ri, Rr), "0.00")
        '----------------------------------------------------------------
        txt_CosA.Text = "cos " & Format(txt_AngleA.Text & Chr(248), "")
        txt_CosB.Text = "cos " & Format(txt_AngleB.Text & Chr(248), "")
        txt_CosR.Text = "cos " & Format(txt_AngleR.Text & Chr(248), "")
        '---------------------------------------------------------------- 
        txt_SinA.Text = "i*sin " & Format(txt_AngleA.Text & Chr(248), "")
        txt_SinB.Text = "i*sin " & Format(txt_AngleB.Text & Chr(248), "")
        txt_SinR.Text = "i*sin " & Format(txt_AngleR.Text & Chr(248), "")
    End Sub

    Private Function SinDeg(ByVal Angl As Double) As Double
        Dim Temp As Double
        ' Dividing by 57.29577951308232, which is 180/π, turns degrees into radians, so SinDeg(30)
        ' returns 0.5 up to rounding.
        Temp = Angl / 57.29577951308232
        SinDeg = Math.Sin(Temp)
    End Function
    Private Function ASinDeg(ByVal Sin As Double) As Double
        Dim Temp As Double
        ' Math.Asin gives radians in [-π/2, π/2], so the result lies in [-90, 90]; an argument
        ' outside [-1, 1] returns NaN.
        Temp = Math.Asin(Sin)
        ASinDeg = Temp * 180 / (Math.PI)
    End Function
    Private Function CosDeg(ByVal Angl As Double) As Double
        Dim Temp As Double
        Temp = Angl / 57.29577951308232
        CosDeg = Math.Cos(Temp)
    End Function
    Private Function ACosDeg(ByVal Cos As Double) As Double
        Dim Temp As Double
        ' Math.Acos gives [0, π], so the result lies in [0, 180]; ACosDeg(0.5) returns 60 up to
        ' rounding.
        Temp = Math.Acos(Cos)
        ACosDeg = Temp * 180 / (Math.PI)
    End Function
    Private Function TanDeg(ByVal Angl As Double) As Double
        Dim Temp As Double
        Temp = Angl / 57.29577951308232
        ' TanDeg(45) returns about 1; at 90 the radian value is not exactly π/2, so the result is
        ' a very large finite number.
        TanDeg = Math.Tan(Temp)
    End Function
    Private Function AtanDeg(ByVal Tan As Double) As Double
        Dim Temp As Double
        ' Math.Atan gives (-π/2, π/2), so the result is in (-90, 90) and cannot tell opposite
        ' quadrants apart.
        Temp = Math.Atan(Tan)
        AtanDeg = Temp * 180 / (Math.PI)
    End Function

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Public Sub SetIcon()
        ' Builds the designer controls first when the form has none, so this can run on an
        ' instance whose setup has not happened yet; Load sets Me.Icon from IconFile, so if the
        ' form loads after this call, that icon is the one shown.
        If Me.Controls.Count = 0 Then InitializeComponent()
        Me.Icon = Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub
    Private Sub Complex_Calculations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)
        ' When ProVersion is False, subtract, multiply, divide and the on-top item are disabled,
        ' leaving only addition usable.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            btn_Divide.Enabled = False
            btn_Multiply.Enabled = False
            btn_Subtract.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        '------------------------------------------------------------------------------------
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ' Setting AutomaticDelay resets the other tooltip delays, so it must come before
        ' AutoPopDelay and ReshowDelay or their values are lost. An AutoPopDelay of 32767 ms keeps
        ' a tooltip up for 32.8 s, the longest the native tooltip allows.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        Dim webAddress As String
        ' Positions the window 50 pixels right and down from the top-left of the screen holding
        ' the active form, so it opens on the same monitor.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        webAddress = "https://vendor.example/Contact/"
        ' WebURI is assigned before WebSite.Show, so the shared value already holds the new
        ' address when the window is shown.
        WebURI = New Uri(webAddress)
        WebSite.Show()
        ' The AppStarting cursor covers only the time until Show returns.
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Complex_help.StartPosition = FormStartPosition.Manual
        ' Same placement rule as the feedback window, with a 100-pixel offset.
        Clc_Complex_help.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_Complex_help.Show()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark in step; in the non-pro mode the item is
        ' disabled at load, so the form stays at its default setting.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
