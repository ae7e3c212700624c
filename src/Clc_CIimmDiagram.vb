Public Class Clc_CIimmDiagram

    'Setting top bar color and custom icon
    Private Sub CIimmDiagram_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        ' Replaces the designer icon on load; throws if IconFile cannot be read.
        Me.Icon = New Icon(IconFile)
    End Sub

End Class
