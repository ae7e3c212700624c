''' <summary>
''' Holds a reply's ok flag and its latest-version record, whose version, date and info are all
''' strings.
''' </summary>
Public Class JsonRoot
    Public Property ok As Boolean
    Public Property latestversion As JsonLatestVersion
End Class

Public Class JsonLatestVersion
    Public Property version As String
    Public Property versiondate As String
    Public Property versioninfo As String
End Class
