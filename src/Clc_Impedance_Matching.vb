' Computes component values for four L-section impedance matching networks, A to D, from a
' frequency and a source and load resistance per section. The Calculate handler first checks that
' every entry is numeric and converts the frequency to hertz. It then checks that each section's
' resistances are in the order its network needs, and only after all four pass does it write Q,
' reactances, inductance, capacitance and bandwidth for every section. Load sets colours and
' restricts the form when ProVersion is false. The menu handlers open the shared WebSite form or
' toggle staying on top.
Option Compare Text
Public Class Clc_Impedance_Matching
    Dim TT As New TextTools
    Dim Qa, Qb, Qc, Qd As Double
    Dim RGa, RLa, XCa, XLa, La, Ca As Double
    Dim RGb, RLb, XCb, XLb, Lb, Cb As Double
    Dim RGc, RLc, XCc, XLc, Lc, Cc As Double
    Dim RGd, RLd, XCd, XLd, Ld, Cd As Double
    ''' <summary>
    ''' W holds the angular frequency in radians per second, shared by every L and C calculation.
    ''' </summary>
    Dim Freq, W As Double
    Dim DR As DialogResult

    Private Sub btn_Calculate_Click(sender As Object, e As EventArgs) Handles btn_Calculate.Click
        Dim Qa As Double
        ' CDbl below throws on an empty or non-numeric entry, so each entry is checked first.
        For Each Entry In {txt_Freq, txt_RGa, txt_RLa, txt_RGb, txt_RLb, txt_RGc, txt_RLc, txt_RGd, txt_RLd}
            If Not IsNumeric(Entry.Text) Then
                DR = MessageBox.Show("Only numbers please", "Entry error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next
        ' Option Compare Text makes these unit matches ignore case, so "mhz" also selects
        ' megahertz.
        Select Case cbo_Range.Text
            Case "kHz" : Freq = CDbl(txt_Freq.Text) * 1000
            Case "MHz" : Freq = CDbl(txt_Freq.Text) * 1000000
            Case "GHz" : Freq = CDbl(txt_Freq.Text) * 1000000000
        End Select
        W = 2 * Math.PI * Freq
        'calcualte A-matching
        RGa = CDbl(txt_RGa.Text)
        RLa = CDbl(txt_RLa.Text)
        ' A and C need RG no larger than RL, while B and D need RG no smaller than RL, so that the
        ' square root argument below is never negative.
        If RGa > RLa Then
            DR = MessageBox.Show("Ratio between RG and RL not correct!", "Ratio RG vs. RL in A)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        'calcualte B-matching
        RGb = CDbl(txt_RGb.Text)
        RLb = CDbl(txt_RLb.Text)
        If RGb < RLb Then
            DR = MessageBox.Show("Ratio between RG and RL not correct!", "Ratio RG vs. RL in B)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        'calcualte C-matching
        RGc = CDbl(txt_RGc.Text)
        RLc = CDbl(txt_RLc.Text)
        If RGc > RLc Then
            DR = MessageBox.Show("Ratio between RG and RL not correct!", "Ratio RG vs. RL in C)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'calcualte D-matching
        RGd = CDbl(txt_RGd.Text)
        RLd = CDbl(txt_RLd.Text)
        ' All four calculations sit in this Else, so if any ratio check fails the handler exits
        ' before writing anything, and no section shows mixed old and new results.
        If RGd < RLd Then
            DR = MessageBox.Show("Ratio between RG and RL not correct!", "Ratio RG vs. RL in D)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            'calcualte A-matching
            Qa = Math.Sqrt(RLa / RGa - 1)
            txt_Qa.Text = Format(Qa, "0.0")
            ' If RGa equals RLa it passes the check and Qa is 0, which gives an XLa of 0, an
            ' infinite XCa, a Ca of 0 and an infinite bandwidth.
            XLa = Qa * RGa                                         '1st calc X
            txt_XLa.Text = Format(XLa, "0.0")
            La = XLa / W                                           '2nd calc L
            txt_La.Text = Format(La, "Scientific")
            XCa = RLa / Qa                                         '3rd calc X
            txt_XCa.Text = Format(XCa, "0.0")
            Ca = 1 / (W * XCa)                                     '4rd calc C
            txt_Ca.Text = Format(Ca, "Scientific")
            ' Bandwidth divides the frequency as typed, not the hertz value, so it is in the
            ' chosen unit, and the label beside it shows that unit.
            txt_BWa.Text = Format(Val(txt_Freq.Text) / Qa, "0.0")
            lbl_BWa.Text = cbo_Range.Text

            'calcualte B-matching
            Qb = Math.Sqrt(RGb / RLb - 1)
            txt_Qb.Text = Format(Qb, "0.0")
            XLb = Qb * RLb                                         '1st calc X
            txt_XLb.Text = Format(XLb, "0.0")
            Lb = XLb / W                                           '2nd calc L
            txt_Lb.Text = Format(Lb, "Scientific")
            XCb = RGb / Qb                                         '3rd calc X
            txt_XCb.Text = Format(XCb, "0.0")
            Cb = 1 / (W * XCb)                                     '4rd calc C
            txt_Cb.Text = Format(Cb, "Scientific")
            txt_BWb.Text = Format(Val(txt_Freq.Text) / Qb, "0.0")
            lbl_BWb.Text = cbo_Range.Text

            'calcualte C-matching
            Qc = Math.Sqrt(RLc / RGc - 1)
            txt_Qc.Text = Format(Qc, "0.0")
            ' Here the coil takes RL over Q and the capacitor takes RG times Q, the reverse of A.
            XLc = RLc / Qc                                         '1st calc X
            txt_XLc.Text = Format(XLc, "0.0")
            Lc = XLc / W                                           '2nd calc L
            txt_Lc.Text = Format(Lc, "Scientific")
            XCc = RGc * Qc                                         '3rd calc X
            txt_XCc.Text = Format(XCc, "0.0")
            Cc = 1 / (W * XCc)                                     '4rd calc C
            txt_Cc.Text = Format(Cc, "Scientific")
            txt_BWc.Text = Format(Val(txt_Freq.Text) / Qc, "0.0")
            lbl_BWc.Text = cbo_Range.Text

            'calcualte D-matching
            Qd = Math.Sqrt(RGd / RLd - 1)
            txt_Qd.Text = Format(Qd, "0.0")
            XLd = RGd / Qd                                         '1st calc X
            txt_XLd.Text = Format(XLd, "0.0")
            Ld = XLd / W                                           '2nd calc L
            txt_Ld.Text = Format(Ld, "Scientific")
            XCd = RLd * Qd                                         '3rd calc X
            txt_XCd.Text = Format(XCd, "0.0")
            Cd = 1 / (W * XCd)                                     '4rd calc C
            txt_Cd.Text = Format(Cd, "Scientific")
            txt_BWd.Text = Format(Val(txt_Freq.Text) / Qd, "0.0")
            lbl_BWd.Text = cbo_Range.Text

        End If

    End Sub

    Private Sub Impedance_Matching_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)
        Label15.ForeColor = TopBarColor

        ' Without ProVersion, only the first group box stays usable, the range is set to kHz and
        ' locked, and the extra menu items are disabled.
        If Not ProVersion Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            cbo_Range.Text = "kHz"
            cbo_Range.Enabled = False
            GroupBox2.Enabled = False
            GroupBox3.Enabled = False
            GroupBox4.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        cbo_Range.SelectedIndex = 1
        ' The bandwidth unit labels stay blank until the first successful calculation fills them.
        lbl_BWa.Text = "" : lbl_BWb.Text = "" : lbl_BWc.Text = "" : lbl_BWd.Text = ""

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' The form name and MyRandomNumber are passed to TT together with the InternetIsOn flag,
        ' and the reply is kept in WebReply.
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' WebSite opens 50 pixels right of and below the top-left corner of the screen that holds
        ' the active form, and WebURI is set before Show.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Size(50, 50)
        Dim URL = "https://contact.example/Contact/"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Size(50, 50)
        Dim URL = "https://en.wikipedia.org/wiki/Impedance_matching#Filters"
        WebURI = New Uri(URL)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' The menu check mark is changed together with TopMost so that the two always agree.
        If Me.TopMost Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

End Class
