''' <summary>
''' Closes the form after its timer counts a progress bar down from 100 to 1, or sooner when
''' Continue is clicked.
''' </summary>
Public Class StartSteps

    Private Sub btn_Continue_Click(sender As Object, e As EventArgs) Handles btn_Continue.Click
        Me.Close()
    End Sub

    Private Sub StartSteps_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PB_Close.Value = 100
        Timer_Close.Enabled = True
    End Sub

    Private Sub Timer_Close_Tick(sender As Object, e As EventArgs) Handles Timer_Close.Tick
        PB_Close.Value = PB_Close.Value - 1
        ' Close happens on the 99th tick after load, because the count starts at 100.
        If PB_Close.Value = 1 Then Me.Close()
    End Sub
End Class
