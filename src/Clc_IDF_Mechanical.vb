' Draws a scaled top view of a rectangular case with rods inside it, and reports the mouse
' position over the picture boxes. The drawing uses shared values such as Wbox, Hbox, DrawBorderV,
' CaseBodyThinkness, ResonatorPositionData, ResonatorDiam and L_end_elem. DrawTopViewBox computes
' the margins, inner corners and pixels-per-inch, then paints the case, the dimension marks and
' the rods. It runs once from the draw timer after Load, and again each time the redraw button is
' clicked. The menu items open the feedback form, close this form, or toggle whether it stays on
' top.
Option Compare Text

Public Class Clc_IDF_Mechanical
    ''' <summary>
    ''' These pens and brushes are created once with the form and reused by every redraw, so
    ''' DrawTopViewBox does not dispose them.
    ''' </summary>
    Dim BlackPen As Pen = New Pen(Brushes.Black, 1)
    Dim RedPen As Pen = New Pen(Brushes.Red, 1)
    Dim ResonatorColor = New SolidBrush(System.Drawing.Color.Gold)
    Dim CaseColor = New SolidBrush(System.Drawing.Color.Gray)
    Dim InsideCaseColor = New SolidBrush(System.Drawing.Color.LightGray)
    Dim WidthScale As Double
    Dim HeightScale As Double


    Dim TT As New TextTools

    'Setup
    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Mechanical_Load(sender As Object, e As EventArgs) Handles Me.Load
        pict_TopBar.BackColor = Globals.TopBarColor
        Me.Icon = New Icon(Globals.IconFile)

        If (Not Globals.ProVersion) Then
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ' Drawing waits for the first timer tick, which comes after Load returns and the form is
        ' on screen. The tick handler then turns the timer off, so this path draws only once.
        Timer_Draw.Enabled = True


        ' The unit shown in the status bar follows the checked state of the menu item on the
        ' Clc_IntDigFilter form.
        If (Clc_IntDigFilter.CmToolStripMenuItem.Checked = True) Then
            ToolStripStatusLabel1.Text = "cm"
        Else
            ToolStripStatusLabel1.Text = "Inch"
        End If

        ToolStripStatusLabel2.Text = My.Application.Info.CompanyName & " | " & My.Application.Info.ProductName & " | " & String.Format("Version {0}", My.Application.Info.Version.ToString)

        ' Passes the "[OF]" tag, MyRandomNumber and this form's name to TT.DataToRodem, and stores
        ' the result in WebReply.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

    End Sub

    'Drawing
    Private Sub DrawTopViewBox()

        ' The Graphics comes from CreateGraphics rather than a Paint event. The Refresh that
        ' follows repaints the picture box to its background first, so each call starts on a clear
        ' picture.
        Dim g As Graphics = Picture_TopView.CreateGraphics
        Dim rectangle As Rectangle = New Rectangle

        ' Resetting the orientation to "U" makes the first rod always stand on the bottom wall, so
        ' every redraw alternates the rods in the same order.
        ResonatorOrientation = "U"

        Picture_TopView.Refresh()

        ' The side margin grows with the height-to-width ratio of the box, so that the case keeps
        ' the box's proportions between the top and bottom margins, and some width however high
        ' the box is: a 526 x 244 picture with Hbox 2 and Wbox 4 gives (526 - 144 * 2) / 2 = 119.
        DrawBorderH = (Picture_TopView.Width - (Picture_TopView.Height - 2 * DrawBorderV) * Wbox / Hbox) / 2

        ' The margin is clamped because a wide box can make it negative. For example, Hbox 1 and
        ' Wbox 4 in a 526 x 244 picture give (526 - 144 * 4) / 2 = -25, which becomes 50. The
        ' proportions are then lost, but the height marks drawn at DrawBorderH - 15 and
        ' DrawBorderH - 25 stay in the picture.
        If DrawBorderH < 50 Then
            DrawBorderH = 50
        End If

        ' These are the inside corners of the case walls. The rod loop places rods from
        ' InnerLBottom and InnerLTop.
        InnerLTop.X = DrawBorderH + CaseBodyThinkness
        InnerLTop.Y = DrawBorderV + CaseBodyThinkness
        InnerRTop.X = Picture_TopView.Width - (DrawBorderH + CaseBodyThinkness)
        InnerRTop.Y = DrawBorderV + CaseBodyThinkness
        InnerLBottom.X = DrawBorderH + CaseBodyThinkness
        InnerLBottom.Y = Picture_TopView.Height - (DrawBorderV + CaseBodyThinkness)
        InnerRBottom.X = Picture_TopView.Width - (DrawBorderH + CaseBodyThinkness)
        InnerRBottom.Y = Picture_TopView.Height - (DrawBorderV + CaseBodyThinkness)

        'Draw the outside rectangle
        rectangle.X = DrawBorderH
        rectangle.Y = DrawBorderV
        rectangle.Width = Picture_TopView.Width - 2 * DrawBorderH
        rectangle.Height = Picture_TopView.Height - 2 * DrawBorderV
        g.DrawRectangle(BlackPen, rectangle)

        ' The fill starts one pixel in and is one pixel narrower, so it covers only the pixels
        ' inside the black outline and leaves that outline visible.
        rectangle.X = DrawBorderH + 1
        rectangle.Y = DrawBorderV + 1
        rectangle.Width = Picture_TopView.Width - 2 * DrawBorderH - 1
        rectangle.Height = Picture_TopView.Height - 2 * DrawBorderV - 1
        g.FillRectangle(CaseColor, rectangle)

        'Draw the inside rectangle
        rectangle.X = DrawBorderH + CaseBodyThinkness
        rectangle.Y = DrawBorderV + CaseBodyThinkness
        rectangle.Width = rectangle.Width - 2 * CaseBodyThinkness
        rectangle.Height = rectangle.Height - 2 * CaseBodyThinkness
        g.DrawRectangle(BlackPen, rectangle)
        g.FillRectangle(InsideCaseColor, rectangle)

        'Label the box dimensions
        'Card Length
        Dim TmpFontDim As Font = New Font("Arial", 8)
        Dim TmpBrushDim As SolidBrush = New SolidBrush(Color.Red)
        Dim TmpPointDim As Point = New Point

        ' The two ticks mark the inner walls from 15 to 5 pixels above the case and are joined at
        ' 10 pixels. The label therefore gives the inside width, and its text sits 25 pixels above
        ' the case top.
        g.DrawLine(RedPen, New Point(DrawBorderH + CaseBodyThinkness, DrawBorderV - 15), New Point(DrawBorderH + CaseBodyThinkness, DrawBorderV - 5))
        g.DrawLine(RedPen, New Point(Picture_TopView.Width - DrawBorderH - CaseBodyThinkness, DrawBorderV - 15), New Point(Picture_TopView.Width - DrawBorderH - CaseBodyThinkness, DrawBorderV - 5))
        g.DrawLine(RedPen, New Point(DrawBorderH + CaseBodyThinkness, DrawBorderV - 10), New Point(Picture_TopView.Width - DrawBorderH - CaseBodyThinkness, DrawBorderV - 10))

        TmpPointDim.X = Picture_TopView.Width / 2
        TmpPointDim.Y = DrawBorderV - 25
        g.DrawString(Wbox & Chr(34), TmpFontDim, TmpBrushDim, TmpPointDim)


        'Card Height
        g.DrawLine(RedPen, New Point(DrawBorderH - 15, DrawBorderV + CaseBodyThinkness), New Point(DrawBorderH - 5, DrawBorderV + CaseBodyThinkness))
        g.DrawLine(RedPen, New Point(DrawBorderH - 15, Picture_TopView.Height - DrawBorderV - CaseBodyThinkness), New Point(DrawBorderH - 5, Picture_TopView.Height - DrawBorderV - CaseBodyThinkness))
        g.DrawLine(RedPen, New Point(DrawBorderH - 10, DrawBorderV + CaseBodyThinkness), New Point(DrawBorderH - 10, Picture_TopView.Height - DrawBorderV - CaseBodyThinkness))

        ' Moving the origin to the label point and rotating by -90 degrees makes the text read
        ' bottom to top. ResetTransform then returns later drawing to plain picture coordinates.
        TmpPointDim.X = DrawBorderH - 25
        TmpPointDim.Y = Picture_TopView.Height / 2
        g.TranslateTransform(TmpPointDim.X, TmpPointDim.Y)
        g.RotateTransform(-90)
        g.DrawString(Hbox & Chr(34), TmpFontDim, TmpBrushDim, New Point(0, 0))
        g.ResetTransform()


        'Draw internal pixels
        Pixels_IntH = Picture_TopView.Width - 2 * DrawBorderH - 2 * CaseBodyThinkness
        Pixels_IntV = Picture_TopView.Height - 2 * DrawBorderV - 2 * CaseBodyThinkness
        Debug.Print(Pixels_IntH)
        Debug.Print(Pixels_IntV)

        ' Pixels per inch is the inner span divided by the box size. For example, an inner span of
        ' 240 pixels with Wbox 4 gives PPIH 60.
        PPIH = Pixels_IntH / Wbox
        PPIV = Pixels_IntV / Hbox

        ' Rods alternate between the walls: the first, third and so on rise from the inner bottom
        ' wall, and the others hang from the inner top wall. Each rod is Int(PPIV * L_end_elem) -
        ' 1 pixels tall. With PPIV 40 and L_end_elem 1.2, a bottom rod starts 48 pixels above
        ' InnerLBottom.Y and is 47 pixels tall. Every position label is drawn rotated near the
        ' picture's bottom edge at the rod's left x, whichever wall the rod is on.
        For i = 0 To ResonatorPositionData.Length - 1
            If ResonatorOrientation = "U" Then
                ' With PPIH 60, position 1.5 and diameter 0.25, the rod starts 90 - Int(7.5) = 83
                ' pixels right of the inner left wall and is 15 pixels wide.
                rectangle.X = InnerLBottom.X + Int(PPIH * ResonatorPositionData(i) - Int(PPIH * ResonatorDiam / 2))
                rectangle.Y = InnerLBottom.Y - Int(PPIV * L_end_elem)
                rectangle.Width = Int(PPIH * ResonatorDiam)
                rectangle.Height = Int(PPIV * L_end_elem) - 1
                g.FillRectangle(ResonatorColor, rectangle)
                ResonatorOrientation = "D"

                g.TranslateTransform(rectangle.X, Picture_TopView.Height - 5)
                g.RotateTransform(-90)
                g.DrawString(Format(ResonatorPositionData(i), "0.00") & Chr(34), TmpFontDim, TmpBrushDim, New Point(0, 0))
                g.ResetTransform()

            Else
                rectangle.X = InnerLTop.X + Int(PPIH * ResonatorPositionData(i) - Int(PPIH * ResonatorDiam / 2))
                rectangle.Y = InnerLTop.Y
                rectangle.Width = Int(PPIH * ResonatorDiam)
                rectangle.Height = Int(PPIV * L_end_elem) - 1
                g.FillRectangle(ResonatorColor, rectangle)
                ResonatorOrientation = "U"

                g.TranslateTransform(rectangle.X, Picture_TopView.Height - 5)
                g.RotateTransform(-90)
                g.DrawString(Format(ResonatorPositionData(i), "0.00") & Chr(34), TmpFontDim, TmpBrushDim, New Point(0, 0))
                g.ResetTransform()

            End If

        Next

        ' Only the objects created in this call are disposed here.
        TmpFontDim.Dispose()
        TmpBrushDim.Dispose()
        g.Dispose()

    End Sub

    Private Sub Timer_Draw_Tick(sender As Object, e As EventArgs) Handles Timer_Draw.Tick
        DrawTopViewBox()
        Timer_Draw.Enabled = False
    End Sub

    ''' <summary>
    ''' Moving the mouse over either picture box replaces the unit and version text that Load placed
    ''' in the status bar.
    ''' </summary>
    Private Sub Picture_TopView_MouseMove(sender As Object, e As MouseEventArgs) Handles Picture_TopView.MouseMove
        ToolStripStatusLabel1.Text = "X-coord: " + e.X.ToString
        ToolStripStatusLabel2.Text = "Y-coord: " + e.Y.ToString

    End Sub

    Private Sub Picture_SideView_MouseMove(sender As Object, e As MouseEventArgs) Handles Picture_SideView.MouseMove
        ToolStripStatusLabel1.Text = "X-coord: " + e.X.ToString
        ToolStripStatusLabel2.Text = "Y-coord: " + e.Y.ToString
    End Sub

    ''' <summary>
    ''' Redraws with the current shared values, for example after they have been changed elsewhere.
    ''' </summary>
    Private Sub Button_Redraw_Click(sender As Object, e As EventArgs) Handles Button_Redraw.Click
        DrawTopViewBox()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' The feedback form is placed 50 pixels right of and below the top-left corner of the
        ' screen that holds the active form. The address is parsed into WebURI before the form is
        ' shown.
        screen = System.Windows.Forms.Screen.FromControl(System.Windows.Forms.Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim AddressAndPath As String = "https://calc-vendor.example/Contact/"
        WebURI = New Uri(AddressAndPath)

        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles the form's TopMost setting and keeps the menu check mark matching it.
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
