''' <summary>
''' Windows form whose load handler styles the window from Globals, restricts menus and status text
''' in the trial version, shows the application version and sets tooltip timing. Menu handlers
''' toggle always-on-top, close the form, or open the shared WebSite form on a fixed address near
''' the top-left corner of the active screen.
''' </summary>
Public Class RF_breakdown
    Dim TT As New TextTools
    ''' <summary>
    ''' Stays False until the load handler has finished its setup.
    ''' </summary>
    Dim Loaded As Boolean = False

    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Executes once when the form loads
        '
        ' define component defaults
        pict_TopBar.BackColor = Globals.TopBarColor
        Icon = New Drawing.Icon(Globals.IconFile)
        '
        ' define statusbar text for trial version
        If Not Globals.ProVersion Then ' free trial
            ' In the trial version these menu items are disabled, so their click handlers cannot
            ' be reached from the menu.
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Delays are in milliseconds: tips appear after 0.5 s and stay up to 32.8 s.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        '
        Loaded = True
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Togle ON-TOP
        '
        If Me.TopMost = True Then
            ' Checked mirrors TopMost, so the menu tick always matches the window state.
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
        '
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim Dummy_URL As String
        ' The busy cursor covers the setup and is restored once WebSite.Show returns.
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Offsets 50 px from the corner of the screen holding the active form, e.g. a screen at
        ' (1920, 0) gives (1970, 50).
        WebSite.Location = screen.Bounds.Location + New Drawing.Size(50, 50)
        Dummy_URL = "https://www.vendor.example/Contact/"
        WebURI = New Uri(Dummy_URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Dim Dummy_URL As String
        Me.Cursor = Cursors.AppStarting
        ' Same placement as the feedback handler; only the address differs.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Drawing.Size(50, 50)
        Dummy_URL = "https://www.vendor.example/"

        WebURI = New Uri(Dummy_URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Close the Form
        Me.Close()
    End Sub

End Class
