' Window that computes the two third-order intermodulation product levels from two tone power
' settings and an output third-order intercept (OIP3) setting. Loading applies styling and
' Pro-version gating, sets default inputs and runs Calculate once. After that, any change to one
' of the three up-down controls recomputes both read-only results.
Imports System.Math

Public Class Clc_Intermod_Calculator
    Dim TT As New TextTools

    Private Sub Intermod_Calculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Initialisation common
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        'Disable Pro options if not Pro version
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If


        'contact server and get the reply message
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        'compiler current Version info
        ToolStripStatusLabel1.Text = " | " & String.Format(("Version {0}" & VersionExtension), My.Application.Info.Version.ToString()) & " | "

        txt_P_IM1.BackColor = Color.PaleGoldenrod
        txt_P_IM2.BackColor = Color.PaleGoldenrod

        '********************** default values
        ud_Phigh.Value = 50
        ud_Plow.Value = 50
        ud_OIP3.Value = 65

        ' Assigning a value equal to the current one raises no ValueChanged event, so this
        ' explicit call ensures both results are filled on load.
        Calculate()
    End Sub

    Private Sub Calculate()

        ' Each product is two times one tone plus the other tone minus two times OIP3, shown to
        ' one decimal. With low 40, high 50 and OIP3 65, this gives 80+50-130 = 0.0 here and
        ' 100+40-130 = 10.0 on the next line.
        txt_P_IM1.Text = Format((2 * ud_Plow.Value + ud_Phigh.Value - 2 * ud_OIP3.Value), "0.0")
        txt_P_IM2.Text = Format((2 * ud_Phigh.Value + ud_Plow.Value - 2 * ud_OIP3.Value), "0.0")

    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Flips TopMost and keeps the menu check mark in step with it.
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        'centering the db form to the mainform screen
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        ' Places the window 50 pixels right and down from the top-left corner of the screen
        ' showing the active form.
        WebSite.Location = screen.Bounds.Location + New Size(50, 50)
        Dim url = "https://en.wikipedia.org/wiki/Third-order_intercept_point"
        WebURI = New Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ud_Plow_ValueChanged(sender As Object, e As EventArgs) Handles ud_Plow.ValueChanged
        Call Calculate()
    End Sub

    Private Sub ud_Phigh_ValueChanged(sender As Object, e As EventArgs) Handles ud_Phigh.ValueChanged
        Call Calculate()
    End Sub

    Private Sub ud_OIP3_ValueChanged(sender As Object, e As EventArgs) Handles ud_OIP3.ValueChanged
        Call Calculate()
    End Sub

End Class
