Option Explicit On
Option Strict On

Imports Microsoft.Web.WebView2.Core

Public Class WebSite

    'https://www.spreadsheetweb.com/getting-started-webview2-winforms-net-core-net-5/

    'Dit is om de macro te vinden die aangeroepen moet worden na volledig laden van de html pagina
    Public Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)

    Private Sub WebSite_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Without internet the warning is shown and the form closes before any page is set.
        If Not InternetIsOn Then
            Dim loadResult As Object = MessageBox.Show("Cannot load the webpage.", "No internet", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Close()
        Else
            WebView21.Source = WebURI
            WebView21.Dock = DockStyle.Fill
            AddHandler WebView21.NavigationCompleted, AddressOf Eindelijk
        End If
    End Sub

    Private Sub Eindelijk(sender As Object, e As CoreWebView2NavigationCompletedEventArgs)
        ' Restores the normal cursor once a navigation has completed.
        Cursor = Cursors.Default
    End Sub


End Class
