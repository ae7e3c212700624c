Public Class RadarTests
    Implements IDisposable

    <Fact>
    Public Sub TheRadarCalcFollowsThePowerFromTheRadarToTheTargetAndBack()
        Dim F = OpenBy(Of Clc_RadarCalc)(Opened(New Clc_SWB_RadarTools).btn_Range)
        F.ud_Frequency.Value = 3000 : F.ud_RadarTXpower.Value = 1000 : F.ud_RadarAntGain.Value = 30
        F.ud_Range.Value = 10 : F.ud_TargetRCS.Value = 1
        ' PD = 1000 * 1000 / (4*pi*1E8); lambda = 0.0999 m; target gain 4*pi/lambda^2 = 1258.
        Assert.Equal("7.958E-04", F.txt_TargetPD.Text)
        Assert.Equal("0.548", F.txt_TargetEfield.Text)
        Assert.Equal("-32.0", F.txt_TargetRXpower.Text)
        Assert.Equal("31.0", F.txt_TargetGain.Text)
        Assert.Equal("-1.0", F.txt_ReflectedPower.Text)
        Assert.Equal("6.333E-13", F.txt_RadarPD.Text)
        Assert.Equal("1.545E-05", F.txt_RadarEfield.Text)
        Assert.Equal("-93.0", F.txt_RadarRXpower.Text)
        Assert.Equal(10, RadarToTargetRange)
    End Sub

    <Fact>
    Public Sub TheRadarVariousGivesApertureRangesAndTargetGain()
        Dim F = OpenBy(Of Clc_RadarVarious)(Opened(New Clc_SWB_RadarTools).btn_Various)
        F.ud_Frequency.Value = 3000 : F.ud_Gain.Value = 30 : F.ud_PRF.Value = 1 : F.ud_Range.Value = 150
        F.ud_TXpower.Value = 1000 : F.ud_RCS.Value = 1 : F.ud_MinPower.Value = -100
        Assert.Equal("0.795", F.txt_Aperture.Text)
        Assert.Equal("149.90", F.txt_UnambRange.Text)
        Assert.Equal("0.999", F.txt_PRF.Text)
        Assert.Equal("14.98", F.txt_MaxRange.Text)
        Assert.Equal("31.0", F.txt_TargetGain.Text)
    End Sub

    <Fact>
    Public Sub TheHiddenRCSButtonOpensTheBistaticRCScalculator()
        Dim SWB = Opened(New Clc_SWB_RadarTools)
        Assert.False(SWB.btn_RCScalc.Visible)
        SWB.btn_RCScalc.Visible = True
        Dim F = OpenBy(Of Clc_RCS)(SWB.btn_RCScalc)
        F.ud_TXpower.Value = 100 : F.ud_TXgain.Value = 10 : F.ud_RXgain.Value = 20 : F.ud_Frequency.Value = 1000
        F.ud_RangeTX.Value = 5 : F.ud_RangeRX.Value = 20 : F.ud_RXpower.Value = -80
        ' 1E-11 W * (4*pi)^3 * 5000^2 * 20000^2 / (100 * 10 * 100 * 0.2998^2)
        Assert.Equal("22079.447", F.txt_RCS.Text)
        Assert.Equal("43.4", F.txt_RCSdBsm.Text)
    End Sub

    <Fact>
    Public Sub TheTargetVelocityGivesTheDopplerShift()
        Dim F = OpenBy(Of Clc_RadarTargetVelocity)(Opened(New Clc_SWB_RadarTools).btn_VelocityAndDoppler)
        F.ud_MHz.Value = 1500 : F.ud_Range.Value = 100 : F.ud_FL.Value = 10 : F.ud_Kts.Value = 400
        Assert.Equal("740.80", F.txt_GroundSpeed.Text)
        ' The echo is shifted twice: 2 * 205.78 m/s * 1500 MHz / 3E8 m/s = 2.058 kHz
        Assert.Equal("2.058", F.txt_Doppler.Text)
    End Sub

    <Fact>
    Public Sub TheHiddenPulsedRFbuttonOpensItsForm()
        Dim SWB = Opened(New Clc_SWB_RadarTools)
        Assert.False(SWB.bn_PulsedRF.Visible)
        SWB.bn_PulsedRF.Visible = True
        Dim F = OpenBy(Of PulsedRF)(SWB.bn_PulsedRF)
        Assert.True(F.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
