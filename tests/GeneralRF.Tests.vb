''' <summary>The General RF switchboard and the calculators behind it, each opened by its button.</summary>
Public Class GeneralRFTests
    Implements IDisposable

    Private SWB As Clc_SWB_GeneralRFFormulas

    Public Sub New()
        ProVersion = True
        SWB = Opened(New Clc_SWB_GeneralRFFormulas)
    End Sub

    <Fact>
    Public Sub CascadedNoiseFigureOfTwoStages()
        Dim F = OpenBy(Of Clc_CascadedNF)(SWB.btn_CascadeNG)
        F.ud_NF1.Value = 3 : F.ud_G1.Value = 10 : F.ud_NF2.Value = 10 : F.ud_G2.Value = 20
        Assert.Equal("4.62", F.txt_NFtot.Text)
        Assert.Equal("30.00", F.txt_Gtot.Text)
        ' Output IP3 = 1/(1/(IP1·G2) + 1/IP2) in mW: G 20/10 dB, OIP3 30/40 dBm give 5000 mW
        F.ud_G1.Value = 20 : F.ud_G2.Value = 10 : F.ud_IP1.Value = 30 : F.ud_IP2.Value = 40
        Assert.Equal("36.99", F.txt_IPtot.Text)
        ' A third stage of 10 dB, 50 dBm: 1/(1/(IP1·G2·G3) + 1/(IP2·G3) + 1/IP3) = 1/3E-5 mW
        F.cbo_Stages.SelectedIndex = 1
        Assert.Equal("45.23", F.txt_IPtot.Text)
    End Sub

    <Fact>
    Public Sub IP3FromCarrierAndIM3AndIM3StaysBelowTheCarrier()
        Dim F = OpenBy(Of Clc_IP3_Calculator)(SWB.txt_IP3calc)
        F.ud_Fundamental.Value = 40 : F.ud_IM3.Value = 10
        Assert.Equal("55.0", F.txt_IP3.Text)
        Assert.Equal("316.2", F.txt_IP3_Watt.Text)
        F.ud_IM3.Value = 45
        Assert.Equal(40D, F.ud_IM3.Value)
        Assert.Equal("40.0", F.txt_IP3.Text)
    End Sub

    <Fact>
    Public Sub AMtoPMConversion()
        Dim F = OpenBy(Of Clc_AMtoPM)(SWB.btn_AMtoPM)
        F.ud_TOI.Value = 40 : F.ud_RFin.Value = 10 : F.ud_Gain.Value = 20
        Assert.Equal("1.32", F.txt_AMPM.Text)
    End Sub

    <Fact>
    Public Sub ReflectionFromVSWR()
        Dim F = OpenBy(Of Clc_VSWR_Reflection)(SWB.btn_VSWR_Refl)
        F.ud_VSWR.Value = 3
        Assert.Equal({"0.50", "6.02", "1.25", "75.00", "25.00"}, {F.txt_RC.Text, F.txt_RL.Text, F.txt_ML.Text, F.txt_FwdPerc.Text, F.txt_ReflPerc.Text})
    End Sub

    <Fact>
    Public Sub WavelengthAndFrequency()
        Dim F = OpenBy(Of Clc_WavelengthFreq)(SWB.btn_LamdaFreq)
        F.cbo_Freq.SelectedIndex = 1
        ScrollTo(F.hs_Freq, 50)
        Assert.Equal("6.000", F.txt_wl.Text)
        F.cbo_wl.SelectedIndex = 1
        ScrollTo(F.hs_Wl, 100)
        Assert.Equal("300.000", F.txt_freq.Text)
    End Sub

    <Fact>
    Public Sub ReactanceOfCapacitorAndInductor()
        Dim F = OpenBy(Of Clc_LC_reactance)(SWB.btn_Reactance)
        F.cbo_CapMult.SelectedIndex = 0 : F.cbo_IndMult.SelectedIndex = 1 : F.cbo_FreqMult.SelectedIndex = 1
        F.ud_Cap.Value = 100 : F.ud_Ind.Value = 1 : F.ud_Freq.Value = 10
        Assert.Equal("159.15", F.txt_CapReactance.Text)
        Assert.Equal("62.83", F.txt_IndReactance.Text)
    End Sub

    <Fact>
    Public Sub LCResonance()
        Dim F = OpenBy(Of Clc_LC_Resonance)(SWB.btn_Resonance)
        F.cbo_CapMulti.SelectedIndex = 0 : F.cbo_IndMulti.SelectedIndex = 0 : F.cbo_FreqMulti.SelectedIndex = 1
        F.ud_Capacitor.Value = 100 : F.ud_Inductor.Value = 100
        Assert.Equal("50.329", F.txt_Frequency.Text)
    End Sub

    <Fact>
    Public Sub CoaxImpedanceAndInnerKeptBelowOuter()
        Dim F = OpenBy(Of Clc_CoaxialCable)(SWB.Button1)
        ScrollTo(F.hscrl_InnerDiam, 100)
        ScrollTo(F.hscrl_OuterDiam, 30)
        Assert.Equal("72.16", F.txt_Z.Text)
        ScrollTo(F.hscrl_InnerDiam, 25)
        Assert.Equal({"25", "24", "2.45"}, {F.txt_InnerDia.Text, F.txt_OuterDia.Text, F.txt_Z.Text})
        ' d stays below D where a rounded 0.98 D would equal it: D 20 pulls d down to 19.
        ScrollTo(F.hscrl_InnerDiam, 20)
        Assert.Equal({"19", "3.07"}, {F.txt_OuterDia.Text, F.txt_Z.Text})
        ' D 10, d 3 mm, er 2.3: 24.16·2.3/log(10/3) pF/m, 460.5·log(10/3) nH/m, 300/(√2.3·π·6.5) GHz
        ScrollTo(F.hscrl_InnerDiam, 10) : ScrollTo(F.hscrl_OuterDiam, 3) : ScrollTo(F.hscrl_Epsilon, 23)
        Assert.Equal({"106.27", "240.79", "9.69"}, {F.txt_Cap.Text, F.txt_Ind.Text, F.txt_COf.Text})
    End Sub

    <Fact>
    Public Sub SingleLayerCoilInductanceAndTurns()
        Dim F = OpenBy(Of Clc_SingleLayerCoil)(SWB.btn_Coaxial_Cable)
        F.ud_Diameter.Value = 25.4D : F.ud_Length.Value = 25.4D : F.ud_Turns.Value = 10
        Assert.Equal("1.724", F.txt_Inductance.Text)
        F.ud_WantedL.Value = 1.724D
        Assert.Equal("10.00", F.txt_TurnsNeeded.Text)
    End Sub

    <Fact>
    Public Sub IntermodProducts()
        Dim F = OpenBy(Of Clc_Intermod_Calculator)(SWB.btn_IMcalc)
        F.ud_Plow.Value = 10 : F.ud_Phigh.Value = 20 : F.ud_OIP3.Value = 30
        Assert.Equal("-20.0", F.txt_P_IM1.Text)
        Assert.Equal("-10.0", F.txt_P_IM2.Text)
    End Sub

    <Fact>
    Public Sub PlateCapacitorCapacitancePlatesAndGap()
        Dim F = OpenBy(Of Clc_Plate_Capacitor)(SWB.btn_PlateCap)
        Assert.True(PlateCapShowed)
        F.ud_Plates.Value = 10 : F.ud_Area.Value = 10 : F.ud_Gap.Value = 1 : F.ud_Capacitance.Value = 100
        Assert.Equal("79.69", F.txt_Capacitance.Text)
        Assert.Equal("13", F.txt_PlatesNeeded.Text)
        F.ud_Vpeak.Value = 5 : F.ud_Freq.Value = 14
        Assert.Equal("2.08", F.txt_MinGap.Text)
        F.ud_Freq.Value = 0.01D
        Assert.Equal("1.67", F.txt_MinGap.Text)
        F.Close()
        Assert.False(PlateCapShowed)
    End Sub

    <Fact>
    Public Sub FeedbackOpensWhenOnline()
        InternetIsOn = True
        Focus(SWB)
        SWB.FeedbackToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.True(Application.OpenForms.OfType(Of Feedback).Single().Visible)
    End Sub

    <Fact>
    Public Sub NoiseTemperatureAndFigure()
        Dim F = OpenBy(Of Clc_Noise_KTB)(OpenBy(Of Clc_NoiseCalculators)(SWB.btn_KTB).btn_NoiseKTB)
        F.ud_NF.Value = 3 : F.ud_NoiseTemp.Value = 290
        Assert.Equal("288.63", F.txt_KelvinCalculated.Text)
        Assert.Equal("3.01", F.txt_dBCalculated.Text)
    End Sub

    <Fact>
    Public Sub ReceiverSensitivityAndNegativeNoiseFigureWarning()
        Dim F = OpenBy(Of Clc_RX_Sens_Noise)(OpenBy(Of Clc_NoiseCalculators)(SWB.btn_KTB).btn_RXsens)
        F.ud_NF.Value = 3
        Assert.Equal(-131.24, CDbl(F.ud_RXsens.Value), 2)
        Assert.Equal("-24.24", F.txt_SenseIndBuV.Text)
        F.radio_FixSens.Checked = True
        F.ud_RXsens.Value = -150
        Assert.True(F.lbl_Warning_NF.Visible)
        ' The coldest Celsius step is -272, 1 K: the sensitivity stays a number.
        F.radio_FixNF.Checked = True
        Assert.Empty(MessageCaptions(Sub() ScrollTo(F.hs_Temp, F.hs_Temp.Minimum)))
        Assert.Equal(-272, F.hs_Temp.Value)
    End Sub

    <Fact>
    Public Sub ShannonDataThroughput()
        Dim F = OpenBy(Of Clc_DataThroughput)(OpenBy(Of Clc_NoiseCalculators)(SWB.btn_KTB).btn_Mbps)
        Assert.Equal("MHz", F.lbl_BW.Text)              ' the unit of the 10 it starts with
        F.cbo_BW.SelectedIndex = 2
        Assert.Equal("34.59", F.txt_Mbps.Text)
        ScrollTo(F.hs_SNR, 20)                          ' 10 MHz · log2(1 + 10^(20/10))
        Assert.Equal("66.58", F.txt_Mbps.Text)
    End Sub

    <Fact>
    Public Sub EVMandSNRFollowEachOther()
        Dim F = OpenBy(Of Clc_EVM_SNR)(OpenBy(Of Clc_NoiseCalculators)(SWB.btn_KTB).btn_EVM)
        F.ud_SNR.Value = 30
        Assert.Equal(3.162D, F.ud_EVM.Value)
        F.ud_EVM.Value = 1
        Assert.Equal(40D, F.ud_SNR.Value)
    End Sub

    <Fact>
    Public Sub SpuriousFreeDynamicRange()
        Dim F = OpenBy(Of Clc_SFDR)(OpenBy(Of Clc_NoiseCalculators)(SWB.btn_KTB).btn_SFDR)
        Assert.Equal("-161.86", F.txt_MDS.Text)
        Assert.Equal("114.57", F.txt_SFDR.Text)
        F.ud_3OIP.Value = 20
        Assert.Equal("121.24", F.txt_SFDR.Text)
    End Sub

    <Fact>
    Public Sub PCBMeanderAndSpiralInductors()
        SWB.btn_PCBinductors.Visible = True   ' the designer hides it
        Dim P = OpenBy(Of Clc_PCBinductors)(SWB.btn_PCBinductors)
        Dim M = OpenBy(Of Clc_PCBL_Meander)(P.btn_Meander)
        M.ud_N.Value = 2 : M.ud_a.Value = 1 : M.ud_h.Value = 10 : M.ud_d.Value = 5 : M.ud_W.Value = 1
        Assert.Equal("37.037", M.txt_L.Text)
        Dim S = OpenBy(Of Clc_PCBL_Spiral)(P.btn_Spiral)
        S.cbo_LayOutType.SelectedIndex = 0 : S.ud_N.Value = 2 : S.ud_D_Big.Value = 10 : S.ud_D_Small.Value = 5
        Assert.Equal("46.03", S.txt_L.Text)             ' µ0 = 0.4π nH/mm
    End Sub

    <Fact>
    Public Sub TheFreeEditionLimitsStagesVSWRAndNoiseTools()
        ProVersion = False
        Dim N = OpenBy(Of Clc_NoiseCalculators)(SWB.btn_KTB)
        Assert.Equal({False, False, False, False, True}, {N.btn_EVM.Enabled, N.btn_Mbps.Enabled, N.btn_RXsens.Enabled, N.btn_SFDR.Enabled, N.btn_NoiseKTB.Enabled})
        Assert.Equal(1, OpenBy(Of Clc_CascadedNF)(SWB.btn_CascadeNG).cbo_Stages.Items.Count)
        Assert.Equal(2D, OpenBy(Of Clc_VSWR_Reflection)(SWB.btn_VSWR_Refl).ud_VSWR.Maximum)
        Assert.False(OpenBy(Of Clc_AMtoPM)(SWB.btn_AMtoPM).ud_Gain.Enabled)
    End Sub

    <Fact>
    Public Sub ExitClosesTheSwitchboard()
        SWB.ExitToolStripMenuItem.PerformClick()
        Assert.False(SWB.Visible)
    End Sub

    <Fact>
    Public Sub TheIntermodAndTimeFrequencyButtonsOpenThePIMAndFFTTools()
        PresetPIMtmp()
        Assert.True(OpenBy(Of Clc_PIM2400)(SWB.btn_Intermod).Visible)
        Assert.True(OpenBy(Of Clc_Time_Frequency)(SWB.btn_TimeFreq).Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ProVersion = False
        CloseAll()
    End Sub
End Class
