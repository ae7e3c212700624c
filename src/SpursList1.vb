''' <summary>
''' Displays a plain-text report of first-stage mixer products in RTB1. RF and LO frequencies and
''' levels come from the text fields of the Clc_MixerSpurs form, and product frequencies and levels
''' come from the GlobalsMixerSpurs matrices, so those matrices must already be filled when Load or
''' Refresh runs. FillRTB rebuilds the whole report each time, so Load and Btn_Refresh_Click clear
''' RTB1 first.
''' </summary>
Public Class SpursList1
    Dim TT As New TextTools

    Private Sub SpursList1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Non-Pro builds lose the always-on-top option and show StatusText2 in the status bar.
        If Not ProVersion Then
            Me.OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) + " | "

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        RTB1.Text = ""
        Call FillRTB()

    End Sub

    Private Sub FillRTB()
        Dim x As Integer = 1    'N
        Dim y As Integer = 1    'M

        RTB1.Text = "Mixer products from the first conversion stage" & vbCrLf & vbCrLf
        RTB1.Text = RTB1.Text + "RF input freq: " + Clc_MixerSpurs.Txt_ActualRF.Text + " MHz @ " + Clc_MixerSpurs.Txt_RFdbm.Text + " dBm " + vbCrLf
        RTB1.Text = RTB1.Text + "LO input freq: " + Clc_MixerSpurs.Txt_ActualLO.Text + " MHz @ " + Clc_MixerSpurs.Txt_LOdbm.Text + " dBm " + vbCrLf + vbCrLf
        'now the LO harmonics:
        RTB1.Text = RTB1.Text + "LO harmonics at output:" + vbCrLf + vbCrLf
        ' The leaked LO level is LO drive plus the isolation value, e.g. 7 dBm with -30 gives -23
        ' dBm; Val turns non-numeric text into 0.
        RTB1.Text = RTB1.Text + "LO fundamental  " + Clc_MixerSpurs.Txt_ActualLO.Text + " @ " + (Val(Clc_MixerSpurs.Txt_LOdbm.Text) + Val(Clc_MixerSpurs.Combo_LOisolation.Text)).ToString + " dBm" + vbCrLf
        ' The 2nd harmonic is listed 25 dB below the leaked fundamental, and the 3rd harmonic 60
        ' dB below.
        RTB1.Text = RTB1.Text + "LO 2nd harmonic " + CStr(2.0 * Val(Clc_MixerSpurs.Txt_ActualLO.Text).ToString) + " @ " + (Val(Clc_MixerSpurs.Txt_LOdbm.Text) + Val(Clc_MixerSpurs.Combo_LOisolation.Text) - 25.0).ToString + " dBm" + vbCrLf
        RTB1.Text = RTB1.Text + "LO 3rd harmonic " + CStr(3.0 * Val(Clc_MixerSpurs.Txt_ActualLO.Text).ToString) + " @ " + (Val(Clc_MixerSpurs.Txt_LOdbm.Text) + Val(Clc_MixerSpurs.Combo_LOisolation.Text) - 60.0).ToString + " dBm" + vbCrLf + vbCrLf
        ' Loop bounds come from the harmonic-order combo boxes; a blank or zero entry gives Val 0,
        ' so no product rows are written. Matrices are indexed (LO order, RF order).
        For y = 1 To Val(Clc_MixerSpurs.Combo_HarmOrderLO.Text)
            For x = 1 To Val(Clc_MixerSpurs.Combo_HarmOrderRF.Text)
                ' The sum and difference products of one pair are printed with the same IMmatrix1
                ' level.
                RTB1.Text = RTB1.Text + "USB  " + x.ToString + " x RF, " + y.ToString + " x LO : " + CStr(GlobalsMixerSpurs.MixedAddMatrix1(y, x)) + " MHz, " + CStr(GlobalsMixerSpurs.IMmatrix1(y, x)) + "dBm" + vbCrLf
                RTB1.Text = RTB1.Text + "LSB -" + x.ToString + " x RF, " + y.ToString + " x LO : " + CStr(GlobalsMixerSpurs.MixedSubMatrix1(y, x)) + " MHz, " + CStr(GlobalsMixerSpurs.IMmatrix1(y, x)) + "dBm" + vbCrLf
            Next
        Next

    End Sub

    Private Sub Btn_Refresh_Click(sender As Object, e As EventArgs) Handles Btn_Refresh.Click
        RTB1.Text = ""
        Call FillRTB()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        ' Toggles always-on-top and keeps the menu check mark matching the form state.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

End Class
