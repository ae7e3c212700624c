''' <summary>
''' A form whose Load handler is empty, so loading adds nothing.
''' </summary>
Public Class A_Form24_0_3

    Private Sub A_Form2000_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
