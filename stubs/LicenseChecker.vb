' Stand-in for the outside licensing library. It holds no key and always refuses: the program runs
' unlicensed, with the limits that the program itself sets for that case.
Public NotInheritable Class LicenseChecker

    Public Shared Sub SetInstallKey(ByVal installKey As String)
    End Sub

    Public Shared Sub Validate(ByVal silent As Boolean)
    End Sub

    Public Shared Function IsInvalid() As Boolean
        Return True
    End Function

    Public Shared Sub ShowAbout()
        MsgBox(Application.ProductName & " " & Application.ProductVersion & vbCrLf & "not licensed", MsgBoxStyle.Information, "About")
    End Sub

End Class
