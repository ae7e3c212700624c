Public Class Clc_ModulationIndex
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub ModulationIndex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        ' AM raises the peak voltage by (1 + m), so the amplifier needs 20*log10(1 + m) dB more
        ' P1dB power than the carrier: 80 % gives 5.11 dB.
        txt_AddP1dB.Text = Format(20 * Math.Log10(1 + ud_ModIndex.Value / 100), "0.00")
    End Sub

    Private Sub ud_ModIndex_ValueChanged(sender As Object, e As EventArgs) Handles ud_ModIndex.ValueChanged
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
