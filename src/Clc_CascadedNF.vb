' Form that computes the totals of a chain of two to six cascaded stages. Each stage's gain, noise
' figure, 1 dB compression point and intercept point are read from up-down controls in dB, turned
' into linear ratios, combined stage by stage, and shown again in dB with two decimals. Calculate
' holds all the math and is called on load, on every value change, on a change of stage count and
' from the Calculate button, so the outputs always follow the inputs. The stage count in
' cbo_Stages decides both which group boxes are visible and which formula branch runs. Option
' Compare Text makes the string Select Case on that count compare as text.
Option Compare Text

Public Class Clc_CascadedNF

Dim TT As New TextTools

#Region "Exit on the file menu"
Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    Me.Close()
End Sub
#End Region

#Region "Formload - initialize variables"
''' <summary>
''' Sets up the window, the status bar and the stage list, colours the result boxes, sets the step
''' size of every input, and tunes the tooltip timing. Calculate runs last so the result boxes match
''' the initial input values as soon as the form opens.
''' </summary>
Private Sub CascadedNF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    ' Icon
    Me.Icon = New Icon(IconFile)

    ' Row
    pict_TopBar.BackColor = TopBarColor

    ' Send usage data
    WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    ' VersionExtension is concatenated into the format string itself, so the label reads " |
    ' Version x.y.z.w" followed by that extension and a closing " | ".
    ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

    ' Without ProVersion the stage list offers only 2, so only the two-stage branch can run and
    ' the always-on-top item stays disabled. With it the list offers 2 through 6.
    If ProVersion = False Then
        cbo_Stages.DataSource = New Integer() {2}
        OnTopToolStripMenuItem.Enabled = False
        ToolStripStatusLabel2.Text = StatusText2
    Else
        cbo_Stages.DataSource = New Integer() {2, 3, 4, 5, 6}
        OnTopToolStripMenuItem.Enabled = True
        ToolStripStatusLabel2.Text = ""
    End If

    ' Labels
    txt_Gtot.BackColor = Color.PaleGoldenrod
    ' All four output boxes share one colour, which sets them apart from the inputs.
    txt_IPtot.BackColor = Color.PaleGoldenrod
    txt_NFtot.BackColor = Color.PaleGoldenrod
    txt_P1dBtot.BackColor = Color.PaleGoldenrod

    ' A step of 0.1 lets every gain, noise figure, compression point and intercept point be
    ' entered in tenths of a dB.
    ud_G1.Increment = 0.1
    ud_G2.Increment = 0.1
    ud_G3.Increment = 0.1
    ud_G4.Increment = 0.1
    ud_G5.Increment = 0.1
    ud_G6.Increment = 0.1
    ud_NF1.Increment = 0.1                ' Increment for NF
    ud_NF2.Increment = 0.1                ' Increment for NF
    ud_NF3.Increment = 0.1                ' Increment for NF
    ud_NF4.Increment = 0.1                ' Increment for NF
    ud_NF5.Increment = 0.1                ' Increment for NF
    ud_NF6.Increment = 0.1                ' Increment for NF
    ud_IP1.Increment = 0.1
    ud_IP2.Increment = 0.1
    ud_IP3.Increment = 0.1
    ud_IP4.Increment = 0.1
    ud_IP5.Increment = 0.1
    ud_IP6.Increment = 0.1
    ud_1dB1.Increment = 0.1
    ud_1dB2.Increment = 0.1
    ud_1dB3.Increment = 0.1
    ud_1dB4.Increment = 0.1
    ud_1dB5.Increment = 0.1
    ud_1dB6.Increment = 0.1

    ' Adjust the ToolTip timing values.
    ToolTip1.AutomaticDelay = 500
    ' 32.8 s keeps the multi-line tooltip on cbo_Stages readable. The NumericUpDown inputs default
    ' to a maximum of 100.
    ToolTip1.AutoPopDelay = 32767
    ' These lines must stay after the AutomaticDelay assignment. Setting AutomaticDelay recomputes
    ' AutoPopDelay, InitialDelay and ReshowDelay, so moving it later would overwrite the values
    ' set here.
    ToolTip1.ReshowDelay = 10

    ' Calculate and present the result
    Calculate()

End Sub
#End Region

''' <summary>
''' Shows the first N stage group boxes for a count of N and hides the rest. There is no Case Else,
''' so text outside 2–6 leaves the visibility unchanged. Calculate follows because the formula
''' branch depends on the same count.
''' </summary>
Private Sub cbo_Stages_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Stages.SelectedIndexChanged

    Select Case cbo_Stages.Text
        Case "2"
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox3.Visible = False
            GroupBox4.Visible = False
            GroupBox5.Visible = False
            GroupBox6.Visible = False
        Case "3"
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox3.Visible = True
            GroupBox4.Visible = False
            GroupBox5.Visible = False
            GroupBox6.Visible = False
        Case "4"
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox3.Visible = True
            GroupBox4.Visible = True
            GroupBox5.Visible = False
            GroupBox6.Visible = False
        Case "5"
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox3.Visible = True
            GroupBox4.Visible = True
            GroupBox5.Visible = True
            GroupBox6.Visible = False
        Case "6"
            GroupBox1.Visible = True
            GroupBox2.Visible = True
            GroupBox3.Visible = True
            GroupBox4.Visible = True
            GroupBox5.Visible = True
            GroupBox6.Visible = True
    End Select
    Calculate()

