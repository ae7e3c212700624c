Public Class Clc_NFshielding
    Dim TT As New TextTools
    Dim Loaded As Boolean = False
    ''' <summary>
    ''' Resistivity in ohm-metres and relative permeability of the chosen material.
    ''' </summary>
    Dim Resistivity As Double
    Dim RelPermeability As Double
    Dim Uo As Double = 4 * Math.PI * 10 ^ -7

    Private Sub NFshielding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        Loaded = True
        cbo_Material.SelectedIndex = 0
    End Sub

    Private Sub cbo_Material_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Material.SelectedIndexChanged
        ' The same materials as the plane wave shielding calculator.
        Select Case cbo_Material.SelectedIndex
            Case 0 'Copper
                Resistivity = 1.678E-08
                RelPermeability = 0.999991
            Case 1 'Aluminium
                Resistivity = 0.000000026548
                RelPermeability = 1.0002
            Case 2 'Gold
                Resistivity = 0.0000000224
                RelPermeability = 1
            Case 3 'Silver
                Resistivity = 1.586E-08
                RelPermeability = 0.99998
            Case 4 'Nickel
                Resistivity = 0.0000000684
                RelPermeability = 600
        End Select
        Calculate()
    End Sub

    ''' <summary>
    ''' Absorption is 8.686 dB per skin depth of thickness. Reflection is 20*log10(Zw / (4*Zs)) with
    ''' the sheet impedance Zs = sqrt(w*mu*rho) and the wave impedance Zw of the source at distance
    ''' r: closer than lambda/(2*pi) an E-field source gives 377*lambda/(2*pi*r) and an H-field
    ''' source 377*2*pi*r/lambda; farther out both are 377 Ohm, the plane wave.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Or cbo_Material.SelectedIndex < 0 Then Exit Sub
        Dim W As Double = 2 * Math.PI * ud_Frequency.Value * 1000000
        Dim SkinD As Double = Math.Sqrt(2 * Resistivity / (W * RelPermeability * Uo))
        Dim A As Double = 8.686 * ud_Thickness.Value / 1000 / SkinD
        Dim Zs As Double = Math.Sqrt(W * RelPermeability * Uo * Resistivity)

        Dim Zo As Double = 120 * Math.PI
        Dim rNF As Double = 299792458 / W          'lambda / (2*pi)
        Dim r As Double = ud_Distance.Value
        Dim ZE As Double = Zo
        Dim ZH As Double = Zo
        If r < rNF Then
            ZE = Zo * rNF / r
            ZH = Zo * r / rNF
        End If
        Dim RE As Double = 20 * Math.Log10(ZE / (4 * Zs))
        Dim RH As Double = 20 * Math.Log10(ZH / (4 * Zs))

        txt_Skindepth.Text = Format(SkinD * 1000000, "0.00")
        txt_A.Text = Format(A, "0.00")
        txt_R_E.Text = Format(RE, "0.00")
        txt_R_H.Text = Format(RH, "0.00")
        txt_SE_E.Text = Format(A + RE, "0.00")
        txt_SE_H.Text = Format(A + RH, "0.00")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Frequency.ValueChanged, ud_Thickness.ValueChanged, ud_Distance.ValueChanged
        Calculate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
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

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://feedback.example/Contact/")
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
