''' <summary>
''' The DSP switchboard and its calculators, and the zoom FFT.
''' </summary>
Public Class DSPTests
    Implements IDisposable

    Public Sub New()
        ProVersion = True
    End Sub

    Private Function DSP() As DSP_Tools
        Return Opened(New DSP_Tools)
    End Function

    ''' Opens as a 101-tap Kaiser high-pass, FS 44100, 11025..22050 Hz, 90 dB: centre tap
    ''' 2(22050-11025)/44100 = 0.5; next tap (sin 2π·22050/44100 - sin 2π·11025/44100)/π times the
    ''' Kaiser weight I0(8.959·√(1-1/50²))/I0(8.959) = 0.99831: -0.317773.
    <Fact>
    Public Sub FIRDesignHighPassAndOddTapCounts()
        Dim F = OpenBy(Of Clc_FIRfilter_Design)(DSP().txt_FIRdesign)
        Assert.Equal(101, F.List_Coef.Items.Count)
        Assert.Equal("050      0.500000", F.List_Coef.Items(50))
        Assert.Equal("051     -0.317773", F.List_Coef.Items(51))
        Dim S21 = F.ZG_Response.GraphPane.CurveList(0).Points
        Assert.True(S21(0).Y < -80)
        Assert.Equal(0, S21(511).Y, 1)
        ' An even count steps on to the odd one in the direction of the step
        F.ud_M.Value = 100
        Assert.Equal(99, F.List_Coef.Items.Count)
        ' Cancelling the open-design dialog keeps the design on screen.
        Cancelling(Sub() Opened(F).OpenDesignToolStripMenuItem.PerformClick())
        Assert.Equal({"44100", "99"}, {F.cbo_fs.Text, F.List_Coef.Items.Count.ToString})
    End Sub

    <Fact>
    Public Sub BinaryOctalHexAndTheOverflowMessages()
        Dim F = OpenBy(Of Bin_Calc)(DSP().btn_DigitalFormats)
        F.txt_Decimal_Input.Text = "100"
        Assert.Equal("1100100", F.txt_Binary.Text)
        Assert.Equal("144", F.txt_Octal.Text)
        Assert.Equal("64", F.txt_Hexadecimal.Text)
        ' Beyond an Integer the octal and hex conversions fail, the binary one does not
        Assert.Equal({"Error message", "Error message"}, MessageCaptions(Sub() F.txt_Decimal_Input.Text = "3000000000"))
        Assert.Equal("10110010110100000101111000000000", F.txt_Binary.Text)
    End Sub

    <Fact>
    Public Sub ForwardAndInverseFFT()
        Dim F = OpenBy(Of Clc_Time_Frequency)(DSP().btn_FFT_IFT)
        ' 125 Hz at 1000 Hz, 256 points: bin 32 exactly
        Assert.Equal("Peak at 125.0 Hz, amplitude 1.000", F.lbl_Peak.Text)
        Assert.True(CDbl(F.lbl_Error.Text.Split(" "c).Last()) < 0.000000000001)
        F.ud_Freq.Value = 250
        F.ud_Ampl.Value = 2
        Assert.Equal("Peak at 250.0 Hz, amplitude 2.000", F.lbl_Peak.Text)
        F.ud_Freq.Value = 600
        Assert.Equal("The signal frequency must be below half the sampling rate", F.lbl_Peak.Text)
    End Sub

    ''' AM, m = 0.5: carrier 1, sidebands m/2 at Fc ± Fm. FM, β = 1: Bessel J0 = 0.765 at Fc,
    ''' J1 = 0.440, J2 = 0.115, J3 = 0.020 at Fc ± n Fm.
    <Fact>
    Public Sub AMandFMSpectralLines()
        Dim F = OpenBy(Of Clc_DSP_ProcessingDemo)(DSP().btn_DiGiMOD)
        Assert.Equal({"800 Hz   0.250", "1000 Hz   1.000", "1200 Hz   0.250"}, F.lst_Lines.Items.Cast(Of String))
        F.ud_Index.Value = 1
        F.cbo_Modulation.Text = "FM"
        Assert.Equal({"400 Hz   0.020", "600 Hz   0.115", "800 Hz   0.440", "1000 Hz   0.765", "1200 Hz   0.440", "1400 Hz   0.115", "1600 Hz   0.020"}, F.lst_Lines.Items.Cast(Of String))
        F.ud_Fm.Value = 1200
        Assert.Equal("The modulating tone must be below the carrier", F.lst_Lines.Items(0))
    End Sub

    ''' Tones 10000 and 10020 Hz at 40960 Hz: 1024 points give 40 Hz bins, too coarse; zoomed 16
    ''' times about 10000 Hz the bins are 2.5 Hz and both tones stand alone at amplitude 1. The window
    ''' is 10000 ± 1280 Hz: a tone at +1000 Hz reads 1, one at +1500 Hz, outside it, would alias to
    ''' 11500 - 2560 = 8940 Hz and must be filtered out before the decimation.
    <Fact>
    Public Sub ZoomFFTSeparatesTwoCloseTones()
        Dim F = Opened(New ZoomFFTDemo)
        Assert.Equal("FFT resolution 40.000 Hz, zoomed 2.500 Hz", F.lbl_Resolution.Text)
        Assert.Equal({"10000.0 Hz   1.00", "10020.0 Hz   1.00"}, F.lst_Peaks.Items.Cast(Of String))
        F.ud_F1.Value = 11000
        F.ud_F2.Value = 11500
        Assert.Equal({"11000.0 Hz   1.00"}, F.lst_Peaks.Items.Cast(Of String))
        Dim AliasPoint = F.ZG_Zoom.GraphPane.CurveList(0).Points(88)
        Assert.Equal({8940.0, 0.0}, {AliasPoint.X, Math.Round(AliasPoint.Y, 2)})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ProVersion = False
        CloseAll()
    End Sub
End Class
