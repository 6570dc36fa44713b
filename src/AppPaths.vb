Module AppPaths
    Public BasePath As String = "" & Application.StartupPath & "\"
End Module
