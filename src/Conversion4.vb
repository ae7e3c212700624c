' Shows, for one mixer stage, where the sum and difference products of RF and LO harmonics fall
' against an IF band, and redraws the plot whenever an input changes. Change handlers store the
' values they own and then call DwgUpdate, which redraws axes and passband, rebuilds the product
' matrices from the actual RF and LO texts, and plots them. FillMatrix writes the shared
' MixedAddMatrix4, MixedSubMatrix4 and IMmatrix4 arrays that PlotMatrix reads, so the fill must
' come first. The LO is set through range boxes and a scroll bar, stepped by the Sweep window
' through delegates handed over in SweepHandlers, or left to another stage that names this form as
' its LO controller. Option Compare Text makes the string comparisons below case-insensitive.
Option Compare Text
Option Explicit On
Public Class Conversion4

    Dim GH As New GraphHandler
    Dim Tools As New Toolbox
    Dim TT As New TextTools
    ''' <summary>
    ''' Xmin to Ymax are read only at load; the drawing code calls GH.Get* on every pass, so plots
    ''' follow the picture box after a resize.
    ''' </summary>
    Dim Xmin As Integer
    Dim Xmax As Integer
    Dim Ymin As Integer
    Dim Ymax As Integer
    Dim RF_range As Double = 0
    Dim LO_Range As Double = 0
    Dim IF_Range As Double = 0
    Dim RF_Low As Double = 0
    Dim RF_Hi As Double = 0
    Dim LO_Low As Double = 0
    Dim LO_Hi As Double = 0
    Dim IF_Low As Double = 0
    Dim IF_Hi As Double = 0
    Dim IF_C As Double = 0
    Dim IF_BWPass As Double = 0
    Dim IF_BWRej As Double = 0
    Dim LOcoupledTO As String = ""

    ''' <summary>
    ''' Axes and passband are drawn first so the products land on a fresh frame, and the fill runs
    ''' before the plot so the plot reads arrays sized for the current harmonic orders.
    ''' </summary>
    Friend Sub DwgUpdate()
        ReDrawGraph()
        FillMatrix()
        PlotMatrix()
    End Sub

    Private Sub Txt_ActualRF_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualRF.TextChanged
        DwgUpdate()
    End Sub
    Private Sub Scrl_LO_Scroll(sender As Object, e As ScrollEventArgs) Handles Scrl_LO.Scroll
        ' Maps the scroll position linearly onto the LO range, e.g. low 1000, range 200, value 25
        ' of maximum 100 gives 1000 + 200*25/100 = 1050.
        Txt_ActualLO.Text = LO_Low + LO_Range * Scrl_LO.Value / Scrl_LO.Maximum
        DwgUpdate()
    End Sub
    Private Sub Txt_LOlow_Validated(sender As Object, e As EventArgs) Handles Txt_LOlow.Validated
        Chk_LOBoundaries()
        ' When the range is valid, Chk_LOBoundaries has already redrawn, so this draws a second
        ' time; when the range is rejected or incomplete, this is the only redraw.
        DwgUpdate()
    End Sub
    Private Sub Txt_LOHi_Validated(sender As Object, e As EventArgs) Handles Txt_LOHi.Validated
        Chk_LOBoundaries()
        DwgUpdate()
    End Sub
    Private Sub Txt_IFlow_Validated(sender As Object, e As EventArgs) Handles Txt_IFlow.Validated
        ' Val returns 0 for empty or non-numeric text, so a cleared box sets that edge of the axis
        ' to 0.
        IF_Low = Val(Txt_IFlow.Text)
        ' The picture box is enabled once both IF edges hold text; nothing in this form disables
        ' it again.
        If Txt_IFlow.Text <> "" And Txt_IFHi.Text <> "" Then
            PB.Enabled = True
        End If
        DwgUpdate()
    End Sub
    Private Sub Txt_IFHi_Validated(sender As Object, e As EventArgs) Handles Txt_IFHi.Validated
        IF_Hi = Val(Txt_IFHi.Text)
        If Txt_IFlow.Text <> "" And Txt_IFHi.Text <> "" Then
            PB.Enabled = True
        End If
        DwgUpdate()
    End Sub
    Private Sub Txt_IFBW_Validated(sender As Object, e As EventArgs) Handles Txt_IFBW.Validated

        IF_BWPass = Val(Txt_IFBW.Text)
        DwgUpdate()
    End Sub
    Private Sub Txt_ActualIF_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualIF.Validated
        IF_C = Val(Txt_ActualIF.Text)

        DwgUpdate()
    End Sub
    Private Sub Chk_LOBoundaries()
        If Txt_LOHi.Text <> "" And Txt_LOlow.Text <> "" Then
            If Val(Txt_LOHi.Text) < Val(Txt_LOlow.Text) Then
                ' New messages are put in front of the existing log text, so the newest entry is
                ' always at the top.
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString + " Hi-End LO range is lower than the Low-End" + vbNewLine + Logging.Txt_log1.Text
                ' Clearing the high box means the check fails until a new high value is entered,
                ' so the stored range keeps its previous values.
                Txt_LOHi.Text = ""
            Else
                Scrl_LO.Enabled = True
                ' Resetting to 0 keeps the scroll bar at the low end, matching the actual LO text
                ' set just below.
                Scrl_LO.Value = 0
                LO_Low = Txt_LOlow.Text
                LO_Hi = Txt_LOHi.Text
                Txt_ActualLO.Text = Txt_LOlow.Text
                ' Equal low and high values give a zero range, so every scroll position then
                ' yields the low frequency.
                LO_Range = Txt_LOHi.Text - Val(Txt_LOlow.Text)
                Sweep.Btn_SingleSweep.Enabled = True
                DwgUpdate()
            End If
        End If

    End Sub
    Private Sub Chk_SwpRF_CheckedChanged(sender As Object, e As EventArgs)
        ' While the combined RF+LO sweep is off, RF sweep and LO sweep exclude each other, and the
        ' speed and mode boxes are only usable while one of them is on.
        If Sweep.Chk_SwpRFLO.Checked = False Then
            If Sweep.Chk_SwpRF.Checked Then
                ' Any handler triggered by this untick finishes before the lines below run, so the
                ' speed and mode boxes still end up enabled and preset.
                Sweep.Chk_SwpLO.Checked = False
                Sweep.Chk_SwpLO.Enabled = False
                Sweep.Combo_SweepSpeed.Enabled = True
                Sweep.Combo_SweepSpeed.Text = "1"
                Sweep.Combo_GraphMode.Enabled = True
                Sweep.Combo_GraphMode.Text = "Clear write"
            Else
                Sweep.Chk_SwpLO.Enabled = True
                Sweep.Combo_SweepSpeed.Enabled = False
                Sweep.Combo_SweepSpeed.Text = ""
                Sweep.Combo_GraphMode.Enabled = False
                Sweep.Combo_GraphMode.Text = ""
            End If
        End If
    End Sub
    Private Sub Chk_SwpLO_CheckedChanged(sender As Object, e As EventArgs)
        ' Mirror image of the RF handler with the roles of the two boxes swapped.
        If Sweep.Chk_SwpRFLO.Checked = False Then
            If Sweep.Chk_SwpLO.Checked Then
                Sweep.Chk_SwpRF.Checked = False
                Sweep.Chk_SwpRF.Enabled = False
                Sweep.Combo_SweepSpeed.Enabled = True
                Sweep.Combo_SweepSpeed.Text = "1"
                Sweep.Combo_GraphMode.Enabled = True
                Sweep.Combo_GraphMode.Text = "Clear write"
            Else
                Sweep.Chk_SwpRF.Enabled = True
                Sweep.Combo_SweepSpeed.Enabled = False
                Sweep.Combo_SweepSpeed.Text = ""
                Sweep.Combo_GraphMode.Enabled = False
                Sweep.Combo_GraphMode.Text = ""
            End If
        End If
    End Sub
    Private Sub Clc_MixerSpurs_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        DwgUpdate()
    End Sub
    Public Sub SetIcon()
        ' Building the controls first lets the icon be set on a form that has not been shown yet.
        If Me.Controls.Count = 0 Then InitializeComponent()
        Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)

    End Sub

    Private Sub Conversion2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        Combo_HarmOrderRF.Text = 3
        Combo_HarmOrderLO.Text = 3
        Combo_LOisolation.Text = -40
        Xmax = GH.GetXMax(PB, GrphMarginH)
        Xmin = GH.GetXmin(PB, GrphMarginH)
        Ymax = GH.GetYMax(PB, GrphMarginV)
        Ymin = GH.GetYmin(PB, GrphMarginV)
        Lbl_Mousedb.Text = ""
        Lbl_MouseFreq.Text = ""
        If Sweep.Visible Then SweepHandlers() 'else the Sweep window calls it when it opens
        ' Another stage drives this LO, so the manual range inputs are hidden; with Option Compare
        ' Text the name matches in any case.
        If LO_conv1_controls = "conversion4" Or LO_conv2_controls = "conversion4" Then
            Txt_LOlow.Visible = False
            Txt_LOHi.Visible = False
            Scrl_LO.Visible = False
        End If
    End Sub
    Friend Sub SweepHandlers() 'joins this stage to the Sweep window (see Sweep.Join)
        ' Scrl_LO.Enabled is passed as its value at the moment of the call, not as a live link.
        Sweep.Join(AddressOf Chk_SwpRF_CheckedChanged, AddressOf Chk_SwpLO_CheckedChanged, AddressOf Sweep_Buttons_Click, Scrl_LO.Enabled)
    End Sub
    ''' <summary>
    ''' The Sweep form's buttons act on every stage that is open: fill or plot the matrix, or step
    ''' the LO once across its range.
    ''' </summary>
    Private Sub Sweep_Buttons_Click(sender As Object, e As EventArgs)
        ' The Sweep window can still hold this delegate after the form is closed, and touching
        ' disposed controls would throw.
        If IsDisposed Then Exit Sub
        If sender Is Sweep.Btn_FillMatrix Then FillMatrix()
        If sender Is Sweep.Btn_ShwMatrix Then PlotMatrix()
        If sender Is Sweep.Btn_SingleSweep Then
            ' Setting Value does not raise the Scroll event, so the handler is called directly;
            ' this gives Maximum+1 LO steps, each with a full redraw.
            For V = 0 To Scrl_LO.Maximum
                Scrl_LO.Value = V
                Scrl_LO_Scroll(Scrl_LO, Nothing)
            Next
        End If
    End Sub
    Private Sub FillMatrix()
        Dim HarmRF As Integer = 1
        Dim HarmLO As Integer = 1
        Dim FhiRF As Double = 0
        Dim FhiLO As Double = 0

        ' Bounds run 0..order, but the fill loops start at 1, so row and column 0 keep the ReDim
        ' default; an empty order box gives 0 and the loops do nothing.
        ReDim MixedAddMatrix4(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        ReDim MixedSubMatrix4(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        ReDim IMmatrix4(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        Try
            ' With either actual frequency missing, the arrays stay at their freshly ReDim-ed
            ' defaults, and that is what PlotMatrix then draws.
            If Txt_ActualRF.Text = "" Or Txt_ActualLO.Text = "" Then
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString + " RF or LO ACTUAL is missing" + vbNewLine + Logging.Txt_log1.Text
            Else
                For HarmLO = 1 To Val(Combo_HarmOrderLO.Text)
                    For HarmRF = 1 To Val(Combo_HarmOrderRF.Text)
                        '(f1)
                        FhiRF = Txt_ActualRF.Text * HarmRF
                        FhiLO = Txt_ActualLO.Text * HarmLO
                        MixedAddMatrix4(HarmLO, HarmRF) = (FhiRF + FhiLO)
                        ' The difference is stored as a magnitude, so both orderings give a
                        ' positive frequency.
                        If FhiRF > FhiLO Then
                            MixedSubMatrix4(HarmLO, HarmRF) = (FhiRF - FhiLO)
                        Else
                            MixedSubMatrix4(HarmLO, HarmRF) = (FhiLO - FhiRF)
                        End If
                        ' The dBm text is added numerically to the suppression; empty or
                        ' non-numeric text throws, the catch below drops it silently, and the
                        ' entries not yet written keep their defaults.
                        IMmatrix4(HarmLO, HarmRF) = Txt_RFdbm.Text + Tools.SpurSuppression(Val(Txt_RFdbm.Text), Val(Txt_LOdbm.Text), HarmRF, HarmLO)


                    Next
                Next HarmLO
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub PlotMatrix()
        Dim IFerrorCount As Integer = 0
        ' Starting at 0 also plots the row and column that FillMatrix leaves at their defaults.
        For HarmLO = 0 To Val(Combo_HarmOrderLO.Text)
            For HarmRF = 0 To Val(Combo_HarmOrderRF.Text)
                '+ Spur
                If GH.DrawIM(PB, IF_C, IF_BWPass, IF_Low, IF_Hi, MixedAddMatrix4(HarmLO, HarmRF), IMmatrix4(HarmLO, HarmRF), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), HarmRF, HarmLO) Then IFerrorCount += 1
                '- spur 
                If GH.DrawIM(PB, IF_C, IF_BWPass, IF_Low, IF_Hi, MixedSubMatrix4(HarmLO, HarmRF), IMmatrix4(HarmLO, HarmRF), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), HarmRF, HarmLO) Then IFerrorCount += 1
                'LO
                GH.DrawLO(PB, IF_Low, IF_Hi, Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), 1)
                GH.DrawLO(PB, IF_Low, IF_Hi, Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), 2)
                GH.DrawLO(PB, IF_Low, IF_Hi, Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), 3)
            Next
        Next
        GH.IFerror(PB, IFerrorCount)
        ' A single flagged product is tolerated; only two or more produce a log entry.
        If IFerrorCount > 1 Then Logging.Txt_log1.Text = ThisDay.ToShortTimeString + " More than one signal in the IF band!" + vbNewLine + Logging.Txt_log1.Text
    End Sub
    Private Sub PB_Click(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PB.MouseMove, PB.Click
        ' Runs on every move as well as on click, so Sweep's X and Y boxes always show the last
        ' pointer pixel.
        Sweep.Txt_X.Text = e.X
        Sweep.Txt_Y.Text = e.Y
    End Sub
    Private Sub PB_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PB.MouseMove

        ' Converts pixel position to frequency across IF_Low..IF_Hi and to level across
        ' dBMin..dBMax, using the same margins as the plot.
        Lbl_MouseFreq.Text = GH.MouseFreq(e.X, IF_Low, IF_Hi, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
        Lbl_Mousedb.Text = GH.MousedB(e.Y, dBMin, dBMax, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
    End Sub
    Private Sub ReDrawGraph()
        Try
            GH.DrawAxis(PB, IF_Low, IF_Hi, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
            ' The passband is only drawn once a bandwidth has been entered; the axes are always
            ' drawn.
            If Txt_IFBW.Text <> "" Then GH.DrawIF(PB, IF_Low, IF_Hi, IF_C, IF_BWPass, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
        Catch ex As Exception
            TT.MB("Redraw graph error")
        End Try

    End Sub

    Private Sub Combo_HarmOrderRF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_HarmOrderRF.SelectedIndexChanged
        DwgUpdate()
    End Sub

    Private Sub Combo_HarmOrderLO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_HarmOrderLO.SelectedIndexChanged
        DwgUpdate()
    End Sub

    Private Sub Combo_LOisolation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_LOisolation.SelectedIndexChanged
        DwgUpdate()
    End Sub

    Private Sub Txt_RFdbm_TextChanged(sender As Object, e As EventArgs) Handles Txt_RFdbm.Validated
        DwgUpdate()
    End Sub

    Private Sub Txt_LOdbm_TextChanged(sender As Object, e As EventArgs) Handles Txt_LOdbm.Validated
        DwgUpdate()
    End Sub

    Private Sub Check_CoupleToLO1_CheckedChanged(sender As Object, e As EventArgs) Handles Check_CoupleToLO1.CheckedChanged
        ' While coupled to LO1 the scroll bar is locked, and the actual LO text is set from
        ' outside this form.
        Select Case Check_CoupleToLO1.Checked
            Case True
                Scrl_LO.Enabled = False
            Case Else
                Scrl_LO.Enabled = True
        End Select

    End Sub

    Private Sub Txt_ActualLO_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualLO.TextChanged
        ' Only the coupled case redraws here, because the scroll handler and Chk_LOBoundaries
        ' already redraw after they set this text.
        If Check_CoupleToLO1.Checked Then
            DwgUpdate()
        End If
    End Sub
End Class
