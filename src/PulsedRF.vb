''' <summary>
''' On load, applies the top bar color, icon, tooltip timings and a version status label, then
''' stores TT.DataToRodem's result in WebReply, passing the "[OF]" tag, MyRandomNumber and the
''' form's name; the Exit menu item closes the form.
''' </summary>
Public Class PulsedRF

    Dim TT As New TextTools
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PulsedRF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension,
            My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub

End Class
