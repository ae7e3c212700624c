' Works out the mixing products of RF and LO harmonics for a down-converter with IF feed-through,
' estimates their levels, and plots them against the IF band. Almost every input change goes
' through DwgUpdate, which redraws the axis and IF band, refills the shared MixedAddMatrix3,
' MixedSubMatrix3 and IMmatrix3 arrays, and then plots them. FillMatrix must run before
' PlotMatrix, because it sizes those arrays to the harmonic orders that PlotMatrix then loops
' over. The Sweep form shares the RF and LO sweep checkboxes and buttons with this stage, and the
' fundamental product is passed on to Conversion4's actual RF box. Option Compare Text makes the
' string tests case-insensitive.
Option Compare Text
Imports System.Math, System.Drawing.Color
'Draws the IM data for Down-Converter arch. with IF feed-through using the conversion2 arch.
Public Class Conversion3
    ''' <summary>
    ''' Helpers for drawing and pixel scaling, spur level estimates and message boxes.
    ''' </summary>
    Dim GH As New GraphHandler
    Dim Tools As New Toolbox
    Dim TT As New TextTools
    ''' <summary>
    ''' Plot-area pixel limits cached at load from PB and the margins; the drawing calls below work
    ''' them out again on each call.
    ''' </summary>
    Dim Xmin As Integer
    Dim Xmax As Integer
    Dim Ymin As Integer
    Dim Ymax As Integer
    'RF range
    Dim RF_range As Double = 0.0
    'LO range
    Dim LO_Range As Double = 0.0
    'IF rang
    Dim IF_Range As Double = 0.0
    Dim RF_Low As Double = 0.0
    Dim RF_Hi As Double = 0.0
    ''' <summary>
    ''' LO sweep range, set from the LO boxes in Chk_LOBoundaries.
    ''' </summary>
    Dim LO_Low As Double = 0.0
    Dim LO_Hi As Double = 0.0
    Dim IF_Low As Double = 0.0
    Dim IF_Hi As Double = 0.0
    ''' <summary>
    ''' IF centre and pass bandwidth; PlotMatrix and ReDrawGraph use them as the IF window.
    ''' </summary>
    Dim IF_C As Double = 0.0
    Dim IF_BWPass As Double = 0.0
    Dim IF_BWRej As Double = 0.0
    Dim LOcoupledTO As String = ""
    ''' <summary>
    ''' The order matters: the background is redrawn before the products are plotted on it, and the
    ''' matrix is filled before it is read.
    ''' </summary>
    Friend Sub DwgUpdate() 'update screen with the values in the matrix
        ReDrawGraph()
        FillMatrix()
        PlotMatrix()
    End Sub
    Private Sub Txt_ActualRF_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualRF.TextChanged 'change the ACTUAL RF
        DwgUpdate()
    End Sub
    Private Sub Scrl_LO_Scroll(sender As Object, e As ScrollEventArgs) Handles Scrl_LO.Scroll 'change the ACTUAL LO
        ' Maps the scroll position linearly onto the LO range; for example, LO_Low 1000, LO_Range
        ' 500, Maximum 100 and Value 40 give 1000 + 500*40/100 = 1200.
        Txt_ActualLO.Text = LO_Low + LO_Range * Scrl_LO.Value / Scrl_LO.Maximum
        DwgUpdate()
    End Sub
    Private Sub Txt_LOlow_Validated(sender As Object, e As EventArgs) Handles Txt_LOlow.Validated 'reset when the user enters a value in the start
        Chk_LOBoundaries()
        DwgUpdate()
    End Sub
    Private Sub Txt_LOHi_Validated(sender As Object, e As EventArgs) Handles Txt_LOHi.Validated 'reset when the user enters a value in the stop
        Chk_LOBoundaries()
        DwgUpdate()
    End Sub
    Private Sub Txt_IFlow_Validated(sender As Object, e As EventArgs) Handles Txt_IFlow.Validated 'reset when the user enters the IF range 
        IF_Low = Val(Txt_IFlow.Text)
        ' The graph box is enabled once both IF edges hold text; the code shown never disables it
        ' again.
        If Txt_IFlow.Text <> "" And Txt_IFHi.Text <> "" Then PB.Enabled = True 'enable other controls
        DwgUpdate()
    End Sub
    Private Sub Txt_IFHi_Validated(sender As Object, e As EventArgs) Handles Txt_IFHi.Validated
        IF_Hi = Val(Txt_IFHi.Text)
        If Txt_IFlow.Text <> "" And Txt_IFHi.Text <> "" Then PB.Enabled = True 'enable other controls
        DwgUpdate()
    End Sub
    Private Sub Txt_IFBW_Validated(sender As Object, e As EventArgs) Handles Txt_IFBW.Validated
        IF_BWPass = Val(Txt_IFBW.Text)
        DwgUpdate()
    End Sub
    ''' <summary>
    ''' Hooked to Validated, so the IF centre changes only when focus leaves the box.
    ''' </summary>
    Private Sub Txt_ActualIF_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualIF.Validated
        IF_C = Val(Txt_ActualIF.Text)
        DwgUpdate()
    End Sub
    Private Sub Chk_LOBoundaries() 'check the boundaries and scroll control for LO
        If Txt_LOHi.Text <> "" And Txt_LOlow.Text <> "" Then 'check boundaries OK
            ' An inverted range is logged and the high box is cleared, and the exit leaves the
            ' scroll bar and the stored LO range as they were.
            If Val(Txt_LOHi.Text) < Val(Txt_LOlow.Text) Then 'error!
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "Hi-End LO range is lower than the Low-End" & vbNewLine & Logging.Txt_log1.Text
                Txt_LOHi.Text = ""
                Exit Sub
            End If
            Scrl_LO.Enabled = True
            ' Resets the scroll to 0 so the actual LO starts at the low edge, which matches the
            ' formula in Scrl_LO_Scroll at position 0.
            Scrl_LO.Value = 0
            ' Implicit string-to-Double conversions; the boxes must hold numeric text here.
            LO_Low = Txt_LOlow.Text
            LO_Hi = Txt_LOHi.Text
            Txt_ActualLO.Text = Txt_LOlow.Text
            LO_Range = Txt_LOHi.Text - Val(Txt_LOlow.Text)
            ' Single sweep becomes available only after a valid LO range exists.
            Sweep.Btn_SingleSweep.Enabled = True
            DwgUpdate()
        End If
    End Sub
    ''' <summary>
    ''' Hooked up through Sweep.Join, not Handles. While the combined RF+LO sweep is off, checking
    ''' RF unchecks and locks the LO sweep and sets speed 1 and "Clear write"; unchecking unlocks LO
    ''' and blanks both combos.
    ''' </summary>
    Private Sub Chk_SwpRF_CheckedChanged(sender As Object, e As EventArgs) 'One search only a time
        If Sweep.Chk_SwpRFLO.Checked = False Then
            If Sweep.Chk_SwpRF.Checked = True Then
                Sweep.Chk_SwpLO.Checked = False
                Sweep.Chk_SwpLO.Enabled = False
                Sweep.Combo_SweepSpeed.Enabled = True
                Sweep.Combo_SweepSpeed.Text = 1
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
    ''' <summary>
    ''' Mirror of the RF handler with the roles of RF and LO swapped.
    ''' </summary>
    Private Sub Chk_SwpLO_CheckedChanged(sender As Object, e As EventArgs) 'One search only a time
        If Sweep.Chk_SwpRFLO.Checked = False Then
            If Sweep.Chk_SwpLO.Checked = True Then
                Sweep.Chk_SwpRF.Checked = False
                Sweep.Chk_SwpRF.Enabled = False
                Sweep.Combo_SweepSpeed.Enabled = True
                Sweep.Combo_SweepSpeed.Text = 1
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
    ''' <summary>
    ''' A resize re-runs the full update, and the plot limits are worked out again from PB's new
    ''' size.
    ''' </summary>
    Private Sub Clc_MixerSpurs_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        DwgUpdate()
    End Sub
    Public Sub SetIcon()
        ' Creates the controls first if the form has none yet, so the icon can be set before the
        ' form is shown.
        If Me.Controls.Count = 0 Then Me.InitializeComponent()
        Me.Icon = Drawing.Icon.ExtractAssociatedIcon(Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub
    Private Sub Conversion2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)
        ' Defaults: third-order harmonics for RF and LO, and LO isolation of -40.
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
        ' When either LO routing setting names this form, the LO range boxes and scroll bar are
        ' hidden, so the LO value comes only from the actual-LO box.
        If LO_conv1_controls = "conversion3" Or LO_conv2_controls = "conversion3" Then
            Txt_LOlow.Visible = False
            Txt_LOHi.Visible = False
            Scrl_LO.Visible = False
        End If
    End Sub
    Friend Sub SweepHandlers() 'joins this stage to the Sweep window (see Sweep.Join)
        ' Passes the scroll bar's enabled state as it is at the moment of joining.
        Sweep.Join(AddressOf Chk_SwpRF_CheckedChanged, AddressOf Chk_SwpLO_CheckedChanged, AddressOf Sweep_Buttons_Click, Scrl_LO.Enabled)
    End Sub
    ''' <summary>
    ''' The Sweep form's buttons act on every stage that is open: fill or plot the matrix, or step
    ''' the LO once across its range.
    ''' </summary>
    Private Sub Sweep_Buttons_Click(sender As Object, e As EventArgs)
        ' The Sweep form can still raise this handler after this form has been closed, so a
        ' disposed form does nothing.
        If IsDisposed Then Exit Sub
        If sender Is Sweep.Btn_FillMatrix Then FillMatrix()
        If sender Is Sweep.Btn_ShwMatrix Then PlotMatrix()
        If sender Is Sweep.Btn_SingleSweep Then
            ' Steps through every position from 0 to Maximum, and each step runs the scroll
            ' handler and therefore a full redraw.
            For V = 0 To Scrl_LO.Maximum
                Scrl_LO.Value = V
                Scrl_LO_Scroll(Scrl_LO, Nothing)
            Next
        End If
    End Sub
    Private Sub FillMatrix() 'Calculate the mixing products
        Dim J As Integer = 1
        Dim K As Integer = 1
        Dim kRF As Double = 0.0
        Dim kLO As Double = 0.0
        ' ReDim clears the old contents and sizes each array 0..LO order by 0..RF order; row and
        ' column 0 stay 0 because the loops start at 1. If a combo holds no number, Val gives 0
        ' and the arrays shrink to a single zero entry.
        ReDim MixedAddMatrix3(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        ReDim MixedSubMatrix3(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        ReDim IMmatrix3(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        Try
            ' This check comes after the ReDim, so an early exit leaves all-zero matrices for
            ' PlotMatrix.
            If Txt_ActualRF.Text = "" Or Txt_ActualLO.Text = "" Then 'ACTUAL RF/LO missing!
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "RF or LO ACTUAL is missing" & vbNewLine & Logging.Txt_log1.Text
                Exit Sub
            End If
            For k = 1 To Val(Combo_HarmOrderLO.Text) 'LO harmonics
                For j = 1 To Val(Combo_HarmOrderRF.Text) 'RF harmonics
                    ' With RF 2000, LO 1500, j=2 and k=1: kRF 4000 and kLO 1500 give a sum of 5500
                    ' and a difference of 2500.
                    kRF = Txt_ActualRF.Text * j 'calculate RF harm
                    kLO = Txt_ActualLO.Text * k 'calculate LO harm
                    MixedAddMatrix3(k, j) = kRF + kLO 'add RF & LO
                    ' The difference is stored as an absolute value, so it is never negative.
                    If kRF > kLO Then MixedSubMatrix3(k, j) = kRF - kLO Else MixedSubMatrix3(k, j) = kLO - kRF 'subtract RF & LO
                    ' The RF level text is converted to a number and added to the suppression for
                    ' harmonic pair (j, k). Any conversion error jumps to the empty Catch, and the
                    ' remaining entries stay 0.
                    IMmatrix3(k, j) = Txt_RFdbm.Text + Tools.SpurSuppression(Val(Txt_RFdbm.Text), Val(Txt_LOdbm.Text), j, k)
                Next j
            Next k
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PlotMatrix() 'plot the spurs found in the matrix
        Dim Counter As Integer = 0
        ' Starts at 0, so the zero row and column are also passed to the drawing calls.
        For J = 0 To Val(Combo_HarmOrderLO.Text)
            For K = 0 To Val(Combo_HarmOrderRF.Text)
                ' Only the fundamental product (1,1) is checked, against the open window IF_C ±
                ' IF_BWPass/2; IF_C 500 and bandwidth 40 give 480 to 520, both ends excluded. RF
                ' 2000 and LO 1500 give a difference of 500, which is inside.
                If MixedAddMatrix3(J, K) > (IF_C - IF_BWPass / 2) And _
                    MixedAddMatrix3(J, K) < (IF_C + IF_BWPass / 2) And _
                    J = 1 And K = 1 Then
                    If Conversion4.Visible = True Then
                        Conversion4.Txt_ActualRF.Text = MixedAddMatrix3(J, K)
                    Else
                        Conversion4.Txt_ActualRF.Text = "----"
                    End If
                    Application.DoEvents()
                End If
                ' This runs after the sum check, so if both products fall in the window, the
                ' difference is what Conversion4 receives.
                If MixedSubMatrix3(J, K) > (IF_C - IF_BWPass / 2) And _
                    MixedSubMatrix3(J, K) < (IF_C + IF_BWPass / 2) And _
                    J = 1 And K = 1 Then
                    If Conversion4.Visible = True Then
                        Conversion4.Txt_ActualRF.Text = MixedSubMatrix3(J, K)
                    Else
                        Conversion4.Txt_ActualRF.Text = "----"
                    End If
                    Application.DoEvents()
                End If
                ' Counter counts each sum or difference product for which DrawIM returns True; K
                ' and J are passed in RF-then-LO order.
                If GH.DrawIM(PB, IF_C, IF_BWPass, IF_Low, IF_Hi, _
                              MixedAddMatrix3(J, K), IMmatrix3(J, K), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), K, J) Then Counter = Counter + 1
                If GH.DrawIM(PB, IF_C, IF_BWPass, IF_Low, IF_Hi, _
                              MixedSubMatrix3(J, K), IMmatrix3(J, K), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), K, J) Then Counter = Counter + 1
                ' Plot the IF range edges of the RF-LO mixing LO harmonic crossing point for RF harmonic
                GH.DrawLO(PB, IF_Low, IF_Hi, _
                              Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), 1)
                ' Draws the LO feed-through level for indices 1 to 3 at LO dBm plus isolation, for
                ' example 10 + -40 = -30. These arguments do not depend on J or K.
                GH.DrawLO(PB, IF_Low, IF_Hi, _
                              Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), 2)
                GH.DrawLO(PB, IF_Low, IF_Hi, _
                              Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), 3)
            Next K
        Next J
        ' Passes the count to IFerror and logs when more than one product was counted.
        GH.IFerror(PB, Counter)
        If Counter > 1 Then
            Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "More than one signal in the IF band!" & vbNewLine & Logging.Txt_log1.Text
        End If
    End Sub
    ''' <summary>
    ''' Handles both Click and MouseMove and copies the raw pixel position to the Sweep form.
    ''' </summary>
    Private Sub PB_Click(sender As Object, e As MouseEventArgs) Handles PB.MouseMove, PB.Click
        Sweep.Txt_X.Text = e.X
        Sweep.Txt_Y.Text = e.Y
    End Sub
    ''' <summary>
    ''' Also runs on every MouseMove. It converts the pixel position into a frequency on the
    ''' IF_Low..IF_Hi axis and a level between dBMin and dBMax for the labels.
    ''' </summary>
    Private Sub PB_MouseMove(sender As Object, e As MouseEventArgs) Handles PB.MouseMove
        Lbl_MouseFreq.Text = GH.MouseFreq(e.X, IF_Low, IF_Hi, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
        Lbl_Mousedb.Text = GH.MousedB(e.Y, dBMin, dBMax, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
    End Sub
    Private Sub ReDrawGraph()
        Try
            ' The axis always covers the IF range. The IF band is drawn only when a bandwidth has
            ' been entered, and its values are rounded to Integer by CInt first.
            GH.DrawAxis(PB, IF_Low, IF_Hi, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
            'Plot the IF mixing points 
            If Txt_IFBW.Text <> "" Then GH.DrawIF(PB, CInt(IF_Low), CInt(IF_Hi), CInt(IF_C), CInt(IF_BWPass), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
        Catch ex As Exception
            TT.MB("Redraw graph error")
        End Try
    End Sub
    ''' <summary>
    ''' Changing a harmonic order resizes and refills the matrices through the full update.
    ''' </summary>
    Private Sub Combo_HarmOrderRF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_HarmOrderRF.SelectedIndexChanged
        DwgUpdate()
    End Sub
    Private Sub Combo_HarmOrderLO_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_HarmOrderLO.SelectedIndexChanged
        DwgUpdate()
    End Sub

    ''' <summary>
    ''' Changing the isolation moves the LO feed-through level in PlotMatrix.
    ''' </summary>
    Private Sub Combo_LOisolation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_LOisolation.SelectedIndexChanged
        DwgUpdate()
    End Sub

    ''' <summary>
    ''' Hooked to Validated despite its name, so the RF and LO level changes take effect when focus
    ''' leaves the box.
    ''' </summary>
    Private Sub Txt_RFdbm_TextChanged(sender As Object, e As EventArgs) Handles Txt_RFdbm.Validated
        DwgUpdate()
    End Sub
    Private Sub Txt_LOdbm_TextChanged(sender As Object, e As EventArgs) Handles Txt_LOdbm.Validated
        DwgUpdate()
    End Sub
End Class
