''' <summary>
''' The Filters switchboard and the LC ladder calculators behind it. Hand values: Butterworth
''' g(k) = 2 sin((2k-1)π/2N); Chebyshev 0.5 dB tables N=3: 1.5963, 1.0967, 1.5963; N=2: 1.4029,
''' 0.7071, load conductance 1.9841 (an even order ends in a series element). LP: C = g/(ωc Z0), L = g Z0/ωc; HP: L = Z0/(ωc g), C = 1/(ωc g Z0);
''' BP (ω0² = ω1 ω2, B = ω2-ω1): shunt C = g/(Z0 B), L = Z0 B/(ω0² g), series L = g Z0/B,
''' C = B/(ω0² g Z0); BS: shunt L = Z0/(g B), C = g B/(Z0 ω0²), series L = g Z0 B/ω0²,
''' C = 1/(g Z0 B).
''' </summary>
Public Class FiltersTests
    Implements IDisposable

    Public Sub New()
        ProVersion = True
    End Sub

    Private Function Butterworth() As Clc_Butterworth_Filters
        Return Opened(OpenBy(Of Clc_Butterworth_Filters)(Opened(New Clc_SWB_Filters).btn_OpenButterworth))
    End Function

    Private Function Chebyshev() As Clc_Chebyshev_Filters
        Return Opened(OpenBy(Of Clc_Chebyshev_Filters)(Opened(New Clc_SWB_Filters).btn_OpenChebyshev))
    End Function

    Private Shared Function LastS21(ZG As ZedGraph.ZedGraphControl) As Double
        Return ZG.GraphPane.CurveList(0).Points(400).Y
    End Function

    <Fact>
    Public Sub ButterworthLowPass3rdOrder100MHz()
        Dim F = OpenBy(Of Clc_Butterworth_LowPass)(Butterworth().btn_BW_LP)
        ' 1/(2π·100 MHz·50) = 31.831 pF, 2·50/(2π·100 MHz) = 159.155 nH
        Assert.Equal("g1 = 1.0000  shunt    C1 = 31.831 pF", F.lst_Result.Items(0))
        Assert.Equal("g2 = 2.0000  series   L2 = 159.155 nH", F.lst_Result.Items(1))
        Assert.Equal("g3 = 1.0000  shunt    C3 = 31.831 pF", F.lst_Result.Items(2))
        Assert.Equal("g4 = 1.0000   load 50.00 Ω", F.lst_Result.Items(3))
        ' At 3 fc: -10 log(1 + 3^6) = -28.63 dB
        Assert.Equal(-28.63, LastS21(F.ZG_S21), 2)
    End Sub

    <Fact>
    Public Sub ButterworthHighPass2ndOrder()
        Dim F = OpenBy(Of Clc_Butterworth_HighPass)(Butterworth().btn_BW_HP)
        F.ud_Order.Value = 2
        ' g = √2: 50/(2π·100 MHz·√2) = 56.270 nH, 1/(2π·100 MHz·√2·50) = 22.508 pF
        Assert.Equal("g1 = 1.4142  shunt    L1 = 56.270 nH", F.lst_Result.Items(0))
        Assert.Equal("g2 = 1.4142  series   C2 = 22.508 pF", F.lst_Result.Items(1))
    End Sub

    <Fact>
    Public Sub ButterworthBandPass1stOrderAndWrongEdges()
        Dim F = OpenBy(Of Clc_Butterworth_BandPass)(Butterworth().btn_BW_BP)
        F.ud_Order.Value = 1
        ' 100..110 MHz, g1 = 2: 636.620 pF, 3.617 nH
        Assert.Equal("g1 = 2.0000  shunt    L1 = 3.617 nH   C1 = 636.620 pF", F.lst_Result.Items(0))
        F.ud_Fhigh.Value = 90
        Assert.Equal("The upper edge must be above the lower edge", F.lst_Result.Items(0))
        Assert.Empty(F.ZG_S21.GraphPane.CurveList)
    End Sub

    <Fact>
    Public Sub ButterworthBandStop1stOrder()
        Dim F = OpenBy(Of Clc_Butterworth_BandStop)(Butterworth().btn_BW_BS)
        F.ud_Order.Value = 1
        ' 100..110 MHz, g1 = 2: 50/(2·2π·10 MHz) = 397.887 nH, 2·2π·10 MHz/(50 ω0²) = 5.787 pF
        Assert.Equal("g1 = 2.0000  shunt    L1 = 397.887 nH   C1 = 5.787 pF", F.lst_Result.Items(0))
    End Sub

    <Fact>
    Public Sub ChebyshevLowPass3rdOrderHalfdB()
        Dim F = OpenBy(Of Clc_Cheb_LowPass)(Chebyshev().btn_CH_LP)
        Assert.Equal("g1 = 1.5963  shunt    C1 = 50.813 pF", F.lst_Result.Items(0))
        Assert.Equal("g2 = 1.0967  series   L2 = 87.271 nH", F.lst_Result.Items(1))
        Assert.Equal("g4 = 1.0000   load 50.00 Ω", F.lst_Result.Items(3))
        ' At 3 fc: -10 log(1 + (10^0.05 - 1)·T3(3)²), T3(3) = 99: -30.78 dB
        Assert.Equal(-30.78, LastS21(F.ZG_S21), 2)
        ' N = 4, 1 dB: g5 = 2.6599 is a conductance, load 50/2.6599 = 18.80 Ω; at 3 fc
        ' -10 log(1 + (10^0.1 - 1)·T4(3)²), T4(3) = 577: -49.36 dB
        F.ud_Order.Value = 4
        F.ud_Ripple.Value = 1
        Assert.Equal("g5 = 2.6599   load 18.80 Ω", F.lst_Result.Items(4))
        Assert.Equal(-49.36, LastS21(F.ZG_S21), 2)
    End Sub

    <Fact>
    Public Sub ChebyshevHighPass3rdOrder()
        Dim F = OpenBy(Of Clc_Cheb_HighPass)(Chebyshev().btn_CH_HP)
        Assert.Equal("g1 = 1.5963  shunt    L1 = 49.850 nH", F.lst_Result.Items(0))
        Assert.Equal("g2 = 1.0967  series   C2 = 29.025 pF", F.lst_Result.Items(1))
    End Sub

    <Fact>
    Public Sub ChebyshevBandPassEvenOrderEndsInAnotherLoad()
        Dim F = OpenBy(Of Clc_Cheb_Bandpass)(Chebyshev().btn_CH_BP)
        F.ud_Order.Value = 2
        Assert.Equal("g1 = 1.4029  shunt    L1 = 5.157 nH   C1 = 446.571 pF", F.lst_Result.Items(0))
        Assert.Equal("g2 = 0.7071  series   L2 = 562.680 nH   C2 = 4.092 pF", F.lst_Result.Items(1))
        Assert.Equal("g3 = 1.9841   load 25.20 Ω", F.lst_Result.Items(2))
    End Sub

    <Fact>
    Public Sub ChebyshevBandStop3rdOrder()
        Dim F = OpenBy(Of Clc_Cheb_Bandstop)(Chebyshev().btn_CH_BS)
        Assert.Equal("g1 = 1.5963  shunt    L1 = 498.502 nH   C1 = 4.619 pF", F.lst_Result.Items(0))
        Assert.Equal("g2 = 1.0967  series   L2 = 7.934 nH   C2 = 290.248 pF", F.lst_Result.Items(1))
    End Sub

    ''' Interdigital, 5 rods, 0.1 dB (g = 1.1468, 1.3712, 1.9750, ...), 1 GHz, 50 MHz (W = 0.05), H 1 in,
    ''' D 0.375 in: ln coth(πD/4H) = 1.2507, k12 = W/√(g1 g2) = 0.0399, line coupling c = sin(πk/4)
    ''' = 0.03131, S = (2H/π) atanh(e^(-c·1.2507)) = 1.252 in (k23 = 0.0304: 1.338 in); λ/4 = 2.951 in;
    ''' Zrod = 60·1.2507 = 75.0 Ω; Qe = g1/W, tap (2L/π) asin√(π·50/(4·75.0·Qe)) = 0.285 in.
    <Fact>
    Public Sub InterdigitalFilterWithItsResponseAndBox()
        Dim F = OpenBy(Of Clc_IntDigFilter)(Opened(New Clc_SWB_Filters).btn_InterDigital)
        Assert.Equal("Rod 1:  g = 1.1468   position 1.000 in", F.lst_Result.Items(0))
        Assert.Equal("k12 = 0.0399   spacing 1.252 in", F.lst_Result.Items(5))
        Assert.Equal("k23 = 0.0304   spacing 1.338 in", F.lst_Result.Items(6))
        Assert.Equal("Rod length 2.951 in, rod impedance 75.0 Ω", F.lst_Result.Items(9))
        Assert.Equal("Tap 0.285 in from the grounded end", F.lst_Result.Items(10))
        Assert.Equal("Box 7.181 x 3.951 x 1.000 in", F.lst_Result.Items(11))
        Dim Graph = OpenBy(Of Clc_Graph_IDF)(F.btn_Graph)
        ' 0 dB at F0; at 1100 MHz Ω = 20(1.1 - 1/1.1) = 3.818, -10 log(1 + 0.0233 T5(3.818)²) = -65.18 dB
        Assert.Equal(0, Graph.ZG_Filter.GraphPane.CurveList(0).Points(100).Y, 3)
        Assert.Equal(-65.18, Graph.ZG_Filter.GraphPane.CurveList(0).Points(200).Y, 2)
        Dim Box = OpenBy(Of Clc_IDF_Mechanical)(F.btn_Mechanical)
        Assert.Equal("Inch", Box.ToolStripStatusLabel1.Text)
        ' At 432 MHz the box, 6.114 x 7.830 in, is higher than wide; the case keeps a width in the drawing.
        F.ud_F0.Value = 0.432D
        Box.Button_Redraw.PerformClick()
        Assert.True(Pixels_IntH > 0)
    End Sub

    <Fact>
    Public Sub InterdigitalFilterInCmAndWithATooThickRod()
        Dim F = OpenBy(Of Clc_IntDigFilter)(Opened(New Clc_SWB_Filters).btn_InterDigital)
        F.CmToolStripMenuItem.PerformClick()
        Assert.Equal("Rod length 7.495 cm, rod impedance 75.0 Ω", F.lst_Result.Items(9))
        F.ud_D.Value = 1.5
        Assert.Equal("The rod diameter must be below the ground-plane spacing H and", F.lst_Result.Items(0))
        F.InchToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ImpedanceMatchingAt76MHzAndTheRatioCheck()
        Dim F = OpenBy(Of Clc_Impedance_Matching)(Opened(New Clc_SWB_Filters).btn_impMatch)
        F.btn_Calculate.PerformClick()
        ' RG 10, RL 50: Q = √(50/10 - 1) = 2, XL = Q·RG = 20, XC = RL/Q = 25,
        ' L = 20/(2π·76 MHz) = 4.19E-08, C = 1/(2π·76 MHz·25) = 8.38E-11, BW = 76/2
        Assert.Equal("2.0", F.txt_Qa.Text)
        Assert.Equal("4.19E-08", F.txt_La.Text)
        Assert.Equal("8.38E-11", F.txt_Ca.Text)
        Assert.Equal("38.0", F.txt_BWa.Text)
        ' C has the same RG 10, RL 50 and Q 2: XL = RL/Q = 25, XC = Q·RG = 20
        Assert.Equal({"25.0", "20.0"}, {F.txt_XLc.Text, F.txt_XCc.Text})
        F.txt_RGa.Text = "60"
        Assert.Equal({"Ratio RG vs. RL in A)"}, MessageCaptions(Sub() F.btn_Calculate.PerformClick()))
        F.txt_Freq.Text = ""
        Assert.Equal({"Entry error"}, MessageCaptions(Sub() F.btn_Calculate.PerformClick()))
    End Sub

    <Fact>
    Public Sub Hybrid3dBAt100MHzAnd1GHz()
        Dim F = OpenBy(Of Clc_3dBHybrid)(Opened(New Clc_SWB_Filters).btn_3dBHybrid)
        F.ud_Frequency.Value = 100
        ' Zs = 50/√2: L1 = Zs/ω = 5.63E-08, L2 = 50/ω = 7.96E-08, C = (1/ω)(1/Zs + 1/50) = 7.68E-11
        Assert.Equal("5.63E-08", F.txt_L1.Text)
        Assert.Equal("7.96E-08", F.txt_L2.Text)
        Assert.Equal("7.68E-11", F.txt_C.Text)
        F.cbo_FreqMult.SelectedIndex = 1
        F.ud_Frequency.Value = 1
        Assert.Equal("5.63E-09", F.txt_L1.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ProVersion = False
        CloseAll()
    End Sub
End Class
