''' <summary>
''' Converts one power level, set with a scroll bar, into equivalent power, voltage and current
''' readings in micro, milli and base units and in their dB forms, for a chosen load impedance.
''' cbo_Power chooses the unit the slider value is read in, and its handler resets the slider range
''' and highlights the matching power box. CalculatePower, CalculateVoltage and CalculateCurrent all
''' read the slider value, the cbo_Power index and the Impedance field, then write their results to
''' text boxes. They run in that order, because later steps parse text that earlier steps wrote.
''' Impedance changes rerun only the voltage and current steps, since the power readings do not
''' depend on impedance.
''' </summary>
Public Class Clc_SliderTools
    Private TT As New TextTools

    ''' <summary>
    ''' Load impedance in ohms, used as Z by the voltage and current calculations. It stays 0 until
    ''' Load or an impedance handler assigns it, and it is set either from the cbo_Impedance text or
    ''' from the hscrl_Impedance value.
    ''' </summary>
    Private Impedance As Double

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sets the window appearance and status text, then puts the form in its starting state: slider
    ''' unit mW, slider value 100, and the first impedance entry.
    ''' </summary>
    Private Sub SliderTools_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        ' Outside the pro version, the on-top option and the impedance slider stay disabled.
        ' Impedance then comes only from cbo_Impedance.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            hscrl_Impedance.Enabled = False
            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If
        ' VersionExtension is joined to the format string before String.Format runs, so any braces
        ' in it would be read as format items.
        Me.ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "


        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ' Setting SelectedIndex raises cbo_Power_SelectedIndexChanged right away. That resets the
        ' slider range and runs the power, voltage and current calculations while Impedance is
        ' still 0, so the calculations below must run again after Impedance is set.
        cbo_Power.SelectedIndex = 1
        hscrl_Power.Value = 100
        ' Setting Value in code does not raise the Scroll event, so the level label is updated by
        ' hand here and in the other handlers.
        lbl_Level.Text = hscrl_Power.Value
        ' This raises cbo_Impedance_SelectedIndexChanged when the index actually changes, which
        ' sets the label and Impedance and recalculates voltage and current.
        cbo_Impedance.SelectedIndex = 0
        ' Converts the combo text implicitly from String to Double, so the entries must be numeric
        ' text or the conversion throws.
        Impedance = Me.cbo_Impedance.Text

        Me.CalculatePower()
        Me.CalculateVoltage()
        Me.CalculateCurrent()


    End Sub
    ''' <summary>
    ''' Reads the slider value in the unit chosen by cbo_Power and fills all six power boxes. Linear
    ''' units differ by factors of 1000, and each dB box holds 10 * log10 of the power in that unit.
    ''' For example, at mW and 100: uW is 100000.0, W is 0.1, dBuW is 50.0, dBmW is 20.0 and dBW is
    ''' -10.0.
    ''' </summary>
    Private Sub CalculatePower()

        ' In the linear cases the slider minimum is 1, so Log10 never receives 0 or a negative
        ' value from the slider.
        Select Case Me.cbo_Power.SelectedIndex
            Case 0  'uW
                txt_uW.Text = Format(Me.hscrl_Power.Value, "0.0")
                txt_mW.Text = Format(Me.hscrl_Power.Value / 1000, "0.0")
                txt_W.Text = Format(Me.hscrl_Power.Value / 1000000, "0.0")

                ' The "0.0" format rounds to one decimal, so small values show as zero. For
                ' example, 1 uW gives W = 0.000001, which displays as 0.0.
                txt_dBuW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value), "0.0")
                txt_dBmW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value / 1000), "0.0")
                txt_dBW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value / 1000000), "0.0")

            Case 1  'mW
                txt_uW.Text = Format(Me.hscrl_Power.Value * 1000, "0.0")
                txt_mW.Text = Format(Me.hscrl_Power.Value, "0.0")
                txt_W.Text = Format(Me.hscrl_Power.Value / 1000, "0.0")

                txt_dBuW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value * 1000), "0.0")
                txt_dBmW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value), "0.0")
                txt_dBW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value / 1000), "0.0")

            Case 2  'W
                txt_uW.Text = Format(Me.hscrl_Power.Value * 1000000, "0.0")
                txt_mW.Text = Format(Me.hscrl_Power.Value * 1000, "0.0")
                txt_W.Text = Format(Me.hscrl_Power.Value, "0.0")

                txt_dBuW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value * 1000000), "0.0")
                txt_dBmW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value * 1000), "0.0")
                txt_dBW.Text = Format(10 * Math.Log10(Me.hscrl_Power.Value), "0.0")

            Case 3  'dBuW
                ' In the dB cases the linear value is 10 ^ (dB / 10). At -30 dBuW, uW is 0.001,
                ' which displays as 0.0.
                txt_uW.Text = Format(10 ^ (Me.hscrl_Power.Value / 10), "0.0")
                txt_mW.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) / 1000, "0.0")
                txt_W.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) / 1000000, "0.0")

                txt_dBuW.Text = Format(Me.hscrl_Power.Value, "0.0")
                ' Each step of 1000 in linear power is 30 dB, so the dB boxes differ from one
                ' another only by adding or subtracting 30 or 60.
                txt_dBmW.Text = Format(Me.hscrl_Power.Value - 30, "0.0")
                txt_dBW.Text = Format(Me.hscrl_Power.Value - 60, "0.0")

            Case 4  'dBmW
                txt_uW.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) * 1000, "0.0")
                txt_mW.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) * 1, "0.0")
                txt_W.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) / 1000, "0.0")

                txt_dBuW.Text = Format(Me.hscrl_Power.Value + 30, "0.0")
                txt_dBmW.Text = Format(Me.hscrl_Power.Value, "0.0")
                txt_dBW.Text = Format(Me.hscrl_Power.Value - 30, "0.0")

            Case 5  'dBW
                txt_uW.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) * 1000000, "0.0")
                txt_mW.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) * 1000, "0.0")
                txt_W.Text = Format(10 ^ (Me.hscrl_Power.Value / 10) / 1, "0.0")

                txt_dBuW.Text = Format(Me.hscrl_Power.Value + 60, "0.0")
                txt_dBmW.Text = Format(Me.hscrl_Power.Value + 30, "0.0")
                txt_dBW.Text = Format(Me.hscrl_Power.Value, "0.0")

        End Select

    End Sub

    ''' <summary>
    ''' Uses V = sqrt(P * Z) with P in watts. Each scale factor combines the conversion of the
    ''' slider unit to watts with the conversion of volts to the target unit. For example, uW to uV
    ''' is sqrt(P * 1e-6 * Z) * 1e6, which equals sqrt(P * 1e6 * Z).
    ''' </summary>
    Private Sub CalculateVoltage()

        Dim Z As Double
        ' With Z = 0, as during the first cbo_Power change in Load, every voltage box shows 0.0.
        Z = Impedance

        ' The case numbers match CalculatePower. Cases 3 to 5 first turn dB into linear power with
        ' 10 ^ (value / 10), then reuse the scale factors of cases 0 to 2.
        Select Case Me.cbo_Power.SelectedIndex
            Case 0
                txt_uV.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000.0 * Z), "0.0")
                txt_mV.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1 * Z), "0.0")
                txt_V.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 0.000001 * Z), "0.0")

                ' The dB voltages come from the rounded text, not from the unrounded value; dBV
                ' from the mV box, which keeps more digits than the V box. Val reads only "." as a
                ' decimal point, and a box showing 0.0 makes Log10 return negative infinity.
                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.0")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.0")
                txt_dBV.Text = Format(20 * Math.Log10(Val(txt_mV.Text) / 1000), "0.0")

            Case 1
                ' At 100 mW and 50 ohm: uV is sqrt(5e12) = 2236068.0, mV is sqrt(5000000) = 2236.1
                ' and V is sqrt(5) = 2.2. That gives dBuV 127.0, dBmV 67.0 and dBV 7.0.
                txt_uV.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000000.0 * Z), "0.0")
                txt_mV.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000.0 * Z), "0.0")
                txt_V.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 0.001 * Z), "0.0")

                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.0")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.0")
                txt_dBV.Text = Format(20 * Math.Log10(Val(txt_mV.Text) / 1000), "0.0")

            Case 2
                txt_uV.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000000000.0 * Z), "0.0")
                txt_mV.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000.0 * Z), "0.0")
                txt_V.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1 * Z), "0.0")

                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.0")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.0")
                txt_dBV.Text = Format(20 * Math.Log10(Val(txt_mV.Text) / 1000), "0.0")

            Case 3
                ' For example, 0 dBmW in case 4 at 50 ohm gives mV = sqrt(1 * 1000 * 50) = 223.6.
                txt_uV.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000 * Z), "0.0")
                txt_mV.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1 * Z), "0.0")
                txt_V.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 0.000001 * Z), "0.0")

                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.0")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.0")
                txt_dBV.Text = Format(20 * Math.Log10(Val(txt_mV.Text) / 1000), "0.0")

            Case 4
                txt_uV.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000000.0 * Z), "0.0")
                txt_mV.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000 * Z), "0.0")
                txt_V.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 0.001 * Z), "0.0")

                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.0")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.0")
                txt_dBV.Text = Format(20 * Math.Log10(Val(txt_mV.Text) / 1000), "0.0")

            Case 5
                txt_uV.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000000000.0 * Z), "0.0")
                txt_mV.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000.0 * Z), "0.0")
                txt_V.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1 * Z), "0.0")

                txt_dBuV.Text = Format(20 * Math.Log10(Val(txt_uV.Text)), "0.0")
                txt_dBmV.Text = Format(20 * Math.Log10(Val(txt_mV.Text)), "0.0")
                txt_dBV.Text = Format(20 * Math.Log10(Val(txt_mV.Text) / 1000), "0.0")
        End Select


    End Sub

    ''' <summary>
    ''' Current comes from I = sqrt(P / Z), with the same scale factors as the voltage. The uW
    ''' case reads the uV box, so it must run after CalculateVoltage. At 100 mW and 50 ohm the mA
    ''' box is sqrt(100 * 1000 / 50) = 44.7.
    ''' </summary>
    Private Sub CalculateCurrent()

        Dim Z As Double
        ' Z is a Double, so dividing by a Z of 0 gives an infinite or NaN Double rather than an
        ' exception.
        Z = Impedance

        Select Case Me.cbo_Power.SelectedIndex
            Case 0
                ' Divides the displayed uV by Z. At 100 uW and 50 ohm, uV is sqrt(100 * 1000000 * 50)
                ' = 70710.7, so uA is 70710.7 / 50 = 1414.2.
                txt_uA.Text = Format(Val(txt_uV.Text) / Z, "0.0")
                txt_mA.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1 / Z), "0.0")
                txt_A.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 0.000001 / Z), "0.0")
                txt_dBuA.Text = Format(20 * Math.Log10(Val(txt_uA.Text)), "0.0")
                txt_dBmA.Text = Format(20 * Math.Log10(Val(txt_mA.Text)), "0.0")
                txt_dBA.Text = Format(20 * Math.Log10(Val(txt_mA.Text) / 1000), "0.0")
            Case 1
                ' At 100 mW and 50 ohm, uA is sqrt(2e9) = 44721.4 and A is sqrt(0.002) = 0.0447,
                ' which displays as 0.0. dBA uses the mA box instead: 20 * log10(44.7 / 1000) =
                ' -27.0.
                txt_uA.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000000.0 / Z), "0.0")
                txt_mA.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000.0 / Z), "0.0")
                txt_A.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 0.001 / Z), "0.0")
                txt_dBuA.Text = Format(20 * Math.Log10(Val(txt_uA.Text)), "0.0")
                txt_dBmA.Text = Format(20 * Math.Log10(Val(txt_mA.Text)), "0.0")
                txt_dBA.Text = Format(20 * Math.Log10(Val(txt_mA.Text) / 1000), "0.0")
            Case 2
                txt_uA.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000000000.0 / Z), "0.0")
                txt_mA.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1000000.0 / Z), "0.0")
                txt_A.Text = Format(Math.Sqrt(Me.hscrl_Power.Value * 1 / Z), "0.0")
                txt_dBuA.Text = Format(20 * Math.Log10(Val(txt_uA.Text)), "0.0")
                txt_dBmA.Text = Format(20 * Math.Log10(Val(txt_mA.Text)), "0.0")
                txt_dBA.Text = Format(20 * Math.Log10(Val(txt_mA.Text) / 1000), "0.0")
            Case 3
                txt_uA.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000 / Z), "0.0")
                txt_mA.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1 / Z), "0.0")
                txt_A.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 0.000001 / Z), "0.0")
                txt_dBuA.Text = Format(20 * Math.Log10(Val(txt_uA.Text)), "0.0")
                txt_dBmA.Text = Format(20 * Math.Log10(Val(txt_mA.Text)), "0.0")
                txt_dBA.Text = Format(20 * Math.Log10(Val(txt_mA.Text) / 1000), "0.0")
            Case 4
                txt_uA.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000000.0 / Z), "0.0")
                txt_mA.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000 / Z), "0.0")
                txt_A.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 0.001 / Z), "0.0")
                txt_dBuA.Text = Format(20 * Math.Log10(Val(txt_uA.Text)), "0.0")
                txt_dBmA.Text = Format(20 * Math.Log10(Val(txt_mA.Text)), "0.0")
                txt_dBA.Text = Format(20 * Math.Log10(Val(txt_mA.Text) / 1000), "0.0")
            Case 5
                txt_uA.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000000000.0 / Z), "0.0")
                txt_mA.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1000000.0 / Z), "0.0")
                txt_A.Text = Format(Math.Sqrt((10 ^ (Me.hscrl_Power.Value / 10)) * 1 / Z), "0.0")
                txt_dBuA.Text = Format(20 * Math.Log10(Val(txt_uA.Text)), "0.0")
                txt_dBmA.Text = Format(20 * Math.Log10(Val(txt_mA.Text)), "0.0")
                txt_dBA.Text = Format(20 * Math.Log10(Val(txt_mA.Text) / 1000), "0.0")
        End Select


    End Sub

    ''' <summary>
    ''' Runs on user scrolling and refreshes the level label and all three groups of readings, in
    ''' the order that CalculateCurrent needs.
    ''' </summary>
    Private Sub hscrl_Power_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hscrl_Power.Scroll
        lbl_Level.Text = hscrl_Power.Value
        CalculatePower()
        CalculateVoltage()
        CalculateCurrent()
    End Sub

    ''' <summary>
    ''' Changing the unit first resets the slider range and value to suit that unit, then highlights
    ''' the power box that echoes the slider, then recalculates everything.
    ''' </summary>
    Private Sub cbo_Power_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbo_Power.SelectedIndexChanged

        Select Case Me.cbo_Power.SelectedIndex
            Case 0, 1, 2
                hscrl_Power.Minimum = 1
                ' If LargeChange keeps its default of 10, user scrolling tops out at 1009 - 10 + 1
                ' = 1000.
                hscrl_Power.Maximum = 1009
                hscrl_Power.Value = 100
                lbl_Level.Text = hscrl_Power.Value
            Case 3, 4, 5
                hscrl_Power.Minimum = -30
                hscrl_Power.Maximum = 30
                hscrl_Power.Value = 0
                lbl_Level.Text = hscrl_Power.Value
        End Select


        ' The box in the unit the slider uses turns LightGreen, and the other five power boxes
        ' turn white.
        Select Case Me.cbo_Power.SelectedIndex
            Case 0
                txt_uW.BackColor = Color.LightGreen
                txt_mW.BackColor = Color.White
                txt_W.BackColor = Color.White
                txt_dBuW.BackColor = Color.White
                txt_dBmW.BackColor = Color.White
                txt_dBW.BackColor = Color.White

            Case 1
                txt_uW.BackColor = Color.White
                txt_mW.BackColor = Color.LightGreen
                txt_W.BackColor = Color.White
                txt_dBuW.BackColor = Color.White
                txt_dBmW.BackColor = Color.White
                txt_dBW.BackColor = Color.White

            Case 2
                txt_uW.BackColor = Color.White
                txt_mW.BackColor = Color.White
                txt_W.BackColor = Color.LightGreen
                txt_dBuW.BackColor = Color.White
                txt_dBmW.BackColor = Color.White
                txt_dBW.BackColor = Color.White

            Case 3
                txt_uW.BackColor = Color.White
                txt_mW.BackColor = Color.White
                txt_W.BackColor = Color.White
                txt_dBuW.BackColor = Color.LightGreen
                txt_dBmW.BackColor = Color.White
                txt_dBW.BackColor = Color.White

            Case 4
                txt_uW.BackColor = Color.White
                txt_mW.BackColor = Color.White
                txt_W.BackColor = Color.White
                txt_dBuW.BackColor = Color.White
                txt_dBmW.BackColor = Color.LightGreen
                txt_dBW.BackColor = Color.White

            Case 5
                txt_uW.BackColor = Color.White
                txt_mW.BackColor = Color.White
                txt_W.BackColor = Color.White
                txt_dBuW.BackColor = Color.White
                txt_dBmW.BackColor = Color.White
                txt_dBW.BackColor = Color.LightGreen

        End Select


        ' The slider value was reset above, so every reading is stale until these three run, in
        ' this order.
        Call CalculatePower()
        Call CalculateVoltage()
        Call CalculateCurrent()
    End Sub

    ''' <summary>
    ''' Toggles TopMost and keeps the check mark in step with it. Load disables this item outside
    ''' the pro version.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Power does not depend on impedance, so only voltage and current are recalculated.
    ''' </summary>
    Private Sub cbo_Impedance_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbo_Impedance.SelectedIndexChanged
        lbl_Impedance.Text = "Impedance = " & Me.cbo_Impedance.Text & " Ohm"
        ' Converts the text implicitly to Double, as Load does.
        Impedance = Me.cbo_Impedance.Text
        CalculateVoltage()
        CalculateCurrent()
    End Sub


    ''' <summary>
    ''' Enabled only in the pro version. It sets Impedance directly from the integer slider value.
    ''' </summary>
    Private Sub hscrl_Impedance_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles hscrl_Impedance.Scroll

        lbl_Impedance.Text = "Impedance = " & hscrl_Impedance.Value.ToString & " Ohm"
        ' cbo_Impedance keeps its old selection, so the label and Impedance follow the slider
        ' until the combo selection changes again.
        Impedance = hscrl_Impedance.Value
        CalculateVoltage()
        CalculateCurrent()
    End Sub

End Class
