' Computes the branch currents, real, reactive and apparent power, phase angle and power factor
' for a resistor and an inductor, and optionally a capacitor, each placed across the same voltage.
' Every input control's ValueChanged handler, the compensation checkbox and form load call
' Calculate. Calculate reads the current control values, stores its results in the class fields
' and writes the formatted text boxes. The menu handlers open a browser form on a fixed address or
' toggle TopMost.
Imports System.Math

Public Class Clc_VolPowCur

    Dim TT As New TextTools
    ''' <summary>
    ''' Results of the most recent Calculate run, kept so that chk_Compensate_CheckedChanged can
    ''' show Ic before recalculating.
    ''' </summary>
    Private PowerFactor, R, Ir, Xl, Il, Xc, Ic, Papp, Preal, Pimag As Double

    Private Sub VolPowCur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Without ProVersion, the Wikipedia link, the always-on-top toggle and capacitor
        ' compensation are all disabled.
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            chk_Compensate.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        With ToolTip1
            .AutomaticDelay = 500
            .AutoPopDelay = 32767
            .ReshowDelay = 10
        End With

        ' Each assignment raises its ValueChanged handler, so Calculate runs before the later
        ' defaults are in place. The explicit call below also covers values that already equal
        ' these defaults and so raise no event.
        ud_Resistor.Value = 40 : ud_Voltage.Value = 240 : ud_Inductor.Value = 0.015

        Calculate()

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim newURL As String

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Places the browser form 50 pixels right of and below the top-left corner of the screen
        ' holding the active form. WebURI is assigned before Show.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        newURL = "https://vendor.example/Contact/"
        WebURI = New System.Uri(newURL)

        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Function Radians(ByVal Angle As Double) As Double
        ' Degrees to radians, for example 180 gives PI.
        Return (PI * Angle) / 180
    End Function

    Private Function Angle(ByVal Radians As Double) As Double
        Return Radians / PI * 180
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ud_Voltage_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_Voltage.ValueChanged
        Calculate()
    End Sub

    Private Sub Calculate()
        R = CDbl(ud_Resistor.Value)

        ' Each branch sees the full voltage, so its current is V divided by its own impedance.
        Ir = CDbl(ud_Voltage.Value / R)

        Xl = 2 * PI * CDbl(ud_Freq.Value) * CDbl(ud_Inductor.Value)
        Il = CDbl(ud_Voltage.Value / Xl)

        ' The capacitor value is multiplied by 0.001 before the reactance is computed.
        Xc = 1 / (2 * PI * CDbl(ud_Freq.Value) * CDbl(ud_Capacitor.Value) * 0.001)
        ' The sign is negative so that Il + Ic nets the inductive and capacitive currents against
        ' each other.
        Ic = CDbl(-ud_Voltage.Value / Xc)

        txt_Ires.Text = Format(Ir, "0.000")
        txt_Iind.Text = Format(CDbl(ud_Voltage.Value / Xl), "0.00")

        ' Preal is rounded to two decimals here and is used in that rounded form by the phase
        ' angle below.
        Preal = CDbl(Format((CDbl(ud_Voltage.Value) * Ir), "0.00"))
        txt_RealPower.Text = Format(Preal, "0.00")

        If chk_Compensate.Checked = True Then
            ' With frequency set to 50 and the load defaults, Xl = 2·PI·50·0.015 ≈ 4.712, Il ≈
            ' 50.93 and Ir = 6. That gives Preal = 1440 and, uncompensated, Pimag ≈ 12223.
            Pimag = CDbl(ud_Voltage.Value) * Abs(Il + Ic)
            txt_Icap.Text = Format(CDbl(ud_Voltage.Value / Xl), "0.00")

        Else
            Pimag = CDbl(ud_Voltage.Value) * Abs(Il)
            txt_Icap.Text = Format(0, "0.00")

        End If
        txt_ImagPower.Text = Format(Pimag, "0.00")

        ' Computed from the rounded text box values rather than the raw doubles.
        Papp = Sqrt(CDbl(txt_RealPower.Text) ^ 2 + _
                    CDbl(txt_ImagPower.Text) ^ 2)
        txt_AppearantPower.Text = Format(Papp, "0.00")

        txt_XL.Text = Format(Xl, "0.00")
        If chk_Compensate.Checked = True Then
            txt_Xc.Text = Format(Xc, "0.00")
        Else
            txt_Xc.Text = "n.a."
        End If

        ' The phase angle in degrees comes from the reactive-to-real power ratio. The cosine is
        ' then taken of the angle as rounded in the text box.
        txt_Phi.Text = Format(Atan(Pimag / Preal) / PI * 180, "0.00")
        txt_CosPhi.Text = Format(Cos(CDbl(txt_Phi.Text) * PI / 180), "0.00")

        ' When compensation is on, this replaces the earlier txt_Icap text with the signed
        ' capacitor current.
        If chk_Compensate.Checked = True Then txt_Icap.Text = Format(Ic, "0.00")

    End Sub

    Private Sub ud_Resistor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_Resistor.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Inductor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_Inductor.ValueChanged
        Calculate()
    End Sub

    Private Sub chk_Compensate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Compensate.CheckedChanged
        If chk_Compensate.Checked = True Then
            ud_Capacitor.Enabled = True
            ' Shows the Ic cached from the previous run. Calculate below then recomputes every
            ' output with the new checkbox state.
            txt_Icap.Text = Format(Ic, "0.00")

        Else
            ud_Capacitor.Enabled = False
            txt_Xc.Text = "n.a."
            txt_Icap.Text = "0.00"

        End If
        Calculate()
    End Sub

    Private Sub ud_Capacitor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_Capacitor.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Freq_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_Freq.ValueChanged
        Calculate()
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikipediaToolStripMenuItem.Click
        'Yes, this opens up the Wiki
        Dim newURL As String

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        newURL = "https://en.wikipedia.org/wiki/Power_factor"
        WebURI = New System.Uri(newURL)

        WebSite.Show()
        Me.Cursor = Cursors.Default
        'end Yes
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The menu check mark is kept in step with the form's TopMost state.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

End Class