End Sub

''' <summary>
''' Recomputes on demand. This gives the same result as the automatic recalculation done by every
''' ValueChanged handler.
''' </summary>
Private Sub btn_Calculate_Click(sender As Object, e As EventArgs) Handles btn_Calculate.Click
    Calculate()
End Sub

''' <summary>
''' Every stage's values are converted, but only those of the first N stages (N from cbo_Stages) are
''' used. Values left in hidden group boxes are ignored rather than cleared.
''' </summary>
Private Sub Calculate()

    ' Convert dB to the natural input number.

    Dim NF1, NF2, NF3, NF4, NF5, NF6 As Single
    ' Converts dB to a linear power ratio with 10^(dB/10). For example, 3 dB gives 1.995 and 0 dB
    ' gives 1. Results are stored as Single, so products of several large gains can exceed the
    ' Single range.
    NF1 = CSng(10 ^ (ud_NF1.Value / 10))
    NF2 = CSng(10 ^ (ud_NF2.Value / 10))
    NF3 = CSng(10 ^ (ud_NF3.Value / 10))
    NF4 = CSng(10 ^ (ud_NF4.Value / 10))
    NF5 = CSng(10 ^ (ud_NF5.Value / 10))
    NF6 = CSng(10 ^ (ud_NF6.Value / 10))

    Dim G1, G2, G3, G4, G5, G6 As Single
    G1 = CSng(10 ^ (ud_G1.Value / 10))
    G2 = CSng(10 ^ (ud_G2.Value / 10))
    G3 = CSng(10 ^ (ud_G3.Value / 10))
    G4 = CSng(10 ^ (ud_G4.Value / 10))
    G5 = CSng(10 ^ (ud_G5.Value / 10))
    G6 = CSng(10 ^ (ud_G6.Value / 10))

    Dim P1dB1, P1dB2, P1dB3, P1dB4, P1dB5, P1dB6 As Single
    P1dB1 = CSng(10 ^ (ud_1dB1.Value / 10))
    P1dB2 = CSng(10 ^ (ud_1dB2.Value / 10))
    P1dB3 = CSng(10 ^ (ud_1dB3.Value / 10))
    P1dB4 = CSng(10 ^ (ud_1dB4.Value / 10))
    P1dB5 = CSng(10 ^ (ud_1dB5.Value / 10))
    P1dB6 = CSng(10 ^ (ud_1dB6.Value / 10))

    Dim IP1, IP2, IP3, IP4, IP5, IP6 As Single
    IP1 = CSng(10 ^ (ud_IP1.Value / 10))
    IP2 = CSng(10 ^ (ud_IP2.Value / 10))
    IP3 = CSng(10 ^ (ud_IP3.Value / 10))
    IP4 = CSng(10 ^ (ud_IP4.Value / 10))
    IP5 = CSng(10 ^ (ud_IP5.Value / 10))
    IP6 = CSng(10 ^ (ud_IP6.Value / 10))

    ' Text that is not 2 to 6 matches no branch, and the four result boxes then keep their
    ' previous text.
    Select Case cbo_Stages.Text
        Case "2"
            ' The total gain is the product of the linear gains, which is the sum in dB. For
            ' example, 10 dB and 20 dB give 10 × 100 = 1000, shown as "30.00".
            txt_Gtot.Text = Format(10 * Math.Log10(G1 * G2), "0.00")                                                                                ' Cumulated gain
            ' Each later stage's excess noise (F − 1) is divided by the gain in front of it. With
            ' NF1 = 3 dB (1.995), G1 = 10 dB (10) and NF2 = 10 dB (10): 1.995 + 9/10 = 2.895,
            ' shown as "4.62". A stage with a 0 dB noise figure adds nothing.
            txt_NFtot.Text = Format(10 * Math.Log10(NF1 + (NF2 - 1) / G1), "0.00")                                                                  ' Cumulated noise figure (Noise Factor) (Frii)
            ' Each stage's compression point is scaled by the gain of every stage after it, and
            ' the reciprocals are summed and inverted. With P1 = 10 dB (10), G2 = 20 dB (100) and
            ' P2 = 20 dB (100): 1/1000 + 1/100 = 0.011, whose inverse is 90.9, shown as "19.59".
            txt_P1dBtot.Text = Format(10 * Math.Log10((1 / (P1dB1 * G2) + 1 / P1dB2) ^ -1), "0.00")
            ' Uses the same output-referred reciprocal sum as the compression point, written as
            ' 1/(…) instead of ^-1. The two forms give identical results.
            txt_IPtot.Text = Format(10 * Math.Log10(1 / ((1 / (IP1 * G2)) + (1 / IP2))), "0.00")
        Case "3"
            txt_Gtot.Text = Format(10 * Math.Log10(G1 * G2 * G3), "0.00")
            ' Each added stage appends one term whose divisor is the product of all gains before
            ' that stage. The last stage's gain never enters the noise total.
            txt_NFtot.Text = Format(10 * Math.Log10(NF1 + (NF2 - 1) / G1 + (NF3 - 1) / (G1 * G2)), "0.00")
            ' The scaling runs the other way from the noise sum. The first stage is multiplied by
            ' every later gain, and the last stage enters unscaled. G1 never appears in the
            ' compression or intercept totals.
            txt_P1dBtot.Text = Format(10 * Math.Log10((1 / (P1dB1 * G2 * G3) + 1 / (P1dB2 * G3) + 1 / (P1dB3)) ^ -1), "0.00")
            txt_IPtot.Text = Format(10 * Math.Log10(1 / ((1 / (IP1 * G2 * G3)) + (1 / (IP2 * G3)) + 1 / (IP3))), "0.00")
        Case "4"
            txt_Gtot.Text = Format(10 * Math.Log10(G1 * G2 * G3 * G4), "0.00")
            txt_NFtot.Text = Format(10 * Math.Log10(NF1 + (NF2 - 1) / G1 + (NF3 - 1) / (G1 * G2) + (NF4 - 1) / (G1 * G2 * G3)), "0.00")
            txt_P1dBtot.Text = Format(10 * Math.Log10((1 / (P1dB1 * G2 * G3 * G4) + 1 / (P1dB2 * G3 * G4) + 1 / (P1dB3 * G4) + 1 / (P1dB4)) ^ -1), "0.00")
            txt_IPtot.Text = Format(10 * Math.Log10(1 / ((1 / (IP1 * G2 * G3 * G4)) + (1 / (IP2 * G3 * G4)) + 1 / (IP3 * G4) + 1 / IP4)), "0.00")
        Case "5"
            txt_Gtot.Text = Format(10 * Math.Log10(G1 * G2 * G3 * G4 * G5), "0.00")
            txt_NFtot.Text = Format(10 * Math.Log10(NF1 + (NF2 - 1) / G1 + (NF3 - 1) / (G1 * G2) + (NF4 - 1) / (G1 * G2 * G3) + (NF5 - 1) / (G1 * G2 * G3 * G4)), "0.00")
            txt_P1dBtot.Text = Format(10 * Math.Log10((1 / (P1dB1 * G2 * G3 * G4 * G5) + 1 / (P1dB2 * G3 * G4 * G5) + 1 / (P1dB3 * G4 * G5) + 1 / (P1dB4 * G5) + 1 / (P1dB5)) ^ -1), "0.00")
            txt_IPtot.Text = Format(10 * Math.Log10(1 / ((1 / (IP1 * G2 * G3 * G4 * G5)) + (1 / (IP2 * G3 * G4 * G5)) + 1 / (IP3 * G4 * G5) + 1 / (IP4 * G5) + 1 / (IP5))), "0.00")
        Case "6"
            txt_Gtot.Text = Format(10 * Math.Log10(G1 * G2 * G3 * G4 * G5 * G6), "0.00")
            txt_NFtot.Text = Format(10 * Math.Log10(NF1 + (NF2 - 1) / G1 + (NF3 - 1) / (G1 * G2) + (NF4 - 1) / (G1 * G2 * G3) + (NF5 - 1) / (G1 * G2 * G3 * G4) + (NF6 - 1) / (G1 * G2 * G3 * G4 * G5)), "0.00")
            txt_P1dBtot.Text = Format(10 * Math.Log10(((1 / (P1dB1 * G2 * G3 * G4 * G5 * G6)) + (1 / (P1dB2 * G3 * G4 * G5 * G6)) + (1 / (P1dB3 * G4 * G5 * G6)) + (1 / (P1dB4 * G5 * G6)) + (1 / (P1dB5 * G6)) + 1 / (P1dB6)) ^ -1), "0.00")
            txt_IPtot.Text = Format(10 * Math.Log10(1 / (1 / (IP1 * G2 * G3 * G4 * G5 * G6) + (1 / (IP2 * G3 * G4 * G5 * G6)) + (1 / (IP3 * G4 * G5 * G6)) + (1 / (IP4 * G5 * G6)) + (1 / (IP5 * G6)) + (1 / IP6))), "0.00")

    End Select

