''' <summary>
''' Messages that the forms show.
''' </summary>
Module Messages
    Public Const MSG_LIMIT_ERR As String = "This copy is not licensed: it keeps at most two clients."
End Module
