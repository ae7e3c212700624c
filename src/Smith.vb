Public Class Smith
    Dim TT As New TextTools

    Dim Zref As Double = 50             ' Reference impedance
    Dim Rho1Re As Double
    Dim Rho1Im As Double
    Dim Rho2Re As Double
    Dim Rho2Im As Double
    Dim X As Double
    Dim R As Double
    Dim Pnr As Integer

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    ' This subroutine must always be added to access calculation forms from ToolsWindow or FileWindow
    Public Sub SetIcon()
        If Me.Controls.Count = 0 Then InitializeComponent()
        ' Smith_Load later replaces this icon with Globals.IconFile.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub Smith_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set top bar color to stored value:
        pict_TopBar.BackColor = Globals.TopBarColor

        ' Set Form icon to the WinRFCalc icon:
        Me.Icon = New Icon(Globals.IconFile)

        If Globals.ProVersion = False Then
            ' Disable Pro-version features:
            Me.OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            ' No messages if pro:
            ToolStripStatusLabel2.Text = ""
        End If

        ' Show version number on status bar:
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Initialize WebReply; flag used to warn user that no valid update location and user is not opting out:
        Globals.WebReply = TT.DataToRodem("[OF]", Globals.MyRandomNumber.ToString, Me.Name, Globals.WebReplyMsg, Globals.InternetIsOn)
    End Sub

    Private Sub pict_TopBar_Paint(sender As Object, e As PaintEventArgs) Handles pict_Smith.Paint
        Debug.Print("handler")
    End Sub

    Private Sub DrawSmith(Zr As Double)
        ' Procedure draws a smith chart showing reflection coefficient (RHO) as it varies with load impedance.

        ' First we calculate R=const and X=0 circles:
        R = 0
        ' 12.5 is exact in binary, so R reaches 100 exactly and that circle is drawn.
        While R <= 100 '(-0.9 to 0.9 Gamma)
            DrawRho()
            R = R + 12.5
        End While
        R = 125
        While R <= 200

            DrawRho()
            R = R + 25
        End While
        R = 250
        ' With Zref 50, R = 1000 puts the circle's real-axis point at 950 / 1050 = 0.905.
        While R <= 1000 'max Rho @ 1000*Zref

            DrawRho()
            R = R + 75
        End While
    End Sub

    ''' <summary>
    ''' Uses the field R set by DrawSmith. X carries over between loops, so each segment starts
    ''' where the previous one ended.
    ''' </summary>
    Private Sub DrawRho()

        'Draws a X = const. circle into Smith chart:
        ' First loop to max Rho
        X = 0
        Pnr = 0
        'Calculate RHO in complex form:
        While X < 50
            Rho1Re = CalcRhoReal(Zref, R, X)
            Rho1Im = CalcRhoImag(Zref, R, X) ' Should be same sign as Xin
            X = X + 2
            Rho2Re = CalcRhoReal(Zref, R, X)
            Rho2Im = CalcRhoImag(Zref, R, X)  ' Should be same sign as Xin

            ' Now plot line connecting these points into Smith:
            PlotSmith(Rho1Re, Rho1Im, Rho2Re, Rho2Im)
        End While
        ' Steps grow with |X| because Gamma moves more slowly as reactance rises.
        While X < 500
            Rho1Re = CalcRhoReal(Zref, R, X)
            Rho1Im = CalcRhoImag(Zref, R, X) ' Should be same sign as Xin
            X = X + 10
            Rho2Re = CalcRhoReal(Zref, R, X)
            Rho2Im = CalcRhoImag(Zref, R, X)  ' Should be same sign as Xin
            ' Now plot line connecting these points into Smith:
            PlotSmith(Rho1Re, Rho1Im, Rho2Re, Rho2Im)
        End While
        While X < 9000
            Rho1Re = CalcRhoReal(Zref, R, X)
            Rho1Im = CalcRhoImag(Zref, R, X) ' Should be same sign as Xin
            X = X + 50
            Rho2Re = CalcRhoReal(Zref, R, X)
            Rho2Im = CalcRhoImag(Zref, R, X)  ' Should be same sign as Xin
            ' Now plot line connecting these points into Smith:
            PlotSmith(Rho1Re, Rho1Im, Rho2Re, Rho2Im)
        End While

        X = 0
        'Calculate RHO in complex form:
        While X > -50
            Rho1Re = CalcRhoReal(Zref, R, X)
            Rho1Im = CalcRhoImag(Zref, R, X) ' Should be same sign as Xin
            X = X - 2
            Rho2Re = CalcRhoReal(Zref, R, X)
            Rho2Im = CalcRhoImag(Zref, R, X)  ' Should be same sign as Xin
            ' Now plot line connecting these points into Smith:
            PlotSmith(Rho1Re, Rho1Im, Rho2Re, Rho2Im)

        End While

        While X > -500
            Rho1Re = CalcRhoReal(Zref, R, X)
            Rho1Im = CalcRhoImag(Zref, R, X) ' Should be same sign as Xin
            X = X - 10
            Rho2Re = CalcRhoReal(Zref, R, X)
            Rho2Im = CalcRhoImag(Zref, R, X)  ' Should be same sign as Xin
            ' Now plot line connecting these points into Smith:
            PlotSmith(Rho1Re, Rho1Im, Rho2Re, Rho2Im)
        End While

        'Second loop to min Rho
        While X > -9000
            Rho1Re = CalcRhoReal(Zref, R, X)
            Rho1Im = CalcRhoImag(Zref, R, X) ' Should be same sign as Xin
            X = X - 50
            Rho2Re = CalcRhoReal(Zref, R, X)
            Rho2Im = CalcRhoImag(Zref, R, X)  ' Should be same sign as Xin
            ' Now plot line connecting these points into Smith:
            PlotSmith(Rho1Re, Rho1Im, Rho2Re, Rho2Im)
        End While

    End Sub

    Private Sub PlotSmith(P1re As Single, P1im As Single, P2re As Single, P2im As Single)

        ' Lines drawn through CreateGraphics are not kept by the PictureBox, so a repaint of
        ' pict_Smith clears them.
        Dim g As Graphics = pict_Smith.CreateGraphics()
        Dim off As Integer = 5
        Dim PolaPosX As Integer = CInt((pict_Smith.Width - (2 * off)) / 2)
        Dim PolaPosY As Integer = CInt((pict_Smith.Height - (2 * off)) / 2)

        Dim myPen As Pen = New Pen(Drawing.Color.Black, 1)

        ' Maps Gamma -1..1 to pixels off..off+2*PolaPos, with Y flipped because screen Y grows
        ' downward. Example: a width of 610 gives PolaPosX 300, so Gamma 0 lands at 305 and Gamma
        ' 1 at 605.
        Dim p1 As System.Drawing.PointF = New System.Drawing.PointF(CType(Int((P1re + 1) * PolaPosX) + off, Single), CType(Int(-(P1im - 1) * PolaPosY) + off, Single))
        Dim p2 As System.Drawing.PointF = New System.Drawing.PointF(CType(Int((P2re + 1) * PolaPosX) + off, Single), CType(Int(-(P2im - 1) * PolaPosY) + off, Single))

        g.DrawLine(myPen, p1, p2)
        myPen.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Returns the real part of Gamma = (Z - Zr) / (Z + Zr) for Z = Rin + jXin. Example: Zr 50, Rin
    ''' 100, Xin 0 gives 7500 / 22500 = 0.333. The result is an untyped Object and becomes Double on
    ''' assignment.
    ''' </summary>
    Private Function CalcRhoReal(Zr As Double, Rin As Double, Xin As Double)
        Dim ReflCoefReal As Object = 0
        ReflCoefReal = ((((Rin - Zr) * (Rin + Zr)) + Xin ^ 2) / ((Rin + Zr) ^ 2 + Xin ^ 2))
        Return ReflCoefReal
    End Function

    ''' <summary>
    ''' Returns the imaginary part, which reduces to 2*Xin*Zr over the same denominator. Example: Zr
    ''' 50, Rin 50, Xin 50 gives 5000 / 12500 = 0.4, with the same sign as Xin.
    ''' </summary>
    Private Function CalcRhoImag(Zr As Double, Rin As Double, Xin As Double)
        Dim ReflCoefImag As Object = 0
        ReflCoefImag = (Xin * (Rin + Zr) - Xin * (Rin - Zr)) / ((Rin + Zr) ^ 2 + Xin ^ 2)
        Return ReflCoefImag
    End Function

    ''' <summary>
    ''' These are pixel coordinates inside pict_Smith, not Gamma values.
    ''' </summary>
    Private Sub pict_Smith_MouseMove(sender As Object, e As MouseEventArgs) Handles pict_Smith.MouseMove
        txt_posX.Text = e.X.ToString
        txt_posY.Text = e.Y.ToString
    End Sub

    ''' <summary>
    ''' This is only reachable in Pro, because Load disables the item otherwise. Checked mirrors
    ''' TopMost.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

End Class
