''' <summary>
''' Computes the wavelength and two antenna field-region distances from a frequency and an antenna
''' diameter, each entered with a unit range chosen from a combo box. Every change to one of the
''' four inputs re-runs CalculateRegions, which rewrites all outputs and their unit labels. Load
''' sets colours, status text, tooltip timing and starting input values. Menu items open a web page,
''' toggle stay-on-top or close the form.
''' </summary>
Public Class Clc_AntennaFieldRegions
    Dim TT As New TextTools
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String = "https://en.wikipedia.org/wiki/Near_and_far_field"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AntennaFieldRegions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)
        ' Without ProVersion the web-page and stay-on-top menu items are disabled and the second
        ' status label shows StatusText2; otherwise that label is cleared.
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        'general setting and form setting
        cbo_HzRange.SelectedIndex = 0
        cbo_AntDiamRange.SelectedIndex = 0
        ' When these defaults change a control's value, its handler runs CalculateRegions, so
        ' results appear as the form opens.
        ud_Frequency.Value = 100
        ud_AntennaDiam.Value = 1
        lbl_R1.Text = "m"
        lbl_R2.Text = "m"
    End Sub
    Private Sub CalculateRegions()
        Select Case cbo_HzRange.SelectedIndex
            Case 0
                lbl_R1.Text = "m"
                lbl_R2.Text = "m"
                lbl_WaveLengthUnit.Text = "m"
                lbl_WaveLengthUnit.Text = "m"
                ' Wavelength is 300 divided by the frequency, labelled m for the first range and
                ' mm for the second; a frequency of 100 gives 3.00.
                txt_WaveLength.Text = Format(300 / ud_Frequency.Value, "0.00")
            Case 1
                lbl_R1.Text = "mm"
                lbl_R2.Text = "mm"
                lbl_WaveLengthUnit.Text = "mm"
                lbl_WaveLengthUnit.Text = "mm"
                txt_WaveLength.Text = Format(300 / ud_Frequency.Value, "0.00")
        End Select
        ' Scales the diameter by 1000 for each step of index difference, to match the wavelength
        ' unit: frequency index 1 with diameter index 0 multiplies by 1000, and the reverse
        ' divides by 1000.
        Dim D = ud_AntennaDiam.Value * 1000 ^ (cbo_HzRange.SelectedIndex - cbo_AntDiamRange.SelectedIndex)
        ' Both limits divide by the wavelength read back from its two-decimal text, so that
        ' rounding carries into them; R1 is 0.62·√(D³/λ) and R2 is 2D²/λ, so D=1 and λ=3 give 0.36
        ' and 0.67.
        txt_R1.Text = Format(0.62 * Math.Sqrt((D ^ 3) / Val(txt_WaveLength.Text)), "0.00")
        txt_R2.Text = Format((2 * D ^ 2) / Val(txt_WaveLength.Text), "0.00")
    End Sub

    Private Sub ud_Frequency_ValueChanged(sender As Object, e As EventArgs) Handles ud_Frequency.ValueChanged
        ' Any input change recomputes every output, so units and values stay matched.
        Call CalculateRegions()
    End Sub

    Private Sub cbo_HzRange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_HzRange.SelectedIndexChanged
        Call CalculateRegions()

    End Sub

    Private Sub ud_AntennaDiam_ValueChanged(sender As Object, e As EventArgs) Handles ud_AntennaDiam.ValueChanged
        Call CalculateRegions()

    End Sub

    Private Sub cbo_AntDiamRange_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_AntDiamRange.SelectedIndexChanged
        Call CalculateRegions()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Const FL_CHECKED As Boolean = True
        Const FL_UNCHECKED As Boolean = False
        ' Flips the check mark and TopMost together so the menu state and window behaviour stay in
        ' step.
        Select Case OnTopToolStripMenuItem.Checked
            Case FL_UNCHECKED
                OnTopToolStripMenuItem.Checked = True
                Me.TopMost = True
            Case FL_CHECKED
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
        End Select
    End Sub
End Class
