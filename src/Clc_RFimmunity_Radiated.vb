' Builds a table of radiated RF immunity test points from a frequency range, cable loss, amplifier
' gain, amplifier P1dB and antenna data, and plots three ZedGraph charts from it. For each point
' it computes the electric field reached when the amplifier delivers its 1 dB compression output.
' btn_Set_Click prompts for the inputs and fills Rad_ImmDataTable, which the DataGridView DGV is
' bound to; grid edits, test distance changes and file loads recompute the field column and then
' call UpdateGraphPoints, which refills the form-level point lists and redraws the charts. The
' table, the point lists, the shared Row and the levels MinP1dBLevel, FixedGenLevel and CFU are
' form fields that these routines read and overwrite in turn, and LoadingFile holds off the change
' handlers while a file is read. Settings and entered values go to a comma-separated .rfi text
' file, and the field column is recalculated after loading.
Option Compare Text
Option Explicit On
Imports System.ComponentModel
Imports System.Reflection.Emit
Imports ZedGraph
Imports System.IO
Imports System.Diagnostics
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Drawing.Drawing2D

Public Class Clc_RFimmunity_Radiated

    Dim TT As New TextTools
    ''' <summary>
    ''' Backing table for DGV. Its columns are defined once by DefineDataTable at load, and Reset
    ''' and Open only clear its rows, so the columns last for the life of the form. It is declared
    ''' without a type, so member calls on it are late-bound, which is why lowercase calls such as
    ''' rows.count also work.
    ''' </summary>
    Dim Rad_ImmDataTable = New DataTable("ParentTable")
    ''' <summary>
    ''' True while OpenToolStripMenuItem_Click fills the table and controls. ProcessNewData and the
    ''' test distance handler return at once while it is set, so the loader's own writes to cells
    ''' and combo boxes do not start recalculations.
    ''' </summary>
    Dim LoadingFile As Boolean = False
    Dim Col As DataColumn
    ''' <summary>
    ''' Shared row reference: btn_Set_Click and the file loader store each newly built row here, and
    ''' UpdateGraphPoints later reads the amplifier gain from whatever row it last held.
    ''' </summary>
    Dim Row As DataRow
    Dim Maxfield As Double = 0.0
    Dim Minfield As Double = 0.0

    ''' <summary>
    ''' Curve data, with frequency in MHz as X: PP1dB is the field at P1dB, PPFixedGen the field at
    ''' the fixed generator level, PPFixedField the target field line, PA_P1DB the amplifier P1dB,
    ''' SG_FixGen the fixed generator level and SG_FixFld the generator level needed for the target
    ''' field. UpdateGraphPoints clears and refills all six on each call.
    ''' </summary>
    Dim PP1dB As New ZedGraph.PointPairList
    Dim PPFixedGen As New ZedGraph.PointPairList
    Dim PPFixedField As New ZedGraph.PointPairList
    Dim PA_P1DB As New ZedGraph.PointPairList
    Dim SG_FixGen As New ZedGraph.PointPairList
    Dim SG_FixFld As New ZedGraph.PointPairList

    ''' <summary>
    ''' Lowest amplifier P1dB in dBm across the points. It is seeded from the first row and lowered
    ''' whenever a smaller value appears, in btn_Set_Click, in the file loader and in
    ''' UpdateGraphPoints.
    ''' </summary>
    Dim MinP1dBLevel As Double = 0.0
    Dim ZerodBmGenLevel As Double = 0.0
    ''' <summary>
    ''' Generator level in dBm that drives the amplifier to its lowest P1dB, equal to MinP1dBLevel
    ''' minus the amplifier gain; for example 44 dBm minus 50 dB gives -6 dBm.
    ''' </summary>
    Dim FixedGenLevel As Double = 0.0
    Dim FixFld_GenLevel As Double = 0.0
    ''' <summary>
    ''' Single amplifier gain in dB, entered once in btn_Set_Click and copied into every row it
    ''' creates.
    ''' </summary>
    Dim AmpGain As Double = 0.0

    ''' <summary>
    ''' Extremes of the field at P1dB. They are reset to zero before each scan in UpdateGraphPoints
    ''' and RedoTable, and written to the debug output afterwards.
    ''' </summary>
    Dim MaxFieldP1dB As Double = 0.0
    Dim MinFieldP1dB As Double = 0.0

    Dim CFU As Double = 0.0

    ''' <summary>
    ''' Sets the form up in this order: edition-dependent menus and combo choices, tooltips and
    ''' title, logging, position, default frequency range, grid fonts, then the table columns and
    ''' empty chart axes. PrepareGraphs must come after the start and stop frequency text is set,
    ''' because it parses those boxes for the X axis limits.
    ''' </summary>
    Private Sub RFimmunity_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        '*******************************************************************
        '** If Pro version is not installed some elements are disabled
        '*******************************************************************
        If ProVersion = False Then
            OpenToolStripMenuItem.Enabled = False
            SaveToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            FeedbackToolStripMenuItem.Enabled = False
            HelpToolStripMenuItem.Enabled = False
            ' Without the Pro edition the point count and test distance each have a single choice:
            ' 5 points and 1 m.
            cbo_FreqPoints.DataSource = New Integer() {5}
            cbo_Testdistance.DataSource = New Integer() {1}
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ' Point counts start at 2 because btn_Set_Click divides the range by the count minus
            ' one. The distances are in metres and are the divisor in the numerical-gain field
            ' formula.
            cbo_FreqPoints.DataSource = New Integer() {2, 5, 10, 15, 20, 25, 30}
            cbo_Testdistance.DataSource = New Integer() {1, 3, 5}
            ToolStripStatusLabel2.Text = ""
        End If


        '*******************************************************************
        '***** Rest of the code
        '*******************************************************************

        ToolTip.AutomaticDelay = 10                          ' multiplier for ToolTip appearance delay
        ToolTip.AutoPopDelay = 5000                          ' set period of time that the ToolTip window displayed
        ToolTip.ReshowDelay = 10                             ' set period of time it takes for ToolTip t appear as you move
        Me.Text = "RF immunity test configurator"
        ToolStripStatusLabel1.Text = " | " &
        String.Format("Version {0}" &
        VersionExtension, My.Application.Info.Version.ToString()) &
        " | "

        '*** Set installation logging
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ' Opens the form 100 pixels right of and below the top-left corner of the secondary
        ' monitor when one is known.
        If Not secondaryMonitor Is Nothing Then
            Dim P = secondaryMonitor.Bounds.Location
            P.Offset(100, 100)
            Me.Location = P
        End If
        ' Index 0 picks the first point count in the list bound above, which is 5 or 2 depending
        ' on the edition.
        cbo_FreqPoints.SelectedIndex = 0
        radio_NumGain.Checked = True
        txt_StartFreq.Text = CStr(80)
        txt_StopFreq.Text = CStr(1000)


        DGV.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 8)
        DGV.DefaultCellStyle.Font = New Font("Tahoma", 8)

        ' The columns must exist before Set, Open or any recalculation touches the table, and
        ' PrepareGraphs needs the frequency text set just above.
        DefineDataTable()
        PrepareGraphs()

    End Sub

    ''' <summary>
    ''' Adds the nine columns that the rest of the form addresses by name. These spellings must
    ''' match every Item and Cells lookup, and the order of the saved file fields. The numeric
    ''' columns accept the formatted text the form writes into them and convert it to Double, while
    ''' both antenna columns keep strings. Adding the same column name twice throws, so this runs
    ''' once per table.
    ''' </summary>
    Private Sub DefineDataTable()

        '***** ID-column
        Col = New DataColumn
        ' ID is the point's zero-based position; minimum and maximum searches elsewhere are seeded
        ' from the row whose ID is 0.
        Col.DataType = System.Type.GetType("System.Int32")
        Col.ColumnName = "ID"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** Frequency-column
        Col = New DataColumn
        Col.DataType = System.Type.GetType("System.Double")
        Col.ColumnName = "Freq MHz"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)


        '***** SigGen-column
        Col = New DataColumn
        Col.DataType = System.Type.GetType("System.Double")
        Col.ColumnName = "SigGen dBm"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** Amplifier-gain column
        Col = New DataColumn
        Col.DataType = System.Type.GetType("System.Double")
        Col.ColumnName = "AmpGain dB"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** P1dB-column
        Col = New DataColumn
        Col.DataType = System.Type.GetType("System.Double")
        Col.ColumnName = "P1dB dBm"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** Cable Loss-column
        Col = New DataColumn
        Col.DataType = System.Type.GetType("System.Double")
        Col.ColumnName = "Cable Loss dB"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** Antenna gain type-column 
        Col = New DataColumn
        ' Holds "Num" or "WpV" as written by btn_Set_Click, or whatever text a loaded file
        ' supplied.
        Col.DataType = System.Type.GetType("System.String")
        Col.ColumnName = "Ant Gain Type"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** Antenna gain value-column 
        Col = New DataColumn
        ' Holds either the numerical antenna gain or the V/m-per-watt ratio, depending on the gain
        ' type, stored as text and converted implicitly in the arithmetic.
        Col.DataType = System.Type.GetType("System.String")
        Col.ColumnName = "Ant Gain Value"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

        '***** E @ P1dB-column
        Col = New DataColumn
        ' Derived from the other columns; it is never saved and is always recomputed.
        Col.DataType = System.Type.GetType("System.Double")
        Col.ColumnName = "E @P1dB"
        Col.ReadOnly = False
        Col.Unique = False
        Rad_ImmDataTable.Columns.Add(Col)

    End Sub


    Private Sub cbo_Testdistance_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Testdistance.SelectedIndexChanged
        Dim CalcWithNumGain As Boolean = True
        If LoadingFile = True Then Return
        btn_Set.Enabled = True
        btn_Set.BackColor = Color.Green

        If Rad_ImmDataTable.rows.count <> 0 Then
            For Each r As DataRow In Rad_ImmDataTable.Rows
                Dim Efield As Double = 0.0
                ' Case CalcWithNumGain = True evaluates to True, because the local is True
                ' throughout this method, so the two branches correspond to radio_NumGain being
                ' unchecked and checked.
                Select Case radio_NumGain.Checked
                    Case False
                        ' Field-per-watt mode multiplies the ratio by the power in watts, where
                        ' 10^((P1dB - cable loss - 30)/10) turns dBm at the antenna into watts.
                        ' For example, P1dB 47 dBm with 1 dB loss gives 10^1.6 ≈ 39.8 W, and a
                        ' ratio of 0.5 gives 19.9 V/m before CFU. The distance does not enter this
                        ' formula.
                        r.Item("E @P1dB") = Format(r.Item("Ant Gain Value") * 10 ^ ((r.Item("P1dB dBm") - r.Item("Cable Loss dB") - 30) / 10) * CFU, "#.00")
                        Efield = CDbl(r.Item("E @P1dB"))
                    Case CalcWithNumGain = True
                        ' Numerical-gain mode uses the far-field relation E = √(30·P·G)/d. With
                        ' 39.8 W, gain 1 and 3 m, √1194 ≈ 34.56, and dividing by 3 gives 11.52 V/m
                        ' before scaling by CFU.
                        r.Item("E @P1dB") = Format((Math.Sqrt(((30 * r.Item("Ant Gain Value") * 10 ^ ((r.Item("P1dB dBm") - r.Item("Cable Loss dB") - 30) / 10)))) / Val(cbo_Testdistance.Text)) * CFU, "#.00")
                        Efield = CDbl(r.Item("E @P1dB"))
                End Select

                ' The row with ID 0 seeds both extremes; Set and Open add rows in ID order, so it
                ' is the first row visited.
                If r.Item("ID") = 0 Then
                    Maxfield = r.Item("E @P1dB")
                    Minfield = Maxfield
                End If
                If r.Item("E @P1dB") > Maxfield Then
                    Maxfield = r.Item("E @P1dB")
                End If
                If r.Item("E @P1dB") < Minfield Then
                    Minfield = r.Item("E @P1dB")
                End If
            Next
        End If
        ' Tests the grid rather than the table, so after Reset has unbound the grid no redraw
        ' happens here.
        If DGV.Rows.Count <> 0 Then
            UpdateGraphPoints(Rad_ImmDataTable, PP1dB, PPFixedGen, PPFixedField, SG_FixGen, SG_FixFld)
        End If

    End Sub


    ''' <summary>
    ''' Collects all test inputs through InputBox prompts, appends one table row per frequency
    ''' point, then binds the grid and redraws. Point count, antenna mode and distance are read from
    ''' the controls, which is why the point combo and antenna group are locked first; Reset unlocks
    ''' them. Invalid range or cable input aborts the whole run, while the per-point prompts repeat
    ''' until they get a number. Rows are appended to whatever the table already holds, with IDs
    ''' starting again at 0.
    ''' </summary>
    Private Sub btn_Set_Click(sender As Object, e As EventArgs) Handles btn_Set.Click
        Dim ImmunPtr As Integer = 0
        Dim InputString As String = "", Answer As String = "", TestString As String = ""
        Dim startFreq As Double = 0.0, endFreq As Double = 0.0, deltaFreq As Double = 0.0, cableLength As Double = 0.0, cableLen As Double = 0.0
        Dim CableLossStartFreq As Double = 0.0, CableLossEndFreq As Double = 0.0, CableLossSstepSize As Double = 0.0, ampFreq As Double = 0.0, ampP1dB_dBm As Double = 0.0
        Dim TMP_FreqIntervalldB As Double = 0.0, TMP_FreqIntervalldBcableLoss As Double = 0.0, TMP_FreqIntervalgain As Double = 0.0, TMP_FreqIntervalP1dBm As Double = 0.0, ampGain_V_m_per_W As Double = 0.0
        Dim I As Double = 0.0
        SaveToolStripMenuItem.Enabled = True
        cbo_FreqPoints.Enabled = False
        grp_AntPerf.Enabled = False
        ' Example: text 6 gives 6/20 = 0.3, 10^0.3 ≈ 1.995, so CFU ≈ 0.501. The text must convert
        ' to a number, because this division runs before the Try block.
        CFU = 1 / 10 ^ Val(mtxt_CFU.Text / 20)


        Try
            ' A cancelled or non-numeric answer makes CDbl throw; the Catch then ends the run
            ' before any row is added.
            InputString = InputBox("Enter the START frequency in MHz of the test.", "RF radiated immunity configuration", CStr(80))
            startFreq = CDbl(InputString)

            InputString = InputBox("Enter the STOP frequency in MHz of the test.", "RF radiated immunity configuration", CStr(1000))
            endFreq = CDbl(InputString)
            txt_StartFreq.Text = CStr(startFreq)
            txt_StopFreq.Text = CStr(endFreq)

            ' Points are evenly spaced and include both ends. From 80 to 1000 MHz with 5 points,
            ' (1000 - 80)/4 = 230 MHz steps, giving 80, 310, 540, 770 and 1000.
            deltaFreq = (endFreq - startFreq) / (Val(cbo_FreqPoints.Text) - 1)

            InputString = ""
            ' An empty answer, including Cancel, repeats the prompt. Non-numeric text leaves the
            ' loop and then fails at CDbl.
            Do While InputString = ""
                InputString = InputBox("Enter the cable length in meters", "RF radiated immunity configuration")
            Loop
            ' Despite its name, this variable holds the cable length in metres, which scales the
            ' per-100 m losses below.
            CableLossSstepSize = CDbl(InputString)

            InputString = ""
            Do While InputString = ""
                InputString = InputBox("Enter the cable loss at " & Format(startFreq, "#.00") & " MHz in dB/100m" & vbCrLf & vbCrLf & "[In-between values will be interpolated]", "RF radiated immunity configuration")

            Loop
            ' Loss at the start frequency in dB; for example, 5 dB/100m over 10 m gives 0.5 dB.
            CableLossStartFreq = (CDbl(InputString) * CableLossSstepSize / 100)

            InputString = ""
            Do While InputString = ""
                InputString = InputBox("Enter the cable loss at " & Format(endFreq, "#.00") & " MHz in dB/100m" & vbCrLf & vbCrLf & "[In-between values will be interpolated]", "RF radiated immunity configuration")
            Loop
            CableLossEndFreq = CDbl(InputString) * CableLossSstepSize / 100

            ' Cable loss is interpolated linearly across the points. With 0.5 dB at the start, 2
            ' dB at the end and 5 points, each step adds 0.375 dB.
            TMP_FreqIntervalldBcableLoss = (CableLossEndFreq - CableLossStartFreq) / (Val(cbo_FreqPoints.Text) - 1)

            InputString = ""
        Catch ex As Exception
            ' Reports the failure and aborts before any row has been added.
            WebReply = TT.DataToElravo("[DB]", CStr(MyRandomNumber), Me.Name, "Error in btn_Set input procedure Radiated Immunity.", InternetIsOn)
            TT.MB("Please enter valid data. You need to start again!")
            Exit Sub
        End Try

        ' The amplifier gain is asked for once and treated as flat across the band; it is reused
        ' for every row and for FixedGenLevel.
        Try
            Do While InputString = ""
                InputString = InputBox("Enter the amplifier gain in dB at " & Format(ampFreq, "#.##") & " MHz" & vbCrLf & vbCrLf & "[Fixed across the entire bandwidth of the amplifier", "RF radiated immunity configuration")
            Loop
            AmpGain = CDbl(InputString)
        Catch ex As Exception
            TT.MB("Please enter valid data. You need to start again!")
            Exit Sub
        End Try

        InputString = ""

        For I = 0 To Val(cbo_FreqPoints.Text) - 1
            ampFreq = startFreq + I * deltaFreq
            ' cableLen is an interpolated loss in dB, not a length.
            cableLen = CableLossStartFreq + I * TMP_FreqIntervalldBcableLoss

            '***** Enter row data and calculate
            Row = Rad_ImmDataTable.NewRow
            Row("ID") = I
            ' Values are rounded to two decimals as text and converted back by the Double columns,
            ' so stored frequencies and losses carry at most two decimals.
            Row("Freq MHz") = Format(ampFreq, "#.00")
            Row("Cable Loss dB") = Format(cableLen, "#.00")
            ' New rows always get 0 in the generator column; the plotted generator levels come
            ' from FixedGenLevel and SG_FixFld instead.
            Row("SigGen dBm") = 0
            Row("AmpGain dB") = AmpGain

            ' InputString is empty when this loop starts, so it always prompts at least once. Each
            ' later prompt also clears InputString before the next step.
            Do While Not IsNumeric(InputString)
                InputString = InputBox("Enter the amplifier 1dB output compression power level in dBm at " & Format(ampFreq, "#.00") & " MHz", "RF radiated immunity configuration")
            Loop

            TestString = InputString
            Row("P1dB dBm") = Format(CDbl(InputString), "#.00")
            ' Reading back the rounded value means the check below and all later maths use the
            ' two-decimal P1dB.
            ampP1dB_dBm = CDbl(Row("P1dB dBm"))
            ' Compares the typed text, read with a point as decimal separator, with the value after a
            ' format-and-parse round trip; on a mismatch End terminates the whole application, not
            ' only this form.
            If Format(Val(TestString), "#.00") <> Format(ampP1dB_dBm, "#.00") Then
                Answer = MessageBox.Show("The system uses a COMMA(,) as decimal-seperator. Please change this to a POINT(.)" & vbCrLf & vbCrLf & "A restart of the software is required! Please change the decimal seperator first!", "Error detected and input procedure aborted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End
                Exit Sub
            End If
            InputString = ""
            ' Keeps the smallest P1dB seen so far, seeded by the first point.
            If I = 0 Then MinP1dBLevel = ampP1dB_dBm
            If ampP1dB_dBm < MinP1dBLevel Then MinP1dBLevel = ampP1dB_dBm
            Debug.Print(CStr(MinP1dBLevel))

            Dim AntGainValue As Double = 0.0
            Dim AntGain As Double = 0

            ' The antenna mode decides both which prompts appear and how the antenna value is
            ' stored.
            Select Case radio_NumGain.Checked
                Case False
                    ' Field-per-watt mode asks for a field and the power that produces it, and
                    ' stores their ratio; 10 V/m from 20 W stores 0.5. A power of 0 gives an
                    ' infinite ratio without an exception, since Double division does not throw.
                    Row("Ant Gain Type") = "WpV"
                    Do While Not IsNumeric(InputString)
                        InputString = InputBox("Enter the V/m level at " & Format(ampFreq, "#.00") & " MHz for " & cbo_Testdistance.Text & " mtrs distance", "RF radiated immunity configuration")
                    Loop
                    AntGain = CDbl(InputString)
                    InputString = ""
                    Do While Not IsNumeric(InputString)
                        InputString = InputBox("Enter the number of Watts for " & Format(AntGain, "#.00") & " V/m " & Format(ampFreq, "#.00") & " MHz for " & cbo_Testdistance.Text & " mtrs distance", "RF radiated immunity configuration")
                    Loop
                    AntGainValue = CDbl(InputString)
                    InputString = ""
                    Row("Ant Gain Value") = AntGain / AntGainValue

                Case True
                    ' Numerical mode stores the antenna gain as entered and keeps a copy for the
                    ' field formula below.
                    Row("Ant Gain Type") = "Num"
                    Do While Not IsNumeric(InputString)
                        InputString = InputBox("Enter the NUMERICAL antenna-gain at " & Format(ampFreq, "#.00") & " MHz for " & cbo_Testdistance.Text & " mtrs distance", "RF radiated immunity configuration")
                    Loop
                    Row("Ant Gain Value") = CDbl(InputString)
                    ampGain_V_m_per_W = CDbl(Row("Ant Gain Value"))
                    InputString = ""
            End Select

            ' These are the same two formulas as in the test distance handler, applied to the
            ' values just entered, so a new row and a later recalculation give the same field.
            Dim EP1dB As Double = 0.0
            Select Case radio_NumGain.Checked
                Case False
                    Row("E @P1dB") = Format(AntGain / AntGainValue * 10 ^ ((ampP1dB_dBm - cableLen - 30) / 10) * CFU, "#.00")
                    EP1dB = CDbl(Row("E @P1dB"))
                Case True
                    Row("E @P1dB") = Format((Math.Sqrt(((30 * ampGain_V_m_per_W * 10 ^ ((ampP1dB_dBm - cableLen - 30) / 10)))) / Val(cbo_Testdistance.Text)) * CFU, "#.00")
                    EP1dB = CDbl(Row("E @P1dB"))
            End Select


            Rad_Immdatatable.Rows.Add(Row)
        Next

        '** Calculate the fixed signal generator level from the minimum P1dB level
        FixedGenLevel = MinP1dBLevel - AmpGain
        ' Binding after all rows are added shows the whole table at once, and later grid edits
        ' flow back into Rad_ImmDataTable.
        DGV.DataSource = Rad_Immdatatable
        DGV.Refresh()


        '***** Redo the graph with the data of a cable loss calculation
        UpdateGraphPoints(Rad_ImmDataTable, PP1dB, PPFixedGen, PPFixedField, SG_FixGen, SG_FixFld)

    End Sub

    ''' <summary>
    ''' Every committed cell edit recomputes the field of the current row and redraws the charts.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        ProcessNewData()

    End Sub

    Private Sub ProcessNewData()
        Dim CalcWithNumGain As Boolean = True

        ' Writes made by the loader are ignored here; RedoTable recalculates all rows once the
        ' file has been read.
        If LoadingFile = True Then Exit Sub
        ' Get the appropriate row from the underlying datasource
        Dim RowView As DataRowView = DirectCast(DGV.Rows(DGV.CurrentCell.RowIndex).DataBoundItem, DataRowView)
        Dim e As Double = 0.0


        Select Case radio_NumGain.Checked
            Case False

                RowView.Item("E @P1dB") = Format(DGV.CurrentRow.Cells("Ant Gain Value").Value * 10 ^ ((DGV.CurrentRow.Cells("P1dB dBm").Value - DGV.CurrentRow.Cells("Cable Loss dB").Value - 30) / 10) * CFU, "#.00")
                e = CDbl(Row.Item("E @P1dB"))
            Case CalcWithNumGain = True

                RowView.Item("E @P1dB") = Format((Math.Sqrt(((30 * DGV.CurrentRow.Cells("Ant Gain Value").Value * 10 ^ ((DGV.CurrentRow.Cells("P1dB dBm").Value - DGV.CurrentRow.Cells("Cable Loss dB").Value - 30) / 10)))) / Val(cbo_Testdistance.Text)) * CFU, "#.00")
                e = CDbl(Row.Item("E @P1dB"))
        End Select

        '***** Redo the graph with the data of a cable loss calculation
        DGV.NotifyCurrentCellDirty(True)
        DGV.Refresh()
        UpdateGraphPoints(Rad_ImmDataTable, PP1dB, PPFixedGen, PPFixedField, SG_FixGen, SG_FixFld)
    End Sub

    ''' <summary>
    ''' Rebuilds all chart data from table D in two passes. The first finds the lowest P1dB and the
    ''' field extremes and sets FixedGenLevel; the second fills the curve lists row by row using
    ''' that level. It then resets the three panes through PrepareGraphs, whose title shows the new
    ''' FixedGenLevel, and re-adds the curves. Every caller in this file passes the form's own
    ''' lists, and PA_P1DB and SG_FixGen are also used by name. An empty table just clears all
    ''' curves.
    ''' </summary>
    Private Sub UpdateGraphPoints(D As DataTable, ByRef P1 As ZedGraph.PointPairList, ByRef PG As ZedGraph.PointPairList, ByRef PF As ZedGraph.PointPairList, ByRef SG As ZedGraph.PointPairList, ByRef SF As ZedGraph.PointPairList)
        Dim CalcWithNumGain As Boolean = True


        P1.Clear()
        PG.Clear()
        PF.Clear()
        SG.Clear()
        SF.Clear()
        PA_P1DB.Clear()
        MaxFieldP1dB = 0.0
        MinFieldP1dB = 0.0

        '***** Find minimum and maximum field
        For Each r As DataRow In D.Rows
            ' The ID 0 row resets MinP1dBLevel, so the minimum reflects the current table, grid
            ' edits included, rather than earlier values.
            If r.Item("ID") = "0" Then
                MinP1dBLevel = CDbl(r.Item("P1dB dBm"))   '**** Used for corrcting fixed Sig Gen power
            End If

            '***** Set start value
            If r.Item("ID") = 0 Then
                MinFieldP1dB = CDbl(r.Item("E @P1dB"))
            End If

            '***** Find Maximum
            If CDbl(r.Item("E @P1dB")) > MaxFieldP1dB Then
                MaxFieldP1dB = CDbl(r.Item("E @P1dB"))
            End If

            '***** Find minimum
            If CDbl(r.Item("E @P1dB")) < MinFieldP1dB Then
                MinFieldP1dB = CDbl(r.Item("E @P1dB"))
            End If

            If CDbl(r.Item("P1dB dBm")) < MinP1dBLevel Then
                MinP1dBLevel = CDbl(r.Item("P1dB dBm"))
            End If
        Next

        ' Runs only when rows exist. The gain comes from the form-level Row, the last row built by
        ' Set or Open; Set gives every row the same amplifier gain.
        If D.Rows.Count <> 0 Then
            FixedGenLevel = CDbl(MinP1dBLevel - Row.Item("AmpGain dB"))
        End If

        For Each r As DataRow In D.Rows
            P1.Add(r.Item("Freq MHz"), r.Item("E @P1dB"))
            '****** The following data is needed to create the PA P1dB curve vs. frequency
            PA_P1DB.Add(r.Item("Freq MHz"), r.Item("P1dB dBm"))
            '****** Calculate field @ P1dB, frequency
            Dim FLD_P1dB As Double = 0.0
            Select Case radio_NumGain.Checked
                Case False
                    ' Field reached at each frequency when the generator stays at FixedGenLevel.
                    ' The amplifier output is FixedGenLevel plus gain minus cable loss, converted
                    ' to watts as in the P1dB formulas.
                    FLD_P1dB = CDbl(r.Item("Ant Gain Value") * 10 ^ ((FixedGenLevel + r.Item("AmpGain dB") - r.Item("Cable Loss dB") - 30) / 10))
                Case CalcWithNumGain = True
                    FLD_P1dB = (Math.Sqrt(((30 * r.Item("Ant Gain Value") * 10 ^ ((FixedGenLevel + r.Item("AmpGain dB") - r.Item("Cable Loss dB") - 30) / 10)))) / Val(cbo_Testdistance.Text))
            End Select

            PG.Add(r.Item("Freq MHz"), FLD_P1dB)
            ' SG_FixGen is the same list that was passed as SG and cleared above.
            SG_FixGen.Add(r.Item("Freq MHz"), FixedGenLevel)

            '***** Calculate Sig Gen level @ fixed E-field, frequency
            Dim SigGen_E As Double = 0.0
            Select Case radio_NumGain.Checked
                Case False
                    SigGen_E = -100
                Case CalcWithNumGain = True
                    ' Inverts the far-field relation for the fixed field, using twice the
                    ' mtxt_FixedFld value as E. P = (E·d)²/(30·G) watts, times 1000 gives mW,
                    ' 10·log10 gives dBm, then the amplifier gain is subtracted and the cable loss
                    ' added. For example, entry 3 gives E = 6, and with d = 3 m and G = 1, 324/30
                    ' = 10.8 W → 40.33 dBm. With 50 dB gain and 1 dB loss, the generator needs
                    ' -8.67 dBm. In field-per-watt mode every point gets -100.
                    SigGen_E = (10 * Math.Log10((((((Val(mtxt_FixedFld.Text) * 2) ^ 2) * Val(cbo_Testdistance.Text) ^ 2) / (30 * r.Item("Ant Gain Value"))) * 1000))) - r.Item("AmpGain dB") + r.Item("Cable Loss dB")
            End Select
            SF.Add(r.Item("Freq MHz"), SigGen_E)

            ' The fixed-field curve is a flat line at 1.9 times the entered value, the same figure
            ' shown in that chart's title.
            PF.Add(r.Item("Freq MHz"), (Val(mtxt_FixedFld.Text) * 1.9))

            '***** Set start value
            If r.Item("ID") = 0 Then
                Maxfield = r.Item("E @P1dB")
                Minfield = Maxfield
            End If

            '***** Find Maximum
            If r.Item("E @P1dB") > Maxfield Then
                Maxfield = r.Item("E @P1dB")
            End If

            '***** Find minimum
            If r.Item("E @P1dB") < Minfield Then
                Minfield = r.Item("E @P1dB")
            End If
        Next

        Debug.Print("")
        Debug.Print("Max field P1db :" & MaxFieldP1dB)
        Debug.Print("Min field P1db :" & MinFieldP1dB)
        Debug.Print("")

        '***** Update the Fixed field power level
        ValidateFixedField()
        PrepareGraphs()

        '***** Update Field @P1dB vs. FREQUENCY
        ZG_P1dBlevel.GraphPane.CurveList.Clear()
        ZG_P1dBlevel.Refresh()

        Dim GraphPoints As LineItem
        Dim GraphPoints1 As LineItem
        GraphPoints = ZG_P1dBlevel.GraphPane.AddCurve("Field in V/m", PP1dB, Color.Red, SymbolType.None)

        GraphPoints1 = ZG_P1dBlevel.GraphPane.AddCurve("Amplifier P1dB", PA_P1DB, Color.Blue, SymbolType.None)
        ZG_P1dBlevel.GraphPane.Y2Axis.IsVisible = True
        GraphPoints1.IsY2Axis = True

        ' AxisChange rescales the axes to the new data before the repaint.
        ZG_P1dBlevel.GraphPane.AxisChange()
        ZG_P1dBlevel.Refresh()

        '***** Update Field @Sig-gen power level FIXED vs. FREQUENCY
        '***** Update Sig-gen Power Level vs. FREQUENCY at fixed FIELD
        ZG_fixedSigGenlevel.GraphPane.CurveList.Clear()
        ZG_fixedSigGenlevel.Refresh()

        Dim GraphPointsG As LineItem, GraphPoints2 As LineItem
        GraphPointsG = ZG_fixedSigGenlevel.GraphPane.AddCurve("Field in V/m", PPFixedGen, Color.Red, SymbolType.None)
        GraphPoints2 = ZG_fixedSigGenlevel.GraphPane.AddCurve("SigGen dBm", SG_FixGen, Color.Blue, SymbolType.None)
        GraphPoints2.IsY2Axis = True
        ZG_fixedSigGenlevel.GraphPane.AxisChange()
        ZG_fixedSigGenlevel.Refresh()

        '***** Update fixed field @ P1dB vs. frequency
        ZG_fixedFieldlevel.GraphPane.CurveList.Clear()
        ZG_fixedFieldlevel.Refresh()
        Dim GraphPointsF As LineItem, GraphPointsF1 As LineItem
        GraphPointsF = ZG_fixedFieldlevel.GraphPane.AddCurve("Field in V/m", PF, Color.Red, SymbolType.None)
        GraphPointsF1 = ZG_fixedFieldlevel.GraphPane.AddCurve("SigGen dBm", SF, Color.Blue, SymbolType.None)
        GraphPointsF1.IsY2Axis = True
        ZG_fixedFieldlevel.GraphPane.AxisChange()
        ZG_fixedFieldlevel.Refresh()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets titles, font sizes and linear axes for the three charts. The X limits come from the
    ''' start and stop frequency boxes, so those must hold numbers or CDbl throws. The second and
    ''' third titles show FixedGenLevel and the fixed field entry as they are at the time of the
    ''' call.
    ''' </summary>
    Private Sub PrepareGraphs()
        ' Shared font size for titles, legends and axis labels.
        Dim TP As Integer = 15
        '----- Prepare the left-axis header Field in V/m for field strength at P1dB
        With ZG_P1dBlevel.GraphPane
            .XAxis.Type = AxisType.Linear
            .YAxis.Type = AxisType.Linear
            .XAxis.Scale.Min = CDbl(txt_StartFreq.Text)
            .XAxis.Scale.Max = CDbl(txt_StopFreq.Text)
            .Title.Text = "Field at P1dB output power compression"
            .Title.FontSpec.Size = CInt(TP)
            .Legend.FontSpec.Size = CInt(TP)
            .XAxis.Scale.FontSpec.Size = TP
            .XAxis.Title.FontSpec.Size = TP
            .YAxis.Title.FontSpec.Size = TP
            .Y2Axis.Title.FontSpec.Size = TP
            .XAxis.Title.Text = "MHz"
            .YAxis.Title.Text = "V/m"
            .Y2Axis.Title.Text = "P1dB dBm"
            .Y2Axis.IsVisible = True
        End With
        ZG_P1dBlevel.GraphPane.AxisChange()
        ZG_P1dBlevel.Refresh()


        '***** Prepare header
        With ZG_fixedSigGenlevel.GraphPane
            .XAxis.Type = AxisType.Linear
            .YAxis.Type = AxisType.Linear
            .XAxis.Scale.Min = CDbl(txt_StartFreq.Text)
            .XAxis.Scale.Max = CDbl(txt_StopFreq.Text)
            .Title.Text = "Field at fixed SigGen level of " & Format(FixedGenLevel, "0.00") & " dBm"
            .Title.FontSpec.Size = CInt(TP)
            .Legend.FontSpec.Size = CInt(TP)
            .XAxis.Scale.FontSpec.Size = TP
            .XAxis.Title.FontSpec.Size = TP
            .YAxis.Title.FontSpec.Size = TP
            .Y2Axis.Title.FontSpec.Size = TP
            .XAxis.Title.Text = "MHz"
            .YAxis.Title.Text = "V/m"
            .Y2Axis.IsVisible = True
            .Y2Axis.Title.Text = ("Sig gen dBm")

        End With
        ZG_fixedSigGenlevel.GraphPane.AxisChange()
        ZG_fixedSigGenlevel.Refresh()

        With ZG_fixedFieldlevel.GraphPane
            .XAxis.Type = AxisType.Linear
            .YAxis.Type = AxisType.Linear
            .XAxis.Scale.Min = CDbl(txt_StartFreq.Text)
            .XAxis.Scale.Max = CDbl(txt_StopFreq.Text)
            ' Uses Val, so non-numeric text shows .00 in the title instead of throwing.
            .Title.Text = "Fixed field level at " & Format(1.9 * Val(mtxt_FixedFld.Text), "#.00") & " V/m"
            .Title.FontSpec.Size = CInt(TP)
            .Legend.FontSpec.Size = CInt(TP)
            .XAxis.Scale.FontSpec.Size = TP
            .XAxis.Title.FontSpec.Size = TP
            .YAxis.Title.FontSpec.Size = TP
            .Y2Axis.Title.FontSpec.Size = TP
            .XAxis.Title.Text = "MHz"
            .YAxis.Title.Text = "V/m"
            .Y2Axis.IsVisible = True
            .Y2Axis.Title.Text = ("Sig gen dBm")
        End With
        ZG_fixedFieldlevel.GraphPane.AxisChange()
        ZG_fixedFieldlevel.Refresh()
    End Sub

    ''' <summary>
    ''' Returns the form to its input state. Set stays disabled until the test distance is changed
    ''' again, the point count and antenna mode become editable, and the rows are removed while the
    ''' columns remain. Redrawing an empty table clears all curves; FixedGenLevel keeps its last
    ''' value, because UpdateGraphPoints skips that step when there are no rows.
    ''' </summary>
    Private Sub btn_Reset_Click(sender As Object, e As EventArgs) Handles btn_Reset.Click
        btn_Set.Enabled = False
        SaveToolStripMenuItem.Enabled = False
        cbo_FreqPoints.Enabled = True
        grp_AntPerf.Enabled = True
        btn_Set.BackColor = SystemColors.Control
        Rad_ImmDataTable.clear()
        DGV.DataSource = Nothing
        DGV.Refresh()
        UpdateGraphPoints(Rad_ImmDataTable, PP1dB, PPFixedGen, PPFixedField, SG_FixGen, SG_FixFld)

    End Sub

    ''' <summary>
    ''' Places the About box 400 pixels right of and below the corner of the screen that holds the
    ''' active form.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Screen = Screen.FromControl(Form.ActiveForm)
        AboutBox.StartPosition = FormStartPosition.Manual
        AboutBox.Location = Screen.Bounds.Location + New Point(400, 400)
        AboutBox.Show()
    End Sub


    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        SaveToFile(Rad_ImmDataTable)
    End Sub

    Private Sub SaveToFile(D As DataTable)
        Dim CalcWithNumGain As Boolean = True
        Try
            Dim Stream As Stream = Nothing
            Dim saveFileDialog1 As New SaveFileDialog()
            Dim StreamOut As IO.StreamWriter = Nothing
            saveFileDialog1.Filter = "Immunity files (*.rfi)|*.rfi"
            saveFileDialog1.InitialDirectory = MyRootDirectory & "\WinRFCalc\supportfiles\RFimmunity\Radiated"
            Debug.Print(saveFileDialog1.InitialDirectory)
            If saveFileDialog1.ShowDialog() = DialogResult.OK Then

                ' OpenTextFileWriter opens the file in append mode, which also creates a missing
                ' file.
                StreamOut = My.Computer.FileSystem.OpenTextFileWriter(saveFileDialog1.FileName, True)
                Debug.Print(" f afdrukken " & saveFileDialog1.FileName)
                ' CheckPathExists is a dialog option that is on by default, not a test of the
                ' file, so this branch normally runs. The appending writer is closed, the file
                ' deleted and then reopened empty, so saving overwrites the file instead of
                ' appending to it.
                If saveFileDialog1.CheckPathExists = True Then
                    StreamOut.Close()

                    My.Computer.FileSystem.DeleteFile(saveFileDialog1.FileName)

                    StreamOut = My.Computer.FileSystem.OpenTextFileWriter(saveFileDialog1.FileName, True)
                End If
                '***** Save test settings first
                Dim StrLine As String = ""
                StrLine = cbo_Testdistance.Text
                StreamOut.WriteLine(StrLine)
                StrLine = cbo_FreqPoints.Text
                StreamOut.WriteLine(StrLine)
                ' 0 marks field-per-watt mode and 1 marks numerical gain; the loader maps them
                ' back to the radio buttons.
                Select Case radio_NumGain.Checked
                    Case = False
                        StrLine = "0"
                        StreamOut.WriteLine(StrLine)
                    Case = CalcWithNumGain
                        StrLine = "1"
                        StreamOut.WriteLine(StrLine)
                End Select
                StrLine = txt_StartFreq.Text
                StreamOut.WriteLine(StrLine)
                StrLine = txt_StopFreq.Text
                StreamOut.WriteLine(StrLine)

                '***** Save data to file
                For Each R As DataRow In D.Rows
                    ' Doubles become text in the current culture, so this layout relies on a point
                    ' as the decimal separator, the same requirement btn_Set_Click checks.
                    StrLine = R("Freq MHz") & "," &
                R("SigGen dBm") & "," &
                R("AmpGain dB") & "," &
                R("P1dB dBm") & "," &
                R("Cable Loss dB") & "," &
                R("Ant Gain Type") & "," &
                R("Ant Gain Value")
                    StreamOut.WriteLine(StrLine)
                    StrLine = ""
                Next
            End If
            If StreamOut IsNot Nothing Then StreamOut.Close()
        Catch Ex As Exception
            Dim Answer As DialogResult = MessageBox.Show("Error in SaveToFile procedure EN-61000-3", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''******************************************************************
    ''**** Procedure to open a file from the supportfiles folder
    ''******************************************************************
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        ' Ptr becomes each loaded row's ID, counting from 0 in file order.
        Dim Ptr As Integer = 0
        Dim CalcWithNumGain As Boolean = True

        Dim Filename As String = "", Line As String = ""

        '**** We are loading a file. First disable changed row detection
        LoadingFile = True
        ' CFU is refreshed here too, because RedoTable recomputes every field with it; this line
        ' divides the text directly, without Val.
        CFU = 1 / 10 ^ (mtxt_CFU.Text / 20)

        '***** Clear existing table data
        Rad_ImmDataTable.clear()
        DGV.DataSource = Nothing
        Using openFD As New OpenFileDialog()
            openFD.InitialDirectory = MyRootDirectory & "\WinRFCalc\supportfiles\RFimmunity\Radiated"
            openFD.Filter = "Immunity files (*.rfi)|*.rfi|All files (*.*)|*.*"
            openFD.RestoreDirectory = True

            If openFD.ShowDialog() = DialogResult.OK Then
                Filename = openFD.FileName
                Dim file As IO.StreamReader
                file = IO.File.OpenText(Filename)
                Try
                    '***** Fetch all data
                    Line = file.ReadLine
                    ' Setting the combo text can raise its selection handler; LoadingFile keeps
                    ' the distance handler from recalculating.
                    cbo_Testdistance.Text = Line
                    Line = file.ReadLine
                    cbo_FreqPoints.Text = Line
                    Line = file.ReadLine
                    ' Any value other than "0" or "1" keeps the default True, meaning numerical
                    ' gain.
                    Select Case Line
                        Case "0"
                            CalcWithNumGain = False
                        Case "1"
                            CalcWithNumGain = True
                    End Select
                    If CalcWithNumGain Then radio_NumGain.Checked = True Else radio_FieldPerWatt.Checked = True
                    Line = file.ReadLine
                    txt_StartFreq.Text = Line
                    Line = file.ReadLine
                    txt_StopFreq.Text = Line
                    Line = file.ReadLine
                    ' The first data line is read before the loop. If the file ends after the
                    ' settings, Line is Nothing, Split throws, and the Catch reports the error
                    ' with an empty table.
                    Dim X As String() = Line.Split(","c)

                    '***** Store the first row of data
                    Row = Rad_ImmDataTable.NewRow
                    Row("ID") = Ptr
                    ' The text fields are converted by the typed columns. A line with fewer than
                    ' seven fields throws an index error and stops the load there, keeping the
                    ' rows already added.
                    Row("Freq MHz") = X(0)
                    Row("SigGen dBm") = X(1)
                    Row("AmpGain dB") = X(2)

                    Row("P1dB dBm") = X(3)
                    MinP1dBLevel = CDbl(X(3))
                    Row("Cable Loss dB") = X(4)
                    Row("Ant Gain Type") = X(5)
                    Row("Ant Gain Value") = X(6)

                    Rad_ImmDataTable.Rows.Add(Row)
                    Ptr = Ptr + 1
                    Debug.Print(CStr(X.Length))
                    Debug.Print(Line)
                    Debug.Print(CStr(MinP1dBLevel))
                    ' Line <> Nothing treats Nothing as an empty string in VB, so blank lines are
                    ' skipped as well as the end of the file.
                    Do Until Line Is Nothing
                        Line = file.ReadLine

                        If Line <> Nothing Then
                            Debug.Print(Line)
                            X = Line.Split(","c)
                            Row = Rad_ImmDataTable.NewRow

                            Row("ID") = Ptr

                            '***** File-format changed after version 2.0.0.15
                            Row("Freq MHz") = X(0)
                            Row("SigGen dBm") = X(1)
                            Row("AmpGain dB") = X(2)
                            Row("P1dB dBm") = X(3)
                            If CDbl(X(3)) < MinP1dBLevel Then MinP1dBLevel = CDbl(X(3))
                            Row("Cable Loss dB") = X(4)
                            Row("Ant Gain Type") = X(5)
                            Row("Ant Gain Value") = X(6)
                            Rad_ImmDataTable.Rows.Add(Row)
                            Ptr = Ptr + 1

                        End If
                    Loop
                    Debug.Print(("RIJEN " & Rad_ImmDataTable.rows.count))
                    Debug.Print(CStr(MinP1dBLevel))
                    ' Binding must come before RedoTable, which reads and writes through the grid
                    ' rows.
                    DGV.DataSource = Rad_ImmDataTable
                    DGV.Refresh()

                    '***** Redo the table, recalculate E @ P1dB levels
                    RedoTable()

                    '**** We are loading a file. Enabled changed row detection again
                    LoadingFile = False
                Catch ex As Exception
                    MessageBox.Show("Error in OpenToolStripMenuItem procedure", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    file.Close()
                End Try
            End If

        End Using
        ' Cleared again here, because the Catch and the cancel path do not reach the reset inside
        ' the Try.
        LoadingFile = False
        ' FileClose with no arguments closes files opened through the VB FileOpen functions; the
        ' StreamReader was already closed in Finally.
        FileClose()
        SaveToolStripMenuItem.Enabled = True

        ' The antenna mode group stays locked, as after Set, because the loaded values belong to
        ' the mode read from the file.
        grp_AntPerf.Enabled = False
    End Sub

    Private Sub RedoTable()
        Dim CalcWithNumGain As Boolean = True

        '************************************************************
        '*** Procedure prepares and redoes the entire table after 
        '*** a load
        '*************************************************************
        Dim R As DataRowView
        Dim Ptr As Integer = 0

        MaxFieldP1dB = 0.0
        MinFieldP1dB = 0.0


        '***** Calculate field strength per point at P1dB
        For Ptr = 0 To DGV.Rows.Count - 2
            R = DirectCast(DGV.Rows(Ptr).DataBoundItem, DataRowView)
            Dim Field1dB As Double = 0.0
            Select Case radio_NumGain.Checked
                Case False
                    Field1dB = CDbl(Format(DGV.Rows(Ptr).Cells("Ant Gain Value").Value * 10 ^ ((DGV.Rows(Ptr).Cells("P1dB dBm").Value - DGV.Rows(Ptr).Cells("Cable Loss dB").Value - 30) / 10) * CFU, "#.00"))
                    If Ptr = 0 Then MinFieldP1dB = Field1dB
                    If Field1dB > MaxFieldP1dB Then
                        MaxFieldP1dB = Field1dB
                    End If
                    If Field1dB < MinFieldP1dB Then
                        MinFieldP1dB = Field1dB
                    End If
                    ' Writing the cell pushes the value into the bound table row.
                    DGV.Rows(Ptr).Cells("E @P1dB").Value = Field1dB

                Case CalcWithNumGain = True
                    Field1dB = CDbl(Format((Math.Sqrt(((30 * DGV.Rows(Ptr).Cells("Ant Gain Value").Value * 10 ^ ((DGV.Rows(Ptr).Cells("P1dB dBm").Value - DGV.Rows(Ptr).Cells("Cable Loss dB").Value - 30) / 10)))) / Val(cbo_Testdistance.Text)) * CFU, "#.00"))

                    If Ptr = 0 Then MinFieldP1dB = Field1dB
                    If Field1dB > MaxFieldP1dB Then
                        MaxFieldP1dB = Field1dB
                    End If
                    If Field1dB < MinFieldP1dB Then
                        MinFieldP1dB = Field1dB
                    End If
                    DGV.Rows(Ptr).Cells("E @P1dB").Value = Field1dB
            End Select
        Next

        Debug.Print("")
        Debug.Print("Max field P1db :" & MaxFieldP1dB)
        Debug.Print("Min field P1db :" & MinFieldP1dB)
        Debug.Print("")
        UpdateGraphPoints(Rad_ImmDataTable, PP1dB, PPFixedGen, PPFixedField, SG_FixGen, SG_FixFld)
    End Sub

    ''' <summary>
    ''' Shows the diagram form 400 pixels right of and below the corner of the active form's screen.
    ''' </summary>
    Private Sub ShowDiagramToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowDiagramToolStripMenuItem.Click
        Screen = Screen.FromControl(Form.ActiveForm)
        Clc_RIimmDiagram.StartPosition = FormStartPosition.Manual
        Clc_RIimmDiagram.Location = Screen.Bounds.Location + New Point(400, 400)
        Clc_RIimmDiagram.Show()
    End Sub


    ''' <summary>
    ''' Despite its name, this handler runs on Validated, after focus leaves the box.
    ''' </summary>
    Private Sub mtxt_FixedFld_TextChanged(sender As Object, e As EventArgs) Handles mtxt_FixedFld.Validated
        ValidateFixedField()
    End Sub

    ''' <summary>
    ''' Only scales the entry and writes it to the debug output; CDbl throws on text that is not a
    ''' number.
    ''' </summary>
    Private Sub ValidateFixedField()
        Dim Fld As Double = CDbl(mtxt_FixedFld.Text) * 1.905460717963247

        Debug.Print("")
        Debug.Print(CStr(Fld))
        Debug.Print("")

    End Sub


    ''' <summary>
    ''' Shows a busy cursor, sets the shared WebURI, then opens the WebSite form 50 pixels from the
    ''' corner of the active screen.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        Screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = Screen.Bounds.Location + New Point(50, 50)
        Dim url = "https://feedback.example/Contact/"
        WebURI = New Uri(url)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        PDFviewerfile = PDFfilepath & "WinRFCalc_Appnote_Radiated_Immunity.pdf"
        '***** Load the data-sheet
        Clc_DatasheetViewer.Show()
    End Sub

    ''' <summary>
    ''' Double-clicking a chart toggles it between filling the form in front of the other controls
    ''' and its designed layout; only the Pro edition allows this.
    ''' </summary>
    Private Sub ZG_P1dBlevel_Load(sender As Object, e As EventArgs) Handles ZG_P1dBlevel.DoubleClick
        If ProVersion = False Then Exit Sub
        Select Case ZG_P1dBlevel.Dock
            Case DockStyle.None
                ZG_P1dBlevel.BringToFront()
                ZG_P1dBlevel.Dock = DockStyle.Fill
            Case DockStyle.Fill
                ZG_P1dBlevel.BringToFront()
                ZG_P1dBlevel.Dock = DockStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Same toggle for the fixed generator level chart.
    ''' </summary>
    Private Sub ZG_fixedSigGenlevel_Load(sender As Object, e As EventArgs) Handles ZG_fixedSigGenlevel.DoubleClick
        If ProVersion = False Then Exit Sub
        Select Case ZG_fixedSigGenlevel.Dock
            Case DockStyle.None
                ZG_fixedSigGenlevel.BringToFront()
                ZG_fixedSigGenlevel.Dock = DockStyle.Fill
            Case DockStyle.Fill
                ZG_fixedSigGenlevel.BringToFront()
                ZG_fixedSigGenlevel.Dock = DockStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Same toggle for the fixed field level chart.
    ''' </summary>
    Private Sub ZG_fixedFieldlevel_Load(sender As Object, e As EventArgs) Handles ZG_fixedFieldlevel.DoubleClick
        If ProVersion = False Then Exit Sub
        Select Case ZG_fixedFieldlevel.Dock
            Case DockStyle.None
                ZG_fixedFieldlevel.BringToFront()
                ZG_fixedFieldlevel.Dock = DockStyle.Fill
            Case DockStyle.Fill
                ZG_fixedFieldlevel.BringToFront()
                ZG_fixedFieldlevel.Dock = DockStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Toggles whether the form stays above other windows and mirrors the state in the menu check
    ''' mark.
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
