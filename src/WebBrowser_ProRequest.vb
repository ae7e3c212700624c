' Hosts a WebView2 page in this form. After each completed navigation it marks the browser as
' loaded and turns the purchase buttons on Clc_Pro_Upgrade and Welcome green with new captions.
' Load hooks up that handler, and closing this form also closes Clc_Pro_Upgrade.
Imports System.Data.SqlClient
Imports Microsoft.Web.WebView2.WinForms
Imports Microsoft.Web.WebView2.Core

Public Class WebBrowser_ProRequest

#Region "Variables"


#End Region

#Region "Form"
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles Me.FormClosing
        ' The Clc_Pro_Upgrade form closes together with this window, including when Exit in the
        ' menu starts the close.
        Clc_Pro_Upgrade.Close()
    End Sub

    Private Sub WebBrowser_ProRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        WebView21.Dock = DockStyle.Fill

        ' Eindelijk takes no parameters, which VB's relaxed delegate conversion allows, and it
        ' runs after every completed navigation, not only the first.
        AddHandler WebView21.NavigationCompleted, AddressOf Eindelijk
    End Sub

    Private Sub Eindelijk()
        BrowserIsLoaded = True
        WebView21.Visible = False
        WebView21.Visible = True

        Debug.Print("  ----------------   Contact page ProRequest loaded from vendor-site.example    ----------------------")

        ' Each button is restyled only on a form whose window handle already exists.
        If Clc_Pro_Upgrade.IsHandleCreated Then
            Clc_Pro_Upgrade.btn_ToClipBoard.BackColor = Color.LightGreen
            Clc_Pro_Upgrade.btn_ToClipBoard.Text = "Yes!, I want to buy a license"
        End If

        If Welcome.IsHandleCreated Then
            Welcome.btn_OK.Enabled = True
            Welcome.btn_OK.BackColor = Color.LightGreen
            Welcome.btn_OK.Text = "Request your start code"
        End If

    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
#End Region

#Region "Functions"

    Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)


#End Region

End Class
