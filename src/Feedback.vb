Imports System.Net.Mail

Public Class Feedback

    Dim TT As New TextTools

    Private PreText As String

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub SetIcon()
        ' Takes the icon associated with the running executable's file, as an alternative to the
        ' icon file loaded in Feedback_Load.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub Feedback_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New System.Drawing.Icon(IconFile)

        ToolStripStatusLabel1.Text = " | " & String.Format("Version {0}" & VersionExtension, My.Application.Info.Version.ToString) & " | "

        ' Captured once at load, so btn_Submit_Click uses the form name as it was when this form
        ' opened.
        PreText = FeedBackFromForm & "||"

    End Sub

    Private Sub btn_Submit_Click(sender As Object, e As EventArgs) Handles btn_Submit.Click

        Try

            ' Using disposes both client and message even when Send throws.
            Using SmtpServer As New SmtpClient(), mail As New MailMessage()

                SmtpServer.UseDefaultCredentials = False
                SmtpServer.Credentials = New Net.NetworkCredential("feedback@mail.example", "<SMTP_PASSWORD>")
                SmtpServer.Port = 587
                ' On port 587 SmtpClient upgrades the plain connection with STARTTLS.
                SmtpServer.EnableSsl = True
                SmtpServer.Host = "smtp-mail.outlook.com"

                mail.From = New MailAddress("feedback@mail.example")
                mail.To.Add("feedback@mail.example")
                mail.Subject = "Feedback from WinRFCalc user: " & FeedBackFromForm
                mail.IsBodyHtml = False
                ' Text drops the rich-text formatting, matching IsBodyHtml = False.
                mail.Body = PreText & txt_RTB.Text

                SmtpServer.Send(mail)
            End Using

            ' Reached only after Send returns, so on failure the form stays open with the typed
            ' text kept.
            Me.Close()

        Catch ex As Exception

            TT.MB("Mail error " & ex.ToString)

        End Try

    End Sub

End Class
