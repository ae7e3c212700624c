Imports System.Math
Imports ZedGraph

Public Class Clc_PIM2400
    Dim TT As New TextTools

    ''' <summary>
    ''' The PIM products found by the last calculation: X the frequency in MHz, Y the level in dBm,
    ''' Tag the number of the RX channel it falls in.
    ''' </summary>
    Dim Hits As New PointPairList

    Private Sub Clc_PIM2400_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' PS is read from the file once per session; from then on the channel settings form keeps
        ' PS and the file the same.
        If PIMfileLoaded = False Then
            FileNumber = FreeFile()
            FileOpen(FileNumber, PIMTempFile, OpenMode.Random, , , RecLenPS)
            FileGet(FileNumber, PS, 1)
            FileClose(FileNumber)
            PIMfileLoaded = True
        End If

        ZG_Spectrum.GraphPane.Title.Text = "RX channel spectrum"
        ZG_Spectrum.GraphPane.XAxis.Title.Text = "Frequency (MHz)"
        ZG_Spectrum.GraphPane.YAxis.Title.Text = "PIM level (dBm)"
    End Sub

    Private Sub btn_Channels_Click(sender As Object, e As EventArgs) Handles btn_Channels.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PIM2400_Freqs.StartPosition = FormStartPosition.Manual
        Clc_PIM2400_Freqs.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_PIM2400_Freqs.Show()
    End Sub

    ''' <summary>
    ''' Finds the odd-order products M*F1 - K*F2 (order M + K = 3, 5, ... 11, M = K + 1) of every
    ''' pair of listed TX carriers that fall in a listed RX channel window (centre +/- span/2). The
    ''' lists hold only the licensed channels. A product's level is M*P1 + K*P2 in dBm from the
    ''' carrier powers, plus the order's Dist setting in dB when that is switched on.
    ''' </summary>
    Private Sub btn_Calculate_Click(sender As Object, e As EventArgs) Handles btn_Calculate.Click
        Dim Pwr() As Single = {PS.PwrTX0, PS.PwrTX1, PS.PwrTX2, PS.PwrTX3, PS.PwrTX4, PS.PwrTX5, PS.PwrTX6, PS.PwrTX7,
                               PS.PwrTX8, PS.PwrTX9, PS.PwrTX10, PS.PwrTX11, PS.PwrTX12, PS.PwrTX13, PS.PwrTX14, PS.PwrTX15}
        Dim Dist(11) As Double
        If PS.Dist3en Then Dist(3) = PS.Dist3
        If PS.Dist5en Then Dist(5) = PS.Dist5
        If PS.Dist7en Then Dist(7) = PS.Dist7
        If PS.Dist9en Then Dist(9) = PS.Dist9
        If PS.Dist11en Then Dist(11) = PS.Dist11

        ' TX rows are "channel <tab> frequency [<tab> R]".
        Dim Ch As New List(Of Integer)
        Dim F As New List(Of Double)
        For Each Row As String In lst_TXFreq.Items
            Dim Col() As String = Row.Split(Chr(9))
            Ch.Add(CInt(Col(0)))
            F.Add(CDbl(Col(1)))
        Next

        lst_PIM.Items.Clear()
        Hits.Clear()
        If Ch.Count < 2 OrElse ActChList Is Nothing OrElse ActChList.Length = 0 Then
            ToolStripStatusLabel2.Text = "Select two or more TX channels and one or more RX channels"
            Exit Sub
        End If

        For N = 3 To 11 Step 2
            Dim M As Integer = (N + 1) \ 2
            Dim K As Integer = (N - 1) \ 2
            For i = 0 To Ch.Count - 1
                For j = 0 To Ch.Count - 1
                    If i = j Then Continue For
                    Dim Fim As Double = M * F(i) - K * F(j)
                    For Each RX As ActiveChannels In ActChList
                        If Abs(Fim - RX.Freq) <= RX.Span / 2 Then
                            Dim Level As Double = M * Pwr(Ch(i)) + K * Pwr(Ch(j)) + Dist(N)
                            lst_PIM.Items.Add("IM" & N & Chr(9) & M & "xTX" & Ch(i) & " - " & K & "xTX" & Ch(j) & Chr(9) & Format(Fim, "0.00") & " MHz" & Chr(9) & Format(Level, "0.0") & " dBm" & Chr(9) & "RX" & RX.ChNmbr)
                            Hits.Add(Fim, Level, RX.ChNmbr.ToString)
                        End If
                    Next
                Next
            Next
        Next
        ToolStripStatusLabel2.Text = lst_PIM.Items.Count & " PIM products in the RX channels"

        SignalsAreCalculated = True
        PIMscan.ScanTotListChannels = ActChList.Length
        PIMscan.ScanCurListChannel = 0
        PIMscan.SweepNumber = 0
        btn_Sweep.Enabled = True
        btn_Sweep.BackColor = Color.LightGreen
        DrawChannel()
    End Sub

    ''' <summary>
    ''' Each click shows the next RX channel of ActChList; after the last one the sweep number goes
    ''' up and the scan starts again at the first.
    ''' </summary>
    Private Sub btn_Sweep_Click(sender As Object, e As EventArgs) Handles btn_Sweep.Click
        PIMscan.ScanCurListChannel += 1
        If PIMscan.ScanCurListChannel >= PIMscan.ScanTotListChannels Then
            PIMscan.ScanCurListChannel = 0
            PIMscan.SweepNumber += 1
        End If
        DrawChannel()
    End Sub

    ''' <summary>Draws the window of RX channel ActChList(ScanCurListChannel) with its products.</summary>
    Private Sub DrawChannel()
        Dim RX As ActiveChannels = ActChList(PIMscan.ScanCurListChannel)
        Dim GP As GraphPane = ZG_Spectrum.GraphPane
        GP.CurveList.Clear()
        GP.Title.Text = "RX channel " & RX.ChNmbr & " (sweep " & PIMscan.SweepNumber & ")"
        GP.XAxis.Scale.Min = RX.Freq - RX.Span / 2
        GP.XAxis.Scale.Max = RX.Freq + RX.Span / 2
        Dim Products As New PointPairList
        For Each P As PointPair In Hits
            If P.Tag = RX.ChNmbr.ToString Then Products.Add(P)
        Next
        GP.AddStick("PIM", Products, Color.Red)
        GP.AxisChange()
        ZG_Spectrum.Refresh()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://vendor-site.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

End Class
