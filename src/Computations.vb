''' <summary>The main window's calculation object; it holds no members of its own yet.</summary>
Public Class Computations
End Class
