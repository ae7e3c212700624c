Public Class Clc_Pro_Upgrade
    Private TT As New TextTools

    ''' <summary>
    ''' The license request page opens minimized and marks btn_ToClipBoard once loaded; the button copies the user ID and brings the page up.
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
        WebBrowser_ProRequest.StartPosition = FormStartPosition.Manual
        WebBrowser_ProRequest.Location = screen.Bounds.Location + New Point(400, 400)
        WebBrowser_ProRequest.Show()
        WebBrowser_ProRequest.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btn_ToClipBoard_Click(sender As Object, e As EventArgs) Handles btn_ToClipBoard.Click
        Clipboard.SetText(ProgSet.RandomUserNumber.ToString)
        WebBrowser_ProRequest.WindowState = FormWindowState.Normal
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
