''' <summary>
''' Power density to E-field and back for a plane wave in free space (377 Ohm): E = √(377·S).
''' </summary>
Public Class Clc_PowerdensityToField
    Dim TT As New TextTools
    Dim Busy As Boolean = False

    Private Sub Clc_PowerdensityToField_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
    End Sub

    ' Each box writes the other; Busy keeps that write from coming back. The maxima match
    ' (1000 V/m is 2652.52 W/m²), and the results are rounded to the boxes' three decimals.
    Private Sub ud_PowerDensity_ValueChanged(sender As Object, e As EventArgs) Handles ud_PowerDensity.ValueChanged
        If Busy Then Exit Sub
        Busy = True
        ud_EField.Value = Math.Round(Math.Sqrt(377 * ud_PowerDensity.Value), 3)
        Busy = False
    End Sub

    Private Sub ud_EField_ValueChanged(sender As Object, e As EventArgs) Handles ud_EField.ValueChanged
        If Busy Then Exit Sub
        Busy = True
        ud_PowerDensity.Value = Math.Round(ud_EField.Value ^ 2 / 377, 3)
        Busy = False
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://tools.example/Contact/")
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
