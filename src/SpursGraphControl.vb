' Draws a mixer frequency plan onto a PictureBox: a frequency axis with labelled rails, thick bars
' for the RF, LO and mirror bands, an IF filter outline, vertical lines for mixing products and LO
' harmonics, and an IF error label. Each drawing method takes a fresh Graphics from CreateGraphics
' and disposes it, so the marks last only until the control next repaints. DrawAxis refreshes the
' control first, so it must run before the other drawing calls or it wipes their output. Two
' frequency-to-pixel mappings are used: the bar methods divide by a MHz-per-pixel Resolution and
' add a fixed 25-pixel offset, while the curve methods scale by pixels per MHz from Xmin.
' MouseFreq and MousedB invert the curve mapping to give cursor readouts.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Public Class SpursGraphControl

    ''' <summary>
    ''' BlackPen draws the axis line and ticks; GreenPen draws the three label rails that the thick
    ''' bars are later laid over.
    ''' </summary>
    Private BlackPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Black, 1)
    Private BluePen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Blue, 1)
    Private GreenPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Green, 1)
    Private RedPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Red, 1)

    ''' <summary>
    ''' These 7-pixel pens give the RF, LO and mirror bars their width; their rows match the RF, LO
    ''' and MIR rails drawn by DrawAxis.
    ''' </summary>
    Private RFPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Red, 7)
    Private LOPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Green, 7)
    Private IFPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Yellow, 7)
    Private MirrorPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.White, 7)
    Private FuchsiaPen As System.Drawing.Pen = New System.Drawing.Pen(Brushes.Fuchsia, 1)

    ''' <summary>
    ''' Shared by every label call, so the same font and brushes are reused for each call rather
    ''' than created each time.
    ''' </summary>
    Private drawFont As New Drawing.Font("Arial", 8)
    Private drawBrushBlack As New SolidBrush(Color.Black)
    Private drawBrushBlue As New SolidBrush(Color.Blue)

    Dim Tools As New Toolbox

    ''' <summary>
    ''' M is a margin in pixels taken off the right edge; a 600-pixel-wide box with M of 25 gives
    ''' 575.
    ''' </summary>
    Function GetXMax(ByRef P As PictureBox, ByVal M As Integer) As Integer
        ' Get the maximum X position in the graphic
        Return (P.Size.Width - M)
    End Function

    Function GetXmin(ByRef P As PictureBox, ByVal M As Integer) As Integer
        ' Get the minimum X position in the graphic
        Return (M)
    End Function

    ''' <summary>
    ''' M is a percentage of the height; the result mirrors GetYmin about the box height, so a
    ''' 300-pixel box with M of 90 gives 270 while GetYmin gives 30.
    ''' </summary>
    Function GetYMax(ByRef P As PictureBox, ByVal M As Integer) As Integer
        ' Get the maximum Y position in the graphic
        Return (P.Size.Height - ((100 - M) / 100 * P.Size.Height))
    End Function

    ''' <summary>
    ''' A 300-pixel box with M of 90 gives (100 - 90) / 100 * 300 = 30; the Double result is rounded
    ''' on return as Integer.
    ''' </summary>
    Function GetYmin(ByRef P As PictureBox, ByVal M As Integer) As Integer
        ' Get the minimum Y position in the graphic
        Return ((100 - M) / 100 * P.Size.Height)
    End Function

    Sub DrawAxis(ByRef P As PictureBox, ByVal Fmin As Integer, ByVal Fmax As Integer, ByVal Xmin As Integer, ByVal Xmax As Integer,
                 ByVal Ypos As Integer)
        ' Draw the X Y axis into the graphic
        If Fmin = 0 Or Fmax = 0 Then Exit Sub
        ' P.Refresh below clears anything drawn earlier through CreateGraphics, and DoEvents lets
        ' that repaint finish so it does not erase the new axis afterwards.
        Dim MyGraphics As Graphics = P.CreateGraphics()
        Dim i As Integer, Xpos As Integer
        Dim XNdiv As Integer = 20
        ' The span is split into 20 divisions and the pixel step is rounded to an Integer, so
        ' ticks can drift from Xmax; with Xmin 25 and Xmax 575 the step of 27.5 rounds to 28.
        Dim XNpixel As Integer = (Xmax - Xmin) / XNdiv
        Dim Fdelta As Integer = Fmax - Fmin
        ' MHz per division stays a Double so labels are not truncated; Fmin 100 and Fmax 500 give
        ' 20 MHz steps.
        Dim FNpixel As Double = Fdelta / XNdiv

        Dim verticalStringFormat As New StringFormat()
        verticalStringFormat.FormatFlags = StringFormatFlags.DirectionVertical

        P.Refresh()
        Application.DoEvents()

        ' Draw axis
        MyGraphics.DrawLine(BlackPen, New Point(Xmin, Ypos), New Point(Xmax, Ypos))

        ' Draw Xaxis
        Xpos = Xmin
        ' The first label is placed alone; the loop then draws each label at the current position
        ' and the tick one step behind it.
        MyGraphics.DrawString(Fmin, drawFont, drawBrushBlue, New Point(Xpos - 7, Ypos + 10), verticalStringFormat)
        Xpos = Xpos + XNpixel
        i = 1
        ' With Xmin 25, Xmax 575 and a 28-pixel step the loop runs 20 times, the last label
        ' reading 500 at pixel 585, and the closing tick also lands at 585 rather than 575.
        Do
            MyGraphics.DrawLine(BlackPen, New Point(Xpos - XNpixel, Ypos - 5), New Point(Xpos - XNpixel, Ypos + 5))
            MyGraphics.DrawString(Fmin + i * FNpixel, drawFont, drawBrushBlue, New Point(Xpos - 7, Ypos + 10), verticalStringFormat)
            Xpos = Xpos + XNpixel
            i = i + 1
            Application.DoEvents()
        Loop While Xpos < (Xmax + XNpixel)
        MyGraphics.DrawLine(BlackPen, New Point(Xpos - XNpixel, Ypos - 5), New Point(Xpos - XNpixel, Ypos + 5))

        ' Drow the Thick labels
        MyGraphics.DrawString("LO", drawFont, drawBrushBlue, New Point(Xmin - 25, Ypos - 27))
        ' Rails sit 20, 40 and 60 pixels above the axis; DrawLO, DrawRFInput and DrawMirror draw
        ' their bars at these same offsets.
        MyGraphics.DrawLine(GreenPen, New Point(Xmin, Ypos - 20), New Point(Xmax, Ypos - 20))
        MyGraphics.DrawString("RF", drawFont, drawBrushBlue, New Point(Xmin - 25, Ypos - 47))
        MyGraphics.DrawLine(GreenPen, New Point(Xmin, Ypos - 40), New Point(Xmax, Ypos - 40))
        MyGraphics.DrawString("MIR", drawFont, drawBrushBlue, New Point(Xmin - 25, Ypos - 67))
        MyGraphics.DrawLine(GreenPen, New Point(Xmin, Ypos - 60), New Point(Xmax, Ypos - 60))

        ' Draw Y axis
        MyGraphics.DrawString("MHz", drawFont, drawBrushBlue, New Point(Xmin - 25, Ypos - 7))

        ' Print title
        Using TitleFont As New Font("Arial", 7)
            MyGraphics.DrawString("RF, LO and IF graphical configurator", TitleFont, drawBrushBlack, New Point(5, 5))
        End Using
        MyGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Pixel = frequency / Resolution + 25, with no start frequency subtracted, so pixel 25 stands
    ''' for 0 MHz; Fmin 1000 with Resolution 2 starts the bar at pixel 525.
    ''' </summary>
    Sub DrawRFInput(ByRef P As PictureBox, ByVal Fmin As Integer, ByVal Fmax As Integer, ByVal Ypos As Integer,
                    ByVal Resolution As Double)
        ' Draw the RF input signal
        Dim Xpmin As Integer = Fmin / Resolution + 25
        Dim Xpmax As Integer = Fmax / Resolution + 25

        Dim MyGraphics As Graphics = P.CreateGraphics()
        MyGraphics.DrawLine(RFPen, New Point(Xpmin, (Ypos - 40)), New Point(Xpmax, (Ypos - 40)))
        MyGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Same mapping as DrawRFInput, drawn on the LO rail 20 pixels above the axis.
    ''' </summary>
    Sub DrawLO(ByRef P As PictureBox, ByVal Fmin As Integer, ByVal Fmax As Integer, ByVal Ypos As Integer,
               ByVal Resolution As Double)
        ' Draw the LO input signal
        Dim Xpmin As Integer = Fmin / Resolution + 25
        Dim Xpmax As Integer = Fmax / Resolution + 25

        Dim MyGraphics As Graphics = P.CreateGraphics()
        MyGraphics.DrawLine(LOPen, New Point(Xpmin, (Ypos - 20)), New Point(Xpmax, (Ypos - 20)))
        MyGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Same mapping as DrawRFInput, drawn on the MIR rail 60 pixels above the axis.
    ''' </summary>
    Sub DrawMirror(ByRef P As PictureBox, ByVal Fmin As Integer, ByVal Fmax As Integer, ByVal Ypos As Integer,
                   ByVal Resolution As Double)
        ' Draw the Mirror input signal
        Dim Xpmin As Integer = Fmin / Resolution + 25
        Dim Xpmax As Integer = Fmax / Resolution + 25

        Dim MyGraphics As Graphics = P.CreateGraphics()
        MyGraphics.DrawLine(MirrorPen, New Point(Xpmin, (Ypos - 60)), New Point(Xpmax, (Ypos - 60)))
        MyGraphics.Dispose()

    End Sub

    ''' <summary>
    ''' Inverts the bar mapping: pixel 125 with Resolution 2 and Fstart 100 gives (125 - 25) * 2 +
    ''' 100 = 300 MHz; Fstart 0 matches the bars exactly.
    ''' </summary>
    Function GetIF(ByRef P As PictureBox, ByVal Xpixel As Integer, ByVal Resolution As Double,
                   ByVal Ypos As Integer, ByVal Fstart As Integer) As Integer
        Dim F As Integer = (Xpixel - 25) * Resolution + Fstart
        Return F
    End Function

    Sub DrawIFCurve(ByRef P As PictureBox, ByVal Fmin As Integer, ByVal Fmax As Integer, ByVal IFC As Integer,
                    ByVal IFPBW As Integer, ByVal IFRBW As Integer, ByVal Rejection As Integer,
                    ByVal Xmin As Integer, ByVal Xmax As Integer, ByVal Ymin As Integer, ByVal Ymax As Integer)

        ' Draw the IF passband and stopband
        ' IFP BW = IF Passband width UNITS IN MHz
        ' IFS BW = IF Stopband width UNITS IN MHz/Rejection
        Dim MyGraphics As Graphics = P.CreateGraphics()
        ' Pixels per MHz; Fmax must differ from Fmin, since a zero span makes the scale infinite
        ' and the Point conversions below then fail.
        Dim FreqResolution = (Xmax - Xmin) / (Fmax - Fmin)       ' Resolution in pixels/MHz
        ' Rejection is a percentage of the Ymax-to-Ymin span, so the stopband sits that far from
        ' Ymax while the passband sits on Ymax itself.
        Dim Pmin As New Point(Xmin, Ymax - ((Ymax - Ymin) * Rejection / 100))                       ' dB point to draw .. start of curve
        ' With 1 pixel per MHz from Xmin 25 and Fmin 0, IFC 200, IFRBW 60 and IFPBW 20 give
        ' corners at pixels 195, 215, 235 and 255.
        Dim PC1 As New Point(Xmin + FreqResolution * (IFC - IFRBW * 0.5 - Fmin), Ymax - ((Ymax - Ymin) * Rejection / 100)) ' dB point to draw .. roll off start
        Dim Pbmin As New Point(Xmin + FreqResolution * (IFC - IFPBW * 0.5 - Fmin), ((Ymin - Ymin) + Ymax))         ' dB point to draw .. pass band left side
        Dim Pbmax As New Point(Xmin + FreqResolution * (IFC + IFPBW * 0.5 - Fmin), ((Ymin - Ymin) + Ymax))         ' dB point to draw .. pass band right side
        Dim PC2 As New Point(Xmin + FreqResolution * (IFC + IFRBW * 0.5 - Fmin), Ymax - ((Ymax - Ymin) * Rejection / 100)) ' dB point to draw .. roll off end point
        Dim Pmax As New Point(Xmax, Ymax - ((Ymax - Ymin) * Rejection / 100))                       ' dB point to draw .. end of curve

        ' Five segments trace the filter shape: flat stopband, rising skirt, flat passband,
        ' falling skirt, flat stopband to Xmax.
        MyGraphics.DrawLine(FuchsiaPen, Pmin, PC1)
        MyGraphics.DrawLine(FuchsiaPen, PC1, Pbmin)
        MyGraphics.DrawLine(FuchsiaPen, Pbmin, Pbmax)
        MyGraphics.DrawLine(FuchsiaPen, Pbmax, PC2)
        MyGraphics.DrawLine(FuchsiaPen, PC2, Pmax)
        MyGraphics.Dispose()

    End Sub


    ''' <summary>
    ''' Pens are built per call from the global spectral width, so a width change takes effect on
    ''' the next product drawn; all are disposed before returning.
    ''' </summary>
    Function DrawIM(ByRef P As PictureBox, ByVal IFC As Double, ByVal IFBW As Double, ByVal Fmin As Integer, ByVal Fmax As Integer,
                    ByVal IMFreq As Double, ByVal IMAmpl As Double, ByVal Xmin As Integer, ByVal Xmax As Integer,
                    ByVal Ymin As Integer, ByVal Ymax As Integer, m As Integer, n As Integer) As Boolean
        ' Draw the intercept point curves
        Dim printIF As Pen = New System.Drawing.Pen(Brushes.Red, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF2 As Pen = New System.Drawing.Pen(Brushes.Orange, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF3 As Pen = New System.Drawing.Pen(Brushes.Yellow, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF4 As Pen = New System.Drawing.Pen(Brushes.LightGreen, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF5 As Pen = New System.Drawing.Pen(Brushes.Green, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF6 As Pen = New System.Drawing.Pen(Brushes.WhiteSmoke, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF7 As Pen = New System.Drawing.Pen(Brushes.LightBlue, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF8 As Pen = New System.Drawing.Pen(Brushes.LightCyan, GlobalsMixerSpurs.SpectralWidth)
        Dim printIF9 As Pen = New System.Drawing.Pen(Brushes.LightSalmon, GlobalsMixerSpurs.SpectralWidth)

        Dim MyGraphics As Graphics = P.CreateGraphics()
        Dim Resolution = (Xmax - Xmin) / (Fmax - Fmin)
        Dim X, Y As Integer
        ' Pixels per dB over a 100 dB span; with Ymax 30 and Ymin 270 an amplitude of -50 lands at
        ' Y 150 and 0 dB lands on Ymax.
        Dim Yresolution = (Ymin - Ymax) / 100
        Dim DrawPoint As Point = Nothing
        Dim Render As Boolean
        Render = False
        ' Bounds are strict, so a product exactly at Fmin or Fmax is neither drawn nor reported.
        If IMFreq > Fmin And IMFreq < Fmax Then
            ' The return flag marks products strictly inside the IF band, e.g. IFC 70 and IFBW 10
            ' accept 72 but not 75, yet products outside the band are still drawn.
            If IMFreq > IFC - IFBW / 2 And IMFreq < IFC + IFBW / 2 Then
                Debug.Print(IMFreq)
                Render = True
            End If
            X = (IMFreq - Fmin) * Resolution + Xmin
            Y = Ymax - IMAmpl * Yresolution
            ' Amplitudes at or below -99 are treated as absent and skipped.
            If IMAmpl > -99 Then
                ' The colour and label follow the product order m + n; any sum outside 2 to 10
                ' draws nothing but can still set the return flag.
                Select Case n + m 'Select the color depending the IF
                    Case 2
                        MyGraphics.DrawLine(printIF, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("2", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 3
                        MyGraphics.DrawLine(printIF2, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("3", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 4
                        MyGraphics.DrawLine(printIF3, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("4", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 5
                        MyGraphics.DrawLine(printIF4, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("5", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 6
                        MyGraphics.DrawLine(printIF5, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("6", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 7
                        MyGraphics.DrawLine(printIF6, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("7", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 8
                        MyGraphics.DrawLine(printIF7, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("8", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 9
                        MyGraphics.DrawLine(printIF8, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("9", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                    Case 10
                        MyGraphics.DrawLine(printIF9, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("10", drawFont, drawBrushBlack, New Point(X - 3, Y - 12))
                End Select
                Application.DoEvents()
            End If
        End If
        printIF.Dispose()
        printIF2.Dispose()
        printIF3.Dispose()
        printIF4.Dispose()
        printIF5.Dispose()
        printIF6.Dispose()
        printIF7.Dispose()
        printIF8.Dispose()
        printIF9.Dispose()
        MyGraphics.Dispose()
        Return Render
    End Function

    ''' <summary>
    ''' Overload that draws the j-th LO harmonic as a vertical line instead of a bar.
    ''' </summary>
    Sub DrawLO(ByRef P As PictureBox, ByVal Fmin As Integer, ByVal Fmax As Integer, ByVal LOFreq As Double,
                    ByVal LOAmpl As Double, ByVal Xmin As Integer, ByVal Xmax As Integer,
                    ByVal Ymin As Integer, ByVal Ymax As Integer, j As Integer)

        ' Draw the intercept point curves
        Dim printLO As Pen = New System.Drawing.Pen(Brushes.LightSeaGreen, GlobalsMixerSpurs.SpectralWidth)
        Dim printLO2 As Pen = New System.Drawing.Pen(Brushes.LightSeaGreen, GlobalsMixerSpurs.SpectralWidth)
        Dim printLO3 As Pen = New System.Drawing.Pen(Brushes.LightSeaGreen, GlobalsMixerSpurs.SpectralWidth)
        printLO.DashStyle = Drawing2D.DashStyle.Solid

        Dim MyGraphics As Graphics = P.CreateGraphics()
        Dim Resolution = (Xmax - Xmin) / (Fmax - Fmin)
        Dim X, Y As Integer
        Dim Yresolution = (Ymin - Ymax) / 100
        Dim DrawPoint As Point = Nothing
        ' LOFreq is passed ByVal, so scaling it to the harmonic does not touch the caller's value.
        LOFreq = LOFreq * j

        If LOFreq > Fmin And LOFreq < Fmax Then
            X = (LOFreq - Fmin) * Resolution + Xmin
            Y = Ymax - LOAmpl * Yresolution
            If LOAmpl > -99 Then
                ' Higher harmonics are drawn 25 dB (j = 2) and 60 dB (j = 3) below the LO
                ' amplitude; any other j draws nothing.
                Select Case j
                    Case 1
                        Y = Ymax - LOAmpl * Yresolution
                        MyGraphics.DrawLine(printLO, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("1LO", drawFont, drawBrushBlack, New Point(X - 5, Y - 12))
                    Case 2
                        Y = Ymax - (LOAmpl - 25) * Yresolution
                        MyGraphics.DrawLine(printLO2, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("2LO", drawFont, drawBrushBlack, New Point(X - 5, Y - 12))
                    Case 3
                        Y = Ymax - (LOAmpl - 60) * Yresolution
                        MyGraphics.DrawLine(printLO3, New Point(X, Y), New Point(X, Ymin))
                        MyGraphics.DrawString("3LO", drawFont, drawBrushBlack, New Point(X - 5, Y - 12))
                End Select
                Application.DoEvents()
            End If

        End If
        printLO.Dispose()
        printLO2.Dispose()
        printLO3.Dispose()
        MyGraphics.Dispose()
    End Sub


    Function MouseFreq(ByVal MouseX As Integer, ByVal Fmin As Integer, ByVal Fmax As Integer,
                       ByVal Xmin As Integer, ByVal Xmax As Integer) As String
        ' Get the frequency of the mouse
        Dim FrequencyResolution As Double = (Fmax - Fmin) / (Xmax - Xmin)
        ' Int floors the interpolated frequency; with Fmin 100, Fmax 500, Xmin 25 and Xmax 425 the
        ' scale is 1 MHz per pixel and MouseX 125 reads "200 MHz".
        MouseFreq = Int(Fmin + (MouseX - Xmin) * FrequencyResolution) & " MHz"
        ' Positions at or beyond either edge are clamped to the end frequencies.
        If MouseX <= Xmin Then MouseFreq = Fmin.ToString + " MHz"
        If MouseX >= Xmax Then MouseFreq = Fmax.ToString + " MHz"
    End Function

    Function MousedB(ByVal MouseY As Integer, ByVal dBmin As Integer, ByVal dBmax As Integer,
                     ByVal Xmin As Integer, ByVal Xmax As Integer, ByVal Ymin As Integer, ByVal Ymax As Integer) As String
        ' Get the dB Value of the mouse
        Dim MouseGraphResolution As Double = (100) / (Ymax - Ymin)
        ' The interpolation assumes 100 dB across the Ymin-to-Ymax pixel span, independent of
        ' dBmin and dBmax.
        MousedB = Int(dBmin + (MouseY - Ymin) * MouseGraphResolution) & " dB"
        ' The clamps run in order, so when MouseY meets both conditions the dBmin text is the one
        ' returned.
        If MouseY <= Ymax Then MousedB = dBmax.ToString + " dB"
        If MouseY >= Ymin Then MousedB = dBmin.ToString + " dB"

    End Function

    Sub IFerror(ByVal P As PictureBox, ByVal N As Integer)
        ' Draw the IF error label
        Dim MyGraphics As Graphics = P.CreateGraphics()
        ' N of 1 or less shows the label greyed; larger N shows it red and may beep, depending on
        ' the global IFErrorBeep flag.
        If N <= 1 Then
            MyGraphics.DrawString("IF ERROR", drawFont, Brushes.DarkGray, New Point(3, 260))
        Else
            MyGraphics.DrawString("IF ERROR", drawFont, Brushes.Red, New Point(3, 260))
            If GlobalsMixerSpurs.IFErrorBeep = True Then Beep()
        End If
        MyGraphics.Dispose()

    End Sub


End Class
