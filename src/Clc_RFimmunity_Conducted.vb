' Estimates the amplifier power needed at each test frequency for conducted RF immunity testing
' with a current-injection probe, and plots it on a ZedGraph pane. The results go into the
' five-column Con_ImmDataTable, which is bound to the grid DGV. Rows come from three paths:
' btn_Set_Click prompts for frequencies, cable loss and the injection loss at each point;
' cbo_Probes_SelectedIndexChanged and InjectionProbeCalculation read a probe calibration text
' file; a grid edit recalculates one row through ProcessNewData. Every path reads the peak current
' in mtxt_AMPeakCurrentmA and finishes in UpdateGraph. The load handler builds the columns before
' any path adds rows.
Option Compare Text

Imports ZedGraph
Imports System.IO
Imports System.Diagnostics.Debug
Imports Microsoft.VisualBasic.FileIO


Public Class Clc_RFimmunity_Conducted
    Dim TT As New TextTools
    ''' <summary>
    ''' Shared result table. DefineDataTable adds its columns once, and each row producer clears it
    ''' and refills it.
    ''' </summary>
    Dim Con_ImmDataTable = New DataTable("ParentTable")
    Dim LoadingFile As Boolean = False
    Dim Col As DataColumn
    Dim Row As DataRow
    Dim Answer As String = ""
    Dim AmpGain As Double = 0
    Dim MinP1dBLevel As Double = 0
    Dim ZerodBmGenLevel As Double = 0
    Dim PP_P1DB As New ZedGraph.PointPairList
    Dim PP_mA As New ZedGraph.PointPairList
    Dim SG_FixGen As New ZedGraph.PointPairList
    Dim SG_FixFld As New ZedGraph.PointPairList


    ''' <summary>
    ''' Probe calibration state. Points, Fstart and Fstop come from the first three lines of the
    ''' calibration file. btn_Set_Click declares its own local CableLength, so the form-level
    ''' CableLength is set only by the probe-selection prompts.
    ''' </summary>
    Dim BCIprobecalfile As String
    Dim Points As Integer
    Dim Fstart As Double
    Dim Fstop As Double
    Dim FreqActual As Double
    Dim CableLength As Double

    ''' <summary>
    ''' Total cable loss in dB at Fstart and Fstop, found as the dB/100 m figure times the length
    ''' divided by 100. The calibration-file paths interpolate linearly between these two values,
    ''' and the two cable-loss menu items can replace them.
    ''' </summary>
    Dim CabLossLow As Double
    Dim CabLossHigh As Double

    ''' <summary>
    ''' Limits the impedance and point-count choices unless ProVersion is set, then fills the
    ''' derived current fields, selects defaults and builds the table and graph.
    ''' </summary>
    Private Sub RFimmunity_Conducted_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            cbo_Zline.DataSource = New Integer() {50}
            ud_BCIcurrent.Enabled = False
            cbo_FreqPoints.DataSource = New Integer() {2, 5}
            ToolStripStatusLabel2.Text = StatusText2
            HelpToolStripMenuItem.Enabled = False
            HelpToolStripMenuItem.Enabled = False
        Else
            cbo_Zline.DataSource = New Integer() {50, 150}
            ud_BCIcurrent.Enabled = True
            cbo_FreqPoints.DataSource = New Integer() {2, 5, 10, 15, 20, 25, 30}
            ToolStripStatusLabel2.Text = ""
        End If


        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ud_BCIcurrent.Value = 100

        ' Peak AM current in dB over the carrier is 20·log10(1 + depth/100). For example, 80 %
        ' gives 20·log10(1.8) = 5.11 dB.
        mtxt_AMpeakCurrentdB.Text = Format(20 * Math.Log10(Val(txt_ModDepth.Text) / 100 + 1), "0.00")
        ' Scales the BCI current by the rounded dB text, and Int truncates the result: 100 mA ×
        ' 10^(5.11/20) ≈ 180.05, which shows as 180.
        mtxt_AMPeakCurrentmA.Text = Int(Val(mtxt_BCIcurrrent.Text) * (10 ^ (Val(mtxt_AMpeakCurrentdB.Text) / 20)))

        ' Changing this text raises txt_ModDepth_TextChanged, which recomputes the two fields
        ' above from the new depth.
        txt_ModDepth.Text = "80"
        radio_ManualEnter.Checked = True

        ' Setting the index raises cbo_FreqPoints_SelectedIndexChanged, which enables btn_Set.
        ' Index 0 of cbo_Zline is 50 Ω in both lists.
        cbo_FreqPoints.SelectedIndex = 0 'to first entry.
        cbo_Zline.SelectedIndex = 0 'select 50 Ohm
        ' Must run only once: adding a column name that already exists makes DataTable throw.
        DefineDataTable()
        PrepareGraphs()

    End Sub

    ''' <summary>
    ''' Inj Loss is a String column while the others are numeric, so every formula converts it back
    ''' with CDbl or late-bound arithmetic. Formatted strings written to the Double columns are
    ''' converted by the DataTable when assigned.
    ''' </summary>
    Private Sub DefineDataTable()
        Col = New DataColumn
        Col.DataType = Type.GetType("System.Int32")
        Col.ColumnName = "ID"
        Col.ReadOnly = False
        Col.Unique = False
        Con_ImmDataTable.Columns.Add(Col)

        Col = New DataColumn
        Col.DataType = Type.GetType("System.Double")
        Col.ColumnName = "Freq MHz"
        Col.ReadOnly = False
        Col.Unique = False
        Con_ImmDataTable.Columns.Add(Col)

        Col = New DataColumn
        Col.DataType = Type.GetType("System.Double")
        Col.ColumnName = "Cable Loss dB"
        Col.ReadOnly = False
        Col.Unique = False
        Con_ImmDataTable.Columns.Add(Col)

        Col = New DataColumn
        Col.DataType = Type.GetType("System.String")
        Col.ColumnName = "Inj Loss"
        Col.ReadOnly = False
        Col.Unique = False
        Con_ImmDataTable.Columns.Add(Col)

        Col = New DataColumn
        Col.DataType = Type.GetType("System.Double")
        Col.ColumnName = "P1dB"
        Col.ReadOnly = False
        Col.Unique = False
        Con_ImmDataTable.Columns.Add(Col)

    End Sub

    ''' <summary>
    ''' The X axis is logarithmic and in Hz, so the MHz text is multiplied by 10^6. Val yields 0 for
    ''' non-numeric text. The Y axis (watts) and the Y2 axis (mA) get explicit ranges. The frequency
    ''' textboxes call this again whenever they change.
    ''' </summary>
    Private Sub PrepareGraphs()

        Dim Ftstemp As Integer = 15

        Dim myPane As GraphPane = ZG_BCI_atP1dB.GraphPane
        myPane.XAxis.Type = ZedGraph.AxisType.Log
        myPane.YAxis.Type = AxisType.Linear
        myPane.Y2Axis.Type = AxisType.Linear

        myPane.YAxis.Scale.Min = 0
        myPane.YAxis.Scale.Max = 3000
        myPane.Y2Axis.Scale.Min = 0
        myPane.Y2Axis.Scale.Max = 250

        myPane.XAxis.Scale.Min = Val(txt_StartFreq.Text) * 1000000
        myPane.XAxis.Scale.Max = Val(txt_StopFreq.Text) * 1000000

        myPane.Title.Text = "BCI injected current and P1dB Watts"
        myPane.Title.FontSpec.Size = Ftstemp
        myPane.Legend.FontSpec.Size = Ftstemp
        myPane.XAxis.Scale.FontSpec.Size = Ftstemp
        myPane.XAxis.Title.FontSpec.Size = Ftstemp
        myPane.YAxis.Title.FontSpec.Size = Ftstemp
        myPane.Y2Axis.Title.FontSpec.Size = Ftstemp

        myPane.XAxis.Title.Text = "Hz"
        myPane.YAxis.Title.Text = "P1dB Watt"
        myPane.Y2Axis.Title.Text = "mA injected"

        myPane.Y2Axis.IsVisible = True

        ZG_BCI_atP1dB.GraphPane.AxisChange()
        ZG_BCI_atP1dB.Refresh()

    End Sub

    ''' <summary>
    ''' Places the WebSite form 50 px inside the screen of the active form, and sets the shared
    ''' WebURI before showing it.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim webAddress As String = "https://www.vendor-site.example/Contact/"
        WebURI = New Uri(webAddress)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Manual mode enables Set/Reset and locks the probe list; probe mode does the reverse.
    ''' </summary>
    Private Sub radio_ManualEnter_CheckedChanged(sender As Object, e As EventArgs) Handles radio_ManualEnter.CheckedChanged
        If radio_ManualEnter.Checked = True Then
            cbo_Probes.Enabled = False
            btn_Reset.Enabled = True
            btn_Set.Enabled = True
        Else
            cbo_Probes.Enabled = True
            btn_Reset.Enabled = False
            btn_Set.Enabled = False
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps both AM peak fields in step with the modulation depth. The power formulas read the mA
    ''' field.
    ''' </summary>
    Private Sub txt_ModDepth_TextChanged(sender As Object, e As EventArgs) Handles txt_ModDepth.TextChanged
        mtxt_AMpeakCurrentdB.Text = Format(20 * Math.Log10(Val(txt_ModDepth.Text) / 100 + 1), "0.00")
        mtxt_AMPeakCurrentmA.Text = Int(Val(mtxt_BCIcurrrent.Text) * (10 ^ (Val(mtxt_AMpeakCurrentdB.Text) / 20)))
    End Sub

    ''' <summary>
    ''' Builds the table by prompting. Start and stop frequency and both cable losses must parse, or
    ''' the method ends. After that, each point asks for the injection loss, computes the power and
    ''' adds a row.
    ''' </summary>
    Private Sub btn_Set_Click(sender As Object, e As EventArgs) Handles btn_Set.Click
        Dim FstartMHz As String = ""
        Dim FstartVal As Double = 0
        Dim FstopMHz As Double = 0
        Dim FstopVal As Double = 0
        Dim StepMHz As Double = 0
        Dim Ftemp As Double = 0
        Dim CabLoss As Double = 0
        Dim CabLossFstart As Double = 0
        Dim CabLossFStop As Double = 0
        Dim CabLossStepMHz As Double = 0
        Dim CableImpedance As Double

        Dim CableLength As Double = 0

        Dim Ci As Double = 0
        Dim Ci_String As String = ""
        Dim Ci_Text As String
        Dim P1dB As Double = 0
        ' The combo holds 50 or 150. CDbl parses the text, and the value is stored as Integer.
        Dim Zline As Integer = CDbl(cbo_Zline.Text)

        ' Empties and unbinds the grid first, so a failed prompt leaves an empty table rather than
        ' stale rows.
        Con_ImmDataTable.clear()
        DGV.DataSource = Nothing
        DGV.Refresh()


        EditToolStripMenuItem.Enabled = True ' Enables the table itself


        'enter start frequency:
        Try
            ' Cancel returns an empty string; CDbl then throws, and the Catch below ends the
            ' procedure.
            FstartMHz = InputBox("Enter the START frequency in MHz of the test.", "RF immunity configuration", txt_StartFreq.Text)
            FstartVal = CDbl(FstartMHz)

            'Enter stop frequency:
            FstartMHz = InputBox("Enter the STOP frequency in MHz of the test.", "RF immunity configuration", txt_StopFreq.Text)
            FstopVal = CDbl(FstartMHz)
            ' Spacing between evenly spaced points. For example, 1 to 400 MHz with 5 points gives
            ' 399 / 4 = 99.75 MHz.
            StepMHz = (FstopVal - FstartVal) / (Val(cbo_FreqPoints.Text) - 1)

            'enter cable length between amplifier and BCI probe.
            FstartMHz = ""
            ' These loops prompt again on an empty answer, so Cancel does not leave them.
            Do Until FstartMHz <> ""
                FstartMHz = InputBox("Enter the cable length Cab2 in meters" & vbCrLf & vbCrLf & "We assume loss Cab1 ZERO!", "RF conducted immunity configuration", "10")
            Loop
            CableLength = CDbl(FstartMHz)

            'Cable loss at first frequency
            FstartMHz = ""
            Do Until FstartMHz <> ""
                FstartMHz = InputBox("Enter the cable loss Cab2 at " & Format(FstartVal, "0.00") & " MHz in dB/100m" & vbCrLf & vbCrLf & "[In-between values will be interpolated]", "RF conducted immunity configuration", "3")
            Loop
            ' Converts dB/100 m to total loss; 3 dB/100 m over 10 m gives 0.3 dB.
            CabLossFstart = CDbl(FstartMHz) * CableLength / 100

            'Cable loss at second frequency:

            FstartMHz = ""
            Do Until FstartMHz <> ""
                FstartMHz = InputBox("Enter the cable loss Cab2 at " & Format(FstopVal, "0.00") & " MHz in dB/100m" & vbCrLf & vbCrLf & "[In-between values will be interpolated]", "RF conducted immunity configuration", "12")
            Loop
            CabLossFStop = CDbl(FstartMHz) * CableLength / 100

            ' Cable loss grows linearly across the points: 0.3 dB to 1.2 dB over 5 points adds
            ' 0.225 dB per step.
            CabLossStepMHz = (CabLossFStop - CabLossFstart) / (Val(cbo_FreqPoints.Text) - 1)
            FstartMHz = ""

        Catch ex As Exception
            ' An unparsable start or stop frequency lands here and ends the procedure.
            WebReply = TT.DataToElravo("[DB]", MyRandomNumber, Me.Name, "Error in btn_Set input procedure Conducted Immunity.", InternetIsOn)
            TT.MB("Please enter valid data")
            Exit Sub
        End Try

        'enter gain value of amplifier
        Try

            ' FstartMHz is empty here, so the loop always prompts. A bad gain shows a message, but
            ' the procedure goes on.
            Do Until FstartMHz <> ""
                FstartMHz = InputBox("Enter the amplifier gain in dB." & vbCrLf & vbCrLf & "[Gain is fixed across the entire bandwidth of the amplifier", "RF conducted immunity configuration", "50")
            Loop
            AmpGain = CDbl(FstartMHz)

        Catch ex As Exception
            TT.MB("Please enter valid data")
        End Try

        ' Cleared so the first injection-loss loop below prompts.
        FstartMHz = ""


        ' probe calculation
        'The Injection Probe Loss value sets the CM current in the loop
        'expressed as a ratio in decibels between the 50 ohm source and the 1 mA current in the 50 ohm load.
        'This is also the current to be injected into the Device Under Test.
        'The Injection Probe Loss is indicated in absolute terms from 1 kHz to 400 MHz.
        'Should the frequency range of the test exceed 400 MHz,
        'the Injection Probe Loss must be extrapolated up to the highest frequency.
        'For definition purposes, linear extrapolation is used.
        'The highest frequency with the corresponding Injection Probe Loss
        'value must be recorded in the test report for reproduction purposes.

        CableImpedance = (Val(mtxt_AMPeakCurrentmA.Text) / 1000) ^ 2 * Zline * 2 ' P1dB = pow(I1,2)*Zline*10^(Injectionloss/10)*10^(Cableloss/10)*4


        ' Before this loop, CableImpedance holds I²·Zline·2 in watts, not an impedance: 0.18 A, 50
        ' Ω gives 0.0324·50·2 = 3.24. The loop covers points 0 to N−1 inclusive, so both the start
        ' and stop frequencies get a row.
        For I = 0 To Val(cbo_FreqPoints.Text) - 1

            Ftemp = FstartVal + I * StepMHz
            CabLoss = CabLossFstart + I * CabLossStepMHz


            Row = Con_ImmDataTable.NewRow
            Row("ID") = I
            ' With "#.00", values below 1 lose the leading zero (".50"), and the numeric column
            ' parses that back.
            Row("Freq MHz") = Format(Ftemp, "#.00")
            Row("Cable Loss dB") = Format(CabLoss, "#.00")

            Do Until FstartMHz <> ""
                FstartMHz = InputBox("What is the probe injection-loss in dB at " & Format(Ftemp, "#.00") & " MHz", "RF conducted immunity configuration", "")
            Loop
            Ci_String = FstartMHz
            Row("Inj Loss") = Format(CDbl(Ci_String), "0.00")

            ' Reads back the rounded text, so the power uses the injection loss at two decimals.
            Ci = CDbl((Row("Inj Loss")))
            Ci_Text = Ci.ToString

            ' Power = base × injection-loss ratio × cable-loss ratio × 4. With 3.24, 10 dB and 0.3
            ' dB: 3.24·10·1.0715·4 ≈ 138.87 W.
            P1dB = CableImpedance * (10 ^ (Ci / 10)) * (10 ^ (CabLoss / 10)) * 4

            Row("P1dB") = Format(P1dB, "#.00")
            Con_ImmDataTable.Rows.Add(Row)
            FstartMHz = ""

            ' Rebinding inside the loop shows each row as soon as it is entered.
            DGV.DataSource = Con_ImmDataTable
            DGV.Refresh()

        Next
        UpdateGraph()


    End Sub

    ''' <summary>
    ''' A new point count re-enables Set, so the table can be rebuilt with it.
    ''' </summary>
    Private Sub cbo_FreqPoints_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FreqPoints.SelectedIndexChanged
        btn_Set.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the setup diagram 400 px inside the active form's screen.
    ''' </summary>
    Private Sub ShowDiagramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowDiagramToolStripMenuItem.Click
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_CIimmDiagram.StartPosition = FormStartPosition.Manual
        Clc_CIimmDiagram.Location = screen.Bounds.Location + New Point(400, 400)
        Clc_CIimmDiagram.Show()
    End Sub

    ''' <summary>
    ''' Recomputes the AM peak values, then reloads every row from the calibration file. Any
    ''' manually entered rows are discarded.
    ''' </summary>
    Private Sub txt_BCIcurrrent_TextChanged(sender As Object, e As EventArgs)
        mtxt_AMpeakCurrentdB.Text = Format(20 * Math.Log10(Val(txt_ModDepth.Text) / 100 + 1), "0.00")
        mtxt_AMPeakCurrentmA.Text = Int(Val(mtxt_BCIcurrrent.Text) * (10 ^ (Val(mtxt_AMpeakCurrentdB.Text) / 20)))
        InjectionProbeCalculation()

    End Sub

    ''' <summary>
    ''' Empties the rows. The grid stays bound, and the graph keeps its last curves.
    ''' </summary>
    Private Sub btn_Reset_Click(sender As Object, e As EventArgs) Handles btn_Reset.Click
        Con_ImmDataTable.clear()
        DGV.Refresh()
    End Sub

    ''' <summary>
    ''' Any committed grid edit recalculates the power of the current row and redraws the graph.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        ProcessNewData()
    End Sub

    ''' <summary>
    ''' Recalculates only the row holding the current cell, with the btn_Set_Click formula and the
    ''' current peak current and Zline.
    ''' </summary>
    Private Sub ProcessNewData()
        Dim IP_mA As Double = Val(mtxt_AMPeakCurrentmA.Text) / 1000 ' current
        Dim NewP1dBpW As Double
        ' Taken from cbo_Zline. Only the row holding the current cell is
        ' recalculated, using the same formula as btn_Set_Click.
        Dim Zline As Double = CDbl(cbo_Zline.Text)
        Dim ImpSquare As Double = (IP_mA ^ 2) * Zline * 2

        ' The DataRowView behind the grid row, so the new value is written into Con_ImmDataTable
        ' itself.
        Dim rowView As DataRowView = DirectCast(DGV.Rows(DGV.CurrentCell.RowIndex).DataBoundItem, DataRowView)

        ' The cell values are late-bound: Inj Loss is text and is converted in the division.
        NewP1dBpW = ImpSquare * 10 ^ (DGV.CurrentRow.Cells("Inj Loss").Value / 10) * 10 ^ (DGV.CurrentRow.Cells("Cable Loss dB").Value / 10) * 4

        rowView("P1dB") = Format(NewP1dBpW, "0.00")
        DGV.NotifyCurrentCellDirty(True) ' ensure the changed data is persisted
        DGV.Refresh()


        UpdateGraph()
    End Sub


    ''' <summary>
    ''' Rebuilds both curves from the table on every call. X is MHz × 10^6 to match the Hz axis.
    ''' </summary>
    Private Sub UpdateGraph()

        ' Cleared first, so repeated calls replace points rather than append them.
        PP_P1DB.Clear()
        PP_mA.Clear()

        For Each TableRow As DataRow In Con_ImmDataTable.Rows
            PP_P1DB.Add(TableRow("Freq MHz") * 1000000, TableRow("P1dB"))
            ' The mA curve is flat at the BCI current, not the AM peak, and is drawn against the
            ' 0–250 Y2 axis.
            PP_mA.Add(TableRow("Freq MHz") * 1000000, Val(mtxt_BCIcurrrent.Text))
        Next

        ' Old curves are removed before adding new ones; otherwise each call would stack another
        ' copy.
        ZG_BCI_atP1dB.GraphPane.CurveList.Clear()
        ZG_BCI_atP1dB.Refresh()


        Dim myCurveP1dP As LineItem = ZG_BCI_atP1dB.GraphPane.AddCurve("P1dB", PP_P1DB, System.Drawing.Color.Red, SymbolType.None)
        Dim myCurve_mA As LineItem
        myCurve_mA = ZG_BCI_atP1dB.GraphPane.AddCurve("mA", PP_mA, TopBarColor, SymbolType.None)
        myCurve_mA.IsY2Axis = True


        ZG_BCI_atP1dB.GraphPane.AxisChange()
        ZG_BCI_atP1dB.Refresh()

    End Sub

    ''' <summary>
    ''' Loads a probe calibration file named after the selected probe. The file holds a point count,
    ''' a start MHz and a stop MHz on the first three lines, then one "freq,loss" pair per line. The
    ''' handler prompts for cable data and fills one row per pair.
    ''' </summary>
    Private Sub cbo_Probes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Probes.SelectedIndexChanged
        ' selection from checked list and calculate data directly.
        Dim i As Integer = 1
        Dim PW As Double
        Dim Iamp As Double
        Dim Zline As Integer = CDbl(cbo_Zline.Text)

        Con_ImmDataTable.clear()
        DGV.DataSource = Nothing
        DGV.Refresh()

        BCIprobecalfile = MyRootDirectory & "\WinRFCalc\Supportfiles\Instrumentation\CalFiles\" & cbo_Probes.Text & ".txt"


        If FileIO.FileSystem.FileExists(BCIprobecalfile) Then
            Dim TempArray() As String = IO.File.ReadAllLines(BCIprobecalfile)
            ' First pass reads only the first three lines, so the prompts below can quote the
            ' file's start and stop frequencies. Implicit conversion parses the text.
            For Each Myterm In TempArray
                Select Case i
                    Case 1
                        Points = Myterm
                    Case 2
                        Fstart = Myterm
                    Case 3
                        Fstop = Myterm
                End Select
                i = i + 1
            Next
        End If


        Answer = InputBox("What is the length of the cable to the injection probe?", "BCI-setup", "10")
        ' Cancel exits here with the table already cleared and the grid unbound.
        If Answer = "" Then Exit Sub
        CableLength = CDbl(Answer)

        Answer = InputBox("What is the loss per 100 meter at " & Fstart.ToString & " MHz", "BCI-setup", "1")
        If Answer = "" Then Exit Sub
        ' Stored as the entered figure scaled to the length; the defaults 1 and 10 give 0.1 dB.
        CabLossLow = CDbl(Answer) * CableLength / 100

        Answer = InputBox("What is the loss per 100 meter at " & Fstop.ToString & " MHz", "BCI-setup", "10")
        If Answer = "" Then Exit Sub
        CabLossHigh = CDbl(Answer) * CableLength / 100

        ' Same base power as in btn_Set_Click, using the current Zline selection.
        PW = (Val(mtxt_AMPeakCurrentmA.Text) / 1000) ^ 2 * Zline * 2 'Peak power

        i = 1 ' find the read frequencies and present the others
        If FileIO.FileSystem.FileExists(BCIprobecalfile) Then
            Dim TempArray() As String = IO.File.ReadAllLines(BCIprobecalfile)
            For Each Myterm In TempArray
                Select Case i
                    Case 1
                        cbo_FreqPoints.Text = Myterm
                        Dim ArrayFreq(CInt(Myterm)) As Double
                        Dim ArrayLoss(CInt(Myterm)) As Double
                    Case 2
                        ' Setting this text raises txt_StartFreq_TextChanged and rescales the
                        ' graph.
                        txt_StartFreq.Text = Myterm
                        ' The interpolation below uses the file's second line as its lower anchor.
                        Fstart = CDbl(Myterm) ' in MHz
                    Case 3
                        txt_StopFreq.Text = Myterm
                        Fstop = CDbl(Myterm)

                    Case Else
                        Dim Pos As Integer
                        ' Each data line needs a comma. Pos is its 1-based position, so the text
                        ' before it is the frequency and the text after it is the loss.
                        Pos = InStr(Myterm, ",")
                        Debug.Print(Mid(Myterm, 1, Pos - 1))
                        Debug.Print(Mid(Myterm, Pos + 1, Len(Myterm) - Pos))

                        Row = Con_ImmDataTable.Newrow()
                        Row.Item("Freq MHz") = Mid(Myterm, 1, Pos - 1)
                        FreqActual = CDbl(Row.Item("Freq MHz"))
                        ' Linear interpolation of cable loss. With Fstart 1, Fstop 400, losses 0.1
                        ' and 1.0 dB and a point at 200.5 MHz: (199.5/399)·0.9 + 0.1 = 0.55 dB.
                        Row.Item("Cable Loss dB") = Format((FreqActual - Fstart) / (Fstop - Fstart) * (CabLossHigh - CabLossLow) + CabLossLow, "0.00")
                        Row.Item("Inj Loss") = Mid(Myterm, Pos + 1, Len(Myterm) - Pos)
                        ' Despite its name, Iamp holds power in watts. The string cells are
                        ' converted through late-bound arithmetic.
                        Iamp = PW * 10 ^ (Row.Item("Inj Loss") / 10) * 10 ^ (Row.Item("Cable Loss dB") / 10) * 4
                        ' One decimal here, while btn_Set_Click keeps two.
                        Row.Item("P1dB") = Format((Iamp), "0.0")
                        Con_ImmDataTable.Rows.Add(Row)

                End Select
                i = i + 1
            Next
            Debug.Print("P")
        End If

        ' A datasheet exists only per probe, so the button is enabled once a probe has been
        ' loaded.
        btn_SeeDataSheet.Enabled = True

        DGV.DataSource = Con_ImmDataTable
        DGV.Refresh()

        UpdateGraph()

    End Sub

    ''' <summary>
    ''' Refills the table from the same calibration file without prompting. It reuses the stored
    ''' CabLossLow/High, fixes Zline at 50 and refreshes the grid without rebinding it.
    ''' </summary>
    Private Sub InjectionProbeCalculation()
        Dim i As Integer = 1
        Dim PW As Double
        Dim Iamp As Double
        ' Fixed at 50 Ω whatever cbo_Zline shows.
        Dim Zline As Integer = 50

        Con_ImmDataTable.clear()


        BCIprobecalfile = MyRootDirectory & "\WinRFCalc\Supportfiles\Instrumentation\CalFiles\" & cbo_Probes.Text & ".txt"

        PW = (Val(mtxt_AMPeakCurrentmA.Text) / 1000) ^ 2 * Zline * 2 'Peak power

        If FileIO.FileSystem.FileExists(BCIprobecalfile) Then
            Dim TempArray() As String = IO.File.ReadAllLines(BCIprobecalfile)
            For Each Myterm In TempArray
                Select Case i
                    Case 1
                        cbo_FreqPoints.Text = Myterm
                        Dim ArrayFreq(CInt(Myterm)) As Double
                        Dim ArrayLoss(CInt(Myterm)) As Double

                    Case 2
                        txt_StartFreq.Text = Myterm
                        Fstart = CDbl(Myterm) ' in MHz

                    Case 3
                        txt_StopFreq.Text = Myterm
                        Fstop = CDbl(Myterm)

                    Case Else
                        Dim Pos As Integer
                        Pos = InStr(Myterm, ",")
                        Debug.Print(Mid(Myterm, 1, Pos - 1))
                        Debug.Print(Mid(Myterm, Pos + 1, Len(Myterm) - Pos))

                        Row = Con_ImmDataTable.Newrow()
                        Row.Item("Freq MHz") = Mid(Myterm, 1, Pos - 1)
                        FreqActual = CDbl(Row.Item("Freq MHz"))
                        Row.Item("Cable Loss dB") = Format((FreqActual - Fstart) / (Fstop - Fstart) * (CabLossHigh - CabLossLow) + CabLossLow, "0.00")
                        Row.Item("Inj Loss") = Mid(Myterm, Pos + 1, Len(Myterm) - Pos)
                        Iamp = PW * 10 ^ (Row.Item("Inj Loss") / 10) * 10 ^ (Row.Item("Cable Loss dB") / 10) * 4
                        Row.Item("P1dB") = Format((Iamp), "0.0")
                        Con_ImmDataTable.Rows.Add(Row)

                End Select
                i = i + 1
            Next
            Debug.Print("P")
        End If

        DGV.Refresh()
        UpdateGraph()
    End Sub

    ''' <summary>
    ''' Rescales the X axis to the new start frequency.
    ''' </summary>
    Private Sub txt_StartFreq_TextChanged(sender As Object, e As EventArgs) Handles txt_StartFreq.TextChanged
        PrepareGraphs()

    End Sub

    ''' <summary>
    ''' Rescales the X axis to the new stop frequency.
    ''' </summary>
    Private Sub txt_StopFreq_TextChanged(sender As Object, e As EventArgs) Handles txt_StopFreq.TextChanged
        PrepareGraphs()

    End Sub

    ''' <summary>
    ''' Replaces the low-end cable loss using the form-level CableLength, which only the
    ''' probe-selection prompts set. Before a probe is chosen it is 0, so the result is 0. When the
    ''' table holds more than five rows, it also empties the cable-loss cell of the sixth grid row.
    ''' </summary>
    Private Sub CableLossFstartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CableLossFstartToolStripMenuItem.Click
        Answer = InputBox("Enter the cable loss per 100m length at " & txt_StartFreq.Text, "Edit cable loss", "", )
        If Answer = "" Then Exit Sub
        CabLossLow = CDbl(Answer) * CableLength / 100

        If Con_ImmDataTable.Rows.Count > 5 Then
            Dim rowView As DataRowView = DirectCast(DGV.Rows(5).DataBoundItem, DataRowView)

            rowView("Cable Loss dB") = DBNull.Value
            DGV.NotifyCurrentCellDirty(True) ' ensure the changed data is persisted
            DGV.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Only stores the high-end loss. InjectionProbeCalculation uses it the next time it runs,
    ''' while a new probe selection prompts again and overwrites it.
    ''' </summary>
    Private Sub CableLossFstapToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CableLossFstapToolStripMenuItem.Click
        Answer = InputBox("Enter the cable loss per 100m length at " & mtxt_StopFreq.Text, "Edit cable loss", "", )
        If Answer = "" Then Exit Sub
        CabLossHigh = CDbl(Answer) * CableLength / 100

    End Sub

    ''' <summary>
    ''' The viewer form opens the PDF named in the shared PDFviewerfile. The datasheet file is named
    ''' after the selected probe.
    ''' </summary>
    Private Sub btn_SeeDataSheet_Click(sender As Object, e As EventArgs) Handles btn_SeeDataSheet.Click
        PDFviewerfile = MyRootDirectory & "\WinRFCalc\Supportfiles\Instrumentation\BCI_Probes\" & cbo_Probes.Text & ".pdf"
        Clc_DatasheetViewer.Show()
    End Sub

    ''' <summary>
    ''' Points the shared viewer path at the application note before showing the viewer.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        PDFviewerfile = PDFfilepath & "WinRfCalc_Appnote_ConductedImmunity.pdf"
        Clc_DatasheetViewer.Show()
    End Sub

    ''' <summary>
    ''' Runs on double-click, not load: it toggles the graph between filling the form and its normal
    ''' docking.
    ''' </summary>
    Private Sub ZG_BCI_atP1dB_Load(sender As Object, e As EventArgs) Handles ZG_BCI_atP1dB.DoubleClick
        Select Case ZG_BCI_atP1dB.Dock
            Case DockStyle.None
                ZG_BCI_atP1dB.BringToFront()
                ZG_BCI_atP1dB.Dock = DockStyle.Fill
            Case DockStyle.Fill
                ZG_BCI_atP1dB.BringToFront()
                ZG_BCI_atP1dB.Dock = DockStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Toggles always-on-top and keeps the menu checkmark matching it.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If

    End Sub
End Class
