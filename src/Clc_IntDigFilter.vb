''' <summary>
''' Interdigital band-pass filter: Chebyshev prototype, quarter-wave round rods between ground
''' planes H apart, tapped end rods. Fills the globals of Globals_IDF that Clc_Graph_IDF
''' (response) and Clc_IDF_Mechanical (box drawing) show. Sizes are in inch, or cm.
''' </summary>
Public Class Clc_IntDigFilter
    Private TT As New TextTools

    Private Sub IntDigFilter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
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
        SizeUnitCM = CmToolStripMenuItem.Checked
        Calculate(Nothing, Nothing)
    End Sub

    Private Sub Calculate(sender As Object, e As EventArgs) Handles ud_Elements.ValueChanged, ud_Ripple.ValueChanged, ud_F0.ValueChanged, ud_BW.ValueChanged, ud_R.ValueChanged, ud_H.ValueChanged, ud_D.ValueChanged
        Dim Unit As String = If(SizeUnitCM, " cm", " in")
        elements = CInt(ud_Elements.Value)
        ripple = ud_Ripple.Value
        FZGC = ud_F0.Value          ' GHz
        BWMC = ud_BW.Value          ' MHz
        R = ud_R.Value
        H = ud_H.Value
        D = ud_D.Value
        lst_Result.Items.Clear()
        If D >= H Or 2 * BWMC >= FZGC * 1000 Then
            lst_Result.Items.Add("The rod diameter must be below the ground-plane spacing H and")
            lst_Result.Items.Add("the bandwidth below half the centre frequency")
            Exit Sub
        End If

        Dim W As Double = BWMC / (FZGC * 1000)     ' fractional bandwidth
        Dim Proto() As Double = ChebyshevG(elements, ripple)
        For k = 0 To elements + 1
            G(k) = Proto(k)
        Next

        ' Quarter-wave rods: 299.792458 mm / (4 F0 in GHz)
        L_end_elem = 299.792458 / (4 * FZGC) / If(SizeUnitCM, 10, 25.4)
        L_interior_elem = L_end_elem
        ' Potential coefficient of a rod midway between the ground planes, ln coth(πD/4H), and of
        ' two rods S apart, ln coth(πS/2H): their ratio is the line coupling c = sin(πk/4), k = W/√(g(k)g(k+1)).
        Dim L0 As Double = Math.Log(1 / Math.Tanh(Math.PI * D / (4 * H)))
        ReDim ResonatorPositionData(elements - 1)
        ResonatorPositionData(0) = H                ' end rods one H from the side walls
        For k = 1 To elements - 1
            RK(k) = W / Math.Sqrt(G(k) * G(k + 1))
            Dim x As Double = Math.Exp(-Math.Sin(Math.PI * RK(k) / 4) * L0)
            AK(k) = 2 / Math.PI * 0.5 * Math.Log((1 + x) / (1 - x))     ' S/H = (2/π) atanh(x)
            A(k) = AK(k) * H
            ResonatorPositionData(k) = ResonatorPositionData(k - 1) + A(k)
        Next
        ' Tap on each end rod for Qe = g0 g1 / W, Qe = (π/4)(R/Zrod) / sin²(2π l/λ)
        Dim Zrod As Double = 60 * L0
        Dim Qe As Double = G(0) * G(1) / W
        Dim Tap As Double = L_end_elem * 2 / Math.PI * Math.Asin(Math.Sqrt(Math.PI * R / (4 * Zrod * Qe)))
        Wbox = ResonatorPositionData(elements - 1) + H
        Hbox = L_end_elem + H
        Tbox = H
        ResonatorDiam = D

        ' Chebyshev response, F0 ± 2 BW in MHz
        Fstart = FZGC * 1000 - 2 * BWMC
        Fstop = FZGC * 1000 + 2 * BWMC
        NFR = 200
        STP = (Fstop - Fstart) / NFR
        FilterPPList.Clear()
        Dim Eps2 As Double = 10 ^ (ripple / 10) - 1
        For i = 0 To NFR
            Dim F As Double = Fstart + i * STP
            Dim Om As Double = (FZGC * 1000 / BWMC) * (F / (FZGC * 1000) - FZGC * 1000 / F)
            Dim T As Double
            If Math.Abs(Om) <= 1 Then
                T = Math.Cos(elements * Math.Acos(Om))
            Else
                T = Math.Cosh(elements * Math.Log(Math.Abs(Om) + Math.Sqrt(Om * Om - 1)))
            End If
            FilterPPList.Add(F, -10 * Math.Log10(1 + Eps2 * T * T))
        Next

        For k = 1 To elements
            lst_Result.Items.Add("Rod " & k & ":  g = " & Format(G(k), "0.0000") & "   position " & Format(ResonatorPositionData(k - 1), "0.000") & Unit)
        Next
        For k = 1 To elements - 1
            lst_Result.Items.Add("k" & k & (k + 1) & " = " & Format(RK(k), "0.0000") & "   spacing " & Format(A(k), "0.000") & Unit)
        Next
        lst_Result.Items.Add("Rod length " & Format(L_end_elem, "0.000") & Unit & ", rod impedance " & Format(Zrod, "0.0") & " Ω")
        lst_Result.Items.Add("Tap " & Format(Tap, "0.000") & Unit & " from the grounded end")
        lst_Result.Items.Add("Box " & Format(Wbox, "0.000") & " x " & Format(Hbox, "0.000") & " x " & Format(Tbox, "0.000") & Unit)
    End Sub

    Private Sub InchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InchToolStripMenuItem.Click, CmToolStripMenuItem.Click
        CmToolStripMenuItem.Checked = (sender Is CmToolStripMenuItem)
        InchToolStripMenuItem.Checked = Not CmToolStripMenuItem.Checked
        SizeUnitCM = CmToolStripMenuItem.Checked
        Calculate(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Both views read the globals at Load, so an open one is closed and opened anew.
    ''' </summary>
    Private Sub btn_Graph_Click(sender As Object, e As EventArgs) Handles btn_Graph.Click
        Clc_Graph_IDF.Close()
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Graph_IDF.StartPosition = FormStartPosition.Manual
        Clc_Graph_IDF.Location = screen.Bounds.Location + New Point(450, 450)
        Clc_Graph_IDF.Show()
    End Sub

    Private Sub btn_Mechanical_Click(sender As Object, e As EventArgs) Handles btn_Mechanical.Click
        Clc_IDF_Mechanical.Close()
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_IDF_Mechanical.StartPosition = FormStartPosition.Manual
        Clc_IDF_Mechanical.Location = screen.Bounds.Location + New Point(450, 450)
        Clc_IDF_Mechanical.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        TopMost = Not TopMost
        OnTopToolStripMenuItem.Checked = TopMost
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://feedback-portal.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
End Class
