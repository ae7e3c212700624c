Option Compare Text
'Draws the IM data of the first conversion stage; Conversion2 is this stage with matrix set 2,
'Conversion3 and Conversion4 are its later clones.
Public Class Clc_MixerSpurs
    Dim GH As New GraphHandler
    Dim SG As New SpursGraphControl
    Dim Tools As New Toolbox
    Dim TT As New TextTools
    'RF range
    Dim RF_range As Double = 0.0
    'LO range
    Dim LO_Range As Double = 0.0
    Dim RF_Low As Double = 0.0
    Dim RF_Hi As Double = 0.0
    Dim LO_Low As Double = 0.0
    Dim LO_Hi As Double = 0.0
    Dim IF_Low As Double = 0.0
    Dim IF_Hi As Double = 0.0
    Dim IF_C As Double = 0.0
    Dim IF_BWPass As Double = 0.0
    'this stage's mixing products, kept in GlobalsMixerSpurs matrix set 1 (set 2 for Conversion2)
    Dim MixedAdd(,) As Double
    Dim MixedSub(,) As Double
    Dim IM(,) As Double
    ''' <summary>
    ''' Products found inside the IF passband at the last plot (sum and difference counted apart).
    ''' </summary>
    Friend InBandCount As Integer = 0
    ''' <summary>
    ''' 1 for this first stage; Conversion2 returns 2 (its matrix set, its LO coupling and the next
    ''' stage). A property, so that it holds already while the designer's controls are made.
    ''' </summary>
    Protected Overridable ReadOnly Property Stage As Integer
        Get
            Return 1
        End Get
    End Property
    Private Function NextRF() As TextBox 'the RF of the stage this one hands its product to
        If Stage = 1 Then Return Conversion2.Txt_ActualRF Else Return Conversion3.Txt_ActualRF
    End Function

    Private Sub DwgUpdate() 'update screen with the values in the matrix
        ReDrawGraph()
        FillMatrix()
        PlotMatrix()
    End Sub
    Private Sub Txt_ActualRF_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualRF.TextChanged 'change the ACTUAL RF
        DwgUpdate()
    End Sub
    Private Sub Scrl_RF_Scroll(sender As Object, e As ScrollEventArgs) Handles Scrl_RF.Scroll 'change the ACTUAL RF
        Txt_ActualRF.Text = RF_Low + RF_range * Scrl_RF.Value / Scrl_RF.Maximum
    End Sub
    Private Sub Scrl_LO_Scroll(sender As Object, e As ScrollEventArgs) Handles Scrl_LO.Scroll 'change the ACTUAL LO
        Txt_ActualLO.Text = LO_Low + LO_Range * Scrl_LO.Value / Scrl_LO.Maximum
    End Sub
    Private Sub Txt_RFlow_Validated(sender As Object, e As EventArgs) Handles Txt_RFlow.Validated, Txt_RFHi.Validated 'reset when the user enters the RF range
        Chk_RFBoundaries()
    End Sub
    Private Sub Txt_LOlow_Validated(sender As Object, e As EventArgs) Handles Txt_LOlow.Validated, Txt_LOHi.Validated 'reset when the user enters the LO range
        Chk_LOBoundaries()
        DwgUpdate()
    End Sub
    Private Sub Txt_IFlow_Validated(sender As Object, e As EventArgs) Handles Txt_IFlow.Validated, Txt_IFHi.Validated 'reset when the user enters the IF range
        IF_Low = Val(Txt_IFlow.Text)
        IF_Hi = Val(Txt_IFHi.Text)
        If Txt_IFlow.Text <> "" And Txt_IFHi.Text <> "" Then PB.Enabled = True 'enable other controls
        DwgUpdate()
    End Sub
    Private Sub Txt_IFBW_Validated(sender As Object, e As EventArgs) Handles Txt_IFBW.Validated, Txt_ActualIF.Validated
        IF_BWPass = Val(Txt_IFBW.Text)
        IF_C = Val(Txt_ActualIF.Text)
        DwgUpdate()
    End Sub
    Private Sub Chk_RFBoundaries() 'check the boundaries and scroll control for RF
        If Txt_RFHi.Text <> "" And Txt_RFlow.Text <> "" Then 'check boundaries OK
            If Val(Txt_RFHi.Text) < Val(Txt_RFlow.Text) Then 'error!
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "Hi-End RF range is lower than the Low-End" & vbNewLine & Logging.Txt_log1.Text
                Txt_RFHi.Text = ""
                Exit Sub
            End If
            Scrl_RF.Enabled = True
            Scrl_RF.Value = 0
            RF_Low = Val(Txt_RFlow.Text)
            RF_Hi = Val(Txt_RFHi.Text)
            RF_range = RF_Hi - RF_Low
            ' Setting the Actual RF redraws through its TextChanged handler.
            Txt_ActualRF.Text = Txt_RFlow.Text
        End If
    End Sub
    Private Sub Chk_LOBoundaries() 'check the boundaries and scroll control for LO
        If Txt_LOHi.Text <> "" And Txt_LOlow.Text <> "" Then 'check boundaries OK
            If Val(Txt_LOHi.Text) < Val(Txt_LOlow.Text) Then 'error!
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "Hi-End LO range is lower than the Low-End" & vbNewLine & Logging.Txt_log1.Text
                Txt_LOHi.Text = ""
                Exit Sub
            End If
            Scrl_LO.Enabled = True
            Scrl_LO.Value = 0
            LO_Low = Val(Txt_LOlow.Text)
            LO_Hi = Val(Txt_LOHi.Text)
            Txt_ActualLO.Text = Txt_LOlow.Text
            LO_Range = LO_Hi - LO_Low
            Sweep.Btn_SingleSweep.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The LO of this stage drives the LO of the stage chosen in LOcoupling (and, from the first
    ''' stage, of Conversion4 while its "couple to LO1" box is checked).
    ''' </summary>
    Private Sub Txt_ActualLO_TextChanged(sender As Object, e As EventArgs) Handles Txt_ActualLO.TextChanged 'change the ACTUAL LO
        DwgUpdate()
        Select Case If(Stage = 1, LO_conv1_controls, LO_conv2_controls)
            Case "conversion2" : If Stage = 1 Then Conversion2.Txt_ActualLO.Text = Txt_ActualLO.Text
            Case "conversion3" : Conversion3.Txt_ActualLO.Text = Txt_ActualLO.Text : Conversion3.DwgUpdate()
            Case "conversion4" : Conversion4.Txt_ActualLO.Text = Txt_ActualLO.Text : Conversion4.DwgUpdate()
        End Select
        If Stage = 1 AndAlso Conversion4.Check_CoupleToLO1.Checked Then Conversion4.Txt_ActualLO.Text = Txt_ActualLO.Text
    End Sub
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
    ''' The Sweep form's buttons act on every stage that is open: fill or plot the matrix, or step
    ''' the LO once across its range.
    ''' </summary>
    Private Sub Sweep_Buttons_Click(sender As Object, e As EventArgs)
        If IsDisposed Then Exit Sub
        If sender Is Sweep.Btn_FillMatrix Then FillMatrix()
        If sender Is Sweep.Btn_ShwMatrix Then PlotMatrix()
        If sender Is Sweep.Btn_SingleSweep Then
            For V = 0 To Scrl_LO.Maximum
                Scrl_LO.Value = V
                Scrl_LO_Scroll(Scrl_LO, Nothing)
            Next
        End If
    End Sub
    Private Sub Clc_MixerSpurs_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        DwgUpdate()
    End Sub
    Private Sub Clc_MixerSpurs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        Combo_HarmOrderRF.Text = 3
        Combo_HarmOrderLO.Text = 3
        Combo_LOisolation.Text = LO_Iso
        Lbl_Mousedb.Text = ""
        Lbl_MouseFreq.Text = ""
        If Sweep.Visible Then SweepHandlers() 'else the Sweep window calls it when it opens
        If Stage = 2 Then 'the RF of a later stage is the product handed on by the stage before
            Name = "Conversion2"
            Text = "Conversion2"
            GroupBox1.Text = "Conversion 2"
            Txt_RFlow.Visible = False
            Txt_RFHi.Visible = False
            Scrl_RF.Visible = False
            PB_Config.Visible = False
            ToolsToolStripMenuItem.Visible = False
            ' When the first stage drives this LO, the manual LO range controls are hidden.
            If LO_conv1_controls = "conversion2" Then
                Txt_LOlow.Visible = False
                Txt_LOHi.Visible = False
                Scrl_LO.Visible = False
            End If
        End If
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub
    Friend Sub SweepHandlers() 'joins this stage to the Sweep window (see Sweep.Join)
        Sweep.Join(AddressOf Chk_SwpRF_CheckedChanged, AddressOf Chk_SwpLO_CheckedChanged, AddressOf Sweep_Buttons_Click, Scrl_LO.Enabled)
    End Sub
    Private Sub FillMatrix() 'Calculate the mixing products
        Dim kRF As Double = 0.0
        Dim kLO As Double = 0.0
        ReDim MixedAdd(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        ReDim MixedSub(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        ReDim IM(Val(Combo_HarmOrderLO.Text), Val(Combo_HarmOrderRF.Text))
        If Stage = 1 Then
            MixedAddMatrix1 = MixedAdd : MixedSubMatrix1 = MixedSub : IMmatrix1 = IM
        Else
            MixedAddMatrix2 = MixedAdd : MixedSubMatrix2 = MixedSub : IMmatrix2 = IM
        End If
        Try
            If Txt_ActualRF.Text = "" Or Txt_ActualLO.Text = "" Then 'ACTUAL RF/LO missing!
                Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "RF or LO ACTUAL is missing" & vbNewLine & Logging.Txt_log1.Text
                Exit Sub
            End If
            For k = 1 To Val(Combo_HarmOrderLO.Text) 'LO harmonics
                For j = 1 To Val(Combo_HarmOrderRF.Text) 'RF harmonics
                    kRF = Txt_ActualRF.Text * j 'calculate RF harm
                    kLO = Txt_ActualLO.Text * k 'calculate LO harm
                    MixedAdd(k, j) = kRF + kLO 'add RF & LO
                    If kRF > kLO Then MixedSub(k, j) = kRF - kLO Else MixedSub(k, j) = kLO - kRF 'subtract RF & LO
                    IM(k, j) = Txt_RFdbm.Text + Tools.SpurSuppression(Val(Txt_RFdbm.Text), Val(Txt_LOdbm.Text), j, k)
                Next j
            Next k
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PlotMatrix() 'plot the spurs found in the matrix
        Dim Counter As Integer = 0
        For J = 0 To Val(Combo_HarmOrderLO.Text)
            For K = 0 To Val(Combo_HarmOrderRF.Text)
                ' The fundamental (1,1) product inside the passband is the RF of the next stage.
                If MixedAdd(J, K) > (IF_C - IF_BWPass / 2) And _
                    MixedAdd(J, K) < (IF_C + IF_BWPass / 2) And _
                    J = 1 And K = 1 Then
                    If NextRF.FindForm.Visible = True Then
                        NextRF.Text = MixedAdd(J, K)
                    Else
                        NextRF.Text = "----"
                    End If
                    Application.DoEvents()
                End If
                If MixedSub(J, K) > (IF_C - IF_BWPass / 2) And _
                    MixedSub(J, K) < (IF_C + IF_BWPass / 2) And _
                    J = 1 And K = 1 Then
                    If NextRF.FindForm.Visible = True Then
                        NextRF.Text = MixedSub(J, K)
                    Else
                        NextRF.Text = "----"
                    End If
                    Application.DoEvents()
                End If
                If GH.DrawIM(PB, IF_C, IF_BWPass, IF_Low, IF_Hi, _
                              MixedAdd(J, K), IM(J, K), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), K, J) Then Counter = Counter + 1
                If GH.DrawIM(PB, IF_C, IF_BWPass, IF_Low, IF_Hi, _
                              MixedSub(J, K), IM(J, K), _
                              GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                              GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), K, J) Then Counter = Counter + 1
            Next K
        Next J
        ' The LO and its 2nd and 3rd harmonics leak through at the LO level plus the isolation.
        For N = 1 To 3
            GH.DrawLO(PB, IF_Low, IF_Hi, _
                          Val(Txt_ActualLO.Text), Val(Txt_LOdbm.Text) + Val(Combo_LOisolation.Text), _
                          GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), _
                          GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV), N)
        Next N
        GH.IFerror(PB, Counter)
        InBandCount = Counter
        If Counter > 1 Then
            Logging.Txt_log1.Text = ThisDay.ToShortTimeString & " " & "More than one signal in the IF band!" & vbNewLine & Logging.Txt_log1.Text
        End If
    End Sub
    Private Sub PB_Click(sender As Object, e As MouseEventArgs) Handles PB.MouseMove, PB.Click
        Sweep.Txt_X.Text = e.X
        Sweep.Txt_Y.Text = e.Y
    End Sub
    Private Sub PB_MouseMove(sender As Object, e As MouseEventArgs) Handles PB.MouseMove
        Lbl_MouseFreq.Text = GH.MouseFreq(e.X, IF_Low, IF_Hi, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
        Lbl_Mousedb.Text = GH.MousedB(e.Y, dBMin, dBMax, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
    End Sub
    Private Sub ReDrawGraph()
        Try
            GH.DrawAxis(PB, IF_Low, IF_Hi, GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
            'Plot the IF mixing points 
            If Txt_IFBW.Text <> "" Then GH.DrawIF(PB, CInt(IF_Low), CInt(IF_Hi), CInt(IF_C), CInt(IF_BWPass), GH.GetXmin(PB, GrphMarginH), GH.GetXMax(PB, GrphMarginH), GH.GetYmin(PB, GrphMarginV), GH.GetYMax(PB, GrphMarginV))
            If Stage = 1 Then DrawConfig()
        Catch ex As Exception
            TT.MB("Redraw graph error")
        End Try
    End Sub
    ''' <summary>
    ''' The configurator below the spectrum: the RF band, the LO band and the image (mirror) band
    ''' 2 LO - RF on one frequency axis from the lowest to the highest of their edges.
    ''' </summary>
    Private Sub DrawConfig()
        Dim MirLow As Double = 2 * LO_Low - RF_Hi
        Dim MirHi As Double = 2 * LO_Hi - RF_Low
        Dim Fstart As Double = Math.Min(Math.Min(RF_Low, LO_Low), MirLow)
        Dim Fstop As Double = Math.Max(Math.Max(RF_Hi, LO_Hi), MirHi)
        Dim Ypos As Integer = PB_Config.Height - 40
        If Fstop <= Fstart Then Exit Sub
        Dim Resolution As Double = (Fstop - Fstart) / (SG.GetXMax(PB_Config, 25) - SG.GetXmin(PB_Config, 25)) 'MHz per pixel
        SG.DrawAxis(PB_Config, Fstart, Fstop, SG.GetXmin(PB_Config, 25), SG.GetXMax(PB_Config, 25), Ypos)
        SG.DrawRFInput(PB_Config, RF_Low - Fstart, RF_Hi - Fstart, Ypos, Resolution)
        SG.DrawLO(PB_Config, LO_Low - Fstart, LO_Hi - Fstart, Ypos, Resolution)
        SG.DrawMirror(PB_Config, MirLow - Fstart, MirHi - Fstart, Ypos, Resolution)
    End Sub
    Private Sub Combo_HarmOrder_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_HarmOrderRF.SelectedIndexChanged, Combo_HarmOrderLO.SelectedIndexChanged, Combo_LOisolation.SelectedIndexChanged
        DwgUpdate()
    End Sub
    Private Sub Txt_dbm_Validated(sender As Object, e As EventArgs) Handles Txt_RFdbm.Validated, Txt_LOdbm.Validated
        DwgUpdate()
    End Sub
    Private Sub ToolsMenu_Click(sender As Object, e As EventArgs) Handles Conversion2ToolStripMenuItem.Click, Conversion3ToolStripMenuItem.Click, Conversion4ToolStripMenuItem.Click, IFSettingsToolStripMenuItem.Click, LOcouplingToolStripMenuItem.Click, SweepToolStripMenuItem.Click, SpursListToolStripMenuItem.Click, LoggingToolStripMenuItem.Click
        Dim F As Form = Nothing
        If sender Is Conversion2ToolStripMenuItem Then F = Conversion2
        If sender Is Conversion3ToolStripMenuItem Then F = Conversion3
        If sender Is Conversion4ToolStripMenuItem Then F = Conversion4
        If sender Is IFSettingsToolStripMenuItem Then F = Clc_IFSettingsForm
        If sender Is LOcouplingToolStripMenuItem Then F = LOcoupling
        If sender Is SweepToolStripMenuItem Then F = Sweep
        If sender Is SpursListToolStripMenuItem Then F = SpursList1
        If sender Is LoggingToolStripMenuItem Then F = Logging
        screen = Screen.FromControl(Form.ActiveForm)
        F.StartPosition = FormStartPosition.Manual
        F.Location = screen.Bounds.Location + New Point(50, 50)
        F.Show()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Me.TopMost = Not Me.TopMost
        OnTopToolStripMenuItem.Checked = Me.TopMost
    End Sub
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://www.vendor.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub
End Class
