Public Class Clc_TEMcell
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub TEMcell_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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

        Loaded = True
        Calculate()
    End Sub

    ''' <summary>
    ''' The septum voltage is sqrt(P*Z) and the field between septum and wall is that voltage over
    ''' the height h: 1 W into 50 Ohm with h = 0.1 m gives 70.7 V/m. Backwards P = (E*h)^2 / Z.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        Dim h As Double = ud_Height.Value
        txt_PowerdBm.Text = Format(10 * Math.Log10(ud_Power.Value * 1000), "0.00")
        txt_Efield.Text = Format(Math.Sqrt(ud_Power.Value * ud_Impedance.Value) / h, "0.00")

        Dim P As Double = (ud_Efield.Value * h) ^ 2 / ud_Impedance.Value
        txt_ReqPower.Text = Format(P, "0.000")
        txt_ReqPowerdBm.Text = Format(10 * Math.Log10(P * 1000), "0.00")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Power.ValueChanged, ud_Impedance.ValueChanged, ud_Height.ValueChanged, ud_Efield.ValueChanged
        Calculate()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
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

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://feedback.example/Contact/")
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

End Class
