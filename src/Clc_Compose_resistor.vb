Imports WinRFCalc.Globals

Public Class Clc_Compose_Resistor

    Dim TT As New TextTools 'Access a class from TextTools.vb
    Private Loaded As Boolean = False 'If form is still loading, this will be false

    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Apply the colors to TOP BAR
        pict_TopBar.BackColor = TopBarColor

        'Set the programm icon
        Me.Icon = New Drawing.Icon(IconFile)

        ' In free mode the help and on-top items stay visible but cannot be clicked.
        If ProVersion = False Then
            'This is running in FREE MODE
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False

            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 60000
        ToolTip1.ReshowDelay = 10

        ' Set last, after every control above has its value.
        Loaded = True

    End Sub


    'All other procedures

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        ' The Checked mark is kept in step with TopMost.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Opens the feedback form.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting

        ' The page opens 50 pixels right of and below the top-left corner of the monitor that
        ' holds the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim URL As String = "https://vendor.example/Contact/"

        WebURI = New Uri(URL)

        WebSite.Show()

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting

        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim URL As String = "https://vendor.example/"

        WebURI = New Uri(URL)

        WebSite.Show()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

End Class
