' Computes the radio horizon between two antennas from their heights and shows it in a chosen
' unit. On load the unit lists and heights are set and Calculate runs. Each change to a height or
' unit control runs Calculate again, which converts both heights to metres, applies 3.57·(√H1+√H2)
' to get kilometres, and writes the converted range. The menu handlers toggle always-on-top or
' open the shared WebSite form at an address held in WebURI.
Imports WinRFCalc.Globals

Public Class Clc_RadioHorizon

    Dim TT As TextTools = New TextTools

#Region "FORM"

    Private Sub Clc_RadioHorizon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)
        If ProVersion = False Then
            WikipediaToolStripMenuItem.Enabled = False
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        '------------------------------------------------------------------------------------
        'ToolTips
        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767 '32,8 sek ' Standard: 5000 Millisekunden (5 sek.)
        ToolTip1.ReshowDelay = 10
        '------------------------------------------------------------------------------------
        cbo_H1_unit.SelectedIndex = 0
        cbo_H2_unit.SelectedIndex = 0
        cbo_Range_Unit.SelectedIndex = 0
        ' Setting SelectedIndex and Value above raises the change handlers, so Calculate can run
        ' several times during load. The explicit call still gives a result if none of these
        ' values actually changed.
        ud_H1.Value = 10
        ud_H2.Value = 10
        Call Calculate()
    End Sub

#End Region

#Region "Calculation"

    Private Sub Calculate()

        ' The factors treat index 0 as metres, 1 as kilometres, 2 as feet and 3 as miles. With no
        ' selection (index -1) the height stays 0.
        Dim H1 As Double
        Select Case cbo_H1_unit.SelectedIndex
            Case 0 : H1 = ud_H1.Value
            Case 1 : H1 = ud_H1.Value * 1000
            Case 2 : H1 = ud_H1.Value / 3.28
            Case 3 : H1 = ud_H1.Value * 1609
        End Select

        Dim H2 As Double
        Select Case cbo_H2_unit.SelectedIndex
            Case 0 : H2 = ud_H2.Value
            Case 1 : H2 = ud_H2.Value * 1000
            Case 2 : H2 = ud_H2.Value / 3.28
            Case 3 : H2 = ud_H2.Value * 1609
        End Select

        Dim v As Double
        ' v is in kilometres. For example, two 10 m antennas give 3.57·(3.1623+3.1623) = 22.5787
        ' km, shown as 22.58 in kilometres or 22578.66 in metres.
        v = 3.57 * (Math.Sqrt(H1) + Math.Sqrt(H2))

        Select Case cbo_Range_Unit.SelectedIndex
            ' The "#.00" format always gives two decimals but drops a leading zero, so a result of
            ' 0 shows as ".00".
            Case 0 : txt_Range.Text = Format(v * 1000, "#.00")
            Case 1 : txt_Range.Text = Format(v, "#.00")
            Case 2 : txt_Range.Text = Format(v * 1000 * 3.28, "#.00")
            Case 3 : txt_Range.Text = Format(v / 1.609, "#.00")
        End Select

    End Sub

#End Region

#Region "Top-Menubar"

    Private Sub OnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnTopToolStripMenuItem.Click
        If Me.TopMost = True Then
            Me.TopMost = False
            OnTopToolStripMenuItem.Checked = False
        Else
            Me.TopMost = True
            OnTopToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeedbackToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        ' Places WebSite 50 pixels right of and below the top-left corner of the screen holding
        ' the active form. WebURI is set before Show, and the encyclopedia handler below repeats
        ' these steps with another address.
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim u As String = "https://feedback.example/Contact/"
        WebURI = New Uri(u)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub WikipediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WikipediaToolStripMenuItem.Click
        Me.Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        Dim u As String = "https://en.wikipedia.org/wiki/Line-of-sight_propagation"
        WebURI = New Uri(u)
        WebSite.Show()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

    ''' <summary>
    ''' This and each handler below recompute the range on any input change, so txt_Range always
    ''' matches the current controls.
    ''' </summary>
    Private Sub ud_H1_ValueChanged(sender As Object, e As EventArgs) Handles ud_H1.ValueChanged
        Call Calculate()
    End Sub

    Private Sub ud_H2_ValueChanged(sender As Object, e As EventArgs) Handles ud_H2.ValueChanged
        Call Calculate()
    End Sub

    Private Sub cbo_H1_unit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_H1_unit.SelectedIndexChanged
        Call Calculate()
    End Sub

    Private Sub cbo_H2_unit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_H2_unit.SelectedIndexChanged
        Call Calculate()
    End Sub

    Private Sub cbo_Range_Unit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbo_Range_Unit.SelectedIndexChanged
        Call Calculate()
    End Sub


End Class
