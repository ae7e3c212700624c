''' <summary>Opens forms the way the program does, for the tests.</summary>
Public Module TestTools

    ''' <summary>Shows the form (its Load runs) and lets it paint.</summary>
    Public Function Opened(Of T As Form)(F As T) As T
        F.Show()
        Application.DoEvents()
        Return F
    End Function

    ''' <summary>Activates the button's form and clicks the button, as a user does, and returns the form of type T that it opened.</summary>
    Public Function OpenBy(Of T As Form)(Button As Button) As T
        Focus(Button.FindForm())
        Button.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Activates the form and waits until the window manager has made it the active one.</summary>
    Public Sub Focus(F As Form)
        F.Activate()
        For I = 1 To 200
            Application.DoEvents()
            If Form.ActiveForm Is F Then Exit Sub
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Closes every open form, so that the next test starts from none.</summary>
    Public Sub CloseAll()
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            F.Close()
        Next
        Application.DoEvents()
    End Sub

End Module
