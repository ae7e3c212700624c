''' <summary>
''' Declares the WebBrowser_LoginPW class, which adds no members of its own.
''' </summary>
Public Class WebBrowser_LoginPW

End Class
