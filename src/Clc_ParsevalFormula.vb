''' <summary>
''' Prepares the form on load with the shared top-bar colour, icon, edition-dependent status text
''' and a version label, and opens the shared WebSite window from two menu items. Both menu handlers
''' follow the same steps: busy cursor, locate the active form's screen, place the window 50 pixels
''' in from that screen's corner, set WebURI, then show it.
''' </summary>
Public Class Clc_ParsevalFormula
    Dim TT As New TextTools
    Private Sub ParsevalFormula_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Non-Pro editions lose the Wikipedia link and show StatusText2 instead.
        If Not ProVersion Then
            WikipediaToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ' Runs on every load whatever the edition; the reply is kept in the shared WebReply field.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString(), Me.Name, WebReplyMsg, InternetIsOn)
        ' VersionExtension is joined into the format string itself, so any braces in it would be
        ' read as format items.
        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString()) + " | "

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        ' Location is only honored when StartPosition is Manual.
        WebSite.StartPosition = FormStartPosition.Manual
        ' Point addition offsets from the screen's top-left, e.g. a screen whose bounds start at
        ' (1920,0) gives (1970,50).
        WebSite.Location = (screen.Bounds.Location + New Point(50, 50))
        Dim url As String: url = "https://www.contact-site.example/Contact/"
        WebURI = New Uri(url)
        WebSite.Show()
        ' Show returns at once without waiting for the window to close, so the cursor resets
        ' straight away.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = (screen.Bounds.Location + New Point(50, 50))
        Dim url As String: url = "https://en.wikipedia.org/wiki/Parseval%27s_theorem"
        WebURI = New Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub
End Class
