''' <summary>
''' Converts between a noise figure in dB and an equivalent noise temperature in kelvin, using a 290
''' K reference in both directions. Each up-down control recomputes its own result box whenever its
''' value changes. Load styles the form, passes a report through the shared text tools, locks some
''' menu items outside the pro version, and then seeds both inputs, which starts the first
''' conversion. The menu items open the shared web form near the active screen's corner after
''' setting the address.
''' </summary>
Public Class Clc_Noise_KTB
    Private TT As New TextTools
    Private Sub Clc_Noise_KTB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "

        If ProVersion = False Then    ' DISABLE obj's here!!!!!!!!!!
            OnTopToolStripMenuItem.Enabled = False  ' this works on RTR but leaves a gray area as screen is active and updated
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2 ' text in Globals
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        'init all variables here
        ud_NF.Value = 3
        ud_NoiseTemp.Value = 273

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        ' Offsets the web form 50 pixels right and down from the top-left corner of the screen
        ' that holds the active form.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim URLs As String = "https://vendor.example/Contact/"
        ' The shared address is set before Show, so it is already in place when the form appears.
        WebURI = New Uri(URLs)

        WebSite.Show()
        Cursor = Cursors.Default

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim URLs As String = "https://en.wikipedia.org/wiki/Noise_temperature"
        WebURI = New Uri(URLs)

        WebSite.Show()
        Cursor = Cursors.Default

    End Sub

    Private Sub ud_NF_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF.ValueChanged
        ' Computes 290 × (10^(NF/10) − 1). For example, 3 dB gives 10^0.3 ≈ 1.995, which yields
        ' 290 × 0.995 ≈ 288.63 K.
        txt_KelvinCalculated.Text = Format(290 * (10 ^ (Convert.ToDouble(ud_NF.Value / 10)) - 1), "0.00")
    End Sub

    Private Sub ud_NoiseTemp_ValueChanged(sender As Object, e As EventArgs) Handles ud_NoiseTemp.ValueChanged
        ' Inverts the line above as 10·log10(T/290 + 1). For example, 273 K gives log10(1.9414) ≈
        ' 0.2881, shown as 2.88 dB.
        txt_dBCalculated.Text = Format(10 * Math.Log10(Convert.ToDouble(ud_NoiseTemp.Value / 290 + 1)), "0.00")
    End Sub
End Class
