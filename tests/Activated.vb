''' <summary>For the tests of issue 7's switchboards.</summary>
Public Module Activated

    ''' <summary>Shows the form and waits (at most 5 s) until the window manager has made it the
    ''' active form, as it is when a user works in it: its openers place windows by
    ''' Form.ActiveForm, which a busy window manager sets only after a while.</summary>
    Public Function Active(Of T As Form)(F As T) As T
        Opened(F)
        Dim Deadline As Date = Now.AddSeconds(5)
        Do While Form.ActiveForm IsNot F AndAlso Now < Deadline
            F.Activate()
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Loop
        Return F
    End Function

End Module
