Imports System.Data.OleDb

Public NotInheritable Class EntryStore
    Public Function GetItemsTable() As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538490022)
        Dim objConnect As New OleDbConnection(AppPaths.BasePath)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()
        GetItemsTable = objDS.Tables(0)
    End Function

    Public Function HasNoRows(ByVal intIdTache As Integer) As Boolean
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538490098) & intIdTache
        Dim objConnect As New OleDbConnection(AppPaths.BasePath)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()
        HasNoRows = objDS.Tables(0).Rows.Count = 0
    End Function

    Public Function GetSummaryTable() As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = StringResolver.GetString(-538490057)
        Dim objConnect As New OleDbConnection(AppPaths.BasePath)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()
        GetSummaryTable = objDS.Tables(0)
    End Function

    Public Function SaveEntry( _
                               ByVal bytAddMod As Byte, _
                               ByVal intIdTache As Integer, _
                               ByVal strName As String, _
                               ByVal intDayNumber As Integer, _
                               ByVal intIdPeriod As Integer, _
                               ByVal intStartNumberOccurence As Integer, _
                               ByVal intIdModele As Integer, _
                               ByVal dtmStartDateAcc As Date) As Boolean
        Try

            If bytAddMod = 1 Then


                Dim objDS As DataSet = New DataSet
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.BasePath)
                Dim objCommand As OleDbCommand
                Dim strSql As String = _
                    StringResolver.GetString(-538490167) & strName & _
                    StringResolver.GetString(-538490207) & intDayNumber & _
                    StringResolver.GetString(-538490925) & intIdPeriod & _
                    StringResolver.GetString(-538490925) & intStartNumberOccurence & _
                    StringResolver.GetString(-538490925) & intIdModele & _
                    StringResolver.GetString(-538490917) & dtmStartDateAcc.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538490912)

                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveEntry = True

            ElseIf bytAddMod = 2 Then
                Dim objDS As DataSet = New DataSet
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.BasePath)
                Dim objCommand As OleDbCommand
                Dim strSql As String = _
                    StringResolver.GetString(-538490186) & strName & _
                    StringResolver.GetString(-538490284) & intDayNumber & _
                    StringResolver.GetString(-538490270) & intIdPeriod & _
                    StringResolver.GetString(-538490256) & intStartNumberOccurence & _
                    StringResolver.GetString(-538490354) & intIdModele & _
                    StringResolver.GetString(-538490340) & dtmStartDateAcc.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538491028) & intIdTache


                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveEntry = True

            ElseIf bytAddMod = 3 Then
                Dim objDS As DataSet = New DataSet
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.BasePath)
                Dim objCommand As OleDbCommand = New OleDbCommand
                Dim strSql As String = _
                    StringResolver.GetString(-538490328) & _
                    intIdTache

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
            Throw ex
        End Try
    End Function
End Class
