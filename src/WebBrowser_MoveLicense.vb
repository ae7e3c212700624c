' Hosts a WebView2 browser that fills the form. When a page finishes loading, it sets the shared
' BrowserIsLoaded flag and unlocks the move-license button on MyIDInfo. Load must run first,
' because it attaches the handler that does this.
Imports Microsoft.Web.WebView2.Core

Public Class WebBrowser_MoveLicense

    Public Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)

    Private Sub Form_Closing(sender As Object, e As System.EventArgs) Handles MyBase.FormClosing
    End Sub

    Private Sub WebBrowser_ProRequest_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pict_TopBar.BackColor = TopBarColor
        Me.WebView21.Dock = DockStyle.Fill

        ' Handles the Webview to come into focus so you have access to the KeyDown stuff
        AddHandler WebView21.NavigationCompleted, AddressOf Eindelijk
    End Sub


    ''' <summary>
    ''' VB relaxed delegate conversion lets this parameterless method handle NavigationCompleted, so
    ''' the sender and event arguments are ignored.
    ''' </summary>
    Private Sub Eindelijk()
        BrowserIsLoaded = True
        Me.WebView21.Visible = False
        Me.WebView21.Visible = True
#If DEBUG Then
        Debug.Print("  ----------------   Contact page ProRequest loaded from vendor.example    ----------------------")
#End If
        ' The button is only changed when MyIDInfo's window already exists; otherwise the update
        ' is skipped.
        If My.Forms.MyIDInfo.IsHandleCreated Then
            With My.Forms.MyIDInfo
                .btn_MoveLicense.Enabled = True
                .btn_MoveLicense.BackColor = Color.LightGreen
                .btn_MoveLicense.Text = "Request this device being licensed"
            End With
        End If
    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
