Imports System.Data.OleDb

Public NotInheritable Class ReportQuery

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the tasks within a date range.
    ''' </summary>
    ''' <param name="intIdPeriode">Period ID</param>
    ''' <param name="intIdTache">Task ID.</param>
    ''' <param name="dtmDateDebut">Start date of the range.</param>
    ''' <param name="dtmDateFin">End date of the range.</param>
    ''' <returns>A <c>DataTable</c> of tasks.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function QueryRecordsInRange(ByVal intIdPeriode As Integer, _
                                        ByVal intIdTache As Integer, _
                                        ByVal dtmDateDebut As DateTime, _
                                        ByVal dtmDateFin As DateTime) As DataTable
        Dim objCommand As OleDbCommand
        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538491615)

        objConnect = New OleDbConnection(AppPaths.BasePath)
        objCommand = _
            New OleDbCommand(strSql, objConnect)

        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491711), dtmDateDebut)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491683), dtmDateFin)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491669), intIdPeriode)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491769), intIdTache)
        objDAdapter = New OleDbDataAdapter(objCommand)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491758))
        objDAdapter.Dispose()
        objConnect.Close()
        QueryRecordsInRange = objDS.Tables(0).Copy
    End Function
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the tasks within a date range.
    ''' </summary>
    ''' <param name="intIdPeriode">Period ID</param>
    ''' <param name="intIdTache">Task ID.</param>
    ''' <param name="dtmDateDebut">Start date of the range.</param>
    ''' <param name="dtmDateFin">End date of the range.</param>
    ''' <returns>A <c>DataTable</c> of tasks.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function QueryHistoryInRange(ByVal intIdPeriode As Integer, _
                                        ByVal intIdTache As Integer, _
                                        ByVal dtmDateDebut As DateTime, _
                                        ByVal dtmDateFin As DateTime) As DataTable
        Dim objCommand As OleDbCommand
        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538491733)

        objConnect = New OleDbConnection(AppPaths.BasePath)
        objCommand = _
            New OleDbCommand(strSql, objConnect)

        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491711), dtmDateDebut)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491683), dtmDateFin)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491669), intIdPeriode)
        objCommand.Parameters.AddWithValue(StringResolver.GetString(-538491769), intIdTache)
        objDAdapter = New OleDbDataAdapter(objCommand)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491831))
        objDAdapter.Dispose()
        objConnect.Close()
        QueryHistoryInRange = objDS.Tables(0).Copy
    End Function
End Class
