Public Class MyIDInfo
    Private TT As New TextTools

    ''' <summary>
    ''' The move-license page opens minimized; it enables btn_MoveLicense once loaded, which brings the page up.
    ''' </summary>
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        lbl_MyID.Text = "Your user ID: " & ProgSet.RandomUserNumber.ToString

        screen = Screen.FromControl(Form.ActiveForm)
        WebBrowser_MoveLicense.StartPosition = FormStartPosition.Manual
        WebBrowser_MoveLicense.Location = screen.Bounds.Location + New Point(400, 400)
        WebBrowser_MoveLicense.Show()
        WebBrowser_MoveLicense.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btn_MoveLicense_Click(sender As Object, e As EventArgs) Handles btn_MoveLicense.Click
        WebBrowser_MoveLicense.WindowState = FormWindowState.Normal
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
