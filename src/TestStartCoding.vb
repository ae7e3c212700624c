' Builds a pipe-delimited start code from the application version, a random number and fixed test
' fields, then parses it straight back and writes both the code and the recovered values to rtb.
' Button1 switches Running on and off, and each Timer1 tick runs the full encode-and-decode round
' only while Running is True. CodeVersion stores the version as complemented, reversed digits, and
' DeCodeVersion undoes that when its base is 9. The random number is stored minus the numeric
' version, so the decoder adds the version back to rebuild it as NewID.
Option Compare Text
Imports System.Console

Public Class TestStartCoding
    Dim Running As Boolean = False
    Dim MyID As Integer
    ''' <summary>
    ''' Holds the decoded EndVal plus the decoded version, which gives back the random number drawn
    ''' on that tick.
    ''' </summary>
    Dim NewID As String
    Private Sub TestStartCoding_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Running = False Then
            Exit Sub
        End If
        Dim p As Integer = 1
        MyRandomNumber = GetRandomNum() ' getrandon nummer toch voor input
        Dim StartCode As String = "|SC" & CodeVersion(Trim(Replace(My.Application.Info.Version.ToString, ".", ""))) & "|"
        Dim C As Integer = CInt(Val(Replace(My.Application.Info.Version.ToString, ".", "")))
        ' The version is subtracted here and added back when NewID is built below.
        Dim EndVal As String = CStr(MyRandomNumber - C)
        rtb.Text = rtb.Text & "Coderen" & vbCrLf
        StartCode = StartCode & Trim("john") & "|" & Trim("doe") & "|" & Trim("john.doe@mail.example") & "|" & EndVal.ToString & "|" & "TESTING" & "|"
        rtb.Text = rtb.Text & StartCode & vbCrLf
        rtb.Text = rtb.Text & vbCrLf
        ' =================================================================================================
        ' Nu deCoderen
        rtb.Text = rtb.Text & "Nu DeCoderen" & vbCrLf
        Dim MyCopyString As String = Trim(StartCode)
        Dim t As Integer = 0
        ' The finished code always has seven pipes, so z(0) to z(6) get one position each, and
        ' field i lies between z(i) and z(i+1).
        Dim z(8)
        Do
            If Mid(MyCopyString, p, 1) = "|" Then
                z(t) = p
                t = t + 1
            End If
            p = p + 1
        Loop Until t = 7
        Debug.Print(Mid(MyCopyString, z(0) + 1, z(1) - z(0) - 1))
        Debug.Print(Mid(MyCopyString, z(1) + 1, z(2) - z(1) - 1))
        Debug.Print(Mid(MyCopyString, z(2) + 1, z(3) - z(2) - 1))
        Debug.Print(Mid(MyCopyString, z(3) + 1, z(4) - z(3) - 1))
        Debug.Print(Mid(MyCopyString, z(4) + 1, z(5) - z(4) - 1))
        Debug.Print(Mid(MyCopyString, z(5) + 1, z(6) - z(5) - 1))
        Debug.Print("---------------------------------------------------------")
        ' Only the first name is cut to 10 characters.
        rtb.Text = rtb.Text & Mid(Mid(MyCopyString, z(1) + 1, z(2) - z(1) - 1), 1, 10) & vbCrLf
        rtb.Text = rtb.Text & Mid(MyCopyString, z(2) + 1, z(3) - z(2) - 1) & vbCrLf
        rtb.Text = rtb.Text & Mid(MyCopyString, z(3) + 1, z(4) - z(3) - 1) & vbCrLf
        ' Characters 4 to 7 are the coded version right after "|SC", which holds only while
        ' CodeVersion yields exactly four digits.
        NewID = (Val(Mid(MyCopyString, z(4) + 1, z(5) - z(4) - 1)) + Val(DeCodeVersion(Mid(MyCopyString, 4, 4)))).ToString
        rtb.Text = rtb.Text & NewID & vbCrLf
        Dim MyVersion As String = DeCodeVersion(Mid(MyCopyString, 4, 4))
        rtb.Text = rtb.Text & MyVersion & vbCrLf
        rtb.Text = rtb.Text & Mid(MyCopyString, z(5) + 1, z(6) - z(5) - 1) & vbCrLf
        ' NewID always has ten digits, because GetRandomNum's range guarantees it, so every Mid
        ' slice here falls inside the string.
        rtb.Text = rtb.Text & "Startcode from received NewID" & CInt(Mid(NewID, 1, 5) ^ 2 + CInt(Mid(NewID, 3, 2)) - CInt(Mid(NewID, 5, 2)) + CInt(Mid(NewID, 7, 2)) - CInt(Mid(NewID, 9, 2)) + CInt(MyVersion)) & vbCrLf
        rtb.Text = rtb.Text & vbCrLf
        rtb.Text = rtb.Text & vbCrLf
        rtb.Text = rtb.Text & vbCrLf
        rtb.Text = rtb.Text & vbCrLf
    End Sub
    Function CodeVersion(ByVal V As String) As String
        Dim MyVersion As String
        ' A missing or non-digit character has Val 0, so it becomes 9.
        MyVersion = CStr(9 - Val(Mid$(V, 1, 1))) & CStr(9 - Val(Mid$(V, 2, 1))) & CStr(9 - Val(Mid$(V, 3, 1))) & CStr(9 - Val(Mid$(V, 4, 1)))

        CodeVersion = Mid(MyVersion, 4, 1) & Mid(MyVersion, 3, 1) & Mid(MyVersion, 2, 1) & Mid(MyVersion, 1, 1)

    End Function
    Function GetRandomNum() As Integer
        Dim myRandom As New Random()
        Randomize()
        ' The upper bound is exclusive, so results run from 1000000000 to 2147483646.
        GetRandomNum = myRandom.Next(1000000000, 2147483647)
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim MyStartTimer As Boolean = True
        ' MyStartTimer is True, so each click flips Running.
        Select Case Running
            Case False
                Running = True
            Case MyStartTimer
                Running = False
        End Select
    End Sub
    Function DeCodeVersion(V As String) As String
        Dim sizeE As Integer = 9
        ' "67" and any other pair both keep the base at 9, and only "78" changes it to 10.
        Select Case Mid(V, 3, 2)
            Case "67"
                sizeE = 9
            Case "78"
                sizeE = 10
        End Select
        Dim numChars As Integer = Len(V)
        Dim X As String = ""
        numChars = 4
        ' Reading right to left undoes the reversal, and base 9 undoes the complement: "9998"
        ' gives 1, 0, 0, 0, which is "1000".
        Do While numChars >= 1
            X = X & CStr(sizeE - Val(Mid(V, numChars, 1)))
            numChars = numChars - 1
        Loop
        DeCodeVersion = X

    End Function

End Class
