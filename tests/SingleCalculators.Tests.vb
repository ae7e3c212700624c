''' <summary>The calculators the main window opens with one button each.</summary>
Public Class SingleCalculatorsTests
    Implements IDisposable

    <Fact>
    Public Sub ComplexNumbersAddAndTheOtherOperations()
        ProVersion = True
        Dim F = Opened(New Clc_Complex_Calculations)
        F.btn_Add.PerformClick()
        ' (14 + 5j) + (22 + 4j) = 36 + 9j.
        Assert.Equal("36", F.txt_ResultReal.Text)
        Assert.Equal("9", F.txt_ResultImag.Text)
        F.txt_RealA.Text = "3" : F.txt_ImagA.Text = "4"
        F.txt_RealB.Text = "1" : F.txt_ImagB.Text = "-1"
        F.btn_Add.PerformClick()
        ' |3 + 4j| = 5 at 53.13 degrees; the sum is 4 + 3j.
        Assert.Equal("5.00", F.txt_MagnA.Text)
        Assert.StartsWith("53.13", F.txt_AngleA.Text)
        Assert.Equal("4", F.txt_ResultReal.Text)
        Assert.Equal("3", F.txt_ResultImag.Text)
        ' The angle of a + bj is Atan2(b, a): 3 - 4j at -53.13, -5j at -90, the sum 3 - 9j at -71.57.
        F.txt_ImagA.Text = "-4" : F.txt_RealB.Text = "0" : F.txt_ImagB.Text = "-5"
        F.btn_Add.PerformClick()
        Assert.Equal({"-53.13", "-90.00", "-71.57"}, {F.txt_AngleA.Text.Substring(0, 6), F.txt_AngleB.Text.Substring(0, 6), F.txt_AngleR.Text.Substring(0, 6)})
        ' The exponential form gives the same angle in radians: -3 + 4j at i2.21, the sum -3 - 1j at i-2.82.
        F.txt_RealA.Text = "-3" : F.txt_ImagA.Text = "4"
        F.btn_Add.PerformClick()
        Assert.Equal({"i2.21", "i-2.82"}, {F.txt_AngleAexp.Text, F.txt_AngleRexp.Text})
        ' Subtract fills the exponential and polar magnitudes too: (-3 + 4j) - (0 - 5j) = -3 + 9j, 9.49.
        F.btn_Subtract.PerformClick()
        Assert.Equal({"9.49", "9.49"}, {F.txt_MagnRexp.Text, F.txt_PolarRealR.Text})
        ' An empty entry leaves the results as they were.
        F.txt_RealB.Text = ""
        F.btn_Multiply.PerformClick()
        Assert.Equal("9.49", F.txt_MagnR.Text)
    End Sub

    <Fact>
    Public Sub TheComplexHelpOpensFromItsMenu()
        Dim F = Opened(New Clc_Complex_Calculations)
        F.Activate()
        Application.DoEvents()
        F.HelpToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.True(Application.OpenForms.OfType(Of Clc_Complex_help)().Single().Visible)
    End Sub

    <Fact>
    Public Sub DecimalToBinaryOctalHex()
        ProVersion = False
        Dim F = Opened(New Clc_DBOH)
        F.txt_Decimal_Input.Text = "100"
        Assert.Equal("1100100", F.txt_Binary.Text)
        Assert.Equal("144", F.txt_Octal.Text)
        Assert.Equal("64", F.txt_Hexadecimal.Text)
        ' The free edition converts four digits at most and keeps the last result.
        F.txt_Decimal_Input.Text = "12345"
        Assert.Equal("64", F.txt_Hexadecimal.Text)
    End Sub

    <Fact>
    Public Sub ConductorImpedance()
        Dim F = Opened(New Clc_TransmissionLines)
        ' 138 log(D/d) in air: D/d = 10 gives 138 ohm, D/d = 100 gives 276 ohm.
        Assert.Equal("138.00", F.txt_A2_Z.Text)
        F.ud_A2_Distance.Value = 100
        Assert.Equal("276.00", F.txt_A2_Z.Text)
        ' B1, wire in a trough: 138 log(4W tanh(pi D/W) / (pi d)), W 20, D 10: d 1 gives 188.84, d 2 gives 147.29.
        Assert.Equal("188.84", F.txt_B1_Z.Text)
        F.ud_B1_Diam.Value = 2
        Assert.Equal("147.29", F.txt_B1_Z.Text)
        ' B2: 138 log(D/d) / sqrt(er), D/d 3.5 in er 2.25 gives 50.05.
        F.ud_B2_Distance.Value = 3.5D : F.ud_Permitivity.Value = 2.25D
        Assert.Equal("50.05", F.txt_B2_Z.Text)
    End Sub

    <Fact>
    Public Sub AZeroDiameterResetsTheConductor()
        Dim F = Opened(New Clc_TransmissionLines)
        F.ud_A2_Diam.Value = 0
        Assert.Equal(0.1D, F.ud_A2_Diam.Value)
        Assert.Equal(0.1D, F.ud_A2_Distance.Value)
        Assert.Equal("0.00", F.txt_A2_Z.Text)
    End Sub

    <Fact>
    Public Sub SliderToolsConvertPowerAndLevel()
        Dim F = Opened(New Clc_SliderTools)
        ' 100 mW = 50 dBuW = -10 dBW.
        Assert.Equal("50.0", F.txt_dBuW.Text)
        Assert.Equal("-10.0", F.txt_dBW.Text)
        ' 0 dBm = 1 mW = 223607 uV = 107 dBuV at 50 ohm.
        F.cbo_Power.SelectedIndex = 4
        Assert.Equal("1.0", F.txt_mW.Text)
        Assert.Equal("223606.8", F.txt_uV.Text)
        Assert.Equal("107.0", F.txt_dBuV.Text)
        Assert.Equal("-13.0", F.txt_dBV.Text)
        ' At 75 ohm: 0.2739 V, 108.8 dBuV.
        F.cbo_Impedance.SelectedIndex = 1
        Assert.Equal("108.8", F.txt_dBuV.Text)
        ' 100 W = 50 dBm = 86.6 V at 75 ohm.
        F.cbo_Power.SelectedIndex = 2
        Assert.Equal("50.0", F.txt_dBmW.Text)
        Assert.Equal("86.6", F.txt_V.Text)
        ' I = sqrt(P / Z), for every unit and after every change: 100 W at 75 ohm is 1154.7 mA,
        ' 300 W is 2.0 A; 100 mW at 50 ohm is 44.7 mA, 93.0 dBuA; 0 dBm at 75 ohm is 3651.5 uA.
        Assert.Equal("1154.7", F.txt_mA.Text)
        ScrollTo(F.hscrl_Power, 300)
        Assert.Equal("2.0", F.txt_A.Text)
        Dim G = Opened(New Clc_SliderTools)
        Assert.Equal({"44721.4", "44.7", "93.0", "-27.0"}, {G.txt_uA.Text, G.txt_mA.Text, G.txt_dBuA.Text, G.txt_dBA.Text})
        G.cbo_Power.SelectedIndex = 4
        G.cbo_Impedance.SelectedIndex = 1
        Assert.Equal("3651.5", G.txt_uA.Text)
        ' The impedance slider at 100 ohm: 0 dBm is 316227.8 uV and 3162.3 uA.
        ScrollTo(G.hscrl_Impedance, 100)
        Assert.Equal({"316227.8", "3162.3"}, {G.txt_uV.Text, G.txt_uA.Text})
    End Sub

    <Fact>
    Public Sub InfoSheetsListThePdfFiles()
        Dim Saved As String = PDFfilepath
        PDFfilepath = IO.Path.Combine(IO.Path.GetTempPath(), "WinRFCalcSheets" & Guid.NewGuid.ToString("N")) & IO.Path.DirectorySeparatorChar
        Try
            Dim Empty = Opened(New Clc_InfoSheets)
            Assert.Equal(0, Empty.lst_Sheets.Items.Count)
            Assert.StartsWith("No info sheets found", Empty.lbl_Info.Text)
            Empty.Close()

            IO.Directory.CreateDirectory(PDFfilepath)
            IO.File.WriteAllText(PDFfilepath & "Sheet.pdf", "%PDF-1.4")
            IO.File.WriteAllText(PDFfilepath & "Notes.txt", "")
            Dim F = Opened(New Clc_InfoSheets)
            Assert.Equal({"Sheet.pdf"}, F.lst_Sheets.Items.Cast(Of String))
            F.lst_Sheets.SelectedIndex = 0
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(F.lst_Sheets, {EventArgs.Empty})
            Application.DoEvents()
            Assert.Equal(PDFfilepath & "Sheet.pdf", PDFviewerfile)
            Assert.Single(Application.OpenForms.OfType(Of Clc_DatasheetViewer)())
        Finally
            CloseAll()
            If IO.Directory.Exists(PDFfilepath) Then IO.Directory.Delete(PDFfilepath, True)
            PDFfilepath = Saved
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ProVersion = False
        CloseAll()
    End Sub
End Class
