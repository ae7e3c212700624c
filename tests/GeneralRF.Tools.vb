Imports System.Reflection

''' <summary>Steps of a user for the General RF and Antennas tests.</summary>
Friend Module GeneralRFTools

    ''' <summary>Activates the form and waits until the window manager has made it the active one.</summary>
    Friend Sub Focus(F As Form)
        F.Activate()
        For I = 1 To 100
            Application.DoEvents()
            If Form.ActiveForm Is F Then Exit Sub
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>OpenBy once the button's form is the active window, as it is when a user clicks.</summary>
    Friend Function OpenWhenActive(Of T As Form)(Button As Button) As T
        Focus(Button.FindForm())
        Return OpenBy(Of T)(Button)
    End Function

    ''' <summary>Moves the scroll bar as a user drags it: the value, then its Scroll event.</summary>
    Friend Sub ScrollTo(Bar As ScrollBar, Value As Integer)
        Bar.Value = Value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Bar, {New ScrollEventArgs(ScrollEventType.EndScroll, Value)})
    End Sub

End Module
