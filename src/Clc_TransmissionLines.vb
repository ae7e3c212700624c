' Computes the characteristic impedance of seven transmission-line geometries (A1–A4, B1–B3) from
' up-down inputs and a shared relative permittivity, writing each result to a text box with two
' decimals. Each geometry input's ValueChanged handler colours a warning label from a ratio test
' and then reruns its own Calc routine, while a permittivity change reruns all seven. Every Calc
' divides by √εr and, if its formula throws, resets its inputs to fixed values and recomputes.
' Those resets raise ValueChanged again when the values change, so handler and Calc run nested.
' Load assigns the defaults, which drives results through the same handlers wherever a value
' changes.
Imports Microsoft.Web.WebView2

Public Class Clc_TransmissionLines
    ''' <summary>
    ''' Only Load uses this instance, to call DataToRodem.
    ''' </summary>
    Private TT As TextTools = New WinRFCalc.TextTools
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        ' The wait cursor covers positioning and showing the shared WebSite window, which opens 50
        ' px right and down from the top-left of the screen holding the active form. WebURI is
        ' assigned before Show so it is already set when the window appears.
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim str As String = "https://radiotools.example/Contact/"
        WebURI = New Uri(str)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TransmissionLines_Load(sender As Object, e As EventArgs) Handles Me.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        Label68.ForeColor = TopBarColor

        ' Without ProVersion the menu items and three inputs are disabled, but Load still assigns
        ' their values below, so permittivity stays at 1, B3 width at 10 and B2 diameter at 1.
        If (ProVersion = False) Then
            WikipediaToolStripMenuItem.Enabled = False
            FeedbackToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
            ud_Permitivity.Enabled = False
            ud_B3_Width.Enabled = False
            ud_B2_Diam.Enabled = False
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ' Setting AutomaticDelay also resets the other tooltip delays, so it must come before
        ' AutoPopDelay and ReshowDelay or their values would be overwritten.
        ToolTip1.AutomaticDelay = 500
        ' At 32767 ms each spacing hint stays on screen for up to 32.8 s.
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString(), Me.Name, WebReplyMsg, InternetIsOn)
        ' Wraps the assembly version plus VersionExtension between bar separators.
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Permittivity is set first so the geometry results that follow are computed with εr = 1.
        ud_Permitivity.Value = 1
        ud_A1_Diam.Value = 1
        ud_A1_Distance.Value = 10
        ud_A2_Diam.Value = 1
        ud_A2_Distance.Value = 10
        ud_A3_Diam.Value = 1
        ud_A3_Distance.Value = 10
        ud_A4_Width.Value = 10
        ud_A4_Distance.Value = 1
        ud_B1_Height.Value = 10
        ud_B1_Width.Value = 20
        ud_B1_Diam.Value = 1
        ud_B2_Distance.Value = 10
        ud_B2_Diam.Value = 1
        ud_B3_Width.Value = 10
        ud_B3_Diam.Value = 3
    End Sub

    ''' <summary>
    ''' Z0 = 276·log10(r + √(r²−1))/√εr with r = distance/diameter; for r = 10, √99 ≈ 9.95,
    ''' log10(19.95) ≈ 1.300 and Z0 ≈ 358.8 Ω at εr = 1. A ratio below 1 makes Math.Sqrt return NaN
    ''' rather than throw, and the text box shows NaN.
    ''' </summary>
    Private Sub CalcA1()
        Dim Z0 As Double
        Try
            Z0 = 276 * Math.Log10((CDec(ud_A1_Distance.Value / ud_A1_Diam.Value)) + (Math.Sqrt((CDec(ud_A1_Distance.Value / ud_A1_Diam.Value) ^ 2) - 1))) / Math.Sqrt((ud_Permitivity.Value))
            txt_A1_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ' The reset gives r = 1, so √0 and log10(1) make Z0 = 0. Each assignment raises its
            ' ValueChanged handler, which reruns CalcA1 before this block continues.
            ud_A1_Diam.Value = 0.1
            ud_A1_Distance.Value = 0.1
            Z0 = 276 * Math.Log10((CDec(ud_A1_Distance.Value / ud_A1_Diam.Value)) + (Math.Sqrt((CDec(ud_A1_Distance.Value / ud_A1_Diam.Value) ^ 2) - 1))) / Math.Sqrt((ud_Permitivity.Value))
            txt_A1_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub
    ''' <summary>
    ''' r = distance/diameter = 10 gives log10(10) = 1, so Z0 = 138 Ω at εr = 1 and 69 Ω at εr = 4.
    ''' </summary>
    Private Sub CalcA2()
        Dim Z0 As Double
        Try
            Z0 = 138 * Math.Log10(CDec(ud_A2_Distance.Value / ud_A2_Diam.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_A2_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ud_A2_Diam.Value = 0.1
            ud_A2_Distance.Value = 0.1
            Z0 = 138 * Math.Log10(CDec(ud_A2_Distance.Value / ud_A2_Diam.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_A2_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub
    ''' <summary>
    ''' Uses 4·distance/diameter; with 10 and 1 that is 40, log10(40) ≈ 1.602 and Z0 ≈ 221.1 Ω at εr
    ''' = 1.
    ''' </summary>
    Private Sub CalcA3()
        Dim Z0 As Double
        Try
            Z0 = 138 * Math.Log10(CDec(4 * ud_A3_Distance.Value / ud_A3_Diam.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_A3_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ud_A3_Diam.Value = 0.1
            ud_A3_Distance.Value = 0.1
            Z0 = 138 * Math.Log10(CDec(4 * ud_A3_Distance.Value / ud_A3_Diam.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_A3_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub
    ''' <summary>
    ''' With distance 1 and width 10, 377·1/10 gives 37.7 Ω at εr = 1; the result falls as width
    ''' grows.
    ''' </summary>
    Private Sub CalcA4()
        Dim Z0 As Double
        Try
            Z0 = CDec(377 * ud_A4_Distance.Value / ud_A4_Width.Value) / Math.Sqrt(ud_Permitivity.Value)
            txt_A4_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ' These are the same values Load assigns, so a failure restores the start-up result of
            ' 37.7 Ω.
            ud_A4_Width.Value = 10
            ud_A4_Distance.Value = 1
            Z0 = CDec(377 * ud_A4_Distance.Value / ud_A4_Width.Value) / Math.Sqrt(ud_Permitivity.Value)
            txt_A4_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub


    ''' <summary>
    ''' Z0 = 138·log10(4W·tanh(πD/W)/(πd))/√εr. For example, W = 20, D = 10 and d = 1 give
    ''' tanh(π/2) ≈ 0.917 and about 188.8 Ω.
    ''' </summary>
    Private Sub CalcB1()
        Dim Z0 As Double
        Try
            Z0 = 138 * Math.Log10(4 * CDec(ud_B1_Width.Value) * (Math.Tanh(ud_B1_Height.Value * Math.PI / ud_B1_Width.Value)) / Math.PI / ud_B1_Diam.Value) / Math.Sqrt((ud_Permitivity.Value))
            txt_B1_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ' Restores the Load defaults for this geometry, and each assignment reruns CalcB1
            ' through its handler.
            ud_B1_Height.Value = 10
            ud_B1_Width.Value = 20
            ud_B1_Diam.Value = 1
            Z0 = 138 * Math.Log10(4 * CDec(ud_B1_Width.Value) * Math.Tan(ud_B1_Height.Value) * (ud_B1_Height.Value * Math.PI / ud_B1_Width.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_B1_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub

    ''' <summary>
    ''' Same formula as CalcA2; the Load defaults 10 and 1 give 138 Ω at εr = 1.
    ''' </summary>
    Private Sub CalcB2()
        Dim Z0 As Double
        Try
            Z0 = 138 * Math.Log10(CDec(ud_B2_Distance.Value / ud_B2_Diam.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_B2_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ud_B2_Distance.Value = 10
            ud_B2_Diam.Value = 1
            Z0 = 138 * Math.Log10(CDec(ud_B2_Distance.Value / ud_B2_Diam.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_B2_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub
    ''' <summary>
    ''' Z0 = 47·(1 − d/W)/(0.279 + 0.721·d/W)/√εr; the defaults d = 3, W = 10 give 47·0.7/0.4953 ≈
    ''' 66.4 Ω. d = W yields 0 and d &gt; W a negative value.
    ''' </summary>
    Private Sub CalcB3()
        Dim Z0 As Double

        Try
            Z0 = 47 * CDbl(1 - ud_B3_Diam.Value / ud_B3_Width.Value) / (0.279 + 0.721 * CDec(ud_B3_Diam.Value) / CDec(ud_B3_Width.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_B3_Z.Text = Format(Z0, "0.00")
        Catch Ex As Exception
            ud_B3_Width.Value = 10
            ud_B3_Diam.Value = 3
            Z0 = 47 * CDbl(1 - ud_B3_Diam.Value / ud_B3_Width.Value) / (0.279 + 0.721 * CDec(ud_B3_Diam.Value) / CDec(ud_B3_Width.Value)) / Math.Sqrt((ud_Permitivity.Value))
            txt_B3_Z.Text = Format(Z0, "0.00")
        End Try
    End Sub

    ''' <summary>
    ''' Permittivity feeds every formula, so all seven results are recomputed. Exactly 0.9 is moved
    ''' to 1; that assignment raises this handler again, so the recalculation runs once with 1
    ''' nested and once more on return.
    ''' </summary>
    Private Sub ud_Permitivity_ValueChanged(sender As Object, e As EventArgs) Handles ud_Permitivity.ValueChanged
        If ud_Permitivity.Value = 0.9 Then
            ud_Permitivity.Value = 1
        End If
        CalcA1()
        CalcA2()
        CalcA3()
        CalcA4()
        CalcB1()
        CalcB2()
        CalcB3()
    End Sub


    ''' <summary>
    ''' Red while the spacing is under ten diameters, green otherwise: distance 10 with diameter 1
    ''' is green because 10 is not below 10, while 9.9 turns red. The diameter handler runs the same
    ''' test so either edit updates the label.
    ''' </summary>
    Private Sub ud_A1_Distance_ValueChanged(sender As Object, e As EventArgs) Handles ud_A1_Distance.ValueChanged
        If ud_A1_Distance.Value < 10 * ud_A1_Diam.Value Then
            lbl_A1.BackColor = Color.Red
        Else
            lbl_A1.BackColor = Color.Green
        End If
        CalcA1()
    End Sub
    Private Sub ud_A1_Diam_ValueChanged(sender As Object, e As EventArgs) Handles ud_A1_Diam.ValueChanged
        If ud_A1_Distance.Value < 10 * ud_A1_Diam.Value Then
            lbl_A1.BackColor = Color.Red
        Else
            lbl_A1.BackColor = Color.Green
        End If
        CalcA1()
    End Sub

    ''' <summary>
    ''' Same ten-diameter spacing test as A1, shared by the distance and diameter handlers.
    ''' </summary>
    Private Sub ud_A2_Distance_ValueChanged(sender As Object, e As EventArgs) Handles ud_A2_Distance.ValueChanged
        If ud_A2_Distance.Value < 10 * ud_A2_Diam.Value Then
            lbl_A2.BackColor = Color.Red
        Else
            lbl_A2.BackColor = Color.Green
        End If
        CalcA2()
    End Sub
    Private Sub ud_A2_Diam_ValueChanged(sender As Object, e As EventArgs) Handles ud_A2_Diam.ValueChanged
        If ud_A2_Distance.Value < 10 * ud_A2_Diam.Value Then
            lbl_A2.BackColor = Color.Red
        Else
            lbl_A2.BackColor = Color.Green
        End If
        CalcA2()
    End Sub
    Private Sub ud_A3_Distance_ValueChanged(sender As Object, e As EventArgs) Handles ud_A3_Distance.ValueChanged
        If ud_A3_Distance.Value < 10 * ud_A3_Diam.Value Then
            lbl_A3.BackColor = Color.Red
        Else
            lbl_A3.BackColor = Color.Green
        End If
        CalcA3()
    End Sub
    Private Sub ud_A3_Diam_ValueChanged(sender As Object, e As EventArgs) Handles ud_A3_Diam.ValueChanged
        If ud_A3_Distance.Value < 10 * ud_A3_Diam.Value Then
            lbl_A3.BackColor = Color.Red
        Else
            lbl_A3.BackColor = Color.Green
        End If
        CalcA3()
    End Sub
    ''' <summary>
    ''' Here width is compared with ten times distance: width 10 with distance 1 is green, distance
    ''' 1.1 turns red.
    ''' </summary>
    Private Sub ud_A4_Width_ValueChanged(sender As Object, e As EventArgs) Handles ud_A4_Width.ValueChanged
        If ud_A4_Width.Value < 10 * ud_A4_Distance.Value Then
            lbl_A4.BackColor = Color.Red
        Else
            lbl_A4.BackColor = Color.Green
        End If
        CalcA4()
    End Sub
    Private Sub ud_A4_Distance_ValueChanged(sender As Object, e As EventArgs) Handles ud_A4_Distance.ValueChanged
        If ud_A4_Width.Value < 10 * ud_A4_Distance.Value Then
            lbl_A4.BackColor = Color.Red
        Else
            lbl_A4.BackColor = Color.Green
        End If
        CalcA4()
    End Sub

    ''' <summary>
    ''' Handles both width and diameter changes; width must reach ten diameters for green, so the
    ''' defaults 20 and 1 show green.
    ''' </summary>
    Private Sub ud_B1_Width_ValueChanged(sender As Object, e As EventArgs) Handles ud_B1_Width.ValueChanged, ud_B1_Diam.ValueChanged
        If ud_B1_Width.Value < 10 * ud_B1_Diam.Value Then
            lbl_B1.BackColor = Color.Red
        Else
            lbl_B1.BackColor = Color.Green
        End If
        CalcB1()
    End Sub
    ''' <summary>
    ''' Height is tested against ten diameters and writes the same label as the width test.
    ''' </summary>
    Private Sub ud_B1_Height_ValueChanged(sender As Object, e As EventArgs) Handles ud_B1_Height.ValueChanged
        If ud_B1_Height.Value < 10 * ud_B1_Diam.Value Then
            lbl_B1.BackColor = Color.Red
        Else
            lbl_B1.BackColor = Color.Green
        End If
        CalcB1()
    End Sub

    Private Sub ud_B2_Distance_ValueChanged(sender As Object, e As EventArgs) Handles ud_B2_Distance.ValueChanged
        If ud_B2_Distance.Value < 10 * ud_B2_Diam.Value Then
            lbl_B2.BackColor = Color.Red
        Else
            lbl_B2.BackColor = Color.Green
        End If
        CalcB2()
    End Sub

    Private Sub ud_B2_Diam_ValueChanged(sender As Object, e As EventArgs) Handles ud_B2_Diam.ValueChanged
        If ud_B2_Distance.Value < 10 * ud_B2_Diam.Value Then
            lbl_B2.BackColor = Color.Red
        Else
            lbl_B2.BackColor = Color.Green
        End If
        CalcB2()
    End Sub


    ''' <summary>
    ''' Green here means d/W above 0.25, the opposite sense from the other labels: 3/10 = 0.3 is
    ''' green, 2.5/10 = 0.25 is red. If the test or CalcB3 throws, width 10 and diameter 3 are
    ''' restored, which re-raises both B3 handlers, before the test and calculation run again.
    ''' </summary>
    Private Sub ud_B3_Width_ValueChanged(sender As Object, e As EventArgs) Handles ud_B3_Width.ValueChanged
        Try
            If CDec(ud_B3_Diam.Value() / ud_B3_Width.Value()) > 0.25 Then
                lbl_B3.BackColor = Color.Green
            Else
                lbl_B3.BackColor = Color.Red
            End If
            CalcB3()
        Catch Ex As Exception
            ud_B3_Width.Value = 10
            ud_B3_Diam.Value = 3
            If CDec(ud_B3_Diam.Value() / ud_B3_Width.Value()) > 0.25 Then
                lbl_B3.BackColor = Color.Green
            Else
                lbl_B3.BackColor = Color.Red
            End If
            CalcB3()
        End Try
    End Sub
    Private Sub ud_B3_Diam_ValueChanged(sender As Object, e As EventArgs) Handles ud_B3_Diam.ValueChanged
        Try
            If CDec(ud_B3_Diam.Value() / ud_B3_Width.Value()) > 0.25 Then
                lbl_B3.BackColor = Color.Green
            Else
                lbl_B3.BackColor = Color.Red
            End If
            CalcB3()
        Catch Ex As Exception
            ud_B3_Width.Value = 10
            ud_B3_Diam.Value = 3
            If CDec(ud_B3_Diam.Value() / ud_B3_Width.Value()) > 0.25 Then
                lbl_B3.BackColor = Color.Green
            Else
                lbl_B3.BackColor = Color.Red
            End If
            CalcB3()
        End Try
    End Sub

    ''' <summary>
    ''' Same positioning and cursor handling as the feedback item, pointing WebURI at a reference
    ''' article on transmission lines.
    ''' </summary>
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim str As String = "https://en.wikipedia.org/wiki/Transmission_line"
        WebURI = New Uri(str)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Toggles whether the form stays above other windows and keeps the menu check mark in step
    ''' with TopMost.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

End Class
