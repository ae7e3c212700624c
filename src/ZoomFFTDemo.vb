Imports ZedGraph

''' <summary>
''' Zoom FFT: a two-tone test signal (ZoomFFTinput, ZoomBufferLength samples) mixed down by the
''' zoom centre, low-pass filtered with ZoomComputations.CalculateFilter, decimated by the zoom
''' factor to ZoomedSampleRate and transformed, beside the plain FFT of the same N samples.
''' </summary>
Public Class ZoomFFTDemo
    Private TT As New TextTools
    Private Calc As New FIRcalculations
    Private ZCalc As New ZoomComputations
    Private Const N As Integer = 1024       ' FFT points

    Private Sub ZoomFFTDemo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        ' Selecting the list entry runs the first calculation.
        cbo_Zoom.Text = "16"
    End Sub

    Private Sub Calculate(sender As Object, e As EventArgs) Handles ud_Fs.ValueChanged, ud_F1.ValueChanged, ud_F2.ValueChanged, ud_Centre.ValueChanged, cbo_Zoom.SelectedIndexChanged
        If cbo_Zoom.Text = "" Then Exit Sub
        Dim Zoom As Integer = CInt(cbo_Zoom.Text)
        Dim M As Integer = 64 * Zoom + 1        ' filter taps: a transition band 0.057 of the zoomed rate
        Dim Fs As Double = ud_Fs.Value, Fc As Double = ud_Centre.Value
        ZoomBufferLength = N * Zoom + M
        ZoomedSampleRate = Fs / Zoom
        ReDim ZoomFFTinput(ZoomBufferLength - 1)
        For i = 0 To ZoomBufferLength - 1
            ZoomFFTinput(i) = Math.Cos(2 * Math.PI * ud_F1.Value * i / Fs) + Math.Cos(2 * Math.PI * ud_F2.Value * i / Fs)
        Next

        ' Plain FFT of the first N samples
        Dim Re(N - 1), Im(N - 1) As Double
        Array.Copy(ZoomFFTinput, Re, N)
        Calc.fft(1, N, Re, Im)
        Dim FFTList As New PointPairList()
        For i = 0 To N \ 2
            FFTList.Add(i * Fs / N, 2 * Math.Sqrt(Re(i) ^ 2 + Im(i) ^ 2) / N)
        Next

        ' Mix down by Fc, low-pass stopping 60 dB at half the zoomed rate, keep every Zoom-th output
        Dim h() As Object = ZCalc.CalculateFilter(Fs, 0, 0.47 * ZoomedSampleRate, M, 60, True)
        Dim ZRe(N - 1), ZIm(N - 1) As Double
        For k = 0 To N - 1
            For j = 0 To M - 1
                Dim n0 As Integer = k * Zoom + j
                ZRe(k) += h(j) * ZoomFFTinput(n0) * Math.Cos(2 * Math.PI * Fc * n0 / Fs)
                ZIm(k) -= h(j) * ZoomFFTinput(n0) * Math.Sin(2 * Math.PI * Fc * n0 / Fs)
            Next
        Next
        Calc.fft(1, N, ZRe, ZIm)
        ' Bins N/2..N-1 are below the centre, 0..N/2-1 above; mixing halved each tone
        Dim ZoomList As New PointPairList()
        lst_Peaks.Items.Clear()
        For k = -N \ 2 To N \ 2 - 1
            Dim b As Integer = (k + N) Mod N
            Dim Ampl As Double = 2 * Math.Sqrt(ZRe(b) ^ 2 + ZIm(b) ^ 2) / N
            ZoomList.Add(Fc + k * ZoomedSampleRate / N, Ampl)
            If Ampl >= 0.5 Then lst_Peaks.Items.Add(Format(Fc + k * ZoomedSampleRate / N, "0.0") & " Hz   " & Format(Ampl, "0.00"))
        Next
        lbl_Resolution.Text = "FFT resolution " & Format(Fs / N, "0.000") & " Hz, zoomed " & Format(ZoomedSampleRate / N, "0.000") & " Hz"

        With ZG_FFT.GraphPane
            .CurveList.Clear()
            .Title.Text = "FFT"
            .XAxis.Title.Text = "Hz"
            .YAxis.Title.Text = "Amplitude"
            .AddCurve("FFT", FFTList, TopBarColor, SymbolType.None)
            .AxisChange()
        End With
        With ZG_Zoom.GraphPane
            .CurveList.Clear()
            .Title.Text = "Zoom FFT x" & Zoom
            .XAxis.Title.Text = "Hz"
            .YAxis.Title.Text = "Amplitude"
            .AddCurve("Zoom FFT", ZoomList, Color.Red, SymbolType.None)
            .AxisChange()
        End With
        ZG_FFT.Refresh()
        ZG_Zoom.Refresh()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        TopMost = Not TopMost
        OnTopToolStripMenuItem.Checked = TopMost
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://feedback-portal.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
End Class
