Public Class AttenuatorsTests
    Implements IDisposable

    <Fact>
    Public Sub AnAttenuatorImprovesTheVSWR()
        Dim SWB = Opened(New Clc_SWB_Attenuators)
        Dim F = OpenBy(Of Clc_AttenuationVSWR)(SWB.btn_AttImproveVSWR)
        ' VSWR 3: return loss 6.02 dB; 6 dB more each way gives 18.06 dB, VSWR 1.29.
        Assert.Equal("6.02", F.txt_RL.Text)
        Assert.Equal("1.29", F.txt_ImprovedVSWR.Text)
        ' 10 dB each way: 26.02 dB, a voltage ratio of 20, VSWR 21/19 = 1.11.
        F.ud_AttdB.Value = 10
        Assert.Equal("1.11", F.txt_ImprovedVSWR.Text)
        ' A matched load stays matched.
        F.ud_VSWR.Value = 1
        Assert.Equal("1.00", F.txt_ImprovedVSWR.Text)
    End Sub

    <Fact>
    Public Sub APiAttenuatorBetweenFiftyOhms()
        Dim SWB = Opened(New Clc_SWB_Attenuators)
        Dim F = OpenBy(Of Clc_AttenuationMatching)(SWB.btn_AttandMatch)
        ' 10 dB: shunt 96.25 ohm, series 71.15 ohm; 20 dB: shunt 61.11 ohm, series 247.5 ohm.
        Assert.Equal("96.2", F.txt_R1.Text)
        Assert.Equal("71.2", F.txt_R2.Text)
        F.ud_Att.Value = 20
        Assert.Equal("61.1", F.txt_R1.Text)
        Assert.Equal("247.5", F.txt_R2.Text)
        Assert.False(F.lbl_Warning.Visible)
    End Sub

    <Fact>
    Public Sub LessAttenuationThanTheMatchNeedsIsFlagged()
        Dim SWB = Opened(New Clc_SWB_Attenuators)
        Dim F = OpenBy(Of Clc_AttenuationMatching)(SWB.btn_AttandMatch)
        ' 50 to 75 ohm needs at least 20 log(sqrt 1.5 + sqrt 0.5) = 5.72 dB.
        F.ud_Zout.Value = 75
        F.ud_Att.Value = 3
        Assert.Equal("5.72", F.txt_AttMin.Text)
        Assert.True(F.lbl_Warning.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
