Imports System.Reflection

''' <summary>
''' The main window and its start-up. Without a settings file the start-up is a first run and stops
''' at Welcome; a known user would go on to the licence check, which here ends in code 400 with a
''' modal message and End, so that check is tested on its deciding step.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private Shared Function FirstRun() As Clc_SWB_RFtoolbox
        If IO.File.Exists(RFTfileName) Then IO.File.Delete(RFTfileName)
        Return Opened(New Clc_SWB_RFtoolbox)
    End Function

    ' A main window past its first-run start-up, with Welcome closed (closing its start-code page closes it).
    Private Shared Function MainWindow() As Clc_SWB_RFtoolbox
        Dim F = FirstRun()
        LeaveWelcome()
        Application.OpenForms.OfType(Of WebBrowser_StartRequest)().Single().Close()
        Application.DoEvents()
        Return F
    End Function

    ' Welcome checks the e-mail address whenever the focus leaves it, under Mono also when it
    ' closes, and shows a modal message for a wrong one: give it a right one before it closes.
    Private Shared Sub LeaveWelcome()
        For Each W In Application.OpenForms.OfType(Of Welcome)()
            W.txt_email.Text = "ann@mail.example"
        Next
    End Sub

    ' The window manager hands the focus on a moment after a form opens: the launchers read
    ' Form.ActiveForm, so wait until F holds it for a while.
    Private Shared Function Active(Of T As Form)(F As T) As T
        Dim Until = Now.AddSeconds(5)
        Dim Held As Integer = 0
        Do
            If Form.ActiveForm Is F Then Held += 1 Else F.Activate() : Held = 0
            Threading.Thread.Sleep(20)
            Application.DoEvents()
        Loop Until Held = 5 Or Now > Until
        Return F
    End Function

    Private Shared Function MenuOpens(Of T As Form)(F As Form, Item As ToolStripMenuItem) As T
        Active(F)
        Item.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    <Fact>
    Public Sub StarterOpensTheMainWindowAndListsTheStartUpSteps()
        If IO.File.Exists(RFTfileName) Then IO.File.Delete(RFTfileName)
        Opened(New Starter)
        Assert.True(Application.OpenForms.OfType(Of Clc_SWB_RFtoolbox)().Single().Visible)
        Assert.Empty(Application.OpenForms.OfType(Of Starter)())
        Dim Steps = Application.OpenForms.OfType(Of StartSteps)().Single().ListBox.Items.Cast(Of String)().ToList()
        Assert.Contains(Steps, Function(S) S.EndsWith("Directories checked and confirmed"))
        Assert.Contains(Steps, Function(S) S.EndsWith("Device is connected to INTERNET"))
        Assert.Contains(Steps, Function(S) S.EndsWith("First start of WinRFCalc, please enter your details"))
    End Sub

    <Fact>
    Public Sub AFirstRunTakesTheUsersDetailsInWelcomeAndOpensTheLicenseRequest()
        FirstRun()
        Dim W = Application.OpenForms.OfType(Of Welcome)().Single()
        ' The start-code page drives Welcome's OK once it has loaded.
        Assert.Equal("Request your start code", W.btn_OK.Text)
        W.txt_name.Text = "Ann"
        W.txt_lastname.Text = "Bell"
        W.txt_email.Text = "ann@mail.example"
        W.cbo_HowFound.SelectedIndex = 0
        W.chk_Trial.Checked = True
        Dim Upgrade = OpenBy(Of Clc_Pro_Upgrade)(W.btn_OK)
        Assert.True(Upgrade.Visible)
        Assert.Equal(CLng(MyRandomNumber), ProgSet.RandomUserNumber)
        Assert.True(IO.File.Exists(RFTfileName))
        Assert.False(ProgSet.UserIsKnown)
    End Sub

    ' A start code that cannot be worked out (an 11-digit one, or one for the "0" of an empty
    ' settings file) must end the program as a wrong code does, before the main window is of use.
    ' Its End would end this test run too, so each case runs this test again in a run of its own,
    ' with the case in WINRFCALC_CASE (also what it types as the start code); that run ends after
    ' the start-code message or fails.
    <Fact>
    Public Sub AStartCodeThatCannotBeWorkedOutEndsTheProgramAsAWrongCode()
        Dim StartCase = Environment.GetEnvironmentVariable("WINRFCALC_CASE")
        If StartCase Is Nothing Then
            For Each StartCase In {"12345678901", "empty settings file"}
                Dim Run As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" -noshadow -method {2}.{3}", Environment.GetCommandLineArgs()(0), GetType(MainWindowTests).Assembly.Location, GetType(MainWindowTests).FullName, NameOf(AStartCodeThatCannotBeWorkedOutEndsTheProgramAsAWrongCode))) With {.UseShellExecute = False, .RedirectStandardOutput = True}
                Run.EnvironmentVariables("WINRFCALC_CASE") = StartCase
                Using P = Process.Start(Run)
                    If Not P.WaitForExit(60000) Then P.Kill()
                    Dim Output = P.StandardOutput.ReadToEnd()
                    Assert.True(P.ExitCode = 0 And Output.Contains("Message: Start-up code"), StartCase & ": " & Output)
                End Using
            Next
            Exit Sub
        End If
        IO.Directory.CreateDirectory(MyRootDirectory & "\WinRFCalc\Settings")
        If StartCase = "empty settings file" Then
            IO.File.WriteAllBytes(RFTfileName, {})
        Else
            ProgSet.RandomUserNumber = 1234567890
            Dim N As Integer = FreeFile()
            FileOpen(N, RFTfileName, OpenMode.Random, , , RecLenProgSet)
            FilePut(N, ProgSet, 1)
            FileClose(N)
        End If
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               For Each F In Application.OpenForms.Cast(Of Form).ToList()
                                   If F.GetType().Name = "MessageBoxForm" Then Console.WriteLine("Message: " & F.Text) : F.Close()
                               Next
                           End Sub
        T.Start()
        Answering({StartCase}, Sub() Opened(New Clc_SWB_RFtoolbox))
        Assert.Fail("The start-up went on past the start code")
    End Sub

    ' Welcome disables the main window; its Exit closes that window too, so none is left unusable.
    <Fact>
    Public Sub WelcomesExitClosesTheMainWindowItDisabled()
        If IO.File.Exists(RFTfileName) Then IO.File.Delete(RFTfileName)
        Opened(New Starter)
        Dim F = Application.OpenForms.OfType(Of Clc_SWB_RFtoolbox)().Single()
        Assert.False(F.Enabled)
        LeaveWelcome()
        Application.OpenForms.OfType(Of Welcome)().Single().ExitToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.False(F.Visible)
    End Sub

    ' Welcome's OK without a trial closes the main window: the program, started by its own Main,
    ' must end with it, with no window of the start left open.
    <Fact>
    Public Sub WelcomesOKWithoutATrialEndsTheProgram()
        If IO.File.Exists(RFTfileName) Then IO.File.Delete(RFTfileName)
        Dim Until = Now.AddSeconds(40)
        Dim T As New Timer With {.Interval = 200}
        AddHandler T.Tick, Sub()
                               If Now > Until Then Application.OpenForms.Cast(Of Form).ToList().ForEach(Sub(F) F.Dispose()) ' it ran on: end it here
                               Dim W = Application.OpenForms.OfType(Of Welcome)().SingleOrDefault()
                               If W Is Nothing Or Application.OpenForms.OfType(Of Starter)().Any() Then Exit Sub
                               W.cbo_HowFound.SelectedIndex = 0
                               LeaveWelcome()
                               W.btn_OK.PerformClick()
                           End Sub
        T.Start()
        Dim Captions = MessageCaptions(Sub() GetType(Starter).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
        T.Stop()
        Assert.Equal({"New installation."}, Captions)
        Assert.True(Now < Until, "The program ran on after its main window had closed")
    End Sub

    <Fact>
    Public Sub WithNoLicencePageServedTheLicenceCheckRefusesWithCode400()
        Dim F = MainWindow()
        Dim Check = GetType(Clc_SWB_RFtoolbox).GetMethod("ValidLicenceCheck", BindingFlags.NonPublic Or BindingFlags.Instance)
        Assert.Equal(400, CInt(Check.Invoke(F, Nothing)))
    End Sub

    <Fact>
    Public Sub VersionCheckWithNoReplyLeavesTheProgramRunning()
        Dim F = MainWindow()
        F.CheckUpdateToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Equal("", WebLastVersion)
        Assert.True(F.Visible)
    End Sub

    <Fact>
    Public Sub TheButtonsOpenTheirSwitchboards()
        Dim F = MainWindow()
        F.btn_SliderTools.Visible = True ' hidden in the designer
        For Each Launcher In {(F.btn_AttandMatch, GetType(Clc_SWB_Attenuators)),
            (F.btn_AntAndProp, GetType(Clc_SWB_AntennasAndPropagation)),
            (F.btn_RadarCalc, GetType(Clc_SWB_RadarTools)),
            (F.btn_EMC, GetType(Clc_SWB_EMC)),
            (F.btn_Shielding, GetType(Clc_SWB_Shielding)),
            (F.btn_GeneralRF, GetType(Clc_SWB_GeneralRFFormulas)),
            (F.btn_DSP, GetType(DSP_Tools)),
            (F.btn_BasicElectrical, GetType(Clc_SWB_BasicElectrical)),
            (F.btn_Filters, GetType(Clc_SWB_Filters)),
            (F.btn_ComplexCalc, GetType(Clc_Complex_Calculations)),
            (F.btn_ConductorImpedance, GetType(Clc_TransmissionLines)),
            (F.btn_SliderTools, GetType(Clc_SliderTools)),
            (F.btn_BinCalc, GetType(Clc_DBOH))}
            Active(F)
            Launcher.Item1.PerformClick()
            Application.DoEvents()
            Assert.True(Application.OpenForms.Cast(Of Form)().Any(Function(X) X.GetType() Is Launcher.Item2 AndAlso X.Visible), Launcher.Item2.Name)
        Next
    End Sub

    <Fact>
    Public Sub UnitConversionsOpensItsSwitchboard()
        Assert.True(OpenBy(Of Clc_SWB_UnitConversions)(MainWindow().btn_UnitConversions).Visible)
    End Sub

    <Fact>
    Public Sub InfoSheetsOpensTheInfoSheets()
        Assert.True(OpenBy(Of Clc_InfoSheets)(MainWindow().btn_ShowInfoSheets).Visible)
    End Sub

    <Fact>
    Public Sub BothMixerButtonsOpenTheMixerTool()
        Dim F = MainWindow()
        Assert.True(OpenBy(Of Clc_MixerSpurs)(Active(F).btn_RFMixers).Visible)
        F.btn_mix2.Visible = True
        Assert.True(OpenBy(Of Clc_MixerSpurs)(Active(F).btn_mix2).Visible)
    End Sub

    <Fact>
    Public Sub BothPIMButtonsOpenThePIMTool()
        PresetPIMtmp()
        Dim F = MainWindow()
        ' The licence shows them (BtnsOn, PimSettings).
        F.btn_PIM.Visible = True
        F.btn_OnlyPIM.Visible = True
        Assert.True(OpenBy(Of Clc_PIM2400)(Active(F).btn_PIM).Visible)
        Assert.True(OpenBy(Of Clc_PIM2400)(Active(F).btn_OnlyPIM).Visible)
    End Sub

    <Fact>
    Public Sub TestZoomFFTOpensTheDemo()
        Dim F = MainWindow()
        Assert.True(MenuOpens(Of ZoomFFTDemo)(F, F.TestZOOMFFTToolStripMenuItem).Visible)
    End Sub

    <Fact>
    Public Sub TheMenuItemsOpenTheirForms()
        Dim F = MainWindow()
        Assert.True(MenuOpens(Of Calculators_Overview)(F, F.CalculatorsToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of AboutBox)(F, F.AboutToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of Clc_ProgramMonitor)(F, F.UserInfoToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of YouTube_Full)(F, F.YoutubeToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of Disclaimer)(F, F.DisclaimerToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of License_Status)(F, F.LicenseStatusToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of NewDevice)(F, F.IHaveANewDeviceToolStripMenuItem).Visible)
        Assert.True(MenuOpens(Of A_Form24_0_3)(F, F.ShowDevelopmentNotesToolStripMenuItem).Visible)
        Assert.Equal("https://toolbox-site.example/", MenuOpens(Of WebSite)(F, F.WwwrfcalculatorcomToolStripMenuItem).WebView21.Source.ToString)
    End Sub

    <Fact>
    Public Sub TheLicenseFormsOpenTheirPagesWhichMarkTheirButtons()
        Dim F = MainWindow()
        Dim Trial = MenuOpens(Of Clc_Trial_Request)(F, F.RequestTrialToolStripMenuItem)
        Dim Upgrade = MenuOpens(Of Clc_Pro_Upgrade)(F, F.PROUpgradeToolStripMenuItem)
        Dim ID = MenuOpens(Of MyIDInfo)(F, F.MyIDToolStripMenuItem)
        Application.DoEvents()
        Assert.True(Trial.btn_ToClipBoard.Enabled)
        Assert.Equal("Yes!, I want to buy a license", Upgrade.btn_ToClipBoard.Text)
        Assert.True(ID.btn_MoveLicense.Enabled)
        Assert.Equal("Your user ID: " & ProgSet.RandomUserNumber, ID.lbl_MyID.Text)
        ID.btn_MoveLicense.PerformClick()
        Dim Page = Application.OpenForms.OfType(Of WebBrowser_MoveLicense)().Single()
        Dim Until = Now.AddSeconds(3)
        Do
            Application.DoEvents()
        Loop Until Page.WindowState = FormWindowState.Normal Or Now > Until
        Assert.Equal(FormWindowState.Normal, Page.WindowState)
    End Sub

    <Fact>
    Public Sub ThePIMChannelItemsSetTheirChannelCounts()
        Dim F = MainWindow()
        Dim Counts As New List(Of Integer)
        For Each Item In {F.ChToolStripMenuItem3, F.ChToolStripMenuItem4, F.ChToolStripMenuItem, F.ChToolStripMenuItem1, F.ChToolStripMenuItem2}
            Item.PerformClick()
            Counts.Add(Globals_PIM.PIM_Channels)
        Next
        Assert.Equal({2, 4, 8, 12, 16}, Counts)
    End Sub

    <Fact>
    Public Sub ResetAskFeedbackWritesTheSetting()
        Dim F = MainWindow()
        ProgSet.AskFeedback = 2
        F.ResetAskFeedbackToolStripMenuItem.PerformClick()
        Dim Stored As ProgSettings
        Dim N As Integer = FreeFile()
        FileOpen(N, RFTfileName, OpenMode.Random, , , RecLenProgSet)
        FileGet(N, Stored, 1)
        FileClose(N)
        Assert.Equal(0, Stored.AskFeedback)
    End Sub

    <Fact>
    Public Sub OnTopTogglesAndExitCloses()
        Dim F = MainWindow()
        F.OnTopToolStripMenuItem.PerformClick()
        Assert.True(F.TopMost)
        F.OnTopToolStripMenuItem.PerformClick()
        Assert.False(F.TopMost)
        F.ExitToolStripMenuItem.PerformClick()
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub TellUsWhatYouThinkSendsOnceTheFeedbackPageHasLoaded()
        Active(Opened(New Disclaimer)) ' it opens its page on the screen of the active form
        Dim T = Opened(New TellUsWhatYouThink)
        Assert.True(Application.OpenForms.OfType(Of WebBrowser_Feedback)().Single().Visible)
        T.rtb_Message.Text = "Fine"
        T.btn_Send.PerformClick()
        Assert.True(BrowserIsLoaded)
        Dim Until = Now.AddSeconds(5)
        Do
            Application.DoEvents()
        Loop Until T.IsDisposed Or Now > Until
        Assert.True(T.IsDisposed)
    End Sub

    <Fact>
    Public Sub AskExperienceOpensTheFeedbackPageOnYes()
        Dim A = Active(Opened(New AskExperience))
        A.btn_Yes.PerformClick()
        Application.DoEvents()
        Assert.True(A.grp_Feedback.Visible)
        Assert.True(Application.OpenForms.OfType(Of WebBrowser_AskFeedback)().Single().Visible)
        Assert.True(BrowserIsLoaded)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        LeaveWelcome()
        CloseAll()
        If IO.File.Exists(RFTfileName) Then IO.File.Delete(RFTfileName)
        WebReplyMsg = "" ' Welcome leaves its "Source" message in it for the next usage lines
    End Sub
End Class
