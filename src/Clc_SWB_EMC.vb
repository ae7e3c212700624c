''' <summary>
''' A launcher form that opens the EMC calculator windows and handles general menu actions. Each
''' button handler finds the screen that holds the currently active form and stores it in the shared
''' `screen` variable. It then sets the target form to manual placement, puts it at a fixed offset
''' from that screen's top-left corner, and shows it. On load, the form sets its colours, icon and
''' status bar, and passes this form's name and a random number to `TT.DataToElravo`, storing the
''' result in `WebReply`. It also tunes the tooltip timing and reveals two extra buttons when
''' `SystemDebug` is set.
''' </summary>
Public Class Clc_SWB_EMC
    ''' <summary>
    ''' Used only in the load handler, for the `DataToElravo` call.
    ''' </summary>
    Private TT As TextTools = New TextTools()

#Region "General"
    Private Sub btn_RadiatedImm_Click(sender As Object, e As EventArgs) Handles btn_RadiatedImm.Click
        ' The form is placed relative to the whole screen, not to this form. On a second monitor
        ' whose bounds start at (1920, 0), the point plus the (150, 150) size gives a location of
        ' (2070, 150).
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_RFimmunity_Radiated.StartPosition = FormStartPosition.Manual
        Clc_RFimmunity_Radiated.Location = screen.Bounds.Location + New Size(150, 150)
        Clc_RFimmunity_Radiated.Show()
    End Sub
    ''' <summary>
    ''' This handler and the `btn_CI2023` handler below act on the same `Clc_RFimmunity_Conducted`
    ''' form. Whichever button was clicked last decides its position: x offset 150 here, 650 there.
    ''' </summary>
    Private Sub btn_ConductedImm_Click_1(sender As Object, e As EventArgs) Handles btn_ConductedImm.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_RFimmunity_Conducted.StartPosition = FormStartPosition.Manual
        Clc_RFimmunity_Conducted.Location = screen.Bounds.Location + New Size(150, 150)
        Clc_RFimmunity_Conducted.Show()
    End Sub


    Private Sub btn_ConductedImm_Click(sender As Object, e As EventArgs) Handles btn_CI2023.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_RFimmunity_Conducted.StartPosition = FormStartPosition.Manual
        Clc_RFimmunity_Conducted.Location = screen.Bounds.Location + New Size(650, 150)
        Clc_RFimmunity_Conducted.Show()
    End Sub

    Private Sub EMC_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Set the color of the picturebox on top of the form
        pict_TopBar.BackColor = TopBarColor

        'Set the icon for this form
        Me.Icon = New System.Drawing.Icon(IconFile)

        ' Without `ProVersion`, the always-on-top toggle is disabled and `StatusText2` fills the
        ' second status label. With it, the label is blanked.
        If Not (ProVersion) Then
            Me.OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If

        ' 24NOV2022 - Change the stat bar w/ program version to current manner used in all VBasic versions.
        Me.ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' The arguments are the "[OF]" tag, the random number as text, this form's `Name`, the
        ' reply message and the internet flag. The result is kept in `WebReply`.
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Name, WebReplyMsg, InternetIsOn)

        'Show values in tool tips  
        ToolTip1.AutomaticDelay = 500
        ' Setting AutomaticDelay also resets AutoPopDelay, InitialDelay and ReshowDelay, so these
        ' two overrides must stay after it. A 32767 ms pop delay keeps the long multi-line tips up
        ' for 32.8 s, the longest the native tooltip allows.
        ToolTip1.AutoPopDelay = 32767
        ' A 10 ms reshow delay lets the next tip appear almost at once when the pointer moves
        ' between controls.
        ToolTip1.ReshowDelay = 10

        ' This is the only place `btn_RI2023` and `btn_CI2023` are made visible. Without
        ' `SystemDebug` they keep their designer visibility.
        If SystemDebug Then
            Me.btn_RI2023.Visible = True
            Me.btn_CI2023.Visible = True

        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The AppStarting cursor stays until the web form is shown, then it is reset.
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Size(50, 50)
        ' `WebURI` is assigned before `WebSite.Show`, so it already holds the feedback address
        ' when the form is shown.
        WebURI = New System.Uri("https://feedback.example/Contact/")
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub txt_ModIdx_Click(sender As Object, e As EventArgs) Handles txt_ModIdx.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_ModulationIndex.StartPosition = FormStartPosition.Manual
        Clc_ModulationIndex.Location = screen.Bounds.Location + New Size(650, 150)
        Clc_ModulationIndex.Show()
    End Sub
    Private Sub btn_EMIfilters_Click(sender As Object, e As EventArgs)
        screen = Screen.FromControl(Form.ActiveForm)
        EMIfilters.StartPosition = FormStartPosition.Manual
        EMIfilters.Location = screen.Bounds.Location + New Size(250, 450)
        EMIfilters.Show()
    End Sub
    Private Sub btn_RFexposure_Click(sender As Object, e As EventArgs) Handles btn_RFexposure.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_RFexposure.StartPosition = FormStartPosition.Manual
        Clc_RFexposure.Location = screen.Bounds.Location + New Size(250, 450)
        Clc_RFexposure.Show()

    End Sub

    Private Sub btn_TEMcell_Click(sender As Object, e As EventArgs) Handles btn_TEMcell.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_TEMcell.StartPosition = FormStartPosition.Manual
        Clc_TEMcell.Location = screen.Bounds.Location + New Size(250, 450)
        Clc_TEMcell.Show()

    End Sub
    ''' <summary>
    ''' `Checked` is set in both branches, so the menu tick always matches `TopMost` after a click.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Like the remaining launchers, this uses an offset of (250, 450) from the screen's top-left
    ''' corner.
    ''' </summary>
    Private Sub btn_RI2023_Click(sender As Object, e As EventArgs) Handles btn_RI2023.Click
        screen = Screen.FromControl(Form.ActiveForm)
        RI_2023.StartPosition = FormStartPosition.Manual
        RI_2023.Location = screen.Bounds.Location + New Size(250, 450)
        RI_2023.Show()
    End Sub

    Private Sub btn_Stripline_Click(sender As Object, e As EventArgs) Handles btn_Stripline.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_StripLine.StartPosition = FormStartPosition.Manual
        Clc_StripLine.Location = screen.Bounds.Location + New Size(250, 450)
        Clc_StripLine.Show()
    End Sub

    Private Sub btn_HIRF_Click(sender As Object, e As EventArgs) Handles btn_HIRF.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Design_HIRF.StartPosition = FormStartPosition.Manual
        Design_HIRF.Location = screen.Bounds.Location + New Size(250, 450)
        Design_HIRF.Show()
    End Sub

#End Region
End Class
