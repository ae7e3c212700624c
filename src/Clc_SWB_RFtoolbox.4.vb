' Runs the main toolbox window's menus and launcher buttons. Each launch handler finds the monitor
' holding the active form, places a calculator or info window at a fixed offset from that
' monitor's top-left corner, and shows it. Four settings routines switch the window between
' licensed, trial, PIM-only and PIM-plus-RF layouts: they set shared values such as ProVersion,
' VersionExtension and StrMyLicense, and they show, hide, enable or resize controls, while
' AllBtnsOff and BtnsOn toggle the launch buttons as a group. ReadINI and WriteINI move the single
' ProgSet record between memory and RFTfileName, a timer ends the program when the connection
' check fails while InternetIsOn is True, and NIST reads UTC time from a daytime server reply laid
' out in fixed columns.
Imports WinRFCalc.Globals_PIM
Imports System.IO


Partial Public Class Clc_SWB_RFtoolbox
    Inherits System.Windows.Forms.Form

    Private Sub RequestTrialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RequestTrialToolStripMenuItem.Click
        ' Screen.FromControl returns the monitor holding the largest part of the active form, and
        ' every launcher in this class overwrites the shared screen field with that result before
        ' positioning its window.
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Trial_Request.StartPosition = FormStartPosition.Manual
        ' The offset is added to the monitor's full bounds, not its working area, so a second
        ' monitor whose bounds start at (1920, 0) puts this window at (2020, 100).
        Clc_Trial_Request.Location = screen.Bounds.Location + New Point(100, 100)
        ' Show is modeless and returns at once; because this uses the form's default instance,
        ' clicking again while the window is open reuses the same window instead of creating
        ' another.
        Clc_Trial_Request.Show()
    End Sub


