''' <summary>
''' Form that shows the EMC antenna relationships text file in a rich text box, with menu items for
''' exiting, feedback, Wikipedia and staying on top. On load it sets the icon and fills the text box
''' and the version label. Unless ProVersion is set, it also disables the Wikipedia and on-top
''' items. The feedback and Wikipedia handlers follow the same steps: they set the shared WebURI,
''' then show the WebSite form 50 pixels right of and below the current screen's corner.
''' </summary>
Public Class Clc_Antennas_AF_TAF
    Private TT As New TextTools
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Antennas_AF_TAF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(IconFile)

        If Not ProVersion Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ' The path is MyRootDirectory plus a fixed subfolder, so the file has to be in that
        ' folder.
        Dim MyImaFolder As String = MyRootDirectory & "\WinRFCalc\supportfiles\Textfiles"
        Dim MyFile As String = MyImaFolder & "\EMC antenna relationships.txt"

        rtb.Text = TT.LoadTextFile(MyFile)
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
    End Sub


    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' The active form's screen is used so the web form opens on the same monitor.
        screen = Screen.FromControl(ActiveForm)
        My.Forms.WebSite.StartPosition = FormStartPosition.Manual
        My.Forms.WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim myURL As String
        myURL = "https://feedback.example/Contact/"
        WebURI = New Uri(myURL)

        My.Forms.WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(ActiveForm)
        My.Forms.WebSite.StartPosition = FormStartPosition.Manual

        My.Forms.WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim myURL As String
        myURL = "https://en.wikipedia.org/wiki/Antenna_factor"
        ' Apart from this URL, these steps are the same as in the feedback handler.
        WebURI = New Uri(myURL)
        My.Forms.WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The check mark and TopMost always flip together, so an unchecked item becomes checked
        ' and the form stays above other windows.
        Select Case OnTopToolStripMenuItem.Checked
            Case True
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
            Case False
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
        End Select
    End Sub
End Class
