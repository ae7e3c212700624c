''' <summary>
''' Sets up the report window on load from shared settings (top bar colour, icon file, edition flag)
''' and handles its menu. In the non-pro edition the Wikipedia and On Top items are disabled, so
''' their handlers run only in the pro edition. Both web items place the shared WebSite form on the
''' active form's monitor, assign the shared WebURI, and then show WebSite.
''' </summary>
Public Class ReportGen
    Private TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        If Not ProVersion Then
            Me.WikipediaToolStripMenuItem.Enabled = False
            Me.OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ' This clears the designer placeholder text in the pro edition.
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString()) & " | "

        ' AutomaticDelay is set first because assigning it resets the other delays, and the next
        ' two lines then override them. An AutoPopDelay of 32767 ms keeps a tip up about 33
        ' seconds.
        With ToolTip1
            .AutomaticDelay = 500
            .AutoPopDelay = 32767
            .ReshowDelay = 10
        End With
        Loaded = True

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' This keeps the checkmark in step with TopMost.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting
        ' The monitor comes from the active form, so on a multi-monitor setup the web window opens
        ' on the same screen.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' This places the web window 50 pixels right of and below the top-left corner of the
        ' active form's screen. For a screen at (1920, 0), that is (1970, 50).
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim uriString As String = "https://product-site.example/Contact/"
        ' WebURI is assigned before Show, so it already holds this address when WebSite appears.
        WebURI = New Uri(uriString)

        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim uriString As String = "https://product-site.example/"
        WebURI = New Uri(uriString)


        WebSite.Show()
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

End Class
