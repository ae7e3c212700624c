''' <summary>
''' Single layer air coil (Wheeler): inductance from diameter, length and turns, and the turns a
''' wanted inductance needs at that diameter and length.
''' </summary>
Public Class Clc_SingleLayerCoil
    Dim TT As New TextTools

    Private Sub Clc_SingleLayerCoil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        Calculate()
    End Sub

    Private Sub Calculate()
        Dim D As Double = ud_Diameter.Value
        Dim L As Double = ud_Length.Value
        ' Wheeler's L[µH] = d²n²/(18d + 40l) in inches, here with d and l in mm. E.g. 25.4 mm
        ' diameter and length with 10 turns give 1.724 µH.
        txt_Inductance.Text = Format(D ^ 2 * ud_Turns.Value ^ 2 / (457.2 * D + 1016 * L), "0.000")
        txt_TurnsNeeded.Text = Format(Math.Sqrt(ud_WantedL.Value * (457.2 * D + 1016 * L)) / D, "0.00")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Diameter.ValueChanged, ud_Length.ValueChanged, ud_Turns.ValueChanged, ud_WantedL.ValueChanged
        Calculate()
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
