''' <summary>
''' Serves as a menu form that opens one of four other forms: low-pass, band-pass, band-stop and
''' high-pass. On load it applies the shared top-bar colour and icon. When ProVersion is False it
''' disables the pro-only controls and shows the version in the status bar. It also stores the reply
''' of TT.DataToRodem in WebReply. Each button handler positions its target form relative to the
''' screen of the active form before showing it.
''' </summary>
Public Class Clc_Chebyshev_Filters
    Private TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Filters_Load(sender As Object, e As EventArgs) Handles Me.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        ' Only the band-pass, low-pass and high-pass buttons are disabled here, so band-stop stays
        ' usable in either mode.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            btn_CH_BP.Enabled = False
            btn_CH_LP.Enabled = False
            btn_CH_HP.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolTip1.AutomaticDelay = 500 ' default value
        ' 32767 ms keeps a tooltip visible for about 33 seconds.
        ToolTip1.AutoPopDelay = 32767 'default is 5000
        ToolTip1.ReshowDelay = 10
    End Sub

    Private Sub btn_CH_LP_Click(sender As Object, e As EventArgs) Handles btn_CH_LP.Click
        ' The screen is taken from whichever form is active, so the new window opens on that
        ' monitor.
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Cheb_LowPass.StartPosition = FormStartPosition.Manual
        ' This is an offset from the screen's top-left corner. For a screen whose bounds start at
        ' (1920, 0), the form lands at (1970, 50).
        Clc_Cheb_LowPass.Location = (screen.Bounds.Location + New Point(50, 50))
        Clc_Cheb_LowPass.Show()
    End Sub

    Private Sub btn_CH_BP_Click(sender As Object, e As EventArgs) Handles btn_CH_BP.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Cheb_Bandpass.StartPosition = FormStartPosition.Manual
        Clc_Cheb_Bandpass.Location = (screen.Bounds.Location + New Point(50, 50))
        Clc_Cheb_Bandpass.Show()
    End Sub

    Private Sub btn_CH_BS_Click(sender As Object, e As EventArgs) Handles btn_CH_BS.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Cheb_Bandstop.StartPosition = FormStartPosition.Manual
        Clc_Cheb_Bandstop.Location = (screen.Bounds.Location + New Point(50, 50))
        Clc_Cheb_Bandstop.Show()
    End Sub

    Private Sub btn_CH_HP_Click(sender As Object, e As EventArgs) Handles btn_CH_HP.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Cheb_HighPass.StartPosition = FormStartPosition.Manual
        Clc_Cheb_HighPass.Location = (screen.Bounds.Location + New Point(50, 50))
        Clc_Cheb_HighPass.Show()
    End Sub
End Class
