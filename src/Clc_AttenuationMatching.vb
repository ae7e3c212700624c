''' <summary>
''' Computes a resistive pi attenuator, with R1 as input shunt, R2 as series arm and R3 as output
''' shunt, that matches Zin to Zout at a requested attenuation. For a given input power in dBm it
''' also reports voltages, output power and the dissipation in each resistor. Calculate derives the
''' minimum possible attenuation and stores R1–R3 in fields; Calculate_Measured reads those fields,
''' so it must run after Calculate. Changes to impedance or attenuation rerun both, while a change
''' to input power reruns only the measured part. Load sets defaults and disables features when
''' ProVersion is off.
''' </summary>
Public Class Clc_AttenuationMatching
    Private TT As New TextTools
    Private DR As DialogResult
    Private R1 As Double = 0.0
    Private R2 As Double = 0.0
    Private R3 As Double = 0.0
    Private Sub AttenuationMatching_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = New Icon(IconFile)
        pict_TopBar.BackColor = TopBarColor
        ' Without ProVersion the impedance controls are disabled, so both ends stay at the 50 Ω
        ' set below and only attenuation and input power can vary.
        If Not ProVersion Then
            OnTopToolStripMenuItem.Enabled = False
            ud_Zout.Enabled = False
            ud_Zin.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            btn_ViewYT.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            YouTubeToolStripMenuItem.Enabled = False
        Else
            OnTopToolStripMenuItem.Enabled = True
            ud_Zout.Enabled = True
            ud_Zin.Enabled = True
            ToolStripStatusLabel2.Text = ""
        End If
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        ' The defaults describe a 10 dB pad between 50 Ω ends, driven at 0 dBm.
        ud_Zin.Value = 50
        ud_Zout.Value = 50
        ud_Att.Value = 10
        ud_Pin.Value = 0.0
        txt_R1.BackColor = Color.PaleGoldenrod
        txt_R2.BackColor = Color.PaleGoldenrod
        txt_R3.BackColor = Color.PaleGoldenrod
        txt_AttMin.BackColor = Color.PaleGoldenrod

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()

    End Sub


    Private Sub btn_Calculate_Click(sender As Object, e As EventArgs) Handles btn_Calculate.Click
        Calculate()
    End Sub
    Private Sub Calculate()
        Dim Zin, Zout, Pin, Att As Double
        Zin = Convert.ToDouble(ud_Zin.Value)
        Zout = Convert.ToDouble(ud_Zout.Value)
        Pin = Convert.ToDouble(ud_Pin.Value)
        Att = Convert.ToDouble(ud_Att.Value)
        Dim VinRMS = Math.Sqrt((10 ^ Convert.ToDouble(ud_Pin.Value / 10)) * Zin)
        Dim k As Double
        Dim T0, T01 As Double
        T0 = 0
        ' T01 is the least attenuation at which a resistive pad can match the two ends, from r =
        ' larger/smaller: 20·log10(√r + √(r−1)). The branch keeps r ≥ 1, so the inner root is
        ' never negative. Equal impedances give 0 dB; 75 Ω to 50 Ω gives r = 1.5 and about 5.72
        ' dB.
        If Zin > Zout Then
            T01 = (20 * Math.Log10(Math.Sqrt(Zin / Zout) + Math.Sqrt((Zin / Zout - 1))))
        Else
            T01 = (20 * Math.Log10(Math.Sqrt(Zout / Zin) + Math.Sqrt((Zout / Zin - 1))))

        End If

        txt_AttMin.Text = Format((T01), "0.00")

        ' k is the voltage ratio for the requested attenuation, scaled by the impedance ratio.
        ' Example: 50 Ω at both ends and 10 dB give k ≈ 0.3162, R1 ≈ 96.2 Ω, R2 ≈ 71.2 Ω and R3 ≈
        ' 96.2 Ω.
        k = Math.Sqrt(Zout / Zin * (1 / (10 ^ (Att * (0.1)))))
        R1 = (Zout * Zin - Zin ^ 2 * k ^ 2) / (Zout + Zin * k ^ 2 - 2 * Zin * k)
        R2 = (1 - k) * (Zin * R1) / (R1 - Zin)
        R3 = (k / ((1 / Zin) - (k / Zout) - (1 / R1)))
        txt_R1.Text = Format(R1, "0.0")
        txt_R2.Text = Format(R2, "0.0")
        txt_R3.Text = Format(R3, "0.0")

        T0 = R1 * (R2 + Zout + R2 * R3 + R3 * Zout) / (R3 * Zout + (R2 + R1) * (Zout * R3))
        ' The comparison uses the minimum parsed back from its two-decimal text. Below that value
        ' no pad can match both ends, so the warning shows.
        If Convert.ToDouble(ud_Att.Value) < Convert.ToDouble(txt_AttMin.Text) Then
            lbl_Warning.Visible = True
        Else
            lbl_Warning.Visible = False
        End If
        ' Runs last because it reads the R1–R3 fields written just above.
        Calculate_Measured()
    End Sub

    ''' <summary>
    ''' Uses the R1–R3 fields from the most recent Calculate, so a change to input power alone
    ''' reuses the current pad.
    ''' </summary>
    Private Sub Calculate_Measured()
        Dim Req_Att, Zout_R3, Zin_Eff, Pin_watt, Vin_rms, Vin_pp, Voff_rms, Vout_rms, Vout_pp, Pout_dBm As Double
        ' The load in parallel with R3 gives Zout_R3. Zin_Eff = R1 ∥ (R2 + Zout_R3) is the
        ' impedance the source sees, and a matched pad returns about Zin.
        Zout_R3 = (R3 * ud_Zout.Value) / (R3 + ud_Zout.Value)
        Debug.Print(Zout_R3)
        Zin_Eff = R1 * (R2 + Zout_R3) / (R1 + (R2 + Zout_R3))
        txt_ZinEff.Text = Format(Zin_Eff, "0.000")
        ' Converts dBm to watts: 0 dBm gives 1 mW, so into 50 Ω Vin_rms = √(0.001·50) ≈ 0.224 V.
        ' Peak-to-peak is 2√2 times RMS.
        Pin_watt = (10 ^ Convert.ToDouble(ud_Pin.Value / 10)) / 1000
        Vin_rms = Math.Sqrt(Pin_watt * Zin_Eff)
        txt_Vinrms.Text = Format(Vin_rms, "0.000")
        txt_Vinpp.Text = Format((Vin_rms * 2 * Math.Sqrt(2)), "0.000")
        ' The output voltage comes from the divider formed by series R2 and the parallel output
        ' node.
        Vout_rms = Zout_R3 / (Zout_R3 + R2) * Vin_rms
        txt_Voutrms.Text = Format(Vout_rms, "0.000")
        txt_Voutpp.Text = Format((Vout_rms * 2 * Math.Sqrt(2)), "0.000")
        Pout_dBm = 10 * Math.Log10((Vout_rms ^ 2 / ud_Zout.Value * 1000))
        txt_Pout.Text = Format(Pout_dBm, "0.000")
        'calculates the power in R1, R2 and R3
        txt_PwrR1.Text = Format(Vin_rms ^ 2 / R1, "0.000")
        ' R2 lies between the input and output nodes, so its voltage is their difference; squaring
        ' makes the order irrelevant.
        txt_PwrR2.Text = Format((Vout_rms - Vin_rms) ^ 2 / R2, "0.000")
        txt_PwrR3.Text = Format((Vout_rms ^ 2 / R3), "0.000")
        ' The total adds the values parsed back from the three text boxes, so it sums the rounded
        ' three-decimal figures.
        txt_TotAttDissipation.Text = Format(Convert.ToDouble(txt_PwrR1.Text) + Convert.ToDouble(txt_PwrR2.Text) + Convert.ToDouble(txt_PwrR3.Text), "0.000")
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' Places the shared WebSite form 50 px into the screen of the active form and sets the
        ' shared WebURI before showing it.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebURL As String = "https://www.contact-host.example/Contact/"
        WebURI = New Uri(WebURL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebURL As String = "https://en.wikipedia.org/wiki/Attenuator_(electronics)"
        WebURI = New Uri(WebURL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ud_Zin_ValueChanged(sender As Object, e As EventArgs) Handles ud_Zin.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Att_ValueChanged(sender As Object, e As EventArgs) Handles ud_Att.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Zout_ValueChanged(sender As Object, e As EventArgs)
        Calculate()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The menu check mark and TopMost are flipped together so they stay in step.
        Select Case OnTopToolStripMenuItem.Checked
            Case False
                OnTopToolStripMenuItem.Checked = True
                TopMost = True
            Case True
                OnTopToolStripMenuItem.Checked = False
                TopMost = False

        End Select
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            Dim target As String = "YT!"
            Process.Start(target)
        Catch ex As Exception
            TT.AddToEventLog("Form: " & Name & " " & "Error opening Wikipedia")
            TT.MB("Can not load the Web-page")
        End Try

    End Sub

    ''' <summary>
    ''' Input power does not change the pad, so only the measured values are recomputed.
    ''' </summary>
    Private Sub ud_Pin_ValueChanged(sender As Object, e As EventArgs) Handles ud_Pin.ValueChanged
        Calculate_Measured()
    End Sub

    Private Sub ud_Zout_ValueChanged_1(sender As Object, e As EventArgs) Handles ud_Zout.ValueChanged
        Calculate()
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click
        ' Does nothing unless YouTubeON is set. Otherwise it stores the video address in
        ' YouTubeVideo and shows YouTube_Full 400 px into the active screen.
        If YouTubeON = False Then Exit Sub
        YouTubeVideo = "https://www.youtube.com/watch?v=sLWodlPnjQw"
        screen = Screen.FromControl(Form.ActiveForm)
        YouTube_Full.StartPosition = FormStartPosition.Manual
        YouTube_Full.Location = screen.Bounds.Location + New Point(400, 400)
        YouTube_Full.Show()
    End Sub
End Class
