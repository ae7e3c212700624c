''' <summary>
''' Computes a receiver's sensitivity from thermal noise: the kTB noise floor in dBm, from
''' temperature and bandwidth, plus noise figure and required SNR. Load sets the defaults and, when
''' ProVersion is False, locks most controls. Each slider, combo and up-down handler then refreshes
''' the fields Kelvin, BandWidth, SNR, NF or RXsense and calls Calculate. Calculate runs in one of
''' two modes picked by the radio buttons: with the noise figure fixed it writes the sensitivity,
''' and with the sensitivity fixed it solves back for the noise figure. Writing to an up-down box
''' re-enters Calculate through its ValueChanged handler, and the chain stops once the value no
''' longer changes.
''' </summary>
Public Class Clc_RX_Sens_Noise

    ''' <summary>
    ''' Kelvin is the absolute temperature and BandWidth is in Hz after the unit multiplier; both
    ''' feed the kTB noise term.
    ''' </summary>
    Dim Kelvin, BandWidth As Double
    ''' <summary>
    ''' Boltzmann constant in J/K, the exact SI value.
    ''' </summary>
    Dim Boltzmann As Double = 1.380649E-23
    ''' <summary>
    ''' NF and SNR are in dB and RXsense in dBm; the selected radio button decides which of NF and
    ''' RXsense is the input and which is the result.
    ''' </summary>
    Dim NF As Double
    Dim RXsense As Double
    Dim SNR As Double
    Dim DR As DialogResult

    Private Sub OnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopToolStripMenuItem.Click

        Dim AlwaysOnTop As Boolean = True

        ' The Case AlwaysOnTop branch matches Checked = True, so each click flips both the menu
        ' check and TopMost.
        Select Case OnTopToolStripMenuItem.Checked
            Case False
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
            Case AlwaysOnTop
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Clc_RX_Sens_Noise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        ' When ProVersion is False, each unit list shrinks to one entry and the sliders and mode
        ' radios are disabled; radio_FixNF is checked below, so fixed-NF mode is the only one
        ' reachable.
        If ProVersion = False Then

            OnTopToolStripMenuItem.Enabled = False

            ToolStripStatusLabel2.Text = StatusText2

            WikipediaToolStripMenuItem.Enabled = False
            cbo_TempUnit.DataSource = New String() {"F"}
            cbo_BW.DataSource = New String() {"MHz"}
            hs_SNR.Value = 5
            hs_SNR.Enabled = False
            hs_Temp.Enabled = False
            radio_FixNF.Enabled = False
            radio_FixSens.Enabled = False
        Else

            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        cbo_TempUnit.SelectedIndex = 0 'Celcius
        ' This runs after the handler fired by the line above and keeps its -272, so Kelvin
        ' stays above 0.
        hs_Temp.Minimum = -272
        hs_Temp.Maximum = 100
        hs_Temp.Value = 0
        txt_Temp.Text = hs_Temp.Value
        Kelvin = 273

        ' Setting the index fires cbo_BW_SelectedIndexChanged, which reads hs_BW before the next
        ' line changes it, so BandWidth is set again from the slider below.
        cbo_BW.SelectedIndex = 0 'Hz
        hs_BW.Value = 999
        txt_BW.Text = hs_BW.Value
        BandWidth = hs_BW.Value

        hs_SNR.Value = 10
        txt_SNR.Text = hs_SNR.Value
        SNR = hs_SNR.Value

        ud_NF.Value = 3
        NF = ud_NF.Value

        radio_FixNF.Checked = True

        ' Handlers fired above may already have called Calculate while the state was only partly
        ' set; this final call runs once every field holds its default.
        Calculate()

    End Sub

    Private Sub Calculate()

        ' Celsius and Fahrenheit add 273 rather than 273.15; for example, 68 F gives
        ' (68-32)*5/9+273 = 293 K.
        Select Case cbo_TempUnit.SelectedIndex
            Case 0
                Kelvin = hs_Temp.Value + 273
            Case 1
                Kelvin = ((hs_Temp.Value - 32) * 5 / 9) + 273
            Case 2
                Kelvin = hs_Temp.Value
        End Select

        Try
            ' The noise floor is 10*log10(k*T*B/1 mW) in dBm; at 273 K and 999 Hz it is about
            ' -144.2 dBm, so NF 3 and SNR 10 give about -131.2 dBm.
            If radio_FixNF.Checked = True Then
                'Fix the NOISE FACTOR
                RXsense = 10 * Math.Log10(Boltzmann * Kelvin * BandWidth / 0.001) + NF + SNR
                ' This fires ud_RXsens_ValueChanged, which copies the value back and calls
                ' Calculate again; that second pass writes the same value and raises no further
                ' event.
                ud_RXsens.Value = RXsense
                ' Adding 107 gives the figure shown in the dBµV box, so -131.24 dBm shows as
                ' -24.24.
                txt_SenseIndBuV.Text = Format((10 * Math.Log10(Boltzmann * Kelvin * BandWidth / 0.001)) + NF + SNR + 107, "#.00")
            End If
        Catch ex As Exception
            ' Reached when the log gives NaN or -Infinity at or below 0 K, or when the result lies
            ' outside the up-down range, because the Decimal conversion or the Value setter then
            ' throws.
            DR = MessageBox.Show("RX sensitivity not valid for this temperature.", "Calculation error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Setting Value in code raises no Scroll event, so no recalculation follows; Kelvin
            ' and the text take the raw slider number whatever unit is selected.
            hs_Temp.Value = hs_Temp.Value + 1
            Kelvin = hs_Temp.Value
            txt_Temp.Text = Kelvin.ToString
        End Try

        If radio_FixSens.Checked = True Then
            'Fix the SENSITIVTY
            NF = RXsense - 10 * Math.Log10(Boltzmann * Kelvin * BandWidth / 0.001) - SNR
            ' NF is solved back from the sensitivity. A value below 0 or above the up-down maximum
            ' is not written, and the warning label shows instead.
            If NF >= 0 AndAlso NF <= ud_NF.Maximum Then
                ' Truncates to one decimal, so 3.47 becomes 3.4. The write fires
                ' ud_NF_ValueChanged, which re-enters Calculate; that pass computes the same
                ' truncated value, so the chain stops.
                ud_NF.Value = Int(NF * 10) / 10
                txt_SenseIndBuV.Text = Format((10 * Math.Log10(Boltzmann * Kelvin * BandWidth / 0.001)) + NF + SNR + 107, "#.00")
                lbl_Warning_NF.Visible = False
            Else
                txt_SenseIndBuV.Text = Format((10 * Math.Log10(Boltzmann * Kelvin * BandWidth / 0.001)) + NF + SNR + 107, "#.00")
                lbl_Warning_NF.Visible = True
            End If
        End If

    End Sub

    Private Sub cbo_TempUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_TempUnit.SelectedIndexChanged
        Select Case cbo_TempUnit.SelectedIndex
            Case 0
                hs_Temp.Minimum = -272
                hs_Temp.Maximum = 100
                lbl_Temp.Text = "C"
                hs_Temp.Value = 0
                txt_Temp.Text = hs_Temp.Value
            Case 1
                hs_Temp.Minimum = -450
                hs_Temp.Maximum = 212
                lbl_Temp.Text = "F"
                hs_Temp.Value = 32
                txt_Temp.Text = hs_Temp.Value
            Case 2
                hs_Temp.Minimum = 1
                hs_Temp.Maximum = 373
                lbl_Temp.Text = "K"
                hs_Temp.Value = 273
                txt_Temp.Text = hs_Temp.Value
        End Select
        Calculate()
    End Sub

    Private Sub cbo_BW_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo_BW.SelectedIndexChanged

        Select Case cbo_BW.SelectedIndex
            Case 0
                lbl_BW.Text = "Hz"
            Case 1
                lbl_BW.Text = "kHz"
            Case 2
                lbl_BW.Text = "MHz"
        End Select

        ' Converts the slider count to Hz; for example, 200 with kHz selected gives 200,000 Hz.
        Select Case cbo_BW.SelectedIndex
            Case 0 'Hz
                BandWidth = hs_BW.Value
            Case 1 'kHz
                BandWidth = hs_BW.Value * 1000
            Case 2 'Mhz
                BandWidth = hs_BW.Value * 1000000
        End Select

        Calculate()

    End Sub

    Private Sub hs_SNR_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hs_SNR.Scroll
        txt_SNR.Text = hs_SNR.Value
        SNR = hs_SNR.Value
        Calculate()
    End Sub

    Private Sub hs_Temp_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hs_Temp.Scroll
        ' Kelvin is not set here; Calculate converts the slider value using the selected unit.
        txt_Temp.Text = hs_Temp.Value
        Calculate()
    End Sub

    Private Sub hs_BW_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hs_BW.Scroll
        txt_BW.Text = hs_BW.Value
        ' Repeats the multiplier from cbo_BW_SelectedIndexChanged, so both paths leave BandWidth
        ' in Hz.
        Select Case cbo_BW.SelectedIndex
            Case 0 'Hz
                BandWidth = hs_BW.Value
            Case 1 'kHz
                BandWidth = hs_BW.Value * 1000
            Case 2 'Mhz
                BandWidth = hs_BW.Value * 1000000
        End Select
        Calculate()
    End Sub

    Private Sub ud_NF_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_NF.ValueChanged
        NF = ud_NF.Value
        Calculate()
    End Sub

    Private Sub ud_RXsens_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ud_RXsens.ValueChanged
        RXsense = ud_RXsens.Value
        Calculate()
    End Sub

    Private Sub radio_FixNF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_FixNF.CheckedChanged
        ' Only switches which up-down accepts input; Calculate is not called, so results refresh
        ' on the next value change.
        ud_NF.Enabled = True
        ud_RXsens.Enabled = False
    End Sub

    Private Sub radio_FixSens_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radio_FixSens.CheckedChanged
        ud_NF.Enabled = False
        ud_RXsens.Enabled = True
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting

        ' The feedback window opens 50 pixels right of and below the top-left corner of the screen
        ' that holds the active form.
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim ink As String = "https://toolvendor.example/Contact/"
        WebURI = New Uri(ink)

        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
