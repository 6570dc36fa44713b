''' <summary>
''' Builds a connection string ending with the application's startup folder and a backslash.
''' </summary>
Module AppPaths
    Public ConnectionString As String = "" & Application.StartupPath & "\"
End Module
