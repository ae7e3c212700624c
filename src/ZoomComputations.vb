''' <summary>
''' Filter design for the FIR designer and the zoom FFT.
''' </summary>
Public Class ZoomComputations

    ''' <summary>
    ''' Kaiser-window FIR design: M taps (M odd), pass band Fa..Fb at sampling rate FS, stop-band
    ''' attenuation Att in dB. BandPass False gives the band-stop of the same edges. Returns the M
    ''' taps, symmetric about the centre tap (M-1)/2.
    ''' </summary>
    Public Function CalculateFilter(FS As Double, Fa As Double, Fb As Double, M As Long, Att As Double, BandPass As Boolean) As Object()
        Dim Np As Integer = CInt((M - 1) / 2)
        Dim A(Np) As Double
        Dim H(M - 1) As Object
        Dim Alpha As Double

        ' Ideal impulse response of the band Fa..Fb
        A(0) = 2.0 * (Fb - Fa) / FS
        For j = 1 To Np
            A(j) = (Math.Sin(2.0 * j * Math.PI * Fb / FS) - Math.Sin(2.0 * j * Math.PI * Fa / FS)) / (j * Math.PI)
        Next
        If BandPass = False Then
            A(0) = 1.0 - A(0)
            For j = 1 To Np
                A(j) = -A(j)
            Next
        End If

        ' Kaiser's alpha for the wanted attenuation
        If Att < 21 Then
            Alpha = 0
        ElseIf Att > 50 Then
            Alpha = 0.1102 * (Att - 8.7)
        Else
            Alpha = 0.5842 * Math.Pow(Att - 21, 0.4) + 0.07886 * (Att - 21)
        End If

        Dim Inoalpha As Double = Ino(Alpha)
        For j = 0 To Np
            H(Np + j) = A(j) * Ino(Alpha * Math.Sqrt(1.0 - (CDbl(j) * j) / (CDbl(Np) * Np))) / Inoalpha
        Next
        For j = 0 To Np - 1
            H(j) = H(M - 1 - j)
        Next
        Return H
    End Function

    ''' <summary>
    ''' Modified Bessel function of the first kind, order 0 (series).
    ''' </summary>
    Private Function Ino(x As Double) As Double
        Dim d As Double = 0, ds As Double = 1, s As Double = 1
        Do
            d += 2
            ds *= x * x / (d * d)
            s += ds
        Loop While ds > s * 0.000001
        Return s
    End Function

End Class