#Disable Warning IDE0051 ' Remove unused private members
    ''' <summary>
    ''' Calls TT.MB with a text and changes no control; the actual disabling is done by AllBtnsOff.
    ''' </summary>
    Private Sub BtnsOff()
#Enable Warning IDE0051 ' Remove unused private members
        TT.MB("Disable buttons")
    End Sub

    ''' <summary>
    ''' Disables every calculator launch button and the favorites menu so nothing new can be opened;
    ''' the connection timer calls this just before it ends the program.
    ''' </summary>
    Private Sub AllBtnsOff()
        TT.MB("Disable buttons")
        btn_AntAndProp.Enabled = False
        btn_AttandMatch.Enabled = False
        btn_BasicElectrical.Enabled = False
        btn_BinCalc.Enabled = False
        btn_ComplexCalc.Enabled = False
        btn_ConductorImpedance.Enabled = False
        btn_EMC.Enabled = False
        btn_Filters.Enabled = False
        btn_GeneralRF.Enabled = False
        btn_MicroStripZ.Enabled = False
        btn_RadarCalc.Enabled = False
        btn_RFMixers.Enabled = False
        btn_Shielding.Enabled = False
        btn_ShowInfoSheets.Enabled = False
        btn_DSP.Enabled = False
        btn_UnitConversions.Enabled = False
        VFavoritesToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-enables the launch buttons and menus that AllBtnsOff turns off, with two differences: it
    ''' leaves btn_MicroStripZ as it is, and it also enables CalculatorsToolStripMenuItem, which
    ''' AllBtnsOff never touches.
    ''' </summary>
    Sub BtnsOn()
        TT.MB("Enable buttons")
        btn_AntAndProp.Enabled = True
        btn_AttandMatch.Enabled = True
        btn_BasicElectrical.Enabled = True
        btn_BinCalc.Enabled = True
        btn_ComplexCalc.Enabled = True
        btn_ConductorImpedance.Enabled = True
        btn_EMC.Enabled = True
        btn_Filters.Enabled = True
        btn_GeneralRF.Enabled = True
        ' btn_PIM is made visible rather than enabled, so calling BtnsOn also reveals the PIM
        ' launcher in whatever layout is active.
        btn_PIM.Visible = True
        btn_RadarCalc.Enabled = True
        btn_RFMixers.Enabled = True
        btn_Shielding.Enabled = True
        btn_ShowInfoSheets.Enabled = True
        btn_DSP.Enabled = True
        btn_UnitConversions.Enabled = True
        VFavoritesToolStripMenuItem.Enabled = True
        CalculatorsToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Same launch pattern as the other buttons, using the common 400,400 offset from the monitor's
    ''' corner.
    ''' </summary>
    Private Sub btn_AntAndProp_Click(sender As Object, e As EventArgs) Handles btn_AntAndProp.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_AntennasAndPropagation.StartPosition = FormStartPosition.Manual
        Clc_SWB_AntennasAndPropagation.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_AntennasAndPropagation.Show()
    End Sub

    Private Sub btn_UnitConversions_Click(sender As Object, e As EventArgs) Handles btn_UnitConversions.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_UnitConversions.StartPosition = FormStartPosition.Manual
        Clc_SWB_UnitConversions.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_UnitConversions.Show()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        AboutBox.StartPosition = FormStartPosition.Manual
        AboutBox.Location = screen.Bounds.Location + New Point(400, 400)
        AboutBox.Show()
    End Sub

    Private Sub btn_RadarCalc_Click(sender As Object, e As EventArgs) Handles btn_RadarCalc.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_RadarTools.StartPosition = FormStartPosition.Manual
        Clc_SWB_RadarTools.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_RadarTools.Show()
    End Sub

    Private Sub btn_EMC_Click(sender As Object, e As EventArgs) Handles btn_EMC.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_EMC.StartPosition = FormStartPosition.Manual
        Clc_SWB_EMC.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_EMC.Show()
    End Sub

    Private Sub btn_Shielding_Click(sender As Object, e As EventArgs) Handles btn_Shielding.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_Shielding.StartPosition = FormStartPosition.Manual
        Clc_SWB_Shielding.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_Shielding.Show()
    End Sub


    Private Sub btn_AttandMatch_Click(sender As Object, e As EventArgs) Handles btn_AttandMatch.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_Attenuators.StartPosition = FormStartPosition.Manual
        Clc_SWB_Attenuators.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_Attenuators.Show()
    End Sub

    Private Sub btn_GeneralRF_Click(sender As Object, e As EventArgs) Handles btn_GeneralRF.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_GeneralRFFormulas.StartPosition = FormStartPosition.Manual
        Clc_SWB_GeneralRFFormulas.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_GeneralRFFormulas.Show()
    End Sub

    Private Sub DisclaimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisclaimerToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Disclaimer.StartPosition = FormStartPosition.Manual
        Disclaimer.Location = screen.Bounds.Location + New Point(400, 400)
        Disclaimer.Show()
    End Sub

    ''' <summary>
    ''' Opens the same default Clc_MixerSpurs instance that btn_mix2 opens, so both buttons bring up
    ''' one shared mixer-spur window.
    ''' </summary>
    Private Sub btn_RFMixers_Click(sender As Object, e As EventArgs) Handles btn_RFMixers.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_MixerSpurs.StartPosition = FormStartPosition.Manual
        Clc_MixerSpurs.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_MixerSpurs.Show()
    End Sub

    Private Sub btn_DSP_Click(sender As Object, e As EventArgs) Handles btn_DSP.Click
        screen = Screen.FromControl(Form.ActiveForm)
        DSP_Tools.StartPosition = FormStartPosition.Manual
        DSP_Tools.Location = screen.Bounds.Location + New Point(400, 400)
        DSP_Tools.Show()
    End Sub

    Private Sub btn_ShowInfoSheets_Click(sender As Object, e As EventArgs) Handles btn_ShowInfoSheets.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_InfoSheets.StartPosition = FormStartPosition.Manual
        Clc_InfoSheets.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_InfoSheets.Show()
    End Sub

    Private Sub btn_BasicElectrical_Click(sender As Object, e As EventArgs) Handles btn_BasicElectrical.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_BasicElectrical.StartPosition = FormStartPosition.Manual
        Clc_SWB_BasicElectrical.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_BasicElectrical.Show()
    End Sub

    Private Sub btn_Filters_Click(sender As Object, e As EventArgs) Handles btn_Filters.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SWB_Filters.StartPosition = FormStartPosition.Manual
        Clc_SWB_Filters.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SWB_Filters.Show()
    End Sub

    Private Sub btn_ComplexCalc_Click(sender As Object, e As EventArgs) Handles btn_ComplexCalc.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Complex_Calculations.StartPosition = FormStartPosition.Manual
        Clc_Complex_Calculations.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_Complex_Calculations.Show()
    End Sub

#Disable Warning IDE0051 ' Remove unused private members
    Private Sub btn_Smith_Click(sender As Object, e As EventArgs)
