''' <summary>
''' Help window: on load it applies the shared top-bar colour and icon, fills the status labels and
''' passes its form name to TT.DataToElravo, storing the reply in WebReply; its menu closes the
''' window or toggles keeping it on top.
''' </summary>
Public Class CI_Help
    Private TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CI_Help_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        ' Without ProVersion the on-top option stays disabled and the second status label shows
        ' StatusText2.
        If Not ProVersion Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension,
                  My.Application.Info.Version.ToString) + " | "

        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark matching it.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
