Public Class CalculatorsOverviewTests
    Implements IDisposable

    Private Sub DoubleClick(F As Calculators_Overview, Name As String)
        F.Calculators_List.SelectedItem = Name
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(F.Calculators_List, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TheListOpensACalculatorByDoubleClick()
        Dim F = Opened(New Calculators_Overview)
        Assert.Contains("Clc_Rpar_Cser", F.Calculators_List.Items.Cast(Of String))
        Assert.DoesNotContain("Calculators_Overview", F.Calculators_List.Items.Cast(Of String))
        DoubleClick(F, "Clc_Rpar_Cser")
        Assert.True(Application.OpenForms.OfType(Of Clc_Rpar_Cser)().Single().Visible)
    End Sub

    <Fact>
    Public Sub EveryListedCalculatorOpens()
        PresetPIMtmp()
        Dim F = Opened(New Calculators_Overview)
        Dim Failed As New List(Of String)
        Dim Name As String = ""
        ' Mono hands an exception in a form's Load to Application.ThreadException.
        Dim Handler As Threading.ThreadExceptionEventHandler = Sub(s, e) Failed.Add(Name & ": " & e.Exception.Message)
        AddHandler Application.ThreadException, Handler
        ' A dialog that a form opens on its own (a message box) is closed and counted as a failure,
        ' so that the run goes on.
        Dim Guard As New Timer With {.Interval = 300}
        AddHandler Guard.Tick, Sub()
                                   For Each Dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(D) D.Modal).ToList()
                                       Failed.Add(Name & ": opened the dialog " & Dialog.Text)
                                       Dialog.Close()
                                   Next
                               End Sub
        Guard.Start()
        ' The main window is listed too; it runs the start-up and licence checks, which end the
        ' program when the licence is refused, so it is left out here.
        For Each Name In F.Calculators_List.Items.Cast(Of String).Where(Function(N) N <> "Clc_SWB_RFtoolbox").ToList()
            Try
                DoubleClick(F, Name)
            Catch ex As Exception
                Failed.Add(Name & ": " & If(ex.InnerException, ex).Message)
            End Try
            For Each Other As Form In Application.OpenForms.Cast(Of Form).ToList()
                If Other IsNot F Then Other.Close()
            Next
            Application.DoEvents()
        Next
        Guard.Dispose()
        RemoveHandler Application.ThreadException, Handler
        Assert.True(Failed.Count = 0, String.Join(vbLf, Failed))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        ' Lets the window manager settle after so many windows, so that the next test finds an
        ' active form.
        For i = 1 To 40
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Next
    End Sub
End Class
