''' <summary>
''' Declares the ProgressForm class, which defines no fields, methods or event handlers of its own.
''' </summary>
Public Class ProgressForm

End Class
