' Window that applies shared styling and version status on load, then opens the meander or spiral
' inductor calculator at a fixed offset on the current screen.
Imports System.Windows.Forms

Public Class Clc_PCBinductors

    Private Sub Clc_PCBinductors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Global.System.Drawing.Icon(IconFile)
        ' Non-pro builds lose the always-on-top menu item and show StatusText2.
        If ProVersion = False Then
            Me.OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If

        Me.ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "

        ToolTip1.AutomaticDelay = 500
        ' 32767 ms keeps each tip up for about 33 seconds.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

    End Sub

    Private Sub btn_Meander_Click(sender As Object, e As EventArgs) Handles btn_Meander.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PCBL_Meander.StartPosition = FormStartPosition.Manual
        ' Offset is from the screen's top-left corner, e.g. a screen at (1920, 0) gives (2120,
        ' 200).
        Clc_PCBL_Meander.Location = screen.Bounds.Location + New Point(200, 200)
        Clc_PCBL_Meander.Show()

    End Sub

    Private Sub btn_Spiral_Click(sender As Object, e As EventArgs) Handles btn_Spiral.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_PCBL_Spiral.StartPosition = FormStartPosition.Manual
        ' The larger offset keeps this window from covering the meander window exactly.
        Clc_PCBL_Spiral.Location = screen.Bounds.Location + New Point(300, 300)
        Clc_PCBL_Spiral.Show()

    End Sub
End Class
