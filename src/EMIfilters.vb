''' <summary>
''' Simulates a series-inductor, shunt-capacitor network feeding a resistor R and plots its response
''' over a logarithmic frequency sweep. On load, the form picks default unit indices and then calls
''' PrepareGraphs, which reads the frequency boxes to set fixed axis ranges. The Calculate button
''' repeats PrepareGraphs and, in LC mode, runs Calc_LCfilter2. That routine converts the inputs to
''' SI units, fills the shared point lists and replaces the curves. cbo_SecondAxis chooses whether
''' the right-hand curve shows the input impedance magnitude or the VSWR.
''' </summary>
Public Class EMIfilters
    Private TT As New TextTools
    ''' <summary>
    ''' Component values in SI units (farads, henries, ohms), written by Calc_LCfilter2 after unit
    ''' conversion.
    ''' </summary>
    Private C1, C2, L1, L2, R As Double
    Private Zin As Double
    Private RealS11 As Double
    Private ImagS11 As Double
    Private RealS21 As Double
    Private ImagS21 As Double
    ''' <summary>
    ''' Sweep limits in Hz, converted from the text boxes using the kHz or MHz multipliers.
    ''' </summary>
    Private Fstart, Fstop As Double
    Private AttFactor As Double

    ''' <summary>
    ''' Point lists reused on every calculation; Calc_LCfilter2 clears them before each sweep so
    ''' results do not accumulate.
    ''' </summary>
    Private PP_Amp As New ZedGraph.PointPairList
    Private PP_Pha As New ZedGraph.PointPairList
    Private PP_Zin As New ZedGraph.PointPairList
    Private PP_VSWR As New ZedGraph.PointPairList
    ''' <summary>
    ''' InitializeComponent runs only when the form has no controls yet, so calling this on a form
    ''' that is already built does not create its controls twice.
    ''' </summary>
    Sub SetIcon()
        If Me.Controls.Count = 0 Then InitializeComponent()
        'Icona della finestra
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub EMIfilters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(Globals.IconFile)
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)



        radio_LC.Checked = True
        txt_C2.Enabled = False
        cbo_C2.Enabled = False
        txt_L2.Enabled = False
        cbo_L2.Enabled = False

        ' These indices must be set before PrepareGraphs runs, because it reads SelectedIndex; at
        ' -1 no Case matches and the axis limits stay unset.
        cbo_Fstart.SelectedIndex = 1
        cbo_Fstop.SelectedIndex = 1
        cbo_C1.SelectedIndex = 1
        cbo_C2.SelectedIndex = 1
        cbo_L1.SelectedIndex = 1
        cbo_L2.SelectedIndex = 1
        cbo_R.SelectedIndex = 0 'Ohm
        cbo_SecondAxis.SelectedIndex = 0

        PrepareGraphs()

    End Sub

    Private Sub PrepareGraphs()
        Dim FontSize As Integer = 15

        With ZG_Amplitude_Phase.GraphPane

            .XAxis.Type = ZedGraph.AxisType.Log
            .YAxis.Type = ZedGraph.AxisType.Linear
            .Y2Axis.Type = ZedGraph.AxisType.Linear
            ' The right axis range is fixed rather than automatic: 0 to 1000 for Ohm, 0 to 20 for
            ' VSWR.
            Select Case cbo_SecondAxis.SelectedIndex
                Case 0
                    .Y2Axis.Scale.Min = 0
                    .Y2Axis.Scale.Max = 1000
                    .Y2Axis.Title.Text = "Ohm"
                Case 1
                    .Y2Axis.Scale.Min = 0
                    .Y2Axis.Scale.Max = 20
                    .Y2Axis.Title.Text = "VSWR"
            End Select

            ' The dB axis is pinned from -80 to 0, so points above 0 dB or below -80 dB fall
            ' outside the visible range.
            .YAxis.Scale.Max = 0
            .YAxis.Scale.Min = -80

            ' CDbl throws InvalidCastException on non-numeric text, and the exception propagates
            ' to the caller.
            Select Case cbo_Fstart.SelectedIndex
                Case 0
                    .XAxis.Scale.Min = CDbl(txt_Fstart.Text)
                Case 1
                    .XAxis.Scale.Min = CDbl(txt_Fstart.Text) * 1000
                Case 2
                    .XAxis.Scale.Min = CDbl(txt_Fstart.Text) * 1000000
            End Select
            Select Case cbo_Fstop.SelectedIndex
                Case 0
                    .XAxis.Scale.Max = CDbl(txt_Fstop.Text)
                Case 1
                    .XAxis.Scale.Max = CDbl(txt_Fstop.Text) * 1000
                Case 2
                    .XAxis.Scale.Max = CDbl(txt_Fstop.Text) * 1000000
            End Select

            .Title.Text = "Amplitude and phase/vswr"

            .Title.FontSpec.Size = FontSize
            .Legend.FontSpec.Size = FontSize
            .XAxis.Scale.FontSpec.Size = FontSize
            .XAxis.Title.FontSpec.Size = FontSize
            .YAxis.Title.FontSpec.Size = FontSize
            .Y2Axis.Title.FontSpec.Size = FontSize

            .XAxis.Title.Text = "Freq"
            .YAxis.Title.Text = "dB"

            .Y2Axis.IsVisible = True

        End With
        ZG_Amplitude_Phase.AxisChange()
        ZG_Amplitude_Phase.Refresh()


    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each unit combo maps index 0, 1 or 2 to a multiplier. For example, 2.2 with nF gives C1 =
    ''' 2.2e-9 F.
    ''' </summary>
    Private Sub Calc_LCfilter2()
        Select Case cbo_R.SelectedIndex
            Case 0
                R = CDbl(txt_R.Text)
            Case 1
                R = CDbl(txt_R.Text) * 1000
            Case 2
                R = CDbl(txt_R.Text) * 1000000
        End Select

        Select Case cbo_L1.SelectedIndex
            Case 0
                L1 = CDbl(txt_L1.Text) * 1.0E-09 'nH
            Case 1
                L1 = CDbl(txt_L1.Text) * 1.0E-06 'uH
            Case 2
                L1 = CDbl(txt_L1.Text) * 0.001   'mH
        End Select

        Select Case cbo_C1.SelectedIndex
            Case 0
                C1 = CDbl(txt_C1.Text) * 1.0E-12 'pF
            Case 1
                C1 = CDbl(txt_C1.Text) * 1.0E-09 'nF
            Case 2
                C1 = CDbl(txt_C1.Text) * 0.000001 'uF
        End Select

        Select Case cbo_Fstart.SelectedIndex
            Case 0
                Fstart = CDbl(txt_Fstart.Text)
            Case 1
                Fstart = CDbl(txt_Fstart.Text) * 1000
            Case 2
                Fstart = CDbl(txt_Fstart.Text) * 1000000
        End Select
        Select Case cbo_Fstop.SelectedIndex
            Case 0
                Fstop = CDbl(txt_Fstop.Text)
            Case 1
                Fstop = CDbl(txt_Fstop.Text) * 1000
            Case 2
                Fstop = CDbl(txt_Fstop.Text) * 1000000
        End Select

        Dim f As Double = Fstart

        Dim W As Double
        PP_Amp.Clear()
        PP_Pha.Clear()
        PP_VSWR.Clear()
        PP_Zin.Clear()
        Dim ReactanceL1 As Double
        Dim ReactanceC1 As Double
        Dim VSWR As Double
        Dim Zin_Plus_R As Double
        Dim Zin_Minus_R As Double
        Dim Gamma As Double
        Dim ZinReal As Double
        Dim ZinImag As Double

        ' The Do body runs at least once, so Fstart >= Fstop still yields one point. The factor of
        ' 1.05 spaces points evenly on the log axis: 1 kHz to 1 MHz gives 142 points, since
        ' 1.05^141 is about 972 and 1.05^142 is about 1021.
        Do
            W = f * 2 * Math.PI
            ReactanceL1 = W * L1
            ReactanceC1 = 1 / (W * C1)
            ' L1 in series with C1, and C1 in parallel with R. Zin is the magnitude.
            ZinReal = R / (1 + (R / ReactanceC1) ^ 2)
            ZinImag = ReactanceL1 - R * (R / ReactanceC1) / (1 + (R / ReactanceC1) ^ 2)
            Zin = Math.Sqrt(ZinReal ^ 2 + ZinImag ^ 2)
            Zin_Minus_R = Math.Sqrt((ZinReal - R) ^ 2 + ZinImag ^ 2)
            Zin_Plus_R = Math.Sqrt((ZinReal + R) ^ 2 + ZinImag ^ 2)
            ' Reflection magnitude |Zin - R| / |Zin + R| with R as the reference. Because ZinReal
            ' stays positive for a positive R, Gamma stays below 1 and VSWR stays at 1 or above.
            Gamma = Zin_Minus_R / Zin_Plus_R
            VSWR = (1 + Gamma) / (1 - Gamma)
            ' Worked numbers for the defaults (1 uH, 1 nF, 50 Ohm) at 1 MHz: W*L1 = 6.28 and
            ' W^2*L1*C1 = 0.039, so AttFactor = 50 / Sqrt(48.03^2 + 6.28^2) = 1.032, about +0.3 dB.
            AttFactor = R / Math.Sqrt((R - (W ^ 2) * L1 * C1 * R) ^ 2 + (W * L1) ^ 2)
            PP_Amp.Add(f, 20 * Math.Log10(AttFactor))
            PP_Zin.Add(f, Zin)
            PP_VSWR.Add(f, VSWR)
            Debug.Print(f & vbTab & 20 * Math.Log10(AttFactor) & vbTab & Zin)
            f = f * 1.05
        Loop Until f >= Fstop Or f <= 0

        ' The old curves are removed first so that repeated calculations replace the plot instead
        ' of stacking on it.
        ZG_Amplitude_Phase.GraphPane.CurveList.Clear()
        ZG_Amplitude_Phase.Refresh()
        Dim Line As ZedGraph.LineItem = ZG_Amplitude_Phase.GraphPane.AddCurve("S21-dB", PP_Amp, Color.Red, ZedGraph.SymbolType.None)
        Dim Line2 As ZedGraph.LineItem
        Select Case cbo_SecondAxis.SelectedIndex
            Case 0
                Line2 = ZG_Amplitude_Phase.GraphPane.AddCurve("Ohm", PP_Zin, Color.Blue, ZedGraph.SymbolType.None)
                Line2.IsY2Axis = True
            Case 1
                Line2 = ZG_Amplitude_Phase.GraphPane.AddCurve("VSWR", PP_VSWR, Color.Green, ZedGraph.SymbolType.None)
                Line2.IsY2Axis = True
        End Select

        ZG_Amplitude_Phase.GraphPane.AxisChange()
        ZG_Amplitude_Phase.Refresh()

    End Sub


    Private Sub btn_Calculate_Click(sender As Object, e As EventArgs) Handles btn_Calculate.Click
        PrepareGraphs()
        ' PrepareGraphs does not touch CurveList, so when LC mode is not selected, the existing
        ' curves stay while the axes are reset.
        If radio_LC.Checked = True Then Calc_LCfilter2()
    End Sub

    Private Sub cbo_SecondAxis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_SecondAxis.SelectedIndexChanged

    End Sub
End Class
