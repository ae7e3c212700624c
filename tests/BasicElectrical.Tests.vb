Public Class BasicElectricalTests
    Implements IDisposable

    <Fact>
    Public Sub ParallelResistorsAndSeriesCapacitorsCombine()
        Dim SWB = Opened(New Clc_SWB_BasicElectrical)
        Dim F = OpenBy(Of Clc_Rpar_Cser)(SWB.btn_RparCser)
        F.txt_Values.Text = "100" & vbCrLf & "100"
        Assert.Equal("50.000 Ohm", F.txt_Result.Text)
        F.radio_Cser.Checked = True
        F.txt_Values.Text = "10" & vbCrLf & "10" & vbCrLf & "5"
        Assert.Equal("2.500 pF", F.txt_Result.Text)
    End Sub

    <Fact>
    Public Sub AValueThatIsNoPositiveNumberIsRefused()
        Dim SWB = Opened(New Clc_SWB_BasicElectrical)
        Dim F = OpenBy(Of Clc_Rpar_Cser)(SWB.btn_RparCser)
        F.txt_Values.Text = "100" & vbCrLf & "abc"
        Assert.Equal("Only positive numbers please", F.txt_Result.Text)
        F.txt_Values.Text = "100" & vbCrLf & "-100"
        Assert.Equal("Only positive numbers please", F.txt_Result.Text)
    End Sub

    <Fact>
    Public Sub PowerFactorOfAResistorAndACoil()
        Dim SWB = Opened(New Clc_SWB_BasicElectrical)
        Dim F = OpenBy(Of Clc_VolPowCur)(SWB.btn_VIP)
        ' 240 V on 40 ohm: 6 A, 1440 W; 0.015 H at 50 Hz: 4.71 ohm.
        Assert.Equal("6.000", F.txt_Ires.Text)
        Assert.Equal("1440.00", F.txt_RealPower.Text)
        Assert.Equal("4.71", F.txt_XL.Text)
        Assert.Equal("H", F.Label19.Text)
        F.ud_Resistor.Value = 60
        Assert.Equal("4.000", F.txt_Ires.Text)
        Assert.Equal("960.00", F.txt_RealPower.Text)
    End Sub

    <Fact>
    Public Sub TheComposedResistorIsTheParallelValueOfAllPieces()
        Dim SWB = Opened(New Clc_SWB_BasicElectrical)
        Dim F = OpenBy(Of Clc_Compose_Resistor)(SWB.btn_ComposeR)
        ' 2 x 100 ohm and 1 x 10 ohm: 1 / (2/100 + 1/10) = 8.333 ohm; 10.5 ohm from E48 in place of 10: 8.678 ohm.
        F.ComboBox24.SelectedItem = "E12"
        F.cbo_E12_A.SelectedItem = "100"
        F.NumericUpDown23.Value = 2
        F.ComboBox23.SelectedItem = "E24"
        F.ComboBox15.SelectedItem = "10"
        Assert.Equal("8.333", F.TextBox1.Text)
        F.ComboBox23.SelectedItem = "E48"
        F.ComboBox15.SelectedItem = "10.5"
        Assert.Equal("8.678", F.TextBox1.Text)
        ' A typed value counts as a chosen one: 50 ohm in place of 10.5 gives 1 / (2/100 + 1/50) = 25 ohm.
        F.ComboBox15.Text = "50"
        Assert.Equal("25.000", F.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TheSwitchboardsCloseFromTheirExitItem()
        Dim Basic = Opened(New Clc_SWB_BasicElectrical)
        Dim Att = Opened(New Clc_SWB_Attenuators)
        Dim Units = Opened(New Clc_SWB_UnitConversions)
        Basic.ExitToolStripMenuItem.PerformClick()
        Att.ExitToolStripMenuItem.PerformClick()
        Units.ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.True(Basic.IsDisposed And Att.IsDisposed And Units.IsDisposed)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
