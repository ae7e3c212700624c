' Computes the electrical figures of a small transmitting magnetic loop antenna from the
' frequency, loop circumference, conductor diameter, loop shape, tuning capacitance and transmit
' power. Every input handler ends in UpdateVariables, which recomputes all results into class
' fields and read-only text boxes, and several later formulas reread earlier results from those
' boxes. FreqMode selects the direction of tuning: "FMAX" takes the frequency from ud_HighFreq and
' moves the capacitor slider to resonate there, while "CTUNE" lets the slider set the frequency.
' The report handler sweeps the capacitor from the stored Cmin to Cmax and writes a table, with a
' screenshot, into ReportGen's rich text box, then saves it under a timestamped name.
Option Compare Text

Imports System.Math

Public Class Clc_MagLoop
    Dim g As Graphics
    Dim mg As Graphics
    Dim bmp As Bitmap
    Dim TT As New TextTools
    ''' <summary>
    ''' Stays False until MyBase_Load has set every control, so the ValueChanged events that those
    ''' assignments raise leave UpdateVariables at once.
    ''' </summary>
    Dim Loaded As Boolean = False
    Dim Rl As Double
    Dim Rr As Double
    Dim Il As Double
    Dim FreqMHz As Double
    Dim Lambda As Double
    ''' <summary>
    ''' Meters to feet; the formulas below work in feet and inches, and metric outputs divide by
    ''' this again.
    ''' </summary>
    Const MtrToFT As Double = 3.2808399
    ''' <summary>
    ''' Equals MtrToFT squared (3.2808399² ≈ 10.764), used to turn square feet into square meters.
    ''' </summary>
    Const SqMtrToSqFT As Double = 10.76391044943201
    ''' <summary>
    ''' Fraction of the wavelength used as the loop circumference limit when the form loads.
    ''' </summary>
    Const ScaleToFreq As Double = 0.75
    Dim Ptx As Double
    Dim Ctune As Double
    Dim Vc As Double
    Dim A As Double
    Dim S As Double
    Dim L As Double
    Dim XL As Double
    Dim Q As Double
    Dim BW As Double
    Dim Nu As Double
    Dim LoopArea As Double
    Dim CondDiam As Double
    Dim Fres As Double
    ''' <summary>
    ''' "FMAX" or "CTUNE"; the scroll handler and the report sweep set "CTUNE", and the frequency
    ''' handler sets "FMAX".
    ''' </summary>
    Dim FreqMode As String
    Dim BM As Bitmap
    ''' <summary>
    ''' Saved so the Cmax button can return to its normal color after being shown red.
    ''' </summary>
    Dim btn_DefaultColor As Color

    Private Sub MyBase_Show(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closing
        MagLoopShowed = True
    End Sub

    ''' <summary>
    ''' Sets defaults and colors the output boxes, then runs a single UpdateVariables once Loaded is
    ''' True.
    ''' </summary>
    Private Sub MyBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        btn_DefaultColor = btn_Cmax.BackColor

        ' The report menu appears only when the version number is at least 2500 or the admin
        ' detect file exists.
        If ThisVersionNumber >= 2500 Or FileIO.FileSystem.FileExists(AdminDetectFile) = True Then
            ReportToolStripMenuItem.Visible = True
        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        txt_LoopCircumFt.BackColor = Color.PaleGoldenrod
        txt_LoopCircumM.BackColor = Color.PaleGoldenrod

        txt_LoopAreaSqFt.BackColor = Color.PaleGoldenrod
        txt_LoopAreaSqM.BackColor = Color.PaleGoldenrod

        txt_LoopRadiusMeter.BackColor = Color.PaleGoldenrod
        txt_LoopRadiusFeet.BackColor = Color.PaleGoldenrod

        txt_Eff.BackColor = Color.PaleGoldenrod
        txt_QF.BackColor = Color.PaleGoldenrod
        txt_RadRes.BackColor = Color.PaleGoldenrod
        txt_LossRes.BackColor = Color.PaleGoldenrod
        txt_LoopInductance.BackColor = Color.PaleGoldenrod
        txt_LoopReactance.BackColor = Color.PaleGoldenrod
        txt_BW.BackColor = Color.PaleGoldenrod
        txt_Vcap.BackColor = Color.PaleGoldenrod
        txt_VcapPk.BackColor = Color.PaleGoldenrod
        txt_Resonance.BackColor = Color.PaleGoldenrod

        txt_LamdbaFHigh.BackColor = Color.PaleGoldenrod

        txt_CondDiamInch.BackColor = Color.PaleGoldenrod
        txt_LoopCurrent.BackColor = Color.PaleGoldenrod
        txt_EffNum.BackColor = Color.PaleGoldenrod

        ud_HighFreq.Value = 15
        FreqMode = "FMAX"
        ' At 15 MHz the wavelength is 300 / 15 = 20 m, so the circumference is capped and set at
        ' 15 m. Maximum is set before Value because a NumericUpDown rejects a Value above its
        ' Maximum.
        WaveLength = 300 / ud_HighFreq.Value
        ud_LoopCircum.Maximum = WaveLength * ScaleToFreq            '0.75 of the wavelength.
        ud_LoopCircum.Value = WaveLength * ScaleToFreq              'Restrict the Max size

        ud_CondDiam.Value = 25.4
        HS_Cap.Value = 50
        lbl_PF.Text = HS_Cap.Value.ToString + " pF"
        cbo_Shape.SelectedIndex = 0

        ud_Ptx.Value = 100
        ' Set after all defaults, so the one full calculation below sees a complete set of inputs.
        Loaded = True
        MagLoopShowed = True
        UpdateVariables()
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click

        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        ' WebURI is shared with the WebSite form, which opens 50 pixels in from the current
        ' screen's corner.
        Dim myader As String = "https://contact.example/Contact/"
        WebURI = New Uri(myader)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim myader As String = "https://en.wikipedia.org/wiki/Loop_antenna"
        WebURI = New Uri(myader)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ud_LoopCircum_ValueChanged(sender As Object, e As EventArgs) Handles ud_LoopCircum.ValueChanged

        UpdateVariables()

    End Sub

    ''' <summary>
    ''' Central calculation pass. Steps depend on order: inductance feeds reactance, reactance feeds
    ''' Q, and Q feeds bandwidth and capacitor voltage. Several steps parse text boxes that were
    ''' formatted to two or three decimals, so they work on rounded values.
    ''' </summary>
    Private Sub UpdateVariables()
        If Loaded = False Then Exit Sub

        ' In "CTUNE" mode FreqMHz is replaced further down by the slider's resonance instead.
        If FreqMode = "FMAX" Then FreqMHz = ud_HighFreq.Value

        Ptx = ud_Ptx.Value
        WaveLength = 300 / ud_HighFreq.Value

        Dim Da As Object

        txt_LamdbaFHigh.Text = Format(WaveLength, "0.00")
        ' L here is still the value left by the previous pass, since inductance is recomputed
        ' further down.
        Fres = 1 / (2 * Math.PI * Math.Sqrt(HS_Cap.Value * 0.000000000001 * L)) / 1000000
        txt_Resonance.Text = Format(Fres, "0.00")
        ' In tuning mode the frequency is the capacitor's resonance, as this pass writes it.
        If FreqMode = "CTUNE" Then FreqMHz = CDbl(txt_Resonance.Text)
        Debug.Print("Freq " & FreqMHz)

        ' Millimeters to inches: 25.4 mm / 10 = 2.54 cm, / 2.54 = 1.00 in.
        Da = (ud_CondDiam.Value / 10) / 2.54
        txt_CondDiamInch.Text = Format(Da, "0.00")

        ' Mtr or FT
        S = ud_LoopCircum.Value * MtrToFT
        ' S holds the circumference in feet, e.g. 3 m × 3.2808399 = 9.84 ft.
        txt_LoopCircumFt.Text = Format(S, "0.00")
        txt_LoopCircumM.Text = Format(S / MtrToFT, "0.00")
        ' Radius is circumference / 2π; dividing by MtrToFT gives meters.
        txt_LoopRadiusMeter.Text = Format(S / 2 / Math.PI / MtrToFT, "0.00")
        txt_LoopRadiusFeet.Text = Format(S / 2 / Math.PI, "0.00")

        ' Area
        Select Case cbo_Shape.Text
            ' A is in square feet. For a shape text other than these three, A keeps the value from
            ' the previous pass.
            Case "Circle"
                A = S ^ 2 / (4 * Math.PI)
            Case "Octagon"
                ' The factors scale the circle area for the same perimeter; for a square the exact
                ' ratio is π/4 ≈ 0.785. Example circle: 9.84² / 12.566 ≈ 7.71 sq ft.
                A = 0.948 * S ^ 2 / (4 * Math.PI)
            Case "Square"
                A = 0.78 * S ^ 2 / (4 * Math.PI)
        End Select
        txt_LoopAreaSqFt.Text = Format(A, "0.00")
        txt_LoopAreaSqM.Text = Format(A / SqMtrToSqFT, "0.00")

        ' Radiation resistance
        Rr = 0.0000000338 * ((FreqMHz ^ 2 * A) ^ 2)
        ' Frequency is in MHz and area in square feet; at 14 MHz with 7.71 sq ft, (196 × 7.71)² ×
        ' 3.38e-8 ≈ 0.077 Ω.
        txt_RadRes.Text = Format(Rr, "0.000")
        Debug.Print("Rr " & Rr)


        ' Loss resistance
        Rl = 0.000000996 * 1000 * Sqrt(FreqMHz) * S / Val(txt_CondDiamInch.Text)
        txt_LossRes.Text = Format(Rl, "0.000")

        ' Loop current
        Il = Sqrt(Ptx / (Rr + Rl))
        ' Current comes from Ptx and Rr + Rl, e.g. 100 W and 0.114 Ohm give 29.6 A.
        txt_LoopCurrent.Text = Format(Il, "0.000")
        Debug.Print("Il " & Il)

        ' Loop inductance. [H]
        L = 0.019 * 0.000001 * Val(txt_LoopCircumFt.Text) * (7.353 * Math.Log10(96 * Val(txt_LoopCircumFt.Text) / (Math.PI * Val(txt_CondDiamInch.Text))) - 6.386)
        ' Uses the rounded feet and inch text boxes; for 9.84 ft and 1.00 in, 96 × 9.84 / π ≈
        ' 300.7, log10 ≈ 2.478, giving about 2.21 µH, shown in µH.
        txt_LoopInductance.Text = Format(L * 1000000, "0.000")

        ' Loop Reactance XL
        XL = 2 * Math.PI * FreqMHz * 1000000 * L
        ' Example: 2π × 14e6 × 2.21e-6 ≈ 194 Ω.
        txt_LoopReactance.Text = Format(XL, "0.00")

        ' Loop Q-factor
        Q = XL / (2 * (Rr + Rl))
        ' Uses half the reactance over the total resistance: 194 / (2 × 0.114) ≈ 853.
        txt_QF.Text = Format(Q, "0.00")

        ' Loop BW kHz
        BW = FreqMHz * 1000000 / Q / 1000
        ' Frequency over Q, in kHz: 14e6 / 853 / 1000 ≈ 16.4 kHz.
        txt_BW.Text = Format(BW, "0.00")

        ' Vcap Volt
        Vc = Sqrt(ud_Ptx.Value * XL * Q)
        ' Capacitor voltage is √(P × XL × Q): √(100 × 194 × 853) ≈ 4070 V RMS, shown in kV, and ×
        ' √2 ≈ 5.76 kV peak.
        txt_Vcap.Text = Format(Vc / 1000, "0.00")
        txt_VcapPk.Text = Format(Vc * Sqrt(2) / 1000, "0.00")

        '' Send the value to the plate capacitor window if it is visible.
        If PlateCapShowed = True Then
            ' Pushes the peak voltage in kV, the resonance in MHz and, once set, Cmax in pF into
            ' the open plate capacitor form.
            Clc_Plate_Capacitor.ud_Vpeak.Value = CDbl(txt_VcapPk.Text)
            Clc_Plate_Capacitor.ud_Freq.Value = CDbl(txt_Resonance.Text)
            If lbl_Cmax.Text <> "n.a." Then Clc_Plate_Capacitor.ud_Capacitance.Value = CDbl(lbl_Cmax.Text)
        End If

        ' Efficiency %
        Nu = Rr / (Rr + Rl)
        ' Fraction of the power radiated, e.g. 0.077 / 0.114 ≈ 0.68; the dB figure is then about
        ' −1.7 and stays negative while Rl is above zero.
        txt_EffNum.Text = Format(Nu, "0.000")
        txt_Eff.Text = Format(10 * Math.Log10(Nu), "0.000")

        If FreqMode = "FMAX" Then                   '' Do not update the slider in tuning mode.
            ' Calculate the loop tuning capacitor.
            Dim mCF As Double
            ' From f = 1 / (2π√(LC)), C = 1 / (4π² f² L), in farads.
            mCF = 1 / (4 * PI * PI * (FreqMHz * 1000000) ^ 2 * L)
            ' Farads times 1e12 gives pF, truncated by Int. The scroll bar only takes 1 to 1500,
            ' so a value beyond them stops at that end. E.g. 14 MHz with 2.26 µH gives about
            ' 57 pF.
            HS_Cap.Value = Math.Max(HS_Cap.Minimum, Math.Min(HS_Cap.Maximum, Int(mCF * 1000000000000)))
            lbl_PF.Text = HS_Cap.Value.ToString + " pF"

            ' Int truncates the capacitance downward, so this resonance comes out slightly above
            ' FreqMHz.
            Fres = 1 / (2 * Math.PI * Math.Sqrt(HS_Cap.Value * 0.000000000001 * L)) / 1000000
            txt_Resonance.Text = Format(Fres, "0.00")
        End If

    End Sub
    Private Sub CalcAll()
        Dim idx As Integer
    End Sub

    ''' <summary>
    ''' Moving the slider switches to tuning mode: the resonance of the chosen pF value becomes the
    ''' working frequency on the next pass.
    ''' </summary>
    Private Sub HS_Cap_Scroll(sender As Object, e As ScrollEventArgs) Handles HS_Cap.Scroll
        lbl_PF.Text = HS_Cap.Value.ToString + " pF"

        ' Format gives a two-decimal string, which is converted back into the Double field.
        Fres = Format(1 / (2 * Math.PI * Math.Sqrt(HS_Cap.Value * 0.000000000001 * L)) / 1000000, "0.00")

        txt_Resonance.Text = Fres

        FreqMode = "CTUNE"                              '' To avoid scrolling the slider when calculating the values.

        '' Change the color if Cmax is exceeded
        If lbl_Cmax.Text <> "n.a." Then
            ' Compares the slider's new position with the stored Cmax and shows the button red
            ' while it lies above it.
            If e.NewValue > Val(lbl_Cmax.Text) Then
                btn_Cmax.BackColor = Color.Red
            Else
                btn_Cmax.BackColor = btn_DefaultColor
            End If
        End If

        UpdateVariables()

    End Sub

    ''' <summary>
    ''' Sets the circumference limit to a quarter wavelength, moves the circumference there and
    ''' resizes the capacitor to resonate at the new frequency.
    ''' </summary>
    Private Sub ud_HighFreq_ValueChanged(sender As Object, e As EventArgs) Handles ud_HighFreq.ValueChanged
        If Loaded = False Then Exit Sub
        FreqMHz = ud_HighFreq.Value
        WaveLength = 300 / FreqMHz
        ' Setting Value raises ud_LoopCircum.ValueChanged, which runs a pass before FreqMode is
        ' set here, so that pass uses the mode already in force.
        ud_LoopCircum.Maximum = WaveLength * 0.25
        ud_LoopCircum.Value = ud_LoopCircum.Maximum

        FreqMode = "FMAX"

        ' A capacitance outside the slider's range makes the Value assignment throw; the catch
        ' leaves the slider as it was, and the pass below then clamps it in "FMAX" mode.
        Try
            ' Calculate the loop tuning capacitor.
            Dim mCF As Double
            mCF = 1 / (4 * PI * PI * (FreqMHz * 1000000) ^ 2 * L)
            HS_Cap.Value = Int(mCF * 1000000000000)
            lbl_PF.Text = HS_Cap.Value.ToString + " pF"

            txt_Resonance.Text = Format(1 / (2 * Math.PI * Math.Sqrt(HS_Cap.Value * 0.000000000001 * L)) / 1000000, "0.00")
        Catch ex As Exception

        End Try
        UpdateVariables()
    End Sub

    Private Sub cbo_Shape_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Shape.SelectedIndexChanged

        UpdateVariables()

    End Sub

    Private Sub ud_CondDiam_ValueChanged(sender As Object, e As EventArgs) Handles ud_CondDiam.ValueChanged

        UpdateVariables()

    End Sub

    ''' <summary>
    ''' Opens the plate capacitor form 1000 by 100 pixels in from the screen's corner; that form is
    ''' then fed by UpdateVariables and the Cmax button.
    ''' </summary>
    Private Sub btn_CapCalc_Click(sender As Object, e As EventArgs) Handles btn_CapCalc.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_Plate_Capacitor.StartPosition = FormStartPosition.Manual
        Clc_Plate_Capacitor.Location = screen.Bounds.Location + New Point(1000, 100)
        Clc_Plate_Capacitor.Show()
    End Sub

    Private Sub ud_Ptx_ValueChanged(sender As Object, e As EventArgs) Handles ud_Ptx.ValueChanged
        UpdateVariables()
    End Sub

    ''' <summary>
    ''' Draws the report screenshot bitmap BM at the page's top-left corner.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(BM, 0, 0)

    End Sub
    Private Sub btn_cMin_Click(sender As Object, e As EventArgs) Handles btn_cMin.Click
        lbl_Cmin.Text = HS_Cap.Value.ToString
    End Sub

    ''' <summary>
    ''' Records the current slider position as Cmax, sends it to an open plate capacitor form and
    ''' enables the capacitor calculator button.
    ''' </summary>
    Private Sub btn_Cmax_Click(sender As Object, e As EventArgs) Handles btn_Cmax.Click
        lbl_Cmax.Text = HS_Cap.Value.ToString
        If PlateCapShowed = True Then
            Clc_Plate_Capacitor.ud_Capacitance.Value = CDbl(lbl_Cmax.Text)
        End If
        btn_CapCalc.Enabled = True
    End Sub

    ''' <summary>
    ''' Checks that both limits are set and that they are ordered, stopping with a message
    ''' otherwise.
    ''' </summary>
    Private Sub ReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReportToolStripMenuItem.Click
        If lbl_Cmax.Text = "n.a." Or lbl_Cmin.Text = "n.a." Then
            Dim result = MessageBox.Show("Cmin and Cmax are not defined, cannot create the report.", "Report error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Val(lbl_Cmax.Text) = lbl_Cmin.Text Then
            Dim result = MessageBox.Show("Cmin and Cmax have the same value, cannot create the report.", "Report error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Val(lbl_Cmax.Text) < Val(lbl_Cmin.Text) Then
            Dim result = MessageBox.Show("Cmax can not be smaller than Cmin, cannot create the report.", "Report error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The status label carries the form title and date, so they appear in the screenshot.
        ToolStripStatusLabel2.Visible = True
        ToolStripStatusLabel2.Text = Me.Text & " " & ThisDay.ToShortDateString

        Me.Refresh()
        ' Copy the screen content, make a screenshot
        Dim pnl As New Panel()
        ' The new panel sits at the form's client origin, so copying from its screen position
        ' captures the whole client area.
        Me.Controls.Add(pnl)
        Dim graph As Graphics = pnl.CreateGraphics
        Dim bmSize As Size = Me.ClientSize
        BM = New Bitmap(bmSize.Width, bmSize.Height, graph)
        graph.Dispose()
        graph = Graphics.FromImage(BM)
        graph.CopyFromScreen(Me.PointToScreen(pnl.Location), New Point(0, 0), bmSize)
        graph.Dispose()
        BM.Save(myPNGdir & "/ScreenShot.bmp")

        BM.Dispose()
        ' The screenshot is kept under a temporary name until it is pasted, and is deleted at the
        ' end.
        FileSystem.FileCopy(myPNGdir & "\ScreenShot.bmp", myPNGdir & "\Tmp_Screenshot")
        FileSystem.Kill(myPNGdir & "\ScreenShot.bmp")

        screen = Screen.FromControl(Form.ActiveForm)
        ReportGen.StartPosition = FormStartPosition.Manual
        ReportGen.Location = screen.Bounds.Location + New Point(50, 50)
        ReportGen.Show()

        '' Header of the report.
        ReportGen.RTB.LoadFile(myReportsDir & "\EmptyReport.rtf")
        ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
        ReportGen.RTB.AppendText("")
        reportName = "Magnetic Loop Transmit antenna with a highest frequency of " & ud_HighFreq.Value.ToString & " MHz with a tuning capacitor ranging from " & lbl_Cmin.Text & " pF to " & lbl_Cmax.Text & " pF."
        ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
        ReportGen.RTB.AppendText(reportName)
        '
        reportFileName = myReportsDir & "\" & Me.Text & "_" & Format(ThisDay, "ddMMyyyy-HHmmss") & ".rtf"
        ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
        ReportGen.RTB.AppendText(Chr(13) + Chr(10) + "Print date : " & Format(ThisDay, "dd-MMM-yyyy") & vbTab & "[File name :" & reportFileName & "]" & vbCrLf)

        ' Copy to the rtb.
        Dim myimg As Image
        ' Image.FromFile keeps the file open until the image is disposed, which must happen before
        ' the file is deleted below.
        myimg = Image.FromFile(myPNGdir & "/Tmp_Screenshot")
        Clipboard.SetImage(myimg)

        ReportGen.RTB.Paste()
        myimg.Dispose()

        ' Print some values
        ReportGen.RTB.AppendText(vbCrLf & "Performance sweep : " & vbCrLf)
        ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
        ReportGen.RTB.AppendText("RF TX power    : " & vbTab & Format(Ptx, "0.0") & vbTab & "Watt" & vbCrLf)
        ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
        ReportGen.RTB.AppendText("Conductor dia. : " & vbTab & Format(ud_CondDiam.Value, "0.0") & vbTab & "mm" & vbCrLf)
        ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
        ReportGen.RTB.AppendText("Loop circum.   : " & vbTab & Format(ud_LoopCircum.Value, "0.0") & vbTab & "m" & vbCrLf & vbCrLf)
        ReportGen.RTB.AppendText("--------------------------------------------------------------------------------------------------------------------------------------" & vbCrLf)
        ReportGen.RTB.AppendText("Ctune" & vbTab & "Freq." & vbTab & "BW" & vbTab & "Iloop" & vbTab & "Q" & vbTab & "Vc rms" & vbTab & "Eff%" & vbTab & "Eff dB" & vbCrLf)
        If lbl_Cmax.Text <> "n.a." And lbl_Cmin.Text <> "n.a." Then

            Dim mCap As Double
            ' The sweep tunes with the capacitor, as the slider does, so that each row is taken
            ' at its own resonance and not at the highest frequency.
            FreqMode = "CTUNE"
            ReportGen.RTB.SelectionFont = New Font("Calibri", 8, FontStyle.Regular)
            ' The first pass sets the slider and the state at Cmin before the table rows start.
            mCap = lbl_Cmin.Text
            HS_Cap.Value = Int(mCap)
            lbl_PF.Text = Int(mCap).ToString + " pF"

            Fres = 1 / (2 * Math.PI * Math.Sqrt(mCap * 0.000000000001 * L)) / 1000000
            FreqMHz = Fres
            UpdateVariables()
            Me.Refresh()

            ' Perform a loop
            Do
                ' The last step may pass the slider's 1500 pF end; the slider then stays there.
                HS_Cap.Value = Math.Min(HS_Cap.Maximum, Int(mCap))
                lbl_PF.Text = Int(mCap).ToString + " pF"

                Fres = 1 / (2 * Math.PI * Math.Sqrt(mCap * 0.000000000001 * L)) / 1000000
                FreqMHz = Fres

                ' In tuning mode this pass takes Fres and FreqMHz from the slider's whole-pF
                ' value, so each row's figures follow Int(mCap) while the first column shows mCap.
                UpdateVariables()
                Me.Refresh()
                ReportGen.RTB.SelectionFont = New Font("Calibri", 7, FontStyle.Regular)
                ReportGen.RTB.AppendText(Format(mCap, "0.0") & " pF" & vbTab & Format(Fres, "0.0") & " M" & vbTab & Format(BW, "0.0") & " k" & vbTab & Format(Il, "0.0") & " A" & vbTab & Format(Q, "0.0") & vbTab & Format(Vc / 1000, "0.0") & " kV" & vbTab & Format(Nu * 100, "0.0") & " %" & vbTab & Format(10 * Math.Log10(Nu), "0.0") & "dB" & vbCrLf)
                ' Steps are 10% apart and the loop tests after writing each row; for Cmin 20 and
                ' Cmax 50, rows run 20, 22, 24.2 … 47.2, 51.9 pF, and 57.1 ≥ 52.5 ends it.
                mCap = mCap * 1.1
                Me.Refresh()
            Loop While mCap < (Val(lbl_Cmax.Text) * 1.05)
        End If
        ' The box is saved before the report form and its box are disposed.
        ReportGen.RTB.SaveFile(myReportsDir & "\MyReport.rtf")
        ReportGen.Close()
        ReportGen.RTB.Dispose()
        ReportGen.Dispose()

        ' Now save the file.

        Dim destinationPath As String
        ' The fixed-name file is copied to the timestamped report name and then deleted, together
        ' with the temporary screenshot.
        destinationPath = myReportsDir & "\MyReport.rtf"

        ' copy report file to Reports directory 
        FileSystem.FileCopy(destinationPath, reportFileName)

        ' Delete original file 
        FileSystem.Kill(destinationPath)

        ' Delete screenshot file
        FileSystem.Kill(myPNGdir & "\Tmp_Screenshot")

    End Sub

End Class
