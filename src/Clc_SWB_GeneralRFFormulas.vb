''' <summary>
''' Acts as a launcher window for a set of RF calculator forms, each opened with its default
''' instance on the monitor that holds the active form. Every launcher sets the shared screen
''' variable from the active form, switches the target to manual start position, offsets it from
''' that monitor's top-left corner and shows it. On load the window styles itself, fills the status
''' bar, passes session details to TT.DataToElravo and tunes its tooltips. The link handlers set the
''' shared WebURI before showing the WebSite form, and the feedback item refuses to open while
''' InternetIsOn is False.
''' </summary>
Public Class Clc_SWB_GeneralRFFormulas
    ''' <summary>
    ''' This TextTools instance is used only by the load handler, for the DataToElravo call.
    ''' </summary>
    Dim TT As New TextTools

    Private Sub GeneralRFFormulas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' In the non-Pro build the always-on-top menu item is disabled, so its click handler
        ' cannot run, and the second status label shows StatusText2; the Pro build leaves that
        ' label empty.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If
        Me.ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString()) + " | "
        ' The reply is kept in the shared WebReply; the call receives the "[OF]" tag,
        ' MyRandomNumber as text, this form's Name, WebReplyMsg and the current InternetIsOn flag.
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ' Setting AutomaticDelay also resets AutoPopDelay, InitialDelay and ReshowDelay to values
        ' derived from it, so the two explicit settings below must follow this line or they would
        ' be overwritten.
        Me.ToolTip1.AutomaticDelay = 500
        ' 32767 ms keeps the multi-line tooltips up for 32.8 s so they can be read in full.
        Me.ToolTip1.AutoPopDelay = 32767
        Me.ToolTip1.ReshowDelay = 10

    End Sub

