Public Class AttenuatorsTests
    Implements IDisposable

    <Fact>
    Public Sub TheSwitchboardOpensItsCalculators()
        Dim SWB = Opened(New Clc_SWB_Attenuators)
        Dim F = OpenBy(Of Clc_AttenuationVSWR)(SWB.btn_AttImproveVSWR)
        Assert.True(F.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
