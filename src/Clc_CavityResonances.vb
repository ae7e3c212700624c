Public Class Clc_CavityResonances
    Dim TT As New TextTools
    Dim Loaded As Boolean = False
    Const c As Double = 299792458

    Private Sub CavityResonances_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' Rectangular box a*b*d: f = c/2 * sqrt((m/a)^2 + (n/b)^2 + (p/d)^2); 1 m * 1 m, mode 110,
    ''' gives 212 MHz. Cylinder of radius R and length L: TM010 at 2.405*c/(2*pi*R) and TE111 at
    ''' c/(2*pi) * sqrt((1.841/R)^2 + (pi/L)^2). PCB plane pair a*b filled with er:
    ''' f = c/(2*sqrt(er)) * sqrt((m/a)^2 + (n/b)^2). All in MHz.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        txt_BoxFreq.Text = Format(c / 2 * Math.Sqrt((ud_BoxM.Value / ud_BoxA.Value) ^ 2 + (ud_BoxN.Value / ud_BoxB.Value) ^ 2 + (ud_BoxP.Value / ud_BoxD.Value) ^ 2) / 1000000, "0.00")

        txt_CylTM010.Text = Format(2.405 * c / (2 * Math.PI * ud_CylRadius.Value) / 1000000, "0.00")
        txt_CylTE111.Text = Format(c / (2 * Math.PI) * Math.Sqrt((1.841 / ud_CylRadius.Value) ^ 2 + (Math.PI / ud_CylLength.Value) ^ 2) / 1000000, "0.00")

        txt_PcbFreq.Text = Format(c / (2 * Math.Sqrt(ud_PcbEr.Value)) * Math.Sqrt((ud_PcbM.Value / ud_PcbA.Value) ^ 2 + (ud_PcbN.Value / ud_PcbB.Value) ^ 2) / 1000000, "0.00")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_BoxA.ValueChanged, ud_BoxB.ValueChanged, ud_BoxD.ValueChanged, ud_BoxM.ValueChanged, ud_BoxN.ValueChanged, ud_BoxP.ValueChanged, ud_CylRadius.ValueChanged, ud_CylLength.ValueChanged, ud_PcbA.ValueChanged, ud_PcbB.ValueChanged, ud_PcbEr.ValueChanged, ud_PcbM.ValueChanged, ud_PcbN.ValueChanged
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