#Region "Buttons clicked"

    ''' <summary>
    ''' Calling Show on a default form instance that is already open brings back that same instance,
    ''' so repeated clicks never open a second copy of a calculator.
    ''' </summary>
    Private Sub btn_Intermod_Click(sender As Object, e As EventArgs) Handles btn_Intermod.Click

        ' The shared screen variable is set to the monitor showing the active form, so the new
        ' window opens on the monitor the user is working on rather than always on the primary
        ' one.
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PIM2400.StartPosition = FormStartPosition.Manual
        ' The offset is measured from that monitor's top-left corner; on a second monitor whose
        ' bounds start at (1920, 0), this places the form at (1970, 50).
        Clc_PIM2400.Location = screen.Bounds.Location + New Point(50, 50)
        Clc_PIM2400.Show()

    End Sub

    Private Sub btn_CascadeNG_Click(sender As Object, e As EventArgs) Handles btn_CascadeNG.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_CascadedNF.StartPosition = FormStartPosition.Manual
        Clc_CascadedNF.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_CascadedNF.Show()

    End Sub

    Private Sub txt_IP3calc_Click(sender As Object, e As EventArgs) Handles txt_IP3calc.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_IP3_Calculator.StartPosition = FormStartPosition.Manual
        Clc_IP3_Calculator.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_IP3_Calculator.Show()

    End Sub

    Private Sub btn_AMtoPM_Click(sender As Object, e As EventArgs) Handles btn_AMtoPM.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_AMtoPM.StartPosition = FormStartPosition.Manual
        Clc_AMtoPM.Location = screen.Bounds.Location + New Point(50, 50)
        Clc_AMtoPM.Show()

    End Sub

    ''' <summary>
    ''' The cursor shows AppStarting only while the WebSite form is positioned and shown, and WebURI
    ''' is assigned before Show is called; the other link handlers below follow the same steps with
    ''' a different address.
    ''' </summary>
    Private Sub btn_Wikipedia_Reflection_Click(sender As Object, e As EventArgs)

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAdr As String = "https://en.wikipedia.org/wiki/Reflection_coefficient"
        WebURI = New Uri(WebAdr)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_Wikipedia_Reactance_Click(sender As Object, e As EventArgs)

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAdr As String = "https://en.wikipedia.org/wiki/Electrical_reactance"
        WebURI = New Uri(WebAdr)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_Wikipedia_LCresonance_Click(sender As Object, e As EventArgs)

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAdr As String = "https://en.wikipedia.org/wiki/LC_circuit"
        WebURI = New Uri(WebAdr)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_Wikipedia_Noise_Click(sender As Object, e As EventArgs)

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAdr As String = "https://en.wikipedia.org/wiki/Noise_temperature"
        WebURI = New Uri(WebAdr)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_Wikipedia_Coax_Click(sender As Object, e As EventArgs)

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAdr As String = "https://en.wikipedia.org/wiki/Coaxial_cable"
        WebURI = New Uri(WebAdr)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_Wikipedia_Inductance_Click(sender As Object, e As EventArgs)

        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebAdr As String = "https://en.wikipedia.org/wiki/Inductance"
        WebURI = New Uri(WebAdr)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' TopMost and the menu check mark are flipped together, so the check mark always matches the
    ''' window's on-top state.
    ''' </summary>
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
        ' Only this form closes; any calculators opened from it stay open.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The remaining launchers repeat the same pattern, placing each calculator 150 pixels right
    ''' and down from the active monitor's corner.
    ''' </summary>
    Private Sub btn_TimeFreq_Click(sender As Object, e As EventArgs) Handles btn_TimeFreq.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Time_Frequency.StartPosition = FormStartPosition.Manual
        Clc_Time_Frequency.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_Time_Frequency.Show()

    End Sub

    Private Sub btn_VSWR_Refl_Click(sender As Object, e As EventArgs) Handles btn_VSWR_Refl.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_VSWR_Reflection.StartPosition = FormStartPosition.Manual
        Clc_VSWR_Reflection.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_VSWR_Reflection.Show()

    End Sub

    Private Sub btn_LamdaFreq_Click(sender As Object, e As EventArgs) Handles btn_LamdaFreq.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_WavelengthFreq.StartPosition = FormStartPosition.Manual
        Clc_WavelengthFreq.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_WavelengthFreq.Show()

    End Sub

    Private Sub btn_Reactance_Click(sender As Object, e As EventArgs) Handles btn_Reactance.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_LC_reactance.StartPosition = FormStartPosition.Manual
        Clc_LC_reactance.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_LC_reactance.Show()

    End Sub

    Private Sub btn_Resonance_Click_1(sender As Object, e As EventArgs) Handles btn_Resonance.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_LC_Resonance.StartPosition = FormStartPosition.Manual
        Clc_LC_Resonance.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_LC_Resonance.Show()

    End Sub


    Private Sub btn_KTB_Click(sender As Object, e As EventArgs) Handles btn_KTB.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_NoiseCalculators.StartPosition = FormStartPosition.Manual
        Clc_NoiseCalculators.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_NoiseCalculators.Show()

    End Sub

    ''' <summary>
    ''' This button opens the coaxial cable calculator.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_CoaxialCable.StartPosition = FormStartPosition.Manual
        Clc_CoaxialCable.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_CoaxialCable.Show()
    End Sub

    ''' <summary>
    ''' This button opens the single-layer coil calculator.
    ''' </summary>
    Private Sub btn_Coaxial_Cable_Click(sender As Object, e As EventArgs) Handles btn_Coaxial_Cable.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_SingleLayerCoil.StartPosition = FormStartPosition.Manual
        Clc_SingleLayerCoil.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_SingleLayerCoil.Show()

    End Sub

    Private Sub btn_IMcalc_Click(sender As Object, e As EventArgs) Handles btn_IMcalc.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Intermod_Calculator.StartPosition = FormStartPosition.Manual
        Clc_Intermod_Calculator.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_Intermod_Calculator.Show()

    End Sub

    Private Sub btn_PCBinductors_Click(sender As Object, e As EventArgs) Handles btn_PCBinductors.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PCBinductors.StartPosition = FormStartPosition.Manual
        Clc_PCBinductors.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_PCBinductors.Show()

    End Sub

#End Region

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        ' Without a connection the user is warned and the Feedback form is never positioned or
        ' shown.
        If InternetIsOn = False Then
            Dim result = MessageBox.Show("You cannot provide feedback without a live internet connection", "No internet", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        screen = Screen.FromControl(Form.ActiveForm)
        Feedback.StartPosition = FormStartPosition.Manual
        ' The offset uses half the primary screen's size minus half of this form's size, not the
        ' Feedback form's size; with a 1920x1080 primary screen and an 800x600 form it is (560,
        ' 240), added to the active monitor's origin, and any half-pixel result is rounded when
        ' converted to Point coordinates.
        Feedback.Location = screen.Bounds.Location + New Point((Screen.PrimaryScreen.Bounds.Width / 2) - (Me.Width / 2),
                            (Screen.PrimaryScreen.Bounds.Height / 2) - (Me.Height / 2))
        Feedback.Show()

    End Sub

    ''' <summary>
    ''' Opens the plate capacitor calculator at the same 150-pixel offset as the other calculators.
    ''' </summary>
    Private Sub btn_PlateCap_Click(sender As Object, e As EventArgs) Handles btn_PlateCap.Click

        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Plate_Capacitor.StartPosition = FormStartPosition.Manual
        Clc_Plate_Capacitor.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_Plate_Capacitor.Show()

    End Sub

End Class
