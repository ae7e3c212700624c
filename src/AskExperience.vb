' Runs a feedback dialog. It records the user's answer in a settings record stored in a
' random-access file, and it can prefill a web contact form. Yes reveals the questionnaire and
' opens a separate browser form minimized. Each combo selection reveals the next question. Send
' builds a pipe-delimited message and saves the settings. It then waits for BrowserIsLoaded and
' injects the values into the page through script calls. No and Later only update
' ProgSet.AskFeedback, save the settings and close the form.
Imports System.IO
Imports System.Diagnostics
Imports Microsoft.Web.WebView2.Core

Public Class AskExperience
    Dim TT As New TextTools
    Dim Loaded As Boolean = False
    Dim DR As DialogResult


    ''' <summary>
    ''' The On Top menu item is disabled when ProVersion is False, so only that edition can pin the
    ''' window above others.
    ''' </summary>
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        If Not ProVersion Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        Me.ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' AutoPopDelay 32767 is the largest value the ToolTip accepts, so tips stay up as long as
        ' the pointer rests on a control.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        Loaded = True

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        If Me.TopMost Then
            Me.TopMost = False
            Me.OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            Me.OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enlarges the form to show the questionnaire. It starts the browser form minimized so the
    ''' page can load while the user answers. BrowserIsLoaded is reset first, so Send waits for this
    ''' load rather than an earlier one.
    ''' </summary>
    Private Sub btn_Yes_Click(sender As Object, e As EventArgs) Handles btn_Yes.Click
        Me.Width = 1000
        Me.Height = 600
        grp_Feedback.Visible = True
        btn_SendFeedback.Visible = True
        BrowserIsLoaded = False
        Screen = Screen.FromControl(Form.ActiveForm)


        WebBrowser_AskFeedback.StartPosition = FormStartPosition.Manual
        ' Places the browser form 400 pixels right and down from the top-left corner of the screen
        ' that holds the active form.
        WebBrowser_AskFeedback.Location = Screen.Bounds.Location + New Point(400, 400)
        WebBrowser_AskFeedback.Show()
        WebBrowser_AskFeedback.WindowState = FormWindowState.Minimized

    End Sub


    ''' <summary>
    ''' Overwrites record 1 of the settings file with ProgSet. The record length must match
    ''' RecLenProgSet. Errors are logged and not rethrown, so the calling button handlers still
    ''' close or continue.
    ''' </summary>
    Private Sub WriteINI()

        Try
            'sending feedback also writes the INI file
            ' fill record with data
            FileNumber = FreeFile()
            FileOpen(FileNumber, RFTfileName, OpenMode.Random, , , RecLenProgSet)
            FilePut(FileNumber, ProgSet, 1)
            FileClose(FileNumber)

        Catch ex As Exception
            FileClose(FileNumber)
            TT.AddToEventLog("Form: " & Name & " Write to INI file error")
        End Try

    End Sub

    ''' <summary>
    ''' Stores 2 in AskFeedback, marking that the user declined.
    ''' </summary>
    Private Sub btn_No_Click(sender As Object, e As EventArgs) Handles btn_No.Click
        'the user does not want to send feedback / use the program.
        ProgSet.AskFeedback = 2
        WriteINI()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Stores 1 in AskFeedback and a reopen date 30 calendar days after ThisDay.
    ''' </summary>
    Private Sub btn_Later_Click(sender As Object, e As EventArgs) Handles btn_Later.Click
        'it makes no sense to send feedback now, the user has to get to know the program. Start timer
        ProgSet.AskFeedback = 1
        ProgSet.OpenFeedBackFormDate = DateAdd("d", 30, ThisDay)
        WriteINI()
        DR = MessageBox.Show("We will be back with you 30 days from now." & vbCrLf & vbCrLf &
                            "Thanks for responding", "User feedback", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Backslashes are doubled before quotes are escaped. For a\b'c the result is a\\b\'c. In the
    ''' reverse order, the backslash added before the quote would itself be doubled, and the quote
    ''' would end the script string.
    ''' </summary>
    Private Function JsText(Value As String) As String
        'escape text for use inside a single-quoted script string
        If Value Is Nothing Then Return ""
        Return Value.Replace("\", "\\").Replace("'", "\'").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    ''' <summary>
    ''' Building the message and saving AskFeedback = 3 happen before the browser wait. The settings
    ''' therefore record the feedback as given even if the page is never filled.
    ''' </summary>
    Private Sub btn_SendFeedback_Click(sender As Object, e As EventArgs) Handles btn_SendFeedback.Click
        DR = MessageBox.Show("Anything you would like to change, or is all this feedback as intended?" & vbCrLf & vbCrLf &
                             "Click Yes to proceed, No to edit.", "Start-up code", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If DR = Windows.Forms.DialogResult.No Then Exit Sub

        ' The fields are joined in a fixed order. For example, choices Good and Easy with comments
        ' ok and fine start as |Feedback|Good|ok|Easy|fine|.
        Dim Message As String = "|Feedback|"
        Message = Message & cbo_WebSite.Text & "|" & txt_Website.Text & "|"
        Message = Message & cbo_Install.Text & "|" & txt_Install.Text & "|"
        Message = Message & cbo_CalcQual.Text & "|" & txt_CalcQual.Text & "|"
        Message = Message & cbo_PricePerf.Text & "|" & txt_PricePerf.Text & "|"
        Message = Message & txt_missCalc.Text & "|"
        Message = Message & txt_WhatElse.Text & "|"


        'set Ini file
        ProgSet.AskFeedback = 3
        WriteINI()

        'data to be filled into the contact form on the website

        If Not BrowserIsLoaded Then
            Cursor = Cursors.AppStarting
            ' DoEvents keeps the UI pumping while the loop spins, so other event handlers can run
            ' and set BrowserIsLoaded. The AppStarting cursor signals the wait.
            Do
                Application.DoEvents()
            Loop Until BrowserIsLoaded = True
            Cursor = Cursors.Default
        End If

        Debug.Print("Browser is loaded, filling in data now from AskExperience form")

        ' Each field is set by element id with a separate script call. The calls are not awaited,
        ' so they run while this handler finishes.
        WebBrowser_AskFeedback.WebView21.ExecuteScriptAsync($"document.getElementById('form_1661598865685_2162795_value_message').value = '{JsText(Message)}';")
        WebBrowser_AskFeedback.WebView21.ExecuteScriptAsync($"document.getElementById('form_1661598865685_2162795_value_firstname').value = '{JsText(ProgSet.YourFirstName)}';")
        WebBrowser_AskFeedback.WebView21.ExecuteScriptAsync($"document.getElementById('form_1661598865685_2162795_value_lastname').value = '{JsText(ProgSet.YourLastName)}';")
        WebBrowser_AskFeedback.WebView21.ExecuteScriptAsync($"document.getElementById('form_1661598865685_2162795_value_text0_4810734446756536').value = '{"User feed back WinRFCalc"}';")
        WebBrowser_AskFeedback.WebView21.ExecuteScriptAsync($"document.getElementById('form_1661598865685_2162795_value_email').value = '{JsText(ProgSet.YourEmail)}';")

        ' NOTE that without clicking send, no data is send, so we leave that over to the user.

        Timer1.Enabled = True

    End Sub


    ''' <summary>
    ''' Fires once after the fields are filled. Going from minimized to maximized brings the browser
    ''' form to the front for the user to review and submit.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        WebBrowser_AskFeedback.WindowState = FormWindowState.Minimized
        WebBrowser_AskFeedback.WindowState = FormWindowState.Maximized

    End Sub

    ''' <summary>
    ''' These four handlers form a cascade. Each answered question reveals the next one, ending with
    ''' the two free-text boxes.
    ''' </summary>
    Private Sub cbo_WebSite_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_WebSite.SelectedIndexChanged
        Label10.Visible = True
        cbo_Install.Visible = True
        txt_Install.Visible = True
    End Sub

    Private Sub cbo_Install_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Install.SelectedIndexChanged
        Label4.Visible = True
        cbo_CalcQual.Visible = True
        txt_CalcQual.Visible = True
    End Sub

    Private Sub cbo_CalcQual_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_CalcQual.SelectedIndexChanged
        Label5.Visible = True
        cbo_PricePerf.Visible = True
        txt_PricePerf.Visible = True
    End Sub

    Private Sub cbo_PricePerf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_PricePerf.SelectedIndexChanged
        Label6.Visible = True
        Label7.Visible = True
        txt_missCalc.Visible = True
        txt_WhatElse.Visible = True

    End Sub

    ''' <summary>
    ''' Clears the box on a click only while the user has not typed in it.
    ''' </summary>
    Private Sub txt_Website_Click(sender As Object, e As EventArgs) Handles txt_Website.Click
        If Not txt_Website.Modified Then txt_Website.Text = ""
    End Sub

    ''' <summary>
    ''' The same rule as txt_Website: placeholder text is cleared only until the user edits the box.
    ''' </summary>
    Private Sub txt_Install_Click(sender As Object, e As EventArgs) Handles txt_Install.Click
        If Not txt_Install.Modified Then txt_Install.Text = ""
    End Sub

    Private Sub txt_CalcQual_Click(sender As Object, e As EventArgs) Handles txt_CalcQual.Click
        If Not txt_CalcQual.Modified Then txt_CalcQual.Text = ""
    End Sub

    Private Sub txt_PricePerf_Click(sender As Object, e As EventArgs) Handles txt_PricePerf.Click
        If Not txt_PricePerf.Modified Then txt_PricePerf.Text = ""
    End Sub

    ''' <summary>
    ''' Send is enabled only after the user clicks one of the last two free-text boxes.
    ''' </summary>
    Private Sub txt_missCalc_Click(sender As Object, e As EventArgs) Handles txt_missCalc.Click
        btn_SendFeedback.Enabled = True
    End Sub

    Private Sub txt_WhatElse_Click(sender As Object, e As EventArgs) Handles txt_WhatElse.Click
        btn_SendFeedback.Enabled = True
    End Sub
End Class
