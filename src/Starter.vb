''' <summary>
''' Once shown, it pauses about five seconds, opens Clc_SWB_RFtoolbox, pauses again, then closes
''' itself.
''' </summary>
Public Class Starter

    Private Sub Starter_Load(sender As Object, e As EventArgs) Handles MyBase.Shown
        Debug.Print("Starter loaded, open WinRFCalc")
        wait(5)
        Clc_SWB_RFtoolbox.Show()
        wait(5)
        Me.Close()
        Debug.Print("Starter closed")
    End Sub

    Private Sub wait(ByVal seconds As Integer)
        ' Runs seconds*100+1 ten-millisecond sleeps, pumping messages so the form stays
        ' responsive.
        For i As Integer = 0 To seconds * 100
            System.Threading.Thread.Sleep(10)
            Application.DoEvents()
        Next
    End Sub

End Class
