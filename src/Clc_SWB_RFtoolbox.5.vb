Imports System.Net
Imports System.Runtime.Serialization.Json

Partial Public Class Clc_SWB_RFtoolbox
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Without a settings file this is a first run: Welcome and the start-code page open for the
    ''' user's details. Otherwise the settings give the user ID; a user who is not known yet enters
    ''' the start code received for that ID, and only a matching code makes the user known.
    ''' </summary>
    Private Sub StartCodeProcesWithInternet()
        If Not FileIO.FileSystem.FileExists(RFTfileName) Then
            StartUpPrint("First start of WinRFCalc, please enter your details")
            screen = Screen.FromControl(Me)
            WebBrowser_StartRequest.StartPosition = FormStartPosition.Manual
            WebBrowser_StartRequest.Location = screen.Bounds.Location + New Point(400, 400)
            WebBrowser_StartRequest.Show()
            Welcome.StartPosition = FormStartPosition.Manual
            Welcome.Location = screen.Bounds.Location + New Point(100, 100)
            Welcome.Show()
            Exit Sub
        End If

        ReadINI()
        Try
            MyRandomNumber = CInt(ProgSet.RandomUserNumber)
            MyID = ProgSet.RandomUserNumber.ToString
            StartUpPrint("User ID " & MyID)
            If ProgSet.UserIsKnown Then Exit Sub

            CodeStr = "|SC|" & Trim(ProgSet.YourFirstName) & "|" & Trim(ProgSet.YourLastName) & "|" & Trim(ProgSet.YourEmail) & "|" & MyID & "|"
            Answer = InputBox("Please enter the start code you received for your request" & vbCrLf & vbCrLf & CodeStr, "Start-up code " & MyID, "")
            StartCode = CInt(Val(Answer))
            StartCodefrmID = CInt(Mid(MyID, 1, 5) ^ 2 + CInt(Mid(MyID, 3, 2)) - CInt(Mid(MyID, 5, 2)) + CInt(Mid(MyID, 7, 2)) - CInt(Mid(MyID, 9, 2)) + CInt(Mid(Replace(ThisVersion, ".", ""), 1, 4)))
        Catch
            ' A user ID or code that cannot be read or worked out counts as a code that does not match.
            StartCodefrmID = Not StartCode
        End Try
        If StartCode <> StartCodefrmID Then
            DR = MessageBox.Show("The start code is not valid for user ID " & MyID & "." & vbCrLf & vbCrLf & "WinRFCalc closes.", "Start-up code", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If
        ProgSet.UserIsKnown = True
        WriteINI()
        StartUpPrint("Start code accepted, user is known")
    End Sub

    ''' <summary>
    ''' Reads the latest-version reply (JsonRoot) from the download page. With no reply the program
    ''' runs on; a newer main version than this one ends it.
    ''' </summary>
    Private Sub VersionCheck()
        Dim Reply As JsonRoot
        Try
            Dim request As HttpWebRequest = WebRequest.Create(New Uri(LicencePage(0) & "latestversion.json"))
            request.Timeout = 10000
            Using response As HttpWebResponse = request.GetResponse()
                Reply = New DataContractJsonSerializer(GetType(JsonRoot)).ReadObject(response.GetResponseStream())
            End Using
        Catch
            StartUpPrint("No reply on the latest version, version not checked")
            Exit Sub
        End Try
        If Not Reply.ok Then Exit Sub

        WebLastVersion = Reply.latestversion.version
        WebReleaseDate = Reply.latestversion.versiondate
        WebLastInfo = Reply.latestversion.versioninfo
        AboutLastVersion = WebLastVersion
        WebMainVersionNumber = Val(Mid(Replace(WebLastVersion, ".", ""), 1, 2))
        StartUpPrint("Latest version V" & WebLastVersion & " of " & WebReleaseDate)

        If WebMainVersionNumber > ThisMainVersionNumber Then
            DR = MessageBox.Show("Version " & WebLastVersion & " of " & WebReleaseDate & " must be installed before you can use WinRFCalc." & vbCrLf & vbCrLf & WebLastInfo & vbCrLf & vbCrLf & "WinRFCalc closes.", "Version check", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        End If
    End Sub

End Class
