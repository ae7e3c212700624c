Public Class Clc_RadarVarious
    Dim TT As New TextTools
    Dim Loaded As Boolean = False
    Const c As Double = 299792458

    Private Sub RadarVarious_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' Effective aperture Ae = G*lambda^2/(4*pi); unambiguous range R = c/(2*PRF) and back;
    ''' maximum range from the radar equation R^4 = P*G^2*lambda^2*sigma / ((4*pi)^3 * Pmin);
    ''' target gain factor 4*pi*sigma/lambda^2. At 3 GHz and 30 dBi Ae is 0.795 m2; 1 kHz PRF gives
    ''' 149.9 km.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        Dim Lambda As Double = c / (ud_Frequency.Value * 1000000)
        Dim G As Double = 10 ^ (ud_Gain.Value / 10)
        Dim Pmin As Double = 10 ^ ((ud_MinPower.Value - 30) / 10)          'W

        txt_Aperture.Text = Format(G * Lambda ^ 2 / (4 * Math.PI), "0.000")
        txt_UnambRange.Text = Format(c / (2 * ud_PRF.Value * 1000) / 1000, "0.00")
        txt_PRF.Text = Format(c / (2 * ud_Range.Value * 1000) / 1000, "0.000")
        txt_MaxRange.Text = Format((ud_TXpower.Value * G ^ 2 * Lambda ^ 2 * ud_RCS.Value / ((4 * Math.PI) ^ 3 * Pmin)) ^ 0.25 / 1000, "0.00")
        txt_TargetGain.Text = Format(10 * Math.Log10(4 * Math.PI * ud_RCS.Value / Lambda ^ 2), "0.0")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Frequency.ValueChanged, ud_Gain.ValueChanged, ud_PRF.ValueChanged, ud_Range.ValueChanged, ud_TXpower.ValueChanged, ud_RCS.ValueChanged, ud_MinPower.ValueChanged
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
