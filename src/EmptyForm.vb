''' <summary>
''' A form shell whose Load handler applies the top bar colour, icon, version text and tooltip
''' timing, and disables the site link and always-on-top menu items unless Globals.ProVersion is
''' set. Its menu handlers toggle TopMost, close the form, or show the shared WebSite form after
''' setting the shared WebURI.
''' </summary>
Public Class EmptyForm
  Dim TT As New TextTools

  ''' <summary>
  ''' Set True only as Load's last step, so it marks finished initialisation.
  ''' </summary>
  Dim Loaded As Boolean = False
  Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    pict_TopBar.BackColor = TopBarColor

    Icon = New Icon(IconFile)

    If Not Globals.ProVersion Then
      WikipediaToolStripMenuItem.Enabled = False
      OnTopToolStripMenuItem.Enabled = False
      ToolStripStatusLabel2.Text = StatusText2

    Else
      ToolStripStatusLabel2.Text = ""
    End If

    ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

    'Ver 1.3.4 - Set up tooltip timing
    ToolTip1.AutomaticDelay = 500     ' Default is 500
    ' AutoPopDelay is in milliseconds, so 32767 keeps a tooltip visible for 32.8 s, the longest the native tooltip allows.
    ToolTip1.AutoPopDelay = 32767       ' Default is 5000
    ToolTip1.ReshowDelay = 10         ' Default is 100

    Loaded = True

  End Sub


  Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

    ' Keeps the menu check mark matching TopMost.
    If TopMost = True Then
      TopMost = False
      OnTopToolStripMenuItem.Checked = False
    Else
      TopMost = True
      OnTopToolStripMenuItem.Checked = True
    End If
  End Sub

  Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
    Cursor = Cursors.AppStarting

    screen = Screen.FromControl(Form.ActiveForm)

    WebSite.StartPosition = FormStartPosition.Manual
    ' Offset from the active form's screen corner, e.g. (1970, 50) on a monitor starting at
    ' x=1920.
    WebSite.Location = screen.Bounds.Location + New Point(50, 50)

    Dim myUri = "https://calc-site.example/Contact/"

    WebURI = New Uri(myUri)

    WebSite.Show()
    Cursor = Cursors.Default
  End Sub

  Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
    Cursor = Cursors.AppStarting

    screen = Screen.FromControl(Form.ActiveForm)

    WebSite.StartPosition = FormStartPosition.Manual
    WebSite.Location = screen.Bounds.Location + New Point(50, 50)

    Dim myUri = "https://calc-site.example/"

    ' Same placement as feedback; only the address differs.
    WebURI = New Uri(myUri)

    WebSite.Show()
    Cursor = Cursors.Default
  End Sub

  Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
    Me.Close()
  End Sub
End Class
