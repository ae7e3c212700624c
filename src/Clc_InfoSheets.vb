''' <summary>
''' Lists the application notes and help files (PDF) in PDFfilepath and opens the one that is
''' double-clicked in the datasheet viewer. Controls and layout are set in the designer partial.
''' </summary>
Public Class Clc_InfoSheets
    Private TT As New TextTools

    Private Sub Clc_InfoSheets_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Icon = New Icon(IconFile)
        If ProVersion = False Then
            ToolStripStatusLabel2.Text = StatusText2
        Else
            ToolStripStatusLabel2.Text = ""
        End If
        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "
        WebReply = TT.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)

        lst_Sheets.Items.Clear()
        If IO.Directory.Exists(PDFfilepath) Then
            For Each FileName As String In IO.Directory.GetFiles(PDFfilepath, "*.pdf")
                lst_Sheets.Items.Add(IO.Path.GetFileName(FileName))
            Next
        End If
        If lst_Sheets.Items.Count = 0 Then
            lbl_Info.Text = "No info sheets found in " & PDFfilepath
        End If
    End Sub

    Private Sub lst_Sheets_DoubleClick(sender As Object, e As EventArgs) Handles lst_Sheets.DoubleClick
        If lst_Sheets.SelectedItem Is Nothing Then Exit Sub
        PDFviewerfile = PDFfilepath & lst_Sheets.SelectedItem.ToString
        Clc_DatasheetViewer.Show()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Cursor = Cursors.AppStarting
        screen = Screen.FromControl(Form.ActiveForm)
        WebSite.StartPosition = FormStartPosition.Manual
        WebSite.Location = screen.Bounds.Location + New Point(50, 50)
        WebURI = New Uri("https://vendor.example/Contact/")
        WebSite.Show()
        Cursor = Cursors.Default
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
