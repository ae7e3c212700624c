''' <summary>
''' Form class whose Load event handler is empty, so loading adds no behaviour.
''' </summary>
Public Class A_Form23_2_3
    Private Sub A_Form2000_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
