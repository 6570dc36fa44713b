''' <summary>
''' The program's own strings that its code hides from a reader. They are not decoded here, so each
''' call fails with the number of the string that was asked for.
''' </summary>
Module StringResolver
    Public Function GetString(ByVal stringNumber As Integer) As String
        Throw New NotSupportedException("String " & stringNumber & " is hidden and not decoded.")
    End Function
End Module
