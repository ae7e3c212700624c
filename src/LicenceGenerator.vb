Imports System.Management 'for the CPU ID

''' <summary>Reads the device's serial numbers that the licence check compares.</summary>
Public Class LicenceGenerator

    Public Function GetMotherBoardSN() As String
        Return ReadWmi("SELECT SerialNumber FROM Win32_BaseBoard")
    End Function

    Public Function GetDriveSerialNumber() As String
        Return ReadWmi("SELECT SerialNumber FROM Win32_PhysicalMedia")
    End Function

    Private Function ReadWmi(ByVal Query As String) As String
        Dim SN As String = ""
        Try
            Using Searcher As New ManagementObjectSearcher(Query)
                For Each Obj As ManagementObject In Searcher.Get()
                    If Obj("SerialNumber") IsNot Nothing Then SN &= Trim(Obj("SerialNumber").ToString)
                Next
            End Using
        Catch ex As Exception
            SN = ""
        End Try
        Return SN
    End Function

End Class
