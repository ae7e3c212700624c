' Stand-in for the daytime time server (TCP port 13) that the program asks at start.
' The real server is outside this machine; this one answers each connection with this
' machine's UTC time in the daytime line format that NIST() reads:
' a line break, then "MJD YY-MM-DD HH:MM:SS 00 0 0 0.0 UTC(NIST) *".
' Usage: TimeServer [address] [port]   (default 127.0.0.1 13)

Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module TimeServer

    Function DaytimeLine(ByVal Utc As Date) As String
        Dim MJD As Integer = CInt(Math.Floor((Utc.Date - New Date(1858, 11, 17)).TotalDays))
        Return vbLf & MJD.ToString & " " & Utc.ToString("yy-MM-dd HH:mm:ss") & " 00 0 0   0.0 UTC(NIST) * " & vbLf
    End Function

    Sub Main(ByVal args As String())
        Dim Address As IPAddress = IPAddress.Parse(If(args.Length > 0, args(0), "127.0.0.1"))
        Dim Port As Integer = If(args.Length > 1, CInt(args(1)), 13)
        Dim Listener As New TcpListener(Address, Port)
        Listener.Start()
        Console.WriteLine("Daytime stand-in on " & Address.ToString & ":" & Port)
        Do
            Using Client As TcpClient = Listener.AcceptTcpClient()
                Dim Reply As Byte() = Encoding.ASCII.GetBytes(DaytimeLine(Date.UtcNow))
                Client.GetStream().Write(Reply, 0, Reply.Length)
            End Using
        Loop
    End Sub

End Module
