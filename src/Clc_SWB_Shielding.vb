''' <summary>
''' Acts as a launcher form for shielding calculators: each button or clickable text opens another
''' form placed at a fixed offset from the top-left corner of the screen holding the active form.
''' Every handler writes the shared `screen` variable before using it. On load, the form sets its
''' colour, icon and status bar, and disables the on-top toggle unless `ProVersion` is True. It also
''' passes a report through `TT.DataToRodem` and stores the reply in `WebReply`.
''' </summary>
Public Class Clc_SWB_Shielding
    Dim TT As New TextTools
    Private Sub btn_PWshielding_Click(sender As Object, e As EventArgs) Handles btn_PWshielding.Click
        ' `Screen.FromControl` returns the monitor holding most of the active form, so the
        ' calculator opens on that monitor; for a monitor whose bounds start at (1920, 0), the
        ' form lands at (2070, 150).
        screen = Screen.FromControl(ActiveForm)
        Clc_PlaneWaveShielding.StartPosition = FormStartPosition.Manual
        Clc_PlaneWaveShielding.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_PlaneWaveShielding.Show()
    End Sub


    Private Sub Shielding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Outside pro mode, the on-top menu item is disabled, so `TopMost` cannot be switched from
        ' this form.
        If Not ProVersion = True Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' Sends the "[OF]" tag, the random number, this form's name, the message text and the
        ' internet flag; the returned value is stored in `WebReply`.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        'HELP TOOL+ TIP
        ToolTip1.AutomaticDelay = 500
        ' AutomaticDelay also resets the other tooltip delays, so these overrides must come after
        ' it. 32767 ms is the longest time the native tooltip keeps a tip visible.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
    End Sub

    Private Sub btn_SkinDepth_Click(sender As Object, e As EventArgs) Handles btn_SkinDepth.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_Skindepth.StartPosition = FormStartPosition.Manual
        Clc_Skindepth.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_Skindepth.Show()
    End Sub

    ''' <summary>
    ''' Uses the same placement as the button handlers, but is triggered by clicking a text box.
    ''' </summary>
    Private Sub txt_Wgcutoff_Click(sender As Object, e As EventArgs) Handles txt_Wgcutoff.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_WaveGuideCutOff.StartPosition = FormStartPosition.Manual
        Clc_WaveGuideCutOff.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_WaveGuideCutOff.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btn_NFshielding_Click(sender As Object, e As EventArgs) Handles btn_NFshielding.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_NFshielding.StartPosition = FormStartPosition.Manual
        Clc_NFshielding.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_NFshielding.Show()
    End Sub

    Private Sub btn_CavityResonances_Click(sender As Object, e As EventArgs) Handles btn_CavityResonances.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_CavityResonances.StartPosition = FormStartPosition.Manual
        Clc_CavityResonances.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_CavityResonances.Show()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting


        screen = Screen.FromControl(ActiveForm)
        ' Placed at a 50-pixel offset, closer to the corner than the calculator forms.
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim url As String = "https://feedback.example/Contact/"
        ' `WebURI` is assigned before `Show()`, so the `WebSite` form already has the address when
        ' it is displayed.
        WebURI = New System.Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips `TopMost` and keeps the menu check mark matching it.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub


End Class
