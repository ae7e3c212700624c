''' <summary>
''' Computes coaxial line figures (impedance, capacitance and inductance per metre, cut-off
''' frequency, velocity factor and quarter-wave stub length) from two diameters, a permittivity and
''' a stub frequency. Each scrollbar handler copies its value into the matching text box and then
''' calls Calculate_Coaxial, which rewrites every result box. The hscrl_InnerDiam value acts as the
''' larger diameter D, and the hscrl_OuterDiam maximum is kept at Int(0.98 × D) so that D/d stays
''' above one. Load sets these limits and runs one calculation so results show at once.
''' </summary>
Public Class Clc_CoaxialCable
    ''' <summary>
    ''' Used once, by Load, to pass the form name and a random number to DataToRodem.
    ''' </summary>
    Dim TT As New TextTools

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Clc_CoaxialCable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767    'Amount of time it stays visible, 32.8 sec 
        ToolTip1.ReshowDelay = 10
        ' Without ProVersion the on-top, feedback and Wikipedia items stay disabled and the status
        ' bar shows StatusText2.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            FeedbackToolStripMenuItem.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ' The text box is set before the maximum is derived, so the first calculation sees D = 10
        ' and d at its designer value.
        hscrl_InnerDiam.Value = 10
        txt_InnerDia.Text = hscrl_InnerDiam.Value
        ' Int truncates the Double product for the Integer Maximum, so D = 10 gives 9.8, which
        ' becomes 9, and d stays below D (a rounded 0.98 * 24 would be 24).
        hscrl_OuterDiam.Maximum = Int(0.98 * hscrl_InnerDiam.Value)
        txt_OuterDia.Text = hscrl_OuterDiam.Value
        Calculate_Coaxial()

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim Link As String
        Cursor = Cursors.AppStarting
        ' The shared WebSite form is placed 50 pixels right of and below the top-left corner of
        ' the active form's screen, and WebURI is assigned before Show.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Link = "https://calculator.example/Contact/"
        WebURI = New Uri(Link)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Dim Link As String
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Link = "https://en.wikipedia.org/wiki/Coaxial_cable"
        WebURI = New Uri(Link)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub


    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Toggles TopMost and keeps the menu check mark in step with it.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub hscrl_OuterDiam_Scroll(sender As Object, e As ScrollEventArgs) Handles hscrl_OuterDiam.Scroll
        txt_OuterDia.Text = hscrl_OuterDiam.Value
        Calculate_Coaxial()
    End Sub

    Private Sub hscrl_Epsilon_Scroll(sender As Object, e As ScrollEventArgs) Handles hscrl_Epsilon.Scroll
        ' The scrollbar holds tenths, so a value of 25 shows a permittivity of 2.5.
        txt_Epsilon.Text = hscrl_Epsilon.Value / 10
        Calculate_Coaxial()
    End Sub

    Private Sub hscrl_length_Scroll(sender As Object, e As ScrollEventArgs) Handles hscrl_length.Scroll
        txt_Length.Text = hscrl_length.Value
        Calculate_Coaxial()
    End Sub

    Private Sub btn_CalcCoaxial_Click(sender As Object, e As EventArgs) Handles btn_CalcCoaxial.Click
        Calculate_Coaxial()
    End Sub

    Private Sub hscrl_stub_Scroll(sender As Object, e As ScrollEventArgs) Handles hscrl_stub.Scroll
        txt_Fstub.Text = hscrl_stub.Value
        Calculate_Coaxial()
    End Sub

    ''' <summary>
    ''' Reads only the text boxes, never the scrollbars, so each caller must update its text box
    ''' first. The defaults D = 10, d = 1, permittivity 1 and 30 MHz give 138.00 Ohm, 24.16 pF/m,
    ''' 460.50 nH/m, 17.36 GHz, 1.00 and 2.50 m.
    ''' </summary>
    Private Sub Calculate_Coaxial()
        Dim Epsilon As Double, inner As Double, outer As Double, Zo As Double
        ' The text boxes must hold numbers, since direct assignment converts the text and raises
        ' an exception otherwise, while the Val calls below read only a leading number.
        Epsilon = txt_Epsilon.Text
        inner = txt_InnerDia.Text
        outer = txt_OuterDia.Text
        ' With D = 10, d = 1 and permittivity 1 this gives 138 × log10(10) / 1 = 138.00 Ohm.
        Zo = 138 * (Math.Log10(Val(txt_InnerDia.Text) / Val(txt_OuterDia.Text))) / (Math.Sqrt(Val(txt_Epsilon.Text)))
        txt_Z.Text = Format(Zo, "0.00")
        txt_Cap.Text = Format((24.16 * Val(txt_Epsilon.Text)) / (Math.Log10(Val(txt_InnerDia.Text) / txt_OuterDia.Text)), "0.00")
        txt_Ind.Text = Format(460.5 * Math.Log10(Val(txt_InnerDia.Text) / txt_OuterDia.Text), "0.00")
        ' Cut-off uses the mean of D and d in mm, e.g. 300 / (π × 5.5) = 17.36 GHz.
        txt_COf.Text = Format(300 / (Math.Sqrt(Epsilon) * Math.PI * ((inner + outer) / 2)), "0.00")
        ' Must run before the stub line, which reads the velocity factor back from this box
        ' already rounded to two decimals, e.g. 300 / 30 × 1.00 / 4 = 2.50 m.
        txt_Veloc.Text = Format(1 / Math.Sqrt(Epsilon), "0.00")
        txt_StubLength.Text = Format((300 / Val(txt_Fstub.Text)) * Val(txt_Veloc.Text) / 4, "0.00")
    End Sub

    Private Sub hscrl_InnerDiam_Scroll(sender As Object, e As ScrollEventArgs) Handles hscrl_InnerDiam.Scroll
        ' When the new D falls below the current d, d is pulled down to the new maximum, e.g. D =
        ' 5 with d = 9 gives Int(4.9) = 4 and d = 4.
        If Val(hscrl_InnerDiam.Value) < Val(hscrl_OuterDiam.Value) Then
            txt_InnerDia.Text = hscrl_InnerDiam.Value
            hscrl_OuterDiam.Maximum = Int(0.98 * hscrl_InnerDiam.Value)
            hscrl_OuterDiam.Value = hscrl_OuterDiam.Maximum
            txt_OuterDia.Text = hscrl_OuterDiam.Value
            Application.DoEvents()
        Else
            txt_InnerDia.Text = hscrl_InnerDiam.Value
            ' Here only the limit on d moves, and the d text box is left as it was.
            hscrl_OuterDiam.Maximum = Int(0.98 * hscrl_InnerDiam.Value)
        End If
        Calculate_Coaxial()

    End Sub
End Class
