' Collects a feedback message and sends it through a web form held in a separate browser window.
' Loading this form opens that browser form minimized and clears the shared
' Globals.BrowserIsLoaded flag. Send waits for the flag to turn True, writes the message and the
' saved name and email into the page's fields by script, then starts Timer1. The tick brings the
' browser to the front and closes this form. Closing while the browser is still minimized also
' closes the browser. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Public Class TellUsWhatYouThink

    Private TT As New TextTools

    Private Sub TellUsWhatYouThink_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Cleared before the browser form is shown, so Send cannot take a flag left over from an
        ' earlier load; nothing in this form sets it back to True.
        Globals.BrowserIsLoaded = False

        '*****Show the Feedback form (hidden)*****

        Globals.screen = Screen.FromControl(Form.ActiveForm)

        My.Forms.WebBrowser_Feedback.StartPosition = FormStartPosition.Manual
        ' Places the browser 400 pixels right of and below the top-left corner of the screen that
        ' holds the active form.
        My.Forms.WebBrowser_Feedback.Location = Globals.screen.Bounds.Location + New Point(400, 400)
        ' Shown and then minimized, so its page loads without being in view.
        My.Forms.WebBrowser_Feedback.Show()
        My.Forms.WebBrowser_Feedback.WindowState = FormWindowState.Minimized

        '*****Configure the TopBar*****

        pict_TopBar.BackColor = Globals.TopBarColor

        '*****Fix up the ICON*****

        Me.Icon = New Icon(Globals.IconFile)

        '****Disable ON Top if no ProVersion*****

        If Globals.ProVersion = False Then
            ' Without ProVersion the on-top toggle stays disabled, and the status label shows the
            ' upgrade text.
            Me.OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        '*****Get your data from ELRAVO if Internet is available*****

        Globals.WebReply = TT.DataToElravo("[OF]", Globals.MyRandomNumber.ToString, Me.Name, Globals.WebReplyMsg, Globals.InternetIsOn)

        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + Globals.VersionExtension, My.Application.Info.Version.ToString) + " | "

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        '*****Change the Top Most Form*****

        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

        Close()

    End Sub

    Private Sub btn_Send_Click(sender As Object, e As EventArgs) Handles btn_Send.Click

        ' Keeps the UI pumping until the page is ready. The scripts below would find no fields
        ' before then.
        If Globals.BrowserIsLoaded = False Then
            Me.Cursor = System.Windows.Forms.Cursors.AppStarting
            Do
                Application.DoEvents()
            Loop Until Globals.BrowserIsLoaded = True
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End If

        '*****Remove any lines in the ritch text box*****

        rtb_Message.Text = Replace(rtb_Message.Text, vbLf, " | ")

        '*****Fill in the web page*****

        My.Forms.WebBrowser_Feedback.WebView21.ExecuteScriptAsync(
            String.Format("document.getElementById('form_1661598865685_2162795_value_message').value = '{0}';", JsText(rtb_Message.Text)))

        ' Each saved field goes through JsText, because a quote in a name would end the script
        ' string early.
        My.Forms.WebBrowser_Feedback.WebView21.ExecuteScriptAsync(
            String.Format("document.getElementById('form_1661598865685_2162795_value_firstname').value = '{0}';", JsText(Globals.ProgSet.YourFirstName)))

        My.Forms.WebBrowser_Feedback.WebView21.ExecuteScriptAsync(
            String.Format("document.getElementById('form_1661598865685_2162795_value_lastname').value = '{0}';", JsText(Globals.ProgSet.YourLastName)))

        My.Forms.WebBrowser_Feedback.WebView21.ExecuteScriptAsync(
            String.Format("document.getElementById('form_1661598865685_2162795_value_text0_4810734446756536').value = '{0}';", "User feedback"))

        My.Forms.WebBrowser_Feedback.WebView21.ExecuteScriptAsync(
            String.Format("document.getElementById('form_1661598865685_2162795_value_email').value = '{0}';", JsText(Globals.ProgSet.YourEmail)))

        ' ExecuteScriptAsync is not awaited, so the timer leaves a gap before the browser is
        ' shown.
        Timer1.Enabled = True

    End Sub

    '*****Make a value safe to place inside a quoted script string*****

    Private Shared Function JsText(value As Object) As String
        Dim s As String = If(value Is Nothing, "", value.ToString)
        ' Backslashes are doubled first so the escapes added later keep their single backslash;
        ' O'Neil becomes O\'Neil.
        s = s.Replace("\", "\\").Replace("'", "\'").Replace("""", "\""").Replace(vbCr, "\r").Replace(vbLf, "\n").Replace("<", "\x3C")
        Return s
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled at once so the tick runs only once per send.
        Timer1.Enabled = False

        If My.Forms.WebBrowser_Feedback.WindowState = FormWindowState.Minimized Then My.Forms.WebBrowser_Feedback.WindowState = FormWindowState.Maximized

        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        Try
            ' Any error from closing the browser is ignored, so this form still closes.
            My.Forms.WebBrowser_Feedback.Close()
        Catch ex As Exception

        End Try
        Me.Close()
    End Sub

    Private Sub TellUsWhatYouThink_Closing(sender As Object, e As EventArgs) Handles MyBase.Closing
        Try
            ' A browser maximized by the tick is left open. Only a browser still hidden, one that
            ' was never sent to, is closed.
            If My.Forms.WebBrowser_Feedback.WindowState = FormWindowState.Minimized Then My.Forms.WebBrowser_Feedback.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
