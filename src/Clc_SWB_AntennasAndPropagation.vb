''' <summary>
''' Acts as a launcher form for antenna and propagation calculators. Each button handler finds the
''' screen showing the active form, places its target form at a fixed offset from that screen's
''' top-left corner, and shows it. The handlers write to a shared screen variable rather than a
''' local one, so each handler reassigns it before reading it. On load, when ProVersion is False,
''' five calculator buttons and the on-top menu item are disabled, so only the
''' field-to-power-density, AF/TAF and field-regions launchers stay usable. The feedback item sets
''' the shared WebURI and then shows the WebSite form.
''' </summary>
Public Class Clc_SWB_AntennasAndPropagation
    ''' <summary>
    ''' This TextTools instance is used only once, by the DataToRodem call during load.
    ''' </summary>
    Dim TT As New TextTools

    Private Sub AntennasAndPropagation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' The second status label shows StatusText2 only in the non-pro branch; otherwise it is
        ' cleared.
        If Not ProVersion Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            btn_AntennaGain.Enabled = False
            btn_Friis.Enabled = False
            btn_RadioHorizon.Enabled = False
            btn_TXhloop.Enabled = False
            btn_GainField.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ' This runs on every load, whatever ProVersion is, and passes this form's own name and a
        ' random number; the result is stored in the shared WebReply.
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ToolTip1.AutomaticDelay = 500
        ' 32767 ms keeps a tip visible for about 32.8 seconds, the largest value a Windows tooltip
        ' honours.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
    End Sub

    Private Sub btn_PdtoVm_Click(sender As Object, e As EventArgs) Handles btn_PdtoVm.Click
        ' The 400,400 offset is measured from the origin of the screen's bounds, not from this
        ' form, so on a second monitor the calculator opens near that monitor's corner.
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PowerdensityToField.StartPosition = FormStartPosition.Manual
        Clc_PowerdensityToField.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_PowerdensityToField.Show()
    End Sub

    Private Sub btn_AntennaGain_Click(sender As Object, e As EventArgs) Handles btn_AntennaGain.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_AntennaGain.StartPosition = FormStartPosition.Manual
        Clc_AntennaGain.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_AntennaGain.Show()
    End Sub

    Private Sub btn_Friis_Click(sender As Object, e As EventArgs) Handles btn_Friis.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Friis.StartPosition = FormStartPosition.Manual
        Clc_Friis.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_Friis.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btn_AFandTAF_Click(sender As Object, e As EventArgs) Handles btn_AFandTAF.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Antennas_AF_TAF.StartPosition = FormStartPosition.Manual
        Clc_Antennas_AF_TAF.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_Antennas_AF_TAF.Show()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim StatisticsURL As String = "https://tools.example/Contact/"
        WebURI = New Uri(StatisticsURL)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_GainField_Click(sender As Object, e As EventArgs) Handles btn_GainField.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_UnitConvAntennaGain.StartPosition = FormStartPosition.Manual
        ' This launcher and the ones below it use a 100,100 offset instead of 400,400.
        Clc_UnitConvAntennaGain.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_UnitConvAntennaGain.Show()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to btn_FieldRegions.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btn_FieldRegions.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_AntennaFieldRegions.StartPosition = FormStartPosition.Manual
        Clc_AntennaFieldRegions.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_AntennaFieldRegions.Show()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The check mark is kept equal to TopMost, so the menu item always shows the current
        ' state.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub btn_RadioHorizon_Click(sender As Object, e As EventArgs) Handles btn_RadioHorizon.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_RadioHorizon.StartPosition = FormStartPosition.Manual
        Clc_RadioHorizon.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_RadioHorizon.Show()
    End Sub

    Private Sub btn_TXhloop_Click(sender As Object, e As EventArgs) Handles btn_TXhloop.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_MagLoop.StartPosition = FormStartPosition.Manual
        Clc_MagLoop.Location = screen.Bounds.Location + New Point(100, 100)
        Clc_MagLoop.Show()
    End Sub
End Class
