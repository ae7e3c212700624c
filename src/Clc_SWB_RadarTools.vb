''' <summary>
''' Acts as a launcher for the radar calculator windows. Each button handler finds the screen that
''' holds the active form, stores it in the shared Globals.screen, sets the target form to manual
''' start position at a fixed offset from that screen's top-left corner, and shows it. Load applies
''' the shared colour, icon, edition-dependent menu state and status text from Globals. The menu
''' items close the form, toggle always-on-top, and open the WebSite form after storing its address
''' in Globals.WebURI.
''' </summary>
Public Class Clc_SWB_RadarTools
    ''' <summary>
    ''' TextTools instance, used only by the DataToElravo call in the Load handler.
    ''' </summary>
    Dim TT As New TextTools
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Public Sub SetIcon()
        ' Builds the designer controls when none exist yet, so the icon can be set on a form that
        ' has not been loaded.
        If Me.Controls.Count = 0 Then Me.InitializeComponent()
        ' The icon comes from the running executable's associated file icon.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub RadarTools_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = Globals.TopBarColor
        ' Runs after SetIcon, so at load this icon from Globals.IconFile replaces the one SetIcon
        ' set.
        Me.Icon = New System.Drawing.Icon(Globals.IconFile)
        '================================================
        If (Globals.ProVersion = False) Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        '===============================================
        '   ToolTip 
        ToolTip1.AutomaticDelay = 500
        ' AutoPopDelay and ReshowDelay must be set after AutomaticDelay, because setting
        ' AutomaticDelay resets both. 32767 ms keeps the long multi-line tooltips up for 32.8 s.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        '===============================================

        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString) + " | "
        ' The "[OF]" tag, the random number as text, this form's name and the shared message and
        ' connectivity flag are passed, and the reply is kept in Globals.WebReply.
        Globals.WebReply = TT.DataToElravo("[OF]", Globals.MyRandomNumber.ToString, Me.Name, Globals.WebReplyMsg, Globals.InternetIsOn)

    End Sub

    Private Sub btn_Range_Click(sender As Object, e As EventArgs) Handles btn_Range.Click
        ' The child opens on the monitor showing the active form; for example, a screen whose
        ' bounds start at (1920,0) puts the form at (2270,350).
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        ' Without Manual start position the Location set next would be ignored.
        Clc_RadarCalc.StartPosition = FormStartPosition.Manual
        Clc_RadarCalc.Location = Globals.screen.Bounds.Location + New Point(350, 350)
        Clc_RadarCalc.Show()
    End Sub

    Private Sub btn_Various_Click(sender As Object, e As EventArgs) Handles btn_Various.Click
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        Clc_RadarVarious.StartPosition = FormStartPosition.Manual
        Clc_RadarVarious.Location = Globals.screen.Bounds.Location + New Point(400, 500)
        Clc_RadarVarious.Show()
    End Sub

    Private Sub btn_VelocityAndDoppler_Click(sender As Object, e As EventArgs) Handles btn_VelocityAndDoppler.Click
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        Clc_RadarTargetVelocity.StartPosition = FormStartPosition.Manual
        Clc_RadarTargetVelocity.Location = Globals.screen.Bounds.Location + New Point(400, 500)
        Clc_RadarTargetVelocity.Show()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The AppStarting cursor is shown only while the web form opens and is reset once Show
        ' returns.
        Me.Cursor = Cursors.AppStarting
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = Globals.screen.Bounds.Location + New Point(50, 50)
        Dim U As String = "https://feedback-site.example/Contact/"
        ' The address goes through the shared Globals.WebURI rather than to the form directly, and
        ' is set before Show.
        Globals.WebURI = New Uri(U)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btn_RCScalc_Click(sender As Object, e As EventArgs) Handles btn_RCScalc.Click
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        Clc_RCS.StartPosition = FormStartPosition.Manual
        Clc_RCS.Location = Globals.screen.Bounds.Location + New Point(400, 500)
        Clc_RCS.Show()
    End Sub

    Private Sub bn_PulsedRF_Click(sender As Object, e As EventArgs) Handles bn_PulsedRF.Click
        Globals.screen = Screen.FromControl(Form.ActiveForm)
        PulsedRF.StartPosition = FormStartPosition.Manual
        PulsedRF.Location = Globals.screen.Bounds.Location + New Point(400, 500)
        PulsedRF.Show()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark matching it.
        If (Me.TopMost) Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
