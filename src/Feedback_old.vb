' Collects user feedback and hands it to TextTools.DataToRodem. Load styles the form, sends an
' "[OF]" message and builds the PreText prefix from FeedBackFromForm. Submit then sends that
' prefix plus the typed text tagged "[FB]" and closes the form, so it relies on Load having run
' first.
Imports System.Reflection

Public Class Feedback_old
#Region "Init"
    Private TxtTool As New TextTools
    Private PreText As String
#End Region ' Init
#Region "Form"
    Public Sub SetIcon()
        ' Builds the controls only if none exist yet, so they are not created twice.
        If Me.Controls.Count = 0 Then InitializeComponent()
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub Feedback_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.Icon = New Drawing.Icon(IconFile)
        ToolStripStatusLabel1.Text = MyCompanyName + " | " + String.Format("Version {0}" + VersionExtension,
        My.Application.Info.Version.ToString) + " | "
        WebReply = TxtTool.DataToRodem("[OF]", MyRandomNumber.ToString, Me.Name, WebReplyMsg, InternetIsOn)
        ' The "||" separates the originating form from the feedback text in the submitted message.
        PreText = FeedBackFromForm + "||"
    End Sub
#End Region ' Form

    Private Sub btn_Submit_Click(sender As Object, e As EventArgs) Handles btn_Submit.Click
        Dim MyMsg As String
        MyMsg = PreText + txt_Feedback.Text
        WebReply = TxtTool.DataToRodem("[FB]", MyRandomNumber.ToString, Me.Name, MyMsg, InternetIsOn)
        Me.Close()
    End Sub
End Class
