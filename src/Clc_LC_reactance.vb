' Calculates capacitive and inductive reactance from a value, a unit multiplier and a frequency
' chosen on the form. Each calculation first converts its inputs to base units in the CapF, IndH
' and Freq fields, then writes the result to a text box. Every input and multiplier change handler
' recalculates both reactances, so both text boxes stay in step with the shared frequency. The two
' menu handlers open the WebSite form at a fixed address.
Option Compare Text
Public Class Clc_LC_reactance
    Private TT As New TextTools
    Private CapF As Double
    Private IndH As Double
    Private Freq As Double
    Private Sub Clc_LC_reactance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Without the pro version, the three unit combo boxes are disabled, so the units stay at
        ' the index set below.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            WkipediaToolStripMenuItem.Enabled = False
            FeedbackToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            cbo_CapMult.Enabled = False
            cbo_FreqMult.Enabled = False
            cbo_IndMult.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ' Index 1 is selected for each unit list before the first calculation, so the multiplier
        ' Select Case blocks have text to match.
        cbo_CapMult.SelectedIndex = 1
        cbo_FreqMult.SelectedIndex = 1
        cbo_IndMult.SelectedIndex = 1
        CalcCreactance()
        CalcCreactance()
    End Sub
    Private Sub CalcCreactance()
        ' Option Compare Text makes these string cases case-insensitive. If no case matches, CapF
        ' keeps its previous value, which is 0 on first use.
        Select Case cbo_CapMult.Text
            Case "pF"
                CapF = ud_Cap.Value / 1000000000000
            Case "nF"
                CapF = ud_Cap.Value / 1000000000
            Case "uF"
                CapF = ud_Cap.Value / 1000000
            Case "mF"
                CapF = ud_Cap.Value / 1000
        End Select
        Select Case cbo_FreqMult.Text
            Case "kHz"
                Freq = ud_Freq.Value * 1000
            Case "MHz"
                Freq = ud_Freq.Value * 1000000
            Case "GHz"
                Freq = ud_Freq.Value * 1000000000
        End Select

        ' Xc = 1/(2πfC). For example, 100 nF at 1 kHz gives 1/(2π·1000·1e-7) ≈ 1591.55. A zero
        ' frequency or capacitance makes this a Double division by zero, which gives infinity
        ' rather than an exception.
        txt_CapReactance.Text = Format(1 / (2 * Math.PI * Freq * CapF), "0.00")
    End Sub

    Private Sub CalcLreactance()
        ' The unit text is matched the same way as the capacitance units; an unmatched unit leaves
        ' IndH unchanged.
        Select Case cbo_IndMult.Text
            Case "nH"
                IndH = ud_Ind.Value / 1000000000
            Case "uH"
                IndH = ud_Ind.Value / 1000000
            Case "mH"
                IndH = ud_Ind.Value / 1000
            Case "H"
                IndH = ud_Ind.Value
        End Select
        Select Case cbo_FreqMult.Text
            Case "kHz"
                Freq = ud_Freq.Value * 1000
            Case "MHz"
                Freq = ud_Freq.Value * 1000000
            Case "GHz"
                Freq = ud_Freq.Value * 1000000000
        End Select

        ' XL = 2πfL. For example, 10 mH at 1 kHz gives 2π·1000·0.01 ≈ 62.83.
        txt_IndReactance.Text = Format(2 * Math.PI * Freq * IndH, "0.00")
        Debug.Print("")
    End Sub

    Private Sub WkipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WkipediaToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' The web form opens 50 pixels in from the corner of the screen that holds the active
        ' form. WebURI is assigned before Show is called.
        screen = System.Windows.Forms.Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim turl As String = "https://en.wikipedia.org/wiki/Electrical_reactance"
        WebURI = New Uri(turl)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both reactances are recalculated here, as they are in every other input handler.
    ''' </summary>
    Private Sub ud_Cap_ValueChanged(sender As Object, e As EventArgs) Handles ud_Cap.ValueChanged
        CalcCreactance()
        CalcLreactance()
    End Sub

    Private Sub cbo_CapMult_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_CapMult.SelectedIndexChanged
        CalcCreactance()
        CalcLreactance()
    End Sub

    Private Sub ud_Ind_ValueChanged(sender As Object, e As EventArgs) Handles ud_Ind.ValueChanged
        CalcCreactance()
        CalcLreactance()
    End Sub

    Private Sub cbo_IndMult_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_IndMult.SelectedIndexChanged
        CalcCreactance()
        CalcLreactance()
    End Sub

    Private Sub cbo_FreqMult_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FreqMult.SelectedIndexChanged
        CalcCreactance()
        CalcLreactance()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = System.Windows.Forms.Screen.FromControl(Form.ActiveForm)

        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim turl As String = "https://feedback-site.example/Contact/"
        WebURI = New Uri(turl)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub ud_Freq_ValueChanged(sender As Object, e As EventArgs) Handles ud_Freq.ValueChanged
        CalcCreactance()
        CalcLreactance()
    End Sub
End Class
