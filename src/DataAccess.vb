Imports System.Data.OleDb

''' <summary>
''' Each method builds its own connection from the TDDataConnectionString setting, and the class has
''' no fields, so one instance can serve a whole form.
''' </summary>
Public NotInheritable Class DataAccess
    ''' <summary>
    ''' Retrieves the staff, with the columns Id and Name.
    ''' </summary>
    Public Function LoadTable() As DataTable
        Dim objDS As DataSet = New DataSet
        Dim objConnect As New OleDbConnection(My.Settings.TDDataConnectionString)
        ' Fill opens the closed connection for the query and closes it again, so no Open or Close
        ' is needed here; Tables(0) is the Staff table that Fill creates.
        Dim objDAdapter As New OleDbDataAdapter("SELECT Id, Name FROM Staff", objConnect)

        objDAdapter.Fill(objDS, "Staff")
        objDAdapter.Dispose()
        LoadTable = objDS.Tables(0)
    End Function

    ''' <summary>
    ''' Updates the table Staff.
    ''' </summary>
    ''' <param name="bytAddMod">1 = addition, 2 = modification, 3 = delete.</param>
    ''' <param name="intStaffId">The ID of the row to modify or delete.</param>
    Public Function SaveRecord(ByVal bytAddMod As Byte, ByVal intStaffId As Integer, ByVal strName As String) As Boolean
        Dim objConnect As New OleDbConnection(My.Settings.TDDataConnectionString)
        Dim objCommand As New OleDbCommand(String.Empty, objConnect)

        If bytAddMod = 1 Then
            objCommand.CommandText = "INSERT INTO Staff (Name) VALUES (?)"
            objCommand.Parameters.AddWithValue("@Name", strName)
        ElseIf bytAddMod = 2 Then
            ' OleDb binds ? placeholders by position, so the parameters must be added in
            ' placeholder order, Name before Id; the names passed are not matched.
            objCommand.CommandText = "UPDATE Staff SET Name = ? WHERE Id = ?"
            objCommand.Parameters.AddWithValue("@Name", strName)
            objCommand.Parameters.AddWithValue("@Id", intStaffId)
        ElseIf bytAddMod = 3 Then
            objCommand.CommandText = "DELETE FROM Staff WHERE Id = ?"
            objCommand.Parameters.AddWithValue("@Id", intStaffId)
        Else
            ' Any other mode returns False before a connection is opened, so nothing is written.
            Return False
        End If

        objConnect.Open()
        objCommand.ExecuteNonQuery()
        objConnect.Close()
        ' True means only that the statement ran: an update or delete that matches no Id still
        ' returns True, and a failing statement throws instead.
        SaveRecord = True
    End Function
End Class
