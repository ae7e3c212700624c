''' <summary>
''' Complex FFT for the DSP calculators.
''' </summary>
Public Class FIRcalculations

    ''' <summary>
    ''' In-place radix-2 complex FFT of N points (N a power of two). Direction 1 is the forward
    ''' transform; any other value is the inverse, scaled by 1/N.
    ''' </summary>
    Public Sub fft(direction As Integer, N As Integer, re() As Double, im() As Double)
        Dim i, j, k, m As Integer
        Dim tr, ti As Double

        ' Bit-reversed order
        j = 0
        For i = 0 To N - 2
            If i < j Then
                tr = re(i) : re(i) = re(j) : re(j) = tr
                ti = im(i) : im(i) = im(j) : im(j) = ti
            End If
            k = N \ 2
            Do While k <= j
                j -= k
                k \= 2
            Loop
            j += k
        Next

        ' Butterflies
        Dim Sign As Double = If(direction = 1, -1.0, 1.0)
        m = 1
        Do While m < N
            Dim Angle As Double = Sign * Math.PI / m
            For k = 0 To m - 1
                Dim wr As Double = Math.Cos(Angle * k)
                Dim wi As Double = Math.Sin(Angle * k)
                For i = k To N - 1 Step 2 * m
                    j = i + m
                    tr = wr * re(j) - wi * im(j)
                    ti = wr * im(j) + wi * re(j)
                    re(j) = re(i) - tr
                    im(j) = im(i) - ti
                    re(i) += tr
                    im(i) += ti
                Next
            Next
            m *= 2
        Loop

        If direction <> 1 Then
            For i = 0 To N - 1
                re(i) /= N
                im(i) /= N
            Next
        End If
    End Sub

End Class
