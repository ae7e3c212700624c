Option Compare Text

Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports System.Globalization
Imports System.Threading
Imports ZedGraph
Imports System.Management

Imports System.Net
Imports System.Net.Sockets

Partial Public Class Clc_SWB_RFtoolbox
    Inherits System.Windows.Forms.Form

#Region " Variables "



#End Region

#Region " Startup Sequence "

    ''' <summary>
    ''' Runs startup as a fixed sequence: it checks folders and admin mode, requires Internet, reads
    ''' the date, parses the version, and seeds files. It then runs the code-process step and the
    ''' license check, and finally turns on the buttons and settings that match the returned startup
    ''' code. Each step reports through StartUpPrint, so the order of the messages follows the order
    ''' of the calls below.
    ''' </summary>
    Private Sub StartUpSequence()

        If IsFormOpen(StartSteps) Then StartItem = 1

        CheckExist_SettingsDir()
        CheckExist_ReportsDir()
        CheckExist_PNGDir()
        StartUpPrint("Directories checked and confirmed")

        ' Only the presence of the admin file matters, not its contents. AdminMode also makes
        ' ValidLicenceCheck log the raw license strings and the matched code block.
        If FileIO.FileSystem.FileExists(AdminDetectFile) Then
            TT.AddToEventLog("The administrator debug file is found")
            AdminToolStripMenuItem.Visible = True
            AdminMode = True
        Else
            TT.AddToEventLog("The administrator debug file is NOT found")
            AdminToolStripMenuItem.Visible = False
            AdminMode = False
        End If

        StartUpPrint("Entering startup sequence")

        InternetIsOn = TT.CheckNISTConnection()

        If Not InternetIsOn Then
            ' The End statement stops the whole application right after the message, so nothing
            ' below runs without a connection.
            DR = MessageBox.Show("Because you are not connected to the INTERNET, WinRFCalc cannot start." & vbCrLf & vbCrLf &
                                "Please connect your device to a working Internet connection and retry.", "ONLINE STATUS", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        Else
            TT.AddToEventLog("The device is connected to Internet")
            PB_InternetConnected.BackColor = Color.LightGreen
        End If

        StartUpPrint("Device is connected to INTERNET")

        ' The date comes from NISTtime rather than the local clock. ValidLicenceCheck also
        ' measures the trial period against NISTtime.
        ThisDay = NISTtime
        TT.AddToEventLog("Current Local Internet DateTime Server :" & ThisDay.ToString)

        StartUpPrint("Today is " & ThisDay)

        ToolTip1.AutomaticDelay = 500
        ' 32767 ms keeps each tip open for about 32.8 seconds.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        StartUpPrint("Tool-tip delays set")

        ThisVersion = My.Application.Info.Version.ToString
        ThisVersionNumber = Val(Replace(ThisVersion, ".", ""))
        ThisMainVersionNumber = Val(Mid(Replace(ThisVersion, ".", ""), 1, 2))
        ThisSubVersionNumber = Val(Mid(Replace(ThisVersion, ".", ""), 3, 2))

        TT.AddToEventLog("The version of the installed software is " & ThisVersion)

        StartUpPrint("Running version current application V" & ThisVersionNumber)

        ' Copying before deleting acts as a rename that keeps the old file if the copy throws.
        If FileIO.FileSystem.FileExists(ExistingRFTfileName) Then
            FileIO.FileSystem.CopyFile(ExistingRFTfileName, RFTfileName)
            FileIO.FileSystem.DeleteFile(ExistingRFTfileName)
            TT.AddToEventLog("Changed the RFT file name to the latest software version")
            StartUpPrint("The RFT file has been renamed to the current version " & ThisVersionNumber)
        Else
            StartUpPrint("The RFT file name is correct " & RFTfileName)
        End If

        ' Seeds the PIM temp file only when it is absent, so values saved there earlier are never
        ' overwritten. The defaults are 250 for all sixteen TX fields, 9.0 MHz for all sixteen
        ' bandwidths, and zero for Dist2 through Dist11.
        If Not FileIO.FileSystem.FileExists(PIMTempFile) Then

            PS.TX0 = 250
            PS.TX1 = 250
            PS.TX2 = 250
            PS.TX3 = 250
            PS.TX4 = 250
            PS.TX5 = 250
            PS.TX6 = 250
            PS.TX7 = 250
            PS.TX8 = 250
            PS.TX9 = 250
            PS.TX10 = 250
            PS.TX11 = 250
            PS.TX12 = 250
            PS.TX13 = 250
            PS.TX14 = 250
            PS.TX15 = 250

            PS.BW0 = 9.0 'MHz
            PS.BW1 = 9.0 'MHz
            PS.BW2 = 9.0 'MHz
            PS.BW3 = 9.0 'MHz
            PS.BW4 = 9.0 'MHz
            PS.BW5 = 9.0 'MHz
            PS.BW6 = 9.0 'MHz
            PS.BW7 = 9.0 'MHz
            PS.BW8 = 9.0 'MHz
            PS.BW9 = 9.0 'MHz
            PS.BW10 = 9.0 'MHz
            PS.BW11 = 9.0 'MHz
            PS.BW12 = 9.0 'MHz
            PS.BW13 = 9.0 'MHz
            PS.BW14 = 9.0 'MHz
            PS.BW15 = 9.0 'MHz

            PS.Dist2 = 0.0 'negatief is evenredig met afstand
            PS.Dist3 = 0.0 'negatief is evenredig met afstand
            PS.Dist4 = 0.0 'negatief is evenredig met afstand
            PS.Dist5 = 0.0 'negatief is evenredig met afstand
            PS.Dist6 = 0.0 'negatief is evenredig met afstand
            PS.Dist7 = 0.0 'negatief is evenredig met afstand
            PS.Dist8 = 0.0 'negatief is evenredig met afstand
            PS.Dist9 = 0.0 'negatief is evenredig met afstand
            PS.Dist10 = 0.0 'negatief is evenredig met afstand
            PS.Dist11 = 0.0 'negatief is evenredig met afstand

            FileNumber = FreeFile()

            ' The record is written as record 1 of a random-access file whose record length is
            ' RecLenPS, so readers must open it with the same length.
            FileOpen(FileNumber, PIMTempFile, OpenMode.Random, , , RecLenPS)
            FilePut(FileNumber, PS, 1)
            FileClose(FileNumber)

        End If

        StartUpPrint("Preset PIM parameters temp file if required.")

        StartCodeProcesWithInternet()

        ' An unknown user leaves the method before the license check, so the buttons and license
        ' settings below are never applied.
        If Not ProgSet.UserIsKnown Then
            Exit Sub
        End If

        EC = ValidLicenceCheck()

        FinalLicenseMessage(EC)

        ' Buttons start off, and only the startup codes handled below switch them back on.
        BtnsOff()

        TT.AddToEventLog("Initially the program is set to the TRIAL mode")
        TT.AddToEventLog("The form " & Name & " is opened and starting")

        ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"

        pict_TopBar.BackColor = TopBarColor

        Application.CurrentCulture = New CultureInfo("en-GB") 'Changes to 25-Aug-2023 format for DateText

        ' Places the form 100 pixels right of and 100 pixels below the top-left corner of the
        ' secondary monitor.
        If secondaryMonitor IsNot Nothing Then
            Dim newScreenLocation = secondaryMonitor.Bounds.Location
            newScreenLocation.Offset(100, 100)
            Me.Location = newScreenLocation
        End If

        VersionCheck()
        'End of program if version out-of-sync

        If EC = 4 Then AllBtnsOff()

        ' The checks are independent Ifs on the code from ValidLicenceCheck. Codes produced by its
        ' additive steps but not listed here, such as 2 or 6, leave the buttons as BtnsOff set
        ' them.
        If EC = 200 Then
            StartUpPrint("You have a PIM only license for " & PIM_Channels.ToString & " analysis channels.")
            ProSettings()
            PimSettings()

        End If

        If EC = 201 Then
            StartUpPrint("You have and RF + PIM combo license for " & PIM_Channels.ToString & " analysis channels.")
            ProSettings()
            PimandRFSettings()

        End If

        If EC = 0 Then
            StartUpPrint("You have a standard WinRFCalc license with 2 PIM channels.")
            BtnsOn()
            PROUpgradeToolStripMenuItem.Enabled = False
            RequestTrialToolStripMenuItem.Enabled = False
            ProSettings()
        End If
        If EC = 98 Then
            ' The trial end is the license date plus 30 days. This matches the more-than-30-days
            ' expiry test in ValidLicenceCheck.
            StartUpPrint("You have a 30 days WinRFCalc TRIAL license which is ending on " & Format(DateAdd("d", 30, ThisVersionLicenseDate), "dd-MMM-yyyy"))
            BtnsOn()
            TrialSettings()
            ProVersion = True

        End If
        If EC = 99 Then
            StartUpPrint("Your 30 days WinRFCalc TRIAL license has ended")
            BtnsOff()
            TrialSettings()
            pict_TopBar.BackColor = Color.Red
        End If

        If EC = 300 Then
            StartUpPrint("A new update must be installed before you can use WinRFCalc.")
            AllBtnsOff()
        End If

        If EC = 400 Then
            StartUpPrint("Cannot find the users information on licensing.example.")
            AllBtnsOff()
        End If

    End Sub

    ''' <summary>
    ''' Sends one SNTP request to the named server and turns the transmit timestamp of the reply
    ''' into local time. Resolution, send and receive errors, including a receive timeout, are not
    ''' caught here and pass to the caller.
    ''' </summary>
    Public Shared Function GetSNTPTime(ByVal TS As String) As DateTime

        Dim _tsName As String = TS ' time server name
        Dim sntpData As Byte() = New Byte(47) {}

        ' NTP Options
        sntpData(0) = &H1B             ' LI = 0, VN = 3, Mode = 3

        ' An IPv4 address is preferred. If the host has none, the first resolved address is used.
        Dim ispAddresses As IPAddress() = Dns.GetHostEntry(_tsName).AddressList
        Dim tsAddress As IPAddress = Array.Find(ispAddresses, Function(a) a.AddressFamily = AddressFamily.InterNetwork)
        If tsAddress Is Nothing Then tsAddress = ispAddresses(0)
        Dim IPEndPoint As New IPEndPoint(tsAddress, 123) ' NTP service is running on port 123

        Using soc As New Socket(IPEndPoint.AddressFamily, SocketType.Dgram, ProtocolType.Udp)
            soc.Connect(IPEndPoint)
            ' Set the timeout for receiving data to 1 second
            soc.ReceiveTimeout = 1000
            ' Send SNTP packet to the server
            soc.Send(sntpData)

            ' The reply overwrites the 48-byte request buffer. Bytes 40 to 43 hold the transmit
            ' seconds since 1900, and bytes 44 to 47 hold the fraction, both in network byte
            ' order.
            soc.Receive(sntpData)
            soc.Close()

        End Using

        '' Get the seconds part
        Dim TicksTimeserverSeconds As ULong = BitConverter.ToUInt32(sntpData, 40)
        '' Get the seconds fraction
        Dim TicksTimeserverFraction As ULong = BitConverter.ToUInt32(sntpData, 44)
        ' Convert From little-endian to big-endian
        TicksTimeserverSeconds = SwapEndianness(TicksTimeserverSeconds)
        TicksTimeserverFraction = SwapEndianness(TicksTimeserverFraction)

        ' The fraction is in units of 1/2^32 second. For example, a fraction of 0x80000000 gives
        ' 2147483648 * 1000 \ 4294967296 = 500 ms, which is added to seconds * 1000.
        Dim TicksTimeserverMilliseconds As Decimal = (TicksTimeserverSeconds * 1000) + ((TicksTimeserverFraction * 1000) \ &H100000000L)

        ' **UTC** time
        Dim networkDateTime As DateTime = (New DateTime(1900, 1, 1, 0, 0, 0, DateTimeKind.Utc)).AddMilliseconds(CLng(TicksTimeserverMilliseconds))

        ' The NTP epoch is 1900-01-01 UTC, and the result is converted to the machine's local
        ' zone.
        Return networkDateTime.ToLocalTime()

    End Function

    ''' <summary>
    ''' Reverses the byte order of the low 32 bits of x and ignores any higher bits. For example,
    ''' 0x11223344 becomes 0x44332211.
    ''' </summary>
    Public Shared Function SwapEndianness(ByVal x As ULong) As UInt32
        Return CType(((x And &HFF) << 24) + ((x And &HFF00) << 8) + ((x And &HFF0000) >> 8) + ((x And &HFF000000UL) >> 24), UInteger)

    End Function

    ''' <summary>
    ''' Returns the startup code. 400 means no code block was found. 98 or 99 come from the trial
    ''' check. A base of 0 or 99 has 2 added for a main-version mismatch and 4 for a device
    ''' mismatch. The professional checks then overwrite the result with 200, or 201 for RF with
    ''' PIM.
    ''' </summary>
    Private Function ValidLicenceCheck() As Integer

        Dim MyCodeBlock As String
        Dim Ix As Integer

        Ix = 0

        ProgressForm.Show()
        ProgressForm.lbl_Info.Text = "Searching for your license information"
        ProgressForm.PB1.Minimum = 0
        ProgressForm.PB1.Maximum = 10
        ProgressForm.PB1.Value = 0
        ProgressForm.Refresh()

        Dim LicString As String

        ' Tries up to ten license pages, indexes 0 to 9, and stops at the first page containing a
        ' block for MyID. The progress bar's 0 to 10 range counts the pages tried.
        Do
            LicString = ""
            Dim PageAddress As String = LicencePage(Ix)
            LicString = GetLicensesString(PageAddress)
            If AdminMode Then
                TT.AddToEventLog(LicString)
                TT.AddToEventLog("Blocks : " & Len(LicString) / BlockSize)
            End If
            Debug.Print("Blocks : " & Len(LicString) / BlockSize)
            MyCodeBlock = SearchMyCodeBlock(LicString, BlockSize, MyID)
            If MyCodeBlock <> "" Then
                TT.AddToEventLog("LCF on index: " & Ix.ToString)
                If AdminMode Then TT.AddToEventLog(MyCodeBlock)
            End If
            Ix += 1
            ProgressForm.PB1.Value = Ix
            ProgressForm.Refresh()
        Loop Until MyCodeBlock <> "" Or Ix = 10

        ProgressForm.Close()

        ' LicString now holds the last page fetched: the matching page, or page 9 if none matched.
        ' The base code is therefore 0 or 99 depending on that page.
        SearchResult = SearchMyID(LicString, BlockSize)
        If SearchResult Then
            startUpCode = 0
        Else
            startUpCode = 99
        End If

        MyCodeBlock = SearchMyCodeBlock(LicString, BlockSize, MyID)
        If AdminMode Then
            TT.AddToEventLog("MyID:" & MyID)
            TT.AddToEventLog("MyCodeBlock:" & MyCodeBlock)
        End If
        Debug.Print("MyCodeBlock : " & MyCodeBlock)

        If MyCodeBlock = "" Then
            startUpCode = 400
            Return startUpCode
        Else
            ThisVersionLicenseDate = SearchMyVersionDate(MyCodeBlock)
            ' The stored channel field is offset by one, so a stored 1 yields 2 licensed PIM
            ' channels.
            PIM_Channels = SearchPIMChnls(MyCodeBlock) + 1
            If AdminMode Then TT.AddToEventLog("Licensed number of PIM channels " & PIM_Channels.ToString)
            Debug.Print("Licensed number of PIM channels " & PIM_Channels.ToString)
            LicencedVersion = SearchMyVersion(MyCodeBlock)
            PaidMainVersion = SearchMyPaidMainVersion(MyCodeBlock)
            ProgSet.LicencedVersion = Trim(LicencedVersion)
            WriteINI()

            Select Case PaidMainVersion
                Case "00"
                    ' For a "00" paid version, the result is set outright to 98 or 99, replacing
                    ' the base code. More than 30 days since the license date means expired.
                    If DateDiff(DateInterval.Day, ThisVersionLicenseDate, NISTtime) > 30 Then
                        startUpCode = 99
                        Debug.Print("The free 30 days trial period is ended")
                    Else
                        Debug.Print("Running a 30 days trial period")
                        PB_DaysLeft.Maximum = 30
                        ' Days left is 30 minus the days elapsed. For example, 12 elapsed days
                        ' show 18 trial days left, and exactly 30 elapsed days still count as
                        ' trial with 0 left.
                        PB_DaysLeft.Value = CInt(30 - DateDiff(DateInterval.Day, ThisVersionLicenseDate, NISTtime))
                        ToolStripStatusLabel2.Text = PB_DaysLeft.Value.ToString & " trial days left"
                        startUpCode = 98
                    End If
                Case Else
                    ' Compares the paid main version with the running main version. For example, a
                    ' paid "12" with a running version number of 13xx adds 2 to the code.
                    If PaidMainVersion <> Mid(CStr(ThisVersionNumber), 1, 2) Then
                        startUpCode += 2
                        DR = MessageBox.Show("You are running a different main-version of the software (" & Mid(LicencedVersion, 1, 2) & ") as licensed (" & PaidMainVersion & ")." & vbCrLf & vbCrLf &
                                             "WinRFCalc starts in a limited mode", "Software version", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
            End Select

            ' Both the motherboard serial and the drive serial must be found in the block to pass
            ' the device check. The verdict text is appended to MsgStr.
            MBfound = SearchMB(MyCodeBlock, LG.GetMotherBoardSN())
            HDfound = SearchHD(MyCodeBlock, LG.GetDriveSerialNumber())

            If MBfound And HDfound Then
                MsgStr &= "OK, the software runs on the same device as during the license application." & vbCrLf & vbCrLf
            Else
                MsgStr &= "NOT OK, the software seems to run on a different device. Did you change your device?" & vbCrLf & vbCrLf
                startUpCode += 4
            End If

            ProfessionalPIM = ProfPIM(MyCodeBlock)
            Debug.Print("ProfPIM status for MyID: " & ProfessionalPIM)
            ' A professional PIM license replaces any earlier code with 200, whatever mismatches
            ' were added before. Only then is the RF check tried.
            If ProfessionalPIM Then startUpCode = 200

            If startUpCode = 200 Then
                RFandPIM = RFwithPIM(MyCodeBlock)
                Debug.Print("WinRF status for MyID: " & RFandPIM)
                If RFandPIM Then startUpCode = 201
            End If

            Return startUpCode
        End If

    End Function

#End Region

End Class
