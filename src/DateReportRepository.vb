Imports System.Data.OleDb

Public NotInheritable Class DateReportRepository
    ''' <summary>
    ''' Retrieves the due dates up to and including a target date.
    ''' </summary>
    ''' <param name="status">1 = all, 2 = pending (no completion date), 3 = completed.</param>
    ''' <param name="clientId">The client, or 0 for every client.</param>
    ''' <param name="targetDate">The last day that is listed.</param>
    Public Function LoadByDate(ByVal status As Byte, ByVal clientId As Integer, ByVal targetDate As Date) As DataTable
        Dim objDS As DataSet = New DataSet
        Dim objConnect As New OleDbConnection(My.Settings.TDDataConnectionString)
        Dim objCommand As New OleDbCommand("SELECT Id, TaskName, Itration, TargetDate, CompletionDate, Comments FROM DueDates WHERE TargetDate < ?", objConnect)
        objCommand.Parameters.AddWithValue("@TargetDate", targetDate.Date.AddDays(1))

        If clientId <> 0 Then
            objCommand.CommandText &= " AND ClientId = ?"
            objCommand.Parameters.AddWithValue("@ClientId", clientId)
        End If
        If status = 2 Then
            objCommand.CommandText &= " AND CompletionDate IS NULL"
        ElseIf status = 3 Then
            objCommand.CommandText &= " AND CompletionDate IS NOT NULL"
        End If

        Dim objDAdapter As New OleDbDataAdapter(objCommand)
        objDAdapter.Fill(objDS, "DueDates")
        objDAdapter.Dispose()
        LoadByDate = objDS.Tables(0)
    End Function

    ''' <summary>
    ''' Saves the completion of a due date, or deletes it.
    ''' </summary>
    ''' <param name="mode">1 = save completion date and comments, 3 = delete.</param>
    Public Function SaveByDate(ByVal mode As Byte, ByVal id As Integer, ByVal completionDate As Date, ByVal comments As String) As Boolean
        Dim objConnect As New OleDbConnection(My.Settings.TDDataConnectionString)
        Dim objCommand As New OleDbCommand(String.Empty, objConnect)

        If mode = 1 Then
            objCommand.CommandText = "UPDATE DueDates SET CompletionDate = ?, Comments = ? WHERE Id = ?"
            objCommand.Parameters.AddWithValue("@CompletionDate", completionDate)
            objCommand.Parameters.AddWithValue("@Comments", comments)
            objCommand.Parameters.AddWithValue("@Id", id)
        ElseIf mode = 3 Then
            objCommand.CommandText = "DELETE FROM DueDates WHERE Id = ?"
            objCommand.Parameters.AddWithValue("@Id", id)
        Else
            Return False
        End If

        objConnect.Open()
        objCommand.ExecuteNonQuery()
        objConnect.Close()
        SaveByDate = True
    End Function
End Class
