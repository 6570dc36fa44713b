Partial Class Report
    Partial Class PendingDataTable

    End Class
End Class
