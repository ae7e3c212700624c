''' <summary>
''' The form works out the inductance of a flat spiral coil from a chosen layout, a turn count and
''' outer and inner diameters, and shows it with two decimals. Picking a layout stores that shape's
''' two factors in K1 and K2, and each input change calls Calculate, which reads the up-down
''' controls again and recomputes L. Calculate does nothing until Load has set Mu0 and Loaded, so
''' events raised while the controls are being set up are ignored. Setting the layout index in Load
''' raises the selection handler if the index actually changes, which puts the factors in place
''' before Load's own call to Calculate.
''' </summary>
Public Class Clc_PCBL_Spiral

    Private TT As New TextTools()
    Dim Loaded As Boolean = False
    ''' <summary>
    ''' State shared by the handlers: K1 and K2 are written only by the layout handler, Mu0 only by
    ''' Load, and the rest are refreshed by Calculate.
    ''' </summary>
    Dim K1 As Double, K2 As Double, D1 As Double, D2 As Double, Davg As Double, Phi As Double, s As Double, W As Double, L As Double, Mu0 As Double, N As Double

    Private Sub MyBase_Load(ByVal sender As System.Object,
                        ByVal e As System.EventArgs) _
                        Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)


        If ProVersion = False Then

            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False

            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If


        Me.ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        Me.ToolTip1.AutomaticDelay = 500
        ' AutoPopDelay is in milliseconds, so tips stay up for about 33 seconds.
        Me.ToolTip1.AutoPopDelay = 32767
        Me.ToolTip1.ReshowDelay = 10

        Me.cbo_LayOutType.SelectedIndex = 0
        ' Mu0 must be set before Loaded becomes true, because Calculate multiplies by it.
        Mu0 = 0.4 * Math.PI

        ' Loaded is set only after every control and factor is ready, then Calculate runs once to
        ' fill the result box.
        Loaded = True

        Me.Calculate()

    End Sub
    Private Sub OnTopToolStripMenuItem_Click(ByVal sender As Object,
                                             ByVal e As System.EventArgs) _
                                             Handles OnTopToolStripMenuItem.Click

        ' Toggles TopMost and keeps the menu check mark matching it.
        If Me.TopMost Then
            Me.TopMost = False
            Me.OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            Me.OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object,
                                    ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        ' Places the shared WebSite form 50 pixels right of and below the top-left corner of the
        ' screen showing the active form.
        screen = Screen.FromControl(Form.ActiveForm)


        WebSite.StartPosition = FormStartPosition.Manual

        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim TMP = "https://toolmaker.example/Contact/"
        WebURI = New Uri(TMP)

        WebSite.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub
    Private Sub WikipediaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WikipediaToolStripMenuItem.Click

        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual

        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim TMP = "https://toolmaker.example/"
        WebURI = New Uri(TMP)

        WebSite.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object,
                                ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Calculate()
        ' Guards against value-changed events fired during form setup.
        If Loaded = False Then Exit Sub

        N = Convert.ToDouble(Me.ud_N.Value)
        D1 = Convert.ToDouble(ud_D_Big.Value)
        D2 = Convert.ToDouble(ud_D_Small.Value)

        Davg = (D1 + D2) / 2
        ' Phi is 0 when both diameters are equal and nears 1 as the inner diameter shrinks toward
        ' 0.
        Phi = (D1 - D2) / (D1 + D2)

        ' Worked example with the Square factors (K1 2.34, K2 2.75), N 2, D 10 and d 5: Davg 7.5,
        ' Phi 0.333, so L = 2.34 * 0.4π * 4 * 7.5 / 1.917 ≈ 46.03.
        L = K1 * Mu0 * (N ^ 2 * Davg) / (1 + K2 * Phi)




        ' The result is shown rounded to two decimals.
        Me.txt_L.Text = Format(L, "0.00")

    End Sub

    Private Sub cbo_LayOutType_SelectedIndexChanged(ByVal sender As Object,
                                                    ByVal e As System.EventArgs) _
                                                    Handles cbo_LayOutType.SelectedIndexChanged
        'Layout
    Select Case cbo_LayOutType.SelectedIndex
            ' An index outside 0 to 3 leaves the previous factors in place.
            Case 0 'Square
                K1 = 2.34
                K2 = 2.75
            Case 1 'Hexagonal
                K1 = 2.33
                K2 = 3.82
            Case 2 'Octagonal
                K1 = 2.25
                K2 = 3.55
            Case 3 'Circular
                K1 = 2.23
                K2 = 3.45
        End Select
        ' Recompute at once so the shown value matches the new shape.
        Me.Calculate()

    End Sub

    ''' <summary>
    ''' Each input handler just recomputes, so the display always follows the latest value.
    ''' </summary>
    Private Sub ud_N_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_N.ValueChanged


        Me.Calculate()

    End Sub

    Private Sub ud_D_Big_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_D_Big.ValueChanged


        Me.Calculate()

    End Sub

    Private Sub ud_D_Small_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_D_Small.ValueChanged


        Me.Calculate()

    End Sub

    Private Sub ud_s_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_s.ValueChanged


        Me.Calculate()

    End Sub

    Private Sub ud_W_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_W.ValueChanged


        Me.Calculate()

    End Sub
End Class
