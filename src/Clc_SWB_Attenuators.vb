''' <summary>
''' A hub form for attenuator calculations. Its Load handler sets the top bar color, the icon and
''' the status labels. It also passes data to TT.DataToRodem and keeps the reply in WebReply. Two
''' buttons open other calculator forms, placed relative to the screen showing the active form. Menu
''' items close the form, open the WebSite form with a contact address in WebURI, and toggle staying
''' on top.
''' </summary>
Public Class Clc_SWB_Attenuators

    ''' <summary>
    ''' Used only in the Load handler, to get the value stored in WebReply.
    ''' </summary>
    Dim TT As New TextTools

    Private Sub FileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Sub SetIcon()
        ' InitializeComponent runs only when the form has no controls yet, so controls are not
        ' added twice.
        If Me.Controls.Count = 0 Then InitializeComponent()
        Icon = Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub btn_AttandMatch_Click(sender As Object, e As EventArgs) Handles btn_AttandMatch.Click
        Icon = New System.Drawing.Icon(IconFile)
        ' The child form opens 450 pixels right of and below the top-left corner of that screen; a
        ' screen at (1920,0) gives (2370,450).
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_AttenuationMatching.StartPosition = FormStartPosition.Manual
        Clc_AttenuationMatching.Location = screen.Bounds.Location + New Point(450, 450)
        Clc_AttenuationMatching.Show()
    End Sub

    Private Sub Attenuators_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New System.Drawing.Icon(IconFile)

        ' Without ProVersion the on-top toggle is disabled and the status label shows StatusText2;
        ' otherwise the label is blank.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The AppStarting cursor lasts only until WebSite.Show returns.
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim sURL As String = "https://vendor-site.example/Contact/"
        WebURI = New Uri(sURL)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub btn_AttImproveVSWR_Click(sender As Object, e As EventArgs) Handles btn_AttImproveVSWR.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_AttenuationVSWR.StartPosition = FormStartPosition.Manual
        Clc_AttenuationVSWR.Location = screen.Bounds.Location + New Point(450, 450)
        Clc_AttenuationVSWR.Show()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Each click flips TopMost and keeps the menu check mark matching it.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
