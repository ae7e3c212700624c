''' <summary>
''' Form that closes from its Exit menu item and, when loaded, colours its top bar and takes its
''' icon and title from shared settings.
''' </summary>
Public Class Clc_ProgramMonitor

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Sub SetIcon()
        'Set the Icon of the form
        If Me.Controls.Count = 0 Then Me.InitializeComponent()
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)

    End Sub

    Private Sub ProgramMonitor_Load(sender As Object, e As EventArgs) Handles Me.Load
        pict_TopBar.BackColor = TopBarColor

        ' This replaces any icon SetIcon already set with the one loaded from IconFile.
        Me.Icon = New Icon(IconFile)

        Me.Text = My.Application.Info.ProductName

    End Sub

End Class
