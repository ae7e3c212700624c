' Collects first-run user details on a welcome form, saves them as record 1 of the settings file
' and reports them through TextTools.DataToRodem. Loading the form disables the main window and
' assigns a random user ID. OK sends a "[WE]" message with the chosen source, saves ProgSet to
' RFTfileName, then sends a "[NU]" message with the user fields. With the trial box checked, OK
' opens the upgrade form; otherwise both windows close. Option Compare Text makes string
' comparisons here case-insensitive.
Option Compare Text

Public Class Welcome
    Dim TT As New TextTools

    Private Sub Welcome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ToolTip1.AutomaticDelay = 500 'Default = 500 ms
        ToolTip1.AutoPopDelay = 32767 'Default = 5000 ms, now 32.8 s, the longest the native tooltip allows
        ToolTip1.ReshowDelay = 10
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        ' This ID appears in the title bar, in both outgoing messages and in the saved record.
        MyRandomNumber = GetRandomNum()
        Me.Text = "Welcome new user. User ID = " & CStr(MyRandomNumber)

        ' The main window stays disabled until OK or Exit re-enables it.
        Clc_SWB_RFtoolbox.Enabled = False
        Button1.Select()
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click

        If chk_Trial.Checked Then
            ' Or evaluates all three tests. Any empty required field stops OK before anything is
            ' sent or saved. Company is never required, and nothing is required when the trial box
            ' is unchecked.
            If txt_email.Text = "" Or txt_name.Text = "" Or txt_lastname.Text = "" Then
                MessageBox.Show("Not all fields are filled in", "Trial version information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If


        WebReplyMsg = "Source||" & cbo_HowFound.Text & "||"
        WebReply = TT.DataToRodem("[WE]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)


        ProgSet.RandomUserNumber = MyRandomNumber
        ProgSet.YourFirstName = txt_name.Text
        ProgSet.YourLastName = txt_lastname.Text
        ProgSet.YourCompany = txt_company.Text
        ProgSet.YourEmail = txt_email.Text
        ProgSet.LogIsOn = False
        ProgSet.HaveSeenNewPage = False
        '===================================================================
        Try
            FileNumber = FreeFile()
            ' Random mode with a fixed record length of RecLenProgSet. Writing record 1 replaces
            ' any earlier settings record.
            FileOpen(FileNumber, RFTfileName, OpenMode.Random, , , RecLenProgSet)
            FilePut(FileNumber, ProgSet, 1)
            FileClose(FileNumber)
        Catch ex As Exception
            TT.MB("Error creating winrfcalc.rft file" & vbCrLf & ex.Message)
        End Try
        '=======================================================================
        MyRandomNumber = CInt(ProgSet.RandomUserNumber)
        MyLogging = ProgSet.LogIsOn

        '===================================================================
        ' Update User info using [NU] instruction
        '===================================================================

        WebReply = TT.DataToRodem("[NU]", ProgSet.RandomUserNumber, Me.Name,
                            "[NU]," & ProgSet.RandomUserNumber.ToString & "," & ProgSet.YourFirstName & ProgSet.YourLastName & "," & ProgSet.YourEmail & "," & ProgSet.YourCompany, InternetIsOn)

        ' This undoes the disabling done in Welcome_Load.
        Clc_SWB_RFtoolbox.Enabled = True
        Clc_SWB_RFtoolbox.Text = "WinRFCalc Free Trial Version"

        If chk_Trial.Checked Then
            TrialRequested = True
            ' Places the upgrade form 100 pixels right and down from the top-left corner of
            ' whichever screen shows the active form.
            screen = Screen.FromControl(ActiveForm)
            Clc_Pro_Upgrade.StartPosition = FormStartPosition.Manual
            Clc_Pro_Upgrade.Location = screen.Bounds.Location + New Point(100, 100)
            Clc_Pro_Upgrade.Show()
            ProRequestOpensource = "Welcome"
            Me.Close()
        Else
            Dim msg = MessageBox.Show("WinRFCalc closes now. Please restart the program into Free Trial mode.", "New installation.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Clc_SWB_RFtoolbox.Close()
        End If

    End Sub
   ''' <summary>
   ''' Random.Next excludes its upper bound, so results run from 1000000000 to 2147483646 and always
   ''' have ten digits. Randomize seeds only the VB Rnd generator, not this Random instance.
   ''' </summary>
   Public Function GetRandomNum() As Integer
        Dim generator = New Random()
        Dim RandomNumber As Integer
        Randomize()
        RandomNumber = generator.Next(1000000000, Int32.MaxValue)
        Return RandomNumber
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
    End Sub

    Private Sub txt_email_Validated(sender As Object, e As EventArgs) Handles txt_email.Validated
        Dim msg As Object
        Dim AtSignIndex As Integer
        Dim PuntIndex As Integer
        If InStr(txt_email.Text, "@", CompareMethod.Text) > 1 Then
            AtSignIndex = InStr(txt_email.Text, "@")
            If InStr(AtSignIndex, txt_email.Text, ".", CompareMethod.Text) > AtSignIndex Then
                PuntIndex = InStr(AtSignIndex, txt_email.Text, ".")
            Else
                msg = MessageBox.Show("The e-mail address is NOT valid.

Please retry.", "Welcome user information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txt_email.Text = ""
                Exit Sub
            End If
            If PuntIndex > AtSignIndex Then   ' Punt moet altijd later komen dan de @ sign.
                Debug.Print("Punt is achter de AT sign")
            End If
        Else
            ' This branch covers a missing @ or an @ in first position.
            msg = MessageBox.Show("The e-mail address is NOT valid.

Please retry.", "Welcome user information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txt_email.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' The main window is re-enabled before being closed, which ends the program without saving
    ''' settings.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
        Clc_SWB_RFtoolbox.Enabled = True
        Clc_SWB_RFtoolbox.Close()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Dim sURL As String = "https://rftools.example/"
        WebURI = New Uri(sURL)
        WebSite.Show()
    End Sub

    Private Sub chk_Trial_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Trial.CheckedChanged
        ' Unchecking the trial box discards all entered details, so nothing typed earlier is sent
        ' or saved.
        If chk_Trial.Checked = False Then
            txt_company.Text = ""
            txt_email.Text = ""
            txt_lastname.Text = ""
            txt_name.Text = ""
        End If

    End Sub

    Private Sub cbo_HowFound_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_HowFound.SelectedIndexChanged
        ' The information fields stay unavailable until a source is picked, and picking one
        ' unlocks them.
        grp_Information.Enabled = True
    End Sub


End Class
