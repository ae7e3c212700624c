' Stand-in for the WebView2 browser control (Microsoft.Web.WebView2.WinForms / .Core).
' The real control needs the Windows-only Edge runtime and cannot render under Mono, and the
' pages it shows (start code, trial, purchase, licence move, feedback) belong to an outside
' server that is not rebuilt here. This plain control holds only the members the program uses:
' it keeps its Source, shows it as text, and reports every navigation as completed without
' success, as a browser does for a page that is not served. Scripts are accepted and not run.

Imports System.Drawing
Imports System.Threading.Tasks
Imports System.Windows.Forms

Namespace Microsoft.Web.WebView2.Core

    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs

        Public ReadOnly Property IsSuccess As Boolean
        Public ReadOnly Property HttpStatusCode As Integer

        Public Sub New(isSuccess As Boolean, httpStatusCode As Integer)
            Me.IsSuccess = isSuccess
            Me.HttpStatusCode = httpStatusCode
        End Sub
    End Class

End Namespace

Namespace Microsoft.Web.WebView2.WinForms

    Public Class CoreWebView2CreationProperties
        Public Property UserDataFolder As String
    End Class

    Public Class WebView2
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private _source As Uri

        Public Event NavigationCompleted As EventHandler(Of Microsoft.Web.WebView2.Core.CoreWebView2NavigationCompletedEventArgs)

        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As CoreWebView2CreationProperties
        Public Property DefaultBackgroundColor As Color
        Public Property ZoomFactor As Double = 1.0R

        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                _source = value
                Text = If(value Is Nothing, "", value.ToString)
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Navigated))
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _source IsNot Nothing Then BeginInvoke(New MethodInvoker(AddressOf Navigated))
        End Sub

        Private Sub Navigated()
            RaiseEvent NavigationCompleted(Me, New Microsoft.Web.WebView2.Core.CoreWebView2NavigationCompletedEventArgs(False, 0))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Function ExecuteScriptAsync(script As String) As Task(Of String)
            Return Task.FromResult("null")
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.Clear(DefaultBackgroundColor)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Point(4, 4), ForeColor)
        End Sub
    End Class

End Namespace
