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

    ''' <summary>Runs the action, handing each open form to Answer every 100 ms, as a user at the screen answers the boxes it shows.</summary>
    Private Sub WhileAnswering(Answer As Action(Of Form), Action As Action)
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub() Application.OpenForms.Cast(Of Form).ToList().ForEach(Answer)
        T.Start()
        Action()
        T.Stop()
    End Sub

    ''' <summary>Runs the action, closing each message box it shows; returns their captions.</summary>
    Public Function MessageCaptions(Action As Action) As List(Of String)
        Dim Captions As New List(Of String)
        WhileAnswering(Sub(F)
                           If F.GetType().Name = "MessageBoxForm" Then Captions.Add(F.Text) : F.Close()
                       End Sub, Action)
        Return Captions
    End Function

    ''' <summary>
    ''' Leaves the settings folder and PIM.tmp as the program's start does (the start-up defaults),
    ''' for the next PIM tool that opens to read afresh; a test that opens the PIM tool calls it first.
    ''' </summary>
    Public Sub PresetPIMtmp()
        CheckExist_SettingsDir()
        PS = New PIMsettings With {.TX0 = 250, .TX1 = 250, .TX2 = 250, .TX3 = 250, .TX4 = 250, .TX5 = 250, .TX6 = 250, .TX7 = 250,
            .TX8 = 250, .TX9 = 250, .TX10 = 250, .TX11 = 250, .TX12 = 250, .TX13 = 250, .TX14 = 250, .TX15 = 250,
            .BW0 = 9, .BW1 = 9, .BW2 = 9, .BW3 = 9, .BW4 = 9, .BW5 = 9, .BW6 = 9, .BW7 = 9,
            .BW8 = 9, .BW9 = 9, .BW10 = 9, .BW11 = 9, .BW12 = 9, .BW13 = 9, .BW14 = 9, .BW15 = 9}
        PIMtmpWrite()
        PS = New PIMsettings
        PIMfileLoaded = False
    End Sub

    ''' <summary>Runs the action, answering each input box it shows (a dialog with a text box) with the next answer, OK.</summary>
    Public Sub Answering(Answers As String(), Action As Action)
        Dim Queue As New Queue(Of String)(Answers)
        WhileAnswering(Sub(F)
                           Dim Box = F.Controls.OfType(Of TextBox).FirstOrDefault()
                           If F.Modal AndAlso Box IsNot Nothing AndAlso Queue.Count > 0 Then Box.Text = Queue.Dequeue() : F.DialogResult = DialogResult.OK
                       End Sub, Action)
    End Sub

    ''' <summary>Runs the action, answering the file dialog it shows as a user does: the path typed as the file name, then Open or Save.</summary>
    Public Sub ChoosingFile(Path As String, Action As Action)
        WhileAnswering(Sub(F)
                           If Not F.Modal Then Return
                           F.Controls.OfType(Of ComboBox).First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown).Text = Path
                           CType(F.AcceptButton, Button).PerformClick()
                       End Sub, Action)
    End Sub

    ''' <summary>Runs the action, cancelling each dialog it shows, as a user does.</summary>
    Public Sub Cancelling(Action As Action)
        WhileAnswering(Sub(F)
                           If F.Modal Then F.DialogResult = DialogResult.Cancel
                       End Sub, Action)
    End Sub

    ''' <summary>Moves the scroll bar as a user drags it: the value, then its Scroll event.</summary>
    Public Sub ScrollTo(Bar As ScrollBar, Value As Integer)
        Bar.Value = Value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Bar, {New ScrollEventArgs(ScrollEventType.EndScroll, Value)})
    End Sub

End Module
