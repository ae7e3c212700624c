' A menu window that opens the other calculator forms and sets up its own title bar, status bar
' and tooltips. Each opener button stores the screen holding the active form in the shared screen
' variable. It then sets the target form to a manual start position and places it at a fixed
' offset from that screen's top-left corner before showing it. The load handler applies the shared
' colour and icon and limits the always-on-top option to ProVersion. It also passes a startup
' record to TT and keeps the reply in WebReply.
Imports System

Public Class Clc_SWB_Filters
    Dim TT As TextTools = New TextTools() ' TT.DataToRodem
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub Filters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        ' When ProVersion is False, the on-top menu item is disabled, so its click handler cannot
        ' be reached, and the second label shows StatusText2. Otherwise that label is blanked.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = CStr(StatusText2)
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ' VersionExtension is joined to the format pattern itself, so it is parsed by
        ' String.Format along with the version placeholder.
        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) + " | "
        ' The value returned by TT is converted to String with CType and kept in WebReply.
        WebReply = CType(TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn), String)
        ' Setting AutomaticDelay also resets AutoPopDelay and ReshowDelay, so both must be set
        ' after it. The tooltip then stays up to 32.8 s.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
    End Sub

    Private Sub btn_InterDigital_Click(sender As Object, e As EventArgs) Handles btn_InterDigital.Click
        Try
            ' Any exception raised while finding the screen, placing the form or showing it is
            ' shown in a message box instead of propagating.
            screen = Screen.FromControl(Form.ActiveForm)
            Clc_IntDigFilter.StartPosition = FormStartPosition.Manual
            ' Example: for a screen whose bounds start at (1920, 0), the form opens at (2320,
            ' 400).
            Clc_IntDigFilter.Location = screen.Bounds.Location + New Point(400, 400)
            Clc_IntDigFilter.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim URL As String
        ' The AppStarting cursor stays on while WebURI is set and WebSite is shown, and is
        ' restored afterwards.
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        URL = "https://feedback-portal.example/Contact/"    'feedback contact page
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btn_impMatch_Click(sender As Object, e As EventArgs) Handles btn_impMatch.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Impedance_Matching.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Clc_Impedance_Matching.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_Impedance_Matching.Show()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark matching it.
        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same placement as the other openers, offset (50, 50).
    ''' </summary>
    Private Sub btn_OpenButterworth_Click(sender As Object, e As EventArgs) Handles btn_OpenButterworth.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Butterworth_Filters.StartPosition = FormStartPosition.Manual
        Clc_Butterworth_Filters.Location = screen.Bounds.Location + New Point(50, 50)
        Clc_Butterworth_Filters.Show()
    End Sub

    Private Sub btn_OpenChebyshev_Click(sender As Object, e As EventArgs) Handles btn_OpenChebyshev.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Chebyshev_Filters.StartPosition = FormStartPosition.Manual
        Clc_Chebyshev_Filters.Location = screen.Bounds.Location + New Point(50, 50)
        Clc_Chebyshev_Filters.Show()
    End Sub

    Private Sub btn_3dBHybrid_Click(sender As Object, e As EventArgs) Handles btn_3dBHybrid.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_3dBHybrid.StartPosition = FormStartPosition.Manual
        Clc_3dBHybrid.Location = screen.Bounds.Location + New Point(50, 50)
        Clc_3dBHybrid.Show()
    End Sub
End Class
