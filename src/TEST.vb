' Test form whose load handler styles the window and fills the status bar, showing pro-only menu
' items and a status message according to Globals.ProVersion. The menu handlers work on their own:
' one toggles always-on-top, two open the shared WebSite form at a fixed web address, and one
' closes this form. Each web handler writes Globals.screen and Globals.WebURI before calling
' WebSite.Show.
Imports System.IO
''' <summary>
'''  Just a place to try code right before it goes into production
'''  Not used for anything else
''' </summary>
Public Class TEST
    Private TT As New TextTools
    ''' <summary>
    ''' Set True only as the last step of the load handler, so it marks that setup finished.
    ''' </summary>
    Dim Loaded As Boolean = False
    '---------------------------------------------------------------------------------
    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = Globals.TopBarColor
        ' --- icon file
        Me.Icon = New Icon(Globals.IconFile)
        '-------------------
        If (Globals.ProVersion = False) Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' Setting AutomaticDelay also resets AutoPopDelay, InitialDelay and ReshowDelay, so the
        ' two lines below must come after it. Delays are in milliseconds, so 32767 keeps a tip up
        ' 32.8 seconds.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        Loaded = True
    End Sub
    '---------------------------------------------------------------------------------
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark in step with it.
        If (TopMost = True) Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
    '---------------------------------------------------------------------------------
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The AppStarting cursor covers the window setup and is restored once Show returns.
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Places WebSite 50 pixels right and down from the corner of the screen holding the active
        ' form, so a screen at (1920,0) gives (1970,50).
        WebSite.Location = Globals.screen.Bounds.Location + New Point(50, 50)
        '-----
        Dim strURL As String = "https://toolsite.example/Contact/"
        ' The address is stored in Globals before WebSite is shown.
        Globals.WebURI = New Uri(strURL)
        WebSite.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    '---------------------------------------------------------------------------------
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        ' Same steps as the feedback handler; only the address differs.
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = Globals.screen.Bounds.Location + New Point(50, 50)
        '-----
        Dim strURL As String = "https://toolsite.example/"
        Globals.WebURI = New Uri(strURL)
        WebSite.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    '---------------------------------------------------------------------------------
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closes this form through the normal close path, so any FormClosing handlers still run.
        Me.Close()
    End Sub
    '---------------------------------------------------------------------------------
End Class
