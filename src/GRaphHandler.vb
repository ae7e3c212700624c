''' <summary>
''' Draws a mixer-spur spectrum chart straight onto a PictureBox surface using CreateGraphics. The
''' Get functions turn a percent margin into pixel bounds, and every drawing method takes those
''' bounds. Ymin is the bottom baseline and Ymax is the top edge, because pixel y grows downward.
''' Frequency maps linearly from Fmin to Fmax in MHz across Xmin to Xmax. Amplitude maps 0 dB at the
''' top to -100 dB at the baseline. DrawAxis refreshes the box, which erases earlier drawing, so it
''' has to run before DrawIF, DrawIFCurve, DrawIM and DrawLO. MouseFreq and MousedB invert the same
''' mapping to give a cursor readout.
''' </summary>
Public Class GraphHandler

    ''' <summary>
    ''' These shared width-1 pens and brushes are used by the axis, IF box and IF curve drawing.
    ''' DrawIM and DrawLO build their own pens using SpectralWidth.
    ''' </summary>
    Dim BlackPen As New System.Drawing.Pen(System.Drawing.Brushes.Black, 1)
    Dim BluePen As New System.Drawing.Pen(System.Drawing.Brushes.Blue, 1)
    Dim GreenPen As New System.Drawing.Pen(System.Drawing.Brushes.Green, 1)
    Dim RedPen As New System.Drawing.Pen(System.Drawing.Brushes.Red, 1)
    Dim FuchsiaPen As New System.Drawing.Pen(System.Drawing.Brushes.Fuchsia, 1)
    ''' <summary>
    ''' This 7-point font is used for tick labels, spur order numbers and LO labels.
    ''' </summary>
    Dim drawFont As New System.Drawing.Font("Arial", 7)
    Dim drawBrushBlack As New System.Drawing.SolidBrush(System.Drawing.Color.Black)
    Dim drawBrushBlue As New System.Drawing.SolidBrush(System.Drawing.Color.Blue)
    Dim Tools As New Toolbox


    ''' <summary>
    ''' Gives the right edge of the plot, leaving M percent of the width free. For example, width
    ''' 800 and M 10 gives 720.
    ''' </summary>
    Public Function GetXMax(ByRef P As PictureBox, M As Integer) As Integer

        GetXMax = CInt(((100 - M) / 100) * P.Size.Width)

    End Function

    ''' <summary>
    ''' Gives the left edge, which is M percent of the width. For example, width 800 and M 10 gives
    ''' 80.
    ''' </summary>
    Public Function GetXmin(ByRef P As PictureBox, M As Integer) As Integer

        GetXmin = CInt((M / 100) * P.Size.Width)

    End Function

    ''' <summary>
    ''' Simplifies to M percent of the height, so this is the top edge of the plot (the smaller
    ''' pixel y). For example, height 400 and M 20 gives 80.
    ''' </summary>
    Public Function GetYMax(ByRef P As PictureBox, M As Integer) As Integer

        GetYMax = CInt(P.Size.Height - ((100 - M) / 100) * P.Size.Height)

    End Function
    ''' <summary>
    ''' Gives the bottom baseline, which is the larger pixel y. For example, height 400 and M 20
    ''' gives 320.
    ''' </summary>
    Public Function GetYmin(ByRef P As PictureBox, M As Integer) As Integer

        GetYmin = CInt(((100 - M) / 100) * P.Size.Height)

    End Function


    Public Sub DrawAxis(ByRef P As PictureBox, Fmin As Integer, Fmax As Integer, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer)

        ' Skips all drawing when either frequency bound is zero, so nothing is cleared or
        ' labelled.
        If Fmin = 0 Or Fmax = 0 Then Exit Sub

        Dim myGraph As Graphics = P.CreateGraphics

        Dim DispXVert As Integer
        Dim DispXhor As Integer
        Dim DXstep As Integer

        Dim DYstep As Integer

        ' DYRange is negative because Ymax lies above Ymin on screen. That makes DYstep negative,
        ' which is what the label loop below relies on.
        Dim DYRange As Integer = Ymax - Ymin
        Dim DXRange As Integer = Xmax - Xmin

        ' Assigning the Double quotient to an Integer rounds it. For example, a 640-pixel width
        ' gives DXstep 32, and a -240-pixel height gives DYstep -24.
        DXstep = DXRange / 20
        DYstep = DYRange / 10

        'Frequency divisions
        Dim FRange As Integer = Fmax - Fmin
        ' Frequency increment per tick, with 20 divisions across the range. For example, 100 to
        ' 500 MHz gives 20 MHz per tick.
        Dim FDiv As Double = FRange / 20

        'dB Divisions
        Dim PdB As Integer = 0

        'Define a format that has the vertical type
        Dim FMTvert As New System.Drawing.StringFormat
        FMTvert.FormatFlags = Drawing.StringFormatFlags.DirectionVertical

        'Clear again
        P.Refresh()
        ' Refresh repaints the box and wipes anything drawn earlier through CreateGraphics.
        ' DoEvents lets that repaint finish first, so it does not overwrite the axes drawn next.
        Application.DoEvents()

        'Draw axis
        myGraph.DrawLine(BlackPen, New Point(Xmin, Ymin), New Point(Xmin, Ymax))
        myGraph.DrawLine(BlackPen, New Point(Xmin, Ymin), New Point(Xmax, Ymin))

        'Label X Y axis
        'Vert axis:
        DispXVert = Xmin

        ' The Fmin label sits at the left edge, 10 pixels under the baseline. It is drawn
        ' vertically and shifted left by a third of a step.
        myGraph.DrawString(Fmin, drawFont, drawBrushBlue, New Point(CInt(DispXVert - (DXstep / 3)), Ymin + 10), FMTvert)
        DispXVert += DXstep
        Dim i As Integer = 1
        ' Draws ticks until the x position reaches Xmax. With Xmin 80, Xmax 720 and step 32, ticks
        ' fall at 112 through 688 and are labelled 120 to 480 MHz. No tick is drawn at 720 itself.
        Do
            myGraph.DrawLine(BlackPen, New Point(DispXVert, Ymin - 5), New Point(DispXVert, Ymin + 5))
            myGraph.DrawString(Fmin + i * FDiv, drawFont, drawBrushBlue, New Point(CInt(DispXVert - (DXstep / 3)), Ymin + 10), FMTvert)
            DispXVert += DXstep
            i += 1
            Application.DoEvents()
        Loop While DispXVert < Xmax
        ' After the loop, DispXVert has passed the last tick, so subtracting one step puts the
        ' unit label above that last tick.
        myGraph.DrawString("MHz", drawFont, drawBrushBlue, New Point(DispXVert - DXstep, Ymin - 10))

        '----------------
        'Horizontal axis
        DispXhor = Ymax
        ' Runs exactly ten times, for PdB 0, -10 and so on down to -90. Starting at the top edge,
        ' it steps downward because DYstep is negative. The top tick carries the unit text instead
        ' of a number.
        Do
            myGraph.DrawLine(BlackPen, New Point(Xmin, DispXhor), New Point(Xmin + 5, DispXhor))
            If PdB = 0 Then
                ' DYstep is negative, so adding a quarter of it lifts each label slightly above
                ' its tick.
                myGraph.DrawString("  dBm", drawFont, drawBrushBlue, New Point(CInt(Xmin - 30), CInt(DispXhor + DYstep / 4)))
            Else
                myGraph.DrawString(Format(PdB, "0.0"), drawFont, drawBrushBlue, New Point(CInt(Xmin - 30), CInt(DispXhor + DYstep / 4)))
            End If
            Application.DoEvents()
            DispXhor -= DYstep
            PdB -= 10
        Loop While PdB > -100

        'Display heading'
        Using headFont As New Font("Arial", 12)
            ' The heading is drawn in white in the top margin at a fixed position.
            myGraph.DrawString("Spectral view harmonics and mixer intermodulation products", headFont, System.Drawing.Brushes.White, New Point(30, 15))
        End Using
        myGraph.Dispose()

    End Sub

    Public Sub DrawIF(ByRef P As PictureBox, Fmin As Integer, Fmax As Integer, IFC As Integer, IFBW As Integer, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer)

        Dim myGraph As Graphics = P.CreateGraphics

        ' Pixels per MHz, reused to place the box. For example, 640 pixels over 400 MHz gives 1.6.
        Dim xRatio As Double = (Xmax - Xmin) / (Fmax - Fmin)

        Dim size As New Size(IFBW * xRatio, (Ymin - Ymax))
        ' The box's left edge is the IF centre minus half the bandwidth, and it spans from the top
        ' edge down to the baseline. For example, IFC 300 and IFBW 50 with Fmin 100 and ratio 1.6
        ' give a left edge of 360 and a width of 80.
        Dim location As New Point(CInt(Xmin + ((IFC - Fmin) * xRatio) - ((IFBW / 2) * xRatio)), Ymax)

        Dim Rectan As New Rectangle(location, size)

        myGraph.DrawRectangle(GreenPen, Rectan)
        myGraph.Dispose()

    End Sub
    Public Sub DrawIFCurve(ByRef P As PictureBox, Fmin As Integer, Fmax As Integer, IFC As Integer, IFPBW As Integer, IFRBW As Integer, Rejection As Integer, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer)

        Dim myGraph As Graphics = P.CreateGraphics

        Dim xRatio As Double = (Xmax - Xmin) / (Fmax - Fmin)

        ' The rejection level sits Rejection percent of the plot height below the top, which
        ' matches Rejection dB on the 100 dB scale. For example, top 80, baseline 320 and
        ' Rejection 40 give y 176.
        Dim Pt1 As New Point(Xmin, CInt(Ymax - ((Ymax - Ymin) * Rejection / 100)))
        ' The six points trace a filter outline. It runs flat at the rejection level out to the
        ' reject-width edge, rises to the passband edge at the top, and crosses the passband. It
        ' then mirrors down and runs flat to Xmax.
        Dim Pt2 As New Point(CInt(Xmin + (xRatio * (IFC - (0.5 * IFRBW) - Fmin))), CInt(Ymax - ((Ymax - Ymin) * Rejection / 100)))
        Dim Pt3 As New Point(CInt(Xmin + (xRatio * (IFC - (0.5 * IFPBW) - Fmin))), Ymax)
        Dim Pt4 As New Point(CInt(Xmin + (xRatio * (IFC + (0.5 * IFPBW) - Fmin))), Ymax)
        Dim Pt5 As New Point(CInt(Xmin + (xRatio * (IFC + (0.5 * IFRBW) - Fmin))), CInt(Ymax - ((Ymax - Ymin) * Rejection / 100)))
        Dim Pt6 As New Point(Xmax, CInt(Ymax - ((Ymax - Ymin) * Rejection / 100)))

        myGraph.DrawLine(FuchsiaPen, Pt1, Pt2)
        myGraph.DrawLine(FuchsiaPen, Pt2, Pt3)
        myGraph.DrawLine(FuchsiaPen, Pt3, Pt4)
        myGraph.DrawLine(FuchsiaPen, Pt4, Pt5)
        myGraph.DrawLine(FuchsiaPen, Pt5, Pt6)
        myGraph.Dispose()


    End Sub

    ''' <summary>
    ''' Draws one intermodulation product as a vertical line coloured and numbered by its order m+n.
    ''' It returns True when the product lies strictly inside the IF band IFC±IFBW/2.
    ''' </summary>
    Public Function DrawIM(ByRef P As PictureBox, IFC As Double, IFBW As Double, Fmin As Integer, Fmax As Integer, IMFreq As Double, IMAmpl As Double, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer, m As Integer, n As Integer) As Boolean

        'Spectral line thickness
        Dim redPen As New System.Drawing.Pen(System.Drawing.Brushes.Red, SpectralWidth)
        ' These pens are rebuilt each call so they follow the current SpectralWidth, and all are
        ' disposed at the end. The local redPen and GreenPen hide the class fields of the same
        ' names.
        Dim OrangePen As New System.Drawing.Pen(System.Drawing.Brushes.Orange, SpectralWidth)
        Dim YellowPen As New System.Drawing.Pen(System.Drawing.Brushes.Yellow, SpectralWidth)
        Dim LightGreenPen As New System.Drawing.Pen(System.Drawing.Brushes.LightGreen, SpectralWidth)
        Dim GreenPen As New System.Drawing.Pen(System.Drawing.Brushes.Green, SpectralWidth)
        Dim WhiteSmokePen As New System.Drawing.Pen(System.Drawing.Brushes.WhiteSmoke, SpectralWidth)
        Dim LightBluePen As New System.Drawing.Pen(System.Drawing.Brushes.LightBlue, SpectralWidth)
        Dim LightCyanPen As New System.Drawing.Pen(System.Drawing.Brushes.LightCyan, SpectralWidth)
        Dim IMPen As New System.Drawing.Pen(System.Drawing.Brushes.LightSalmon, SpectralWidth)

        Dim myGraph As Graphics = P.CreateGraphics

        Dim xRatio As Double = (Xmax - Xmin) / (Fmax - Fmin)
        Dim yRatio As Double = (Ymin - Ymax) / 100
        Dim xPt As Integer
        Dim yPt As Integer

        Dim LinePt As Point
        LinePt = New Point

        DrawIM = False

        'Only draw df max and min frequency
        If (IMFreq > Fmin And IMFreq < Fmax) Then
            'Check if within center of IF
            If (IMFreq > (IFC - (IFBW / 2))) And (IMFreq < (IFC + IFBW / 2)) Then
                Debug.Print(CStr(IMFreq))
                ' The in-band result is set before the amplitude and order checks. So a product
                ' can return True even when no line gets drawn.
                DrawIM = True
            End If

            ' Frequency and dB become pixels. For example, -30 dB with 2.4 pixels per dB and top
            ' 80 gives yPt 152. The line then runs from yPt down to the baseline.
            xPt = CInt(((IMFreq - Fmin) * xRatio) + Xmin)
            yPt = CInt(Ymax - (IMAmpl * yRatio))

            ' Products at -99 dB or lower are not drawn.
            If IMAmpl > -99 Then
                ' Only orders 2 through 10 have a colour. Any other sum draws nothing.
                Select Case (n + m)
                    Case 2
                        myGraph.DrawLine(redPen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("2", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 3
                        myGraph.DrawLine(OrangePen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("3", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 4
                        myGraph.DrawLine(YellowPen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("4", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 5
                        myGraph.DrawLine(LightGreenPen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("5", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 6
                        myGraph.DrawLine(GreenPen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("6", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 7
                        myGraph.DrawLine(WhiteSmokePen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("7", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 8
                        myGraph.DrawLine(LightBluePen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("8", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 9
                        myGraph.DrawLine(LightCyanPen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("9", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                    Case 10
                        myGraph.DrawLine(IMPen, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("10", drawFont, drawBrushBlack, New Point(xPt - 3, yPt - 12))
                End Select
                Application.DoEvents()
            End If
        End If

        redPen.Dispose()
        OrangePen.Dispose()
        YellowPen.Dispose()
        LightGreenPen.Dispose()
        GreenPen.Dispose()
        WhiteSmokePen.Dispose()
        LightBluePen.Dispose()
        LightCyanPen.Dispose()
        IMPen.Dispose()
        myGraph.Dispose()

    End Function

    ''' <summary>
    ''' Draws the LO, or its j-th harmonic, as a labelled vertical line when it falls strictly
    ''' inside the displayed frequency range.
    ''' </summary>
    Public Sub DrawLO(ByRef P As PictureBox, Fmin As Integer, Fmax As Integer, LOFreq As Double, LOAmpl As Double, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer, j As Integer)

        'Spectral line thickness LinxSolid
        Dim LinSolid As New System.Drawing.Pen(System.Drawing.Brushes.LightSeaGreen, SpectralWidth)
        Dim LinSolidLO1 As New System.Drawing.Pen(System.Drawing.Brushes.LightSeaGreen, SpectralWidth)
        Dim LinSolidLO2 As New System.Drawing.Pen(System.Drawing.Brushes.LightSeaGreen, SpectralWidth)
        LinSolid.DashStyle = Drawing2D.DashStyle.Solid

        Dim myGraph As Graphics = P.CreateGraphics

        Dim xRatio As Double = (Xmax - Xmin) / (Fmax - Fmin)
        Dim yRatio As Double = (Ymin - Ymax) / 100
        Dim xPt As Integer
        Dim yPt As Integer

        Dim LinePt As Point
        LinePt = New Point

        'LO freq multiple
        LOFreq *= j

        'Only draw df max and min frequency
        If (LOFreq > Fmin And LOFreq < Fmax) Then

            ' LOFreq has already been multiplied by j here. For example, a 1000 MHz LO with j 2 is
            ' placed at 2000 MHz.
            xPt = CInt(((LOFreq - Fmin) * xRatio) + Xmin)
            yPt = CInt(Ymax - (LOAmpl * yRatio))

            If LOAmpl > -99 Then

                ' The yPt computed above is recomputed in each case. The second harmonic is drawn
                ' 25 dB below LOAmpl and the third 60 dB below. Any j other than 1 to 3 draws
                ' nothing.
                Select Case j
                    Case 1
                        yPt = CInt(Ymax - (LOAmpl * yRatio))
                        myGraph.DrawLine(LinSolid, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("1LO", drawFont, drawBrushBlack, New Point(xPt - 5, yPt - 12))
                    Case 2
                        yPt = CInt(Ymax - ((LOAmpl - 60 + 35) * yRatio))
                        myGraph.DrawLine(LinSolidLO1, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("2LO", drawFont, drawBrushBlack, New Point(xPt - 5, yPt - 12))
                    Case 3
                        yPt = CInt(Ymax - ((LOAmpl - 60) * yRatio))
                        myGraph.DrawLine(LinSolidLO2, New Point(xPt, yPt), New Point(xPt, Ymin))
                        myGraph.DrawString("3LO", drawFont, drawBrushBlack, New Point(xPt - 5, yPt - 12))
                End Select
                Application.DoEvents()
            End If
        End If
        LinSolid.Dispose()
        LinSolidLO1.Dispose()
        LinSolidLO2.Dispose()
        myGraph.Dispose()

    End Sub
    ''' <summary>
    ''' Maps a pixel x back to MHz and floors it with Int. For example, with 400 MHz over 640
    ''' pixels, MouseX 400 and Xmin 80 give 100 + 320 × 0.625, which reads "300 MHz".
    ''' </summary>
    Public Function MouseFreq(MouseX As Integer, Fmin As Integer, Fmax As Integer, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer) As String

        Dim xRatio As Double = (Fmax - Fmin) / (Xmax - Xmin)

        'X mouse outside graph area?
        MouseFreq = Int(Fmin + ((MouseX - Xmin) * xRatio)) & " MHz"

        ' Positions at or beyond either edge are clamped to the range bounds instead of being
        ' extrapolated.
        If MouseX <= Xmin Then
            MouseFreq = Fmin.ToString() & " MHz"
        End If

        If MouseX >= Xmax Then
            MouseFreq = Fmax.ToString() & " MHz"
        End If

    End Function
    ''' <summary>
    ''' The ratio is negative because Ymax is above Ymin, and the 100 matches the 0 to -100 dB
    ''' scale. For example, top 80, baseline 320 and MouseY 200 give -100 + (-120) × (-0.4167),
    ''' which reads "-50 dB".
    ''' </summary>
    Public Function MousedB(MouseY As Integer, dBmin As Integer, dBmax As Integer, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer) As String

        Dim yRatio As Double = 100 / (Ymax - Ymin)

        'Y mouse outside graph area?
        MousedB = Int(dBmin + ((MouseY - Ymin) * yRatio)) & " dB"

        ' At or above the top edge the readout is dBmax, and at or below the baseline it is dBmin.
        If MouseY <= Ymax Then
            MousedB = dBmax.ToString() & " dB"
        End If

        If MouseY >= Ymin Then
            MousedB = dBmin.ToString() & " dB"
        End If

    End Function
    ''' <summary>
    ''' Writes an IF error marker at a fixed spot near the lower left. It is grey when N is 1 or
    ''' less and red otherwise.
    ''' </summary>
    Public Sub IFerror(P As PictureBox, N As Integer)

        Dim myGraph As Graphics = P.CreateGraphics

        Dim errFont As New Font("Arial", 8)
        If N <= 1 Then
            myGraph.DrawString("IF ERROR", errFont, System.Drawing.Brushes.DarkGray, New Point(3, 260))
        Else
            myGraph.DrawString("IF ERROR", errFont, System.Drawing.Brushes.Red, New Point(3, 260))
            ' Beeps only in the red case, and only when the IFErrorBeep setting is on.
            If IFErrorBeep Then Beep()
        End If
        errFont.Dispose()
        myGraph.Dispose()

    End Sub
End Class
