''' <summary>
''' Sets up a window's chrome on load and handles its menu commands. Load colours the top bar, sets
''' the icon, disables some menu items unless ProVersion is set, and writes the version into the
''' status bar. The two web-menu handlers follow the same steps. Each places the shared WebSite form
''' on the current screen, assigns the shared WebURI, then calls Show, so WebURI is set before the
''' form is shown.
''' </summary>
Public Class NewDevice
    Private TT As New TextTools
    Dim Loaded As Boolean = False


    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        ' Without ProVersion, the Wikipedia and On Top items stay disabled and StatusText2 is
        ' shown in the status bar.
        If Not ProVersion Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If

        Me.ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) + " | "

        ' AutomaticDelay must be set first, because setting it resets AutoPopDelay and
        ' ReshowDelay. AutoPopDelay 32767 keeps a tip up for 32.8 s.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        Loaded = True
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark equal to it.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The cursor shows AppStarting while the web form is placed and shown, and goes back to
        ' Default after Show returns.
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Me.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        'Top left of the screen that the app is on now.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim uri As String = "https://product-site.example/Contact/"
        WebURI = New Uri(uri)

        Call WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Me.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        'Top left of the screen that the app is on now.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim uri As String = "https://product-site.example/"
        WebURI = New Uri(uri)

        Call WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
