Public Class Clc_RadarCalc
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub RadarCalc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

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

        Loaded = True
        Calculate()
    End Sub

    ''' <summary>
    ''' The chain from the radar to the target and back, in the variables of Globals_RadarCalc. The
    ''' target takes in the power density through an ideal omni aperture lambda^2/(4*pi) and sends
    ''' it back with the gain 4*pi*sigma/lambda^2, so it reflects PD*sigma. 1000 W, 30 dBi, 3 GHz,
    ''' 10 km and 1 m2 give 7.96E-04 W/m2 and 0.548 V/m at the target and -93.0 dBm at the radar.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        Frequency = ud_Frequency.Value
        FrequencyHz = Frequency * 1000000
        WaveLength = 299792458 / FrequencyHz
        RadarTXpower = ud_RadarTXpower.Value
        RadarTXAntGainNum = 10 ^ (ud_RadarAntGain.Value / 10)
        RadarToTargetRange = ud_Range.Value
        TargetRCS = ud_TargetRCS.Value
        Dim R As Double = RadarToTargetRange * 1000         'm

        TargetReceivedPD = RadarTXpower * RadarTXAntGainNum / (4 * Math.PI * R ^ 2)
        TowerEfieldFromRadar = Math.Sqrt(TargetReceivedPD * 120 * Math.PI)
        RTGAntennaRXpower = TargetReceivedPD * WaveLength ^ 2 / (4 * Math.PI)
        Eq_TargetAntGain = 4 * Math.PI * TargetRCS / WaveLength ^ 2
        TargetReflectedPower = RTGAntennaRXpower * Eq_TargetAntGain
        RadarReceivedPD = TargetReflectedPower / (4 * Math.PI * R ^ 2)
        EfieldReturnedAtRadar = Math.Sqrt(RadarReceivedPD * 120 * Math.PI)
        RadarAntennaAe = RadarTXAntGainNum * WaveLength ^ 2 / (4 * Math.PI)
        RadarReceivedAntennaPower = RadarReceivedPD * RadarAntennaAe

        txt_TargetPD.Text = Format(TargetReceivedPD, "0.000E+00")
        txt_TargetEfield.Text = Format(TowerEfieldFromRadar, "0.000")
        txt_TargetRXpower.Text = Format(10 * Math.Log10(RTGAntennaRXpower * 1000), "0.0")
        txt_TargetGain.Text = Format(10 * Math.Log10(Eq_TargetAntGain), "0.0")
        txt_ReflectedPower.Text = Format(10 * Math.Log10(TargetReflectedPower * 1000), "0.0")
        txt_RadarPD.Text = Format(RadarReceivedPD, "0.000E+00")
        txt_RadarEfield.Text = Format(EfieldReturnedAtRadar, "0.000E+00")
        txt_RadarRXpower.Text = Format(10 * Math.Log10(RadarReceivedAntennaPower * 1000), "0.0")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Frequency.ValueChanged, ud_RadarTXpower.ValueChanged, ud_RadarAntGain.ValueChanged, ud_Range.ValueChanged, ud_TargetRCS.ValueChanged
        Calculate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://feedback.example/Contact/")
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
