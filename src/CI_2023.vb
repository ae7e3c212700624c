''' <summary>
''' Declares an empty class that has no members or behavior.
''' </summary>
Public Class CI_2023
End Class
