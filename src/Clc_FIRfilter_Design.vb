' Builds FIR filter designs in a Windows Forms window: the user picks low pass, high pass, band
' pass or band stop, sets the band edges, tap count M, attenuation and sample rate, and almost
' every change ends in a programmatic click of Btn_Calculate. That click gets the taps from
' ZCalc.CalculateFilter, lists them, plots them as bars, and plots the normalized magnitude
' response taken from a 1024-point FFT run through Calc. The fields Fa, Fb, FS, M and Att are the
' shared design state, and LoadedReady holds back every calculation until the load handler has
' filled in the controls. The shared FIRset record links the Set routines, the design files and
' the file names that are offered, and the free version gets narrower ranges and fewer menus.
Option Compare Text

Imports ZedGraph
Imports System.IO

Public Class Clc_FIRfilter_Design

    Private TT As New TextTools
    Private Calc As New FIRcalculations
    Private ZCalc As New ZoomComputations
    ''' <summary>
    ''' Passed straight to CalculateFilter; only SetBandStop sets it False, and the other three
    ''' filter types leave it True.
    ''' </summary>
    Private BandPass As Boolean = True
    Private Fa As Int64 = 0         'Start frequency
    Private Fb As Int64 = 0         'Stop frequency
    Private FS As Int64 = 0         'Sampling frequency
    Private M As Int64 = 0          'Number of data points
    ''' <summary>
    ''' Last tap count that ud_M_ValueChanged accepted, compared with the new value to tell whether
    ''' the user stepped up or down.
    ''' </summary>
    Private old_M As Int64 = 0      'Number of data points
    Private Att As Int64 = 0        'Attenuation level
    ''' <summary>
    ''' Gate for Btn_Calculate_Click, ud_Fa, ud_Fb and ud_Att handlers, so the many control changes
    ''' made during load do not each trigger a full recalculation before FS, M and Att hold their
    ''' start values.
    ''' </summary>
    Private LoadedReady As Boolean = False

    Private Sub FIRfilter_Design_Load(sender As Object, e As EventArgs) Handles Me.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        'iF NOT THE PRO VERSION

        If ProVersion = False Then

            ' In the free version the menus, the sample-rate box and the filter-type pictures are
            ' disabled, and the tap count is limited by ud_M.Maximum of 30.
            Me.OnTopToolStripMenuItem.Enabled = False
            WikipediaToolStripMenuItem.Enabled = False
            Me.OpenDesignToolStripMenuItem.Enabled = False
            Me.SaveDesignToolStripMenuItem.Enabled = False
            Me.SaveTapsToolStripMenuItem.Enabled = False
            Me.cbo_fs.Enabled = False

            'Set ranges and values

            HScroll_M.Minimum = 5
            HScroll_M.Maximum = 40
            HScroll_M.Value = 11
            M = 11
            old_M = 11
            ud_M.Maximum = 30

            Me.Pic_BandPass.Enabled = False
            Me.Pic_BandStop.Enabled = False
            Me.Pic_LowPass.Enabled = False

            ' Runs while LoadedReady is still False, so the calculation click inside it returns at
            ' once; in the free version it leaves Txt_M alone, so M keeps the 11 set above.
            Call SetLowPass()

            ToolStripStatusLabel2.Text = StatusText2

        Else
            ToolStripStatusLabel2.Text = "" 'Remove to make statusstrip smaller

        End If

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        ' Activate a custom ToolTip component.
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767 'Time duration until tooltip disappears
        ToolTip1.ReshowDelay = 10 'Time span before tooltip will reappear

        Pic_LowPass.BorderStyle = BorderStyle.Fixed3D

        ' Start values: 44100 Hz sampling, band edges 0 and 6615 Hz, 11 taps, 60 dB attenuation.
        FS = 44100
        cbo_fs.Text = FS.ToString
        ' Both band edges are capped at the Nyquist frequency, FS / 2, which is 22050 at 44100 Hz.
        ud_Fa.Maximum = CDec(FS / 2.0)
        ud_Fb.Maximum = CDec(FS / 2.0)

        Fa = 0
        ud_Fa.Value = CDec(Fa)
        Fb = 6615
        ud_Fb.Value = CDec(Fb)
        M = 11
        Txt_M.Text = M.ToString
        HScroll_M.Value = CInt(M)
        Att = 60            'Attenuation level
        Txt_Att.Text = Att.ToString
        ' Transition-width estimate shown in Txt_df2. With the start values, (60 - 8) / (14.36 *
        ' 10) * 22050 = 0.3621 * 22050, which rounds to 7985.
        Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
        ' Must be set before SetHighPass so that its band-edge changes and its calculation click
        ' actually run and produce the first plots.
        LoadedReady = True
        Call SetHighPass()

        ' Recalculates with the values as they stand once SetHighPass has finished.
        Me.Btn_Calculate.PerformClick()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Pic_LowPass_Click(sender As Object, e As EventArgs) Handles Pic_LowPass.Click
        Call SetLowPass()
    End Sub

    ''' <summary>
    ''' Sets up a low pass design: only the upper edge Fb is editable, the picture for the chosen
    ''' type gets the sunken 3D border, and the defaults are 101 taps, Fb = FS / 4 and 90 dB,
    ''' followed by a recalculation.
    ''' </summary>
    Private Sub SetLowPass()
        ud_Fa.Enabled = False
        ud_Fb.Enabled = True
        Me.GB_FilterData.Text = "Low Pass filter"
        ' The two-letter code is used in the file names offered on save and is stored in the
        ' design record, where OpenDesign reads it back to pick the Set routine.
        FIRset.FilterType = "LP"
        Me.Pic_LowPass.BorderStyle = BorderStyle.Fixed3D
        Me.Pic_HighPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_BandPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_BandStop.BorderStyle = BorderStyle.FixedSingle
        BandPass = True

        ' The scroll bar range is raised to 101 here, and this also widens the free version's
        ' range of 40 set during load.
        HScroll_M.Maximum = 101
        HScroll_M.Value = 101
        If ProVersion = True Then
            Me.Txt_M.Text = 101.ToString
            Me.ud_M.Value = 101
        End If

        Fa = 0
        ' At 44100 Hz this is 11025 Hz; setting ud_Fa and ud_Fb below raises their ValueChanged
        ' handlers, which copy the values back into Fa and Fb and recalculate once LoadedReady is
        ' True.
        Fb = CLng(FS / 4.0)
        ud_Fa.Value = CDec(Fa)
        ud_Fb.Value = CDec(Fb)

        ud_Att.Value = 90
        Me.Btn_Calculate.PerformClick()
    End Sub

    Private Sub Pic_HighPass_Click(sender As Object, e As EventArgs) Handles Pic_HighPass.Click
        Call SetHighPass()
    End Sub

    ''' <summary>
    ''' High pass mirror of SetLowPass: only Fa is editable, Fa = FS / 4 and Fb = FS / 2, so 11025
    ''' and 22050 Hz at 44100 Hz.
    ''' </summary>
    Private Sub SetHighPass()
        ud_Fa.Enabled = True
        ud_Fb.Enabled = False
        Me.GB_FilterData.Text = "High Pass filter"
        FIRset.FilterType = "HP"
        Me.Pic_LowPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_HighPass.BorderStyle = BorderStyle.Fixed3D
        Me.Pic_BandPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_BandStop.BorderStyle = BorderStyle.FixedSingle
        BandPass = True

        HScroll_M.Value = 101
        If ProVersion = True Then
            Me.Txt_M.Text = 101.ToString
            Me.ud_M.Value = 101
        End If

        Fa = CLng(FS / 4.0)
        Fb = CLng(FS / 2.0)
        ud_Fa.Value = CDec(Fa)
        ud_Fb.Value = CDec(Fb)

        ud_Att.Value = 90
        Me.Btn_Calculate.PerformClick()

    End Sub

    Private Sub Pic_BandPass_Click(sender As Object, e As EventArgs) Handles Pic_BandPass.Click
        Call SetBandPass()
    End Sub

    ''' <summary>
    ''' Both edges are editable; the defaults sit at 30 % and 70 % of FS / 2, which at 44100 Hz
    ''' gives 6615 and 15435 Hz.
    ''' </summary>
    Private Sub SetBandPass()
        ud_Fa.Enabled = True
        ud_Fb.Enabled = True
        Me.GB_FilterData.Text = "Band Pass filter"
        FIRset.FilterType = "BP"

        Me.Pic_LowPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_HighPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_BandPass.BorderStyle = BorderStyle.Fixed3D
        Me.Pic_BandStop.BorderStyle = BorderStyle.FixedSingle
        BandPass = True

        HScroll_M.Value = 101
        ' Unlike the low and high pass routines, this sets the tap count text without checking
        ' ProVersion.
        Me.Txt_M.Text = 101.ToString
        Me.ud_M.Value = 101
        Fa = CLng(FS / 2.0 * 0.3)
        Fb = CLng(FS / 2.0 * 0.7)
        ud_Fa.Value = CDec(Fa)
        ud_Fb.Value = CDec(Fb)

        ud_Att.Value = 90
        Me.Btn_Calculate.PerformClick()

    End Sub

    Private Sub Pic_BandStop_Click(sender As Object, e As EventArgs) Handles Pic_BandStop.Click
        Call SetBandStop()
    End Sub

    ''' <summary>
    ''' Same edges as band pass, but BandPass = False is what makes CalculateFilter build a band
    ''' stop instead; the record code is "BR".
    ''' </summary>
    Private Sub SetBandStop()
        ud_Fa.Enabled = True
        ud_Fb.Enabled = True
        Me.GB_FilterData.Text = "Band Stop filter"
        FIRset.FilterType = "BR"
        Me.Pic_LowPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_HighPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_BandPass.BorderStyle = BorderStyle.FixedSingle
        Me.Pic_BandStop.BorderStyle = BorderStyle.Fixed3D
        BandPass = False

        HScroll_M.Value = 101
        Me.Txt_M.Text = 101.ToString
        Me.ud_M.Value = 101
        Fa = CLng(FS / 2.0 * 0.3)
        Fb = CLng(FS / 2.0 * 0.7)
        ud_Fa.Value = CDec(Fa)
        ud_Fb.Value = CDec(Fb)

        ud_Att.Value = 90
        Me.Btn_Calculate.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs on Validated, so the estimate is refreshed when focus leaves Txt_M, using the M that
    ''' Txt_M_TextChanged_1 has already stored.
    ''' </summary>
    Private Sub Txt_M_TextChanged(sender As Object, e As EventArgs) Handles Txt_M.Validated
        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
    End Sub

    Private Sub cbo_fs_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_fs.SelectedIndexChanged
        ' CDbl result is stored into the Int64 field, so a fractional rate is rounded.
        FS = CDbl(cbo_fs.Text)
        ' If a band edge is above the new FS / 2, the NumericUpDown pulls its Value down to the
        ' new Maximum, which raises that control's ValueChanged and its recalculation.
        ud_Fa.Maximum = CDec(FS / 2.0)
        ud_Fb.Maximum = CDec(FS / 2.0)
        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
        Me.Btn_Calculate.PerformClick()
    End Sub

    Private Sub Txt_Att_TextChanged(sender As Object, e As EventArgs) Handles Txt_Att.Validated
        ' Attenuation below 21 dB is raised to 21; changing the Text raises TextChanged, which
        ' stores Att before the estimate below uses it.
        If Val(Txt_Att.Text) < 21 Then Txt_Att.Text = 21.ToString
        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
    End Sub

    Private Sub Btn_Calculate_Click(sender As Object, e As EventArgs) Handles Btn_Calculate.Click
        If LoadedReady = False Then Exit Sub
        Dim ScalingFactor As Double = 0.0
        ' Index of the centre tap: for M = 11 it is 5. The scroll and ud_M handlers keep M odd, so
        ' the centre falls on a whole tap.
        Dim BasisPoint As Integer = CInt((M - 1) / 2.0)

        Dim Coef(M - 1) As Object
        ' Shared arrays sized to M, filled with the numeric and text form of each tap in the loop
        ' below.
        ReDim FilterCoef(M - 1)
        ReDim FilterCoefStr(M - 1)

        Coef = CType(ZCalc.CalculateFilter(FS, Fa, Fb, M, Att, BandPass), Object())

        Me.List_Coef.Items.Clear()
        Dim i As Integer = 0

        ' Magnitude of the centre tap. Since the dB curve is later shifted so its peak is 0, this
        ' scaling does not change the plotted shape; a zero centre tap would make every normalized
        ' value infinite or NaN.
        ScalingFactor = Math.Abs(Coef(BasisPoint))

        ' Bound comes from Txt_M text, not M, so the loop relies on the two agreeing or it will
        ' overrun or stop short of Coef.
        For i = 0 To Val(Txt_M.Text) - 1
            FilterCoef(i) = CDbl(Coef(i))
            FilterCoefStr(i) = Coef(i).ToString
            ' Positive taps get a leading space so they line up with the minus sign of negative
            ' ones: tap 7 of 0.125 shows as "007      0.125000", and -0.125 as "007
            ' -0.125000". A tap of exactly zero takes the Else branch.
            If Val(Coef(i)) > 0.0 Then
                Me.List_Coef.Items.Add(Format(CInt(i), "000") & "     " & Format(Coef(i), " 0.000000"))
            Else
                Me.List_Coef.Items.Add(Format(CInt(i), "000") & "     " & Format(Coef(i), "0.000000"))
            End If
        Next
        Btn_Export_Coef.Enabled = True

        ' Impuls response 

        Dim Coef_Real(1024 - 1) As Double
        Dim Coef_Imag(1024 - 1) As Double

        ' The centre tap goes to index 0 and each tap to its right goes to index i, mirrored to
        ' 1024 - i. With M = 11, taps 5..10 land at 0..5 and taps 6..10 again at 1023..1019. Only
        ' the right half of Coef is read, so the left half is taken to be its mirror image.
        Coef_Real(0) = Coef(BasisPoint) / ScalingFactor

        For i = 1 To BasisPoint
            Coef_Real(i) = Coef(BasisPoint + i) / ScalingFactor          'Normalize
            Coef_Real((1024 - i)) = Coef_Real(i)            'Add complex conjugate data
        Next

        'Call Complex FFT
        Calc.fft(1, 1024, Coef_Real, Coef_Imag)

        ' The sequence above is even around index 0, so its DFT is real apart from rounding; bins
        ' 0 to 511 cover 0 to FS / 2 and are the only ones turned into magnitude and phase below.
        Dim FltLogMag(512 - 1) As Double        'Filter frequency response in dB
        Dim FltPhase(512 - 1) As Double         'Filter frequency response in Radians
        Dim MaxVal As Double = -200
        For i = 0 To 512 - 1
            ' Only bins 0 to 511, from 0 to FS/2, are scanned. The peak found here is subtracted
            ' in the plot loop so the curve's top sits at 0. A zero-magnitude bin gives negative
            ' infinity from Math.Log10 and never becomes the peak.
            If (20.0 * Math.Log10(Math.Sqrt((Coef_Real(i) * Coef_Real(i) + (Coef_Imag(i) * Coef_Imag(i))))) > MaxVal) Then
                MaxVal = (20.0 * Math.Log10(Math.Sqrt((Coef_Real(i) * Coef_Real(i) + (Coef_Imag(i) * Coef_Imag(i))))))
            End If
        Next

        Dim Delta_Freq As Double
        ' Width of one bin: 44100 / 1024 gives about 43.07 Hz, so 512 bins reach 22050 Hz, the
        ' X-axis maximum set below.
        Delta_Freq = FS / 1024.0
        Dim Fontsize As Integer = 20

        ' ----------- Build frequency response plot -----------

        Dim S21_List As New ZedGraph.PointPairList()

        Dim S21_Pane As New ZedGraph.GraphPane      'Build G21_Pane
        With S21_Pane
            ' From here on S21_Pane is the control's own pane; the statements name S21_Pane
            ' explicitly, so they style the displayed graph rather than the pane created on the
            ' line above.
            S21_Pane = Me.ZG_Response.GraphPane
            S21_Pane.XAxis.Type = ZedGraph.AxisType.Linear
            S21_Pane.YAxis.Type = ZedGraph.AxisType.Linear
            S21_Pane.Y2Axis.Type = ZedGraph.AxisType.Linear
            S21_Pane.YAxis.MajorGrid.IsVisible = True
            ' Fixed Y range from -150 to +10 dB, so stopband values below -150 dB after
            ' normalization fall off the chart.
            S21_Pane.YAxis.Scale.Max = 10.0
            S21_Pane.YAxis.Scale.Min = -150
            S21_Pane.Y2Axis.Scale.Max = 90.0
            S21_Pane.Y2Axis.Scale.Min = -90.0
            S21_Pane.XAxis.Scale.Min = 0.0
            S21_Pane.XAxis.Scale.Max = Delta_Freq * 512
            S21_Pane.Title.Text = "Filter S21"
            S21_Pane.Title.FontSpec.Size = Fontsize
            S21_Pane.Legend.FontSpec.Size = Fontsize
            S21_Pane.XAxis.Scale.FontSpec.Size = Fontsize    'Label font size
            S21_Pane.XAxis.Title.FontSpec.Size = Fontsize    'Set size
            S21_Pane.YAxis.Title.FontSpec.Size = Fontsize    'Set size
            S21_Pane.XAxis.Title.Text = "Frequency"
            S21_Pane.YAxis.Title.Text = "dB"
        End With

        ' ----------- Build FIR filter coefficient plot -----------
        Dim Coef_List As New ZedGraph.PointPairList()

        Dim Coef_Pane As New ZedGraph.GraphPane      'Build Coef_Pane
        With Coef_Pane
            Coef_Pane = Me.ZG_Coef.GraphPane
            Coef_Pane.XAxis.Type = ZedGraph.AxisType.Linear
            Coef_Pane.YAxis.Type = ZedGraph.AxisType.Linear
            Coef_Pane.YAxis.MajorGrid.IsVisible = True
            Coef_Pane.XAxis.Scale.Min = 0.0
            ' Bars are drawn at x = 0 to M - 1, so an X maximum of M leaves one unit of margin on
            ' the right.
            Coef_Pane.XAxis.Scale.Max = CDbl(M)
            Coef_Pane.Title.Text = "Filter Coeficients"
            Coef_Pane.Title.FontSpec.Size = Fontsize
            Coef_Pane.Legend.FontSpec.Size = Fontsize
            Coef_Pane.XAxis.Scale.FontSpec.Size = Fontsize    'Label font size
            Coef_Pane.XAxis.Title.FontSpec.Size = Fontsize    'Set label font size
            Coef_Pane.YAxis.Title.FontSpec.Size = Fontsize    'Set Y label font size
            Coef_Pane.XAxis.Title.Text = ""
            Coef_Pane.YAxis.Title.Text = ""
        End With

        ' Old bars are removed before new ones are added; without this each recalculation would
        ' stack another bar series on the chart.
        Coef_Pane.CurveList.Clear()
        For i = 0 To CInt(M - 1)  'the data for the graph pane
            Coef_List.Add(i, Coef(i))
        Next

        Dim P1 As ZedGraph.BarItem = Coef_Pane.AddBar("Coeficients", Coef_List, TopBarColor)
        Coef_Pane.AxisChange()

        Me.ZG_Coef.Refresh()

        For i = 0 To 512 - 1
            ' Subtracting MaxVal puts the highest bin at 0 dB. The phase is computed from the same
            ' bins but is not added to any plot.
            FltLogMag(i) = 20.0 * Math.Log10(Math.Sqrt((Coef_Real(i) * Coef_Real(i) + (Coef_Imag(i) * Coef_Imag(i))))) - MaxVal
            FltPhase(i) = Math.Atan2(Coef_Imag(i), Coef_Real(i))
            ' Int truncates the bin frequency to whole Hz, so bin 1 at 43.07 Hz is plotted at 43.
            S21_List.Add(Int(CDbl(i) * Delta_Freq), FltLogMag(i))
        Next

        ' Cleared for the same reason as the coefficient pane, so only the newest response curve
        ' is shown.
        S21_Pane.CurveList.Clear()
        Dim Curve41 As LineItem = S21_Pane.AddCurve("Filter S21", S21_List, TopBarColor, ZedGraph.SymbolType.None)
        S21_Pane.AxisChange()
        Me.ZG_Response.Refresh()
        Dim Busy As Boolean = False

    End Sub

    Private Sub Calculate()

    End Sub

    Private Sub Txt_M_TextChanged_1(sender As Object, e As EventArgs) Handles Txt_M.TextChanged
        ' M follows every change of Txt_M text, including those made in code; CDbl throws on text
        ' that is not a number, and CLng rounds a fraction to the nearest whole number.
        M = CLng(CDbl(Me.Txt_M.Text))
    End Sub

    Private Sub ud_Fa_ValueChanged(sender As Object, e As EventArgs) Handles ud_Fa.ValueChanged
        If LoadedReady = False Then Exit Sub
        ' Stores the new start frequency and recalculates; the LoadedReady check skips this while
        ' the form is still loading.
        Fa = CLng(CDbl(ud_Fa.Value))
        Me.Btn_Calculate.PerformClick()
    End Sub

    Private Sub ud_Fb_ValueChanged(sender As Object, e As EventArgs) Handles ud_Fb.ValueChanged
        If LoadedReady = False Then Exit Sub
        Fb = CLng(CDbl(ud_Fb.Value))
        Me.Btn_Calculate.PerformClick()
    End Sub

    Private Sub Txt_Fs_TextChanged_1(sender As Object, e As EventArgs) Handles Txt_Fs.TextChanged
        ' Updates FS from the text box without changing the Fa and Fb maxima or recalculating;
        ' only the estimate is refreshed.
        FS = CLng(CDbl(Txt_Fs.Text))
        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
    End Sub

    Private Sub Txt_Fs_DoubleClick(sender As Object, e As EventArgs) Handles Txt_Fs.DoubleClick

    End Sub

    Private Sub Txt_Att_TextChanged_1(sender As Object, e As EventArgs) Handles Txt_Att.TextChanged
        ' Keeps Att in step with every Txt_Att text change, including the 21 dB clamp and the
        ' scroll handler's updates.
        Att = CLng(CDbl(Txt_Att.Text))
    End Sub
    ''' <summary>
    ''' An even position is moved up by one: 12 becomes 13, so the tap count stays odd and
    ''' BasisPoint stays centred.
    ''' </summary>
    Private Sub HScroll_M_Scroll(sender As Object, e As ScrollEventArgs) Handles HScroll_M.Scroll
        'Only odd numbers
        If HScroll_M.Value Mod 2 = 0 Then HScroll_M.Value += 1

        M = CInt(HScroll_M.Value)
        Txt_M.Text = CStr(M)
        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
        Me.Btn_Calculate.PerformClick()

    End Sub
    Private Sub HScroll_att_Scroll(sender As Object, e As ScrollEventArgs) Handles HScroll_att.Scroll
        ' Position 20 is moved to 21, matching the 21 dB lower limit enforced on Txt_Att.
        If HScroll_att.Value = 20 Then HScroll_att.Value = 21
        Att = CInt(HScroll_att.Value)
        Txt_Att.Text = CStr(Att)

        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))

        Me.Btn_Calculate.PerformClick()
    End Sub

    Private Sub FeebackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeebackToolStripMenuItem.Click

        ' Position the default browser on the correct help file
        Me.Cursor = Cursors.AppStarting
        ' The site window opens 50 pixels right and down from the top-left corner of the screen
        ' showing the active form; WebURI is assigned before the window is shown.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim myurl As String = "https://rf-tools.example/Contact/"
        WebURI = New Uri(myurl)
        WebSite.Show()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Btn_Export_Coef_MouseHover(sender As Object, e As EventArgs) Handles Btn_Export_Coef.MouseHover
        ToolTip1.SetToolTip(Me.Btn_Export_Coef, "The file will be stored in " & MyRootDirectory & "\WinRFCalc\supportfiles\DSP")
    End Sub

    Private Sub Btn_Export_Coef_Click(sender As Object, e As EventArgs) Handles Btn_Export_Coef.Click
        'Save results to a dataTable

        Dim dtSave As New DataTable
        dtSave.Columns.Add("Coef")
        ' Copies the list lines as shown, index and padded value together, so the taps file holds
        ' those formatted lines rather than raw numbers.
        For Each item As String In List_Coef.Items.Cast(Of String)()
            dtSave.Rows.Add(item)
        Next
        SaveToTapsFile(dtSave)

    End Sub

    ''' <summary>
    ''' Writes each row's "Coef" column as one text line to a file the user chooses; the suggested
    ''' name encodes the design, for example "HP Fa-11025_Fb-22050_M-101_Fs-44100_Att-90", and any
    ''' exception ends in an error box.
    ''' </summary>
    Private Sub SaveToTapsFile(D As DataTable)
        Try
            Dim StreamWriter As System.IO.Stream = Nothing
            Dim SaveFileDialog As New SaveFileDialog()
            Dim myStream As System.IO.StreamWriter = Nothing

            SaveFileDialog.Filter = "Text files (*.txt)|*.txt"
            SaveFileDialog.InitialDirectory = MyRootDirectory & "\WinRFCalc\Supportfiles\DSP\FIRcoef"
            Debug.Print(SaveFileDialog.InitialDirectory)
            SaveFileDialog.FileName = FIRset.FilterType & " Fa-" &
                                      ud_Fa.Value.ToString & "_Fb-" &
                                      ud_Fb.Value.ToString & "_M-" &
                                      Txt_M.Text & "_Fs-" &
                                      cbo_fs.Text & "_Att-" &
                                      ud_Att.Value.ToString

            If SaveFileDialog.ShowDialog() = DialogResult.OK Then

                ' The writer opens in append mode, so an existing file would otherwise get the new
                ' taps added after its old content.
                myStream = My.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog.FileName, True)
                Debug.Print((" f afdrukken " & SaveFileDialog.FileName))

                ' CheckPathExists is a dialog option, True by default and not changed here, so
                ' this branch runs on every save: the writer is closed, the file deleted and
                ' reopened empty before writing.
                If SaveFileDialog.CheckPathExists = True Then   'Erase the file if it already exists
                    myStream.Close()
                    My.Computer.FileSystem.DeleteFile(SaveFileDialog.FileName)
                    myStream = My.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog.FileName, True)
                End If

                Dim Coef As String = ""

                ' One line per DataTable row, in list order, so the file lines follow the tap
                ' index from 000 upward.
                For Each DR As DataRow In D.Rows
                    Coef = DR.Item("Coef")
                    myStream.WriteLine(Coef)
                    Coef = ""
                Next

            End If
            If myStream IsNot Nothing Then myStream.Close()

        Catch Ex As Exception
            Dim r1 As DialogResult = MessageBox.Show("Error in SaveToFile procedure DSP filter coefficients.", "",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same window placement and sequence as the feedback menu, pointed at the finite impulse
    ''' response article.
    ''' </summary>
    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        ' Position the default browser on the correct help file
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim myurl As String = "https://en.wikipedia.org/wiki/Finite_impulse_response"
        WebURI = New Uri(myurl)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btn_CoefFiles_Click(sender As Object, e As EventArgs) Handles btn_CoefFiles.Click

        Dim filePath As String
        Using openFileDialog As New OpenFileDialog()
            openFileDialog.InitialDirectory = MyRootDirectory & "\WinRFCalc\supportfiles\DSP"
            openFileDialog.Filter = "Coefficient files (*.*)|*.*"
            openFileDialog.RestoreDirectory = True
            If openFileDialog.ShowDialog() = DialogResult.OK Then
                filePath = openFileDialog.FileName
            End If
        End Using
    End Sub

    Private Sub ud_Att_ValueChanged(sender As Object, e As EventArgs) Handles ud_Att.ValueChanged
        If LoadedReady = False Then Exit Sub
        Att = CLng(ud_Att.Value)
        Me.Btn_Calculate.PerformClick()
    End Sub

    ''' <summary>
    ''' Reads record 1 of a random-access .fir file into the shared FIRset structure, then rebuilds
    ''' the form from it and recalculates; any failure closes the file number and shows the
    ''' exception message.
    ''' </summary>
    Private Sub OpenDesignToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenDesignToolStripMenuItem.Click

        'Read saved FIRsettings structure member in binary format from disk file

        Try
            Dim OpenFileDialog As New OpenFileDialog
            OpenFileDialog.InitialDirectory = MyRootDirectory & "\WinRFCalc\Supportfiles\DSP\FIRdesigns"
            OpenFileDialog.Filter = "FIR files (*.fir)|*.fir"
            OpenFileDialog.Title = "Open a FIR design File"
            ' Show the Dialog.
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

                'Get a free filenumber
                FileNumber = FreeFile()

                'Open file for random access, using a data record with FIRset
                ' Filenumber, filename, open mode, access rights, locking, and length of the record
                FileOpen(FileNumber, OpenFileDialog.FileName, OpenMode.Random, , , RecLenFIRset)

                'read the FIR design file into a structure (data record) FIRset
                FileGet(FileNumber, FIRset, 1)
                FileClose(FileNumber)

            Else
                ' Cancel loads nothing, so the current design stays.
                Exit Sub
            End If

            ' The Set routine runs first because it overwrites band edges, tap count and
            ' attenuation with its defaults; the stored values are applied after it. An unknown
            ' code matches no case and keeps the current type.
            Select Case FIRset.FilterType
                Case "LP"
                    SetLowPass()
                Case "HP"
                    SetHighPass()
                Case "BP"
                    SetBandPass()
                Case "BR"
                    SetBandStop()
            End Select

            cbo_fs.Text = FIRset.FS.ToString
            ' The loaded edge must lie within the control's current range, otherwise setting Value
            ' throws and the Catch below reports the error.
            ud_Fa.Value = FIRset.FA
            ud_Fb.Value = FIRset.FB
            Txt_M.Text = FIRset.M.ToString
            ud_Att.Value = FIRset.DB

            Btn_Calculate.PerformClick()
        Catch Ex As Exception
            ' Closes the file number in case the exception came after FileOpen, so it is not left
            ' open.
            FileClose(FileNumber)
            Dim r1 As DialogResult = MessageBox.Show("Error in Open File procedure DSP filter design." & vbCrLf & Ex.Message, "",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the current design as a single FIRset record, record 1, in a random-access .fir file
    ''' that OpenDesign can read back.
    ''' </summary>
    Private Sub SaveDesignToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveDesignToolStripMenuItem.Click

        Try

            Dim SaveFileDialog As New SaveFileDialog
            Dim Rnd As Random = Nothing

            'Set the dialog properties
            SaveFileDialog.FileName = FIRset.FilterType & " Fa-" & ud_Fa.Value.ToString & "_Fb-" & ud_Fb.Value.ToString & "_M-" & Txt_M.Text & "_Fs-" & cbo_fs.Text & "_Att-" & ud_Att.Value.ToString
            SaveFileDialog.Filter = "FIR files (*.fir)|*.fir"
            SaveFileDialog.Title = "Save a FIR design File"
            SaveFileDialog.InitialDirectory = MyRootDirectory & "\WinRFCalc\Supportfiles\DSP\FIRdesigns"

            Debug.Print(SaveFileDialog.InitialDirectory)

            'If OK then save the design
            If SaveFileDialog.ShowDialog() = DialogResult.OK Then

                'Get data from form

                FIRset.FA = CLng(ud_Fa.Value)
                ' Together with FA, these copy the form's values into FIRset; FilterType already
                ' holds the code from the last Set routine, so the record carries the whole
                ' design.
                FIRset.FB = CLng(ud_Fb.Value)
                FIRset.M = CLng(CDbl(Txt_M.Text))
                FIRset.FS = CLng(CDbl(cbo_fs.Text))
                FIRset.DB = CLng(ud_Att.Value)

                'Get a free filenumber
                FileNumber = FreeFile()

                'Open file for random access, using a data record with FIRset
                ' Filenumber, filename, open mode, access rights, locking, and length of the record
                FileOpen(FileNumber, SaveFileDialog.FileName, OpenMode.Random, , , RecLenFIRset)

                'Write the FIRset structure (1 record) to the disk file 
                'filenumber, record#, source (you can use a constant for this in the bracket)
                FilePut(FileNumber, FIRset, 1)

                'Close the open disk file before returning to the host program.
                FileClose(FileNumber)

            End If

        Catch Ex As Exception
            ' Closes the file number if the error happened after FileOpen.
            FileClose(FileNumber)
            Dim r1 As DialogResult = MessageBox.Show("Error in SaveToFile procedure DSP filter design.", "",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SaveTapsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveTapsToolStripMenuItem.Click
        'Save results to a dataTable

        Dim dtSave As New DataTable
        dtSave.Columns.Add("Coef")
        For Each item As String In List_Coef.Items.Cast(Of String)()
            dtSave.Rows.Add(item)
        Next
        SaveToTapsFile(dtSave)
    End Sub

    ''' <summary>
    ''' Toggles the menu check and the window's TopMost together; Case Checked matches when the item
    ''' is currently checked, since the local Checked is True.
    ''' </summary>
    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        Dim Checked As Boolean = True
        Select Case OnTopToolStripMenuItem.Checked
            Case Checked
                OnTopToolStripMenuItem.Checked = False
                Me.TopMost = False
            Case Is = False
                OnTopToolStripMenuItem.Checked = True
                TopMost = True
        End Select
    End Sub


    ''' <summary>
    ''' Double-click on the response graph switches between its own layout size and filling the
    ''' form, brought to the front so it covers the other controls; the free version ignores it.
    ''' </summary>
    Private Sub ZG_Response_Load(sender As Object, e As EventArgs) Handles ZG_Response.DoubleClick

        'Make the zedgraph form bigger

        If ProVersion = False Then Exit Sub

        Select Case ZG_Response.Dock
            Case DockStyle.None
                ZG_Response.BringToFront()
                ZG_Response.Dock = DockStyle.Fill
            Case DockStyle.Fill
                ZG_Response.BringToFront()
                ZG_Response.Dock = DockStyle.None
        End Select

    End Sub

    Private Sub ZG_Coef_Load(sender As Object, e As EventArgs) Handles ZG_Coef.DoubleClick
        'Make the zedgraph form bigger
        If ProVersion = False Then Exit Sub

        Select Case ZG_Coef.Dock
            Case DockStyle.None
                ZG_Coef.BringToFront()
                ZG_Coef.Dock = DockStyle.Fill
            Case DockStyle.Fill
                ZG_Coef.BringToFront()
                ZG_Coef.Dock = DockStyle.None
        End Select
    End Sub

    ''' <summary>
    ''' Does nothing unless YouTubeON is set; otherwise it stores the video address in YouTubeVideo
    ''' and shows YouTube_Full offset 400 pixels from the active screen's corner.
    ''' </summary>
    Private Sub GeneralInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GeneralInfoToolStripMenuItem.Click
        If YouTubeON = False Then Exit Sub
        YouTubeVideo = "https://www.youtube.com/watch?v=6hnpinPRiQI"
        screen = Screen.FromControl(Form.ActiveForm)
        YouTube_Full.StartPosition = FormStartPosition.Manual
        YouTube_Full.Location = screen.Bounds.Location + New Point(400, 400)
        YouTube_Full.Show()
    End Sub

    Private Sub SaveAndRecalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAndRecalToolStripMenuItem.Click
        If YouTubeON = False Then Exit Sub
        YouTubeVideo = "https://www.youtube.com/watch?v=3RgP41wkfOI"
        screen = Screen.FromControl(Form.ActiveForm)
        YouTube_Full.StartPosition = FormStartPosition.Manual
        YouTube_Full.Location = screen.Bounds.Location + New Point(400, 400)
        YouTube_Full.Show()
    End Sub

    ''' <summary>
    ''' Keeps ud_M odd by stepping past even values in the direction of travel: going up from 11 to
    ''' 12 gives 13, and going down from 13 to 12 gives 11. Writing ud_M.Value inside this handler
    ''' raises it again, so one step can recalculate twice. In the free version, reaching the
    ''' maximum of 30 falls back to 29.
    ''' </summary>
    Private Sub ud_M_ValueChanged(sender As Object, e As EventArgs) Handles ud_M.ValueChanged

        'Controle the no. of steps for M
        'Only odd numbers!

        If ud_M.Value = ud_M.Maximum Then ud_M.Value = ud_M.Maximum - 1

        Select Case ud_M.Value
            Case Is > old_M
                If ud_M.Value Mod 2 = 0 Then ud_M.Value += 1
                M = CLng(ud_M.Value)
            Case Is < old_M
                If ud_M.Value Mod 2 = 0 Then ud_M.Value -= 1
                M = CLng(ud_M.Value)
        End Select

        ' old_M is updated only after the direction test, so the next change is compared with the
        ' value accepted now.
        old_M = M

        M = CLng(CDbl(ud_M.Value))
        Txt_M.Text = CStr(M)
        Me.Txt_df2.Text = CStr(Math.Round((Att - 8) / (14.36 * (M - 1)) * (FS / 2)))
        Me.Btn_Calculate.PerformClick()

    End Sub

End Class
