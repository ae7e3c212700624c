Public Class WebBrowser_AskFeedback

    Private Sub WebBrowser_AskFeedback_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        WebView21.Dock = DockStyle.Fill
        ' This runs after every completed navigation, so the caller's Send waits for the contact page.
        AddHandler WebView21.NavigationCompleted, AddressOf Eindelijk
    End Sub

    Private Sub Eindelijk()
        BrowserIsLoaded = True
        WebView21.Visible = False
        WebView21.Visible = True
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
