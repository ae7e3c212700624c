' Loads CW or pulsed HIRF data files, computes the field strength and illuminated width that each
' data row gives at a chosen antenna-to-EUT distance, and plots them against requirement limits
' read from spec text files. An open handler counts the data rows, then Load_CWarray or
' Load_PULSEDarray fills the shared HIRFcw or HIRFpulsed array, ending with a zero-frequency
' entry. Calculate walks that array until the zero entry, fills the PP_ point lists and calls
' UpDateGraph, which rebuilds every curve from those lists and the checkboxes. ReadFieldSpecFile
' and ReadAreaFile fill the requirement lists separately, and the Loaded flag keeps handlers idle
' until the form is set up. Option Compare Text makes all string comparisons here
' case-insensitive.
Option Compare Text
Imports System.IO
Imports ZedGraph

Public Class Design_HIRF

    Dim TT As New TextTools
    Dim HG As New HIRFgraphs
    ''' <summary>
    ''' Stays False until the end of MyBase_Load and during the open handlers' type switch, so
    ''' handlers that test it return at once while controls are being set.
    ''' </summary>
    Dim Loaded As Boolean = False
    ''' <summary>
    ''' Each line starts with two letters matched against the standard's name, followed by a C or P
    ''' type letter, start MHz, stop MHz and a V/m level, six comma-separated fields in all.
    ''' </summary>
    Dim LevelsFile As String = MyRootDirectory + "\WinRFCalc\Supportfiles\HIRF\hirf_specs.txt"
    ''' <summary>
    ''' Lines starting with AREA carry start MHz, stop MHz and a width in metres, plotted on the Y2
    ''' axis.
    ''' </summary>
    Dim AreaCWFile As String = MyRootDirectory + "\WinRFCalc\Supportfiles\HIRF\area_cw.txt"
    Dim AreaPulseFile As String = MyRootDirectory + "\WinRFCalc\Supportfiles\HIRF\area_pulsed.txt"
    Dim Margin As Integer = 10
    Dim Ymax As Integer = 10000
    ''' <summary>
    ''' Set by the array loaders; Calculate plots nothing for a type whose flag is still False.
    ''' </summary>
    Dim C_HIRFfileLoaded As Boolean
    Dim P_HIRFfileLoaded As Boolean
    ''' <summary>
    ''' PP_FieldSpec and PP_AreaSpec are filled from the spec files, while the boresight, corners
    ''' and area-from-distance lists are cleared and refilled by each Calculate run.
    ''' </summary>
    Dim PP_FieldSpec As New PointPairList
    Dim PP_BoreSightField As New PointPairList
    Dim PP_CornersField As New PointPairList
    Dim PP_AreaFromDistance As New PointPairList
    Dim PP_AreaSpec As New PointPairList
    ''' <summary>
    ''' Used only by the open handlers for the row-counting pass; the loaders use their own readers.
    ''' </summary>
    Dim reader As System.IO.StreamReader
    Dim Line As String

    Private Sub MyBase_resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Resizing only re-enables the timer, so the axis drawing happens in Timer_Initgraph_Tick
        ' rather than inside the resize event.
        Timer_Initgraph.Enabled = True
    End Sub

