' Computes a receiver's minimum detectable signal (MDS) and spurious-free dynamic range from four
' up-down inputs, showing both to two decimals. Load sets up the form, disables inputs without the
' pro version, assigns defaults and calculates once. After that, each input's ValueChanged handler
' recalculates. The Loaded flag stops the default assignments from triggering early calculations.
Imports System.Math
Public Class Clc_SFDR
    Private TT As New TextTools
    Private Loaded As Boolean = False
    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)

        'Check pro version
        If Not ProVersion Then
            ' Without the pro version, only the intercept input stays editable; the others keep
            ' the defaults set below.
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            ud_BW.Enabled = False
            ud_NF.Enabled = False
            ud_Temp.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        ' These assignments fire ValueChanged, but Calculate exits until Loaded is True, so it
        ' runs only once all four defaults are set.
        ud_3OIP.Value = 10
        ud_NF.Value = 12
        ud_BW.Value = 1
        ud_Temp.Value = 25

        Loaded = True
        Calculate()
    End Sub
    Private Sub OnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark in step with it.
        If TopMost Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Places the web form 50 pixels in from the active screen's corner, and sets WebURI before
        ' Show.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim Url As String = "https://calc-vendor.example/Contact/"
        WebURI = New Uri(Url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim Url As String = "https://en.wikipedia.org/wiki/Spurious-free_dynamic_range"
        WebURI = New Uri(Url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub Calculate()
        If Not Loaded Then Exit Sub
        'MDS
        Dim MDS As Double = ud_NF.Value + 10 * Log10(1.3799999999999998E-23 * (273.15 + ud_Temp.Value) * ud_BW.Value) + 30
        txt_MDS.Text = Format(MDS, "0.00")

        ' Two-thirds of the gap between intercept and MDS: 2·(10 + 161.86)/3 ≈ 114.57 with the
        ' defaults.
        Dim SFDR As Double = 2 * (ud_3OIP.Value - MDS) / 3
        txt_SFDR.Text = Format(SFDR, "0.00")
    End Sub

    Private Sub ud_3OIP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ud_3OIP.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_NF_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ud_NF.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_BW_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ud_BW.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_Temp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ud_Temp.ValueChanged
        Calculate()
    End Sub
End Class
