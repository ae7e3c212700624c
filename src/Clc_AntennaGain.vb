''' <summary>
''' Runs the antenna gain form's menus and status bar. On load it applies shared icon and colour
''' settings, disables two menu items and shows StatusText2 when ProVersion is False, writes the
''' version into the status bar, and stores the TT.DataToRodem result in WebReply, sending a
''' "[PROGRAM ERR]" message instead if that block throws. The Feedback and Wikipedia items set the
''' shared WebURI and open the shared WebSite form 50 pixels right of and below the active screen's
''' origin.
''' </summary>
Public Class Clc_AntennaGain
    Dim TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub AntennaGain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This line sits outside the Try, so a failure loading IconFile is not reported through
        ' the error branch.
        Me.Icon = New System.Drawing.Icon(IconFile)
        pict_TopBar.BackColor = TopBarColor
        If ProVersion = False Then
            WikipadiaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        Try
            ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension,
                                               My.Application.Info.Version.ToString) & " | "
            WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        Catch ex As Exception
            ' The error path sends ProgSet.RandomUserNumber and a fixed message instead of
            ' MyRandomNumber and WebReplyMsg.
            WebReply = TT.DataToRodem("[PROGRAM ERR]", ProgSet.RandomUserNumber, Me.Name, "Problem in the MyBase load sub", InternetIsOn)
        End Try

    End Sub

    Private Sub FEEDBACKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FEEDBACKToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim Txt As String = "https://support.example/Contact/"
        ' WebURI is assigned before Show, so it already holds the new address when WebSite is
        ' displayed.
        WebURI = New Uri(Txt)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipadiaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipadiaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim Txt As String = "https://en.wikipedia.org/wiki/Gain_(antenna)"
        WebURI = New Uri(Txt)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Select Case True runs only the first matching case, so each click flips Checked and
        ' TopMost together.
        Select Case True
            Case Not (OnTopToolStripMenuItem.Checked)
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
            Case OnTopToolStripMenuItem.Checked
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select
    End Sub
End Class
