Module MyLocation

    ''' <summary>
    ''' The installer's own folder, ending in "\", so a file name can be joined to it directly.
    ''' </summary>
    Public strMyLocation As String

    Public Sub GetAppPath()
        strMyLocation = My.Application.Info.DirectoryPath & "\"
    End Sub

End Module
