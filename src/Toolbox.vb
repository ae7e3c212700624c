''' <summary>
''' Calculation tools of the mixer-spur stages.
''' </summary>
Public Class Toolbox

    ''' <summary>
    ''' Level in dB (0 or below), relative to the RF input, of the RFharmonic x LOharmonic mixer
    ''' product. A plain model, not a measured table: the fundamental (1,1) comes out at the
    ''' conversion loss MixerIL; every order above the fundamental costs 10 dB more; and each RF
    ''' harmonic above the first falls a further dB for every dB the RF drive lies below the LO
    ''' drive (the m x n product moves m dB for each dB of RF level). E.g. RF -20 dBm, LO 10 dBm,
    ''' MixerIL 6: (1,1) -6, (2,1) -6 - 10 - 30 = -46, (1,2) -16.
    ''' </summary>
    Public Function SpurSuppression(RFdbm As Double, LOdbm As Double, RFharmonic As Integer, LOharmonic As Integer) As Double
        SpurSuppression = -MixerIL - 10 * (RFharmonic + LOharmonic - 2) - (RFharmonic - 1) * Math.Max(LOdbm - RFdbm, 0)
    End Function

End Class
