''' <summary>
''' Declares the Form1 class with an empty body, adding no members.
''' </summary>
Public Class Form1
End Class
