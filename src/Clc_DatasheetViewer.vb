Imports System.IO

''' <summary>
''' Shows the PDF named in PDFviewerfile. Callers set PDFviewerfile and call Show, also while the
''' viewer is open, so Show loads the file every time.
''' </summary>
Public Class Clc_DatasheetViewer

    Private Sub DatasheetViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = New Icon(IconFile)
    End Sub

    Public Shadows Sub Show()
        MyBase.Show()
        ShowPDF()
    End Sub

    Private Sub ShowPDF()
        If File.Exists(PDFviewerfile) Then
            WebView21.Source = New Uri(Path.GetFullPath(PDFviewerfile))
            Text = PDFviewerfile
        Else
            Text = "File not found: " & PDFviewerfile
        End If
    End Sub

End Class