End Sub


''' <summary>
''' Each of the 24 inputs has its own handler that only calls Calculate, so the results update on
''' every step of any control, visible or hidden.
''' </summary>
Private Sub udG1_ValueChanged(sender As Object, e As EventArgs) Handles ud_G1.ValueChanged
    Calculate()
End Sub
Private Sub udG2_ValueChanged(sender As Object, e As EventArgs) Handles ud_G2.ValueChanged
    Calculate()
End Sub
Private Sub udG3_ValueChanged(sender As Object, e As EventArgs) Handles ud_G3.ValueChanged
    Calculate()
End Sub
Private Sub udG4_ValueChanged(sender As Object, e As EventArgs) Handles ud_G4.ValueChanged
    Calculate()
End Sub
Private Sub udG5_ValueChanged(sender As Object, e As EventArgs) Handles ud_G5.ValueChanged
    Calculate()
End Sub
Private Sub udG6_ValueChanged(sender As Object, e As EventArgs) Handles ud_G6.ValueChanged
    Calculate()
End Sub

Private Sub ud_NF1_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF1.ValueChanged
    Calculate()
End Sub
Private Sub ud_NF2_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF2.ValueChanged
    Calculate()
End Sub
Private Sub ud_NF3_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF3.ValueChanged
    Calculate()
