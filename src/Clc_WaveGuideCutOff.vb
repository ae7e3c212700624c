''' <summary>
''' Computes two waveguide cutoff frequencies and shows them in two text boxes, recalculating
''' whenever either spinner changes. On load, the form sets its look, caps both spinners at 20 and
''' disables the on-top toggle when ProVersion is false, sends a report through TT, sets tooltip
''' timings and calculates once. The two link menu items set the shared WebURI before showing the
''' shared WebSite form.
''' </summary>
Public Class Clc_WaveGuideCutOff
    Private TT As New TextTools
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Public Sub SetIcon()
        ' A form with no controls has not been built yet, so InitializeComponent runs only then
        ' and is never repeated on a form that already has its controls.
        If Me.Controls.Count = 0 Then InitializeComponent()
        Me.Icon = Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub
    Private Sub WaveGuideCutOff_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        ' With both maxima at 20, the largest accepted size is 20 mm in the limited edition.
        If Not ProVersion Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = [StatusText2]
            ud_r.Maximum = 20
            ud_W.Maximum = 20
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString()) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolTip1.AutomaticDelay = 500
        ' Delays are in milliseconds, so the tooltip stays visible for about 32.8 s, the longest the native tooltip allows.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        ' Fills both result boxes from the starting spinner values before the user changes
        ' anything.
        Calculate()
    End Sub
    Private Sub Calculate()
        ' Both results are in MHz, with sizes given in mm. For example, a radius of 10 mm gives
        ' 552360000 / (2π × 0.01) / 1e6 ≈ 8791.08. The spinner minimum of 1 mm keeps the divisor
        ' from being zero.
        txt_CutOffCirc.Text = Format(552360000.0 / (2 * Math.PI * Convert.ToDouble(ud_r.Value) / 1000) / 1000000, "0.00")
        ' Halves the wavelength limit over twice the width: a width of 20 mm gives 300000000 /
        ' 0.04 / 1e6 = 7500.00 MHz.
        txt_CutOffRect.Text = Format(300000000 / Convert.ToDouble(2 * ud_W.Value / 1000) / 1000000, "0.00")
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' The browser form opens 50 pixels right and down from the top-left corner of the screen
        ' that holds the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URI As String = "https://www.product-site.example/Contact/"
        WebURI = New System.Uri(URI)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URI As String = "https://en.wikipedia.org/wiki/Cutoff_frequency#Waveguides"
        WebURI = New System.Uri(URI)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub ud_W_ValueChanged(sender As Object, e As EventArgs) Handles ud_W.ValueChanged
        Calculate()
    End Sub
    Private Sub ud_r_ValueChanged(sender As Object, e As EventArgs) Handles ud_r.ValueChanged
        Calculate()
    End Sub
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' TopMost and the menu check mark are flipped together so the check always shows the
        ' current state.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
