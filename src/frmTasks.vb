''' <summary>
''' Keeps a list of recurring tasks. The task table and the staff table are bound to a list box and
''' a combo box, and the selected task's schedule is shown on one of seven tabs; the user can add,
''' edit or delete a task. The form has a browse mode and an edit mode, and moves between them by
''' toggling which controls are enabled. The iWantTo field carries the pending action from the Add
''' or Edit click to the Save click. Saving and deleting both go through EntryStore.SaveEntry, whose
''' first argument picks the action, and a successful call reloads both lists.
''' </summary>
Public Class frmTasks
    Dim oTasksClass As New EntryStore
    Dim oStaffClass As New DataAccess
    ''' <summary>
    ''' Action code passed as the first argument of SaveEntry: Add sets 1 and Edit sets 2, while
    ''' Delete passes 3 directly. The field keeps its last value after a save or cancel, so the most
    ''' recent Add or Edit click decides what Save does.
    ''' </summary>
    Dim iWantTo As Byte

#Region "Form Code"
    '***********************************************************
    'FORM LOAD
    '***********************************************************
    Private Sub frmTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadListboxes()
    End Sub

    '***********************************************************
    'ENABLES CONTROLS IN THE PANEL
    '***********************************************************
    Private Sub EnableControls()
        ' Each control is flipped rather than set, so calls must come in pairs. One call enters
        ' edit mode (Add, Edit, Delete and the task list off; the name box, tabs, Save, Cancel and
        ' staff box usable) and the next call returns to browse mode.
        AddButton.Enabled = Not AddButton.Enabled
        EditButton.Enabled = Not EditButton.Enabled
        DeleteButton.Enabled = Not DeleteButton.Enabled
        TaskNameTextBox.ReadOnly = Not TaskNameTextBox.ReadOnly
        TaskTabs.Enabled = Not TaskTabs.Enabled
        SaveButton.Enabled = Not SaveButton.Enabled
        CancelButton.Enabled = Not CancelButton.Enabled
        TasksListBox.Enabled = Not TasksListBox.Enabled
        StaffComboBox.Enabled = Not StaffComboBox.Enabled
    End Sub

    '***********************************************************
    'LOADS LSTTASKS
    '***********************************************************
    Private Sub LoadListboxes()
        ' The selection handler and the Save, Edit and Delete handlers read the bound rows by the
        ' column names TaskName, DeadlineType, StaffID, Weekday, SemiMonthDay2, OneTimeDate and
        ' ID.
        TasksListBox.DataSource = oTasksClass.GetItemsTable
        TasksListBox.DisplayMember = "TaskName"
        StaffComboBox.DataSource = oStaffClass.LoadTable()
        StaffComboBox.DisplayMember = "Name"
        ' With ValueMember set to ID, the staff box is set and read by staff ID. The selection
        ' handler uses this to pick a task's default staff, and Save passes SelectedValue.
        StaffComboBox.ValueMember = "ID"
    End Sub

    '***********************************************************
    'EVENT HANDLERS
    '***********************************************************
    Private Sub lstTasksIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TasksListBox.SelectedIndexChanged
        '****************************************************
        'FORMATS THE CONTROLS TO DISPLAY THE CURRENT RECORD
        '****************************************************
        If TasksListBox.SelectedItem Is Nothing Then Exit Sub
        ' DeadlineType runs from 1 (weekly) to 7 (one-time) and selects tab index DeadlineType
        ' minus 1. Save reverses this with SelectedIndex + 1, so the tab order must match this
        ' coding.
        TaskNameTextBox.Text = TasksListBox.SelectedItem("TaskName")
        '****************************************************
        'TAB CONTROLL SHOULD GO IN THE RIGHT TAB
        '****************************************************
        TaskTabs.SelectedIndex = TasksListBox.SelectedItem("DeadlineType") - 1
        '****************************************************
        'SELECT DEFAULT STAFF FOR THIS TASK
        '****************************************************
        StaffComboBox.SelectedValue = TasksListBox.SelectedItem("StaffID")
        '****************************************************
        'SWITCHES STATEMENT THAT ADDRESS EACH SPECIFIC TAB
        '****************************************************
        Select Case TasksListBox.SelectedItem("DeadlineType")
            'weekly tab
            Case 1
                ' Weekday uses 0 for Sunday through 6 for Saturday. Each radio is set from its own
                ' comparison, so exactly one ends up checked when the value is in range and none
                ' when it is not.
                WeeklySunRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 0)
                WeeklyMonRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 1)
                WeeklyTueRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 2)
                WeeklyWedRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 3)
                WeeklyThuRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 4)
                WeeklyFriRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 5)
                WeeklySatRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 6)
                'biweekly tab
            Case 2
                ' The biweekly tab uses the same 0 to 6 coding on its own set of radios.
                BiWeeklySunRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 0)
                BiWeeklyMonRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 1)
                BiWeeklyTueRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 2)
                BiWeeklyWedRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 3)
                BiWeeklyThuRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 4)
                BiWeeklyFriRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 5)
                BiWeeklySatRadio.Checked = (TasksListBox.SelectedItem("Weekday") = 6)
                'semi-monthly tab
            Case 3
                ' For the non-weekly types, the Weekday column is reused as a day number and
                ' SemiMonthDay2 as a second value. For example, a semi-monthly row with Weekday 1
                ' and SemiMonthDay2 15 shows 1 and 15.
                SemiMonDay1TextBox.Text = TasksListBox.SelectedItem("Weekday")
                SemiMonDay2TextBox.Text = TasksListBox.SelectedItem("SemiMonthDay2")
                'monthly tab
            Case 4
                MonthlyDayTextBox.Text = TasksListBox.SelectedItem("Weekday")
                'quarterly tab
            Case 5
                QuarterDayTextBox.Text = TasksListBox.SelectedItem("Weekday")
                ' Here SemiMonthDay2 is used as a list index, so it must be within the combo's
                ' item range. Save stores SelectedIndex back into the same column.
                QuarterMonthsComboBox.SelectedIndex = TasksListBox.SelectedItem("SemiMonthDay2")
                'annually tab
            Case 6
                AnnualDayTextBox.Text = TasksListBox.SelectedItem("Weekday")
                MonthsComboBox.SelectedIndex = TasksListBox.SelectedItem("SemiMonthDay2")
                'one-time tab
            Case 7
                ' Only one-time rows set the picker; other types leave it at its last value, which
                ' Save still passes along.
                OneTimeDatePicker.Value = TasksListBox.SelectedItem("OneTimeDate")
        End Select
    End Sub

    '***********************************************************
    'ADDS A NEW TASK
    '***********************************************************
    Public Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' Only the name is cleared. The tab fields keep the values of the task shown last, so a
        ' new task takes them unless the user changes them.
        EnableControls()
        TaskNameTextBox.Clear()
        TaskNameTextBox.Focus()
        iWantTo = 1
    End Sub

    '***********************************************************
    'SAVE CHANGES TO A TASK
    '***********************************************************
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' Any failure, including a day text that will not convert to Int16, ends in the one
        ' message box below. In that case the form stays in edit mode, because EnableControls runs
        ' only after a successful save.
        Try
            '*******************************************************
            'CHECKS TO SEE IF ALL FIELDS HAVE BEEN FILLED OUT
            '*******************************************************
            If CheckFields() Then
                MsgBox("Please fill-out all the fields.", MsgBoxStyle.Information, "Warning")
                Exit Sub
            End If
            '*******************************************************
            'GET THE PRIMARY KEY VALUE OF THE CURRENT RECORD
            '*******************************************************
            Dim iCurrentRecord As Integer
            ' With no selected row, reading ID fails. The error is swallowed and iCurrentRecord
            ' stays 0, which is what an add on an empty list sends.
            Try
                iCurrentRecord = TasksListBox.SelectedItem("ID")
            Catch exc1 As Exception
            End Try
            '*******************************************************
            'CATCHES THE DATA FROM THE TAB CONTROLS BASED ON THE
            'CURRENTLY SELECTED TAB
            '*******************************************************
            Dim bFieldA As Int16
            Dim bFieldB As Int16
            ' Tab index plus one gives the saved DeadlineType. One-time tasks (7) match no case,
            ' so both fields stay 0 and the date is carried only by the picker value passed to
            ' SaveEntry.
            Select Case TaskTabs.SelectedIndex + 1
                Case 1
                    ' The nested IIf yields 1 to 6 for Monday to Saturday and falls through to 0
                    ' when Sunday or no radio is checked, which matches the display coding.
                    bFieldA = IIf(WeeklyMonRadio.Checked, 1, _
                                    IIf(WeeklyTueRadio.Checked, 2, _
                                    IIf(WeeklyWedRadio.Checked, 3, _
                                    IIf(WeeklyThuRadio.Checked, 4, _
                                    IIf(WeeklyFriRadio.Checked, 5, _
                                    IIf(WeeklySatRadio.Checked, 6, 0))))))
                Case 2
                    bFieldA = IIf(BiWeeklyMonRadio.Checked, 1, _
                                    IIf(BiWeeklyTueRadio.Checked, 2, _
                                    IIf(BiWeeklyWedRadio.Checked, 3, _
                                    IIf(BiWeeklyThuRadio.Checked, 4, _
                                    IIf(BiWeeklyFriRadio.Checked, 5, _
                                    IIf(BiWeeklySatRadio.Checked, 6, 0))))))
                Case 3
                    ' The text converts implicitly to Int16: "15" becomes 15, while non-numeric
                    ' text throws and reaches the outer Catch. CheckFields only blocks empty text
                    ' boxes.
                    bFieldA = SemiMonDay1TextBox.Text
                    bFieldB = SemiMonDay2TextBox.Text
                Case 4
                    bFieldA = MonthlyDayTextBox.Text
                Case 5
                    bFieldA = QuarterDayTextBox.Text
                    bFieldB = QuarterMonthsComboBox.SelectedIndex
                Case 6
                    bFieldA = AnnualDayTextBox.Text
                    bFieldB = MonthsComboBox.SelectedIndex
            End Select
            'PASSES THE PRIMARY KEY ID OF THE CURRENT RECORD
            If oTasksClass.SaveEntry(iWantTo, iCurrentRecord, TaskNameTextBox.Text, StaffComboBox.SelectedValue, TaskTabs.SelectedIndex + 1, bFieldA, bFieldB, OneTimeDatePicker.Value) Then
                'RELOAD THE LISTBOX
                LoadListboxes()
                ' This returns the form to browse mode after the reload. For an add, btnAdd_Click
                ' then switches straight back to edit mode with a cleared name, so entries
                ' continue until Cancel.
                EnableControls()
                'CONTINOUS ADD BASED ON USER INPUT
                If iWantTo = 1 Then btnAdd_Click(sender, e)
            End If
        Catch exc As Exception
            MsgBox("There was an error adding the task." & vbCr & exc.Message, MsgBoxStyle.Information, "Warning")
        End Try
    End Sub

    '***********************************************************
    'CANCEL CHANGES TO A TASK
    '***********************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Returns to browse mode and shows the selected task again.
        EnableControls()
        ' The selection handler overwrites unsaved edits with the selected row's stored values,
        ' and it also refills the name that a cancelled add had cleared.
        lstTasksIndexChanged(sender, e)
    End Sub

    '***********************************************************
    'EDIT A TASK FUNCTIONALITY
    '***********************************************************
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        '*******************************************************
        'CHECKS TO SEE IF THERE ARE ITEMS IN THE LISTBOX
        '*******************************************************
        If TasksListBox.Items.Count = 0 Then
            ' This guards the SelectedItem("ID") lookup below, which would fail when there are no
            ' rows.
            MsgBox("There are no items in the listbox.", MsgBoxStyle.Information, "Warning")
            Exit Sub
        End If
        '*******************************************************
        'EDITS TASK BASED ON THE SELECTION
        '*******************************************************
        If oTasksClass.HasNoRows(TasksListBox.SelectedItem("ID")) Then
            ' HasNoRows decides, by task ID, whether the task may be changed here. When it returns
            ' False, the form stays in browse mode.
            EnableControls()
            ' Code 2 makes Save update the record whose ID it reads from the current selection.
            iWantTo = 2
            TaskNameTextBox.Focus()
        Else
            MsgBox("This task cannot be edited in this form.", MsgBoxStyle.Information)
        End If
    End Sub

    '***********************************************************
    'DELETE A TASK FUNCTIONALITY
    '***********************************************************
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        'CHECKS TO SEE IF THERE ARE ITEMS IN THE LISTBOX
        If TasksListBox.Items.Count = 0 Then
            MsgBox("There are no items in the listbox.", MsgBoxStyle.Information, "Warning")
            Exit Sub
        End If
        'DELETE TASK BASED ON THE SELECTION
        If oTasksClass.HasNoRows(TasksListBox.SelectedItem("ID")) Then
            ' The confirmation appears only after the HasNoRows check passes. Answering No leaves
            ' everything unchanged.
            If MsgBox("Deleting this task will erase ALL the work within from the database." & _
            vbCr & vbCr & "Are you sure you want to continue?", MsgBoxStyle.YesNo Or _
                    MsgBoxStyle.Critical Or MsgBoxStyle.Question, "Warning") = MsgBoxResult.Yes Then
                Dim iCurrentRecord As Integer
                Try
                    iCurrentRecord = TasksListBox.SelectedItem("ID")
                Catch exc1 As Exception
                End Try
                Try
                    ' Code 3 is passed with an empty name, zeros and DateTime.MinValue for the
                    ' other fields. The list reloads only when SaveEntry returns True.
                    ' EnableControls is not called because delete never enters edit mode.
                    If oTasksClass.SaveEntry(3, iCurrentRecord, String.Empty, 0, 0, 0, 0, DateTime.MinValue) Then LoadListboxes()
                Catch exc As Exception
                    MsgBox("There was an error deleting the task." & vbCr & exc.Message, _
                        MsgBoxStyle.Information, "Warning")
                End Try
            End If
        Else
            ' This is the same refusal message used by Edit.
            MsgBox("This task cannot be edited in this form.", MsgBoxStyle.Information)
        End If
    End Sub

    '***********************************************************
    'FORM METHODS
    '***********************************************************
    Private Function CheckFields()
        ' Only the form's direct children are scanned, so tagged text boxes inside the tabs or
        ' other containers are not checked.
        For Each oControl As Control In Me.Controls
            ' Only controls tagged "Data" are considered, and of those only text boxes are tested;
            ' other control types match no case.
            If oControl.Tag = "Data" Then
                Select Case oControl.GetType.ToString
                    'TEXTBOX CASE
                    Case "System.Windows.Forms.TextBox"
                        If oControl.Text.Length = 0 Then Return True
                End Select
            End If
        Next
        ' Reaching this line means every tagged top-level text box has text.
        Return False
    End Function
#End Region

End Class
