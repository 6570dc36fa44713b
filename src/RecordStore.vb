Imports System.Data.OleDb

''' <summary>
''' Reads and writes party records in an OLE DB database through the same per-call connection
''' pattern as EntryStore, and keeps no state. SQL text is assembled from StringResolver.GetString
''' fragments joined with argument values. The two readers fill a DataSet and return either its
''' table or the first cell of its first row. SaveRecord runs one non-query chosen by the mode byte,
''' and each branch opens and closes its own connection.
''' </summary>
Public NotInheritable Class RecordStore
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves all clients.
    ''' </summary>
    ''' <returns>A <c>DataTable</c>.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetAllItems() As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' The query is one fragment with no arguments spliced in.
        Dim strSql As String = StringResolver.GetString(-538491183)
        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        ' Fill opens and closes the connection on its own, so the Close that follows finds it
        ' already closed; the fragment names the created table.
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491230))
        objDAdapter.Dispose()
        objConnect.Close()
        ' An empty result still yields a table with no rows, so the caller gets a table and never
        ' Nothing.
        GetAllItems = objDS.Tables(0)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the value max from the column
    ''' task type with access.
    ''' </summary>
    ''' <returns>Value maximum.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetTotalCount() As Integer
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' Like GetAllItems, the query uses a single fragment and takes no arguments.
        Dim strSql As String = StringResolver.GetString(-538491210)
        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491230))
        objDAdapter.Dispose()
        objConnect.Close()
        ' Reads column 0 of row 0 and converts it to Integer implicitly. An empty result makes
        ' Rows(0) throw, and a DBNull in that cell fails the conversion, so the query is expected
        ' to return exactly one non-null value.
        GetTotalCount = objDS.Tables(0).Rows(0)(0)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Updates the table of clients.
    ''' </summary>
    ''' <param name="bytAddMod">Determines if we add 
    ''' or delete - 1 = addition, 2 = modification, 3 = delete.</param>
    ''' <param name="intPartyId">The ID of the row to modify or delete.</param>
    ''' <returns>A <c>Boolean</c> value.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function SaveRecord( _
                               ByVal bytAddMod As Byte, _
                               ByVal intPartyId As Integer, _
                               ByVal strFirstName As String, _
                               ByVal strLastName As String, _
                               ByVal strAddress As String, _
                               ByVal strCity As String, _
                               ByVal strPinCode As String, _
                               ByVal strState As String, _
                               ByVal strPhoneNo As String, _
                               ByVal strEmail As String, _
                               ByVal strNotes As String) As Boolean
        Try
            ' Modes other than 1, 2 and 3 run nothing, and the function returns the Boolean
            ' default, False.
            If bytAddMod = 1 Then


                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' The nine string values are spliced in parameter order, each joined by the same
                ' separator fragment key. intPartyId is not used in this branch.
                Dim strSql As String = _
                    StringResolver.GetString(-538491305) & strFirstName & _
                    StringResolver.GetString(-538491337) & strLastName & _
                    StringResolver.GetString(-538491337) & strAddress & _
                    StringResolver.GetString(-538491337) & strCity & _
                    StringResolver.GetString(-538491337) & strPinCode & _
                    StringResolver.GetString(-538491337) & strState & _
                    StringResolver.GetString(-538491337) & strPhoneNo & _
                    StringResolver.GetString(-538491337) & strEmail & _
                    StringResolver.GetString(-538491337) & strNotes & _
                    StringResolver.GetString(-538491331)

                objCommand = New OleDbCommand(strSql, objConnect)
                ' The command holds objConnect, so this opens the connection that the Finally
                ' closes, even if ExecuteNonQuery throws.
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                ' Set only after ExecuteNonQuery returns; the affected-row count is not checked.
                SaveRecord = True

            ElseIf bytAddMod = 2 Then
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' Each value has its own fragment here. The order differs from mode 1, because
                ' strNotes comes before strEmail, and intPartyId is appended last.
                Dim strSql As String = _
                    StringResolver.GetString(-538491454) & strFirstName & _
                    StringResolver.GetString(-538491423) & strLastName & _
                    StringResolver.GetString(-538491395) & strAddress & _
                    StringResolver.GetString(-538491512) & strCity & _
                    StringResolver.GetString(-538491496) & strPinCode & _
                    StringResolver.GetString(-538491477) & strState & _
                    StringResolver.GetString(-538491464) & strPhoneNo & _
                    StringResolver.GetString(-538491561) & strNotes & _
                    StringResolver.GetString(-538491548) & strEmail & _
                    StringResolver.GetString(-538491531) & intPartyId


                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    ' If this throws, the Finally still closes the connection and the exception
                    ' reaches the outer Catch.
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveRecord = True

            ElseIf bytAddMod = 3 Then
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand

                ' Only intPartyId feeds this statement; all the string parameters are ignored.
                Dim strSql As String = _
                    StringResolver.GetString(-538491645) & intPartyId

                objCommand = New OleDbCommand(strSql, objConnect)

                ' Here the connection is opened directly rather than through the command; both
                ' refer to the same object.
                objConnect.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                ' As in the other branches, True means only that no exception occurred, not that a
                ' row was affected.
                SaveRecord = True
            End If
        Catch ex As Exception
            ' Rethrows to the caller, so this method never turns a failure into False.
            Throw ex
        End Try

    End Function
End Class
