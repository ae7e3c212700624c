Public Class Clc_StripLine_Attenuator


    'TEM Cell (TL) matching attenuator
    'TEM Cell matching attenuator
    Private Sub Clc_TEM_Attenuator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & Globals.VersionExtension, My.Application.Info.Version.ToString) & " | "

    End Sub

End Class
