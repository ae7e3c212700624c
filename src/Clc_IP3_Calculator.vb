''' <summary>
''' Computes a third-order intercept point from a fundamental level and a third-order
''' intermodulation level, showing it in dBm and in watts. Each numeric input's ValueChanged handler
''' first keeps the IM3 level at or below the fundamental, then calls Calculate. Load sets colours
''' and the icon, disables two menu items when ProVersion is off, and stores the result of
''' TT.DataToRodem in WebReply. Both web menu items set the shared WebURI, then show the WebSite
''' form near the current screen's corner.
''' </summary>
Public Class Clc_IP3_Calculator

    Dim TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Places WebSite 50 pixels right of and below the top-left corner of the screen holding
        ' the active form.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim MyURL As String = "https://feedback.example/Contact/"
        WebURI = New Uri(MyURL)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub IP3_Calculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New System.Drawing.Icon(IconFile)

        If Not ProVersion Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString(), Me.Name, WebReplyMsg, InternetIsOn)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "
        txt_IP3.BackColor = Color.PaleGoldenrod

    End Sub

    Private Sub Calculate()
        Dim CalcPower As Double
        Dim Fund As Double = CDbl(ud_Fundamental.Value)
        Dim ImLevel As Double = CDbl(ud_IM3.Value)

        ' Example: fundamental 10 and IM3 -30 give (30 + 30) / 2 = 30.
        CalcPower = (3 * Fund - ImLevel) / 2

        txt_IP3.Text = Format(CalcPower, "0.0")
        ' Converts dBm to watts, so 30 dBm gives 10^3 / 1000 = 1.0.
        txt_IP3_Watt.Text = Format(10 ^ (CalcPower / 10) / 1000, "0.0")
    End Sub

    Private Sub ud_Fundamental_ValueChanged(sender As Object, e As EventArgs) Handles ud_Fundamental.ValueChanged
        ' Setting IM3 here raises its own ValueChanged, so Calculate runs twice.
        If ud_IM3.Value > ud_Fundamental.Value Then ud_IM3.Value = ud_Fundamental.Value
        Calculate()
    End Sub

    Private Sub ud_IM3_ValueChanged(sender As Object, e As EventArgs) Handles ud_IM3.ValueChanged
        ' Each 0.1 step raises this handler again, repeating until IM3 no longer exceeds the
        ' fundamental.
        If ud_IM3.Value > ud_Fundamental.Value Then ud_IM3.Value = CDbl(ud_IM3.Value) - 0.1
        Calculate()
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim MyURL As String = "https://en.wikipedia.org/wiki/Third-order_intercept_point"
        WebURI = New Uri(MyURL)
        WebSite.Show()
        Cursor = Cursors.Default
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

End Class
