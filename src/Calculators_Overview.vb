' Lists the calculator forms found in this assembly and opens the one the user double-clicks. On
' load, reflection collects each type that derives directly from Form and whose name contains
' "Clc_". The sorted list box holds those type names. A double-click turns the chosen name back
' into a type and shows a new instance of it.
Option Compare Text

Public Class Calculators_Overview
    Dim TT As TextTools = New TextTools()

    ''' <summary>
    ''' Flips TopMost and keeps the menu check mark matching it.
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

    Private Sub Calculators_Overview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Icon(IconFile)

        ' Non-Pro builds disable the on-top toggle. The text set in either branch is replaced by
        ' the calculator count at the end of loading.
        If ProVersion = False Then
            OnTopToolStripMenuItem.Enabled = False
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If

        ToolTip1.AutomaticDelay = 500
        ToolTip1.AutoPopDelay = 32767
        ToolTip1.ReshowDelay = 10

        ToolStripStatusLabel1.Text = " | " + String.Format("Version {0}" + VersionExtension, My.Application.Info.Version.ToString) + " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        Dim Selfmade_Assembly As System.Reflection.Assembly
        Selfmade_Assembly = System.Reflection.Assembly.GetExecutingAssembly
        Dim T As System.Type
        Dim allTypes() As Type = Selfmade_Assembly.GetTypes
        For Each T In allTypes
            ' Only direct subclasses of Form match, so a form that inherits from another custom
            ' form is skipped.
            If UCase(T.BaseType.ToString) = "SYSTEM.WINDOWS.FORMS.FORM" Then
                ' InStr returns a 1-based position, so any nonzero result counts as a match; for
                ' example, "Clc_Area" gives 1.
                If InStr(T.Name, "Clc_", CompareMethod.Text) Then
                    Calculators_List.Items.Add(T.Name)
                End If
            End If
        Next T

        Calculators_List.Sorted = True
        ToolStripStatusLabel2.Text = "| " + Calculators_List.Items.Count.ToString + " calculators total"
        Calculators_List.Refresh()

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Calculators_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Calculators_List.DoubleClick

        If Calculators_List.SelectedItem Is Nothing Then Exit Sub
        ' Assumes each listed calculator sits in this form's namespace. Each double-click opens a
        ' separate new window.
        Dim CalculatorPath As String = Me.GetType.Namespace + "." + Calculators_List.SelectedItem.ToString
        Dim CalculatorForm As Form = CType(Activator.CreateInstance(Type.GetType(CalculatorPath)), Form)
        CalculatorForm.StartPosition = FormStartPosition.CenterScreen
        CalculatorForm.Show()

    End Sub

End Class
