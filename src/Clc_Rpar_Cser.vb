Public Class Clc_Rpar_Cser

    Private TT As New TextTools

    Private Sub Rpar_Cser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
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
        SetUnits()
    End Sub

    ''' <summary>
    ''' Resistors in parallel and capacitors in series follow the same rule, 1/X = 1/X1 + 1/X2 + ...,
    ''' so the result is in the unit the values are entered in.
    ''' </summary>
    Private Sub Calculate()
        Dim Sum As Double = 0
        Dim Count As Integer = 0
        For Each Line As String In txt_Values.Lines
            If Line.Trim = "" Then Continue For
            If Not IsNumeric(Line) OrElse CDbl(Line) <= 0 Then
                txt_Result.Text = "Only positive numbers please"
                Exit Sub
            End If
            Sum += 1 / CDbl(Line)
            Count += 1
        Next
        If Count = 0 Then
            txt_Result.Text = ""
        Else
            txt_Result.Text = Format(1 / Sum, "0.000") & " " & cbo_Units.Text
        End If
    End Sub

    Private Sub SetUnits()
        cbo_Units.Items.Clear()
        If radio_Rpar.Checked Then
            cbo_Units.Items.AddRange({"Ohm", "kOhm", "MOhm"})
        Else
            cbo_Units.Items.AddRange({"pF", "nF", "uF"})
        End If
        cbo_Units.SelectedIndex = 0
    End Sub

    Private Sub radio_Rpar_CheckedChanged(sender As Object, e As EventArgs) Handles radio_Rpar.CheckedChanged
        SetUnits()
    End Sub

    Private Sub txt_Values_TextChanged(sender As Object, e As EventArgs) Handles txt_Values.TextChanged
        Calculate()
    End Sub

    Private Sub cbo_Units_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Units.SelectedIndexChanged
        Calculate()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://vendor.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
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

End Class
