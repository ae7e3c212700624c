Public Class UnitConversionsTests
    Implements IDisposable

    ''' <summary>Clicks the text box as a user does, which makes it the input field.</summary>
    Private Sub ClickOn(Box As TextBox)
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(Box, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    <Fact>
    Public Sub MilliwattsToDecibels()
        Dim SWB = Opened(New Clc_SWB_UnitConversions)
        Dim F = OpenBy(Of Clc_UnitConvPower)(SWB.btn_PowerUnits)
        ClickOn(F.txt_mW)
        ' 1 mW = 0 dBm = 0.2236 V = 107 dBuV at 50 ohm.
        F.txt_mW.Text = "1"
        Assert.Equal("0", F.txt_dBm.Text)
        Assert.Equal("0.001", F.txt_W.Text)
        Assert.Equal("106.99", F.txt_dBuV.Text)
        F.txt_mW.Text = "1000"
        Assert.Equal("30", F.txt_dBm.Text)
        Assert.Equal("1", F.txt_W.Text)
        ' -40 dBm is 0.1 uW, which shows as 0 mW; at 75 ohm it is still 2.74 mV, 68.75 dBuV.
        ClickOn(F.txt_dBm)
        F.txt_dBm.Text = "-40"
        F.ud_Impedance.Value = 75
        Assert.Equal("2.74", F.txt_mV.Text)
        Assert.Equal("68.75", F.txt_dBuV.Text)
    End Sub

    <Fact>
    Public Sub LettersAndNegativePowersAreRefused()
        Dim SWB = Opened(New Clc_SWB_UnitConversions)
        Dim F = OpenBy(Of Clc_UnitConvPower)(SWB.btn_PowerUnits)
        ClickOn(F.txt_mW)
        F.txt_mW.Text = "1x"
        Assert.Equal("Only numbers please in mW", F.lbl_Warning.Text)
        Assert.Equal("", F.txt_dBm.Text)
        F.txt_mW.Text = "-"
        Assert.Equal("No negative numbers for mW", F.lbl_Warning.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
