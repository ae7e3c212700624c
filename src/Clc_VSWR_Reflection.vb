''' <summary>
''' Converts a VSWR chosen in an up-down control into reflection coefficient, return loss, mismatch
''' loss and forward and reflected power percentages, recomputing all five outputs whenever the
''' value changes. Loading the form applies shared styling and, when ProVersion is False, disables
''' three menu items and caps VSWR at 2. The menus either toggle always-on-top or set WebURI and
''' show the shared WebSite form near the current screen's corner.
''' </summary>
Public Class Clc_VSWR_Reflection
    Dim TT As New TextTools

    Private Sub Clc_VSWR_Reflection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ' Non-pro mode limits the input to a VSWR of at most 2.
            ud_VSWR.Maximum = 2
            WikiPediaToolStripMenuItem.Enabled = False
            FeedbackToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

    End Sub

    Private Sub ud_VSWR_ValueChanged(sender As Object, e As EventArgs) Handles ud_VSWR.ValueChanged
        Calculate_Reflections()
    End Sub
    Private Sub Calculate_Reflections()
        Dim gamma As Object
        Dim Mismatch_loss As Object
        Dim Return_Loss As Object

        Dim vswr As Double = (ud_VSWR.Value)

        ' For VSWR 2, gamma is 1/3, which gives a return loss of about 9.54 dB and a mismatch loss
        ' of about 0.51 dB; VSWR 1 makes gamma 0, so Log10 gives negative infinity and the return
        ' loss is infinite.
        gamma = (vswr - 1) / (vswr + 1)
        Return_Loss = -20 * Math.Log10(gamma)
        Mismatch_loss = -10 * Math.Log10(1 - gamma ^ 2)

        txt_RC.Text = Format(gamma, "0.00")
        txt_ML.Text = Format(Mismatch_loss, "0.00")
        txt_RL.Text = Format(Return_Loss, "0.00")

        ' Both percentages come from gamma squared and always sum to 100, for example 88.89 and
        ' 11.11 at VSWR 2.
        txt_FwdPerc.Text = Format(100 * (1 - gamma ^ 2), "0.00")
        txt_ReflPerc.Text = Format(100 * gamma ^ 2, "0.00")

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub WikiPediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikiPediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' Places WebSite 50 pixels right and down from the top-left of the screen that holds the
        ' active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String

        URL = "https://en.wikipedia.org/wiki/Standing_wave_ratio"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String
        URL = "https://calcsite.example/Contact/"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
