Option Compare Text

Imports System.IO
Imports System.Math
Imports System.Net
Imports System.Text
Imports ZedGraph
Imports System.Media
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class Clc_SWB_RFtoolbox
    Inherits System.Windows.Forms.Form

#Region "Load, read and write ini file"


    ''' <summary>
    ''' Builds the start-up message for the licence status code SEC, enables or disables functions
    ''' to match, saves settings with WriteINI and shows the result in a message box. Codes 0 to 7
    ''' look like three pass/fail flags: 1 marks a missing UserID, 2 a missing version and 4 a
    ''' different device, so 3 = UserID and version both failed. Codes 8, 98, 99, 102, 200, 201, 300
    ''' and 400 are handled as separate cases.
    ''' </summary>
    Private Sub FinalLicenseMessage(ByVal SEC As Integer)
        Dim Ch1 As String = ""
        Dim Ch2 As String = ""
        Dim Ch3 As String = ""
        ' MsgStr is shared form state, so it is cleared here before the case text is appended to
        ' it. It is cleared again after display.
        MsgStr = ""

        ' An SEC with no matching case leaves MsgStr empty, so an empty message box is still
        ' shown. No buttons change and WriteINI is not called.
        Select Case SEC
            Case 0

                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                ' Mid keeps only the first two characters of the version number, so 1234 is shown
                ' as "V12xx". The NOT OK cases add PaidMainVersion the same way.
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Click OK to start WinRFCalc" & vbCrLf
                ' Only the fully valid and normal start-up cases (0, 98, 200, 201, 300, 400)
                ' rewrite the version text in the status bar.
                ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"
                WriteINI()

            Case 1 'SEC:1

                MsgStr = MsgStr & "UserID NOT OK" & vbCrLf & "Your UserID is not found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & vbCrLf & vbCrLf & "WINRFCALC STARTS LIMITED !" & vbCrLf
                BtnsOff()
                WriteINI()

            Case 2 'SEC:2

                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version NOT OK" & vbCrLf & "The main software version you run (V" & Mid(CStr(ThisVersionNumber), 1, 2) & "xx) is not found on the license server.You are licensed for V" & PaidMainVersion & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & vbCrLf & "- WinRFCalc starts limited" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "To solve this, request a 30 days trial of the new version, or buy this new version. Action:" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "GoTo LICENSE in the menu of the main window and then select 'Buy license' or 'Request Trial'" & vbCrLf

                BtnsOff()
                WriteINI()

            Case 3 'SEC:3

                MsgStr = MsgStr & "UserID NOT OK" & vbCrLf & "Your UserID is not found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version NOT OK" & vbCrLf & "The main software version you run (V" & Mid(CStr(ThisVersionNumber), 1, 2) & "xx) is not found on the license server.You are licensed for V" & PaidMainVersion & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & vbCrLf & "WINRFCALC STARTS LIMITED !" & vbCrLf
                BtnsOff()
                WriteINI()

            Case 4 'SEC:4

                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device NOT OK" & vbCrLf & "The software runs on a DIFFERENT device as during the license application. Click MyID on the mainform to transport the license to this device." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & vbCrLf & "WINRFCALC STARTS LIMITED !" & vbCrLf
                BtnsOff()

                WriteINI()
            Case 5 'SEC:5

                MsgStr = MsgStr & "UserID NOT OK" & vbCrLf & "Your UserID is not found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device NOT OK" & vbCrLf & "The software runs on a DIFFERENT device as during the license application. Click MyID on the mainform." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & vbCrLf & "WINRFCALC STARTS LIMITED !" & vbCrLf
                BtnsOff()
                WriteINI()
            Case 6 'SEC:6

                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version NOT OK" & vbCrLf & "The main software version you run (V" & Mid(CStr(ThisVersionNumber), 1, 2) & "xx) is not found on the license server.You are licensed for V" & PaidMainVersion & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device NOT OK" & vbCrLf & "The software runs on a DIFFERENT device as during the license application. Click MyID on the mainform." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & vbCrLf & "WINRFCALC STARTS LIMITED !" & vbCrLf
                BtnsOff()
                WriteINI()
            Case 7 'SEC:7

                MsgStr = MsgStr & "UserID NOT OK" & vbCrLf & "Your UserID is not found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version NOT OK" & vbCrLf & "The main software version you run (V" & Mid(CStr(ThisVersionNumber), 1, 2) & "xx) is not found on the license server.You are licensed for V" & PaidMainVersion & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device NOT OK" & vbCrLf & "The software runs on a DIFFERENT device as during the license application. Click MyID on the mainform." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "One or more license parameters are invalid." & vbCrLf & "WinRFCalc starts limited." & vbCrLf
                BtnsOff()
                WriteINI()

            ' The trial has expired, so the days-left progress bar and its status label are hidden
            ' as well as the buttons.
            Case 8 'SEC:8 version expired
                MsgStr = MsgStr & "The 30-days trial period has ended. WinRFCalc starts limited." & vbCrLf & ""
                BtnsOff()
                PB_DaysLeft.Visible = False
                ToolStripStatusLabel2.Visible = False
                WriteINI()

            ' Trial start-up enables all buttons and shows the days-left indicators that case 8
            ' hides.
            Case 98 'normal start-up in TRIAL mode

                MsgStr = MsgStr & "The software runs a 30 days TRIAL period and WinRFCalc starts with all functions enabled." & vbCrLf & vbCrLf & "After this period an unlicensed version of WinRFCalc runs in a functional limited mode." & vbCrLf & ""
                BtnsOn()
                ' A paid main version of "00" means no paid version, so trial settings apply. Any
                ' other value loads the Pro settings while the trial runs.
                If PaidMainVersion = "00" Then
                    TrialSettings()
                Else
                    ProSettings()
                End If

                ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"
                PB_DaysLeft.Visible = True
                ToolStripStatusLabel2.Visible = True
                WriteINI()

            ' Unlike case 8, this case applies TrialSettings and leaves the days-left indicators
            ' as they are.
            Case 99 'Node locked & time expired
                MsgStr = MsgStr & "End of the trial period. WinRFCalc starts in a limited mode."
                BtnsOff()
                TrialSettings()
                WriteINI()

            Case 102 'Node locked and yet a valid license
                MsgStr = MsgStr & "NOT OK, the software seems to run on a different device." & vbCrLf & vbCrLf & "Did you change your device?" & vbCrLf & vbCrLf & "If yes, open on the main window the MyID form and finalise the move license request procedure"
                BtnsOff()
                TrialSettings()
                WriteINI()


            Case 200 'normal start-up PIMCalc
                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Click OK to start WinPIMCalc with " & PIM_Channels.ToString & " channels" & vbCrLf
                ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"
                BtnsOn()
                WriteINI()

            Case 201 'normal start-up PIMCalc Pro
                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Click OK to start WinRFCalc + WinPIMCalc Pro with " & PIM_Channels.ToString & " channels" & vbCrLf
                ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"
                BtnsOn()
                WriteINI()

            Case 300 'normal start-up WinPIMCalc only
                MsgStr = MsgStr & "UserID OK" & vbCrLf & "Your UserID is found on the license server. " & vbCrLf & ProgSet.RandomUserNumber & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Version OK" & vbCrLf & "The main software version you run is found on the license server. Version V" & Mid(ThisVersionNumber.ToString, 1, 2) & "xx" & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Device OK" & vbCrLf & "The software runs on the same device as during the license application." & vbCrLf & vbCrLf
                MsgStr = MsgStr & "Click OK to start WinPIMCalc with " & PIM_Channels.ToString & " channels" & vbCrLf
                ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"
                BtnsOn()
                WriteINI()

            ' This is the only case that ends the program, through the SEC = 400 check after the
            ' message box. Buttons are enabled and the INI is written before that.
            Case 400
                MsgStr = MsgStr & "Can not find my license data. Please contact licensing.example and mention startup code 400." & vbCrLf & vbCrLf & "WinRFCalc closes."
                ToolStripStatusLabel1.Text = "| " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " |"
                BtnsOn()
                WriteINI()


        End Select

        ' Only code 200 uses the WinPIMCalc title. Codes 201 and 300 also describe PIMCalc
        ' start-ups but get the WinRFCalc title.
        If SEC = 200 Then
            DR = MessageBox.Show(MsgStr, "UserID " & ProgSet.RandomUserNumber.ToString & " WinPIMCalc [Exit code = " & SEC.ToString & "]", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            DR = MessageBox.Show(MsgStr, "UserID " & ProgSet.RandomUserNumber.ToString & " WinRFCalc [Exit code = " & SEC.ToString & "]", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The End statement stops the whole application at once, after the user has closed the
            ' box. No further start-up code runs.
            If SEC = 400 Then
                End
            End If
        End If

        MsgStr = ""
    End Sub


    ''' <summary>
    ''' Reads the number of PIM channels from character 37 of the licence code block as a single hex
    ''' digit, for example "C" gives 12 and "7" gives 7.
    ''' </summary>
    Private Function SearchPIMChnls(ByVal CB As String) As Integer
        Try
            ' Mid is 1-based and returns an empty string when CB is shorter than 37 characters.
            ' Val of that empty string gives 0 channels.
            Dim MyChannels As String = Mid(CB, 37, 1)
            Dim NrCh As Integer

            ' Option Compare Text makes this Select Case ignore case, so "c" also maps to 12.
            Select Case MyChannels
                Case "F"
                    NrCh = 15
                Case "E"
                    NrCh = 14
                Case "D"
                    NrCh = 13
                Case "C"
                    NrCh = 12
                Case "B"
                    NrCh = 11
                Case "A"
                    NrCh = 10
                Case Else
                    ' Any character that is not A to F and not a digit makes Val return 0.
                    NrCh = Val(MyChannels)
            End Select

            ' If an exception is raised, only an error is logged and the function returns the
            ' Integer default of 0.
            TT.AddToEventLog("Number of active PIM Channels: " & NrCh.ToString)
            SearchPIMChnls = NrCh
        Catch ex As Exception
            TT.AddToEventLog("Error found in SearchPIMChnls SUB")
        End Try
    End Function


    ''' <summary>
    ''' Character 38 of the code block flags the Pro PIM option. Any character other than "0" or "1"
    ''' falls through and returns the Boolean default False.
    ''' </summary>
    Private Function ProfPIM(ByVal CB As String) As Boolean

        Dim Num As String = Mid(CB, 38, 1)

        Select Case Num
            Case "0" 'Is NO PRO version
                ProfPIM = False
            Case "1" 'Is PRO version enabled
                ProfPIM = True

        End Select
    End Function
    ''' <summary>
    ''' Character 39 flags whether RF calculation is licensed together with PIM. As in ProfPIM, an
    ''' unexpected character returns False.
    ''' </summary>
    Private Function RFwithPIM(ByVal CB As String) As Boolean

        Dim Num As String = Mid(CB, 39, 1)

        Select Case Num
            Case "0" 'IS only PIMCalc, NO RFcalc
                RFwithPIM = False
            Case "1" 'Is with RFCalc & PIMCalc
                RFwithPIM = True

        End Select
    End Function

    ''' <summary>
    ''' Checks a hardware identifier against the 4-digit checksum stored at characters 27 to 30 of
    ''' the code block. SearchHD does the same with characters 31 to 34.
    ''' </summary>
    Private Function SearchMB(ByVal CB As String, ByVal MB As String) As Boolean
        Dim CheckKey As String = Mid(CB, 27, 4)
        Dim ID As String = MB
        Dim SD As Integer = 0

        ' The checksum is the plain sum of the character codes, so "AB" gives 65 + 66 = 131 and is
        ' formatted as "0131". An empty ID sums to 0 and gives "0000". The order of characters
        ' does not change the sum.
        For t As Integer = 1 To Len(ID)
            SD += Asc(Mid(ID, t, 1))
        Next

        ' A sum above 9999 formats to five digits and can never equal the 4-character slice, so it
        ' always returns False.
        If CheckKey = Format(SD, "0000") Then
            SearchMB = True
        Else
            SearchMB = False
        End If

    End Function


    ''' <summary>
    ''' Works like SearchMB, but reads the checksum from characters 31 to 34.
    ''' </summary>
    Private Function SearchHD(ByVal CB As String, ByVal HD As String) As Boolean
        Dim CheckKey As String = Mid(CB, 31, 4)
        Dim ID As String = HD
        Dim SD As Integer = 0

        For t As Integer = 1 To Len(ID)
            SD += Asc(Mid(ID, t, 1))
        Next

        If CheckKey = Format(SD, "0000") Then
            SearchHD = True
        Else
            SearchHD = False
        End If

    End Function

    ''' <summary>
    ''' Rebuilds a 4-digit version from characters 9, 10, 21 and 22. Each digit is stored as its
    ''' nines-complement, for example a stored "3" becomes "6".
    ''' </summary>
    Private Function SearchMyVersion(ByVal CB As String) As String

        Dim CheckKey As String = ""
        ' Val of a non-digit or missing character is 0, which turns into "9" here. A value of Val
        ' above 9 cannot occur for a single character.
        CheckKey = Format(9 - Val(Mid(CB, 9, 1)), "0")
        CheckKey += Format(9 - Val(Mid(CB, 10, 1)), "0")
        CheckKey += Format(9 - Val(Mid(CB, 21, 1)), "0")
        CheckKey += Format(9 - Val(Mid(CB, 22, 1)), "0")

        SearchMyVersion = CheckKey
    End Function

    ''' <summary>
    ''' Uses the same nines-complement decoding on characters 35 and 36 to give the 2-digit paid
    ''' main version, for example stored "98" becomes "01". FinalLicenseMessage compares the result
    ''' with "00".
    ''' </summary>
    Private Function SearchMyPaidMainVersion(ByVal CB As String) As String
        Dim CheckKey As String = ""
        CheckKey = Format(9 - Val(Mid(CB, 35, 1)), "0")
        CheckKey += Format(9 - Val(Mid(CB, 36, 1)), "0")

        SearchMyPaidMainVersion = CheckKey
    End Function

    ''' <summary>
    ''' Decodes a date in which each two-digit part is stored as 50 minus its value. It sets the
    ''' shared Globals.WebLicencedDate as a side effect and logs the date.
    ''' </summary>
    Private Function SearchMyVersionDate(ByVal CB As String) As Date
        ' Year from characters 25-26, month from 17-18, day from 1-2. For example, stored "27",
        ' "44", "35" gives "2023-06-15". An impossible month or day makes Date.Parse throw, and
        ' this function does not catch it.
        Dim d As String = "20" & Format(50 - Val(Mid(CB, 25, 2)), "00") & "-" & Format(50 - Val(Mid(CB, 17, 2)), "00") & "-" & Format(50 - Val(Mid(CB, 1, 2)), "00")
        Dim Valdat As Date = Date.Parse(d)
        Globals.WebLicencedDate = Valdat
        TT.AddToEventLog("The paid start-date is: " & Format(Valdat, "dd-MMM-yy"))
        SearchMyVersionDate = Valdat
    End Function
    ''' <summary>
    ''' Splits the licence string into fixed-length blocks and returns the first block whose encoded
    ''' ID matches ID, or an empty string when none matches.
    ''' </summary>
    Private Function SearchMyCodeBlock(ByVal LicStr As String, ByVal BlockLength As Integer, ByVal ID As String) As String
        ' Nr is the block count. It is a Double, so a string length that is not a multiple of
        ' BlockLength gives a fractional count.
        Dim Nr As Double = Len(LicStr) / BlockLength
        If AdminMode Then
            TT.AddToEventLog("Tot number of licenses found : " & Nr)
        End If

        Dim MyCheck As String = ""
        Dim CheckKey As String = ""
        Dim LicStrParsed As String = ""
        For t As Integer = 0 To Nr - 1
            ' Only blocks 2 to Nr - 3 are checked. The first two and last two blocks are never
            ' compared.
            If (t > 1) And (t < Nr - 2) Then
                TT.MB("Checking license #: " & t.ToString)
                ' Blocks are sliced with BlockSize, a value held outside this function, not with
                ' the BlockLength parameter. Block t starts at character t * BlockSize + 1.
                CheckKey = Mid(LicStr, t * BlockSize + 1, BlockSize)
                ' Five two-digit fields at offsets 5, 7, 13, 15 and 23 are stored as 99 minus
                ' their value. Together they give a ten-digit ID, for example "87" decodes to
                ' "12".
                MyCheck = Format(99 - Val(Mid(CheckKey, 5, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 7, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 13, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 15, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 23, 2)), "00")
                ' Option Compare Text applies to this comparison, and Trim removes surrounding
                ' spaces on both sides.
                If Trim(MyCheck) = Trim(ID) Then
                    LicStrParsed = CheckKey
                    Exit For
                Else
                    LicStrParsed = ""
                End If
            End If
        Next t
        SearchMyCodeBlock = LicStrParsed
    End Function

    ''' <summary>
    ''' Uses the same block scan and ID decoding as SearchMyCodeBlock, but compares with the form
    ''' field MyID and returns only whether a match exists.
    ''' </summary>
    Private Function SearchMyID(ByVal LicStr As String, ByVal BlockLength As Integer) As Boolean
        Dim Nr As Double = Len(LicStr) / BlockLength
        ' TT.MB is called here and once for each checked block, so a long licence string produces
        ' many calls.
        TT.MB("Tot number of licenses found : " & Nr)

        Dim MyCheck As String = ""
        Dim CheckKey As String = ""

        For t As Integer = 0 To Nr - 1
            If (t > 1) And (t < Nr - 2) Then
                TT.MB("Checking license #: " & t.ToString)
                CheckKey = Mid(LicStr, t * BlockSize + 1, BlockSize)
                MyCheck = Format(99 - Val(Mid(CheckKey, 5, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 7, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 13, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 15, 2)), "00")
                MyCheck += Format(99 - Val(Mid(CheckKey, 23, 2)), "00")
                ' The result is set only inside the checked range. If no block is checked the
                ' function returns the default False, and a match exits the loop so that it stays
                ' True.
                If Trim(MyCheck) = Trim(MyID) Then
                    SearchMyID = True
                    TT.AddToEventLog("BINGO! the UserID was found")
                    Exit For
                Else
                    SearchMyID = False
                End If
            End If
        Next t

    End Function

    ''' <summary>
    ''' Downloads a page and returns the text found between the markers "WINRFCALC" and "CALCULATE".
    ''' Any failure returns an empty string.
    ''' </summary>
    Private Function GetLicensesString(ByVal url As String) As String
        'the response string
        Dim licensestring As String = ""
        Try
            'our URL wrapped in the Uri class
            Dim uri As New Uri(url)

            'the class that makes the call
            'this class is used to get web STREAMS
            Dim request As HttpWebRequest = WebRequest.Create(uri)
            ' The timeout is 10 seconds. A timeout throws a WebException, which the Catch below
            ' turns into an empty result.
            request.Timeout = 10000

            'the class that responds to the call
            Dim response As HttpWebResponse = request.GetResponse()

            Dim Str As String = ""
            ' For a non-OK status, Str stays empty. Both InStr calls then return 0, and the
            ' negative length in Mid throws, so an empty string is returned.
            If response.StatusCode = HttpStatusCode.OK Then
                Dim receiveStream As Stream = response.GetResponseStream()
                Dim readStream As StreamReader = Nothing

                ' When the server sends no charset, StreamReader falls back to its default
                ' encoding of UTF-8.
                If response.CharacterSet = Nothing Then
                    readStream = New StreamReader(receiveStream)
                Else
                    readStream = New StreamReader(receiveStream, Encoding.GetEncoding(response.CharacterSet))
                End If
                Str = readStream.ReadToEnd()
                response.Close()
                readStream.Close()
            End If

            Dim sq1 As String = "WINRFCALC"
            Dim sq2 As String = "CALCULATE"

            ' CompareMethod.Binary makes the marker search case-sensitive even under Option
            ' Compare Text.
            Dim start As Integer = InStr(Str, sq1, CompareMethod.Binary)
            Dim fin As Integer = InStr(Str, sq2, CompareMethod.Binary)
            ' Both markers are 9 characters long, so subtracting Len(sq2) gives the exact gap. For
            ' example, start = 5 and fin = 50 take 36 characters from position 14 up to position
            ' 49, just before "CALCULATE".
            licensestring = Mid(Str, start + Len(sq1), fin - start - Len(sq2))
            TT.DB("The length of the license string is : " & Len(licensestring))
            Return licensestring

        Catch
            Return licensestring
        End Try
    End Function
#End Region


End Class
