''' <summary>
''' Main menu form for the DSP tools. On load it sets colors, the icon, Pro-only menu items, tool
''' tip timing and the version label, and it calls DataToRodem once. Each button or menu item then
''' places a shared form relative to the monitor holding the active form and shows it without
''' blocking. The feedback and Wikipedia items set the shared WebURI before showing the WebSite
''' form.
''' </summary>
Public Class DSP_Tools
    ''' <summary>
    ''' Used only for the DataToRodem call during load.
    ''' </summary>
    Private TT As New TextTools
    Private Sub DSP_Tools_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New System.Drawing.Icon(IconFile)

        ' When ProVersion is False, the Wikipedia and always-on-top items are disabled and
        ' StatusText2 is shown; otherwise the second status label is blank.
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2

        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ' Passes the literal "[OF]", the random number as text, this form's name, WebReplyMsg and
        ' InternetIsOn, and keeps the result in the shared WebReply.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' Setting AutomaticDelay also resets the other tool tip delays, so the AutoPopDelay and
        ' ReshowDelay values must be set after it.
        ToolTip1.AutomaticDelay = 500
        ' Keeps the long tool tips visible for 32.8 seconds.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The cursor shows the busy cursor until Show returns.
        Me.Cursor = Cursors.AppStarting
        ' Places the web form 50 pixels right of and below the top-left corner of the monitor
        ' holding the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://feedback-portal.example/Contact/")
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txt_DSP_Click(sender As System.Object, e As System.EventArgs) Handles txt_FIRdesign.Click
        ' Each tool form opens 400 pixels in from the corner of the current monitor, and Show
        ' leaves this menu usable.
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_FIRfilter_Design.StartPosition = FormStartPosition.Manual
        Clc_FIRfilter_Design.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_FIRfilter_Design.Show()

    End Sub

    Private Sub btn_DiGiMOD_Click(sender As System.Object, e As System.EventArgs) Handles btn_DiGiMOD.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_DSP_ProcessingDemo.StartPosition = FormStartPosition.Manual
        Clc_DSP_ProcessingDemo.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_DSP_ProcessingDemo.Show()

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = System.Windows.Forms.Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebSiteName As String = "https://en.wikipedia.org/wiki/DSP"

        WebURI = New Uri(WebSiteName)
        WebSite.Show()
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub btn_DigitalFormats_Click(sender As System.Object, e As System.EventArgs) Handles btn_DigitalFormats.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Bin_Calc.StartPosition = FormStartPosition.Manual
        Bin_Calc.Location = screen.Bounds.Location + New Point(400, 400)
        Bin_Calc.Show()
    End Sub

    Private Sub btn_FFT_IFT_Click(sender As System.Object, e As System.EventArgs) Handles btn_FFT_IFT.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Time_Frequency.StartPosition = FormStartPosition.Manual
        Clc_Time_Frequency.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_Time_Frequency.Show()

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Toggles TopMost and keeps the menu check mark matching it.
        If TopMost Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
