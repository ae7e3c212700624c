''' <summary>
''' Computes an inductance estimate for a meander trace from five numeric up-down inputs and shows
''' it in txt_L, recomputing whenever any of them changes. The Load handler styles the window, sets
''' the status texts, and disables two menu items when ProVersion is False. It then sets the Loaded
''' flag, which enables calculation, and runs it once. The two web menu items place the shared
''' WebSite form near the active form's screen, set WebURI, and show it modelessly.
''' </summary>
Public Class Clc_PCBL_Meander
    Private TT As New TextTools
    ''' <summary>
    ''' Stays False until Load has finished setup; Calculate exits early while it is False, so value
    ''' changes before then produce no output.
    ''' </summary>
    Private Loaded As Boolean = False

    Private Sub Clc_PCBL_Meander_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        If ProVersion = False Then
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

        ' Loaded must be set before this first Calculate, otherwise that call would exit and txt_L
        ' would stay empty until an input changed.
        Loaded = True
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

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' The web form is put 50 pixels right and down from the top-left corner of the screen
        ' showing the active form.
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebString As String = "https://inductor-tools.example/Contact/"
        WebURI = New Uri(WebString)
        WebSite.Show()                                     ' use the modeless one, that's fine.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WebString As String = "https://inductor-tools.example/"
        WebURI = New Uri(WebString)
        WebSite.Show()                                     ' use the modeless one, that's fine.
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub Calculate()
        If Not Loaded Then Exit Sub

        ' see "RF and Microwave made simple"
        Dim a As Double = Convert.ToDouble(ud_a.Value)
        Dim bb As Double = Convert.ToDouble(ud_h.Value)
        Dim d As Double = Convert.ToDouble(ud_d.Value)
        Dim W As Double = Convert.ToDouble(ud_W.Value)
        Dim N As Double = Convert.ToDouble(ud_N.Value)

        ' In micro Henri
        Dim InductanceM As Double = 0.0026 * (a ^ 0.0603) * (bb ^ 0.4429) * (N ^ 0.954) * (d ^ 0.606) * (W ^ (-0.173))
        InductanceM *= 1000
        txt_L.Text = Format(InductanceM, "0.000")
    End Sub

    ''' <summary>
    ''' Although named for NumericUpDown1, this handles ud_N; like the four handlers below, it just
    ''' recomputes.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles ud_N.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_a_ValueChanged(sender As Object, e As EventArgs) Handles ud_a.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_h_ValueChanged(sender As Object, e As EventArgs) Handles ud_h.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_d_ValueChanged(sender As Object, e As EventArgs) Handles ud_d.ValueChanged
        Calculate()
    End Sub

    Private Sub ud_W_ValueChanged(sender As Object, e As EventArgs) Handles ud_W.ValueChanged
        Calculate()
    End Sub
End Class
