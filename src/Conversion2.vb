''' <summary>
''' The second conversion stage: the first stage with matrix set 2, handing its product on to
''' Conversion3.
''' </summary>
Public Class Conversion2
    Inherits Clc_MixerSpurs

    Protected Overrides ReadOnly Property Stage As Integer
        Get
            Return 2
        End Get
    End Property

End Class
