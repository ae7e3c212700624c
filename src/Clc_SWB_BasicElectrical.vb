''' <summary>
''' A hub form for basic electrical calculators: on load it styles itself, restricts some menu items
''' by edition, fills the status bar and passes a report through TT.DataToRodem. Buttons open the
''' other calculator forms, and the Feedback and Wikipedia items open the shared WebSite form after
''' assigning the module-level WebURI. Both kinds of child form are placed on the screen that holds
''' the active form, using the shared screen variable.
''' </summary>
Public Class Clc_SWB_BasicElectrical
    Dim TT As New TextTools
    Private Sub BasicElectrical_Load(sender As Object, e As EventArgs) Handles Me.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        ' When ProVersion is False, the Wikipedia and on-top items are disabled, so their handlers
        ' cannot run, and StatusText2 fills the second status label.
        If Not ProVersion Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ' VersionExtension is joined into the format string itself, so String.Format would treat
        ' any braces it holds as format items.
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' The call's return value is kept in the shared WebReply; MyRandomNumber is passed as text
        ' along with this form's Name.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' WebSite opens 50 pixels right and down from that screen's top-left corner, and WebURI is
        ' assigned just before Show.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String = "https://support.example/Contact/"
        WebURI = New Uri(URL)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String = "https://en.wikipedia.org/wiki/Resistor#Series_and_parallel_circuits"
        WebURI = New Uri(URL)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
    Private Sub btn_VIP_Click(sender As Object, e As EventArgs) Handles btn_VIP.Click
        ' Child calculators open at a 400,400 offset from the screen's corner.
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_VolPowCur.StartPosition = FormStartPosition.Manual
        Clc_VolPowCur.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_VolPowCur.Show()
    End Sub
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark matching it.
        If Me.TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
    Private Sub btn_RparCser_Click(sender As Object, e As EventArgs) Handles btn_RparCser.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Rpar_Cser.StartPosition = FormStartPosition.Manual
        Clc_Rpar_Cser.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_Rpar_Cser.Show()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub btn_ComposeR_Click(sender As Object, e As EventArgs) Handles btn_ComposeR.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Compose_Resistor.StartPosition = FormStartPosition.Manual
        Clc_Compose_Resistor.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_Compose_Resistor.Show()
    End Sub
End Class
