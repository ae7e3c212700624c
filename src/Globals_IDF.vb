' Process-wide state used by code under the IDF names: design inputs, six working arrays, one
' ZedGraph PointPairList and pixel and box dimensions for drawing. Nothing is reset between runs,
' so each calculation overwrites the values left by the previous one.
Imports ZedGraph

Module Globals_IDF



    Public elements As Integer
    Public ripple As Double
    Public FZGC As Double
    Public BWMC As Double
    Public R As Double
    Public H As Double
    Public D As Double
    Public NFR As Integer
    Public STP As Double
    Public Fstart As Double
    Public Fstop As Double
    Public SizeUnitCM As Boolean

    ''' <summary>
    ''' A fixed upper bound of 200 gives indices 0 to 200; an elements count needing a higher index
    ''' would run past these arrays.
    ''' </summary>
    Public G(200) As Double
    Public C(200) As Double
    Public RK(200) As Double
    Public AK(200) As Double
    Public A(200) As Double
    Public B(200) As Double
    Public FilterPPList As New PointPairList()


    Public DrawBorderH As Integer

    Public DrawBorderV As Integer = 50
    Public Pixels_IntH As Integer
    Public Pixels_IntV As Integer
    Public PPIH As Double
    Public PPIV As Double

    Public L_interior_elem As Double
    Public L_end_elem As Double
    Public Hbox As Double
    Public Wbox As Double
    Public Tbox As Double
    Public CaseBodyThinkness As Integer = 10
    Public ResonatorPositionData() As Double
    Public ResonatorDiam As Double
    Public ResonatorOrientation As String = "U" ' U= upright, D =downward
    Public InnerLTop As Point
    Public InnerLBottom As Point
    Public InnerRTop As Point
    Public InnerRBottom As Point
End Module
