''' <summary>The Antennas and propagation switchboard and the calculators behind it, each opened by its button.</summary>
Public Class AntennasTests
    Implements IDisposable

    Private SWB As Clc_SWB_AntennasAndPropagation

    Public Sub New()
        ProVersion = True
        SWB = Opened(New Clc_SWB_AntennasAndPropagation)
    End Sub

    <Fact>
    Public Sub PowerDensityAndFieldFollowEachOther()
        Dim F = OpenBy(Of Clc_PowerdensityToField)(SWB.btn_PdtoVm)
        F.ud_PowerDensity.Value = 10
        Assert.Equal(61.4D, F.ud_EField.Value)
        F.ud_EField.Value = 100
        Assert.Equal(26.525D, F.ud_PowerDensity.Value)
        ' 1000²/377 = 2652.5199, rounded 2652.520: the maximum of the box; the form goes on converting
        F.ud_EField.Value = 1000
        Assert.Equal(2652.52D, F.ud_PowerDensity.Value)
        F.ud_PowerDensity.Value = 10
        Assert.Equal(61.4D, F.ud_EField.Value)
    End Sub

    <Fact>
    Public Sub AntennaGainOpens()
        Assert.True(OpenBy(Of Clc_AntennaGain)(SWB.btn_AntennaGain).Visible)
    End Sub

    <Fact>
    Public Sub FriisReceivedPowerAndAnEmptyFrequencyComputesNothing()
        Dim F = OpenBy(Of Clc_Friis)(SWB.btn_Friis)
        F.ud_RadarTXpower.Value = 10 : F.ud_TXantgain.Value = 10 : F.ud_RXantgain.Value = 10 : F.Txt_FreqMHz.Text = "100"
        F.ud_Range.Value = 1000
        Assert.Equal("-42.44", F.Txt_RXpower.Text)
        Assert.Equal("52.44", F.txt_FSTL.Text)
        F.Txt_FreqMHz.Text = ""
        Assert.Equal("-42.44", F.Txt_RXpower.Text)
    End Sub

    <Fact>
    Public Sub AntennaFactorAndFieldFromGain()
        Dim F = OpenBy(Of Clc_UnitConvAntennaGain)(SWB.btn_GainField)
        F.txt_FreqMhz.Text = "100" : F.ud_AntGaindB.Value = 7
        ' 100 W: E = sqrt(30 P G) / r at 3, 5 and 10 m.
        Assert.Equal({"5.01", "3.220", "40.87", "24.52", "12.26"}, {F.txt_Gnum.Text, F.txt_AntFactor.Text, F.txt_Field3M.Text, F.txt_Field5M.Text, F.txt_Field10M.Text})
    End Sub

    <Fact>
    Public Sub NearAndFarFieldRegions()
        Dim F = OpenBy(Of Clc_AntennaFieldRegions)(SWB.btn_FieldRegions)
        F.ud_Frequency.Value = 100 : F.ud_AntennaDiam.Value = 10
        Assert.Equal("11.32", F.txt_R1.Text)
        Assert.Equal("66.67", F.txt_R2.Text)
        ' D 500 mm at 100 MHz: r2 = 2 x 0.5^2 / 3 = 0.17 m.
        F.cbo_AntDiamRange.SelectedIndex = 1 : F.ud_AntennaDiam.Value = 500
        Assert.Equal({"0.13", "0.17"}, {F.txt_R1.Text, F.txt_R2.Text})
    End Sub

    <Fact>
    Public Sub RadioHorizonOfTwoMasts()
        Dim F = OpenBy(Of Clc_RadioHorizon)(SWB.btn_RadioHorizon)
        F.ud_H1.Value = 10 : F.ud_H2.Value = 10 : F.cbo_Range_Unit.SelectedIndex = 1
        Assert.Equal("22.58", F.txt_Range.Text)
    End Sub

    <Fact>
    Public Sub MagneticLoopAndItsTuningCapacitor()
        Dim F = OpenBy(Of Clc_MagLoop)(SWB.btn_TXhloop)
        F.ud_HighFreq.Value = 10
        ' I = sqrt(P / (Rr + Rl)).
        Assert.Equal({"24.61", "48.18", "0.785", "0.078", "10.770", "6.903", "433.73", "251.54", "4.67"},
                     {F.txt_LoopCircumFt.Text, F.txt_LoopAreaSqFt.Text, F.txt_RadRes.Text, F.txt_LossRes.Text, F.txt_LoopCurrent.Text, F.txt_LoopInductance.Text, F.txt_LoopReactance.Text, F.txt_QF.Text, F.txt_VcapPk.Text})
        Assert.Equal(36, F.HS_Cap.Value)
        F.btn_Cmax.PerformClick()
        Dim C = OpenBy(Of Clc_Plate_Capacitor)(F.btn_CapCalc)
        F.ud_Ptx.Value = 200
        Assert.Equal({6.61D, 10.1D, 36D}, {C.ud_Vpeak.Value, C.ud_Freq.Value, C.ud_Capacitance.Value})
        Assert.Equal("2.75", C.txt_MinGap.Text)
        ' An octagon holds 0.948 of the circle's area, so Rr is 0.948^2 of it.
        F.cbo_Shape.SelectedIndex = 1
        Assert.Equal("0.705", F.txt_RadRes.Text)
        ' A 1 m loop at 3.5 MHz needs about 4000 pF; the slider stops at its 1500 pF end.
        F.ud_HighFreq.Value = 3.5D : F.ud_LoopCircum.Value = 1
        Assert.Equal(1500, F.HS_Cap.Value)
    End Sub

    <Fact>
    Public Sub TheMagneticLoopReportHoldsItsSweep()
        CheckExist_ReportsDir() : CheckExist_PNGDir()   ' as the start leaves them
        Dim F = OpenBy(Of Clc_MagLoop)(SWB.btn_TXhloop)
        ScrollTo(F.HS_Cap, 40) : F.btn_cMin.PerformClick()
        ScrollTo(F.HS_Cap, 150) : F.btn_Cmax.PerformClick()
        Opened(F).ReportToolStripMenuItem.PerformClick()
        Dim RTB As New RichTextBox
        RTB.LoadFile(reportFileName)
        Dim Report As String = RTB.Text
        Assert.Contains("Magnetic Loop Transmit antenna with a highest frequency of " & F.ud_HighFreq.Value & " MHz with a tuning capacitor ranging from 40 pF to 150 pF.", Report)
        ' 40 pF up in 10 % steps to below 1.05 * 150 pF; each row holds its own values (the form
        ' at 44 pF: 35.48 kHz, 7.518 A, Q 169.68) and the efficiency in percent.
        Assert.Contains(Join({"40.0 pF", "6.3 M", "42.6 k", "6.9 A", "148.2", ""}, vbTab), Report)
        Assert.Contains(Join({"44.0 pF", "6.0 M", "35.5 k", "7.5 A", "169.7", ""}, vbTab), Report)
        Assert.Contains(vbTab & "94.2 %" & vbTab, Report)
        Assert.Contains("151.9 pF", Report)
        ' Set up and then moved to the highest-frequency mode, the rows are still each at their
        ' own resonance; a sweep past the slider's 1500 pF end stops there.
        ScrollTo(F.HS_Cap, 41) : F.btn_cMin.PerformClick()
        ScrollTo(F.HS_Cap, 1500) : F.btn_Cmax.PerformClick()
        F.ud_HighFreq.Value = 12
        Opened(F).ReportToolStripMenuItem.PerformClick()
        RTB.LoadFile(reportFileName)
        ' At 41 pF the 6.25 m loop of 12 MHz (5.52 uH) resonates at 10.6 MHz, not at 12.
        Assert.Contains(Join({"41.0 pF", "10.6 M", "31.0 k", "13.6 A", "340.6", ""}, vbTab), RTB.Text)
        Assert.Contains("1533.6 pF", RTB.Text)
    End Sub

    <Fact>
    Public Sub AntennaFactorRelationsShowTheirSupportText()
        SWB.btn_AFandTAF.Visible = True   ' the designer hides it
        Dim F = OpenBy(Of Clc_Antennas_AF_TAF)(SWB.btn_AFandTAF)
        Assert.Contains("AF = E / V", F.rtb.Text)
    End Sub

    <Fact>
    Public Sub TheFreeEditionKeepsPowerDensityAndFieldRegions()
        ProVersion = False
        Dim Free = Opened(New Clc_SWB_AntennasAndPropagation)
        Assert.Equal({False, False, False, False, False, True, True},
                     {Free.btn_AntennaGain.Enabled, Free.btn_Friis.Enabled, Free.btn_RadioHorizon.Enabled, Free.btn_TXhloop.Enabled, Free.btn_GainField.Enabled, Free.btn_PdtoVm.Enabled, Free.btn_FieldRegions.Enabled})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ProVersion = False
        CloseAll()
    End Sub
End Class
