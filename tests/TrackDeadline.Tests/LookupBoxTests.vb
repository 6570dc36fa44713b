''' <summary>
''' Drives LookupBox through its SearchForm dialog. Search clicks the box's button and hands the
''' given callback the dialog, cast to SearchForm. The first test chooses a client in the task
''' completion form, then closes the dialog without a choice and checks that the earlier choice
''' stays. The second counts listener calls across a close, a choice and a choice after removal.
''' </summary>
Public Class LookupBoxTests
    Private Shared Sub Search(ByVal box As LookupBox, ByVal handleSearch As Action(Of SearchForm))
        ' Single throws unless the box has exactly one Button, the one the LookupBox constructor
        ' adds.
        Ui.Answer(AddressOf box.Controls.OfType(Of Button)().Single().PerformClick, DialogResult.OK, Sub(dialog) handleSearch(CType(dialog, SearchForm)))
    End Sub

    ''' <summary>Enter in SearchForm's grid takes its current row, the first one when it opens.</summary>
    Private Shared Sub ChooseCurrentRow(ByVal search As SearchForm)
        Ui.PressKey(search.ResultsGrid, Keys.Enter)
    End Sub

    <Fact>
    Public Sub LookupBox_ChoosesClientWhoseDueDatesTaskCompletionLists()
        Db.Fresh()
        Db.Execute("INSERT INTO Clients (Id, Name) VALUES (1, 'Acme'), (2, 'Globex')")
        ' Client 2's due date also falls before the target date, so the single row listed after
        ' Refresh shows that the client filter applies.
        Db.Execute("INSERT INTO DueDates (ClientId, TaskName, TargetDate) VALUES (1, 'Payroll', ?), (2, 'Audit', ?)", New Date(2026, 12, 1), New Date(2026, 12, 2))
        Dim main As frmMain = Ui.OpenMain()
        main.TaskCompletionMenuItem.PerformClick()
        Dim form As frmTaskCompletion = CType(main.ActiveMdiChild, frmTaskCompletion)
        form.TargetDatePicker.Value = New Date(2026, 12, 10)

        Search(form.ClientInput, AddressOf ChooseCurrentRow)
        Assert.Equal(1, form.ClientInput.GetSelectedId())
        Assert.Equal("Acme", form.ClientInput.Controls.OfType(Of TextBox)().Single().Text)
        form.RefreshButton.PerformClick()
        Assert.Equal({"Payroll"}, form.TasksGrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells("TaskName").Value)).ToArray())

        ' Closing without a choice must keep the earlier id and text.
        Search(form.ClientInput, Sub(search) search.Close())
        Assert.Equal(1, form.ClientInput.GetSelectedId())
        Assert.Equal("Acme", form.ClientInput.Controls.OfType(Of TextBox)().Single().Text)
        Assert.True(main.Enabled)
        main.Hide()
    End Sub

    ''' <summary>
    ''' An instance field, and xUnit creates a new instance of the test class for each test, so the
    ''' count starts at 0.
    ''' </summary>
    Private calls As Integer

    Private Sub CountCall()
        calls += 1
    End Sub

    <Fact>
    Public Sub LookupBox_CallsListenersAfterChoiceOnly()
        Db.Fresh()
        Db.Execute("INSERT INTO Staff (Id, Name) VALUES (7, 'Ann')")
        Dim host As New Form()
        Dim box As New LookupBox()
        host.Controls.Add(box)
        host.Show()
        box.SetSourcePath("StaffSource")
        ' Added and removed as frmTaskAssign does, each time with a new delegate.
        box.AddSelectedListener(New LookupBox.SelectionHandler(AddressOf CountCall))

        Search(box, Sub(search) search.Close())
        Assert.Equal(0, calls)
        Search(box, AddressOf ChooseCurrentRow)
        Assert.Equal(1, calls)
        Assert.Equal(7, box.GetSelectedId())

        ' Delegate.Remove matches delegates by target and method, so a new delegate of the same
        ' method removes the one added earlier.
        box.RemoveSelectedListener(New LookupBox.SelectionHandler(AddressOf CountCall))
        Search(box, AddressOf ChooseCurrentRow)
        Assert.Equal(1, calls)
        host.Close()
    End Sub
End Class