End Sub
Private Sub ud_NF4_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF4.ValueChanged
    Calculate()
End Sub
Private Sub ud_NF5_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF5.ValueChanged
    Calculate()
End Sub
Private Sub ud_NF6_ValueChanged(sender As Object, e As EventArgs) Handles ud_NF6.ValueChanged
    Calculate()
End Sub

Private Sub ud_1dB1_ValueChanged(sender As Object, e As EventArgs) Handles ud_1dB1.ValueChanged
    Calculate()
End Sub
Private Sub ud_1dB2_ValueChanged(sender As Object, e As EventArgs) Handles ud_1dB2.ValueChanged
    Calculate()
End Sub
Private Sub ud_1dB3_ValueChanged(sender As Object, e As EventArgs) Handles ud_1dB3.ValueChanged
    Calculate()
End Sub
Private Sub ud_1dB4_ValueChanged(sender As Object, e As EventArgs) Handles ud_1dB4.ValueChanged
    Calculate()
End Sub
Private Sub ud_1dB5_ValueChanged(sender As Object, e As EventArgs) Handles ud_1dB5.ValueChanged
    Calculate()
End Sub
Private Sub ud_1dB6_ValueChanged(sender As Object, e As EventArgs) Handles ud_1dB6.ValueChanged
    Calculate()
