Imports System.Data.OleDb

''' <summary>
''' Reads and writes entry records in an OLE DB database, with no state kept between calls, so the
''' methods can run in any order. Each method builds its SQL text by joining fragments from
''' StringResolver.GetString with argument values and opens a new connection from
''' AppPaths.ConnectionString. The readers fill a DataSet through an adapter and return its table,
''' or a row-count test on it. SaveEntry runs a single non-query chosen by a mode byte.
''' </summary>
Public NotInheritable Class EntryStore
    Public Function GetItemsTable() As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' The whole query comes from one fragment; no argument is involved.
        Dim strSql As String = StringResolver.GetString(-538490022)
        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        ' Fill opens the closed connection itself and closes it again when done, so the Close
        ' below finds it already closed. The resolved fragment names the table that Fill creates.
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()
        ' Tables(0) is the one table Fill created; a query with no matches gives an empty table
        ' rather than Nothing.
        GetItemsTable = objDS.Tables(0)
    End Function

    Public Function HasNoRows(ByVal intTaskId As Integer) As Boolean
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' The ID is appended as decimal text after the query fragment.
        Dim strSql As String = StringResolver.GetString(-538490098) & intTaskId
        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()
        ' True only when the query matched no row; an ID that has rows returns False.
        HasNoRows = objDS.Tables(0).Rows.Count = 0
    End Function

    Public Function GetSummaryTable() As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538490057)
        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()
        GetSummaryTable = objDS.Tables(0)
    End Function

    Public Function SaveEntry( _
                               ByVal bytAddMod As Byte, _
                               ByVal intTaskId As Integer, _
                               ByVal strName As String, _
                               ByVal intStaffId As Integer, _
                               ByVal intDeadlineType As Integer, _
                               ByVal intWeekday As Integer, _
                               ByVal intSemiMonthDay2 As Integer, _
                               ByVal dtmOneTimeDate As Date) As Boolean
        Try

            ' bytAddMod picks one of three statements; any other value runs nothing and the
            ' function returns False, the Boolean default.
            If bytAddMod = 1 Then


                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' Values are spliced in parameter order, and one fragment key separates the three
                ' integers. The invariant MM/dd/yyyy pattern keeps the date text independent of
                ' the machine's culture: the ninth of March becomes 03/09 followed by the
                ' four-digit year.
                Dim strSql As String = _
                    StringResolver.GetString(-538490167) & strName & _
                    StringResolver.GetString(-538490207) & intStaffId & _
                    StringResolver.GetString(-538490925) & intDeadlineType & _
                    StringResolver.GetString(-538490925) & intWeekday & _
                    StringResolver.GetString(-538490925) & intSemiMonthDay2 & _
                    StringResolver.GetString(-538490917) & dtmOneTimeDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538490912)

                objCommand = New OleDbCommand(strSql, objConnect)
                ' The command shares objConnect, so opening it here opens the same connection that
                ' the Finally closes, even when ExecuteNonQuery throws.
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                ' Reached only if ExecuteNonQuery did not throw; the affected-row count is not
                ' checked, so a statement that matched nothing still yields True.
                SaveEntry = True

            ElseIf bytAddMod = 2 Then
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' The same values as mode 1, each after its own fragment, with intTaskId appended
                ' last.
                Dim strSql As String = _
                    StringResolver.GetString(-538490186) & strName & _
                    StringResolver.GetString(-538490284) & intStaffId & _
                    StringResolver.GetString(-538490270) & intDeadlineType & _
                    StringResolver.GetString(-538490256) & intWeekday & _
                    StringResolver.GetString(-538490354) & intSemiMonthDay2 & _
                    StringResolver.GetString(-538490340) & dtmOneTimeDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538491028) & intTaskId


                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveEntry = True

            ElseIf bytAddMod = 3 Then
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' Only intTaskId feeds this statement; the other parameters are ignored.
                Dim strSql As String = _
                    StringResolver.GetString(-538490328) & _
                    intTaskId

                objCommand = New OleDbCommand(strSql, objConnect)

                objConnect.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveEntry = True
            End If
        Catch ex As Exception
            ' Every exception reaches the caller, so a False result only ever means that bytAddMod
            ' was not 1, 2 or 3.
            Throw ex
        End Try
    End Function
End Class
