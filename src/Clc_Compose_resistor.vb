Imports WinRFCalc.Globals

Public Class Clc_Compose_Resistor

    Dim TT As New TextTools 'Access a class from TextTools.vb
    Private Loaded As Boolean = False 'If form is still loading, this will be false

    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Apply the colors to TOP BAR
        pict_TopBar.BackColor = TopBarColor

        'Set the programm icon
        Me.Icon = New Drawing.Icon(IconFile)

        ' In free mode the help and on-top items stay visible but cannot be clicked.
        If ProVersion = False Then
            'This is running in FREE MODE
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False

            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        ' Set last, after every control above has its value.
        Loaded = True

    End Sub

    ''' <summary>
    ''' The parallel value of all chosen resistors, 1/R = Pieces1/R1 + Pieces2/R2 + ..., in Ohm.
    ''' Rows with no value or 0 pieces are left out; with none, the box stays empty.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        Dim Values As ComboBox() = {cbo_E12_A, ComboBox15, ComboBox14, ComboBox13}
        Dim Pieces As NumericUpDown() = {NumericUpDown23, NumericUpDown22, NumericUpDown21, NumericUpDown20}
        Dim Sum As Double = 0
        For Row = 0 To 3
            If Val(Values(Row).Text) > 0 Then Sum += Pieces(Row).Value / Val(Values(Row).Text)
        Next
        TextBox1.Text = If(Sum > 0, Format(1 / Sum, "0.000"), "")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles cbo_E12_A.TextChanged, ComboBox15.TextChanged, ComboBox14.TextChanged, ComboBox13.TextChanged, NumericUpDown23.ValueChanged, NumericUpDown22.ValueChanged, NumericUpDown21.ValueChanged, NumericUpDown20.ValueChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' A row's Series choice fills that row's Value list with the E12, E24 or E48 values over the
    ''' decades of the E12 list the first row starts with, 1.0 Ohm to 8.2 MOhm.
    ''' </summary>
    Private Sub Series_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox24.SelectedIndexChanged, ComboBox23.SelectedIndexChanged, ComboBox22.SelectedIndexChanged, ComboBox21.SelectedIndexChanged
        Dim Values As ComboBox = {cbo_E12_A, ComboBox15, ComboBox14, ComboBox13}(Array.IndexOf({ComboBox24, ComboBox23, ComboBox22, ComboBox21}, sender))
        Dim Series As Integer() = {10, 12, 15, 18, 22, 27, 33, 39, 47, 56, 68, 82}
        If sender.SelectedIndex = 1 Then Series = {10, 11, 12, 13, 15, 16, 18, 20, 22, 24, 27, 30, 33, 36, 39, 43, 47, 51, 56, 62, 68, 75, 82, 91}
        If sender.SelectedIndex = 2 Then Series = {100, 105, 110, 115, 121, 127, 133, 140, 147, 154, 162, 169, 178, 187, 196, 205, 215, 226, 237, 249, 261, 274, 287, 301, 316, 332, 348, 365, 383, 402, 422, 442, 464, 487, 511, 536, 562, 590, 619, 649, 681, 715, 750, 787, 825, 866, 909, 953}
        ' Two digits (E12, E24) or three (E48): 1.0 or 1.00 in the first decade, whole Ohms from 10 or 100 on.
        Dim Digits As Integer = Series(0).ToString.Length
        Values.Items.Clear()
        For Decade = 0 To 6
            For Each M In Series
                Values.Items.Add(Format(M * 10 ^ (Decade + 1 - Digits), "F" & Math.Max(0, Digits - 1 - Decade)))
            Next
        Next
        Calculate()
    End Sub


    'All other procedures

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        ' The Checked mark is kept in step with TopMost.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Opens the feedback form.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting

        ' The page opens 50 pixels right of and below the top-left corner of the monitor that
        ' holds the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim URL As String = "https://vendor.example/Contact/"

        WebURI = New Uri(URL)

        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click

        Me.Cursor = Cursors.AppStarting

        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim URL As String = "https://vendor.example/"

        WebURI = New Uri(URL)

        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

End Class
