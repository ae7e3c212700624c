Public Class Clc_RFexposure
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub RFexposure_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
    ''' Far-field power density S = P*G / (4*pi*d^2), field E = sqrt(S * 120*pi) and the specific
    ''' absorption rate SAR = sigma*E^2 / rho. 100 W, 0 dBi at 1 m gives 7.96 W/m2 and 54.8 V/m;
    ''' with sigma = 0.5 S/m and rho = 1000 kg/m3 the SAR is 1.5 W/kg.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        Dim G As Double = 10 ^ (ud_Gain.Value / 10)
        Dim S As Double = ud_Power.Value * G / (4 * Math.PI * ud_Distance.Value ^ 2)
        Dim E As Double = Math.Sqrt(S * 120 * Math.PI)
        txt_PowerDensity.Text = Format(S, "0.000")
        txt_Efield.Text = Format(E, "0.00")
        txt_SAR.Text = Format(ud_Conductivity.Value * E ^ 2 / ud_Density.Value, "0.000")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Power.ValueChanged, ud_Gain.ValueChanged, ud_Distance.ValueChanged, ud_Conductivity.ValueChanged, ud_Density.ValueChanged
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
