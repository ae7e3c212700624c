Option Compare Text
''' <summary>
''' Draws chart axes straight onto a PictureBox surface. One instance keeps its pens, fonts and
''' brushes for every call.
''' </summary>
Public Class HIRFgraphs
    Dim BlackPen As New Pen(Brushes.Black, 1)
    Dim BluePen As New Pen(Brushes.Blue, 1)
    Dim GreenPen As New Pen(Brushes.Green, 1)
    Dim RedPen As New Pen(Brushes.Red, 1)
    Dim FuchsiaPen As New Pen(Brushes.Fuchsia, 1)
    Dim drawFont As System.Drawing.Font = New System.Drawing.Font("Arial", 8)
    Dim drawFontSmall As System.Drawing.Font = New System.Drawing.Font("Arial", 7)
    Dim drawBrushBlack As New SolidBrush(Color.Black)
    Dim drawBrushBlue As New SolidBrush(Color.Blue)
    ''' <summary>
    ''' Xmin and Xmax are the left and right pixels, and Ymin and Ymax the bottom and top pixels, so
    ''' Ymin must be greater than Ymax. XLogLin and YLogLin choose "Lin" or "Log". With Option
    ''' Compare Text the match ignores case, and any other value draws no marks for that axis.
    ''' </summary>
    Public Sub DrawAxis(ByRef P As PictureBox, Fmin As Double, Fmax As Double, Xmin As Integer, Xmax As Integer, Ymin As Integer, Ymax As Integer, T As String, S As Integer, XLogLin As String, YLogLin As String)
        'savings of enterd values Xmin=left, Xmax=Right; Ymin=botton, Ymaxup and Fmin=smaller frequency, Fmax=higher frequency
        If Fmin = 0 Or Fmax = 0 Then Exit Sub
        Dim g As Graphics
        ' The control does not keep anything drawn through CreateGraphics, so the next repaint of
        ' P erases all of it.
        g = P.CreateGraphics
        'Here is the Trick to draw complete and centered with proportions acording to the size of the picture box regardless of the size required
        Dim IncrementY As Integer
        Dim IncrementX As Integer           ' will hold the increment for each loop of axe ponits
        Dim Y As Integer                    'will hold the Y coordinate of the axe
        Dim X As Integer                    'will hold the X coordinate of the axe
        Dim DeltaYAxis As Integer           'will be the Y maximum value of the axe (Vertical axe)
        Dim DeltaXAxis As Integer           'will be the X maximum value of the axe (Horizontal axe)
        ' Screen Y grows downward, so bottom minus top gives a positive height.
        DeltaYAxis = Ymin - Ymax
        DeltaXAxis = Xmax - Xmin
        ' Assigning to an Integer rounds to even: a 500 px axis gives 12.5, which becomes 12, so
        ' 40 steps may not end exactly at Xmax.
        IncrementX = DeltaXAxis / 40
        IncrementY = DeltaYAxis / 10
        Dim DivI As Double                     'Will hold the value to be substracted for the increment of new hor. points
        Dim DeltaF As Double
        Dim NbreOrdersY1 As Integer            'How many orders are in the Y axe
        'here is the way we find the number of Frequencies and to which magnitude
        DeltaF = Fmax - Fmin
        ' This is the frequency step per tick: 1 to 1001 MHz gives 1000 / 40 = 25 MHz.
        DivI = DeltaF / 40            ' here Why 40? because the funtion V(f) is linear we must break it in a certain number of lines,
        'the selection of 40 is just because the maximum number of lines for lin scale is 40 (from 0 to 40)
        ' Now, S will hold the initial value value to be written in the graphic for the axe marks (about the Y axe)
        Dim ValS As Integer = S             'will hold the value written at each mark of the Y axe
        ' This is the label step for the linear Y axis: S = 200 gives 20, so the labels run 200,
        ' 180, ... 20.
        Dim DivS As Integer = S / 10        'will hold the step between two values of the Y axe
        Dim ValMin As Double = 0.01
        Dim ValMax As Double = 50000
        Dim ll As Integer
        Dim MaxOrderX1 As Integer            'Here will be saved the number of the zone to be drawn
        Dim DC As Integer                   'will be used for the horizontal decades logaritmico scale
        Dim DeltaDC As Integer
        Dim GO As Integer                  'will be used as a multiplicator for the line points( P() )
        Dim cteYLog As Double
        Dim L As Integer
        Dim jj As Integer
        Dim SF As StringFormat = New StringFormat()    'is used in the instruction .drawstring. Here is changed to vertical written string
        SF.FormatFlags = StringFormatFlags.DirectionVertical
        Dim ValX0 As Integer
        Dim pm As Double
        Dim RoundMaxF As Double
        Dim valFPow As Integer
        Dim VQuotientFmax As Double
        Dim VQuotientFmin As Double
        Dim cteY2 As Double
        'find the title of the function to be drawn V(f), E(d), E(h), HV(d), HV(z), HE(z), HE(d)



        P.Image = Nothing
        ' The box is cleared and repainted before drawing, because a repaint arriving after the
        ' lines were drawn would wipe them.
        P.Refresh()
        Application.DoEvents()
        ' The title is placed 220 px left of the right edge, so it follows the box width.
        g.DrawString(T, drawFontSmall, drawBrushBlue, New Point(P.Width - 220, 10))
        'Draw X axe with main index marks
        g.DrawLine(BlackPen, New Point(Xmin, Ymin), New Point(Xmin, Ymax))   'Y axe vertival line
        g.DrawLine(BlackPen, New Point(Xmin, Ymin), New Point(Xmax, Ymin))     'X axe horizontal line
        'Vertical texto for the axes:
        g.DrawString("V/m", drawFont, drawBrushBlue, New Point(20, 20))
        Select Case XLogLin
            Case "Lin"                                                      ' for lineal scale
                X = Xmin                                 'Will be the X coordinate
                g.DrawString(Fmin, drawFont, drawBrushBlue, New Point(X - IncrementX / 3, Ymin + 10), SF)     'draws the first value of the X axe
                X = X + IncrementX
                Dim K As Integer
                K = 1                                  ' this product is used because the values of the frequencies
                'may have decimals and as the range in X is dived in 40 equal parts, instead to write values of 0.25 or 0.5
                'it will write .25*40 =10 or .5*40=20 so, writing 10,20 ....
                Do
                    g.DrawLine(BlackPen, New Point(X, Ymin - 5), New Point(X, Ymin + 5))                        'draws the value marks on X axe
                    ' The "#" format prints the value rounded to whole MHz.
                    g.DrawString(Format(Fmin + K * DivI, "#"), drawFont, drawBrushBlue, New Point(X - IncrementX / 4, Ymin + 12), SF) 'draws the values of the X axe
                    X = X + IncrementX
                    K = K + 1
                    Application.DoEvents()
                Loop Until K > 40 Or X > Xmax
                ' X has moved one step past the last tick, so X - IncrementX puts MHz beside that
                ' tick.
                g.DrawString("MHz", drawFont, drawBrushBlue, New Point(X - IncrementX + 5, Ymin - 10))             'writes the units of the frequency scale and at inmediate value
            Case "Log"                                                      '   for logaritmic scale
                'Will be used as base 10 scale between Fmax and Fmin so that the best fit can be done according to soft applied range for calculations
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis * 2 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis * 2 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                      'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis * 3 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis * 3 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis * 4 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis * 4 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis * 5 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis * 5 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis * 6 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis * 6 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
                DC = 2
                Do                       'this Do...loop is to draw the middle secondary grid marks
                    If Xmin + DeltaXAxis * 7 / 7 + Math.Log10(DC) * DeltaXAxis / 7 <= Xmax Then g.DrawLine(BlackPen, New Point(Xmin + DeltaXAxis * 7 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin), New Point(Xmin + DeltaXAxis * 7 / 7 + Math.Log10(DC) * DeltaXAxis / 7, Ymin - 5)) 'draws the Log value marks
                    DC = DC + 1
                Loop Until DC > 10
        End Select

        'Draw the Y axe and his marks
        '********* Starting writing of the Y and X scales
        Select Case YLogLin
            Case "Lin"
                ' Ten marks are drawn from Ymax downward, IncrementY apart, labelled S, S-DivS,
                ' and so on. With S = 100 and a 300 px height, 100 sits at Ymax and 10 at
                ' Ymax+270, and Ymin is left unlabelled.
                DC = 0                                    'Will be the Y coordinate of the lineal scale
                Do
                    g.DrawLine(BlackPen, New Point(Xmin, Ymax + DC * IncrementY), New Point(Xmin + 5, Ymax + DC * IncrementY))
                    g.DrawString(Format(ValS, "0"), drawFontSmall, drawBrushBlue, New Point(1, Ymax + DC * IncrementY - 6))
                    ValS = ValS - DivS
                    DC = DC + 1
                Loop Until DC > 9
            Case "Log"
                ' The log Y axis ignores S and uses three fixed decades of DeltaYAxis/3 each,
                ' labelled 10-100, 200-1000 and 2000-10000 V/m.
                ValS = 10
                DivS = 10
                DC = 1
                Do
                    Select Case DC
                        Case 1 To 9    ' so Wlll be from 1 to 9 so it can draw the number logaritmicaly from 1,another 1, ten times from 1 to 2 or 1,2 3,4,5,,6..,10
                            ' DC = 1 gives Log10 = 0, so the label 10 sits on the X axis at Ymin.
                            ' With a 300 px height a decade is 100 px and 2 lies 30 px above its
                            ' start.
                            g.DrawLine(BlackPen, New Point(Xmin, Ymin - Math.Log10(DC) * (DeltaYAxis / 3)), New Point(Xmin + 5, Ymin - Math.Log10(DC) * (DeltaYAxis / 3)))
                        Case Is = 10   'Will draw the main mark if is number 10
                            ' The top of each decade is drawn across to Xmax as a horizontal grid
                            ' line.
                            g.DrawLine(BlackPen, New Point(Xmin, Ymin - Math.Log10(DC) * (DeltaYAxis / 3)), New Point(Xmax, Ymin - Math.Log10(DC) * (DeltaYAxis / 3)))
                    End Select
                    g.DrawString(Format(ValS, "0"), New Font("Arial", 7), New SolidBrush(Color.Blue), New Point(1, Ymin - Math.Log10(DC) * (DeltaYAxis / 3) - 6))
                    ValS = ValS + DivS
                    DC = DC + 1
                Loop Until DC > 10
                ValS = 200
                DivS = 100
                ' The count starts at 2 because this decade's 1 mark is the previous decade's 10
                ' line, which already carries the label 100.
                DC = 2
                Do
                    Select Case DC
                        Case 2 To 9
                            g.DrawLine(BlackPen, New Point(Xmin, Ymin - DeltaYAxis / 3 - Math.Log10(DC) * (DeltaYAxis / 3)), New Point(Xmin + 5, Ymin - DeltaYAxis / 3 - Math.Log10(DC) * (DeltaYAxis / 3)))
                        Case Is = 10
                            g.DrawLine(BlackPen, New Point(Xmin, Ymin - DeltaYAxis / 3 - Math.Log10(DC) * (DeltaYAxis / 3)), New Point(Xmax, Ymin - DeltaYAxis / 3 - Math.Log10(DC) * (DeltaYAxis / 3)))
                    End Select
                    g.DrawString(Format(ValS, "0"), New Font("Arial", 7), New SolidBrush(Color.Blue), New Point(1, Ymin - DeltaYAxis / 3 - Math.Log10(DC) * (DeltaYAxis / 3) - 6))
                    ValS = ValS + DivS
                    DC = DC + 1
                Loop Until DC > 10
                ValS = 2000
                DivS = 1000
                ' This also starts at 2, since 1000 was written by the loop above.
                DC = 2
                Do
                    Select Case DC
                        Case 2 To 9
                            g.DrawLine(BlackPen, New Point(Xmin, Ymin - 2 * (DeltaYAxis / 3) - Math.Log10(DC) * (DeltaYAxis / 3)), New Point(Xmin + 5, Ymin - 2 * (DeltaYAxis / 3) - Math.Log10(DC) * (DeltaYAxis / 3)))
                        Case Is = 10
                            g.DrawLine(BlackPen, New Point(Xmin, Ymin - 2 * (DeltaYAxis / 3) - Math.Log10(DC) * (DeltaYAxis / 3)), New Point(Xmax, Ymin - 2 * (DeltaYAxis / 3) - Math.Log10(DC) * (DeltaYAxis / 3)))
                    End Select
                    g.DrawString(Format(ValS, "0"), New Font("Arial", 7), New SolidBrush(Color.Blue), New Point(1, Ymin - 2 * (DeltaYAxis / 3) - Math.Log10(DC) * (DeltaYAxis / 3) - 6))
                    ValS = ValS + DivS
                    DC = DC + 1
                Loop Until DC > 10
        End Select
        g.Dispose()
        Exit Sub
    End Sub
End Class
