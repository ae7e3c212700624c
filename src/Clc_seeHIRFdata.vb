Option Compare Text
Imports System.Math
Imports System.IO 'Enables Streamwriter
Public Class Clc_seeHIRFdata
    Dim TT As New TextTools
    Dim Loaded As Boolean = False

    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New System.Drawing.Icon(IconFile)
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2 'Change of status text
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ' VersionExtension is part of the format string, so any braces in it are read as
        ' placeholders.
        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) + " | "
        ToolTip1.AutomaticDelay = 500 'Time until tooltip given [ms]
        ToolTip1.AutoPopDelay = 32767 'Display time of tooltips
        ToolTip1.ReshowDelay = 10 'Time between displaying different tooltips
        If SeeHIRFcw Then '------------------------------CW----------------------------------------------
            Dim DataTable As New DataTable
            ' The columns are untyped, so the values are stored and shown as strings.
            DataTable.Columns.Add("Freq. MHz")
            DataTable.Columns.Add("Net ant power")
            DataTable.Columns.Add("Boresight dBi")
            DataTable.Columns.Add("-3dB Beamwidth")
            Dim Rw As DataRow 'Represents the data columns
            ' An empty array (upper bound -1) gives a table with headers and no rows.
            For I = 0 To HIRFcw.GetUpperBound(0)
                Rw = DataTable.NewRow()
                Rw("Freq. MHz") = HIRFcw(I).FreqMHz
                Rw("Net ant power") = HIRFcw(I).PNet
                Rw("Boresight dBi") = HIRFcw(I).GdBiBoreSight
                Rw("-3dB Beamwidth") = HIRFcw(I).Beam_3dB
                DataTable.Rows.Add(Rw)
            Next
            DGV.DataSource = DataTable
        End If
        '-------------------------------------------------------------------------------------------------------
        If SeeHIRFpulsed Then '------------------------------Pulsed----------------------------------------------
            Dim DataTable As New DataTable
            DataTable.Columns.Add("Freq. MHz")
            DataTable.Columns.Add("Net ant power")
            DataTable.Columns.Add("Boresight dBi")
            DataTable.Columns.Add("-3dB Beamwidth")
            Dim Rw As DataRow 'Represents the data columns
            For I = 0 To HIRFpulsed.GetUpperBound(0)
                Rw = DataTable.NewRow()
                Rw("Freq. MHz") = HIRFpulsed(I).FreqMHz
                Rw("Net ant power") = HIRFpulsed(I).PNet
                Rw("Boresight dBi") = HIRFpulsed(I).GdBiBoreSight
                Rw("-3dB Beamwidth") = HIRFpulsed(I).Beam_3dB
                DataTable.Rows.Add(Rw)
            Next
            DGV.DataSource = DataTable
        End If
        Loaded = True
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' Checked follows TopMost so the menu tick always shows the current state.
        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm) 'Screen of current form
        WebSite.StartPosition = FormStartPosition.Manual
        ' Opens 50 pixels in from the corner of the active form's screen.
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String = ""
        URL = "https://www.vendor-site.example/Contact/"
        WebURI = New Uri(URL)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm) 'Screen of current form
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim URL As String = ""
        URL = "https://www.vendor-site.example/"
        WebURI = New Uri(URL)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    'Method to read a number (specified by FieldNr) form a commend-delimited string with a given number of values
    '----------------------------------------------------------------------------------------------------------------------------
    Public Function ReadDataField(Line As String, FieldNr As Integer, Fields As Integer) As String
        'Line is a comma delimited string with values
        'Fields is the total number of values in Line
        'FieldNr is the number in the list to return
        Dim StartPosition As Integer
        Dim CommaPosition As Integer
        Dim Search As Integer = 1
        Dim ArrayPosition(0 To Fields - 1) As Integer
        Dim LineSplit As String
        ' A null or empty Line returns Nothing.
        If Line = Nothing Then Exit Function
        StartPosition = 1
        ' ..extract requested field
        If FieldNr = 1 Then 'Return the first substring
            If InStr(Line, ",") = 0 Then Return Line
            LineSplit = Mid(Line, 1, InStr(Line, ",") - 1)
            Return LineSplit
        End If
        '..get the location of all the commas & store in ArrayPosition
        Do
            CommaPosition = InStr(Search, Line, ",")
            Search = CommaPosition + 1  'offset to point after last comma
            ' Slot 0 is never written and stays 0, so field k always starts at
            ' ArrayPosition(k-1)+1.
            ArrayPosition(StartPosition) = CommaPosition
            StartPosition += 1
        Loop Until StartPosition = Fields
        StartPosition -= 1   'allows use of StartPosition for bound checking
        If FieldNr = Fields Then 'Last field
            ' Example: for "10,20,30" with Fields = 3, ArrayPosition is {0,3,6}, so field 3 starts
            ' at 7 and runs to the end, giving "30".
            LineSplit = Mid(Line, ArrayPosition(FieldNr - 1) + 1, Len(Line))
            Return LineSplit
        Else
            ' Field N lies between comma N-1 and comma N. For field 2 of "10,20,30" this is
            ' Mid(Line, 4, 6-3-1), giving "20".
            LineSplit = Mid(Line, ArrayPosition(FieldNr - 1) + 1, ArrayPosition(FieldNr) - ArrayPosition(FieldNr - 1) - 1)
            Return LineSplit
        End If
    End Function 'ReadDataField
End Class
