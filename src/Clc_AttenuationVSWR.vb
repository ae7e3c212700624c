''' <summary>
''' Computes how an attenuator improves a mismatched load's VSWR and return loss, shown in a form
''' with menu links and a topmost toggle. The Load handler applies the licence state and seeds the
''' inputs. Every input-change handler funnels into Calculate, which reads both up-down controls and
''' rewrites the three result boxes. The class-level Double fields hold only Calculate's
''' intermediate values. The link items set a shared address or video in Globals before showing a
''' separate form on the screen of the active window.
''' </summary>
Public Class Clc_AttenuationVSWR
    Dim TT As New TextTools
    Dim VSWR, ImprVSWR As Double
    Dim Att, RL, RLimpr As Double

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Places the WebSite form 50 pixels in from the corner of the screen that holds the active
    ''' form. Globals.WebURI is set before Show, the same sequence the Wikipedia item uses.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim str As String
        Me.Cursor = Cursors.AppStarting
        Globals.screen = Screen.FromControl(System.Windows.Forms.Form.ActiveForm)
        WebSite.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        WebSite.Location = Globals.screen.Bounds.Location + New Point(50, 50)
        str = "https://calc-site.example/Contact/"
        Globals.WebURI = New System.Uri(str)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AttenuationVSWR_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'Icon
        Me.Icon = New Drawing.Icon(Globals.IconFile)
        pict_TopBar.BackColor = Globals.TopBarColor

        'pro/personal version
        If Globals.ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            YouTubeToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ' Without the pro version the VSWR control is locked, so VSWR keeps the value 3 given
            ' below and only the attenuation can be changed.
            ud_VSWR.Enabled = False
            ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            OnTopToolStripMenuItem.Enabled = True
            ud_VSWR.Enabled = True
            ToolStripStatusLabel2.Text = ""
        End If

        'web online Registered users
        Globals.WebReply = TT.DataToRodem("[OF]", Globals.MyRandomNumber.ToString, Me.Name, Globals.WebReplyMsg, Globals.InternetIsOn)

        'Status text
        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + Globals.VersionExtension, My.Application.Info.Version.ToString) + " | "

        'BackColor
        txt_ImprovedVSWR.BackColor = System.Drawing.Color.PaleGoldenrod
        txt_ImprRL.BackColor = System.Drawing.Color.PaleGoldenrod
        txt_RL.BackColor = System.Drawing.Color.PaleGoldenrod

        'Help Tooltips
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        ' Changing these values raises the ValueChanged handlers, which already call Calculate. A
        ' NumericUpDown raises no event when the value is unchanged, so the explicit call still
        ' fills the results in that case.
        ud_AttdB.Value = 6
        ud_VSWR.Value = 3
        Calculate()
    End Sub

    Private Sub cbo_AttdB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_AttdB.SelectedIndexChanged
        Calculate()
    End Sub

    Private Sub txt_VSWR_TextChanged(sender As Object, e As EventArgs) Handles txt_VSWR.TextChanged
        Calculate()
    End Sub

    Private Sub Calculate()
        VSWR = ud_VSWR.Value
        Att = ud_AttdB.Value
        ' Return loss from VSWR through the reflection coefficient (VSWR-1)/(VSWR+1); for VSWR 3
        ' that is 0.5, giving 6.02 dB. At VSWR 1 the log argument is zero, so RL becomes positive
        ' infinity and the improved VSWR comes out as 1.
        RL = -20 * Math.Log10((VSWR - 1) / (VSWR + 1))
        txt_RL.Text = Format(RL, "0.00")
        ' The reflected wave passes through the attenuator twice, so return loss rises by twice
        ' its value: 6 dB with 6.02 dB gives 18.02 dB.
        RLimpr = 2 * Att + RL
        txt_ImprRL.Text = Format(RLimpr, "0.00")
        ' Converts back from return loss to VSWR: 10^(-18.02/20) = 0.126, and (1+0.126)/(1-0.126) =
        ' 1.29.
        ImprVSWR = (1 + 10 ^ (-RLimpr / 20)) / (1 - 10 ^ (-RLimpr / 20))
        txt_ImprovedVSWR.Text = Format(ImprVSWR, "0.00")
    End Sub


    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Dim str As String
        Me.Cursor = Cursors.AppStarting
        Globals.screen = Screen.FromControl(System.Windows.Forms.Form.ActiveForm)
        WebSite.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        WebSite.Location = Globals.screen.Bounds.Location + New Point(50, 50)
        str = "https://en.wikipedia.org/wiki/Attenuator_(electronics)"
        Globals.WebURI = New System.Uri(str)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ud_VSWR_ValueChanged(sender As Object, e As EventArgs) Handles ud_VSWR.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_AttdB_ValueChanged(sender As Object, e As EventArgs) Handles ud_AttdB.ValueChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' Flips the check mark and TopMost together so the menu always shows the window's current
    ''' state.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Select Case OnTopToolStripMenuItem.Checked
            Case True
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
            Case False
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
        End Select

    End Sub

    ''' <summary>
    ''' Nothing happens unless Globals.YouTubeON is set; the player form opens 400 pixels in from
    ''' the active screen's corner.
    ''' </summary>
    Private Sub YouTubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click
        If Globals.YouTubeON Then
            Globals.YouTubeVideo = "https://www.youtube.com/watch?v=CGRVmwI8CoA"
            Globals.screen = Screen.FromControl(System.Windows.Forms.Form.ActiveForm)
            YouTube_Full.StartPosition = System.Windows.Forms.FormStartPosition.Manual
            YouTube_Full.Location = Globals.screen.Bounds.Location + New Point(400, 400)
            YouTube_Full.Show()
        End If
    End Sub
End Class