End Sub
Private Sub ud_IP1_ValueChanged(sender As Object, e As EventArgs) Handles ud_IP1.ValueChanged
    Calculate()
End Sub
Private Sub ud_IP2_ValueChanged(sender As Object, e As EventArgs) Handles ud_IP2.ValueChanged
    Calculate()
End Sub
Private Sub ud_IP3_ValueChanged(sender As Object, e As EventArgs) Handles ud_IP3.ValueChanged
    Calculate()
End Sub
Private Sub ud_IP4_ValueChanged(sender As Object, e As EventArgs) Handles ud_IP4.ValueChanged
    Calculate()
End Sub
Private Sub ud_IP5_ValueChanged(sender As Object, e As EventArgs) Handles ud_IP5.ValueChanged
    Calculate()
End Sub
Private Sub ud_IP6_ValueChanged(sender As Object, e As EventArgs) Handles ud_IP6.ValueChanged
    Calculate()
End Sub

#Region "Feedback"
Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click

    ' Opens webpage for feedback
    Me.Cursor = Cursors.AppStarting
    ' The web form is placed 50 pixels right and down from the top-left corner of the screen that
    ' holds the active form. That screen is stored in the shared screen variable.
    screen = Screen.FromControl(Form.ActiveForm)
    WebSite.StartPosition = FormStartPosition.Manual
    WebSite.Location = screen.Bounds.Location + New Point(50, 50)
    Dim uri As String
    uri = "https://www.calc-site.example/Contact/"
    ' WebURI is a shared value assigned just before the form is shown. The cursor is set back to
    ' Default right after Show returns.
    WebURI = New Uri(uri)
    WebSite.Show()
    Me.Cursor = Cursors.Default

End Sub
#End Region

#Region "Wikipedia"
Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click

    ' Opens webpage for Wikipedia definition
    Me.Cursor = Cursors.AppStarting
    screen = Screen.FromControl(Form.ActiveForm)
    WebSite.StartPosition = FormStartPosition.Manual
    WebSite.Location = screen.Bounds.Location + New Point(50, 50)
    Dim uri As String
    ' The Wikipedia handler follows the same steps as the feedback handler; only the address
    ' differs.
    uri = "https://en.wikipedia.org/wiki/RF_chain#Cumulative_noise_factor_%28Noise_Figure%29"
    WebURI = New Uri(uri)
    WebSite.Show()
    Me.Cursor = Cursors.Default

End Sub
#End Region

#Region "Keep the window on top of all other windows"
''' <summary>
''' The menu item's check mark and the form's TopMost are always set together, so they cannot
''' disagree. This item is only enabled in ProVersion.
''' </summary>
Private Sub OnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopToolStripMenuItem.Click

    Const ToggleVar As Boolean = True

    ' ToggleVar is True, so the first case runs when the item is already checked and switches both
    ' off; otherwise both are switched on.
    Select Case OnTopToolStripMenuItem.Checked
        Case ToggleVar
            OnTopToolStripMenuItem.Checked = False
            Me.TopMost = False
        Case Else
            OnTopToolStripMenuItem.Checked = True
            Me.TopMost = True
    End Select

End Sub
#End Region

#Region "YouTube - Introduction video"
Private Sub YouTubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click

    ' When YouTubeON is False the handler returns before setting YouTubeVideo or showing the
    ' player form.
    If YouTubeON = False Then Exit Sub

    ' Opens the introduction video
    YouTubeVideo = "https://www.youtube.com/watch?v=evwYNiYe6eM"
    screen = Screen.FromControl(Form.ActiveForm)
    YouTube_Full.StartPosition = FormStartPosition.Manual
    ' The player form opens 400 pixels right and down from the top-left corner of the screen
    ' holding the active form.
    YouTube_Full.Location = screen.Bounds.Location + New Point(400, 400)
    YouTube_Full.Show()

End Sub
#End Region

End Class
