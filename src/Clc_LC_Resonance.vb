' Computes the resonant frequency of an LC circuit from a capacitor and inductor value, each with
' its own unit, and shows it with the matching free-space wavelength and a quarter-wave stub
' length. Every input control's change handler calls CalculateResonance, which converts the inputs
' to SI units in the Cap and Ind fields and writes the formatted results back to the text boxes.
' Under Option Compare Text the unit Select Case matches ignore case, so "mf" would still match
' "mF".
Option Compare Text
Public Class Clc_LC_Resonance
    Dim TT As New TextTools
    Dim Freq As Double
    Dim Cap As Double
    Dim Ind As Double
    Dim Resonance As Double
    Dim Wavelength As Double
    Dim QStub As Double
    Private Sub Clc_LC_Resonance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(Globals.IconFile)
        ' WebReply is assigned here and not used again in this class.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString(), Me.Name, WebReplyMsg, InternetIsOn)
        ToolStripStatusLabel1.Text = (" | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | ")

        ' When ProVersion is False, the OnTop, Feedback and Wikipedia menu items are disabled and
        ' StatusText2 is shown.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            FeedbackToolStripMenuItem.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        ' Setting these values and indices raises the ValueChanged and SelectedIndexChanged
        ' handlers, so recalculation can run while other units are still unset. The final explicit
        ' call makes the outputs reflect all the defaults.
        ud_Velocity.Value = 0.7D
        ud_Capacitor.Value = 1
        ud_Inductor.Value = 1
        cbo_CapMulti.SelectedIndex = 1
        cbo_IndMulti.SelectedIndex = 1
        cbo_FreqMulti.SelectedIndex = 1
        cbo_WaveLenMulti.SelectedIndex = 1
        CalculateResonance()

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark in step with it.
        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cap and Ind are fields, so a unit text that matches no Case leaves the previous value in
    ''' place. If either is zero, Freq becomes positive infinity in Double arithmetic and Wavelength
    ''' becomes 0.
    ''' </summary>
    Private Sub CalculateResonance()

        Select Case cbo_CapMulti.Text
            Case Is = "pF"
                Cap = Convert.ToDecimal(ud_Capacitor.Value) / 1000000000000
            Case Is = "nF"
                Cap = Convert.ToDecimal(ud_Capacitor.Value) / 1000000000
            Case Is = "uF"
                Cap = Convert.ToDecimal(ud_Capacitor.Value) / 1000000
            Case Is = "mF"
                Cap = Convert.ToDecimal(ud_Capacitor.Value) / 1000
        End Select

        Select Case cbo_IndMulti.Text
            Case Is = "nH"
                Ind = Convert.ToDecimal(ud_Inductor.Value) / 1000000000
            Case Is = "uH"
                Ind = Convert.ToDecimal(ud_Inductor.Value) / 1000000
            Case Is = "mH"
                Ind = Convert.ToDecimal(ud_Inductor.Value) / 1000
            Case Is = "H"
                Ind = Convert.ToDecimal(ud_Inductor.Value)

        End Select
        '---------------
        Freq = 1 / (2 * Math.PI * Math.Sqrt(Cap * Ind))
        Select Case cbo_FreqMulti.Text
            Case Is = "kHz"
                txt_Frequency.Text = Format(Freq / 1000, "0.000")
            Case Is = "MHz"
                txt_Frequency.Text = Format(Freq / 1000000, "0.000")
            Case Is = "GHz"
                txt_Frequency.Text = Format(Freq / 1000000000, "0.000")
        End Select
        ' Uses 3e8 m/s as the propagation speed, so Wavelength is in metres. For 5.033 MHz this
        ' gives about 59.61 m.
        Wavelength = 300000000 / Freq
        Select Case cbo_WaveLenMulti.Text
            Case Is = "cm"
                txt_WaveLength.Text = Format(Wavelength * 100, "0.000")
                ' The stub is a quarter wavelength scaled by the velocity factor. With 59.61 m and
                ' 0.7, that is 10.43 m, shown as 1043.224 in cm.
                txt_stub.Text = Format(Wavelength / 4 * Convert.ToDouble(ud_Velocity.Value) * 100, "0.000")
            Case Is = "m"
                txt_WaveLength.Text = Format(Wavelength, "0.000")
                txt_stub.Text = Format(Wavelength / 4 * Convert.ToDouble(ud_Velocity.Value), "0.000")
            Case Is = "hm"
                txt_WaveLength.Text = Format(Wavelength / 100, "0.000")
                txt_stub.Text = Format(Wavelength / 4 * Convert.ToDouble(ud_Velocity.Value) / 100, "0.000")
            Case Is = "km"
                txt_WaveLength.Text = Format(Wavelength / 1000, "0.000")
                txt_stub.Text = Format(Wavelength / 4 * Convert.ToDouble(ud_Velocity.Value) / 1000, "0.000")
        End Select
        ' Mirrors the chosen length unit onto the label beside the results.
        lbl_LengthUnit.Text = cbo_WaveLenMulti.Text
    End Sub

    Private Sub ud_Velocity_ValueChanged(sender As Object, e As EventArgs) Handles ud_Velocity.ValueChanged
        CalculateResonance()
    End Sub

    Private Sub cbo_FreqMulti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FreqMulti.SelectedIndexChanged
        CalculateResonance()
    End Sub

    Private Sub cbo_WaveLenMulti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_WaveLenMulti.SelectedIndexChanged
        CalculateResonance()
    End Sub

    Private Sub cbo_CapMulti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_CapMulti.SelectedIndexChanged
        CalculateResonance()
    End Sub

    Private Sub cbo_IndMulti_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_IndMulti.SelectedIndexChanged
        CalculateResonance()
    End Sub

    Private Sub ud_Capacitor_ValueChanged(sender As Object, e As EventArgs) Handles ud_Capacitor.ValueChanged
        CalculateResonance()
    End Sub

    Private Sub ud_Inductor_ValueChanged(sender As Object, e As EventArgs) Handles ud_Inductor.ValueChanged
        CalculateResonance()
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Dim URL As String
        ' Shows the AppStarting cursor while the WebSite form is positioned 50 pixels in from the
        ' top-left corner of the screen holding the active form. WebURI is set before Show is
        ' called.
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        URL = "https://en.wikipedia.org/wiki/LC_circuit"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
