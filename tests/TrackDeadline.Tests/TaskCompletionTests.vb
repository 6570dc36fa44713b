''' <summary>
''' Tests due-date listing and completion, both through frmTaskCompletion opened from the main menu
''' and through DateReportRepository.LoadByDate alone. AddDueDates gives client 1 three due dates
''' around the report day and client 2 one, with only Payroll completed. That spread lets each
''' status filter, the client filter and the whole-day limit pick out different rows. The form tests
''' edit and delete through the grid, then read the database back through LoadByDate.
''' </summary>
Public Class TaskCompletionTests
    ''' <summary>Two clients with due dates in December 2026; Payroll is already completed.</summary>
    Private Shared Sub AddDueDates()
        Db.Execute("INSERT INTO Clients (Id, Name) VALUES (1, 'Acme'), (2, 'Globex')")
        ' The ? values bind by position: first client 1's VAT return target, then Payroll's target
        ' at 18:00 on the report day and its completion a day earlier, then Audit's target a day
        ' after the report day, and last client 2's target.
        Db.Execute("INSERT INTO DueDates (ClientId, TaskName, Itration, TargetDate, CompletionDate) VALUES (1, 'VAT return', 1, ?, NULL), (1, 'Payroll', 1, ?, ?), (1, 'Audit', 1, ?, NULL), (2, 'VAT return', 1, ?, NULL)",
                   New Date(2026, 12, 1), New Date(2026, 12, 10, 18, 0, 0), New Date(2026, 12, 9), New Date(2026, 12, 11), New Date(2026, 12, 5))
    End Sub

    Private Shared Function Listed(ByVal form As frmTaskCompletion) As String()
        Return form.TasksGrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("TaskName").Value)).ToArray()
    End Function

    <Fact>
    Public Sub TaskCompletion_ListsSavesAndDeletesDueDatesOfChosenClient()
        Db.Fresh()
        AddDueDates()
        Dim main As frmMain = Ui.OpenMain()
        main.TaskCompletionMenuItem.PerformClick()
        Dim form As frmTaskCompletion = CType(main.ActiveMdiChild, frmTaskCompletion)
        form.TargetDatePicker.Value = New Date(2026, 12, 10)
        ' Sets the client id directly, without opening the search dialog.
        form.ClientInput.SetSelectedId(1)

        form.PendingRadio.Checked = True
        form.RefreshButton.PerformClick()
        ' Only the VAT return is pending up to the target day: Payroll is completed and Audit
        ' falls a day later.
        Assert.Equal({"VAT return"}, Listed(form))
        form.rdoCompleted.Checked = True
        form.RefreshButton.PerformClick()
        Assert.Equal({"Payroll"}, Listed(form))
        form.AllRadio.Checked = True
        form.RefreshButton.PerformClick()
        Assert.Equal({"VAT return", "Payroll"}, Listed(form))

        ' Typed in the grid's editor, as a user does: the save and the refresh show no error box.
        form.TasksGrid.CurrentCell = form.TasksGrid.Rows(0).Cells("Comments")
        form.TasksGrid.BeginEdit(True)
        form.TasksGrid.EditingControl.Text = "filed"
        ' No message text may appear when the edit ends, so the save and refresh ran without
        ' error.
        Assert.Empty(Ui.Answer(Sub() form.TasksGrid.EndEdit(), DialogResult.OK))
        ' Status 3 returns completed rows only, so finding the VAT return there shows that the
        ' comment also set a completion date.
        Dim saved As DataRow = New DateReportRepository().LoadByDate(3, 1, New Date(2026, 12, 10)).Rows(0)
        Assert.Equal("VAT return", saved("TaskName"))
        ' A comment on a pending row completes it today, as the form sends an empty date as today.
        Assert.Equal(Today, CDate(saved("CompletionDate")))
        Assert.Equal("filed", saved("Comments"))

        form.TasksGrid.CurrentCell = form.TasksGrid.Rows(1).Cells("CompletionDate")
        ' Delete in a CompletionDate cell asks for confirmation, and Yes removes that row,
        ' Payroll, from both the grid and the database.
        Dim texts As List(Of String) = Ui.Answer(Sub() Ui.PressKey(form.TasksGrid, Keys.Delete), DialogResult.Yes)
        Assert.Equal({"Are you sure you want to delete this task?"}, texts)
        Assert.Equal({"VAT return"}, Listed(form))
        ' With the target at month end, client 1 still has VAT return and Audit, so only Payroll
        ' was deleted.
        Assert.Equal({"VAT return", "Audit"}, Db.Names(New DateReportRepository().LoadByDate(1, 1, New Date(2026, 12, 31)), "TaskName"))
        main.Hide()
    End Sub

    <Fact>
    Public Sub LoadByDate_FiltersByStatusClientAndWholeTargetDay()
        Db.Fresh()
        AddDueDates()
        Dim repository As New DateReportRepository()
        Dim tenth As New Date(2026, 12, 10)

        ' The target day counts whole: Payroll is due at 18:00 on it, Audit a day later.
        Assert.Equal({"VAT return", "Payroll"}, Db.Names(repository.LoadByDate(1, 1, tenth), "TaskName"))
        Assert.Equal({"VAT return"}, Db.Names(repository.LoadByDate(2, 1, tenth), "TaskName"))
        Assert.Equal({"Payroll"}, Db.Names(repository.LoadByDate(3, 1, tenth), "TaskName"))
        ' Client 0 stands for every client.
        Assert.Equal({"VAT return", "VAT return"}, Db.Names(repository.LoadByDate(2, 0, tenth), "TaskName"))
        ' Client 2's only due date is a day after this target, so nothing is listed.
        Assert.Empty(repository.LoadByDate(1, 2, New Date(2026, 12, 4)).Rows)
    End Sub

    <Fact>
    Public Sub TaskCompletion_SavesNothingWithoutChosenClientAndKeepsUnconfirmedDelete()
        Db.Fresh()
        AddDueDates()
        Dim main As frmMain = Ui.OpenMain()
        main.TaskCompletionMenuItem.PerformClick()
        Dim form As frmTaskCompletion = CType(main.ActiveMdiChild, frmTaskCompletion)
        form.TargetDatePicker.Value = New Date(2026, 12, 10)
        form.PendingRadio.Checked = True
        form.RefreshButton.PerformClick()
        Assert.Equal({"VAT return", "VAT return"}, Listed(form))

        form.TasksGrid.Rows(0).Cells("Comments").Value = "filed"
        Application.DoEvents()
        ' Still two pending rows: with no client chosen, setting the cell's Value saved nothing.
        Assert.Equal(2, New DateReportRepository().LoadByDate(2, 0, New Date(2026, 12, 10)).Rows.Count)

        form.TasksGrid.CurrentCell = form.TasksGrid.Rows(0).Cells("CompletionDate")
        Ui.Answer(Sub() Ui.PressKey(form.TasksGrid, Keys.Delete), DialogResult.No)
        form.TasksGrid.CurrentCell = form.TasksGrid.Rows(0).Cells("Comments")
        ' Delete in the Comments cell shows no message, and the count below shows that neither it
        ' nor the delete answered No removed a row.
        Assert.Empty(Ui.Answer(Sub() Ui.PressKey(form.TasksGrid, Keys.Delete), DialogResult.Yes))
        Assert.Equal(4, New DateReportRepository().LoadByDate(1, 0, New Date(2026, 12, 31)).Rows.Count)
        main.Hide()
    End Sub
End Class
