''' <summary>
''' Butterworth Band Stop Filter (LC ladder); the design is LCLadder.Butterworth.
''' </summary>
Public Class Clc_Butterworth_BandStop
    Private TT As New TextTools

    Private Sub Filter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        ' Selecting the unit runs the first calculation.
        cbo_Unit.Text = "MHz"
    End Sub

    Private Sub Calculate(sender As Object, e As EventArgs) Handles ud_Order.ValueChanged, ud_Flow.ValueChanged, ud_Fhigh.ValueChanged, ud_Z.ValueChanged, cbo_Unit.SelectedIndexChanged
        Butterworth("BS", ud_Order.Value, ud_Flow.Value * UnitFactor(cbo_Unit.Text), ud_Fhigh.Value * UnitFactor(cbo_Unit.Text), ud_Z.Value, cbo_Unit.Text, lst_Result, ZG_S21)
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
