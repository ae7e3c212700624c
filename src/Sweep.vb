Public Class Sweep

    Private Sub Sweep_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Make changes to the top stripe color and application icon//
        '/////////////////////////////////////////////////////////////
        Me.pict_TopBar.BackColor = WinRFCalc.Globals.TopBarColor
        ' Replaces the designer's embedded icon; a missing or invalid icon file makes Load throw.
        Me.Icon = New Icon(WinRFCalc.Globals.IconFile)
        ' The conversion stages that are open join this Sweep window (Conversion2 is a Clc_MixerSpurs).
        For Each F In Application.OpenForms.OfType(Of Clc_MixerSpurs) : F.SweepHandlers() : Next
        For Each F In Application.OpenForms.OfType(Of Conversion3) : F.SweepHandlers() : Next
        For Each F In Application.OpenForms.OfType(Of Conversion4) : F.SweepHandlers() : Next
    End Sub

    ''' <summary>
    ''' Joins a conversion stage to this window: its handlers of the sweep check boxes and buttons.
    ''' Each Sweep window opened anew has controls of its own: its Load joins every open stage, and
    ''' a stage's Load joins it while it is open. Single Sweep is enabled once the stage has its LO range.
    ''' </summary>
    Friend Sub Join(SwpRF As EventHandler, SwpLO As EventHandler, Buttons As EventHandler, LOrange As Boolean)
        AddHandler Chk_SwpRF.CheckedChanged, SwpRF
        AddHandler Chk_SwpLO.CheckedChanged, SwpLO
        AddHandler Btn_FillMatrix.Click, Buttons
        AddHandler Btn_ShwMatrix.Click, Buttons
        AddHandler Btn_SingleSweep.Click, Buttons
        If LOrange Then Btn_SingleSweep.Enabled = True
    End Sub
End Class
