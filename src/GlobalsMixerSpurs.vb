Module GlobalsMixerSpurs
    'Calculated IM/Harmonic data
    Public MixedAddMatrix1(,) As Double
    Public MixedAddMatrix2(,) As Double
    Public MixedAddMatrix3(,) As Double
    Public MixedAddMatrix4(,) As Double
    Public MixedSubMatrix1(,) As Double
    Public MixedSubMatrix2(,) As Double
    Public MixedSubMatrix3(,) As Double
    Public MixedSubMatrix4(,) As Double
    Public IMmatrix1(,) As Double
    Public IMmatrix2(,) As Double
    Public IMmatrix3(,) As Double
    Public IMmatrix4(,) As Double


    'Spur table save array
    Public Pointer As Integer = 0

    Public MyWorkingDir As String = MyRootDirectory & "\WinRFCalc\Settings"

    Public GrphMarginV As Double = 20
    Public GrphMarginH As Double = 10

    Public Structure SpurSettings
        ''' <summary>
        ''' Frequencies are whole MHz, matching the chart's MHz axis labels and mouse readout.
        ''' </summary>
        Public RFlo1 As Integer 'RF Low freq
        Public RFhi1 As Integer 'RF High freq
        Public LOlo1 As Integer 'LO Low freq
        Public LOhi1 As Integer 'LO High freq

        Public IFrangelo1 As Integer 'IF display range, low freq
        Public IFrangehi1 As Integer 'IF display range high freq

        Public IFcntrf1 As Integer 'IF center freq
        Public IFpassbw1 As Integer 'IF Passband width
        Public IFrejtbw1 As Integer 'IF reject full width
        Public IFrejtdb1 As Integer 'IF rejection level in dB

        Public IFcntrf2 As Integer 'IF center freq
        Public IFpassbw2 As Integer 'IF Passband width
        Public IFrejtbw2 As Integer 'IF reject full width
        Public IFrejtdb2 As Integer 'IF rejection level in dB

        Public IFcntrf3 As Integer 'IF center freq
        Public IFpassbw3 As Integer 'IF Passband width
        Public IFrejtbw3 As Integer 'IF reject full width
        Public IFrejtdb3 As Integer 'IF rejection level in dB

        Public IFcntrf4 As Integer 'IF center freq
        Public IFpassbw4 As Integer 'IF Passband width
        Public IFrejtbw4 As Integer 'IF reject full width
        Public IFrejtdb4 As Integer 'IF rejection level in dB
    End Structure

    'Mixer power:
    Public dBMax As Integer = 0
    ''' <summary>
    ''' The chart has a fixed 100 dB vertical scale, and MousedB maps pixels as if dBMax - dBMin is
    ''' 100, so changing one bound alone skews the readout.
    ''' </summary>
    Public dBMin As Integer = -100

    ''' <summary>
    ''' Pen width in pixels for spectral lines, read on every DrawIM and DrawLO call, so a change
    ''' shows on the next redraw.
    ''' </summary>
    Public SpectralWidth As Integer = 1
    Public MixerIL As Integer = 6
    Public LO_Iso As Integer = -40
    Public LO_conv1_controls As String = "none"
    Public LO_conv2_controls As String = "none"

    ''' <summary>
    ''' Only IFerror reads this, and only when its count exceeds 1.
    ''' </summary>
    Public IFErrorBeep As Boolean = False
    Public PassIFFilter As Boolean = False
    Public IFRangeAutoLow As Integer = 0
    Public IFRangeAutoHigh As Integer = 0

    Public UseFilterCurve As Boolean = False

    Public SetSpur As SpurSettings

End Module
