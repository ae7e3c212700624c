Imports ZedGraph

''' <summary>
''' Modulation done on samples: an AM or FM carrier, its time signal and its spectrum (FFT of
''' 1024 samples at 8192 Hz, 8 Hz per bin), with the spectral lines listed.
''' </summary>
Public Class Clc_DSP_ProcessingDemo
    Private TT As New TextTools
    Private Calc As New FIRcalculations
    Private Const Fs As Double = 8192
    Private Const N As Integer = 1024

    Private Sub DSP_ProcessingDemo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        cbo_Modulation.Text = "AM"
    End Sub

    Private Sub Calculate(sender As Object, e As EventArgs) Handles cbo_Modulation.SelectedIndexChanged, ud_Fc.ValueChanged, ud_Fm.ValueChanged, ud_Index.ValueChanged
        If cbo_Modulation.Text = "" Then Exit Sub
        Dim Fc As Double = ud_Fc.Value, Fm As Double = ud_Fm.Value, Index As Double = ud_Index.Value
        lst_Lines.Items.Clear()
        ZG_Time.GraphPane.CurveList.Clear()
        ZG_Spectrum.GraphPane.CurveList.Clear()
        If Fm >= Fc Then
            lst_Lines.Items.Add("The modulating tone must be below the carrier")
            ZG_Time.Refresh()
            ZG_Spectrum.Refresh()
            Exit Sub
        End If

        Dim Re(N - 1), Im(N - 1) As Double
        Dim TimeList As New PointPairList(), SpecList As New PointPairList()
        For i = 0 To N - 1
            Dim t As Double = i / Fs
            If cbo_Modulation.Text = "AM" Then
                Re(i) = (1 + Index * Math.Cos(2 * Math.PI * Fm * t)) * Math.Cos(2 * Math.PI * Fc * t)
            Else
                Re(i) = Math.Cos(2 * Math.PI * Fc * t + Index * Math.Sin(2 * Math.PI * Fm * t))
            End If
            If i < 256 Then TimeList.Add(t * 1000, Re(i))
        Next

        Calc.fft(1, N, Re, Im)
        For i = 1 To N \ 2 - 1
            Dim Ampl As Double = 2 * Math.Sqrt(Re(i) ^ 2 + Im(i) ^ 2) / N
            SpecList.Add(i * Fs / N, Ampl)
            If Ampl >= 0.01 Then lst_Lines.Items.Add(Format(i * Fs / N, "0") & " Hz   " & Format(Ampl, "0.000"))
        Next

        With ZG_Time.GraphPane
            .Title.Text = cbo_Modulation.Text & " signal"
            .XAxis.Title.Text = "ms"
            .YAxis.Title.Text = ""
            .AddCurve("Signal", TimeList, TopBarColor, SymbolType.None)
            .AxisChange()
        End With
        With ZG_Spectrum.GraphPane
            .Title.Text = "Spectrum"
            .XAxis.Title.Text = "Hz"
            .YAxis.Title.Text = "Amplitude"
            .AddCurve("Spectrum", SpecList, TopBarColor, SymbolType.None)
            .AxisChange()
        End With
        ZG_Time.Refresh()
        ZG_Spectrum.Refresh()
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
