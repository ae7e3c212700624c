Public Class EMCTests
    Implements IDisposable

    <Fact>
    Public Sub TheTEMcellGivesTheFieldForThePowerAndThePowerForTheField()
        Dim F = OpenBy(Of Clc_TEMcell)(Opened(New Clc_SWB_EMC).btn_TEMcell)
        F.ud_Power.Value = 1 : F.ud_Impedance.Value = 50 : F.ud_Height.Value = 0.1D
        Assert.Equal("70.71", F.txt_Efield.Text)
        Assert.Equal("30.00", F.txt_PowerdBm.Text)
        F.ud_Efield.Value = 10
        Assert.Equal("0.020", F.txt_ReqPower.Text)
        Assert.Equal("13.01", F.txt_ReqPowerdBm.Text)
    End Sub

    <Fact>
    Public Sub TheModulationIndexGivesTheExtraP1dBPower()
        Dim F = OpenBy(Of Clc_ModulationIndex)(Opened(New Clc_SWB_EMC).txt_ModIdx)
        F.ud_ModIndex.Value = 80
        Assert.Equal("5.11", F.txt_AddP1dB.Text)
    End Sub

    <Fact>
    Public Sub TheRFexposureGivesPowerDensityFieldAndSAR()
        Dim F = OpenBy(Of Clc_RFexposure)(Opened(New Clc_SWB_EMC).btn_RFexposure)
        F.ud_Power.Value = 100 : F.ud_Gain.Value = 0 : F.ud_Distance.Value = 1
        F.ud_Conductivity.Value = 0.5D : F.ud_Density.Value = 1000
        Assert.Equal("7.958", F.txt_PowerDensity.Text)
        Assert.Equal("54.77", F.txt_Efield.Text)
        Assert.Equal("1.500", F.txt_SAR.Text)
    End Sub

    <Fact>
    Public Sub TheStriplineGivesTheFieldBehindItsMatchingAttenuatorAndFlagsTooLittleAttenuation()
        Dim F = OpenBy(Of Clc_StripLine)(Opened(New Clc_SWB_EMC).btn_Stripline)
        ' 50 to 75 Ohm needs at least 5.72 dB. A 10 dB pad (R1 77.1, R2 87.1, R3 207.4 Ohm) into 75 Ohm: 1 W gives 2.739 V on the strip, 6.847 V/m over 40 cm.
        Assert.Equal("5.7", F.txt_AttMin.Text)
        Assert.Equal("2.739", F.txt_Vstrip_rms.Text)
        Assert.Equal("6.847", F.txt_FieldStrength.Text)
        ClickOn(F.lbl_ShowTEMAtt)
        Assert.Equal("77.1 Ohm", Application.OpenForms.OfType(Of Clc_TEM_Attenuator).Single.lbl_R1.Text)
        F.ud_Att.Value = 3
        Assert.Equal(Color.Red, F.txt_AttMin.BackColor)
    End Sub

    <Fact>
    Public Sub TheConductedImmunityFormGivesThePeakCurrentOfTheModulationAndSetsUpForProbesOrManualEntry()
        Dim F = OpenBy(Of Clc_RFimmunity_Conducted)(Opened(New Clc_SWB_EMC).btn_ConductedImm)
        Assert.Equal("5.11", F.mtxt_AMpeakCurrentdB.Text)
        Assert.Equal("180", F.mtxt_AMPeakCurrentmA.Text)
        F.txt_ModDepth.Text = "30"
        Assert.Equal("2.28", F.mtxt_AMpeakCurrentdB.Text)
        Assert.Equal("130", F.mtxt_AMPeakCurrentmA.Text)
        ' Predefined probes replace manual entry: Set and Reset go, the probe list comes.
        F.radio_PreDefined.Checked = True
        Assert.False(F.btn_Set.Enabled)
        Assert.True(F.cbo_Probes.Enabled)
        ' Two probes' calibration files: points, start and stop MHz, then MHz,injection loss dB.
        Dim Dir As String = MyRootDirectory & "\WinRFCalc\Supportfiles\Instrumentation\CalFiles\"
        IO.Directory.CreateDirectory(Dir)
        IO.File.WriteAllLines(Dir & "F-120-6A.txt", {"5", "2", "400", "2,10", "100,11", "201,12", "300,13", "400,14"})
        IO.File.WriteAllLines(Dir & "F-120-7B.txt", {"2", "10", "230", "10,20", "230,25"})
        ' 10 m of cable at 1 and 10 dB/100m: the cable loss runs from 0.1 dB at 2 MHz to 1 dB at 400 MHz.
        Answering({"10", "1", "10"}, Sub() F.cbo_Probes.SelectedIndex = 0)
        Application.DoEvents()
        Assert.Equal({69.2, 91.6, 121.6, 161.0, 213.8}, Values(F.DGV, "P1dB"))
        ' The next probe's table replaces the first in the grid, every row of it. 20 m at 2 and
        ' 8 dB/100m: 0.4 dB at the file's start of 10 MHz to 1.6 dB at 230 MHz.
        Answering({"20", "2", "8"}, Sub() F.cbo_Probes.SelectedIndex = 1)
        Application.DoEvents()
        Assert.Equal({741.2, 3089.9}, Values(F.DGV, "P1dB"))
        IO.File.Delete(Dir & "F-120-6A.txt")
        IO.File.Delete(Dir & "F-120-7B.txt")
        Opened(F).ShowDiagramToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Clc_CIimmDiagram).Single.Visible)
    End Sub

    <Fact>
    Public Sub TheRadiatedImmunityFormOpensReadyForDataEntryAndShowsItsDiagram()
        Dim F = OpenBy(Of Clc_RFimmunity_Radiated)(Opened(New Clc_SWB_EMC).btn_RadiatedImm)
        ' The free edition offers 5 points at 1 m; choosing the distance enables Set.
        Assert.Equal("1", F.cbo_Testdistance.Text)
        Assert.True(F.btn_Set.Enabled)
        Opened(F).ShowDiagramToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Clc_RIimmDiagram).Single.Visible)
    End Sub

    <Fact>
    Public Sub SetFillsBothImmunityTablesAndTheirGraphs()
        ProVersion = True
        Try
            Dim R = OpenBy(Of Clc_RFimmunity_Radiated)(Opened(New Clc_SWB_EMC).btn_RadiatedImm)
            ' 2 points, 80 and 1000 MHz; 100 m of cable at 1 and 2 dB/100m; 50 dB gain; P1dB 47 and 46 dBm, gain 2 at 1 m.
            Answering({"80", "1000", "100", "1", "2", "50", "47", "2", "46", "2"}, Sub() R.btn_Set.PerformClick())
            Application.DoEvents()
            Assert.Equal({34.6, 27.48}, Values(R.DGV, "E @P1dB"))
            Assert.Equal(2, R.ZG_P1dBlevel.GraphPane.CurveList(0).Points.Count)
            Dim C = OpenBy(Of Clc_RFimmunity_Conducted)(Opened(New Clc_SWB_EMC).btn_ConductedImm)
            ' 2 points, 80 and 400 MHz; 10 m of cable at 10 and 20 dB/100m; 50 dB gain; 10 dB injection loss: 180 mA into 50 Ohm.
            Answering({"80", "400", "10", "10", "20", "50", "10", "10"}, Sub() C.btn_Set.PerformClick())
            Application.DoEvents()
            Assert.Equal({163.16, 205.4}, Values(C.DGV, "P1dB"))
            Assert.Equal(2, C.ZG_BCI_atP1dB.GraphPane.CurveList(0).Points.Count)
            ' A second Set on the same forms shows every row of the new table.
            Answering({"80", "400", "10", "10", "20", "50", "10", "10"}, Sub() C.btn_Set.PerformClick())
            Application.DoEvents()
            Assert.Equal({163.16, 205.4}, Values(C.DGV, "P1dB"))
            ' Edit > Cable loss Fstart, answered or cancelled, and Fstop cancelled keep a table of two rows.
            Answering({"20"}, Sub() C.CableLossFstartToolStripMenuItem.PerformClick())
            Cancelling(Sub() C.CableLossFstartToolStripMenuItem.PerformClick())
            Cancelling(Sub() C.CableLossFstapToolStripMenuItem.PerformClick())
            Assert.Equal({163.16, 205.4}, Values(C.DGV, "P1dB"))
            ' On ten rows it blanks the sixth row's cable loss, and only that.
            C.cbo_FreqPoints.SelectedIndex = 2
            Answering({"80", "400", "10", "10", "20", "50"}.Concat(Enumerable.Repeat("10", 10)).ToArray(), Sub() C.btn_Set.PerformClick())
            Answering({"20"}, Sub() C.CableLossFstartToolStripMenuItem.PerformClick())
            Assert.Equal(DBNull.Value, C.DGV.Rows(5).Cells("Cable Loss dB").Value)
            Assert.Equal(9, C.DGV.Rows.Cast(Of DataGridViewRow).Count(Function(Row) Not Row.IsNewRow AndAlso Not IsDBNull(Row.Cells("Cable Loss dB").Value)))
            ' After Reset, choosing 3 m enables Set again: a third of the field at 1 m.
            R.btn_Reset.PerformClick()
            R.cbo_Testdistance.SelectedIndex = 1
            Answering({"80", "1000", "100", "1", "2", "50", "47", "2", "46", "2"}, Sub() R.btn_Set.PerformClick())
            Application.DoEvents()
            Assert.Equal({11.53, 9.16}, Values(R.DGV, "E @P1dB"))
            ' The setup saved and opened again on the same form fills its grid and graph.
            Dim Setup As String = IO.Path.GetTempFileName() & ".rfi"
            ChoosingFile(Setup, Sub() Opened(R).SaveToolStripMenuItem.PerformClick())
            ChoosingFile(Setup, Sub() Opened(R).OpenToolStripMenuItem.PerformClick())
            Application.DoEvents()
            Assert.Equal({11.53, 9.16}, Values(R.DGV, "E @P1dB"))
            Assert.Equal(2, R.ZG_P1dBlevel.GraphPane.CurveList(0).Points.Count)
            ' Antennas given in V/m per watt, 10 V/m for 1 W at both points, keep that mode through a save and an open.
            R.btn_Reset.PerformClick()
            R.radio_FieldPerWatt.Checked = True
            R.cbo_Testdistance.SelectedIndex = 0
            Answering({"80", "1000", "100", "1", "2", "50", "47", "10", "1", "46", "10", "1"}, Sub() R.btn_Set.PerformClick())
            Application.DoEvents()
            Assert.Equal({281.84, 177.83}, Values(R.DGV, "E @P1dB"))
            Setup = IO.Path.GetTempFileName() & ".rfi"
            ChoosingFile(Setup, Sub() Opened(R).SaveToolStripMenuItem.PerformClick())
            ChoosingFile(Setup, Sub() Opened(R).OpenToolStripMenuItem.PerformClick())
            Application.DoEvents()
            Assert.True(R.radio_FieldPerWatt.Checked)
            Assert.Equal({281.84, 177.83}, Values(R.DGV, "E @P1dB"))
        Finally
            ProVersion = False
        End Try
    End Sub

    <Fact>
    Public Sub TheDatasheetViewerShowsAnExistingFileAndReloadsWhenShownWithAnother()
        Dim Pdf As String = IO.Path.GetTempFileName()
        Dim V = Global.WinRFCalc.My.MyProject.Forms.Clc_DatasheetViewer
        PDFviewerfile = Pdf
        V.Show()
        Assert.Equal(New Uri(Pdf), V.WebView21.Source)
        PDFviewerfile = Pdf & ".missing.pdf"
        V.Show()
        Assert.Equal("File not found: " & PDFviewerfile, V.Text)
        IO.File.Delete(Pdf)
    End Sub

    <Fact>
    Public Sub TheHIRFdesignListsTheBandsOfItsFieldSpecificationAndZoomsToOne()
        ' The specification files an installation brings, here with one CW band of 200 V/m.
        Dim Dir As String = MyRootDirectory & "\WinRFCalc\Supportfiles\HIRF\"
        IO.Directory.CreateDirectory(Dir)
        IO.File.WriteAllText(Dir & "hirf_specs.txt", "MIL-STD-464,C,10,100,200,-" & vbCrLf)
        IO.File.WriteAllText(Dir & "area_cw.txt", "AREA,10,100,1" & vbCrLf)
        IO.File.WriteAllText(Dir & "area_pulsed.txt", "AREA,10,100,1" & vbCrLf)
        Dim SWB = Opened(New Clc_SWB_EMC)
        SWB.btn_HIRF.Visible = True                                 'hidden in the switchboard
        Dim F = OpenBy(Of Design_HIRF)(SWB.btn_HIRF)
        Assert.Equal({"ALL", "10-100"}, F.lb_FreqBands.Items.Cast(Of String))
        F.lb_FreqBands.SelectedIndex = 1
        ClickOn(F.lb_FreqBands)
        Assert.Equal(10D, F.ud_GrphFstart.Value)
        Assert.Equal(100D, F.ud_GrphFstop.Value)
        ' Another standard shows its own range.
        F.cbo_Std.SelectedIndex = 2
        Assert.Equal(100D, F.ud_GrphFstart.Value)
        Assert.Equal(18000D, F.ud_GrphFstop.Value)
        F.cbo_Std.SelectedIndex = 0
        ' The CW system data, as a loaded file leaves it, in its table (the menu opens after a load).
        HIRFcw = {New AmpAnt With {.FreqMHz = 100, .PNet = 50, .GdBiBoreSight = 10, .Beam_3dB = 60}}
        F.CWToolStripMenuItem.Enabled = True
        Opened(F).CWToolStripMenuItem.PerformClick()
        Dim D = Application.OpenForms.OfType(Of Clc_seeHIRFdata).Single.DGV
        Assert.Equal("50", D.Rows(0).Cells("Net ant power").Value)
    End Sub

    <Fact>
    Public Sub TheDebugButtonsShowOnlyInDebugAndOpenRI2023()
        Assert.False(Opened(New Clc_SWB_EMC).btn_RI2023.Visible)
        SystemDebug = True
        Try
            Dim F = OpenBy(Of RI_2023)(Opened(New Clc_SWB_EMC).btn_RI2023)
            Assert.True(F.Visible)
        Finally
            SystemDebug = False
        End Try
    End Sub

    ''' <summary>The values a grid shows in the column, its new-row line left out.</summary>
    Private Function Values(DGV As DataGridView, Column As String) As Double()
        Return DGV.Rows.Cast(Of DataGridViewRow).Where(Function(Row) Not Row.IsNewRow).Select(Function(Row) CDbl(Row.Cells(Column).Value)).ToArray()
    End Function

    ''' <summary>Clicks a control that has no PerformClick (a label, a list), as a user does.</summary>
    Private Sub ClickOn(C As Control)
        Opened(C.FindForm())
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class