#Region "Main menu"
    Private Sub OpenFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenFileToolStripMenuItem.Click
        Dim openFileDialog As New System.Windows.Forms.OpenFileDialog
        Dim NumberOfLines As Integer = 0
        ' Loaded is cleared so cbo_FieldType_SelectedIndexChanged returns early while the type is
        ' switched to CW. The spec files for CW are reread here.
        Loaded = False
        cbo_FieldType.SelectedIndex = 0
        Loaded = True
        ReadFieldSpecFile(cbo_Std.Text, "C")
        ReadAreaFile("C")
        openFileDialog.InitialDirectory = MyRootDirectory + "\WinRFCalc\Supportfiles\HIRF"
        openFileDialog.Filter = "All files (*_data_cw*.csv)|*_data_cw*.csv"
        openFileDialog.Title = "Open a CW HIRF data file"
        ' On Cancel nothing is loaded, but Calculate below still replots any CW array loaded
        ' earlier.
        If openFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ToolStripStatusLabel2.Text = openFileDialog.FileName
            HIRFcwFileName = openFileDialog.FileName

            'Count the number of lines in the file
            reader = My.Computer.FileSystem.OpenTextFileReader(openFileDialog.FileName)
            ' Lines starting with M (or m, given Option Compare Text) are skipped. The final
            ' ReadLine returns Nothing, which also passes the test and is counted.
            Do
                Line = reader.ReadLine()
                If Mid(Line, 1, 1) <> "M" Then NumberOfLines = NumberOfLines + 1
            Loop Until Line Is Nothing
            ' Removes the count for the Nothing read, so with 20 data rows L is 20 and ReDim
            ' HIRFcw(20) gives 21 slots, the last holding the zero-frequency end entry.
            NumberOfLines = NumberOfLines - 1
            reader.Close()
            reader = Nothing
            Debug.Print(CStr(NumberOfLines) & " CW HIRF data lines")
            Load_CWarray(openFileDialog.FileName, NumberOfLines)
            Debug.Print("CW array loaded")
        End If
        Calculate()
        ' The viewer menu item becomes usable only once this handler has run.
        CWToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as the CW handler for pulsed data. Here the count keeps the Nothing read, so the
    ''' array gets one slot more than in the CW case for the same number of rows.
    ''' </summary>
    Private Sub OpenPulsedFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenPulsedFileToolStripMenuItem.Click
        Dim openFileDialog As New System.Windows.Forms.OpenFileDialog
        Dim NumberOfLines As Integer = 0
        ' Same as the CW handler, switching the type to Pulsed and rereading the Pulsed spec files.
        Loaded = False
        cbo_FieldType.SelectedIndex = 1
        Loaded = True
        ReadFieldSpecFile(cbo_Std.Text, "P")
        ReadAreaFile("P")
        openFileDialog.InitialDirectory = MyRootDirectory + "\WinRFCalc\Supportfiles\HIRF"
        openFileDialog.Filter = "All files (*_data_pulsed*.csv)|*_data_pulsed*.csv"
        openFileDialog.Title = "Open a Pulsed HIRF data file"
        If openFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ToolStripStatusLabel2.Text = openFileDialog.FileName
            HIRFpulsedFileName = openFileDialog.FileName

            'Count the number of lines in the file
            reader = My.Computer.FileSystem.OpenTextFileReader(openFileDialog.FileName)
            Do
                Line = reader.ReadLine()
                If Mid(Line, 1, 1) <> "M" Then NumberOfLines = NumberOfLines + 1
            Loop Until Line Is Nothing
            reader.Close()
            reader = Nothing
            Debug.Print(CStr(NumberOfLines) & " Pulsed HIRF data lines")
            Load_PULSEDarray(openFileDialog.FileName, NumberOfLines)
            Debug.Print("Pulsed array loaded")
        End If
        Calculate()
        PulsedToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets up the status bar, tooltips and combo boxes, then reads the field spec for the default
    ''' standard and type. The area file is not read here, so the area requirement list stays empty
    ''' until a handler reads it.
    ''' </summary>
    Private Sub MyBase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) + " | "
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10
        ' These assignments fire the combo handlers, but Loaded is still False so they return
        ' without reading files.
        cbo_FreqScale.SelectedIndex = 1
        cbo_FieldScale.SelectedIndex = 1
        cbo_Std.SelectedIndex = 0
        cbo_FieldType.SelectedIndex = 0
        PrePareZedGraph()
        ' The first letter of the type text, uppercased, gives the C or P mode ReadFieldSpecFile
        ' expects.
        ReadFieldSpecFile(cbo_Std.Text, UCase(Mid(cbo_FieldType.Text, 1, 1)))
        UpDateGraph()
        lbl_EUTdistance.Text = "Antenna to EUT distance " & CStr(hs_Distance.Value) & " cm."
        ' Set last so setup does not trigger any Loaded-gated handler.
        Loaded = True
    End Sub



    ''' <summary>
    ''' Fills HIRFcw from the CSV file F, with L as the array's upper bound. Each non-M line gives
    ''' frequency MHz, net power W, boresight gain dBi and 3 dB beamwidth in degrees. The reader is
    ''' closed in Finally even when a field fails to convert.
    ''' </summary>
    Private Sub Load_CWarray(F As String, L As Integer)
        Dim LC As Integer = 0
        Dim cReader As System.IO.StreamReader
        Dim Line As String
        ReDim HIRFcw(L)
        cReader = My.Computer.FileSystem.OpenTextFileReader(F)
        Try
            Do
                Line = cReader.ReadLine() 'But do only if it is not marked by "M"
                ' At end of file Line is Nothing and still passes this test. ReadDataField then
                ' returns Nothing and CDbl gives 0, so a FreqMHz of 0 is written after the last
                ' row; Calculate stops there. A blank line yields the same zero entry.
                If Mid(Line, 1, 1) <> "M" Then
                    HIRFcw(LC).FreqMHz = CDbl(ReadDataField(Line, 1, 4))
                    HIRFcw(LC).PNet = CDbl(ReadDataField(Line, 2, 4)) 'HIRF Net input power to the antenna W
                    HIRFcw(LC).GdBiBoreSight = CDbl(ReadDataField(Line, 3, 4)) 'boresigsht gain dBi
                    HIRFcw(LC).Beam_3dB = CDbl(ReadDataField(Line, 4, 4)) 'Beam to 3dB
                    LC = LC + 1
                End If
            Loop Until Line Is Nothing
        Finally
            cReader.Close()
        End Try
        cReader = Nothing
        ' Lets Calculate use the CW array.
        C_HIRFfileLoaded = True
    End Sub

    ''' <summary>
    ''' Pulsed counterpart of Load_CWarray, filling HIRFpulsed and setting P_HIRFfileLoaded.
    ''' </summary>
    Private Sub Load_PULSEDarray(F As String, L As Integer)
        Dim LC As Integer = 0
        Dim cReader As System.IO.StreamReader
        Dim Line As String
        ReDim HIRFpulsed(L)
        cReader = My.Computer.FileSystem.OpenTextFileReader(F)
        Try
            Do
                Line = cReader.ReadLine() 'But do only if it is not marked by "M"
                If Mid(Line, 1, 1) <> "M" Then
                    HIRFpulsed(LC).FreqMHz = CDbl(ReadDataField(Line, 1, 4))
                    HIRFpulsed(LC).PNet = CDbl(ReadDataField(Line, 2, 4)) 'HIRF Net input power to the antenna W
                    HIRFpulsed(LC).GdBiBoreSight = CDbl(ReadDataField(Line, 3, 4)) 'boresigsht gain dBi
                    HIRFpulsed(LC).Beam_3dB = CDbl(ReadDataField(Line, 4, 4)) 'Beam to 3dB
                    LC = LC + 1
                End If
            Loop Until Line Is Nothing
        Finally
            cReader.Close()
        End Try
        cReader = Nothing
        P_HIRFfileLoaded = True
    End Sub

    ''' <summary>
    ''' Recomputes the three calculated point lists for the selected type from the loaded array, the
    ''' distance scroll bar and the margin, then redraws. When Loaded is False or no file of that
    ''' type is loaded, it exits before UpDateGraph, so nothing is redrawn.
    ''' </summary>
    Private Sub Calculate()
        If Loaded = False Then Exit Sub
        PP_BoreSightField.Clear()
        PP_AreaFromDistance.Clear()
        PP_CornersField.Clear()
        Dim LC As Integer = 0
        Dim PNet As Double
        Dim FreqMhz As Double
        Dim GainNumBoreSight As Double
        Dim HIRF_D As Double
        Dim Margin As Double
        Dim Beam_3dB As Double
        Dim BoreSight As Double
        Dim AreaM As Double
        ' Only the exact texts CW and Pulsed are handled; any other text leaves the cleared lists
        ' empty before the redraw.
        Select Case cbo_FieldType.Text
            Case "CW"
                If C_HIRFfileLoaded = False Then Exit Sub
                ' Ends at the first entry with FreqMHz 0, the one the loader writes for the
                ' end-of-file read.
                Do Until HIRFcw(LC).FreqMHz = 0
                    PNet = HIRFcw(LC).PNet
                    ' dBi to power ratio: 10 dBi gives 10 ^ 1 = 10.
                    GainNumBoreSight = 10 ^ (HIRFcw(LC).GdBiBoreSight / 10)
                    HIRF_D = hs_Distance.Value / 100
                    ' The margin in dB is turned into a field (voltage) ratio: 6 dB gives 10 ^
                    ' 0.3, about 1.995.
                    Margin = 10 ^ CDbl(ud_Margin.Value / 20)
                    ' E = sqrt(30 * P * G) / d. For 100 W, 10 dBi and a distance of 100 cm:
                    ' sqrt(30000) / 1 = 173.2 V/m, and with a 6 dB margin, 173.2 / 1.995 = 86.8
                    ' V/m.
                    BoreSight = ((Math.Sqrt(30 * PNet * GainNumBoreSight)) / HIRF_D) / Margin 'boresight V/m
                    ' Width covered by the 3 dB beam at distance d is 2 * d * sin(beamwidth / 2).
                    ' For 60 degrees at 100 cm: 2 * 1 * 0.5 = 1 m.
                    Beam_3dB = Math.Sin(Radian(HIRFcw(LC).Beam_3dB / 2)) * (hs_Distance.Value / 100) * 2
                    If HIRFcw(LC).FreqMHz = 100 Then Debug.Print("Angle: " & CStr(HIRFcw(LC).Beam_3dB) & vbTab & "Dist: " & vbTab & CStr(hs_Distance.Value) & vbTab & "Area: " & CStr(Beam_3dB))
                    PP_BoreSightField.Add(HIRFcw(LC).FreqMHz, BoreSight)
                    ' The corners curve is the boresight value scaled by a fixed 0.99.
                    PP_CornersField.Add(HIRFcw(LC).FreqMHz, BoreSight * 0.99)
                    PP_AreaFromDistance.Add(HIRFcw(LC).FreqMHz, Beam_3dB)
                    LC = LC + 1
                Loop
            Case "Pulsed"
                If P_HIRFfileLoaded = False Then Exit Sub
                Do Until HIRFpulsed(LC).FreqMHz = 0
                    PNet = HIRFpulsed(LC).PNet
                    GainNumBoreSight = 10 ^ (HIRFpulsed(LC).GdBiBoreSight / 10)
                    HIRF_D = hs_Distance.Value / 100
                    Margin = 10 ^ CDbl(ud_Margin.Value / 20)
                    BoreSight = ((Math.Sqrt(30 * PNet * GainNumBoreSight)) / HIRF_D) / Margin 'boresight V/m
                    Beam_3dB = Math.Sin(Radian(HIRFpulsed(LC).Beam_3dB / 2)) * (hs_Distance.Value / 100) * 2
                    PP_BoreSightField.Add(HIRFpulsed(LC).FreqMHz, BoreSight)
                    PP_CornersField.Add(HIRFpulsed(LC).FreqMHz, BoreSight * 0.99)
                    PP_AreaFromDistance.Add(HIRFpulsed(LC).FreqMHz, Beam_3dB)
                    LC = LC + 1
                Loop
        End Select
        Debug.Print("Calculations ready")
        UpDateGraph()
    End Sub

    ''' <summary>
    ''' Resets the ZedGraph pane: log frequency and V/m axes, a linear Y2 axis for widths in metres,
    ''' colours, font sizes and titles. The curves are removed, so UpDateGraph must run afterwards
    ''' to show data again.
    ''' </summary>
    Private Sub PrePareZedGraph()
        Dim FontSize As Integer = 9
        With ZG_hirf
            With .GraphPane
                .CurveList.Clear()
                .XAxis.Type = ZedGraph.AxisType.Log
                .YAxis.Type = ZedGraph.AxisType.Log
                ' Y2 is fixed to 0 to 2 metres; widths beyond 2 m fall above the visible range.
                .Y2Axis.Type = ZedGraph.AxisType.Linear
                .XAxis.Scale.Min = 0.01
                .XAxis.Scale.Max = 50000
                .XAxis.IsVisible = True
                .XAxis.Scale.MinorStep = -1
                .YAxis.Scale.Min = 1
                .YAxis.Scale.Max = 10000
                .YAxis.IsVisible = True
                .YAxis.MinorTic.Size = 0
                .YAxis.MajorTic.Size = 0
                .YAxis.Scale.FontSpec.FontColor = Color.Blue
                .YAxis.Scale.FontSpec.IsBold = True
                .YAxis.Title.FontSpec.FontColor = Color.Blue

                .Y2Axis.Scale.Min = 0
                .Y2Axis.Scale.FontSpec.FontColor = Color.Orange
                .Y2Axis.Scale.FontSpec.IsBold = True
                .Y2Axis.Title.FontSpec.FontColor = Color.Orange
                .Y2Axis.Scale.Max = 2
                .Y2Axis.IsVisible = True
                .Y2Axis.MinorTic.Size = 0
                .Y2Axis.MajorTic.Size = 0
                .Y2Axis.MajorGrid.IsVisible = True

                .Title.Text = "RF Field analysis"
                .Title.FontSpec.Size = FontSize
                .Legend.FontSpec.Size = FontSize
                .XAxis.Scale.FontSpec.Size = FontSize
                .XAxis.Title.FontSpec.Size = FontSize
                .YAxis.Scale.FontSpec.Size = FontSize
                .YAxis.Title.FontSpec.Size = FontSize
                .Y2Axis.Scale.FontSpec.Size = FontSize
                .Y2Axis.Title.FontSpec.Size = FontSize
                .XAxis.Title.Text = "MHz Logarithmic Scale"
                .YAxis.Title.Text = "V/m"
                .Y2Axis.Title.Text = "mtr."
            End With
            ' Recomputes axis layout after the scale changes before the control is refreshed.
            .GraphPane.AxisChange()
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Toggles always-on-top and keeps the menu check mark in step with it.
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

    ''' <summary>
    ''' Sets the shared WebURI and then shows the WebSite form 50 pixels in from the corner of the
    ''' screen that holds the active form.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WUri As String = "https://www.product-site.example/Contact/"
        WebURI = New Uri(WUri)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim WUri As String = "https://en.wikipedia.org/wiki/High-intensity_radiated_field"
        WebURI = New Uri(WUri)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Replaces PP_AreaSpec with the AREA lines of the CW or pulsed area file. Each AREA line adds
    ''' a start and a stop point at the same width, so every band plots as a flat step.
    ''' </summary>
    Public Sub ReadAreaFile(Mode As String)
        Dim tmp As String
        Dim Fstart As Double
        Dim Fstop As Double
        Dim Vm As Double
        Dim reader As System.IO.StreamReader
        ' Because of Option Compare Text, a mode of P also matches Case "p". Any mode other than C
        ' or P leaves reader unset.
        Select Case Mode
            Case "C"
                reader = My.Computer.FileSystem.OpenTextFileReader(AreaCWFile)
            Case "p"
                reader = My.Computer.FileSystem.OpenTextFileReader(AreaPulseFile)
        End Select
        PP_AreaSpec.Clear()
        Do
            tmp = reader.ReadLine
            If Mid(tmp, 1, 4) = "AREA" Then
                Fstart = CDbl(ReadDataField(tmp, 2, 4))
                Fstop = CDbl(ReadDataField(tmp, 3, 4))
                Vm = CDbl(ReadDataField(tmp, 4, 4))
                PP_AreaSpec.Add(Fstart, Vm)
                PP_AreaSpec.Add(Fstop, Vm)
            End If
        Loop Until tmp Is Nothing
        reader.Close()
        reader = Nothing
    End Sub

    ''' <summary>
    ''' Rebuilds PP_FieldSpec and the band list box from the spec lines whose first two characters
    ''' match the standard's first two and whose type field equals Mode. A Mode other than C or P
    ''' adds nothing, leaving only the ALL entry.
    ''' </summary>
    Public Sub ReadFieldSpecFile(Std As String, Mode As String)
        Dim tmp As String
        Dim StandardMID As String = Mid(Std, 1, 2)
        Dim reader As System.IO.StreamReader
        reader = My.Computer.FileSystem.OpenTextFileReader(LevelsFile)
        PP_FieldSpec.Clear()
        ClearLb()
        ' ALL is always the first entry; clicking it restores the full frequency range.
        lb_FreqBands.Items.Add("ALL")
        Do
            tmp = reader.ReadLine
            If Mid(tmp, 1, 2) = StandardMID Then
                Select Case Mode
                    Case "C"
                        ' Field 2 is the type letter; fields 3 and 4 are start and stop MHz and
                        ' field 5 is V/m. The list entry is "start-stop", which lb_FreqBands_Click
                        ' later splits at the hyphen.
                        If ReadDataField(tmp, 2, 6) = "C" Then
                            lb_FreqBands.Items.Add(ReadDataField(tmp, 3, 6) & "-" & ReadDataField(tmp, 4, 6))
                            Dim Fstart As Double = CDbl(ReadDataField(tmp, 3, 6))
                            Dim Fstop As Double = CDbl(ReadDataField(tmp, 4, 6))
                            Dim Vm As Double = CDbl(ReadDataField(tmp, 5, 6))
                            ' Two points with the same level per band make a horizontal segment
                            ' between start and stop.
                            PP_FieldSpec.Add(Fstart, Vm)
                            PP_FieldSpec.Add(Fstop, Vm)
                        End If
                    Case "P"
                        If ReadDataField(tmp, 2, 6) = "P" Then
                            lb_FreqBands.Items.Add(ReadDataField(tmp, 3, 6) & "-" & ReadDataField(tmp, 4, 6))
                            Dim Fstart As Double = CDbl(ReadDataField(tmp, 3, 6))
                            Dim Fstop As Double = CDbl(ReadDataField(tmp, 4, 6))
                            Dim Vm As Double = CDbl(ReadDataField(tmp, 5, 6))
                            PP_FieldSpec.Add(Fstart, Vm)
                            PP_FieldSpec.Add(Fstop, Vm)
                        End If
                End Select

            End If
        Loop Until tmp Is Nothing
        reader.Close()
        reader = Nothing
    End Sub

    ''' <summary>
    ''' Empties the band list by removing the last item until none are left.
    ''' </summary>
    Private Sub ClearLb()
        Do While lb_FreqBands.Items.Count > 0
            lb_FreqBands.Items.RemoveAt(lb_FreqBands.Items.Count - 1)
        Loop
    End Sub

    ''' <summary>
    ''' Returns field FieldNr (1-based) of a comma-separated Line that has Fields fields. For
    ''' "100,50,10,30" with Fields 4, the commas sit at 4, 7 and 10, so field 2 is Mid(Line, 5, 7 -
    ''' 4 - 1) = "50" and field 4 is everything after position 10, "30".
    ''' </summary>
    Public Function ReadDataField(ByVal Line As String, ByVal FieldNr As Integer, ByVal Fields As Integer) As String
        Dim Pos(Fields - 1) As Integer
        Dim LFC As Integer = 1 'line Field counter
        Dim CC As Integer = 1 ' Character Count
        Dim tmp As Integer
        ' Nothing or an empty line returns Nothing, which callers passing the result to CDbl
        ' receive as 0.
        If Line = Nothing Then Exit Function
        If FieldNr = 1 Then 'First position
            ' A line without a comma is field 1 as a whole.
            If InStr(Line, ",") = 0 Then Return Line
            Dim tmp1 = Mid(Line, 1, InStr(Line, ",") - 1)
            ReadDataField = tmp1
            Exit Function
        End If
        ' Stores the position of comma n in Pos(n) for n from 1 to Fields - 1; Pos(0) stays 0.
        Do 'for all positions
            tmp = InStr(CC, Line, ",")
            CC = tmp + 1
            Pos(LFC) = tmp
            LFC = LFC + 1
        Loop Until LFC = Fields
        LFC = LFC - 1
        ' The last field runs from just after the final comma to the end of the line.
        If FieldNr = Fields Then
            Dim tmp1 = Mid(Line, Pos(FieldNr - 1) + 1, Len(Line))
            ReadDataField = tmp1
            Exit Function
        Else
            ' Any other field lies between the comma before it and the comma after it.
            Dim tmp1 = Mid(Line, Pos(FieldNr - 1) + 1, Pos(FieldNr) - Pos(FieldNr - 1) - 1)
            ReadDataField = tmp1
            Exit Function
        End If
    End Function

    ''' <summary>
    ''' Shows the file name loaded for the new type, rereads both spec files for it, then
    ''' recalculates and redraws.
    ''' </summary>
    Private Sub cbo_FieldType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FieldType.SelectedIndexChanged
        If Loaded = False Then Exit Sub
        Timer_Initgraph.Enabled = False
        Select Case cbo_FieldType.Text
            Case "CW"
                ToolStripStatusLabel2.Text = HIRFcwFileName
            Case "Pulsed"
                ToolStripStatusLabel2.Text = HIRFpulsedFileName
        End Select
        ReadFieldSpecFile(cbo_Std.Text, UCase(Mid(cbo_FieldType.Text, 1, 1)))
        ' The area mode letter is not uppercased; with Option Compare Text the case does not
        ' matter.
        ReadAreaFile(Mid(cbo_FieldType.Text, 1, 1))
        Calculate()
        ' This redraw still shows the spec curves when Calculate exits early because no data of
        ' the new type is loaded.
        UpDateGraph()
    End Sub

    ''' <summary>
    ''' Retitles the graph, reloads the field spec for the new standard and sets a frequency range
    ''' by its first two letters.
    ''' </summary>
    Private Sub cbo_Std_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Std.SelectedIndexChanged
        If Loaded = False Then Exit Sub

        ZG_hirf.GraphPane.Title.Text = "RF Field analysis " & cbo_Std.Text
        ZG_hirf.Refresh()
        ReadFieldSpecFile(cbo_Std.Text, UCase(Mid(cbo_FieldType.Text, 1, 1)))
        ' Setting the up-downs fires their ValueChanged handlers, which move the X axis and redraw
        ' before the final UpDateGraph.
        Select Case Mid(cbo_Std.Text, 1, 2)
            Case "MI"
                ud_GrphFstart.Value = 0.01D
                ud_GrphFstop.Value = 50000
            Case "SA"
                ud_GrphFstart.Value = 0.01D
                ud_GrphFstop.Value = 40000
            Case "DO"
                ud_GrphFstart.Value = 100
                ud_GrphFstop.Value = 18000
        End Select

        UpDateGraph()
    End Sub

    ''' <summary>
    ''' A scale change only re-enables the timer; the axes are redrawn on its next tick.
    ''' </summary>
    Private Sub cbo_FreqScale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FreqScale.SelectedIndexChanged
        If Loaded = False Then Exit Sub
        Timer_Initgraph.Enabled = True
    End Sub

    Private Sub cbo_FieldScale_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_FieldScale.SelectedIndexChanged
        If Loaded = False Then Exit Sub
        Timer_Initgraph.Enabled = True
    End Sub

    ''' <summary>
    ''' Draws the axes into pb_Graphs through HG.DrawAxis with a fixed 0.01 to 50000 span, the
    ''' standard in the title and the current scale choices.
    ''' </summary>
    Private Sub Timer_Initgraph_Tick(sender As Object, e As EventArgs) Handles Timer_Initgraph.Tick
        If Loaded = False Then Exit Sub
        HG.DrawAxis(pb_Graphs, 0.01, 50000, 30, pb_Graphs.Width - 30, pb_Graphs.Height - 50, 50, "Field strengths per : " & cbo_Std.Text, ud_Scale.Value, cbo_FreqScale.Text, cbo_FieldScale.Text)
        ' Disabling here makes each enable produce one draw, however many events enabled it before
        ' the tick.
        Timer_Initgraph.Enabled = False
    End Sub

    ''' <summary>
    ''' Moves the lower X limit and redraws. UpDateGraph also reads this value, so both paths agree.
    ''' </summary>
    Private Sub ud_GrphFstart_ValueChanged(sender As Object, e As EventArgs) Handles ud_GrphFstart.ValueChanged
        With ZG_hirf.GraphPane
            .XAxis.Scale.Min = ud_GrphFstart.Value
        End With
        UpDateGraph()
        ZG_hirf.Refresh()
    End Sub

    Private Sub ud_GrphFstop_ValueChanged(sender As Object, e As EventArgs) Handles ud_GrphFstop.ValueChanged
        With ZG_hirf.GraphPane
            .XAxis.Scale.Max = ud_GrphFstop.Value
        End With
        UpDateGraph()
        ZG_hirf.Refresh()
    End Sub

    ''' <summary>
    ''' Unchecked (Not Show is False) clears the area requirement points; checked resets the pane
    ''' and rereads the area file for the current type. Either way UpDateGraph then rebuilds the
    ''' curves.
    ''' </summary>
    Private Sub chk_Requirement_Area_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Requirement_Area.CheckedChanged
        Const Show As Boolean = True
        Select Case chk_Requirement_Area.Checked
            Case Not Show
                PP_AreaSpec.Clear()
                ZG_hirf.GraphPane.Title.Text = "RF Field analysis "
                ZG_hirf.Refresh()
            Case Show
                PrePareZedGraph()
                ReadAreaFile(Mid(cbo_FieldType.Text, 1, 1))
        End Select
        UpDateGraph()
    End Sub

    ''' <summary>
    ''' Unchecked clears the V/m requirement points and the band list; checked reloads both from the
    ''' spec file and restores the title with the standard name.
    ''' </summary>
    Private Sub chk_Requirement_Vm_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Requirement_Vm.CheckedChanged
        Const Show As Boolean = True
        Select Case chk_Requirement_Vm.Checked
            Case Not Show
                PP_FieldSpec.Clear()
                ZG_hirf.GraphPane.Title.Text = "RF Field analysis "
                ZG_hirf.Refresh()
                PrePareZedGraph()
                ClearLb()
            Case Show
                PrePareZedGraph()
                ReadFieldSpecFile(cbo_Std.Text, UCase(Mid(cbo_FieldType.Text, 1, 1)))
                ZG_hirf.GraphPane.Title.Text = "RF Field analysis " & cbo_Std.Text
                ZG_hirf.Refresh()
        End Select
        UpDateGraph()
    End Sub

    ''' <summary>
    ''' Sets the graph range from the clicked band. For "100-200" the hyphen is at 4, so the start
    ''' is Mid(1, 3) = "100" and the stop is Mid(5, 7 - 4) = "200".
    ''' </summary>
    Private Sub lb_FreqBands_Click(sender As Object, e As EventArgs) Handles lb_FreqBands.Click
        Dim ItemIndex As Integer = 0
        Dim Line As Object = lb_FreqBands.SelectedItem
        ' ALL restores the full 0.01 to 50000 MHz range.
        If Line = "ALL" Then
            ud_GrphFstart.Value = 0.01D
            ud_GrphFstop.Value = 50000
        Else
            Dim HyphenPosition As Integer = 0
            If lb_FreqBands.SelectedItem <> Nothing Then
                HyphenPosition = InStr(1, lb_FreqBands.SelectedItem, "-")
                ud_GrphFstart.Value = Val(Mid(lb_FreqBands.SelectedItem, 1, HyphenPosition - 1))
                ud_GrphFstop.Value = Val(Mid(lb_FreqBands.SelectedItem, HyphenPosition + 1, Len(lb_FreqBands.SelectedItem) - HyphenPosition))
                Debug.Print("")
            End If
        End If
        UpDateGraph()
    End Sub

    ''' <summary>
    ''' Updates the distance label and recalculates, since both the field and the illuminated width
    ''' depend on the distance.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles hs_Distance.Scroll
        lbl_EUTdistance.Text = "Antenna to EUT distance " & CStr(hs_Distance.Value) & " cm."
        Calculate()
    End Sub

    ''' <summary>
    ''' Clears the pane's curves and adds one for each checked option from the current point lists,
    ''' so a curve's visibility depends only on its checkbox at the time of the call. The X limits
    ''' are taken from the up-downs on every call.
    ''' </summary>
    Private Sub UpDateGraph()
        ZG_hirf.GraphPane.CurveList.Clear()
        ZG_hirf.GraphPane.XAxis.Title.Text = "MHz Logarithmic Scale. Range " & ud_GrphFstart.Value.ToString & " MHz to " & ud_GrphFstop.Value.ToString & " MHz"
        If chk_Requirement_Vm.Checked = True Then
            ' The requirement curve is dashed green on the V/m axis.
            Dim eSpec As LineItem = ZG_hirf.GraphPane.AddCurve("Field spec", PP_FieldSpec, Color.Green, SymbolType.None)
            eSpec.Line.Style = Drawing2D.DashStyle.Dash
        End If
        If chk_BoreSight.Checked = True Then
            Dim CurveBoreSightField As LineItem = ZG_hirf.GraphPane.AddCurve("BoreSight Vm", PP_BoreSightField, Color.Blue, SymbolType.None)
            CurveBoreSightField.Line.Style = Drawing2D.DashStyle.Solid
            CurveBoreSightField.Line.Width = 1
        End If

        If chk_CornersVm.Checked = True Then
            Dim CurveCornersField As LineItem = ZG_hirf.GraphPane.AddCurve("Cormers Vm", PP_CornersField, Color.LightBlue, SymbolType.None)
            CurveCornersField.Line.Style = Drawing2D.DashStyle.Solid
            CurveCornersField.Line.Width = 2
        End If

        If chk_Requirement_Area.Checked = True Then
            Dim AreaSpec As LineItem = ZG_hirf.GraphPane.AddCurve("Area spec", PP_AreaSpec, Color.Red, SymbolType.None)
            ' Widths go on the Y2 axis, scaled in metres.
            AreaSpec.IsY2Axis = True
            AreaSpec.Line.Style = Drawing2D.DashStyle.Dash
        End If
        If chk_IlumArea.Checked = True Then
            Dim AreaFromDistance As LineItem = ZG_hirf.GraphPane.AddCurve("Area m", PP_AreaFromDistance, Color.Orange, SymbolType.None)
            AreaFromDistance.IsY2Axis = True
            AreaFromDistance.Line.Style = Drawing2D.DashStyle.Solid
            AreaFromDistance.Line.Width = 2
        End If
        ZG_hirf.GraphPane.XAxis.Scale.Min = ud_GrphFstart.Value
        ZG_hirf.GraphPane.XAxis.Scale.Max = ud_GrphFstop.Value

        ' AxisChange must come after the curves are added so the scales account for them.
        ZG_hirf.AxisChange()
        ZG_hirf.Refresh()
        Debug.Print("Graph updated")
    End Sub

    ''' <summary>
    ''' The margin divides every boresight value, so a change needs a recalculation.
    ''' </summary>
    Private Sub ud_Margin_ValueChanged(sender As Object, e As EventArgs) Handles ud_Margin.ValueChanged
        If Loaded = False Then Exit Sub
        Calculate()
    End Sub

    ''' <summary>
    ''' Degrees to radians: 180 gives 2 * pi * 180 / 360 = pi.
    ''' </summary>
    Private Function Radian(A As Double) As Double
        Dim r As Double = (2 * Math.PI * A) / 360
        Return r
    End Function

    ''' <summary>
    ''' Recalculates to redraw; with no data loaded for the current type, Calculate exits before
    ''' redrawing, so the toggle shows only on a later redraw.
    ''' </summary>
    Private Sub chk_IlumArea_CheckedChanged(sender As Object, e As EventArgs) Handles chk_IlumArea.CheckedChanged
        Calculate()
    End Sub

    Private Sub chk_CornersVm_CheckedChanged(sender As Object, e As EventArgs) Handles chk_CornersVm.CheckedChanged
        Calculate()
    End Sub

    Private Sub chk_BoreSight_CheckedChanged(sender As Object, e As EventArgs) Handles chk_BoreSight.CheckedChanged
        Calculate()
    End Sub

    ''' <summary>
    ''' True when this exact form instance is in Application.OpenForms.
    ''' </summary>
    Public Function IsFormOpen(ByVal frm As Form) As Boolean
        If Application.OpenForms.OfType(Of Form).Contains(frm) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Closes any open data viewer, sets the shared flags to the CW data and opens it again 150
    ''' pixels in from the screen corner. The flags are set before Show so they are in place when
    ''' the form opens.
    ''' </summary>
    Private Sub CWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CWToolStripMenuItem.Click
        If IsFormOpen(Clc_seeHIRFdata) Then Clc_seeHIRFdata.Close()
        SeeHIRFcw = True
        SeeHIRFpulsed = False
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_seeHIRFdata.StartPosition = FormStartPosition.Manual
        Clc_seeHIRFdata.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_seeHIRFdata.Show()
    End Sub

    ''' <summary>
    ''' Pulsed counterpart of the CW viewer handler, with the flags reversed.
    ''' </summary>
    Private Sub PulsedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PulsedToolStripMenuItem.Click
        If IsFormOpen(Clc_seeHIRFdata) Then Clc_seeHIRFdata.Close()
        SeeHIRFcw = False
        SeeHIRFpulsed = True
        screen = Screen.FromControl(Form.ActiveForm)
        Clc_seeHIRFdata.StartPosition = FormStartPosition.Manual
        Clc_seeHIRFdata.Location = screen.Bounds.Location + New Point(150, 150)
        Clc_seeHIRFdata.Show()
    End Sub

    Private Sub chk_WattForRequirement_CheckedChanged(sender As Object, e As EventArgs) Handles chk_WattForRequirement.CheckedChanged
        Calculate()
    End Sub
End Class
