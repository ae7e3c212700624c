Public Class MixerSpursTests
    Implements IDisposable

    ''' <summary>The mixer-spur tool as the main window opens it: its default instance.</summary>
    Private Function OpenedMixer() As Clc_MixerSpurs
        Log.Text = ""
        Return Opened(WinRFCalc.My.MyProject.Forms.Clc_MixerSpurs)
    End Function

    Private ReadOnly Property Log As TextBox
        Get
            Return WinRFCalc.My.MyProject.Forms.Logging.Txt_log1
        End Get
    End Property

    ''' <summary>Types the frequency plan into the stage and leaves the boxes, as a user does.</summary>
    Private Sub EnterPlan(F As Clc_MixerSpurs, RFlow As String, RFhi As String, LOlow As String, LOhi As String, Optional IFcentre As String = "1100")
        F.Txt_RFlow.Text = RFlow
        F.Txt_RFHi.Text = RFhi
        F.Txt_LOlow.Text = LOlow
        F.Txt_LOHi.Text = LOhi
        F.Txt_IFlow.Text = "400"
        F.Txt_IFHi.Text = "1200"
        F.Txt_ActualIF.Text = IFcentre
        F.Txt_IFBW.Text = "20"
        F.ValidateChildren()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TheFirstStageFindsTheProductsAndCountsThoseInTheIFBand()
        Dim F = OpenedMixer()
        ' RF 900, LO 2000, IF 1100 +/- 10: only the wanted 1 x 1 difference lies in the band.
        EnterPlan(F, "900", "1000", "2000", "2100")
        Assert.Equal(2900.0, MixedAddMatrix1(1, 1))
        Assert.Equal(1100.0, MixedSubMatrix1(1, 1))
        Assert.Equal(200.0, MixedSubMatrix1(1, 2))      ' 2 x 900 against 2000
        Assert.Equal(1300.0, MixedSubMatrix1(2, 3))     ' 3 x 900 against 2 x 2000
        Assert.Equal(-26.0, IMmatrix1(1, 1))            ' -20 dBm less the 6 dB conversion loss
        Assert.Equal(-66.0, IMmatrix1(1, 2))            ' and 10 dB per order, 30 dB for the RF drive
        Assert.Equal(1, F.InBandCount)
        ' RF 1000, LO 1500: the 2 x RF - LO spur falls on the wanted 500 MHz IF.
        EnterPlan(F, "1000", "1100", "1500", "1600", "500")
        Assert.Equal(500.0, MixedSubMatrix1(1, 1))
        Assert.Equal(500.0, MixedSubMatrix1(1, 2))
        Assert.Equal(2, F.InBandCount)
        Assert.Contains("More than one signal in the IF band!", Log.Text)
    End Sub

    <Fact>
    Public Sub TheSpursListShowsTheProductsOfTheFirstStage()
        Dim F = OpenedMixer()
        EnterPlan(F, "900", "1000", "2000", "2100")
        Dim L = OpenBy(Of SpursList1)(F.SpursListToolStripMenuItem)
        Assert.Contains("LO fundamental  2000 @ -30 dBm", L.RTB1.Text)
        Assert.Contains("LSB -1 x RF, 1 x LO : 1100 MHz, -26dBm", L.RTB1.Text)
        Assert.Contains("USB  2 x RF, 1 x LO : 3800 MHz, -66dBm", L.RTB1.Text)
    End Sub

    <Fact>
    Public Sub TheIFSettingsAreSavedAndReadBack()
        Dim F = OpenedMixer()
        EnterPlan(F, "900", "1000", "2000", "2100")
        Dim S = OpenBy(Of Clc_IFSettingsForm)(F.IFSettingsToolStripMenuItem)
        S.Txt_IF1cf.Text = "1100"
        S.Txt_IF1passbw.Text = "20"
        S.Txt_IF2cf.Text = "100"
        S.Txt_IF2passbw.Text = "10"
        S.Button1.PerformClick()
        Application.DoEvents()
        S = OpenBy(Of Clc_IFSettingsForm)(F.IFSettingsToolStripMenuItem)
        Assert.Equal("1100", S.Txt_IF1cf.Text)
        Assert.Equal("20", S.Txt_IF1passbw.Text)
        Assert.Equal({"100", "10"}, {S.Txt_IF2cf.Text, S.Txt_IF2passbw.Text})
        Assert.True(S.Group_IF1.Enabled)
        ' A settings folder that cannot be written is reported, not passed over.
        Dim Saved = GlobalsMixerSpurs.MyWorkingDir
        GlobalsMixerSpurs.MyWorkingDir = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N"))
        Try
            Assert.Single(MessageCaptions(Sub() S.Button1.PerformClick()))
        Finally
            GlobalsMixerSpurs.MyWorkingDir = Saved
        End Try
    End Sub

    <Fact>
    Public Sub AStageHandsItsProductToTheNext()
        Dim F = OpenedMixer()
        Dim C2 = OpenBy(Of Conversion2)(F.Conversion2ToolStripMenuItem)
        EnterPlan(F, "900", "1000", "2000", "2100")
        Assert.Equal("1100", C2.Txt_ActualRF.Text)
        ' Conversion2 mixes it with its own LO into matrix set 2.
        C2.Txt_LOlow.Text = "1000"
        C2.Txt_LOHi.Text = "1010"
        C2.ValidateChildren()
        Application.DoEvents()
        Assert.Equal(100.0, MixedSubMatrix2(1, 1))
        Assert.Equal(2100.0, MixedAddMatrix2(1, 1))
        ' and hands its 100 MHz product, inside its own IF band, on to Conversion3.
        Dim C3 = OpenBy(Of Conversion3)(F.Conversion3ToolStripMenuItem)
        C2.Txt_IFlow.Text = "50"
        C2.Txt_IFHi.Text = "200"
        C2.Txt_ActualIF.Text = "100"
        C2.Txt_IFBW.Text = "20"
        C2.ValidateChildren()
        Application.DoEvents()
        Assert.Equal("100", C3.Txt_ActualRF.Text)
        ' With the first LO coupled to Conversion3, LO 2000 + 100·20/100 = 2020 there, mixed with its 100 MHz: 2120.
        OpenBy(Of LOcoupling)(F.LOcouplingToolStripMenuItem).Combo_LOconv1Controls.Text = "conversion3"
        ScrollTo(F.Scrl_LO, 20)
        Assert.Equal("2020", C3.Txt_ActualLO.Text)
        Assert.Equal(2120.0, MixedAddMatrix3(1, 1))
    End Sub

    <Fact>
    Public Sub ASweepWindowOpenedAgainStepsTheLOOfEveryOpenStage()
        Dim F = OpenedMixer()
        Dim C3 = OpenBy(Of Conversion3)(F.Conversion3ToolStripMenuItem)
        Dim C4 = OpenBy(Of Conversion4)(F.Conversion4ToolStripMenuItem)
        EnterPlan(F, "900", "1000", "2000", "2100")
        C3.Txt_LOlow.Text = "1000" : C3.Txt_LOHi.Text = "1010" : C3.ValidateChildren()
        C4.Txt_LOlow.Text = "500" : C4.Txt_LOHi.Text = "600" : C4.ValidateChildren()
        OpenBy(Of Sweep)(F.SweepToolStripMenuItem).Close()
        OpenBy(Of Sweep)(F.SweepToolStripMenuItem).Btn_SingleSweep.PerformClick()
        Assert.Equal({"2100", "1010", "600"}, {F.Txt_ActualLO.Text, C3.Txt_ActualLO.Text, C4.Txt_ActualLO.Text})
    End Sub

    <Fact>
    Public Sub AnLORangeThatEndsBelowItsStartIsRefused()
        Dim F = OpenedMixer()
        EnterPlan(F, "900", "1000", "2000", "1900")
        Assert.Equal("", F.Txt_LOHi.Text)
        Assert.Contains("Hi-End LO range is lower than the Low-End", Log.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        LO_conv1_controls = "none"
        CloseAll()
    End Sub
End Class
