Public Class Clc_DataThroughput
    'Values
    Private BandWidth As Double
    Private SNR As Double

    'Define the Form Load,
    Private Sub Clc_DataThroughput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Support the Dark and White themes.
        Me.pict_TopBar.BackColor = Globals.TopBarColor
        'Set the Icon
        Me.Icon = New Icon(Globals.IconFile)

        'See if this is the PRO version, if not, disable:
        If Globals.ProVersion = False Then
            Me.WikipediaToolStripMenuItem.Enabled = False
            Me.OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = Globals.StatusText2
            ' The DataSource replaces the designer items, leaving "MHz" as the only choice.
            Me.cbo_BW.DataSource = New String() {"MHz"}
            Me.lbl_BW.Text = Me.cbo_BW.Text
            Me.hs_SNR.Enabled = False
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If
        'Automatic with the version release text.
        Me.ToolStripStatusLabel1.Text = " | " & System.String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString()) & " | "

        'Auto Popup Delay
        ToolTip1.AutomaticDelay = 500    'ms
        ToolTip1.AutoPopDelay = 32767   '32.8 seconds, the longest the native tooltip allows
        ToolTip1.ReshowDelay = 10

        ' Setting the index raises cbo_BW_SelectedIndexChanged, which runs Calculate with the
        ' designer value of hs_BW; the defaults below then overwrite that result.
        Me.cbo_BW.SelectedIndex = If(Globals.ProVersion, 2, 0)

        'Set the Defaults and calculate.
        Me.hs_BW.Value = 10
        ' Default bandwidth is 10 MHz: 10 * 1,000,000 = 10,000,000 Hz.
        BandWidth = Me.hs_BW.Value * 1000000
        Me.txt_BW.Text = CStr(Me.hs_BW.Value)

        Me.hs_SNR.Value = 10
        SNR = Me.hs_SNR.Value
        Me.txt_SNR.Text = CStr(SNR)

        Calculate()

    End Sub

    'Set the On Top
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        ' TopMost and the menu check mark are always toggled together.
        If Me.TopMost = True Then
            Me.TopMost = False
            Me.OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            Me.OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting
        Dim aURL As String
        'Define the monitor that the Feedback window will appear upon.
        Globals.screen = Screen.FromControl(ActiveForm)
        ' Manual placement is required, otherwise the Location set below is ignored.
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = Globals.screen.Bounds.Location + New System.Drawing.Point(50, 50)

        'Set the WebSite
        aURL = "https://vendor.example/Contact/"
        Globals.WebURI = New Uri(aURL)
        'Show the feedback form.
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        Dim aURL As String
        'Define the monitor that the Feedback window will appear upon.
        Globals.screen = Screen.FromControl(ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = Globals.screen.Bounds.Location + New System.Drawing.Point(50, 50)

        'Set the WebSite
        aURL = "https://en.wikipedia.org/wiki/Shannon%E2%80%93Hartley_theorem"
        Globals.WebURI = New Uri(aURL)
        'Show the feedback form.
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Calculate()

        Dim aBPS As Double
        Dim aCalc As Double

        aCalc = 10 ^ (SNR / 10)
        ' Shannon–Hartley capacity C = B * log2(1 + S/N), with the SNR in dB turned into the ratio.
        ' Example: 10,000,000 Hz and SNR 10 dB give 10e6 * log2(11) ≈ 34,590,000 bps, shown as 34.59.
        aBPS = BandWidth * Math.Log(1 + aCalc, 2)
        ' The "#.00" format shows no leading zero, so 0.5 Mbps appears as ".50".
        Me.txt_Mbps.Text = Format(aBPS / 1000000, "#.00")

    End Sub

    Private Sub cbo_BW_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_BW.SelectedIndexChanged
        'ComboBox setting
        Select Case Me.cbo_BW.SelectedIndex
            Case 0
                Me.lbl_BW.Text = "Hz"
            Case 1
                Me.lbl_BW.Text = "kHz"
            Case 2
                Me.lbl_BW.Text = "MHz"
        End Select

        ' The index-to-multiplier mapping depends on the list order Hz, kHz, MHz.
        Select Case Me.cbo_BW.SelectedIndex
            Case 0
                BandWidth = Me.hs_BW.Value
            Case 1
                BandWidth = Me.hs_BW.Value * 1000
            Case 2
                BandWidth = Me.hs_BW.Value * 1000000
        End Select

        Calculate()
    End Sub
    Private Sub hs_BW_Scroll(sender As Object, e As ScrollEventArgs) Handles hs_BW.Scroll
        'Horizontal Scroll Bar setting
        Me.txt_BW.Text = CStr(Me.hs_BW.Value)

        Select Case Me.cbo_BW.SelectedIndex
            Case 0
                BandWidth = Me.hs_BW.Value
            Case 1
                BandWidth = Me.hs_BW.Value * 1000
            Case 2
                BandWidth = Me.hs_BW.Value * 1000000
        End Select

        ' The free edition's list holds only "MHz" at index 0, which the Select above treats as
        ' Hz, so the MHz scale is forced here.
        If Globals.ProVersion = False Then
            BandWidth = Me.hs_BW.Value * 1000000
        End If

        Calculate()
    End Sub
    Private Sub hs_SNR_Scroll(sender As Object, e As ScrollEventArgs) Handles hs_SNR.Scroll
        Me.txt_SNR.Text = CStr(Me.hs_SNR.Value)
        SNR = Me.hs_SNR.Value
        Calculate()
    End Sub


End Class
