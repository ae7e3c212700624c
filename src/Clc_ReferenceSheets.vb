''' <summary>
''' Controls and layout are set in this class's designer partial.
''' </summary>
Public Class Clc_ReferenceSheets

End Class
