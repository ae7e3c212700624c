Imports ZedGraph

''' <summary>
''' A sampled sine, its forward FFT (amplitude spectrum) and the inverse FFT back to the time
''' signal, with FIRcalculations.fft.
''' </summary>
Public Class Clc_Time_Frequency
    Private TT As New TextTools
    Private Calc As New FIRcalculations

    Private Sub Time_Frequency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        cbo_N.Text = "256"
    End Sub

    Private Sub Calculate(sender As Object, e As EventArgs) Handles ud_Fs.ValueChanged, ud_Freq.ValueChanged, ud_Ampl.ValueChanged, cbo_N.SelectedIndexChanged
        If cbo_N.Text = "" Then Exit Sub
        Dim N As Integer = CInt(cbo_N.Text)
        Dim Fs As Double = ud_Fs.Value
        ZG_Time.GraphPane.CurveList.Clear()
        ZG_Freq.GraphPane.CurveList.Clear()
        lbl_Error.Text = ""
        If ud_Freq.Value >= Fs / 2 Then
            lbl_Peak.Text = "The signal frequency must be below half the sampling rate"
            ZG_Time.Refresh()
            ZG_Freq.Refresh()
            Exit Sub
        End If

        Dim X(N - 1), Re(N - 1), Im(N - 1) As Double
        Dim TimeList As New PointPairList(), BackList As New PointPairList(), FreqList As New PointPairList()
        For i = 0 To N - 1
            X(i) = ud_Ampl.Value * Math.Sin(2 * Math.PI * ud_Freq.Value * i / Fs)
            Re(i) = X(i)
            TimeList.Add(i / Fs * 1000, X(i))
        Next

        Calc.fft(1, N, Re, Im)
        Dim Peak As Integer = 0
        For i = 0 To N \ 2
            ' One-sided amplitude: bins other than 0 and N/2 carry half the amplitude each side
            FreqList.Add(i * Fs / N, If(i = 0 Or i = N \ 2, 1, 2) * Math.Sqrt(Re(i) ^ 2 + Im(i) ^ 2) / N)
            If FreqList(i).Y > FreqList(Peak).Y Then Peak = i
        Next
        lbl_Peak.Text = "Peak at " & Format(FreqList(Peak).X, "0.0") & " Hz, amplitude " & Format(FreqList(Peak).Y, "0.000")

        Calc.fft(-1, N, Re, Im)
        Dim Err As Double = 0
        For i = 0 To N - 1
            BackList.Add(i / Fs * 1000, Re(i))
            Err = Math.Max(Err, Math.Abs(Re(i) - X(i)))
        Next
        lbl_Error.Text = "Largest difference after the inverse FFT " & Format(Err, "0.0E+00")

        With ZG_Time.GraphPane
            .Title.Text = "Time signal and inverse FFT"
            .XAxis.Title.Text = "ms"
            .YAxis.Title.Text = ""
            .AddCurve("Signal", TimeList, TopBarColor, SymbolType.None)
            .AddCurve("Inverse FFT", BackList, Color.Red, SymbolType.None).Line.Style = Drawing2D.DashStyle.Dash
            .AxisChange()
        End With
        With ZG_Freq.GraphPane
            .Title.Text = "Forward FFT"
            .XAxis.Title.Text = "Hz"
            .YAxis.Title.Text = "Amplitude"
            .AddCurve("Spectrum", FreqList, TopBarColor, SymbolType.None)
            .AxisChange()
        End With
        ZG_Time.Refresh()
        ZG_Freq.Refresh()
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
