''' <summary>
''' Computes the Doppler shift a radar sees from an aircraft, using four up-down inputs: flight
''' level, range, speed in knots and radar frequency in MHz. The ValueChanged handler of each input
''' calls Calculate, which converts units, finds the elevation angle, scales ground speed by its
''' cosine and derives the two-way shift. Load applies colours, icon and version-dependent menu
''' state, then sets Loaded so that Calculate may run. Menu handlers close the form, toggle
''' always-on-top, or position the shared WebSite window and set WebURI before showing it.
''' </summary>
Public Class Clc_RadarTargetVelocity
    Dim TT As TextTools = New TextTools
    Dim Loaded As Boolean = False

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    '---------------------------------------------------
    Private Sub TargetVelocity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        If ProVersion = False Then
            'Disable "On Top" feature
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Loaded must be true before this call, or Calculate would return without filling the
        ' outputs.
        Loaded = True
        Calculate()

    End Sub

    '-----------------------------------------------------------------------------------
    Private Sub Calculate()
        ' Until Load sets Loaded, ValueChanged events from the up-down controls exit here without
        ' computing.
        If Not Loaded Then Exit Sub

        ' Flight level is in hundreds of feet, and dividing by feet per metre gives metres, so FL
        ' 350 is 35000 ft, about 10668 m.
        Dim FL_m As Double = CDbl(ud_FL.Value * 100) / 3.28083990
        ' Elevation in degrees is atan(height / (range value × 1000)); FL 350 at range 100 gives
        ' atan(0.10668), about 6.1°.
        Dim theta_deg As Double = Math.Atan(FL_m / (CDbl(ud_Range.Value * 1000))) / Math.PI * 180
        txt_Theta.Text = Format(theta_deg, "0.0")
        ' The same rounded angle is shown in two boxes.
        txt_Angle.Text = txt_Theta.Text

        ' Knots times 1.852 gives km/h, so 400 kts shows 740.80; later steps parse this rounded
        ' text back with CDbl, so the rounding carries into the vectorial speed and Doppler
        ' results.
        txt_GroundSpeed.Text = Format(CDbl(ud_Kts.Value) * 1.852, "0.00")

        'Target vectorial speed (speed in the angle direction)
        txt_VectorialSpeed.Text = Format(CDbl(txt_GroundSpeed.Text) * Math.Cos(theta_deg * Math.PI / 180), "0.0")

        ' Shifted frequency is f * c / (c - v), with v in m/s; the echo carries that shift twice.
        ' For 740.8 km/h (205.8 m/s) at 1500 MHz, the shift is about 2.058 kHz.
        Dim FrequencyCorrected As Double = CDbl(ud_MHz.Value) * 1000000 * (300000000 / (300000000 - CDbl(txt_VectorialSpeed.Text) * (1000 / 3600)))

        'Doppler shift in kHz
        txt_Doppler.Text = Format(2 * (FrequencyCorrected - CDbl(ud_MHz.Value) * 1000000) / 1000, "0.000")

    End Sub

    '--------------------------------------------------------
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' The window opens 50 pixels right of and below the top-left corner of the screen holding
        ' the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebURL As String = "https://calc-vendor.example/Contact/"
        ' WebURI is assigned before WebSite.Show, so it is already set when the window appears.
        WebURI = New Uri(WebURL)

        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    '-----------------------------------------------------------
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) _
            Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebURL As String = "https://en.wikipedia.org/wiki/Doppler_effect"
        WebURI = New Uri(WebURL)

        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    '------------------------------------------------------------
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) _
            Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark matching it; without the Pro version, Load
        ' disables this item.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Each of the four inputs recalculates every output when it changes.
    ''' </summary>
    Private Sub ud_MHz_ValueChanged(sender As Object, e As EventArgs) Handles ud_MHz.ValueChanged
        Calculate()

    End Sub

    Private Sub ud_Range_ValueChanged(sender As Object, e As EventArgs) Handles ud_Range.ValueChanged
        Calculate()

    End Sub

    Private Sub ud_FL_ValueChanged(sender As Object, e As EventArgs) Handles ud_FL.ValueChanged
        Calculate()

    End Sub

    Private Sub ud_Kts_ValueChanged(sender As Object, e As EventArgs) Handles ud_Kts.ValueChanged
        Calculate()

    End Sub

End Class
