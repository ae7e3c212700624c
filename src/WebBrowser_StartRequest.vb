' Hosts a WebView2 page for requesting a start code. After each completed navigation it marks the
' browser as loaded and enables the Welcome form's OK button with a green colour and new text.
' Closing this form also closes Welcome.
Imports System.Data.SqlClient
Imports Microsoft.Web.WebView2.WinForms
Imports Microsoft.Web.WebView2.Core

Public Class WebBrowser_StartRequest

#Region "Variables"


#End Region

#Region "Form"

    Private Sub WebBrowser_StartRequest_Load(sender As Object, e As EventArgs) Handles Me.Load
        pict_TopBar.BackColor = TopBarColor
        WebView21.Dock = DockStyle.Fill
        AddHandler WebView21.NavigationCompleted, AddressOf Eindelijk
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        ' The Welcome form closes along with this window, including when Exit in the menu is used.
        Welcome.Close()
    End Sub

    Private Sub Eindelijk()
        BrowserIsLoaded = True
        WebView21.Visible = False
        WebView21.Visible = True

        Debug.Print("  ----------------   Contact page Welcome for start code loaded from vendor-site.example    ----------------------")

        ' Welcome's button is changed only if its window handle already exists.
        If Welcome.IsHandleCreated Then
            Welcome.btn_OK.Enabled = True
            Welcome.btn_OK.BackColor = Color.LightGreen
            Welcome.btn_OK.Text = "Request your start code"
        End If

    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
#End Region

#Region "Functions"

    Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)

#End Region

End Class
