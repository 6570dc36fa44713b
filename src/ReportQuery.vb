Imports System.Data.OleDb

Public NotInheritable Class ReportQuery

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the tasks due within a date range.
    ''' </summary>
    ''' <param name="intClientId">Client ID, or 0 for every client.</param>
    ''' <param name="intStaffId">Staff ID, or 0 for every staff member.</param>
    ''' <param name="dtmFromDate">Start date of the range.</param>
    ''' <param name="dtmToDate">End date of the range.</param>
    ''' <returns>A <c>DataTable</c> of tasks.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function QueryRecordsInRange(ByVal intClientId As Integer, _
                                        ByVal intStaffId As Integer, _
                                        ByVal dtmFromDate As DateTime, _
                                        ByVal dtmToDate As DateTime) As DataTable
        Dim objCommand As OleDbCommand
        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538491615)

        objConnect = New OleDbConnection(AppPaths.ConnectionString)
        objCommand = _
            New OleDbCommand(strSql, objConnect)

        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491711), dtmFromDate)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491683), dtmToDate)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491669), intClientId)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491769), intStaffId)
        objDAdapter = New OleDbDataAdapter(objCommand)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491758))
        objDAdapter.Dispose()
        objConnect.Close()
        QueryRecordsInRange = objDS.Tables(0).Copy
    End Function
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the completed tasks within a date range.
    ''' </summary>
    ''' <param name="intClientId">Client ID, or 0 for every client.</param>
    ''' <param name="intStaffId">Staff ID, or 0 for every staff member.</param>
    ''' <param name="dtmFromDate">Start date of the range.</param>
    ''' <param name="dtmToDate">End date of the range.</param>
    ''' <returns>A <c>DataTable</c> of tasks.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function QueryHistoryInRange(ByVal intClientId As Integer, _
                                        ByVal intStaffId As Integer, _
                                        ByVal dtmFromDate As DateTime, _
                                        ByVal dtmToDate As DateTime) As DataTable
        Dim objCommand As OleDbCommand
        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538491733)

        objConnect = New OleDbConnection(AppPaths.ConnectionString)
        objCommand = _
            New OleDbCommand(strSql, objConnect)

        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491711), dtmFromDate)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491683), dtmToDate)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491669), intClientId)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491769), intStaffId)
        objDAdapter = New OleDbDataAdapter(objCommand)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491831))
        objDAdapter.Dispose()
        objConnect.Close()
        QueryHistoryInRange = objDS.Tables(0).Copy
    End Function
End Class
