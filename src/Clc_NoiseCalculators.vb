''' <summary>
''' Acts as a launcher window for separate noise-related calculator forms and a web page form. Each
''' button handler finds the screen holding the active form and places the target form at a fixed
''' offset from that screen's top-left corner before showing it. The load handler gates several
''' calculators on ProVersion, fills the status labels and sets tooltip timing. A menu item toggles
''' whether this window stays on top.
''' </summary>
Public Class Clc_NoiseCalculators

    Private Sub btn_NoiseKTB_Click(sender As Object, e As EventArgs) Handles btn_NoiseKTB.Click
        ' The offset is added to the screen's bounds, not this form's position, so a monitor whose
        ' bounds start at (1920, 0) puts the window at (2070, 150).
        screen = Screen.FromControl(ActiveForm)
        ' Manual start position must be set before Show, or Windows ignores the assigned Location.
        Clc_Noise_KTB.StartPosition = FormStartPosition.Manual
        Clc_Noise_KTB.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_Noise_KTB.Show()
    End Sub

    Private Sub btn_RXsens_Click(sender As Object, e As EventArgs) Handles btn_RXsens.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_RX_Sens_Noise.StartPosition = FormStartPosition.Manual
        Clc_RX_Sens_Noise.Location = screen.Bounds.Location + New Point(170, 170)
        Clc_RX_Sens_Noise.Show()
    End Sub

    Private Sub Clc_NoiseCalculators_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Without ProVersion, four calculator buttons and the on-top menu are disabled, but the
        ' KTB calculator stays available.
        If ProVersion = False Then
            Me.OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            btn_EVM.Enabled = False
            btn_Mbps.Enabled = False
            btn_RXsens.Enabled = False
            btn_SFDR.Enabled = False
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If

        Me.ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) + " | "

        ' AutomaticDelay must come first, because setting it resets AutoPopDelay and ReshowDelay,
        ' which the next lines then override. 32767 ms keeps the multi-line tooltips up for 32.8
        ' seconds, the longest the native tooltip allows.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Dim ONTOP As Boolean = True
        Dim istopen = OnTopToolStripMenuItem.Checked
        Select Case istopen
            ' Nothing converts to False for a Boolean, so both labels match the same unchecked
            ' state and the item flips to checked and topmost.
            Case Nothing, False
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
            Case ONTOP
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select
    End Sub

    Private Sub btn_Mbps_Click(sender As Object, e As EventArgs) Handles btn_Mbps.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_DataThroughput.StartPosition = FormStartPosition.Manual
        Clc_DataThroughput.Location = screen.Bounds.Location + New Point(170, 170)
        Clc_DataThroughput.Show()

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebsiteSelect = "https://en.wikipedia.org/wiki/Noise"
        ' WebURI is assigned before Show, so it already holds this address when the web form
        ' appears.
        WebURI = New System.Uri(WebsiteSelect)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btn_EVM_Click(sender As Object, e As EventArgs) Handles btn_EVM.Click
        screen = Screen.FromControl(ActiveForm)
        Clc_EVM_SNR.StartPosition = FormStartPosition.Manual
        Clc_EVM_SNR.Location = screen.Bounds.Location + New Point(170, 170)
        Clc_EVM_SNR.Show()
    End Sub

    Private Sub btn_SFDR_Click(sender As Object, e As EventArgs) Handles btn_SFDR.Click
        ' Uses the same 170-pixel offset as the throughput, sensitivity and EVM windows.
        screen = Screen.FromControl(ActiveForm)
        Clc_SFDR.StartPosition = FormStartPosition.Manual
        Clc_SFDR.Location = screen.Bounds.Location + New Point(170, 170)
        Clc_SFDR.Show()

    End Sub
End Class
