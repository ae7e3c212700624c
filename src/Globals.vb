' Shared state for the whole application: record layouts for random-access settings, license and
' favorites files, file paths built from the Common Documents folder and the assembly version, and
' many public variables read and written across forms. Each record structure has a matching RecLen
' field computed once at module initialization with Len. Len counts each VBFixedString field at
' its declared width, so that value is the byte size of one record. Path fields are also fixed
' when the module first loads, so later changes to the working directory or version do not update
' them.
Imports System.Drawing.Drawing2D
Imports System.Dynamic
Imports System.Globalization
Imports System.IO
Imports System.Media
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports ZedGraph


Module Globals

    ''' <summary>
    ''' Fixed-width record layout: when written with FilePut, each VBFixedString field is padded or
    ''' cut to its declared width, so every record has the same size. Adding, removing or reordering
    ''' fields changes the record length and the byte offsets, so files already written with the
    ''' earlier layout no longer read back field for field.
    ''' </summary>
    Public Structure ProgSettings  'open file record (random) for PIM Setting
        Dim RandomUserNumber As Long
        <VBFixedString(25)> Dim YourFirstName As String
        <VBFixedString(25)> Dim YourLastName As String
        <VBFixedString(50)> Dim YourEmail As String
        <VBFixedString(50)> Dim YourCompany As String
        Dim LogIsOn As Boolean
        Dim HaveSeenNewPage As Boolean
        Dim UserIsKnown As Boolean

        Dim LastSuccesfulLicenseCheckDate As DateTime
        <VBFixedString(4)> Dim InstalledVersion As String
        <VBFixedString(4)> Dim LicencedVersion As String
        <VBFixedString(20)> Dim WebCode As String
        Dim AskFeedback As Integer 'once we ask for feedback on a form, we need to wait 14 days until 2nd time
        Dim OpenFeedBackFormDate As DateTime ' at the very first time
        Dim Opt0 As Boolean
        Dim Opt1 As Boolean
        Dim Opt2 As Boolean
        Dim Opt3 As Boolean
        Dim Opt4 As Boolean
        Dim Opt5 As Boolean
        Dim Opt6 As Boolean
        Dim Opt7 As Boolean
        Dim Opt8 As Boolean
        Dim Opt9 As Boolean
        Dim Opt10 As Boolean
        Dim Opt11 As Boolean
        Dim Opt12 As Boolean
        Dim Opt13 As Boolean
        Dim Opt14 As Boolean
        Dim Opt15 As Boolean

        <VBFixedString(25)> Dim ReservedStr0 As String
        <VBFixedString(25)> Dim ReservedStr1 As String
        <VBFixedString(25)> Dim ReservedStr2 As String
        <VBFixedString(25)> Dim ReservedStr3 As String
        <VBFixedString(25)> Dim ReservedStr4 As String
        <VBFixedString(25)> Dim ReservedStr5 As String
        <VBFixedString(25)> Dim ReservedStr6 As String
        <VBFixedString(25)> Dim ReservedStr7 As String
        <VBFixedString(25)> Dim ReservedStr8 As String
        <VBFixedString(25)> Dim ReservedStr9 As String
        <VBFixedString(25)> Dim ReservedStr10 As String
        Dim ReservedLong0 As Long
        Dim ReservedLong1 As Long
        Dim ReservedLong2 As Long
        Dim ReservedLong3 As Long
        Dim ReservedLong4 As Long
        Dim ReservedLong5 As Long
        Dim ReservedLong6 As Long
        Dim ReservedLong7 As Long
        Dim ReservedLong8 As Long
        Dim ReservedLong9 As Long
        Dim ReservedInteger0 As Integer
        Dim ReservedInteger1 As Integer
        Dim ReservedInteger2 As Integer
        Dim ReservedInteger3 As Integer
        Dim ReservedInteger4 As Integer
        Dim ReservedInteger5 As Integer
        Dim ReservedInteger6 As Integer
        Dim ReservedInteger7 As Integer
        Dim ReservedInteger8 As Integer
        Dim ReservedInteger9 As Integer
        Dim ReservedInteger10 As Integer

    End Structure
    ''' <summary>
    ''' Has the same first eight fields as ProgSettings, in the same order with the same types and
    ''' widths, so this layout matches the leading part of a ProgSettings record. Its length,
    ''' RecLenOldProgSet, is shorter.
    ''' </summary>
    Public Structure OldProgSettings  'open file record (random) for PIM Setting
        Dim RandomUserNumber As Long
        <VBFixedString(25)> Dim YourFirstName As String
        <VBFixedString(25)> Dim YourLastName As String
        <VBFixedString(50)> Dim YourEmail As String
        <VBFixedString(50)> Dim YourCompany As String
        Dim LogIsOn As Boolean
        Dim HaveSeenNewPage As Boolean
        Dim UserIsKnown As Boolean
    End Structure
    ''' <summary>
    ''' Sixteen 25-character name slots followed by two integers; a name longer than 25 characters
    ''' is cut when the record is written.
    ''' </summary>
    Public Structure Favorites 'open file record (random) for favorite settings
        <VBFixedString(25)> Dim Fav1 As String
        <VBFixedString(25)> Dim Fav2 As String
        <VBFixedString(25)> Dim Fav3 As String
        <VBFixedString(25)> Dim Fav4 As String
        <VBFixedString(25)> Dim Fav5 As String
        <VBFixedString(25)> Dim Fav6 As String
        <VBFixedString(25)> Dim Fav7 As String
        <VBFixedString(25)> Dim Fav8 As String
        <VBFixedString(25)> Dim Fav9 As String
        <VBFixedString(25)> Dim Fav10 As String
        <VBFixedString(25)> Dim Fav11 As String
        <VBFixedString(25)> Dim Fav12 As String
        <VBFixedString(25)> Dim Fav13 As String
        <VBFixedString(25)> Dim Fav14 As String
        <VBFixedString(25)> Dim Fav15 As String
        <VBFixedString(25)> Dim Fav16 As String
        Dim Xpos As Integer
        Dim Ypos As Integer
    End Structure
    ''' <summary>
    ''' Every field is an Integer, so the record length is fixed without any VBFixedString
    ''' attributes, and field order alone sets each value's offset.
    ''' </summary>
    Public Structure TrialStarts 'open file record (random) for trial starts
        Dim MyVersion As Integer
        Dim OpenFIRDesign As Integer
        Dim OpenBW_LP As Integer
        Dim OpenBW_HP As Integer
        Dim OpenBW_BP As Integer
        Dim OpenBW_BR As Integer
        Dim OpenCH_LP As Integer
        Dim OpenCH_HP As Integer
        Dim OpenCH_BP As Integer
        Dim OpenCH_BR As Integer
        Dim OpenCascaded As Integer
        Dim ZoomInAnyGraph As Integer
        Dim PowerUnitConv As Integer
        Dim RFMixerSpurs As Integer
        Dim FreqWaveLen As Integer
        Dim OpenRIDesign As Integer
        Dim OpenCIDesign As Integer
        Dim OpenSkinDepth As Integer
        Dim OpenImproveVSWR As Integer
        Dim OpenAttenuate As Integer
        Dim DBOHopen As Integer
        Dim PowerFactor As Integer

        Dim Form0 As Integer
        Dim Form1 As Integer
        Dim Form2 As Integer
        Dim Form3 As Integer
        Dim Form4 As Integer
        Dim Form5 As Integer
        Dim Form6 As Integer
        Dim Form7 As Integer
        Dim Form8 As Integer
        Dim Form9 As Integer
    End Structure
    ''' <summary>
    ''' Seven Long codes, a Single and four fixed-width strings; the declaration order defines the
    ''' byte layout on disk, so fields must not be reordered.
    ''' </summary>
    Public Structure LicenseData
        Dim RandomUserNumber As Long  'open  file RFTtracking.rft  (random) for license information
        Dim LicCode1 As Long 'license code on web
        Dim LicCode2 As Long
        Dim LicCode3 As Long
        Dim LicCode4 As Long
        Dim LicCode5 As Long
        Dim LicCode6 As Long
        Dim LicCode7 As Long
        Dim StrLen As Single
        <VBFixedString(25)> Dim YourFirstName As String
        <VBFixedString(25)> Dim YourLastName As String
        <VBFixedString(50)> Dim YourEmail As String
        <VBFixedString(50)> Dim YourCompany As String
    End Structure 'open file record (random) for license information
    ''' <summary>
    ''' Element type of the HIRFcw and HIRFpulsed arrays declared at the end of this module.
    ''' </summary>
    Public Structure AmpAnt
        Dim FreqMHz As Double
        Dim PNet As Double
        Dim GdBiBoreSight As Double
        Dim Beam_3dB As Double
    End Structure
    Public Structure SoftwarePricing 'open price file record (random) for prices
        Dim RFbase As Integer
        Dim RFHIRF As Integer
        Dim RFOpt1 As Integer
        Dim RFopt2 As Integer
        Dim RFopt3 As Integer
        Dim RFopt4 As Integer
        Dim RFopt5 As Integer
        Dim RFopt6 As Integer
        Dim RFopt7 As Integer
        Dim PIMbase As Integer
        Dim PIM4ch As Integer
        Dim PIM8ch As Integer
        Dim PIM12ch As Integer
        Dim PIM16ch As Integer
        Dim PIMopt3 As Integer
        Dim PIMopt4 As Integer
        Dim PIMopt5 As Integer
        Dim PIMopt6 As Integer
        Dim PIMopt7 As Integer
    End Structure
    Public Structure FIRsettings
        ''' <summary>
        ''' Only two characters of FilterType survive a write to the record; longer values are
        ''' truncated.
        ''' </summary>
        <VBFixedString(2)> Dim FilterType As String
        Dim FA As Long
        Dim FB As Long
        Dim M As Long
        Dim FS As Long
        Dim DB As Long
    End Structure
    Public Structure RelativeVreakDownVoltages
        Dim Freq As Double
        Dim Factor As Double
        Dim Multi3cm As Double ' Multiplication factor when fitted through 0.5cm and 0.9 cm Vak Vb's
    End Structure

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Public ThisDay As Date
    Public SystemDebug As Boolean
    Public screen As Screen
    Public Device As String = ""
    ''' <summary>
    ''' Declared without a type, so it is an Object. FirstOrDefault yields Nothing when the primary
    ''' screen is the only one, so callers get Nothing on a single-monitor system. It is evaluated
    ''' once at module initialization, so monitors attached later are not seen.
    ''' </summary>
    Public secondaryMonitor = Screen.AllScreens.FirstOrDefault(Function(x) Not x.Primary)

    ''' <summary>
    ''' CurDir returns the process working directory at the moment the module initializes. When the
    ''' program is started from elsewhere, this can differ from the executable's folder, and
    ''' FreeStartsFile is built from it.
    ''' </summary>
    Public MyDirectory As String = CurDir() 'directory where this program is run from
    Public ApplicationDirectory As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    Public MyRootDirectory As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonDocuments)
    Public RFTfileName As String = MyRootDirectory & "\WinRFCalc\Settings\WinRFCalc" & Mid(Replace(My.Application.Info.Version.ToString, ".", "", 1, -1, vbText), 1, 2) & "00.rft"
    Public ExistingRFTfileName As String = MyRootDirectory & "\WinRFCalc\Settings\WinRFCalc" & Val(CDbl(Replace(My.Application.Info.Version.ToString, ".", "", 1, -1, vbText)) - 100).ToString & ".rft"
    ''' <summary>
    ''' Holds only a folder path ending in a backslash; a file name has to be appended before use.
    ''' </summary>
    Public LicenseFile As String = MyRootDirectory & "\WinRFCalc\Settings\"
    Public FavsFileName As String = MyRootDirectory & "\WinRFCalc\Settings\" & "WinRFCalc.fav" ' filename user favorite setting file (Win7)
    Public IconFile As String = MyRootDirectory & "\WinRFCalc\Supportfiles\ProgramIcon\RF_Favicon.ico"
    Public PDFfilepath As String = MyRootDirectory & "\WinRFCalc\supportfiles\appnotes\"
    ''' <summary>
    ''' Built from MyDirectory rather than MyRootDirectory, so it follows the working directory
    ''' captured at startup instead of the shared documents folder.
    ''' </summary>
    Public FreeStartsFile As String = MyDirectory & "\WinRFCalc.exe.WebView2\EBWebView\ShaderCache\data_x.dll"
    Public AdminDetectFile As String = MyRootDirectory & "\WinRFCalc\Settings\iamadmin_override.txt"
    Public PIMTempFile As String = MyRootDirectory & "\WinRFCalc\Settings\PIM.tmp"
    Public RFTeventlogFile As String = MyRootDirectory & "\WinRFCalc\Settings\eventlog.txt"
    Public NoiseLogFile As String = MyRootDirectory & "\WinRFCalc\Settings\noise.txt"
    Public FileNumber As Integer

    Public Prices As SoftwarePricing
    Public Fav As Favorites
    ''' <summary>
    ''' Evaluated once at module load on the default instance; Len counts each 25-character field at
    ''' its fixed width, giving the byte length of one Favorites record.
    ''' </summary>
    Public RecLenFav As Integer = Len(Fav)
    Public LD As LicenseData
    Public RecLenLD As Integer = Len(LD)
    Public SS As TrialStarts
    Public RecLenSS As Integer = Len(SS)
    Public OldProgSet As OldProgSettings
    Public RecLenOldProgSet As Integer = Len(OldProgSet)
    Public ProgSet As ProgSettings
    ''' <summary>
    ''' Same pattern as RecLenFav: any field added to ProgSettings changes this value automatically,
    ''' but files already on disk keep the old record size.
    ''' </summary>
    Public RecLenProgSet As Integer = Len(ProgSet)
    Public FIRset As FIRsettings
    Public RecLenFIRset As Integer = Len(FIRset)
    Public MyRandomNumber As Integer

    ''' <summary>
    ''' These dynamic arrays stay Nothing until they are ReDim'd or assigned, and indexing them
    ''' before that throws.
    ''' </summary>
    Public FilterCoef() As Double
    Public FilterCoefStr() As String
    Public SampleFreq As Integer
    Public RBDV As RelativeVreakDownVoltages
    Public SystemCulture As CultureInfo

    Public InternetIsOn As Boolean = False
    Public WebOK As Boolean = False
    Public WebReply As String
    Public WebLastVersion As String = "", WebReleaseDate As String = "", WebLastInfo As String = ""
    Public AboutLastVersion As String = ""
    Public WebReplyMsg As String = ""
    Public MySoftwareVersion As String = ""
    Public LatestVersion As String = ""
    Public VersionWarning As String = ""
    Public FeedBackFromForm As String
    Public FlashTimer As Integer = 500
    Public StatusTextVersion As Boolean = True
    Public FlashCounter As Integer = 15
    Public PIM_RXoffset As Single = -45

    ''' <summary>
    ''' Untyped, so it is an Object holding 511. The arrays below use it as their upper bound,
    ''' giving 512 elements indexed 0 to 511. Their size is fixed at initialization, so changing
    ''' AVGsize later does not resize them.
    ''' </summary>
    Public AVGsize = 511
    Public AVG(AVGsize) As Double
    Public AVGre(AVGsize) As Double
    Public AVGre1(AVGsize) As Double
    Public AVGre2(AVGsize) As Double
    Public AVGre3(AVGsize) As Double
    Public AVGre4(AVGsize) As Double
    Public AVGre5(AVGsize) As Double
    Public AVGre6(AVGsize) As Double
    Public AVGre7(AVGsize) As Double
    Public AVGre8(AVGsize) As Double
    Public AVGre9(AVGsize) As Double
    Public AVGre10(AVGsize) As Double
    Public PDFviewerfile As String
    Public ZoomFFTinput As Double()
    Public ZoomBufferLength As Long
    Public ZoomedSampleRate As Long
    Public strComputerName As String
    Public LogfileName As String
    Public MyLogging As Boolean
    Public GetNewerVersion As Boolean
    ''' <summary>
    ''' The three-argument FromArgb sets alpha to 255, so this color is fully opaque.
    ''' </summary>
    Public TopBarColor As Color = Color.FromArgb(66, 115, 203)
    Public StrtDate As Date
    Public EndDate As Date
    Public ProPeriod As Double
    Public ProRequestOpensource As String
    Public PaidMainVersion As String
    Public BlockSize As Integer = 53
    Public ProVersion As Boolean = False
    Public VersionExtension As String = ""
    Public WebURI As Uri
    Public BrowserIsLoaded As Boolean = False
    Public TrialRequested As Boolean = False
    Public YouTubeVideo As String
    Public StrMyLicense As String = ""
    ''' <summary>
    ''' The string is converted to a Date at run time. Day and month are both 01, so the result does
    ''' not depend on whether the culture puts day or month first.
    ''' </summary>
    Public Startdate As Date = "01-01-00" '01-01-2000 00:00:00
    Public MaxFormOpenings As Integer = 5
    Public AllowProTesting As Boolean = False
    ''' <summary>
    ''' Untyped, so it is an Object holding a String.
    ''' </summary>
    Public StatusText2 = "Licensed version has 100% functionality"
    Public YouTubeON As Boolean = True
    Public MagLoopShowed As Boolean = False
    Public PlateCapShowed As Boolean = False
    Public MsgBoxOn As Boolean = False
    Public DebugOn As Boolean = False
    Public myReportsDir As String = ""
    Public myPNGdir As String = "PNG-temp"
    Public reportName As String = ""
    Public reportFileName As String = ""
    Public WebLicencedDate As DateTime
    Public WebLicencedVersion As String = ""
    Public MBfound As Boolean = False
    Public HDfound As Boolean = False
    Public ThisVersion As String
    Public ThisVersionNumber As Integer
    Public ThisMainVersionNumber As Integer
    Public ThisSubVersionNumber As Integer
    Public ThisVersionLicenseDate As DateTime
    Public WebVersion As String
    Public WebVersionNumber As Integer
    Public WebMainVersionNumber As Integer
    Public WebSubVersionNumber As Integer
    Public LicencedVersion As String = ""
    Public NISTtime As Date

    Public AdminMode As Boolean = False

    ''' <summary>
    ''' Both arrays stay Nothing until filled, and their paired file-name fields start as "n.a.".
    ''' </summary>
    Public HIRFcw() As AmpAnt
    Public HIRFpulsed() As AmpAnt
    Public HIRFcwFileName As String = "n.a."
    Public HIRFpulsedFileName As String = "n.a."
    Public SeeHIRFcw As Boolean
    Public SeeHIRFpulsed As Boolean


End Module
