' Applies shared colour, icon and edition settings from Globals when the form loads, closes from
' its menu, and opens the WebSite form next to the active form's screen after setting
' Globals.WebURI.
Imports System.Windows

Public Class RI_2023

    Private Sub RI_2023_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.pict_TopBar.BackColor = Globals.TopBarColor
        Me.Icon = New Drawing.Icon(Globals.IconFile)
        ' Without the pro setting, the on-top item is disabled and the status label shows
        ' Globals.StatusText2; otherwise the label is cleared.
        If Globals.ProVersion = False Then
            Me.OnTopToolStripMenuItem.Enabled = False
            Me.ToolStripStatusLabel2.Text = Globals.StatusText2
        Else
            Me.ToolStripStatusLabel2.Text = ""
        End If

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting

        Globals.screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual

        ' Offsets by 50 pixels from the screen's top-left corner, so a screen at (1920,0) places
        ' the form at (1970,50).
        WebSite.Location = (Globals.screen.Bounds.Location + New System.Drawing.Point(50, 50))

        Dim TargetStr As String

        TargetStr = "https://feedback.example/Contact/"


        Globals.WebURI = New Uri(TargetStr)

        ' Show is non-modal, so the cursor below is restored right away.
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
