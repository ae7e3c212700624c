' Holds the program-wide shared state as public module members that any code can read or write
' without qualification. It defines structures for active channels, scan progress, sampling
' parameters and per-channel settings, plus one shared instance of each. It also holds graph data
' grids, FFT and signal buffers, frequency limits and Boolean status flags. It has no methods, so
' every value here is set and read by code outside the module. ZedGraph is imported only for the
' PointPairList type used by the graph grids.
Imports ZedGraph

Module Globals_PIM

    Public ZOOMTEST As Boolean = True

    Public CF_FFT As Double = 2.8

    ''' <summary>
    ''' Pairs a channel number with a frequency and span; ActCh holds one such entry and ActChList
    ''' holds a list of them.
    ''' </summary>
    Public Structure ActiveChannels
        Dim ChNmbr As Integer
        Dim Freq As Double
        Dim Span As Double
    End Structure

    Public ActCh As ActiveChannels

    ''' <summary>
    ''' Declared without bounds, so it is Nothing until ReDim gives it a size; indexing it before
    ''' that throws a NullReferenceException.
    ''' </summary>
    Public ActChList() As ActiveChannels

    Public Structure PIMscanParameters
        Dim ScanTotListChannels As Integer
        Dim ScanCurListChannel As Integer
        Dim SweepNumber As Integer
    End Structure 'recorded :ok

    Public PIMscan As PIMscanParameters

    ''' <summary>
    ''' SampleRate, Samples, Fres, Fnyquist, OLSfft, GRfft and Flpf are Long, so they hold whole
    ''' numbers only; assigning a Double rounds away any fraction.
    ''' </summary>
    Public Structure PIMparameters
        Dim SampleRate As Long
        Dim Samples As Long
        Dim SamplePeriod As Double
        Dim Fres As Long
        Dim Fnyquist As Long
        Dim OLSfft As Long
        Dim GRfft As Long
        Dim SubSR1 As Integer
        Dim SubSR2 As Integer
        Dim Flpf As Long
        Dim Att As Integer
        Dim M As Integer

    End Structure 'recorded :ok

    Public PIMparms As PIMparameters

    ''' <summary>
    ''' Each element starts as Nothing, so it must be assigned a New PointPairList before points are
    ''' added. VB bounds are inclusive upper limits, so the valid indexes run 0..2, 0..12 and 0..15.
    ''' </summary>
    Public PimGraphData(2, 12, 15) As PointPairList 'Graph Data 3 ports, 13 channels, 16 data (overlap add and graph refresh)

    ''' <summary>
    ''' Only channel indexes 0 and 1 exist here, unlike the 13 in PimGraphData, so passing a higher
    ''' channel index throws an IndexOutOfRangeException.
    ''' </summary>
    Public MaxData(2, 1, 15) As PointPairList 'Graph Max Data 3 ports, 2 channels, 16 data (overlap add and graph refresh)

    Public AvgData(2, 1, 15) As PointPairList 'Graph Avg Data 3 ports, 2 channels, 16 data (overlap add and graph refresh)



    ''' <summary>
    ''' Both arrays are unsized until ReDim; keeping two separate arrays lets one be altered while
    ''' the other keeps its values.
    ''' </summary>
    Public MultiTone() As Double
    Public MultiToneOrg() As Double

    Public FFT_started As Long
    Public FFT_stopped As Long
    Public AVGSweepTime As Integer

    Public PIM_Channels As Integer

    ''' <summary>
    ''' Equals the 16 slots in the last dimension of the three graph grids, indexes 0 through 15.
    ''' </summary>
    Public Const TotalZoom As Integer = 16

    Public P_IFBW As Integer

    Public P_FreqResolution As Double
    Public PZ_Fres As Double

    Public P_BufferLength As Long

    ''' <summary>
    ''' Sixteen buffers numbered 0 through 15, the same numbering as the TX fields of PIMsettings;
    ''' each is Nothing until ReDim gives it a length.
    ''' </summary>
    Public P_SineTX0() As Double
    Public P_SineTX1() As Double
    Public P_SineTX2() As Double
    Public P_SineTX3() As Double
    Public P_SineTX4() As Double
    Public P_SineTX5() As Double
    Public P_SineTX6() As Double
    Public P_SineTX7() As Double
    Public P_SineTX8() As Double
    Public P_SineTX9() As Double
    Public P_SineTX10() As Double
    Public P_SineTX11() As Double
    Public P_SineTX12() As Double
    Public P_SineTX13() As Double
    Public P_SineTX14() As Double
    Public P_SineTX15() As Double

    Public P_PeriodTX0 As Double
    Public P_PeriodTX1 As Double
    Public P_PeriodTX2 As Double
    Public P_PeriodTX3 As Double
    Public P_PeriodTX4 As Double
    Public P_PeriodTX5 As Double
    Public P_PeriodTX6 As Double
    Public P_PeriodTX7 As Double
    Public P_PeriodTX8 As Double
    Public P_PeriodTX9 As Double
    Public P_PeriodTX10 As Double
    Public P_PeriodTX11 As Double
    Public P_PeriodTX12 As Double
    Public P_PeriodTX13 As Double
    Public P_PeriodTX14 As Double
    Public P_PeriodTX15 As Double

    Public P_Noise() As Double

    Public P_Window As Double

    Public P_FFTr() As Double
    Public P_FFTi() As Double


    Public P_ZoomFFTinput() As Double

    Public PZ_FFTr() As Double
    Public PZ_FFTi() As Double

    Public P_SampleFreq As Double
    Public P_Nyquist As Double
    ''' <summary>
    ''' Starts at 0, so a Double division by it before it is set yields Infinity or NaN rather than
    ''' an exception.
    ''' </summary>
    Public P_SamplePeriod As Double = 0
    Public P_Angle As Double = 0
    Public P_SampleValue As Double = 0
    Public P_Spectrum_Abs As Double = 0

    Public FFTWindow() As Double
    Public PZ_FFTWindow() As Double

    ''' <summary>
    ''' Multiplies a value given in MHz into Hz; for example, 2.5 × 1000000 gives 2,500,000.
    ''' </summary>
    Public P_FreqFactor As Integer = 1000000 'Mhz
    Public P_ScaleFactor As Integer = 1024

    Public P_Fcenter As Double = 0
    Public P_Fspan As Double = 0
    Public P_Fstart As Double = 0
    Public P_Fstop As Double = 0
    Public P_Fl As Double = 0
    Public P_Fh As Double = 0


    ''' <summary>
    ''' These have no initializers, so as module-level Doubles they start at 0; they are kept
    ''' separate from the P_F start, stop, center and span values.
    ''' </summary>
    Public Mem_Fstart As Double
    Public Mem_Fstop As Double
    Public Mem_Fcenter As Double
    Public Mem_Fspan As Double

    ''' <summary>
    ''' Shared Boolean flags, all starting False, that persist for the life of the program until
    ''' code resets them.
    ''' </summary>
    Public Control_Create As Boolean = False
    Public Control_Fstart As Boolean = False
    Public Control_Fstop As Boolean = False
    Public Control_Fcenter As Boolean = False
    Public Control_Fspan As Boolean = False
    Public Control_Recall As Boolean = False
    Public Control_SampleRate As Boolean = False
    Public Control_Samples As Boolean = False


    ''' <summary>
    ''' Status flags, all starting False; any code may read or change them.
    ''' </summary>
    Public SignalsAreCalculated As Boolean = False


    Public MainFFTDone As Boolean = False

    Public Swept10 As Boolean = False

    Public FilterCoefCalculated As Boolean = False

    Public PIMfileLoaded As Boolean = False

    Public PIMdetectorVisible As Boolean = False

    ''' <summary>
    ''' Declared As Object, so the 1 is stored as a boxed Integer, not a Double; arithmetic on it is
    ''' resolved at run time through late binding.
    ''' </summary>
    Public ZerodBmVpk As Object = 1

    ''' <summary>
    ''' Settings for 16 numbered channels: TX, PwrTX, RX, RW and BW values as Single, TX, RX and RW
    ''' enable flags as Boolean, and Dist2 through Dist11 flags and Double values.
    ''' </summary>
    Public Structure PIMsettings

        Dim TX0 As Single
        Dim TX1 As Single
        Dim TX2 As Single
        Dim TX3 As Single
        Dim TX4 As Single
        Dim TX5 As Single
        Dim TX6 As Single
        Dim TX7 As Single
        Dim TX8 As Single
        Dim TX9 As Single
        Dim TX10 As Single
        Dim TX11 As Single
        Dim TX12 As Single
        Dim TX13 As Single
        Dim TX14 As Single
        Dim TX15 As Single


        Dim PwrTX0 As Single
        Dim PwrTX1 As Single
        Dim PwrTX2 As Single
        Dim PwrTX3 As Single
        Dim PwrTX4 As Single
        Dim PwrTX5 As Single
        Dim PwrTX6 As Single
        Dim PwrTX7 As Single
        Dim PwrTX8 As Single
        Dim PwrTX9 As Single
        Dim PwrTX10 As Single
        Dim PwrTX11 As Single
        Dim PwrTX12 As Single
        Dim PwrTX13 As Single
        Dim PwrTX14 As Single
        Dim PwrTX15 As Single


        Dim TX0En As Boolean
        Dim TX1En As Boolean
        Dim TX2En As Boolean
        Dim TX3En As Boolean
        Dim TX4En As Boolean
        Dim TX5En As Boolean
        Dim TX6En As Boolean
        Dim TX7En As Boolean
        Dim TX8En As Boolean
        Dim TX9En As Boolean
        Dim TX10En As Boolean
        Dim TX11En As Boolean
        Dim TX12En As Boolean
        Dim TX13En As Boolean
        Dim TX14En As Boolean
        Dim TX15En As Boolean

        Dim RX0 As Single
        Dim RX1 As Single
        Dim RX2 As Single
        Dim RX3 As Single
        Dim RX4 As Single
        Dim RX5 As Single
        Dim RX6 As Single
        Dim RX7 As Single
        Dim RX8 As Single
        Dim RX9 As Single
        Dim RX10 As Single
        Dim RX11 As Single
        Dim RX12 As Single
        Dim RX13 As Single
        Dim RX14 As Single
        Dim RX15 As Single

        Dim RX0En As Boolean
        Dim RX1En As Boolean
        Dim RX2En As Boolean
        Dim RX3En As Boolean
        Dim RX4En As Boolean
        Dim RX5En As Boolean
        Dim RX6En As Boolean
        Dim RX7En As Boolean
        Dim RX8En As Boolean
        Dim RX9En As Boolean
        Dim RX10En As Boolean
        Dim RX11En As Boolean
        Dim RX12En As Boolean
        Dim RX13En As Boolean
        Dim RX14En As Boolean
        Dim RX15En As Boolean

        Dim RW0En As Boolean
        Dim RW1En As Boolean
        Dim RW2En As Boolean
        Dim RW3En As Boolean
        Dim RW4En As Boolean
        Dim RW5En As Boolean
        Dim RW6En As Boolean
        Dim RW7En As Boolean
        Dim RW8En As Boolean
        Dim RW9En As Boolean
        Dim RW10En As Boolean
        Dim RW11En As Boolean
        Dim RW12En As Boolean
        Dim RW13En As Boolean
        Dim RW14En As Boolean
        Dim RW15En As Boolean

        Dim RW0 As Single
        Dim RW1 As Single
        Dim RW2 As Single
        Dim RW3 As Single
        Dim RW4 As Single
        Dim RW5 As Single
        Dim RW6 As Single
        Dim RW7 As Single
        Dim RW8 As Single
        Dim RW9 As Single
        Dim RW10 As Single
        Dim RW11 As Single
        Dim RW12 As Single
        Dim RW13 As Single
        Dim RW14 As Single
        Dim RW15 As Single


        Dim BW0 As Single
        Dim BW1 As Single
        Dim BW2 As Single
        Dim BW3 As Single
        Dim BW4 As Single
        Dim BW5 As Single
        Dim BW6 As Single
        Dim BW7 As Single
        Dim BW8 As Single
        Dim BW9 As Single
        Dim BW10 As Single
        Dim BW11 As Single
        Dim BW12 As Single
        Dim BW13 As Single
        Dim BW14 As Single
        Dim BW15 As Single

        Dim Dist2en As Boolean
        Dim Dist3en As Boolean
        Dim Dist4en As Boolean
        Dim Dist5en As Boolean
        Dim Dist6en As Boolean
        Dim Dist7en As Boolean
        Dim Dist8en As Boolean
        Dim Dist9en As Boolean
        Dim Dist10en As Boolean
        Dim Dist11en As Boolean

        Dim Dist2 As Double
        Dim Dist3 As Double
        Dim Dist4 As Double
        Dim Dist5 As Double
        Dim Dist6 As Double
        Dim Dist7 As Double
        Dim Dist8 As Double
        Dim Dist9 As Double
        Dim Dist10 As Double
        Dim Dist11 As Double


    End Structure

   

    ''' <summary>
    ''' New on a structure gives its default value, so every Single is 0, every Double is 0 and
    ''' every Boolean is False.
    ''' </summary>
    Public PS As New PIMsettings

    ''' <summary>
    ''' Module fields initialize in declaration order, so PS exists when this runs. Len on a
    ''' structure returns its size in bytes as laid out for file records, so adding, removing or
    ''' retyping any PIMsettings field changes this length.
    ''' </summary>
    Public RecLenPS As Integer = Len(PS)

End Module
