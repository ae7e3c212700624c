' Shows a computed filter response curve in a ZedGraph control. On load the form styles itself,
' disables the on-top menu item when ProVersion is False, sets up the pane with InitGraph and then
' plots with DrawGraph. DrawGraph depends on GP, which InitGraph assigns, so it must run after
' InitGraph. The menu handlers close the form, open the feedback window and toggle whether the
' form stays on top.
Imports ZedGraph
Imports System.Drawing
Imports System.Math

Public Class Clc_Graph_IDF
    Dim FontSize As Integer = 13
    ''' <summary>
    ''' Stays Nothing until InitGraph assigns the control's pane; DrawGraph uses it afterwards.
    ''' </summary>
    Dim GP As GraphPane
    Dim TT As New TextTools
    '******************************************************************
    ' Starting point
    '******************************************************************
    Private Sub Graph_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(Globals.IconFile)

        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        InitGraph()
        DrawGraph()
        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) + " | "
        WebReply = TT.DataToElravo("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
    End Sub
    Sub InitGraph()

        GP = ZG_Filter.GraphPane  'ZedGraph Control

        ' Set the titles and axis labels
        GP.Title.Text = "InterDigital Filter curve"
        GP.Title.FontSpec.Size = FontSize
        GP.YAxis.Title.Text = "dB"
        GP.XAxis.Title.FontSpec.Size = FontSize
        GP.XAxis.Title.Text = "MHz"
        GP.YAxis.Title.FontSpec.Size = FontSize
        GP.Y2Axis.IsVisible = False
        GP.YAxis.MajorGrid.IsVisible = True

        ' Setting Min and Max explicitly fixes the X range, so AxisChange in DrawGraph fits only
        ' the Y axis to the data.
        GP.XAxis.Scale.Min = Fstart
        GP.XAxis.Scale.Max = Fstop

    End Sub
    Sub DrawGraph()

        ' Clearing first makes each call replace the curve instead of stacking another copy; the
        ' plot shows FilterPPList as it is at the moment of the call.
        GP.CurveList.Clear()
        Dim curve1 As LineItem = GP.AddCurve("Filter Curve", FilterPPList, Color.Red, SymbolType.None)

        ' Scales must be recomputed for the new points before Refresh repaints, otherwise the old
        ' axis ranges stay in place.
        GP.AxisChange()
        ZG_Filter.Refresh()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        ' Places the feedback window 50 pixels right of and below the top-left corner of the
        ' screen that holds the active form.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)

        Dim FeedbackUrl As String = "https://feedback.example/Contact/"
        WebURI = New Uri(FeedbackUrl)
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub OnTopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OnTopToolStripMenuItem.Click
        ' StayOnTop matches the menu checkbox and allows the menu item to toggle the current status.

        If TopMost = True Then
            TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
