Public Class Sweep

    Private Sub Sweep_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Make changes to the top stripe color and application icon//
        '/////////////////////////////////////////////////////////////
        Me.pict_TopBar.BackColor = WinRFCalc.Globals.TopBarColor
        ' Replaces the designer's embedded icon; a missing or invalid icon file makes Load throw.
        Me.Icon = New Icon(WinRFCalc.Globals.IconFile)
    End Sub
End Class
