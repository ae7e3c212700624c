' Processes a pending message file in the settings folder once, from a timer started at load. A
' first pass counts the file's lines to size the progress bar. A second pass hands each line to
' TT.MsgLinesToRodem with InternetIsOn and advances the bar. The file is then deleted and the form
' closes; if the file is absent, the form simply closes.
Option Compare Text
Public Class ClearMessages
    Dim TT As New TextTools
    Private Sub ClearMessages_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Deferring the work to the first tick lets Load return before the file is read.
        Timer.Enabled = True
    End Sub
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim Line As String
        Dim MsgTmp
        ' Disabling first makes the tick run once; both branches end by closing the form.
        Timer.Enabled = False
        If My.Computer.FileSystem.FileExists(MyRootDirectory & "\WinRFCalc\Settings\Msg.txt") Then
            Using MyReader As New System.IO.StreamReader(MyRootDirectory & "\WinRFCalc\Settings\Msg.txt")
                ' Maximum ends equal to the line count: a three-line file gives Maximum 3, and the
                ' second pass raises Value from 0 to 3.
                PB.Maximum = 0
                PB.Minimum = 0
                PB.Value = 0
                Line = MyReader.ReadLine()
                ' Reading stops only at end of file, blank lines included;
                ' both passes stop alike, keeping PB.Value within PB.Maximum.
                While Line IsNot Nothing
                    PB.Maximum = PB.Maximum + 1
                    Application.DoEvents()
                    Debug.Print(CStr(PB.Maximum))
                    Line = MyReader.ReadLine()
                End While
            End Using
            Application.DoEvents()
            Using MyReader As New System.IO.StreamReader(MyRootDirectory & "\WinRFCalc\Settings\Msg.txt")
                Line = MyReader.ReadLine()
                While Line IsNot Nothing
                    MsgTmp = TT.MsgLinesToRodem(Line, InternetIsOn)
                    PB.Value = PB.Value + 1
                    Debug.Print(CStr(PB.Value))
                    PB.Refresh()
                    ' DoEvents lets the form repaint and stay responsive between lines.
                    Application.DoEvents()
                    Line = MyReader.ReadLine()
                End While
            End Using
            ' Deletion comes only after both readers are disposed, so the file is no longer held
            ' open.
            My.Computer.FileSystem.DeleteFile(MyRootDirectory & "\WinRFCalc\Settings\Msg.txt")
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub
End Class
