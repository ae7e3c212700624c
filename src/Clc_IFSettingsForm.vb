''' <summary>
''' Edits the centre frequency, pass bandwidth, rejection bandwidth and rejection level for up to
''' four IF stages, and keeps them in a one-record random-access file in the working directory. On
''' load, each stage's group is enabled only when its matching conversion form is visible, and the
''' saved record, if the file exists, fills the text boxes. Saving gathers these values, plus the
''' mixer RF, LO and IF ranges from the Clc_MixerSpurs form, into the same SpurSettings structure
''' and writes it back as record 1. Reading and writing must use the same record length for that
''' layout to match.
''' </summary>
Public Class Clc_IFSettingsForm
    ''' <summary>
    ''' SetSpur is the record buffer that both the load and the save use.
    ''' </summary>
    Dim SetSpur As GlobalsMixerSpurs.SpurSettings
    ''' <summary>
    ''' The structure's length sets the record size passed to FileOpen in both directions, so a
    ''' change to the structure's layout stops older files from lining up with record 1.
    ''' </summary>
    Dim RecordLen As Integer = Len(SetSpur)
    Dim TT As New TextTools
    Private Sub IFSettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        ' FileClose with no file number closes every file opened through FileOpen, so the number
        ' taken below starts from a clear state.
        FileSystem.FileClose()

        Try
            Dim FilnSpur As String

            ' Each IF group is enabled only when the form for that conversion is visible; with
            ' only the first conversion shown, groups 2 to 4 stay disabled but still receive
            ' loaded values.
            If (Clc_MixerSpurs.Visible = True) Then
                Group_IF1.Enabled = True
            Else
                Group_IF1.Enabled = False
            End If

            If (Conversion2.Visible = True) Then
                Group_IF2.Enabled = True
            Else
                Group_IF2.Enabled = False
            End If

            If (Conversion3.Visible = True) Then
                Group_IF3.Enabled = True
            Else
                Group_IF3.Enabled = False
            End If

            If (Conversion4.Visible = True) Then
                Group_IF4.Enabled = True
            Else
                Group_IF4.Enabled = False
            End If

            FilnSpur = GlobalsMixerSpurs.MyWorkingDir & "\Defaultsettings.ini"

            If (FileIO.FileSystem.FileExists(FilnSpur)) Then
                Try
                    FileNumber = FreeFile()
                    FileOpen(FileNumber, FilnSpur, OpenMode.Random, OpenAccess.Read, , RecordLen)
                    FileGet(FileNumber, SetSpur, 1)
                    FileClose(FileNumber)

                Catch ex As Exception
                    ' If the read fails, SetSpur keeps its earlier contents, and those values are
                    ' still copied into the text boxes below.
                    FileClose(FileNumber)
                End Try

                Txt_IF1cf.Text = SetSpur.IFcntrf1
                Txt_IF1passbw.Text = SetSpur.IFpassbw1
                Txt_IF1rejectbw.Text = SetSpur.IFrejtbw1
                Txt_IF1rejection.Text = SetSpur.IFrejtdb1

                Txt_IF2cf.Text = SetSpur.IFcntrf2
                Txt_IF2passbw.Text = SetSpur.IFpassbw2
                Txt_IF2rejectbw.Text = SetSpur.IFrejtbw2
                Txt_IF2rejection.Text = SetSpur.IFrejtdb2

                Txt_IF3cf.Text = SetSpur.IFcntrf3
                Txt_IF3passbw.Text = SetSpur.IFpassbw3
                Txt_IF3rejectbw.Text = SetSpur.IFrejtbw3
                Txt_IF3rejection.Text = SetSpur.IFrejtdb3

                Txt_IF4cf.Text = SetSpur.IFcntrf4
                Txt_IF4passbw.Text = SetSpur.IFpassbw4
                Txt_IF4rejectbw.Text = SetSpur.IFrejtbw4
                Txt_IF4rejection.Text = SetSpur.IFrejtdb4

            End If
            'Feedback
            WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString(), Me.Name, WebReplyMsg, InternetIsOn)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IFSettingsForm_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        SaveSettings()
        Me.Close()
    End Sub
    Private Sub SaveSettings()
        Dim FilnSpur As String
        ' This is the same path the load reads from, and the mixer ranges below come from the
        ' Clc_MixerSpurs text boxes, so one record carries both forms' settings.
        FilnSpur = GlobalsMixerSpurs.MyWorkingDir & "\Defaultsettings.ini"

        'MixerSettings
        SetSpur.RFhi1 = CInt(CDbl(Clc_MixerSpurs.Txt_RFHi.Text))
        SetSpur.RFlo1 = CInt(CDbl(Clc_MixerSpurs.Txt_RFlow.Text))
        SetSpur.LOhi1 = CInt(CDbl(Clc_MixerSpurs.Txt_LOHi.Text))
        SetSpur.LOlo1 = CInt(CDbl(Clc_MixerSpurs.Txt_LOlow.Text))
        SetSpur.IFrangelo1 = CInt(CDbl(Clc_MixerSpurs.Txt_IFlow.Text))
        SetSpur.IFrangehi1 = CInt(CDbl(Clc_MixerSpurs.Txt_IFHi.Text))
        ' CDbl then CInt rounds to the nearest integer with ties to even, so "12.5" stores 12 and
        ' "13.5" stores 14; text CDbl cannot parse raises an exception here, before the file is
        ' opened, so nothing is written.
        SetSpur.IFcntrf1 = CInt(CDbl(Txt_IF1cf.Text))
        SetSpur.IFpassbw1 = CInt(CDbl(Txt_IF1passbw.Text))
        SetSpur.IFrejtbw1 = CInt(CDbl(Txt_IF1rejectbw.Text))
        SetSpur.IFrejtdb1 = CInt(CDbl(Txt_IF1rejection.Text))

        SetSpur.IFcntrf2 = CInt(CDbl(Txt_IF2cf.Text))
        SetSpur.IFpassbw2 = CInt(CDbl(Txt_IF2passbw.Text))
        SetSpur.IFrejtbw2 = CInt(CDbl(Txt_IF2rejectbw.Text))
        SetSpur.IFrejtdb2 = CInt(CDbl(Txt_IF2rejection.Text))

        SetSpur.IFcntrf3 = CInt(CDbl(Txt_IF3cf.Text))
        SetSpur.IFpassbw3 = CInt(CDbl(Txt_IF3passbw.Text))
        SetSpur.IFrejtbw3 = CInt(CDbl(Txt_IF3rejectbw.Text))
        SetSpur.IFrejtdb3 = CInt(CDbl(Txt_IF3rejection.Text))

        SetSpur.IFcntrf4 = CInt(CDbl(Txt_IF4cf.Text))
        SetSpur.IFpassbw4 = CInt(CDbl(Txt_IF4passbw.Text))
        SetSpur.IFrejtbw4 = CInt(CDbl(Txt_IF4rejectbw.Text))
        SetSpur.IFrejtdb4 = CInt(CDbl(Txt_IF4rejection.Text))

        Try
            FileNumber = FreeFile()
            ' Writing record 1 with the same RecordLen as the load keeps the file readable by
            ' IFSettingsForm_Load.
            FileOpen(FileNumber, FilnSpur, OpenMode.Random, OpenAccess.Write, , RecordLen)
            FilePut(FileNumber, SetSpur, 1)
            FileClose(FileNumber)

        Catch ex As Exception
            ' On failure the file is closed and the method returns early, so the success message
            ' is reached only after FilePut and FileClose complete.
            FileClose(FileNumber)
            MessageBox.Show("Error in saving the IF settings." & vbCrLf & ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        TT.MB("Settings saved")
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' The WebSite form is placed 50 pixels right and down from the top-left of the screen that
        ' holds the active form, which keeps it on the same monitor.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim url As String
        url = "https://www.vendor.example/Contact/"
        ' WebURI is a shared value and is assigned before the WebSite form is shown.
        WebURI = New Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
