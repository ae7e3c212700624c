''' <summary>
''' EVM and SNR of a received constellation, each from the other: EVM% = 100·10^(−SNR/20).
''' </summary>
Public Class Clc_EVM_SNR
    Dim TT As New TextTools
    Dim Busy As Boolean = False

    Private Sub Clc_EVM_SNR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

    ' Each box writes the other; Busy keeps that write from coming back. The ranges match
    ' (0 to 100 dB is 100 % to 0.001 %), and the results are rounded to the boxes' decimals.
    Private Sub ud_SNR_ValueChanged(sender As Object, e As EventArgs) Handles ud_SNR.ValueChanged
        If Busy Then Exit Sub
        Busy = True
        ud_EVM.Value = Math.Round(100 * 10 ^ (-ud_SNR.Value / 20), 3)
        Busy = False
    End Sub

    Private Sub ud_EVM_ValueChanged(sender As Object, e As EventArgs) Handles ud_EVM.ValueChanged
        If Busy Then Exit Sub
        Busy = True
        ud_SNR.Value = Math.Round(-20 * Math.Log10(ud_EVM.Value / 100), 2)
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
