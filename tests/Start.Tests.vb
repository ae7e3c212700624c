<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub ACalculatorOpensWithItsIconAndReportsItsOpening()
        Dim MsgFile As String = MyRootDirectory & "\WinRFCalc\Settings\Msg.txt"
        If IO.File.Exists(MsgFile) Then IO.File.Delete(MsgFile)
        Using F As New Clc_Friis
            F.Show()
            Application.DoEvents()
            Assert.Equal(16, F.Icon.Width)
            Assert.Contains("[OF]::" & MyRandomNumber & ";Clc_Friis*[/OF]", IO.File.ReadAllText(MsgFile))
        End Using
    End Sub

    <Fact>
    Public Sub TheFeedbackMenuOpensTheWebPageInTheBrowserWindow()
        InternetIsOn = True
        Dim F = OpenBy(Of WebSite)(Opened(New Clc_SWB_Attenuators).FeedbackToolStripMenuItem)
        Assert.Equal(New Uri("https://vendor-site.example/Contact/"), F.WebView21.Source)
    End Sub

End Class
