Imports ZedGraph
Imports System.Numerics

''' <summary>
''' LC ladder filter design from the normalised low-pass prototype, shared by the Butterworth and
''' Chebyshev calculators. The ladder starts with a shunt element; Transform is "LP", "HP", "BP"
''' or "BS". F1 is the cut-off (LP/HP) or lower edge (BP/BS), F2 the upper edge, both in Hz.
''' </summary>
Module LCLadder

    Public Sub Butterworth(Transform As String, N As Integer, F1 As Double, F2 As Double, Z0 As Double, Unit As String, lst As ListBox, ZG As ZedGraphControl)
        Dim g(N + 1) As Double
        g(0) = 1
        For k = 1 To N
            g(k) = 2 * Math.Sin((2 * k - 1) * Math.PI / (2 * N))
        Next
        g(N + 1) = 1
        Ladder(Transform, g, F1, F2, Z0, Unit, lst, ZG)
    End Sub

    Public Sub Chebyshev(Transform As String, N As Integer, RippledB As Double, F1 As Double, F2 As Double, Z0 As Double, Unit As String, lst As ListBox, ZG As ZedGraphControl)
        Ladder(Transform, ChebyshevG(N, RippledB), F1, F2, Z0, Unit, lst, ZG)
    End Sub

    ''' <summary>
    ''' Chebyshev prototype g(0..N+1) for a pass-band ripple in dB; an even order ends in a load
    ''' conductance of g(N+1).
    ''' </summary>
    Public Function ChebyshevG(N As Integer, RippledB As Double) As Double()
        Dim g(N + 1) As Double
        Dim Beta As Double = Math.Log(1 / Math.Tanh(RippledB / 17.37))
        Dim Gam As Double = Math.Sinh(Beta / (2 * N))
        Dim a(N), b(N) As Double
        For k = 1 To N
            a(k) = Math.Sin((2 * k - 1) * Math.PI / (2 * N))
            b(k) = Gam ^ 2 + Math.Sin(k * Math.PI / N) ^ 2
        Next
        g(0) = 1
        g(1) = 2 * a(1) / Gam
        For k = 2 To N
            g(k) = 4 * a(k - 1) * a(k) / (b(k - 1) * g(k - 1))
        Next
        g(N + 1) = If(N Mod 2 = 1, 1, (1 / Math.Tanh(Beta / 4)) ^ 2)
        Return g
    End Function

    Public Function UnitFactor(Unit As String) As Double
        Select Case Unit
            Case "Hz" : Return 1
            Case "kHz" : Return 1000.0
            Case "MHz" : Return 1000000.0
            Case "GHz" : Return 1000000000.0
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Lists g, L and C of each element and draws |S21| between Z0 and the load.
    ''' </summary>
    Private Sub Ladder(Transform As String, g() As Double, F1 As Double, F2 As Double, Z0 As Double, Unit As String, lst As ListBox, ZG As ZedGraphControl)
        Dim N As Integer = g.Length - 2
        Dim L(N), C(N) As Double
        Dim BP As Boolean = (Transform = "BP" Or Transform = "BS")
        Dim Wc As Double = 2 * Math.PI * F1
        Dim BW As Double = 2 * Math.PI * (F2 - F1)
        Dim W0 As Double = 4 * Math.PI ^ 2 * F1 * F2          ' w0 squared

        lst.Items.Clear()
        ZG.GraphPane.CurveList.Clear()
        If F1 <= 0 Then Exit Sub
        If BP And F2 <= F1 Then
            lst.Items.Add("The upper edge must be above the lower edge")
            ZG.Refresh()
            Exit Sub
        End If

        For k = 1 To N
            Dim Shunt As Boolean = (k Mod 2 = 1)
            Select Case Transform
                Case "LP"
                    If Shunt Then C(k) = g(k) / (Wc * Z0) Else L(k) = g(k) * Z0 / Wc
                Case "HP"
                    If Shunt Then L(k) = Z0 / (Wc * g(k)) Else C(k) = 1 / (Wc * g(k) * Z0)
                Case "BP"      ' shunt: parallel LC, series: series LC
                    If Shunt Then
                        C(k) = g(k) / (Z0 * BW) : L(k) = Z0 * BW / (W0 * g(k))
                    Else
                        L(k) = g(k) * Z0 / BW : C(k) = BW / (W0 * g(k) * Z0)
                    End If
                Case "BS"      ' shunt: series LC, series: parallel LC
                    If Shunt Then
                        L(k) = Z0 / (g(k) * BW) : C(k) = g(k) * BW / (Z0 * W0)
                    Else
                        L(k) = g(k) * Z0 * BW / W0 : C(k) = 1 / (g(k) * Z0 * BW)
                    End If
            End Select
            Dim Line As String = "g" & k & " = " & Format(g(k), "0.0000") & If(Shunt, "  shunt ", "  series")
            If L(k) > 0 Then Line &= "   L" & k & " = " & Eng(L(k), "H")
            If C(k) > 0 Then Line &= "   C" & k & " = " & Eng(C(k), "F")
            lst.Items.Add(Line)
        Next
        Dim RL As Double = If(N Mod 2 = 1, Z0 * g(N + 1), Z0 / g(N + 1))
        lst.Items.Add("g" & (N + 1) & " = " & Format(g(N + 1), "0.0000") & "   load " & Format(RL, "0.00") & " Ω")

        ' |S21| from the ABCD chain of the ladder between Z0 and RL
        Dim FLo, FHi As Double
        If BP Then
            FLo = Math.Max(F1 - 2 * (F2 - F1), (F2 - F1) / 100) : FHi = F2 + 2 * (F2 - F1)
        Else
            FLo = F1 / 100 : FHi = 3 * F1
        End If
        Dim S21List As New PointPairList()
        For p = 0 To 400
            Dim F As Double = FLo + (FHi - FLo) * p / 400
            Dim jW As New Complex(0, 2 * Math.PI * F)
            Dim Am As Complex = 1, Bm As Complex = 0, Cm As Complex = 0, Dm As Complex = 1
            For k = 1 To N
                Dim ZL As Complex = jW * L(k), ZC As Complex = 1 / (jW * C(k))
                Dim Zb As Complex
                If L(k) = 0 Then
                    Zb = ZC
                ElseIf C(k) = 0 Then
                    Zb = ZL
                ElseIf (k Mod 2 = 1) = (Transform = "BP") Then
                    Zb = ZL * ZC / (ZL + ZC)
                Else
                    Zb = ZL + ZC
                End If
                If k Mod 2 = 1 Then
                    Am += Bm / Zb : Cm += Dm / Zb
                Else
                    Bm += Am * Zb : Dm += Cm * Zb
                End If
            Next
            Dim S21 As Complex = 2 * Math.Sqrt(Z0 / RL) * RL / (Am * RL + Bm + Cm * Z0 * RL + Dm * Z0)
            S21List.Add(F / UnitFactor(Unit), 20 * Math.Log10(Complex.Abs(S21)))
        Next
        With ZG.GraphPane
            .Title.Text = "|S21|"
            .XAxis.Title.Text = Unit
            .YAxis.Title.Text = "dB"
            .YAxis.MajorGrid.IsVisible = True
            .AddCurve("S21", S21List, TopBarColor, SymbolType.None)
            .AxisChange()
        End With
        ZG.Refresh()
    End Sub

    ''' <summary>
    ''' Value with an engineering prefix, e.g. 3.1831E-11 F gives "31.831 pF".
    ''' </summary>
    Private Function Eng(Value As Double, Unit As String) As String
        Dim Prefix() As String = {"f", "p", "n", "µ", "m", "", "k"}
        Dim i As Integer = 0
        Do While i < 6 And Value >= 1000.0 ^ (i - 4)
            i += 1
        Loop
        Return Format(Value / 1000.0 ^ (i - 5), "0.000") & " " & Prefix(i) & Unit
    End Function

End Module
