' Converts an antenna gain in dB into numeric gain, antenna factor, effective aperture and field
' strength at 3, 5 and 10 metres for a chosen frequency and RF power. The frequency box feeds the
' wavelength box, and the gain up-down and the power box feed RFPower. CalcAF reads these three
' inputs and rewrites every output box. The wavelength must therefore be current before CalcAF
' runs, which the frequency handler ensures by setting it first.
Option Compare Text
Option Explicit On

Public Class Clc_UnitConvAntennaGain

    Private Answer As String = ""
    Private TT As New TextTools
    Private RFPower As Integer

    Private Sub UnitConvAntennaGain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = CStr(StatusText2)
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        'Default frequency
        txt_FreqMhz.Text = CStr(100)

        ToolStripStatusLabel1.Text =
            " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        WebReply = CStr(TT.DataToRodem("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn))

        'Set tooltip
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        RFPower = CInt(txt_Power.Text)

        CalcAF()

    End Sub

    Private Sub txt_FreqMhz_TextChanged(sender As Object, e As EventArgs) Handles txt_FreqMhz.TextChanged
        Dim Reply As DialogResult
        ' 300 divided by the frequency in MHz gives the wavelength in metres, for example 300 /
        ' 150 = 2.
        txt_waveLength.Text = CStr(300 / Val(txt_FreqMhz.Text))

        If txt_FreqMhz.Text = "" Then
            txt_waveLength.Text = ""
        End If

        ' Any entry containing a minus sign is rejected, so negative frequencies never reach
        ' CalcAF.
        If IsNumeric(txt_FreqMhz.Text) And InStr(txt_FreqMhz.Text, "-") = 0 Then
            CalcAF()
        Else
            If Len(txt_FreqMhz.Text) = 0 Then
            Else
                Reply = MessageBox.Show("Only numbers please", "Entry error frequency",
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Dropping the last typed character raises TextChanged again, so the shortened
                ' text is checked once more.
                txt_FreqMhz.Text = Mid(txt_FreqMhz.Text, 1, Len(txt_FreqMhz.Text) - 1)
            End If
        End If

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub txt_AntGaindB_TextChanged(sender As Object, e As EventArgs)

        CalcAF()

    End Sub

    Private Sub CalcAF()

        Dim anttmp As Double
        ' Converts dB to a power ratio, for example 3 dB gives 10^0.3, about 2.00.
        anttmp = Math.Pow(10, CDbl(ud_AntGaindB.Value / 10))

        txt_Gnum.Text = Format(anttmp, "0.00")

        ' At 0 dB and 3 m this is 20*log10(9.73/3), about 10.22.
        txt_AntFactor.Text = Format(20 * Math.Log10(9.73 / (Val(txt_waveLength.Text) * Math.Sqrt(anttmp))), "0.000")

        ' At 0 dB and 3 m this is 9/(4π), about 0.716.
        txt_Ae.Text = Format((anttmp * Val(txt_waveLength.Text) ^ 2) / (4 * Math.PI), "0.000")

        ' Uses the gain read back from the rounded two-decimal text, so sqrt(30·P·G) divided by
        ' the distance gives about 1.83 at 1 W, 0 dB and 3 m.
        txt_Field3M.Text = Format(Math.Sqrt((30 * RFPower) * Val(txt_Gnum.Text)) / 3, "0.00")
        txt_Field5M.Text = Format(Math.Sqrt((30 * RFPower) * Val(txt_Gnum.Text)) / 5, "0.00")
        txt_Field10M.Text = Format(Math.Sqrt((30 * RFPower) * Val(txt_Gnum.Text)) / 10, "0.00")

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting

        'Open Web URL
        screen = Screen.FromControl(ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Places the web window 50 pixels right of and below the corner of the screen that holds
        ' the active form.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim address = "https://contact.example/Contact/"
        WebURI = New Uri(address)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ud_AntGaindB_ValueChanged(sender As Object, e As EventArgs) Handles ud_AntGaindB.ValueChanged
        CalcAF()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub txt_Power_Validated(sender As Object, e As EventArgs) Handles txt_Power.Validated

        Dim Answer As Object
        Dim Tmp As String
        Dim I As Integer

        Tmp = txt_Power.Text
        If Len(Tmp) = 0 Then
            Answer = MessageBox.Show("Only numbers please", "Entry error in power",
                                     MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Only the digits 0 to 9 pass, so a decimal point or sign shows the error and leaves
        ' RFPower at its previous value.
        For I = 1 To Len(Tmp)
            If Asc(Mid(Tmp, I, 1)) < Asc("0") Or Asc(Mid(Tmp, I, 1)) > Asc("9") Then
                Answer = MessageBox.Show("Only numbers please", "Entry error in power",
                                         MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Next I

        RFPower = CInt(txt_Power.Text)

        CalcAF()

    End Sub

End Class
