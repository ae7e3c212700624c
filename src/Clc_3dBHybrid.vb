''' <summary>
''' Computes two inductances and a capacitance for a hybrid circuit from a characteristic impedance
''' and a frequency, and shows them in three text boxes. Z0, Zs and FreqMult are shared fields. The
''' Load handler and the impedance and unit handlers update them, and every input handler ends by
''' calling Calculate, which turns them into the outputs. Calculate does nothing until Loaded is set
''' at the end of Load, so control events fired during setup produce no output. Menu handlers toggle
''' TopMost, close the form, or show the shared WebSite form after setting WebURI.
''' </summary>
Public Class Clc_3dBHybrid
    Private TT As New TextTools
    Private Loaded As Boolean = False
    Private L1 As Double
    Private L2 As Double
    Private C As Double
    Private Z0 As Double
    Private Zs As Double
    Private Freq As Double
    Private FreqMult As Double

    ''' <summary>
    ''' Z0, Zs and FreqMult are seeded before Loaded is set, so the single Calculate at the end sees
    ''' complete inputs.
    ''' </summary>
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        If Not ProVersion Then
            ToolStripStatusLabel2.Text = StatusText2
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            YouTubeToolStripMenuItem.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767  'in msec
        ToolTip1.ReshowDelay = 10

        Z0 = ud_Impedance.Value
        Zs = Z0 / Math.Sqrt(2)

        ' Changing the index here can fire the unit handler, whose Calculate call returns at once
        ' because Loaded is still false.
        cbo_FreqMult.SelectedIndex = 0   ' MHz
        FreqMult = 1000000
        Freq = ud_Frequency.Value * FreqMult

        Loaded = True
        Calculate()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' The shared web form is placed 50 pixels in from the corner of the screen holding the
        ' active form, and WebURI is set before the form is shown.
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim Loc As String = "https://support.example/Contact/"
        WebURI = New Uri(Loc)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim Loc As String = "https://en.wikipedia.org/wiki/Power_dividers_and_directional_couplers"
        WebURI = New Uri(Loc)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub cbo_FreqMult_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FreqMult.SelectedIndexChanged
        ' Index 0 is megahertz and 1 is gigahertz; any other index keeps the previous multiplier.
        Select Case cbo_FreqMult.SelectedIndex
            Case 0          ' "MHz"
                FreqMult = 1000000
            Case 1          '"GHz"
                FreqMult = 1000000000
        End Select
        Freq = ud_Frequency.Value * FreqMult
        Calculate()
    End Sub

    ''' <summary>
    ''' Example: Z0 = 50, Zs ≈ 35.36 and 100 MHz give 2πf ≈ 6.283e8, so L1 ≈ 5.63e-8, L2 ≈ 7.96e-8
    ''' and C ≈ 1.5915e-9 × (0.02828 + 0.02) ≈ 7.68e-11.
    ''' </summary>
    Private Sub Calculate()
        If Not Loaded Then
            Exit Sub
        End If

        ' Freq is re-read here, so the frequency handler needs only to call Calculate.
        Freq = ud_Frequency.Value * FreqMult
        L1 = Zs / (2 * Math.PI * Freq)
        txt_L1.Text = Format(L1, "Scientific")
        L2 = Z0 / (2 * Math.PI * Freq)
        txt_L2.Text = Format(L2, "Scientific")
        C = (1 / (2 * Math.PI * Freq)) * (1 / Zs + 1 / Z0)
        txt_C.Text = Format(C, "Scientific")

    End Sub


    Private Sub ud_Frequency_ValueChanged(sender As Object, e As EventArgs) Handles ud_Frequency.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Impedance_ValueChanged(sender As Object, e As EventArgs) Handles ud_Impedance.ValueChanged
        Z0 = ud_Impedance.Value
        ' Zs is Z0 divided by √2, for example 50 gives about 35.36. Both values must be refreshed
        ' before Calculate reads them.
        Zs = Z0 / Math.Sqrt(2)
        Calculate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

End Class
