Public Class ShieldingTests
    Implements IDisposable

    <Fact>
    Public Sub TheNearFieldShieldingSeparatesEandHsourcesCloseByAndJoinsThemInTheFarField()
        Dim F = OpenBy(Of Clc_NFshielding)(Opened(New Clc_SWB_Shielding).btn_NFshielding)
        ' Copper 0.1 mm at 1 MHz, 10 cm from the source: skin depth 65.2 um, A = 8.686 * 100 / 65.2,
        ' Zs = 3.64E-4 Ohm, lambda/(2*pi) = 47.7 m, so Zw is 1.8E5 Ohm (E) or 0.79 Ohm (H).
        F.cbo_Material.SelectedIndex = 0
        F.ud_Frequency.Value = 1 : F.ud_Thickness.Value = 0.1D : F.ud_Distance.Value = 0.1D
        Assert.Equal("65.20", F.txt_Skindepth.Text)
        Assert.Equal("13.32", F.txt_A.Text)
        Assert.Equal("161.84", F.txt_R_E.Text)
        Assert.Equal("54.69", F.txt_R_H.Text)
        Assert.Equal("175.16", F.txt_SE_E.Text)
        Assert.Equal("68.01", F.txt_SE_H.Text)
        ' At 100 MHz, 10 m is beyond lambda/(2*pi) = 0.48 m: both see 377 Ohm.
        F.ud_Frequency.Value = 100 : F.ud_Distance.Value = 10
        Assert.Equal("88.26", F.txt_R_E.Text)
        Assert.Equal("88.26", F.txt_R_H.Text)
    End Sub

    <Fact>
    Public Sub TheCavityResonancesOfABoxACylinderAndAPCB()
        Dim F = OpenBy(Of Clc_CavityResonances)(Opened(New Clc_SWB_Shielding).btn_CavityResonances)
        F.ud_BoxA.Value = 1 : F.ud_BoxB.Value = 1 : F.ud_BoxD.Value = 0.5D
        F.ud_BoxM.Value = 1 : F.ud_BoxN.Value = 1 : F.ud_BoxP.Value = 0
        Assert.Equal("211.99", F.txt_BoxFreq.Text)                  'c/2 * sqrt(2)
        F.ud_BoxP.Value = 1
        Assert.Equal("367.17", F.txt_BoxFreq.Text)                  'c/2 * sqrt(1 + 1 + 4)
        F.ud_CylRadius.Value = 0.1D : F.ud_CylLength.Value = 0.2D
        Assert.Equal("1147.51", F.txt_CylTM010.Text)
        Assert.Equal("1154.69", F.txt_CylTE111.Text)
        F.ud_PcbA.Value = 0.1D : F.ud_PcbB.Value = 0.1D : F.ud_PcbEr.Value = 4
        F.ud_PcbM.Value = 1 : F.ud_PcbN.Value = 0
        Assert.Equal("749.48", F.txt_PcbFreq.Text)                  'c/(2*2*0.1)
    End Sub

    <Fact>
    Public Sub ThePlaneWaveShieldingAddsAbsorptionAndReflection()
        Dim F = OpenBy(Of Clc_PlaneWaveShielding)(Opened(New Clc_SWB_Shielding).btn_PWshielding)
        ' The thickness unit waits for a material.
        Assert.False(F.cbo_ThickNessUnits.Enabled)
        F.cbo_Material.SelectedIndex = 0                            'Copper at the 100 MHz the form starts with
        F.cbo_ThickNessUnits.Text = "um"
        F.txt_Thickness.Text = "35"
        Assert.Equal("6.52", F.txt_SkinDepth_um.Text)
        Assert.Equal("46.71", F.txt_A.Text)                         '8.7 * 35 / 6.519
        Assert.Equal("88.07", F.txt_R.Text)                         '20*log10(377 / (4 * 3.72E-3))
        Assert.Equal("134.78", F.txt_SE.Text)
        ' Another material recalculates every result; a lone minus in the frequency waits for digits.
        F.cbo_Material.SelectedIndex = 1                            'Aluminium
        Assert.Equal("8.20", F.txt_SkinDepth_um.Text)
        Assert.Equal("37.14", F.txt_A.Text)                         '8.7 * 35 / 8.20
        F.txt_frequency.Text = "-"
        Assert.Equal("37.14", F.txt_A.Text)
    End Sub

    <Fact>
    Public Sub TheSkinDepthOfTheFreeEditionOffersCopperAndAluminiumAt1MHz()
        Dim F = OpenBy(Of Clc_Skindepth)(Opened(New Clc_SWB_Shielding).btn_SkinDepth)
        Assert.Equal(2, F.cbo_Material.Items.Count)
        Assert.False(F.txt_frequency.Enabled)
        F.cbo_Material.SelectedIndex = 1
        Assert.Equal("82.00", F.txt_skindepth_um.Text)
    End Sub

    <Fact>
    Public Sub TheSkinDepthOfStainlessSteel316At10MHzAfterNickel()
        ProVersion = True
        Dim F = OpenBy(Of Clc_Skindepth)(Opened(New Clc_SWB_Shielding).btn_SkinDepth)
        F.txt_frequency.Text = "10"
        F.cbo_Material.SelectedIndex = 4
        Assert.Equal("1.18", F.txt_skindepth_um.Text)
        F.cbo_Material.SelectedIndex = 11                           'sqrt(2 * 7.4E-7 / (2*pi * 1E7 * 4*pi*1E-7))
        Assert.Equal("136.91", F.txt_skindepth_um.Text)
    End Sub

    <Fact>
    Public Sub TheWaveguideCutOffOfTheFreeEditionStopsAt20mm()
        Dim F = OpenBy(Of Clc_WaveGuideCutOff)(Opened(New Clc_SWB_Shielding).txt_Wgcutoff)
        F.ud_r.Value = 10 : F.ud_W.Value = 10
        Assert.Equal("8791.08", F.txt_CutOffCirc.Text)
        Assert.Equal("15000.00", F.txt_CutOffRect.Text)
        Assert.Equal(20D, F.ud_W.Maximum)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ProVersion = False
        CloseAll()
    End Sub
End Class
