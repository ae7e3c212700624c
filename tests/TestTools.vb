Imports System.Reflection

''' <summary>Opens forms the way the program does, for the tests.</summary>
Public Module TestTools

    ''' <summary>Shows the form (its Load runs) and makes it the active one, as a user works in it.</summary>
    Public Function Opened(Of T As Form)(F As T) As T
        F.Show()
        Focus(F)
        Return F
    End Function

    ''' <summary>Activates the button's form and clicks the button, as a user does, and returns the form of type T that it opened.</summary>
    Public Function OpenBy(Of T As Form)(Button As Button) As T
        Focus(Button.FindForm())
        Button.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>The same for a menu item: activates its form, clicks the item, returns the form it opened.</summary>
    Public Function OpenBy(Of T As Form)(Item As ToolStripItem) As T
        Dim Owner As ToolStrip = Item.Owner
        Do While TypeOf Owner Is ToolStripDropDown
            Owner = CType(Owner, ToolStripDropDown).OwnerItem.Owner
        Loop
        Focus(Owner.FindForm())
        Item.PerformClick()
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

    ''' <summary>Closes every open form, so that the next test starts from none (Mono does not close a disabled one).</summary>
    Public Sub CloseAll()
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            F.Enabled = True
            F.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Runs the action, closing each message box it shows; returns their captions.</summary>
    Public Function MessageCaptions(Action As Action) As List(Of String)
        Dim Captions As New List(Of String)
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               For Each F In Application.OpenForms.Cast(Of Form).ToList()
                                   If F.GetType().Name = "MessageBoxForm" Then Captions.Add(F.Text) : F.Close()
                               Next
                           End Sub
        T.Start()
        Action()
        T.Stop()
        Return Captions
    End Function

    ''' <summary>Moves the scroll bar as a user drags it: the value, then its Scroll event.</summary>
    Public Sub ScrollTo(Bar As ScrollBar, Value As Integer)
        Bar.Value = Value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Bar, {New ScrollEventArgs(ScrollEventType.EndScroll, Value)})
    End Sub

End Module
