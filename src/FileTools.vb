''' <summary>Module-level names the program's files use beside Globals: folders it checks at start.</summary>
Public Module FileTools

    ''' <summary>The Compare argument of Replace for a text (case-insensitive) compare.</summary>
    Public Const vbText As CompareMethod = CompareMethod.Text

    Public ReadOnly Property MyCompanyName As String
        Get
            Return My.Application.Info.CompanyName
        End Get
    End Property

    Public Sub CheckExist_SettingsDir()
        FileIO.FileSystem.CreateDirectory(MyRootDirectory & "\WinRFCalc\Settings")
    End Sub

    Public Sub CheckExist_ReportsDir()
        myReportsDir = MyRootDirectory & "\WinRFCalc\Reports"
        FileIO.FileSystem.CreateDirectory(myReportsDir)
    End Sub

    Public Sub CheckExist_PNGDir()
        FileIO.FileSystem.CreateDirectory(myPNGdir)
    End Sub

End Module
