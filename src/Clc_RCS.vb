Public Class Clc_RCS
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub RCS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' Bistatic radar equation Pr = Pt*Gt*Gr*lambda^2*sigma / ((4*pi)^3 * Rt^2 * Rr^2) solved for
    ''' sigma. 1000 W, 30 dBi both ends, 3 GHz, 10 km both legs and -93 dBm received give 0.996 m2.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        Dim Lambda As Double = 299792458 / (ud_Frequency.Value * 1000000)
        Dim Pr As Double = 10 ^ ((ud_RXpower.Value - 30) / 10)              'W
        Dim Rt As Double = ud_RangeTX.Value * 1000
        Dim Rr As Double = ud_RangeRX.Value * 1000
        Dim Sigma As Double = Pr * (4 * Math.PI) ^ 3 * Rt ^ 2 * Rr ^ 2 / (ud_TXpower.Value * 10 ^ (ud_TXgain.Value / 10) * 10 ^ (ud_RXgain.Value / 10) * Lambda ^ 2)
        txt_RCS.Text = Format(Sigma, "0.000")
        txt_RCSdBsm.Text = Format(10 * Math.Log10(Sigma), "0.0")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_TXpower.ValueChanged, ud_TXgain.ValueChanged, ud_RXgain.ValueChanged, ud_Frequency.ValueChanged, ud_RangeTX.ValueChanged, ud_RangeRX.ValueChanged, ud_RXpower.ValueChanged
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
