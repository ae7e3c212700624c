''' <summary>
''' Converts between radio frequency and wavelength with the relation 300 divided by the value,
''' using two independent sliders. The frequency slider and its unit combo feed
''' Calculate_Wavelength, and the wavelength slider and its unit combo feed Calculate_Frequency.
''' Each calculation stores its result in a field and writes it to a text box with three decimals.
''' Load fills the unit lists (only kHz and mm when ProVersion is False), sets both sliders to 100
''' and runs both calculations. A unit change resets the slider maximum and the result label before
''' recalculating.
''' </summary>
Public Class Clc_WavelengthFreq

    ' 13/Dec/2022
    ' Uses only for the PRO version

    Private TT As New TextTools ' 10/Dec/2022

    Private Action As String
    ''' <summary>
    ''' Last wavelength computed, in the unit shown by lbl_WLunit; only Calculate_Wavelength writes
    ''' it.
    ''' </summary>
    Private Wavelength As Double
    ''' <summary>
    ''' Last frequency computed, always in MHz; only Calculate_Frequency writes it.
    ''' </summary>
    Private Frequency As Double


    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        Dim Tool_Ver As String = "First introduction on 13-Dec-2022" & vbCrLf & "Updated on  -----------"
        MessageBox.Show(Tool_Ver, "Tool info", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        ' Keeps the menu check mark matching TopMost; without ProVersion the item is disabled at
        ' load, so it stays off.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub Clc_WavelengthFreq_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' With ProVersion False each combo holds one unit, so only the index 0 branches of the
        ' Select Case blocks below can run.
        If ProVersion = False Then
            ' disable pro features....kHz only
            Me.cbo_Freq.DataSource = {"kHz"}
            Me.cbo_wl.DataSource = {"mm"}
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ' unhide pro features...kHz, MHz and GHz
            Me.cbo_Freq.DataSource = {"kHz", "MHz", "GHz"}
            Me.cbo_wl.DataSource = {"mm", "cm", "m"}
            ToolStripStatusLabel2.Text = ""
        End If

        ToolTip1.AutomaticDelay = 500 '0.5 sec..
        ToolTip1.AutoPopDelay = 32767 '32.8 sec..
        ToolTip1.ReshowDelay = 10 '0.01 sec..

        ' 19/oct/2022 copy to developer getstats
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' 10/Dec/2022 strings to RODEM and return Evidence
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn).ToString

        ' 100 lies within every maximum set by the unit handlers, including 109 for GHz and mm.
        hs_Freq.Value = 100
        hs_Wl.Value = 100

        lbl_FreqValue.Text = hs_Freq.Value.ToString
        lbl_Wl_Value.Text = hs_Wl.Value.ToString

        cbo_Freq.SelectedIndex = 0
        cbo_wl.SelectedIndex = 0

        ' Both results are computed directly here, so the text boxes are filled even if no
        ' SelectedIndexChanged event has run.
        Calculate_Wavelength()
        Calculate_Frequency()

    End Sub


    Private Sub hs_Freq_Scroll(sender As Object, e As ScrollEventArgs) Handles hs_Freq.Scroll
        lbl_FreqValue.Text = hs_Freq.Value
        Call Calculate_Wavelength()
    End Sub

    Private Sub hs_Wl_Scroll(sender As Object, e As ScrollEventArgs) Handles hs_Wl.Scroll
        lbl_Wl_Value.Text = hs_Wl.Value
        Calculate_Frequency()
    End Sub

    Private Sub cbo_Freq_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Freq.SelectedIndexChanged

        Select Case cbo_Freq.SelectedIndex

            ' A scrollbar only reaches Maximum - LargeChange + 1 by user input, which is why the
            ' maxima are 1009 and 109.
            Case 0
                ' kHz
                hs_Freq.Maximum = 1009
                lbl_WLunit.Text = "meter"
            Case 1
                ' MHz
                hs_Freq.Maximum = 1009
                lbl_WLunit.Text = "meter"
            Case 2
                ' GHz
                hs_Freq.Maximum = 109
                lbl_WLunit.Text = "cm."
        End Select

        lbl_FreqValue.Text = hs_Freq.Value.ToString
        Calculate_Wavelength()

    End Sub

    Private Sub Calculate_Wavelength()

        Select Case cbo_Freq.SelectedIndex

            ' Wavelength in meters is 300 over frequency in MHz, so kHz is divided by 1000 first:
            ' 100 kHz gives 300 / 0.1 = 3000 m.
            Case 0
                ' kHz
                Wavelength = 300 / (hs_Freq.Value / 1000)
            Case 1
                ' MHz
                Wavelength = 300 / hs_Freq.Value
            ' GHz times 1000 gives MHz, and meters times 100 give cm: 100 GHz gives 300 / 100000 *
            ' 100 = 0.3 cm.
            Case 2
                ' GHz, shown in cm
                Wavelength = 300 / (hs_Freq.Value * 1000) * 100
        End Select

        txt_wl.Text = Format(Wavelength, "0.000")

    End Sub

    Private Sub Calculate_Frequency()

        Select Case cbo_wl.SelectedIndex

            ' Frequency in MHz is 300 over wavelength in meters: 100 mm gives 300 / 0.1 = 3000
            ' MHz.
            Case 0
                ' mm
                Frequency = 300 / (hs_Wl.Value / 1000)
            ' Reuses the millimeter form and scales it down: 100 cm gives 3000 / 10 = 300 MHz.
            Case 1
                ' cm
                Frequency = 300 / (hs_Wl.Value / 1000) / 10
            ' 100 m gives 3000 / 1000 = 3 MHz.
            Case 2
                ' m
                Frequency = 300 / (hs_Wl.Value / 1000) / 1000
        End Select

        txt_freq.Text = Format(Frequency, "0.000")

    End Sub

    Private Sub cbo_wl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_wl.SelectedIndexChanged

        Select Case cbo_wl.SelectedIndex

            Case 0
                ' mm
                hs_Wl.Maximum = 109
                ' Every branch of Calculate_Frequency yields MHz, so this label is the same for
                ' all units.
                lbl_FreqUnit.Text = "MHz"
            Case 1
                ' cm.
                hs_Wl.Maximum = 1009
                lbl_FreqUnit.Text = "MHz"
            Case 2
                ' m
                hs_Wl.Maximum = 1009
                lbl_FreqUnit.Text = "MHz"
        End Select

        ' Refreshes the label and the result, so a unit change updates the output without moving
        ' the slider.
        lbl_Wl_Value.Text = hs_Wl.Value.ToString
        Calculate_Frequency()

    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub
End Class
