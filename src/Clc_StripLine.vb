Public Class Clc_StripLine
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Dim R1 As Double    'Ohm
    Dim R2 As Double    'Ohm
    Dim R3 As Double    'Ohm
    Dim Zin As Double   'Ohm
    Dim Zout As Double   'Ohm
    Dim Pin As Double   'dBm
    Dim Att As Double   'dB
    Dim Vin As Double   'Volt
    Dim Vout As Double  'Volt
    Dim ZinRealised As Double   'Ohm
    Dim AttMin As Double    'dB
    Dim Voutrms As Double   'Volt
    Dim Zparout As Double   'Ohm
    Dim Zineff As Double    'Ohm
    Dim Vinrms As Double    'Volt


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Public Overloads Sub SetIcon()
        If Me.Controls.Count = 0 Then Me.InitializeComponent()
        Me.Icon = Drawing.Icon.ExtractAssociatedIcon(Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub TEM_cell_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)

        If ProVersion = False Then
            ud_Ztem.Enabled = False
            ud_SeptumHeight.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False

            ToolStripStatusLabel2.Text = StatusText2 'display pro vs standard version

            ud_Att.Enabled = False
            ud_Ztem.Enabled = False

        Else
            ToolStripStatusLabel2.Text = ""
        End If

        Me.ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        Zin = 50            'Ohm
        Me.ud_RFpower.Value = 1    'Watt

        ud_Att.Value = 10           'dB
        ' Replaces the designer default of 65 Ohm.
        ud_Ztem.Value = 75          'Ohm
        ud_SeptumHeight.Value = 40  'cm

        txt_AttMin.Text = Format(0, "0.0")

        ' Set only after the defaults above are assigned, so those assignments don't trigger the
        ' ValueChanged handlers. CalculateAtt must run before Calculate, because Calculate reads
        ' R1, R2 and R3.
        Loaded = True
        Call CalculateAtt()
        Call Calculate()

    End Sub


    ''' <summary>
    ''' Uses the R1, R2 and R3 left by the last CalculateAtt call.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub

        ' R3 in parallel with the line impedance.
        Zparout = R3 * ud_Ztem.Value / (R3 + ud_Ztem.Value)                                              'Ohm (parallel 50 ohm with R3 in voltage divider)
        ' Input impedance seen by the amplifier: R1 in parallel with R2 plus that combination.
        Zineff = R1 * (R2 + Zparout) / (R1 + (R2 + Zparout))                                              'Ohm (series R1 to voltage divider)
        ' V = sqrt(P*Z) with P in watts; 1 W into 50 Ohm gives 7.07 V.
        Vinrms = Math.Sqrt(ud_RFpower.Value * Zineff)                                                    'Volt (from power )
        Voutrms = Zparout / (Zparout + R2) * Vinrms                                                      'Volt (voltage divider)

        txt_Vstrip_rms.Text = Format(Voutrms, "0.000")                                                          'output voltage at the stripline
        ' Peak-to-peak is 2*sqrt(2) times RMS, so 1 Vrms gives 2.828 Vpp.
        txt_Vstrip_pp.Text = Format((Voutrms * 2) * Math.Sqrt(2), "0.000")                               'peak voltage at the stripline

        ' Centimetres to metres; 10 V over 40 cm gives 25 V/m.
        Dim h As Double = ud_SeptumHeight.Value / 100                                                   'm
        txt_FieldStrength.Text = Format(Voutrms / h, "0.000")                                            'field strength V/m 

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        With WebSite
            .StartPosition = FormStartPosition.Manual
            .Location = screen.Bounds.Location + New Point(50, 50)
        End With
        Dim U As String = "https://en.wikipedia.org/wiki/TEM_cell#Description"
        WebURI = New Uri(U)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        With WebSite
            .StartPosition = FormStartPosition.Manual
            .Location = screen.Bounds.Location + New Point(50, 50)
        End With
        Dim U As String = "https://feedback-portal.example/Contact/"
        WebURI = New Uri(U)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            Me.OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            Me.OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub chk_MatchAtt_CheckedChanged(sender As Object, e As EventArgs) Handles chk_MatchAtt.CheckedChanged
    End Sub

    Private Sub lbl_ShowTEMAtt_Click(sender As Object, e As EventArgs) Handles lbl_ShowTEMAtt.Click
        Clc_TEM_Attenuator.lbl_R1.Text = Format(R1, "0.0") & " Ohm"
        Clc_TEM_Attenuator.lbl_R2.Text = Format(R2, "0.0") & " Ohm"
        Clc_TEM_Attenuator.lbl_R3.Text = Format(R3, "0.0") & " Ohm"

        screen = Screen.FromControl(Form.ActiveForm)
        With Clc_TEM_Attenuator
            .StartPosition = FormStartPosition.Manual
            .Location = screen.Bounds.Location + New Point(400, 400)
        End With

        Clc_TEM_Attenuator.Show()
    End Sub

    Private Sub CalculateAtt()
        Zout = ud_Ztem.Value

        If Zin > Zout Then
            ' This is the smallest attenuation that still lets a resistive pad match the two
            ' impedances. For 50 and 75 Ohm it is 20*log10(sqrt(1.5)+sqrt(0.5)) = 5.72 dB, and for
            ' equal impedances it is 0 dB.
            AttMin = 20 * Math.Log10(Math.Sqrt(Zin / Zout) + Math.Sqrt(Zin / Zout - 1))
        Else
            AttMin = 20 * Math.Log10(Math.Sqrt(Zout / Zin) + Math.Sqrt(Zout / Zin - 1))
        End If

        txt_AttMin.Text = Format(AttMin, "0.0")

        Att = ud_Att.Value
        ' Voltage ratio out/in, with the impedance step included. For 10 dB into 75 Ohm from 50
        ' Ohm it is sqrt(1.5*0.1) = 0.387.
        Vout = Math.Sqrt((Zout / Zin) * (1 / (10 ^ (Att * 0.1))))          ' Voltage ratio
        R1 = ((Zout * Zin) - ((Zin ^ 2) * (Vout ^ 2))) / (Zout + (Zin * (Vout ^ 2)) - 2 * Zin * Vout)
        ' With Double arithmetic a zero denominator gives Infinity or NaN rather than an
        ' exception, and that value then shows in the outputs.
        R2 = (1 - Vout) * (Zin * R1) / (R1 - Zin)
        R3 = Vout / ((1 / Zin) - (Vout / Zout) - (1 / R1))
        ZinRealised = R1 * (R2 + Zout + R2 * R3 + R3 * Zout) / (R3 * Zout + (R2 + R1) * (Zout * R3)) 'input impedance

    End Sub

    Private Sub ud_Att_ValueChanged(sender As Object, e As EventArgs) Handles ud_Att.ValueChanged
        If Loaded = False Then Exit Sub
        Try
            ' The resistor window shows values copied in when it was opened, so it is closed
            ' before they are recalculated.
            Clc_TEM_Attenuator.Close()
        Catch ex As Exception

        End Try

        ' This is the only place where the minimum-attenuation field is recoloured.
        If ud_Att.Value < Val(txt_AttMin.Text) Then
            txt_AttMin.BackColor = Color.Red
        Else
            txt_AttMin.BackColor = Color.White
        End If

        Call CalculateAtt()
        Call Calculate()
    End Sub

    Private Sub ud_Ztem_ValueChanged(sender As Object, e As EventArgs) Handles ud_Ztem.ValueChanged
        If Loaded = False Then Exit Sub
        Call CalculateAtt()
        Call Calculate()
    End Sub
    Private Sub ud_RFpower_ValueChanged(sender As Object, e As EventArgs) Handles ud_RFpower.ValueChanged
        If Loaded = False Then Exit Sub
        Call CalculateAtt()
        Call Calculate()
    End Sub

    Private Sub ud_SeptumHeight_ValueChanged(sender As Object, e As EventArgs) Handles ud_SeptumHeight.ValueChanged
        If Loaded = False Then Exit Sub
        Call CalculateAtt()
        Call Calculate()
    End Sub

End Class
