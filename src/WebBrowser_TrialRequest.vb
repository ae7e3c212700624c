' Hosts a WebView2 page in a window and, once the page finishes loading, sets BrowserIsLoaded and
' turns Clc_Trial_Request's clipboard button into the trial request button. Load attaches the
' completion handler, and closing this window also closes Clc_Trial_Request if it is still open.
Option Explicit On
Option Strict On

Imports System.Security.Policy
Imports Microsoft.Web.WebView2.Core


Public Class WebBrowser_TrialRequest

    'https://www.spreadsheetweb.com/getting-started-webview2-winforms-net-core-net-5/

    Private Sub WebBrowser_TrialRequest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        WebView21.Dock = DockStyle.Fill
        ' Eindelijk runs after every completed navigation, failed ones included, not just the
        ' first.
        AddHandler WebView21.NavigationCompleted, AddressOf Eindelijk
    End Sub

    'Dit is om de macro te vinden die aangeroepen moet worden na volledig laden van de html pagina
    Public Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)

    'Zorg dat het form gesloten wordt wanneer hoofdform sluit
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        ' Clc_Trial_Request is closed only when it is among the application's open forms.
        If IsFormOpen(Clc_Trial_Request) Then
            Clc_Trial_Request.Close()
        End If
    End Sub

    Private Sub Eindelijk(sender As Object, e As CoreWebView2NavigationCompletedEventArgs)

        BrowserIsLoaded = True
        WebView21.Visible = False
        WebView21.Visible = True

        Debug.Print("  ----------------   Contact page Trial Request loaded from calcvendor.example    ----------------------")
        ' The button is updated only when the window handle of Clc_Trial_Request already exists.
        If Clc_Trial_Request.IsHandleCreated Then
            Clc_Trial_Request.btn_ToClipBoard.Enabled = True
            Clc_Trial_Request.btn_ToClipBoard.BackColor = Color.LightGreen
            Clc_Trial_Request.btn_ToClipBoard.Text = "Click here to request your 30 days free trial"
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Public Function IsFormOpen(frm As Form) As Boolean
        ' Form does not override Equals, so Contains compares by reference and matches only this
        ' exact instance.
        If Application.OpenForms().OfType(Of Form)().Contains(frm) Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
