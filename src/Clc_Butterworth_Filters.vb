''' <summary>
''' Opens one of four Butterworth filter calculator forms from a launcher window. On load it sets
''' its colour and icon, disables the pro-only controls when ProVersion is False, shows the version
''' in the status bar and sends a report through the TextTools instance. Each button handler places
''' its form 50 pixels right and down from the top-left corner of the monitor holding the active
''' form, then shows it.
''' </summary>
Public Class Clc_Butterworth_Filters

    Private TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Filters_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Without the pro version only the high-pass button stays usable; the other three filter
        ' buttons and the on-top menu item are disabled.
        If ProVersion = False Then

            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            btn_BW_BP.Enabled = False
            btn_BW_BS.Enabled = False
            btn_BW_LP.Enabled = False

        Else

            ToolStripStatusLabel2.Text = ""

        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ' Setting AutomaticDelay also resets the other delays, so it must come before the two
        ' lines that override them.
        ToolTip1.AutomaticDelay = 500
        ' Tooltips stay up for 32.8 seconds, the longest the native tooltip allows.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

    End Sub

    Private Sub btn_BW_LP_Click(sender As Object, e As EventArgs) Handles btn_BW_LP.Click

        ' Picks the monitor holding the active window, so the new form opens on that same monitor.
        screen = Screen.FromControl(Form.ActiveForm)

        ' Without Manual, the Location set next would be ignored when the form is shown.
        Clc_Butterworth_LowPass.StartPosition = FormStartPosition.Manual
        Clc_Butterworth_LowPass.Location = screen.Bounds.Location + New Point(50, 50)

        Clc_Butterworth_LowPass.Show()

    End Sub

    Private Sub btn_BW_HP_Click(sender As Object, e As EventArgs) Handles btn_BW_HP.Click

        screen = Screen.FromControl(Form.ActiveForm)

        Clc_Butterworth_HighPass.StartPosition = FormStartPosition.Manual
        Clc_Butterworth_HighPass.Location = screen.Bounds.Location + New Point(50, 50)

        Clc_Butterworth_HighPass.Show()

    End Sub

    Private Sub btn_BW_BP_Click(sender As Object, e As EventArgs) Handles btn_BW_BP.Click

        screen = Screen.FromControl(Form.ActiveForm)

        Clc_Butterworth_BandPass.StartPosition = FormStartPosition.Manual
        Clc_Butterworth_BandPass.Location = screen.Bounds.Location + New Point(50, 50)

        Clc_Butterworth_BandPass.Show()

    End Sub

    Private Sub btn_BW_BS_Click(sender As Object, e As EventArgs) Handles btn_BW_BS.Click

        screen = Screen.FromControl(Form.ActiveForm)

        Clc_Butterworth_BandStop.StartPosition = FormStartPosition.Manual
        Clc_Butterworth_BandStop.Location = screen.Bounds.Location + New Point(50, 50)

        Clc_Butterworth_BandStop.Show()

    End Sub

End Class
