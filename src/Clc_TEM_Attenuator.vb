''' <summary>
''' Declares a public class with no fields, methods or state of its own.
''' </summary>
Public Class Clc_TEM_Attenuator
End Class
