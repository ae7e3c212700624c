' A calculator form that turns three up-down values into a result shown in txt_AMPM. Each
' ValueChanged handler calls Calculate, which rereads all three controls, so the order of edits
' does not matter. When ProVersion is False, loading disables ud_Gain, ud_RFin and two menu items,
' then reports the open through TT.DataToRodem.
Imports System.Math
Public Class Clc_AMtoPM
    Private TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub AMtoPM_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = New Icon(IconFile)

        pict_TopBar.BackColor = TopBarColor

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            YoutTubeToolStripMenuItem.Enabled = False
            ud_Gain.Enabled = False
            ud_RFin.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

    End Sub

    Private Sub Calculate()
        ' Subtracts RFin and Gain from TOI, treats the difference as decibels and scales 13.2 by
        ' it; e.g. TOI 40, RFin 0, Gain 20 gives 13.2 × 10^-2 = 0.132, shown as "0.13".
        txt_AMPM.Text = Format(13.2 * 10 ^ (-(ud_TOI.Value - ud_RFin.Value - ud_Gain.Value) / 10), "0.00")
    End Sub

    Private Sub ud_TOI_ValueChanged(sender As Object, e As EventArgs) Handles ud_TOI.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_RFin_ValueChanged(sender As Object, e As EventArgs) Handles ud_RFin.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Gain_ValueChanged(sender As Object, e As EventArgs) Handles ud_Gain.ValueChanged
        Calculate()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Const Check As Boolean = True

        ' Flips Checked and sets TopMost to match, so the two stay in step.
        Select Case OnTopToolStripMenuItem.Checked
            Case Not Check
                OnTopToolStripMenuItem.Checked = Check
                Me.TopMost = Check
            Case Check
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Offsets WebSite 50 pixels right and down from the top-left of the active form's screen.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String = "https://www.toolmaker.example/Contact/"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub
End Class
