''' <summary>
''' Multi plate air capacitor: capacitance of n plates of area A at gap d, the plates a wanted
''' capacitance needs, and the gap at which the peak voltage breaks down the air. Clc_MagLoop
''' writes ud_Vpeak, ud_Freq and ud_Capacitance while PlateCapShowed is True.
''' </summary>
Public Class Clc_Plate_Capacitor
    Dim TT As New TextTools
    Const Eps0 As Double = 8.854187817E-12
    ' Breakdown field of air at DC in kV/mm.
    Const EbdDC As Double = 3

    Private Sub Clc_Plate_Capacitor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        PlateCapShowed = True
    End Sub

    Private Sub Clc_Plate_Capacitor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        PlateCapShowed = False
    End Sub

    Private Sub Calculate()
        ' Area in cm² and gap in mm, so A/d in metres is A/d * 0.1. E.g. 10 plates of 10 cm² at
        ' 1 mm give 79.69 pF.
        Dim AoverD As Double = CDbl(ud_Area.Value) / CDbl(ud_Gap.Value) * 0.1
        txt_Capacitance.Text = Format(Eps0 * (ud_Plates.Value - 1) * AoverD * 1000000000000.0, "0.00")
        txt_PlatesNeeded.Text = Math.Ceiling(1 + ud_Capacitance.Value * 0.000000000001 / (Eps0 * AoverD)).ToString

        ' Air breaks down about 20 % lower at radio frequencies than at DC: full strength up to
        ' 20 kHz, falling linearly to 0.8 at 400 kHz and staying there above. E.g. 5 kV peak at
        ' 14 MHz needs 2.08 mm.
        RBDV.Freq = ud_Freq.Value
        RBDV.Factor = Math.Max(0.8, Math.Min(1, 1 - 0.2 * (RBDV.Freq - 0.02) / 0.38))
        txt_MinGap.Text = Format(ud_Vpeak.Value / (EbdDC * RBDV.Factor), "0.00")
    End Sub

    Private Sub Inputs_ValueChanged(sender As Object, e As EventArgs) Handles ud_Plates.ValueChanged, ud_Area.ValueChanged, ud_Gap.ValueChanged, ud_Capacitance.ValueChanged, ud_Vpeak.ValueChanged, ud_Freq.ValueChanged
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
