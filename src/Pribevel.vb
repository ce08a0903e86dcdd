Module Pribevel
    ''' <summary>
    ''' Callers build Windows paths with "\". On Linux "\Docs\Help.pdf" becomes "/Docs/Help.pdf";
    ''' on Windows the name is unchanged. Extension, when given, is appended.
    ''' </summary>
    Friend Function PlatformAdjustedFileName(ByVal FileName As String, ByVal Extension As String) As String
        Return FileName.Replace("\"c, IO.Path.DirectorySeparatorChar) & Extension
    End Function

    Friend Function FileExists(ByVal FileName As String) As Boolean
        Return IO.File.Exists(FileName)
    End Function
End Module
