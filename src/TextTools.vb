Imports System.IO

''' <summary>
''' Small text helpers every form creates as TT: the event log, debug and message-box switches,
''' text files, the time-server check and the usage data lines.
''' </summary>
Public Class TextTools

    Private ReadOnly MsgFile As String = MyRootDirectory & "\WinRFCalc\Settings\Msg.txt"

    ''' <summary>Appends one line, with the time, to the program's event log.</summary>
    Public Sub AddToEventLog(ByVal Line As String)
        Directory.CreateDirectory(Path.GetDirectoryName(RFTeventlogFile))
        File.AppendAllText(RFTeventlogFile, Now.ToString & " " & Line & vbCrLf)
    End Sub

    ''' <summary>Prints a debug line only when DebugOn is set.</summary>
    Public Sub DB(ByVal Line As String)
        If DebugOn Then Debug.Print(Line)
    End Sub

    ''' <summary>Shows a message box only when MsgBoxOn is set.</summary>
    Public Sub MB(ByVal Line As String)
        If MsgBoxOn Then MessageBox.Show(Line)
    End Sub

    Public Function LoadTextFile(ByVal FileName As String) As String
        Return File.ReadAllText(FileName)
    End Function

    ''' <summary>True when the time server that NIST() reads answers on TCP port 13.</summary>
    Public Function CheckNISTConnection() As Boolean
        Try
            Using Client As New Net.Sockets.TcpClient()
                Return Client.ConnectAsync("time.nist.gov", 13).Wait(3000) AndAlso Client.Connected
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Composes the usage data line, e.g. [OF]Calculator friis::MyRandomNumber;FormName*[/OF].
    ''' No host is named for it, so the line is kept in Msg.txt, which ClearMessages replays.
    ''' </summary>
    Public Function DataToRodem(ByVal Tag As String, ByVal ID As String, ByVal FormName As String, ByVal Msg As String, ByVal Online As Boolean) As String
        Dim Line As String = Tag & Msg & "::" & ID & ";" & FormName & "*" & Replace(Tag, "[", "[/", 1, 1)
        Directory.CreateDirectory(Path.GetDirectoryName(MsgFile))
        File.AppendAllText(MsgFile, Line & vbCrLf)
        Return Line
    End Function

    Public Function DataToElravo(ByVal Tag As String, ByVal ID As String, ByVal FormName As String, ByVal Msg As String, ByVal Online As Boolean) As String
        Return DataToRodem(Tag, ID, FormName, Msg, Online)
    End Function

    ''' <summary>Hands on one stored data line; with no host named, it goes to the event log.</summary>
    Public Function MsgLinesToRodem(ByVal Line As String, ByVal Online As Boolean) As String
        AddToEventLog(Line)
        Return Line
    End Function

End Class