#Enable Warning IDE0051 ' Remove unused private members
        screen = Screen.FromControl(Form.ActiveForm)
        Smith.StartPosition = FormStartPosition.Manual
        Smith.Location = screen.Bounds.Location + New Point(400, 400)
        Smith.Show()
    End Sub

    Private Sub btn_ConductorImpedance_Click(sender As Object, e As EventArgs) Handles btn_ConductorImpedance.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_TransmissionLines.StartPosition = FormStartPosition.Manual
        Clc_TransmissionLines.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_TransmissionLines.Show()
    End Sub

    Private Sub btn_SliderTools_Click(sender As Object, e As EventArgs) Handles btn_SliderTools.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SliderTools.StartPosition = FormStartPosition.Manual
        Clc_SliderTools.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_SliderTools.Show()
    End Sub

    Private Sub btn_BinCalc_Click(sender As Object, e As EventArgs) Handles btn_BinCalc.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_DBOH.StartPosition = FormStartPosition.Manual
        Clc_DBOH.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_DBOH.Show()
    End Sub

    ''' <summary>
    ''' Opens the PIM calculator at the smaller 100,100 offset; btn_OnlyPIM runs the same steps and
    ''' is the launcher visible in the PIM-only layout.
    ''' </summary>
    Private Sub btn_PIM_Click(sender As Object, e As EventArgs) Handles btn_PIM.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PIM2400.StartPosition = FormStartPosition.Manual
        Clc_PIM2400.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_PIM2400.Show()
    End Sub


    ''' <summary>
    ''' Loads the whole ProgSet record from record 1 of RFTfileName; on any error ProgSet keeps its
    ''' current in-memory values and only a log entry is written.
    ''' </summary>
    Private Sub ReadINI()
        Try
            FileNumber = FreeFile()
            ' Random mode uses fixed-length records of RecLenProgSet bytes, so this length must
            ' match the size of ProgSet or the read and write routines will misalign the fields.
            FileOpen(FileNumber, RFTfileName, OpenMode.Random, , , RecLenProgSet)
            FileGet(FileNumber, ProgSet, 1)
            FileClose(FileNumber)
        Catch ex As Exception
            ' Closes the file number in the error path too, so a failed read does not leave the
            ' handle taken for the next FreeFile call.
            FileClose(FileNumber)
            TT.AddToEventLog("Form: " + Me.Name + " Read INI file error")
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites record 1 with the entire current ProgSet, so any other in-memory setting changes
    ''' are saved along with the one that triggered the write.
    ''' </summary>
    Private Sub WriteINI()
        Try
            FileNumber = FreeFile()
            FileOpen(FileNumber, RFTfileName, OpenMode.Random, , , RecLenProgSet)
            ' FilePut writes in place at record 1; the file is not truncated, and the record keeps
            ' the same offset that ReadINI expects.
            FilePut(FileNumber, ProgSet, 1)
            FileClose(FileNumber)
        Catch ex As Exception
            FileClose(FileNumber)
            TT.AddToEventLog("Form: " + Me.Name + " Write to INI file error")
        End Try
    End Sub


    ''' <summary>
    ''' Returns a number that always has ten digits, because the lower bound is 1000000000 and Next
    ''' excludes its upper bound.
    ''' </summary>
    Function GetRandomNum() As Integer
        'Function to generate random numbers, from Microsoft Tech Web page
        Dim r As New Random
        Dim aRndNum As Integer

        ' Initialize the random-number generator.
        Randomize()

        ' Next(min, max) includes min and excludes max, so the result lies between 1000000000 and
        ' 2147483646.
        aRndNum = r.Next(1000000000, Integer.MaxValue)

        Return aRndNum
    End Function

    ''' <summary>
    ''' On each tick, checks whether the connection is still there while InternetIsOn is True, and
    ''' if it is gone it stops the whole application.
    ''' </summary>
    Private Sub Timer_ChkInet_Tick(sender As Object, e As EventArgs) Handles Timer_ChkInet.Tick
        ' VB's And does not short-circuit, so TT.CheckNISTConnection is called on every tick even
        ' when InternetIsOn is False.
        If InternetIsOn = True And Not (TT.CheckNISTConnection()) Then
            PB_InternetConnected.BackColor = Color.Red
            AllBtnsOff()
            ' The OK result stored in DR is never examined, because End follows straight away and
            ' stops the process abruptly without running Dispose.
            DR = MessageBox.Show("You have lost your Internet connection, WinRFCalc cannot proceed and will abort." +
            ControlChars.NewLine + ControlChars.NewLine +
            "Please connect your device to a a working internet connection and retry.", "ONLINE STATUS",
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If
    End Sub

    ''' <summary>
    ''' Applies the full licensed layout: blue menu text, license entry disabled, favorites and
    ''' define menus enabled, and the tall 375-pixel window that shows all launch buttons.
    ''' </summary>
    Private Sub ProSettings()
        MenuStrip1.ForeColor = Color.Blue
        EnterYourPROLicenseToolStripMenuItem.Enabled = False
        ProVersion = True
        VersionExtension = " Licensed"

        StrMyLicense = "Licensed version"
        PB_DaysLeft.Visible = False
        ' 375 is the full-layout height; PimSettings shrinks the window to 185, where only the
        ' PIM-only button remains.
        Height = 375

        OnTopToolStripMenuItem.Enabled = True
        OpenToolStripMenuItem.Enabled = True
        VFavoritesToolStripMenuItem.Enabled = True
        DefineToolStripMenuItem.Enabled = True

        EnableLicenceToolStripMenuItem.Checked = True
        CalculatorsToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Applies the trial layout: ProVersion is False, the days-left indicator is visible, and the
    ''' caption is marked as unlicensed.
    ''' </summary>
    Private Sub TrialSettings()

        MenuStrip1.ForeColor = Color.Black
        ProVersion = False
        ToolStripStatusLabel2.Visible = False
        VersionExtension = " trial"
        OnTopToolStripMenuItem.Enabled = True
        Text = "WinRFCalc" + " Unlicensed Version"
        PB_DaysLeft.Visible = True
        StrMyLicense = "Unlicensed TRIAL"

        ' This line runs after the earlier assignment that set the same item to True, so the On
        ' Top menu ends up disabled in trial mode.
        OnTopToolStripMenuItem.Enabled = False
        VFavoritesToolStripMenuItem.Enabled = False
        DefineToolStripMenuItem.Enabled = False

        EnableLicenceToolStripMenuItem.Checked = False

    End Sub
    ''' <summary>
    ''' Applies the PIM-only layout: licensed flags are set, every general RF launch button is
    ''' hidden, the window shrinks to 185 pixels, and only btn_OnlyPIM is left for launching.
    ''' </summary>
    Private Sub PimSettings()
        MenuStrip1.ForeColor = Color.Blue
        ProVersion = True
        VersionExtension = " Licensed"
        StrMyLicense = "Licensed version"

        PB_DaysLeft.Visible = False
        OnTopToolStripMenuItem.Enabled = True
        OpenToolStripMenuItem.Enabled = True

        EnableLicenceToolStripMenuItem.Checked = False
        UpgradeToolStripMenuItem.Enabled = False

        btn_AntAndProp.Visible = False
        btn_AttandMatch.Visible = False
        btn_BasicElectrical.Visible = False
        btn_BinCalc.Visible = False
        btn_ComplexCalc.Visible = False
        btn_ConductorImpedance.Visible = False
        btn_EMC.Visible = False
        btn_Filters.Visible = False
        btn_GeneralRF.Visible = False
        btn_MicroStripZ.Visible = False
        btn_RadarCalc.Visible = False
        btn_RFMixers.Visible = False
        btn_Shielding.Visible = False
        btn_ShowInfoSheets.Visible = False
        btn_DSP.Visible = False
        btn_UnitConversions.Visible = False
        ' 185 pixels leaves room for the menu and the single PIM button after all the RF buttons
        ' are hidden.
        Height = 185
        btn_OnlyPIM.Visible = True
        Text = "WinPIM Calculator " + ThisVersionNumber.ToString

    End Sub

    ''' <summary>
    ''' Applies the combined layout: licensed flags are set and the RF buttons plus btn_PIM are made
    ''' visible again. It does not set Height, btn_MicroStripZ or btn_OnlyPIM, so those keep
    ''' whatever state an earlier settings call left.
    ''' </summary>
    Private Sub PimandRFSettings()
        MenuStrip1.ForeColor = Color.Blue
        ProVersion = True
        VersionExtension = " Licensed"
        StrMyLicense = "Licensed version"

        PB_DaysLeft.Visible = False
        OnTopToolStripMenuItem.Enabled = True
        OpenToolStripMenuItem.Enabled = True

        EnableLicenceToolStripMenuItem.Checked = False
        UpgradeToolStripMenuItem.Enabled = False

        btn_AntAndProp.Visible = True
        btn_AttandMatch.Visible = True
        btn_BasicElectrical.Visible = True
        btn_BinCalc.Visible = True
        btn_ComplexCalc.Visible = True
        btn_ConductorImpedance.Visible = True
        btn_EMC.Visible = True
        btn_Filters.Visible = True
        btn_GeneralRF.Visible = True
        btn_RadarCalc.Visible = True
        btn_RFMixers.Visible = True
        btn_Shielding.Visible = True
        btn_ShowInfoSheets.Visible = True
        btn_DSP.Visible = True
        btn_UnitConversions.Visible = True

        btn_PIM.Visible = True
        Text = "WinPIM Calculator " + ThisVersionNumber.ToString

    End Sub

    ''' <summary>
    ''' Each channel menu item stores a fixed channel count in PIM_Channels; the available counts
    ''' are 2, 4, 8, 12 and 16.
    ''' </summary>
    Private Sub ChToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ChToolStripMenuItem3.Click
        PIM_Channels = 2
    End Sub

    Private Sub ChToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ChToolStripMenuItem4.Click
        PIM_Channels = 4
    End Sub

    ''' <summary>
    ''' The menu item names do not follow the counts: ChToolStripMenuItem sets 8,
    ''' ChToolStripMenuItem1 sets 12 and ChToolStripMenuItem2 sets 16.
    ''' </summary>
    Private Sub ChToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChToolStripMenuItem.Click
        PIM_Channels = 8
    End Sub

    Private Sub ChToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ChToolStripMenuItem1.Click
        PIM_Channels = 12
    End Sub

    Private Sub ChToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ChToolStripMenuItem2.Click
        PIM_Channels = 16
    End Sub

    Private Sub TestZOOMFFTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestZOOMFFTToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        ZoomFFTDemo.StartPosition = FormStartPosition.Manual
        ZoomFFTDemo.Location = screen.Bounds.Location + New Point(400, 400)
        ZoomFFTDemo.Show()
    End Sub


    ''' <summary>
    ''' Compares by reference against Application.OpenForms, so it is True only for that exact
    ''' instance while it is open; a default-instance form that has been closed no longer appears in
    ''' the list and gives False.
    ''' </summary>
    Function IsFormOpen(ByVal frm As Form) As Boolean
        If Application.OpenForms().OfType(Of Form).Contains(frm) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Second launcher for the mixer-spur window, with the same target and offset as
    ''' btn_RFMixers_Click.
    ''' </summary>
    Private Sub btn_mix2_Click(sender As Object, e As EventArgs) Handles btn_mix2.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_MixerSpurs.StartPosition = FormStartPosition.Manual
        Clc_MixerSpurs.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_MixerSpurs.Show()
    End Sub

    ''' <summary>
    ''' Connects to the daytime service on time.nist.gov, reads its one-line reply, and builds a
    ''' Date from the fixed character columns of that reply.
    ''' </summary>
    Private Function NIST() As Date
        'http://en.kioskea.net/faq/919-vb-get-the-date-and-time-utc-with-the-time-server-nist
        Dim strCommunicate As String = "time.nist.gov"
        Dim NISTReader As StreamReader
        Dim NISTClient As Net.Sockets.TcpClient
        Dim strNISTContents As String
        Dim intMJD As Integer
        Dim intYear As Integer
        Dim intMonth As Integer
        Dim intDay As Integer
        Dim intHour As Integer
        Dim intMinute As Integer
        Dim intSecond As Integer
        Dim dateUTC As Date


        Try
            ' Port 13 is the daytime protocol; the server sends one line and then closes, which is
            ' why ReadToEnd returns instead of waiting.
            NISTClient = New Net.Sockets.TcpClient(strCommunicate, 13)
            NISTReader = New StreamReader(NISTClient.GetStream())
            strNISTContents = NISTReader.ReadToEnd
            NISTReader.Close()
            NISTClient.Close()
            ' Trimming drops the leading newline that the reply starts with, so the column
            ' positions used below start at the modified Julian day number.
            strNISTContents = Trim(LTrim(strNISTContents))
        Catch Ex As Exception
            End
        End Try
        ' Extraction de l'heure, de la date et des secondes du Web.
        intMJD = CInt(Val(Mid(strNISTContents, 1, 6)))
        ' Mid is 1-based, and Val reads only leading digits and stops at the dash or colon
        ' separators, so each field is the two characters at positions 8, 11, 14, 17, 20 and 23.
        intYear = CInt(Val(Mid(strNISTContents, 8, 2)))
        intMonth = CInt(Val(Mid(strNISTContents, 11, 2)))
        intDay = CInt(Val(Mid(strNISTContents, 14, 2)))
        intHour = CInt(Val(Mid(strNISTContents, 17, 2)))
        intMinute = CInt(Val(Mid(strNISTContents, 20, 2)))
        intSecond = CInt(Val(Mid(strNISTContents, 23, 2)))
        ' The reply holds only a two-digit year, so the modified Julian day number picks the
        ' century: above 51544 adds 2000, otherwise 1900.
        If intMJD > 51544 Then
            intYear = intYear + 2000
        Else
            intYear = intYear + 1900
        End If
        ' A short or garbled reply makes Val return 0 for month or day, and this constructor then
        ' throws; that exception is not inside the Try above.
        dateUTC = New Date(intYear, intMonth, intDay, intHour, intMinute, intSecond)
        Return dateUTC
    End Function

    Private Sub btn_OnlyPIM_Click(sender As Object, e As EventArgs) Handles btn_OnlyPIM.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PIM2400.StartPosition = FormStartPosition.Manual
        Clc_PIM2400.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_PIM2400.Show()
    End Sub

    Private Sub CalculatorsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorsToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Calculators_Overview.StartPosition = FormStartPosition.Manual
        Calculators_Overview.Location = screen.Bounds.Location + New Point(400, 400)
        Calculators_Overview.Show()
    End Sub

    Private Sub LicenseStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LicenseStatusToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        License_Status.StartPosition = FormStartPosition.Manual
        License_Status.Location = screen.Bounds.Location + New Point(400, 400)
        License_Status.Show()
    End Sub

    Private Sub IHaveANewDeviceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IHaveANewDeviceToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        NewDevice.StartPosition = FormStartPosition.Manual
        NewDevice.Location = screen.Bounds.Location + New Point(400, 400)
        NewDevice.Show()
    End Sub

    Private Sub UserInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserInfoToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_ProgramMonitor.StartPosition = FormStartPosition.Manual
        Clc_ProgramMonitor.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_ProgramMonitor.Show()
    End Sub

    Private Sub ShowDevelopmentNotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowDevelopmentNotesToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        A_Form24_0_3.StartPosition = FormStartPosition.Manual
        A_Form24_0_3.Location = screen.Bounds.Location + New Point(400, 400)
        A_Form24_0_3.Show()
    End Sub

    Private Sub WwwrfcalculatorcomToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WwwrfcalculatorcomToolStripMenuItem.Click
        WebURI = New Uri("https://toolbox-site.example/")
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebSite.Show()
    End Sub

    Private Sub YoutubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YoutubeToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        YouTube_Full.StartPosition = FormStartPosition.Manual
        YouTube_Full.Location = screen.Bounds.Location + New Point(400, 400)
        YouTube_Full.Show()
    End Sub

    Private Sub PROUpgradeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PROUpgradeToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Pro_Upgrade.StartPosition = FormStartPosition.Manual
        Clc_Pro_Upgrade.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_Pro_Upgrade.Show()
    End Sub

    Private Sub MyIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyIDToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        MyIDInfo.StartPosition = FormStartPosition.Manual
        MyIDInfo.Location = screen.Bounds.Location + New Point(100, 100)
        MyIDInfo.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles TopMost and keeps the menu check mark matching it, so the check always shows the
    ''' window's current on-top state.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ResetAskFeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetAskFeedbackToolStripMenuItem.Click
        ' Clearing AskFeedback in memory alone would be lost at exit; WriteINI saves the whole
        ' record to disk straight away.
        ProgSet.AskFeedback = 0
        WriteINI()
    End Sub

    Private Sub CheckUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckUpdateToolStripMenuItem.Click
        VersionCheck()
    End Sub

    ''' <summary>
    ''' Standard form disposal: components is disposed only for an explicit dispose call, and the
    ''' Finally block still runs the base Dispose if that step throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
