Imports System.Data.OleDb

''' <summary>
''' Links tasks to clients and writes the dated occurrences of each task, using the same per-call
''' OLE DB connection pattern as the other data classes and keeping no fields. GetTaskInfoById
''' fetches a task's row, which holds a schedule-type column and further columns that each type
''' reads as a weekday, a day of month, a month value or a fixed date. ComputeNextOccurrence turns a
''' start date into the first date that fits that schedule. SaveScheduleChange stores that date for
''' an assignment. GenerateOccurrences aligns a range with it and steps through the range, passing
''' each date to AddTask, and AddTask skips dates that IsTaskAlreadyAdded already finds.
''' </summary>
Public NotInheritable Class SlotScheduler
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the task(s)
    ''' assigned to a client.
    ''' </summary>
    ''' <param name="intClientId">The client ID.</param>
    ''' <returns>A <c>DataTable</c> of assigned tasks.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetEntriesById(ByVal intClientId As Integer) As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' The client ID is appended as decimal text to the end of the query fragment.
        Dim strSql As String = StringResolver.GetString(-538492608) & intClientId
        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        ' Fill opens and closes the connection itself; the Close that follows finds it already
        ' closed.
        objDAdapter.Fill(objDS, StringResolver.GetString(-538492557))
        objDAdapter.Dispose()
        objConnect.Close()
        GetEntriesById = objDS.Tables(0)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Retrieves the task(s)
    ''' assigned to a client, or to every client.
    ''' </summary>
    ''' <param name="intClientId">The client ID, or 0 for every client.</param>
    ''' <returns>A <c>DataTable</c> of tasks.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function GetEntriesByMode(ByVal intClientId As Integer) As DataTable
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' IIf evaluates both GetString calls and then picks the fragment for 0 or the one for a
        ' specific client. intClientId is appended in both cases, so the 0 also ends up in the
        ' all-clients text.
        Dim strSql As String = _
            StringResolver.GetString(-538492668) & _
            IIf(intClientId = 0, StringResolver.GetString(-538492638), _
                                 StringResolver.GetString(-538492629)) & _
                                 intClientId

        Dim objConnect As New OleDbConnection(AppPaths.ConnectionString)

        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538492613))
        objDAdapter.Dispose()
        objConnect.Close()

        GetEntriesByMode = objDS.Tables(0)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Recovers a task.
    ''' </summary>
    ''' <param name="intIdTache">Task ID.</param>
    ''' <returns>Task information.</returns>
    ''' -----------------------------------------------------------------------------
    Private Function GetTaskInfoById(ByVal intIdTache As Integer) As DataRow
        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = _
            StringResolver.GetString(-538492726) & intIdTache

        objConnect = New OleDbConnection(AppPaths.ConnectionString)
        objDAdapter = New OleDbDataAdapter(strSql, objConnect)
        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()

        ' Only the first row is returned. An ID that matches nothing leaves the table empty and
        ' Rows(0) throws, which also aborts ComputeNextOccurrence, GenerateOccurrences and
        ' SaveScheduleChange.
        GetTaskInfoById = objDS.Tables(0).Rows(0)
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Verifies whether the task
    ''' is already assigned
    ''' to the client.
    ''' </summary>
    ''' <param name="intIdTask">Task ID.</param>
    ''' <param name="intClientId">Client ID.</param>
    ''' <returns>A <c>Boolean</c> value.</returns>
    ''' -----------------------------------------------------------------------------
    Private Function IsTaskAlreadyAdded(ByVal intIdTask As Integer, ByVal intClientId As Integer) _
                                    As Boolean
        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' The task ID and then the client ID are spliced in, around a separator fragment.
        Dim strSql As String = _
            StringResolver.GetString(-538492682) & _
            intIdTask & _
            StringResolver.GetString(-538492769) & _
            intClientId

        objConnect = New OleDbConnection(AppPaths.ConnectionString)
        objDAdapter = New OleDbDataAdapter(strSql, objConnect)

        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()

        ' Any matching row, even more than one, counts as already assigned.
        IsTaskAlreadyAdded = objDS.Tables(0).Rows.Count > 0
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Verifies whether the task
    ''' is already added for
    ''' the given day.
    ''' </summary>
    ''' <param name="intIdTask">Task ID.</param>
    ''' <param name="dtmToVerify">Day checked.</param>
    ''' <returns>A <c>Boolean</c> value.</returns>
    ''' -----------------------------------------------------------------------------
    Private Function IsTaskAlreadyAdded(ByVal intIdTask As Integer, _
                                      ByVal dtmToVerify As Date) As Boolean

        Dim objConnect As OleDbConnection
        Dim objDAdapter As OleDbDataAdapter
        Dim objDS As DataSet = New DataSet
        ' The date uses the same invariant MM/dd/yyyy text that AddTask writes, so the check sees
        ' the form that inserts produce.
        Dim strSql As String = _
            StringResolver.GetString(-538492760) & _
            intIdTask & _
            StringResolver.GetString(-538492835) & _
            dtmToVerify.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
            StringResolver.GetString(-538481111)

        objConnect = New OleDbConnection(AppPaths.ConnectionString)
        objDAdapter = New OleDbDataAdapter(strSql, objConnect)

        objDAdapter.Fill(objDS, StringResolver.GetString(-538484219))
        objDAdapter.Dispose()
        objConnect.Close()

        ' True as soon as one row exists for this task on that day; AddTask depends on this to
        ' skip dates it has already written.
        IsTaskAlreadyAdded = objDS.Tables(0).Rows.Count > 0
    End Function

    Public Function SaveScheduleChange(ByVal bytAddMod As Byte, _
                                       ByVal intAssignmentId As Integer, _
                                       ByVal intTaskId As Integer, _
                                       ByVal intClientId As Integer, _
                                       ByVal intStaffId As Integer, _
                                       ByVal dtmStartDateAcc As Date) As Boolean
        Try

            If bytAddMod = 1 Then
                ' A task can be assigned to a given client only once. A second attempt throws
                ' ApplicationException with a resolved message, and the outer Catch passes it on
                ' to the caller, so nothing is written.
                If IsTaskAlreadyAdded(intTaskId, intClientId) Then
                    Throw New ApplicationException(StringResolver.GetString(-538492811))

                End If

                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' The stored start date is the date ComputeNextOccurrence derives from
                ' dtmStartDateAcc, not the argument itself. The separator fragment keys are the
                ' same ones EntryStore.SaveEntry uses.
                Dim strSql As String = _
                    StringResolver.GetString(-538492905) & _
                        intTaskId & _
                    StringResolver.GetString(-538490925) & _
                        intClientId & _
                    StringResolver.GetString(-538490925) & _
                        intStaffId & _
                    StringResolver.GetString(-538490917) & _
                        ComputeNextOccurrence(dtmStartDateAcc, intTaskId).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538490912)

                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    ' The Finally closes the connection whether or not the insert throws.
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveScheduleChange = True

            ElseIf bytAddMod = 2 Then
                ' intTaskId drives only this date computation; intClientId is unused in this
                ' branch.
                Dim dtmNewStartDate = ComputeNextOccurrence(dtmStartDateAcc, intTaskId)


                ' When the start date has to move to fit the schedule, an information box is shown
                ' and the save still goes ahead. For example, a task whose stored weekday is 1
                ' (Monday in DayOfWeek), started on a Wednesday, moves five days forward and shows
                ' the box.
                If Not _
                    dtmNewStartDate = dtmStartDateAcc Then

                    MsgBox(StringResolver.GetString(-538490903), MsgBoxStyle.Information)
                End If

                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' Only intStaffId and the recomputed date are written, keyed by intAssignmentId.
                Dim strSql As String = _
                    StringResolver.GetString(-538490957) & _
                        intStaffId & _
                    StringResolver.GetString(-538491056) & _
                        dtmNewStartDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538491028) & _
                        intAssignmentId

                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveScheduleChange = True

            ElseIf bytAddMod = 3 Then
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' Only intAssignmentId feeds this statement; the task, client, staff and date
                ' arguments are ignored.
                Dim strSql As String = _
                    StringResolver.GetString(-538491014) & _
                        intAssignmentId

                objCommand = New OleDbCommand(strSql, objConnect)
                ' The connection is opened directly here; the command refers to the same object.
                objConnect.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    objConnect.Close()
                End Try

                SaveScheduleChange = True
            End If
        Catch ex As Exception
            ' Rethrows every failure, the duplicate-assignment exception included. Any mode other
            ' than 1 to 3 returns False.
            Throw ex
        End Try
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Returns the start date
    ''' according to the task type.
    ''' </summary>
    ''' <param name="dtmStartDateAcc">Actual start date.</param>
    ''' <param name="intIdTask">Id Task</param>
    ''' <returns>Date of start of the task.</returns>
    ''' -----------------------------------------------------------------------------
    Public Function ComputeNextOccurrence(ByVal dtmStartDateAcc As DateTime, _
                                          ByVal intIdTask As Integer) As DateTime
        Dim dtmBeginTask As DateTime
        ' Throws through GetTaskInfoById when intIdTask has no row.
        Dim rowTaskInfo As DataRow = GetTaskInfoById(intIdTask)

        ' The type value chooses the rule. A value outside 1 to 7 leaves dtmBeginTask at its
        ' default, DateTime.MinValue, and that is what is returned.
        Select Case rowTaskInfo.Item(StringResolver.GetString(-538478580))
            Case 1, 2

                For I As Byte = 0 To 6
                    If dtmStartDateAcc.AddDays(I).DayOfWeek = _
                        rowTaskInfo.Item(StringResolver.GetString(-538492476)) Then

                        dtmBeginTask = dtmStartDateAcc.AddDays(I)
                    End If

                Next

            Case 3, 4

                ' Scans up to 32 days and stops at the first whose day of month equals either
                ' stored day. Starting on the 20th with stored days 1 and 15, the 1st of the next
                ' month wins. If neither day occurs in that window, MinValue is returned.
                For I As Byte = 0 To 31
                    If dtmStartDateAcc.AddDays(I).Day = _
                                    rowTaskInfo.Item(StringResolver.GetString(-538492476)) _
                                    Or _
                                    dtmStartDateAcc.AddDays(I).Day = _
                                    rowTaskInfo.Item(StringResolver.GetString(-538492457)) Then

                        dtmBeginTask = dtmStartDateAcc.AddDays(I)
                        Exit For
                    End If

                Next

            Case 5
                ' The DateSerial(1900, 1, 1) value marks "not found" and is tested after the loop.
                dtmBeginTask = DateSerial(1900, 1, 1)

                ' Candidate months start one past the stored month value and advance by three
                ' within the start year. With a stored value of 1 and day 15 they are 2, 5, 8 and
                ' 11, so a start on the 20th of May skips May 15 and takes August 15.
                For I As Byte = rowTaskInfo.Item(StringResolver.GetString(-538492457)) + _
                                1 To 12 Step 3

                    ' DateSerial rolls over out-of-range days, so day 31 in a 30-day month becomes
                    ' the 1st of the following month.
                    If dtmStartDateAcc <= _
                        DateSerial(dtmStartDateAcc.Year, I, _
                                            rowTaskInfo.Item(StringResolver.GetString(-538492476))) Then


                        dtmBeginTask = DateSerial(dtmStartDateAcc.Year, I, _
                                                    rowTaskInfo.Item(StringResolver.GetString(-538492476)))
                        Exit For
                    End If

                Next

                ' Runs only when no candidate in the start year fell on or after the start date.
                ' It then takes the first of months 1, 4, 7 and 10 of the following year that is
                ' not before the start.
                If dtmBeginTask = DateSerial(1900, 1, 1) Then
                    For I As Byte = 1 To 12 Step 3
                        If dtmStartDateAcc <= _
                           DateSerial(dtmStartDateAcc.Year + 1, _
                                      I, _
                                      rowTaskInfo.Item(StringResolver.GetString(-538492476))) Then
                            dtmBeginTask = DateSerial(dtmStartDateAcc.Year + _
                                                      1, I, _
                                                      rowTaskInfo.Item(StringResolver.GetString(-538492476)))
                            Exit For
                        End If
                    Next
                End If
            Case 6
                ' Yearly rule: the stored month value plus one with the stored day. It stays in
                ' the start year unless the start is already past that date, and a start equal to
                ' it keeps it. With a month value of 2 and day 10, a start on the 20th of March
                ' yields March 10 of the next year.
                dtmBeginTask = _
                    IIf(dtmStartDateAcc > _
                        DateSerial(dtmStartDateAcc.Year, _
                                  rowTaskInfo.Item(StringResolver.GetString(-538492457)) + 1, _
                                  rowTaskInfo.Item(StringResolver.GetString(-538492476))), _
                        DateSerial(dtmStartDateAcc.Year + 1, _
                                  rowTaskInfo.Item(StringResolver.GetString(-538492457)) + 1, _
                                  rowTaskInfo.Item(StringResolver.GetString(-538492476))), _
                        DateSerial(dtmStartDateAcc.Year, _
                                  rowTaskInfo.Item(StringResolver.GetString(-538492457)) + 1, _
                                  rowTaskInfo.Item(StringResolver.GetString(-538492476))))
            Case 7
                ' Returns the stored date as is, whatever dtmStartDateAcc is; a DBNull there fails
                ' the conversion to DateTime.
                dtmBeginTask = rowTaskInfo.Item(StringResolver.GetString(-538492442))
        End Select

        ComputeNextOccurrence = dtmBeginTask
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Creates the tasks.
    ''' </summary>
    ''' <param name="intIdTask">Task ID.</param>
    ''' <param name="intIdTaskType">The type of task.</param>
    ''' <param name="dtmStartDateAcc">Date on which the calculation is made.</param>
    ''' <param name="dtmFromDate">First day of the range.</param>
    ''' <param name="dtmToDate">Last day of the range.</param>
    ''' -----------------------------------------------------------------------------
    Public Sub GenerateOccurrences(ByVal intIdTask As Integer, _
                                   ByVal intIdTaskType As Integer, _
                                   ByVal dtmStartDateAcc As Date, _
                                   ByVal dtmFromDate As Date, _
                                   ByVal dtmToDate As Date)

        Try
            ' intIdTaskType, not intIdTask, keys the task-info lookup here and below; intIdTask is
            ' only passed on to AddTask. The range start is first moved to the schedule's next
            ' matching date.
            dtmFromDate = ComputeNextOccurrence(dtmFromDate, intIdTaskType)

            ' A later dtmStartDateAcc replaces the aligned date outright, without being realigned
            ' to the schedule.
            If dtmStartDateAcc > dtmFromDate Then
                dtmFromDate = dtmStartDateAcc
            End If

            Dim rowTaskInfo As DataRow = GetTaskInfoById(intIdTaskType)

            Select Case rowTaskInfo.Item(StringResolver.GetString(-538478580))
                Case 1
                    Dim dtmIncrement As Date

                    dtmIncrement = dtmFromDate
                    ' Steps seven days at a time while the date is on or before dtmToDate. A range
                    ' whose aligned start is after its end adds nothing.
                    While dtmIncrement <= dtmToDate
                        AddTask(intIdTask, dtmIncrement)
                        dtmIncrement = dtmIncrement.AddDays(7)
                    End While
                Case 2
                    Dim dtmIncrement As Date

                    dtmIncrement = dtmFromDate
                    While dtmIncrement <= dtmToDate
                        AddTask(intIdTask, dtmIncrement)
                        ' The same as case 1 but fourteen days apart.
                        dtmIncrement = dtmIncrement.AddDays(14)
                    End While
                ' Two passes, one per stored day of month. Each is anchored in dtmFromDate's
                ' month, even when that day is earlier than dtmFromDate.
                Case 3
                    Dim dtmIncrement As Date
                    Dim dtmFirstDate As Date
                    Dim intAddMonth As Integer

                    dtmFirstDate = DateSerial(dtmFromDate.Year, dtmFromDate.Month, _
                                              rowTaskInfo.Item(StringResolver.GetString(-538492476)))
                    dtmIncrement = dtmFirstDate

                    intAddMonth = 1
                    While dtmIncrement <= dtmToDate
                        AddTask(intIdTask, dtmIncrement)
                        ' Each date is offset from the fixed anchor rather than from the previous
                        ' date, so AddMonths clamping does not drift. An anchor of January 31
                        ' gives the last day of February, then March 31.
                        dtmIncrement = dtmFirstDate.AddMonths(intAddMonth)
                        intAddMonth += 1
                    End While

                    intAddMonth = 1
                    dtmFirstDate = DateSerial(dtmFromDate.Year, dtmFromDate.Month, _
                                              rowTaskInfo.Item(StringResolver.GetString(-538492457)))
                    dtmIncrement = dtmFirstDate


                    While dtmIncrement <= dtmToDate
                        AddTask(intIdTask, dtmIncrement)
                        dtmIncrement = dtmFirstDate.AddMonths(intAddMonth)
                        intAddMonth += 1
                    End While
                Case 4
                    Dim dtmIncrement As Date
                    Dim intAddMonth As Integer

                    dtmIncrement = dtmFromDate

                    intAddMonth = 1
                    While dtmIncrement <= dtmToDate

                        AddTask(intIdTask, dtmIncrement)
                        ' The same anchored stepping one month at a time, from the aligned start.
                        dtmIncrement = dtmFromDate.AddMonths(intAddMonth)
                        intAddMonth += 1
                    End While
                Case 5
                    Dim dtmIncrement As Date
                    Dim intAddMonth As Integer

                    dtmIncrement = dtmFromDate

                    intAddMonth = 3
                    While dtmIncrement <= dtmToDate

                        AddTask(intIdTask, dtmIncrement)
                        ' Quarterly: offsets of 3, 6, 9 and so on months from the aligned start,
                        ' anchored as in case 4.
                        dtmIncrement = dtmFromDate.AddMonths(intAddMonth)
                        intAddMonth += 3
                    End While
                Case 6
                    ' One date per calendar year from the start year to the end year, inclusive.
                    ' These dates are not compared with dtmFromDate or dtmToDate, so a date
                    ' earlier than the aligned start in the first year is still passed to AddTask.
                    For I As Integer = dtmFromDate.Year To dtmToDate.Year
                        AddTask(intIdTask, _
                                DateSerial(I, rowTaskInfo.Item(StringResolver.GetString(-538492457)) + _
                                1, _
                                rowTaskInfo.Item(StringResolver.GetString(-538492476))))
                    Next
                Case 7
                    ' Adds exactly one date, even when it lies after dtmToDate.
                    AddTask(intIdTask, dtmFromDate)
            End Select
        Catch ex As Exception
            ' Any failure stops the loop part way. Dates already added stay written, because each
            ' AddTask call commits on its own connection.
            Throw ex
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Adds a new task.
    ''' </summary>
    ''' <param name="intIdTask">Task ID.</param>
    ''' <param name="dtmDate">The date of the task.</param>
    ''' -----------------------------------------------------------------------------
    Private Sub AddTask(ByVal intIdTask As Integer, ByVal dtmDate As Date)
        Try
            ' Skips a date that already has a row for this task, so rerunning an overlapping range
            ' adds only the missing dates. The check and the insert use separate connections.
            If Not IsTaskAlreadyAdded(intIdTask, dtmDate) Then
                Dim objConnect As OleDbConnection = New OleDbConnection(AppPaths.ConnectionString)
                Dim objCommand As OleDbCommand
                ' The statement holds just the task ID and the invariant-format date, closed by
                ' the same fragment key the other inserts use.
                Dim strSql As String = _
                    StringResolver.GetString(-538491111) & _
                        intIdTask & _
                    StringResolver.GetString(-538490917) & _
                        dtmDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & _
                    StringResolver.GetString(-538490912)

                objCommand = New OleDbCommand(strSql, objConnect)
                objCommand.Connection.Open()
                Try
                    objCommand.ExecuteNonQuery()
                Finally
                    ' The Finally closes the connection even when the insert throws; the outer
                    ' Catch then rethrows.
                    objConnect.Close()
                End Try
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
