Public Class Clc_Trial_Request
    Private TT As New TextTools

    ''' <summary>
    ''' The trial request page opens minimized; it enables btn_ToClipBoard once loaded, which copies the user ID and brings the page up.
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
        WebBrowser_TrialRequest.StartPosition = FormStartPosition.Manual
        WebBrowser_TrialRequest.Location = screen.Bounds.Location + New Point(400, 400)
        WebBrowser_TrialRequest.Show()
        WebBrowser_TrialRequest.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btn_ToClipBoard_Click(sender As Object, e As EventArgs) Handles btn_ToClipBoard.Click
        Clipboard.SetText(ProgSet.RandomUserNumber.ToString)
        WebBrowser_TrialRequest.WindowState = FormWindowState.Normal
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
