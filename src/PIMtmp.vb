''' <summary>The PIM settings file of the session (PIMTempFile), kept by the PIM forms.</summary>
Module PIMtmp

    ''' <summary>
    ''' Writes PS as record 1 of PIMTempFile in Random mode, the layout the defaults writer at start
    ''' uses and Clc_PIM2400 reads back.
    ''' </summary>
    Public Sub PIMtmpWrite()
        FileNumber = FreeFile()
        FileOpen(FileNumber, PIMTempFile, OpenMode.Random, , , RecLenPS)
        FilePut(FileNumber, PS, 1)
        FileClose(FileNumber)
    End Sub

End Module
