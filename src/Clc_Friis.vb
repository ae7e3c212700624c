' Computes received power and free-space path loss with the Friis equation, from transmitter power
' and the two antenna gains in dB, range in metres and frequency in MHz. The button and each
' input's change event call Calculate, so both results update after any edit. The load handler
' styles the form from shared settings and disables two menu items unless ProVersion is set. It
' also passes the form name and MyRandomNumber to TT.DataToElravo and keeps the result in
' WebReply. The web menu items set the shared WebURI and then show the shared WebSite form.
Option Compare Text
Public Class Clc_Friis
    ' https://en.wikipedia.org/wiki/Free-space_path_loss
    Dim TT As New TextTools

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Calculate()
    End Sub
    Public Sub Calculate()
        'Friis transmission equation is a basic equation relating the radio-frequency power by accounting for transmitter power, gains and receiver gains, the distance between and the wavelength of the radio signal. 
        Dim GtxAbs As Double
        Dim GrxAbs As Double
        Dim TXpowerAbs As Double
        Dim PrxAbs As Double

        Dim RangeMtr As Double
        Dim RadarFreqMhz As Double
        Dim WaveLengthMtr As Double

        ' Converts the dB inputs to linear ratios, so 10 dB becomes 10^(10/10) = 10 and 3 dB
        ' becomes about 2.
        GtxAbs = 10 ^ (ud_TXantgain.Value / 10)
        GrxAbs = 10 ^ (ud_RXantgain.Value / 10)
        TXpowerAbs = 10 ^ (ud_RadarTXpower.Value / 10)

        RangeMtr = ud_Range.Value
        RadarFreqMhz = Txt_FreqMHz.Text

        ' Divides 300 by the frequency in MHz, which is the speed of light (3e8 m/s) over the
        ' frequency in Hz. For example, 300 MHz gives a 1 m wavelength.
        WaveLengthMtr = 300 / RadarFreqMhz

        ' With 0 dB gains, a 1000 m range and a 1 m wavelength, (1/(4π·1000))^2 is about 6.3e-9,
        ' or roughly 82 dB below the transmit power.
        PrxAbs = GtxAbs * GrxAbs * TXpowerAbs * (WaveLengthMtr / (4 * Math.PI * RangeMtr)) ^ 2

        Txt_RXpower.Text = Format(10 * Math.Log10(PrxAbs), "0.00")
        ' Loss is the transmit power minus the displayed received power. It is read back from the
        ' rounded text, so it matches the shown figure to two decimals. The example above gives
        ' 81.98.
        txt_FSTL.Text = Format(CDbl(ud_RadarTXpower.Value) - CDbl(Txt_RXpower.Text), "0.00")
    End Sub

    Private Sub Friis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        YouTubeToolStripMenuItem.Enabled = YouTubeON

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' DataExchangeLine: [OF]Calculator friis::MyRandomNumber;FormName*[/OF]
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' Places WebSite 50 pixels right of and below the top-left corner of the screen that holds
        ' the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAddress As String
        WebAddress = "https://radio-tools.example/Contact/"
        ' Sets WebURI before WebSite.Show, so it already holds this address when the form appears.
        WebURI = New Uri(WebAddress)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAddress As String
        WebAddress = "https://en.wikipedia.org/wiki/Free-space_path_loss"
        WebURI = New Uri(WebAddress)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
    Private Sub ud_RadarTXpower_ValueChanged(sender As Object, e As EventArgs) Handles ud_RadarTXpower.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_TXantgain_ValueChanged(sender As Object, e As EventArgs) Handles ud_TXantgain.ValueChanged
        Calculate()
    End Sub
    Private Sub ud_RXantgain_ValueChanged(sender As Object, e As EventArgs) Handles ud_RXantgain.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Range_ValueChanged(sender As Object, e As EventArgs) Handles ud_Range.ValueChanged
        Calculate()
    End Sub

    Private Sub Txt_FreqMHz_TextChanged(sender As Object, e As EventArgs) Handles Txt_FreqMHz.TextChanged
        ' An entry such as "12a" fails the check, shows an error and is cut to "12". Setting Text
        ' raises this handler again, so the shortened text is checked once more.
        If IsNumeric(Txt_FreqMHz.Text) And InStr(Txt_FreqMHz.Text, "-") = 0 Then
            Calculate()
        Else
            If Len(Txt_FreqMHz.Text) <> 0 Then
                Dim MsgResult As DialogResult = MessageBox.Show("Only numbers please", "Entry error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Txt_FreqMHz.Text = Mid(Txt_FreqMHz.Text, 1, Len(Txt_FreqMHz.Text) - 1)
            End If
        End If
    End Sub
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Toggles always-on-top and keeps the menu check mark matching it.
        If TopMost Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
    Private Sub YouTubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim WebAddress As String
        WebAddress = "https://www.youtube.com/watch?v=hnTshtQmJ_c"
        WebURI = New Uri(WebAddress)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
End Class
