Imports System.Data.OleDb

Public NotInheritable Class RecordStore
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves all task types.
    ''' </summary>
    ''' <returns>A <c>DataTable</c>.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetAllItems() As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538491183)
        Dim objConnect As New OleDbConnection(AppPaths.BasePath)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491230))
        objDAdapter.Dispose()
        objConnect.Close()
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
        Dim strSql As String = StringResolver.GetString(-538491210)
        Dim objConnect As New OleDbConnection(AppPaths.BasePath)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538491230))
        objDAdapter.Dispose()
        objConnect.Close()
        GetTotalCount = objDS.Tables(0).Rows(0)(0)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Updates the database table TaskType.
    ''' </summary>
    ''' <param name="bytAddMod">Determines if we add 
    ''' or delete - 1 = addition, 2 = modification, 3 = delete.</param>
    ''' <param name="intIdPeriode">The ID of the row to modify or delete.</param>
    ''' <returns>A <c>Boolean</c> value.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function SaveRecord( _
                               ByVal bytAddMod As Byte, _
                               ByVal intIdPeriode As Integer, _
                               ByVal strValue1 As String, _
                               ByVal strValue2 As String, _
                               ByVal strValue3 As String, _
                               ByVal strValue4 As String, _
                               ByVal strValue5 As String, _
                               ByVal strValue6 As String, _
                               ByVal strValue7 As String, _
                               ByVal strValue8 As String, _
                               ByVal strValue9 As String) As Boolean
        Try
            If bytAddMod = 1 Then


                Dim objDS As DataSet = New DataSet
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.BasePath)
                Dim objCommand As OleDbCommand
                Dim strSql As String = _
                    StringResolver.GetString(-538491305) & strValue1 & _
                    StringResolver.GetString(-538491337) & strValue2 & _
                    StringResolver.GetString(-538491337) & strValue3 & _
                    StringResolver.GetString(-538491337) & strValue4 & _
                    StringResolver.GetString(-538491337) & strValue5 & _
                    StringResolver.GetString(-538491337) & strValue6 & _
                    StringResolver.GetString(-538491337) & strValue7 & _
                    StringResolver.GetString(-538491337) & strValue8 & _
                    StringResolver.GetString(-538491337) & strValue9 & _
                    StringResolver.GetString(-538491331)

                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveRecord = True

            ElseIf bytAddMod = 2 Then
                Dim objDS As DataSet = New DataSet
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.BasePath)
                Dim objCommand As OleDbCommand
                Dim strSql As String = _
                    StringResolver.GetString(-538491454) & strValue1 & _
                    StringResolver.GetString(-538491423) & strValue2 & _
                    StringResolver.GetString(-538491395) & strValue3 & _
                    StringResolver.GetString(-538491512) & strValue4 & _
                    StringResolver.GetString(-538491496) & strValue5 & _
                    StringResolver.GetString(-538491477) & strValue6 & _
                    StringResolver.GetString(-538491464) & strValue7 & _
                    StringResolver.GetString(-538491561) & strValue9 & _
                    StringResolver.GetString(-538491548) & strValue8 & _
                    StringResolver.GetString(-538491531) & intIdPeriode


                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveRecord = True

            ElseIf bytAddMod = 3 Then
                Dim objDS As DataSet = New DataSet
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.BasePath)
                Dim objCommand As OleDbCommand = New OleDbCommand

                Dim strSql As String = _
                    StringResolver.GetString(-538491645) & intIdPeriode

                objCommand = New OleDbCommand(strSql, objConnect)

                objConnect.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveRecord = True
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Function
End Class
