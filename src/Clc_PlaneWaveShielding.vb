' Calculates the plane-wave shielding effectiveness of a metal sheet. Choosing a material fills
' the form-level Resistivity, RelPermeability and Sigma fields. The frequency, read in MHz, gives
' the skin depth SkinD, and the thickness then gives absorption loss A, reflection loss R and
' their sum in dB. The frequency and material handlers run CalculateSkin before Calculate, while
' the thickness handlers run Calculate alone and reuse the stored SkinD. Controls unlock in a
' chain: entering a frequency enables the material list, choosing a material enables the units
' list, and choosing units enables the thickness box.
Option Compare Text

Public Class Clc_PlaneWaveShielding
    Dim Frequency As Double = 0
    Dim Resistivity As Double
    Dim RelPermeability As Double = 0
    ''' <summary>
    ''' Permeability of free space, 4π×10^-7 H/m; it is multiplied by RelPermeability to give the
    ''' material's absolute permeability.
    ''' </summary>
    Dim Uo As Double = 4 * Math.PI * 10 ^ -7
    Dim Shielding_A As Double = 0
    Dim Shielding_R As Double = 0
    Dim Sigma As Double = 0

    Dim TT As New TextTools
    Dim SkinD As Double = 0

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub PlaneWaveShielding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Without the pro flag, the always-on-top menu item is disabled.
        If ProVersion = False Then
            Me.OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        'Version number
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        'GET DATA FROM WEBSITE
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub

    Private Sub cbo_Material_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Material.SelectedIndexChanged
        cbo_ThickNessUnits.Enabled = True
        ' Each case sets resistivity in ohm-metres and conductivity Sigma in S/m separately, so
        ' Sigma is not derived from Resistivity. Any other index leaves the previous material's
        ' values in place.
        Select Case cbo_Material.SelectedIndex
            Case Is = 0 'Copper
                Resistivity = 1.678E-08
                RelPermeability = 0.999991
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability
                Sigma = 57000000
            Case Is = 1 'Aluminium
                Resistivity = 0.000000026548
                RelPermeability = 1.0002
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability
                Sigma = 37700000
            Case Is = 2 'Gold
                Resistivity = 0.0000000224
                RelPermeability = 1
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability
                Sigma = 41100000
            Case Is = 3 'Silver
                Resistivity = 1.586E-08
                RelPermeability = 0.99998
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability
                Sigma = 63000000
            Case Is = 4 'Nickel
                Resistivity = 0.0000000684
                RelPermeability = 600
                txt_Resistivity.Text = Resistivity
                txt_relpermeability.Text = RelPermeability
                Sigma = 14300000
            Case Else
        End Select

        ' An empty frequency shows a message, but a non-empty text that fails to parse exits
        ' without one.
        If txt_frequency.Text = "" Then
            Dim ResultOK As DialogResult = MessageBox.Show("Missing the frequency", "Data entry error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Not Double.TryParse(txt_frequency.Text, Frequency) Then Exit Sub
        CalculateSkin()
        Calculate()
    End Sub

    Private Sub txt_frequency_TextChanged_1(sender As Object, e As EventArgs) Handles txt_frequency.TextChanged
        cbo_Material.Enabled = True
        If Not Double.TryParse(txt_frequency.Text, Frequency) Then Exit Sub
        CalculateSkin()
        ' CalculateSkin must run first, because Calculate reads the skin depth SkinD that
        ' CalculateSkin sets.
        Calculate()
    End Sub

    Private Sub CalculateSkin()
        ' δ = sqrt(2ρ/(ωμ)), with ω = 2π·f·10^6 because f is in MHz. For copper at 1 MHz, ωμ ≈
        ' 7.896, so δ = sqrt(3.356e-8/7.896) ≈ 6.52e-5 m.
        SkinD = Math.Sqrt(2 * Resistivity / (2 * Math.PI * Frequency * 1000000 * RelPermeability * Uo))
        txt_Skindepth.Text = Format(SkinD, "0.0## E+00")
        ' The same depth in micrometres, for example 65.2 for copper at 1 MHz.
        txt_SkinDepth_um.Text = Format(SkinD * 1000000, "0.00")
    End Sub

    Private Sub cbo_ThickNessUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_ThickNessUnits.SelectedIndexChanged
        txt_Thickness.Enabled = True
        Calculate()
    End Sub

    Private Sub txt_Thickness_TextChanged(sender As Object, e As EventArgs) Handles txt_Thickness.TextChanged
        Calculate()
    End Sub

    Private Sub Calculate()
        Dim ax As Double
        Dim thickness_um As Double = 0
        Dim t As Double = 0
        ' With no unit chosen, t stays 0 and the thickness text is not parsed at all.
        If cbo_ThickNessUnits.Text <> "" AndAlso Not Double.TryParse(txt_Thickness.Text, t) Then Exit Sub
        ' Under Option Compare Text this match ignores case, so "MM" selects millimetres. Unknown
        ' units fall to Case Else and leave thickness_um at 0.
        Select Case cbo_ThickNessUnits.Text
            Case Is = "mil"
                thickness_um = t * 25.4
            Case Is = "um"
                thickness_um = t
            Case Is = "mm"
                thickness_um = t * 1000
            Case Else
        End Select

        'Get shielding A
        ax = thickness_um / (SkinD * 1000000)
        Shielding_A = 8.7 * ax
        txt_A.Text = Format(Shielding_A, "0.00")

        'Get shielding R
        Dim x As Double = Math.Sqrt(2 * Math.PI * Frequency * 1000000 * RelPermeability * Uo / Sigma)
        ' 377 Ω is the free-space wave impedance. For the copper example, 377/(4·3.72e-4) ≈
        ' 2.53e5, giving R ≈ 108.1 dB.
        Shielding_R = 20 * Math.Log10(377 / (4 * x))
        txt_R.Text = Format(Shielding_R, "0.00")

        txt_SE.Text = Format(Shielding_A + Shielding_R, "0.00")
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' The web form opens 50 pixels right of and below the top-left corner of the screen that
        ' holds the active form. The shared WebURI is set before the form is shown.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim myString As String = "https://calc-vendor.example/Contact/"
        WebURI = New Uri(myString)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim myString As String = "https://en.wikipedia.org/wiki/Faraday_cage"
        WebURI = New Uri(myString)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Toggles TopMost and keeps the menu check mark in step with it.
        If Me.TopMost = True Then
            Me.TopMost = False
            Me.OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            Me.OnTopToolStripMenuItem.Checked = True
        End If
    End Sub


End Class
