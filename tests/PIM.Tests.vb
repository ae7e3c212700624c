Public Class PIMTests
    Implements IDisposable

    ''' <summary>
    ''' Prepares what the start does (PIM.tmp with the defaults, a licence of 2 PIM channels) and
    ''' opens the PIM analyser's default instance as its launchers do.
    ''' </summary>
    Private Function OpenPIM() As Clc_PIM2400
        PresetPIMtmp()
        PIM_Channels = 2
        Dim PIM = Global.WinRFCalc.My.MyProject.Forms.Clc_PIM2400
        PIM.StartPosition = FormStartPosition.Manual
        PIM.Location = Screen.PrimaryScreen.Bounds.Location + New Point(100, 100)
        Return Opened(PIM)
    End Function

    ''' <summary>Sets TX0, TX1 and the RX channels given (9 MHz wide) and closes with save.</summary>
    Private Sub SetPlan(PIM As Clc_PIM2400, TX0 As Decimal, TX1 As Decimal, ParamArray RX() As Decimal)
        Dim F = OpenBy(Of Clc_PIM2400_Freqs)(PIM.btn_Channels)
        F.ud_TX0.Value = TX0 : F.chk_TX0.Checked = True
        F.ud_TX1.Value = TX1 : F.chk_TX1.Checked = True
        Dim RXud() As NumericUpDown = {F.ud_RX0, F.ud_RX1, F.ud_RX2}
        Dim RXchk() As CheckBox = {F.chk_RX0, F.chk_RX1, F.chk_RX2}
        For n = 0 To RX.Length - 1
            RXud(n).Value = RX(n) : RXchk(n).Checked = True
        Next
        F.btn_Close.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub AThirdOrderProductFallsInAnRXChannel()
        Dim PIM = OpenPIM()
        ' RX2 lies beyond the 2 licensed channels.
        SetPlan(PIM, 935, 940, 930, 900, 925)
        Assert.Equal({"0  " & Chr(9) & "935", "1  " & Chr(9) & "940"}, PIM.lst_TXFreq.Items.Cast(Of String))
        Assert.Equal({"0  " & Chr(9) & "930" & Chr(9) & "9", "1  " & Chr(9) & "900" & Chr(9) & "9"}, PIM.lst_RXFreq.Items.Cast(Of String))
        Assert.False(PIM.btn_Sweep.Enabled)
        PIM.btn_Calculate.PerformClick()
        ' 2*935 - 940 = 930 lies in RX0 (930 +/- 4.5); 2*940 - 935 = 945 and the 5th order
        ' 3*935 - 2*940 = 925 lie outside both listed windows.
        Assert.Equal({"IM3" & Chr(9) & "2xTX0 - 1xTX1" & Chr(9) & "930.00 MHz" & Chr(9) & "0.0 dBm" & Chr(9) & "RX0"}, PIM.lst_PIM.Items.Cast(Of String))
        ' The sweep steps RX0, RX1 and back to RX0 with the next sweep.
        Assert.True(PIM.btn_Sweep.Enabled)
        PIM.btn_Sweep.PerformClick()
        Assert.Equal(1, PIMscan.ScanCurListChannel)
        PIM.btn_Sweep.PerformClick()
        Assert.Equal(0, PIMscan.ScanCurListChannel)
        Assert.Equal(1, PIMscan.SweepNumber)
    End Sub

    <Fact>
    Public Sub APlanWithoutProductsInTheRXChannelsFindsNone()
        Dim PIM = OpenPIM()
        SetPlan(PIM, 935, 940, 1000)
        PIM.btn_Calculate.PerformClick()
        Assert.Empty(PIM.lst_PIM.Items)
        Assert.Equal("0 PIM products in the RX channels", PIM.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Public Sub TheChannelPlanComesBackThroughPIMtmp()
        SetPlan(OpenPIM(), 1805.2D, 1810, 1800.4D)
        CloseAll()
        PS = New PIMsettings
        PIMfileLoaded = False
        Dim PIM = Opened(Global.WinRFCalc.My.MyProject.Forms.Clc_PIM2400)
        Dim F = OpenBy(Of Clc_PIM2400_Freqs)(PIM.btn_Channels)
        Assert.Equal(1805.2D, F.ud_TX0.Value)
        Assert.True(F.chk_TX1.Checked)
        Assert.Equal(1800.4D, F.ud_RX0.Value)
        Assert.True(F.chk_RX0.Checked)
        Assert.False(F.chk_RX1.Checked)
        Assert.Equal("9", F.cbo_BW0.Text)
    End Sub

    <Fact>
    Public Sub AutoFillFillsTheRasterAndRefusesOneOutOfRange()
        Dim PIM = OpenPIM()
        Dim F = OpenBy(Of Clc_PIM2400_Freqs)(PIM.btn_Channels)
        F.cbo_DuplexConfig.SelectedIndex = 0
        F.ud_DuplexOffset.Value = -45
        F.ud_TX0.Value = 935 : F.ud_TX1.Value = 935.2D
        F.btn_AutoFill.PerformClick()
        Assert.Equal(938D, F.ud_TX15.Value)
        Assert.Equal(893D, F.ud_RX15.Value)
        ' A 400 MHz step reaches 935 + 15 * 400 = 6935 MHz, beyond the TX range.
        F.ud_TX1.Value = 1335
        F.btn_AutoFill.PerformClick()
        Assert.Equal("Auto fill: channel 13 falls outside the frequency range", F.ToolStripStatusLabel2.Text)
        Assert.Equal(938D, F.ud_TX15.Value)
    End Sub

    <Fact>
    Public Sub TheColumnButtonsActOnWholeColumns()
        Dim F = OpenBy(Of Clc_PIM2400_Freqs)(OpenPIM().btn_Channels)
        F.btn_AllTXon.PerformClick()
        Assert.True(PS.TX15En)
        Assert.Equal(Color.LightGreen, F.btn_AllTXon.BackColor)
        F.chk_TX7.Checked = False
        Assert.Equal(Color.LightGray, F.btn_AllTXon.BackColor)
        F.btn_AllRWon.PerformClick()
        Assert.True(PS.RW12En)
        F.ud_RX3.Value = 1800
        F.btn_ClearAll.PerformClick()
        Assert.False(PS.TX15En Or PS.RW12En)
        Assert.Equal(0!, PS.RX3)
        Assert.Equal(200!, PS.TX0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
