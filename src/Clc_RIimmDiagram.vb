Public Class Clc_RIimmDiagram

    'Setting top bar color and custom icon
    Private Sub RIimmDiagram_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        ' Sets the icon on load; throws if IconFile cannot be read.
        Me.Icon = New Icon(IconFile)
    End Sub

End Class
