Public Class frmTaskCompletion 
    Private _oAssignedTask As New DateReportRepository

#Region "Methods"
    Private Sub showTask(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        ' Only the designer's columns show, each bound by its DataPropertyName.
        Me.TasksGrid.AutoGenerateColumns = False
        ' Status codes: All is 1, Pending is 2 and Completed is 3.
        Me.TasksGrid.DataSource = _oAssignedTask.LoadByDate(CByte(IIf(Me.AllRadio.Checked, 1, IIf(Me.PendingRadio.Checked, 2, 3))), Me.ClientInput.GetSelectedId(), Me.TargetDatePicker.Value)
    End Sub

    Private Sub frmTaskCompletion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClientInput.SetSourcePath("CompanyProfile")
    End Sub

    Private Sub TasksGrid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TasksGrid.CellValueChanged
        Try
            ' Edits are saved only while a client is chosen. An empty completion date is sent as
            ' today, and empty comments as an empty string. The list is refreshed once the edit has
            ' ended: rebinding inside this event commits the same edit again, endlessly under Mono.
            If Me.ClientInput.GetSelectedId() <> 0 Then
                _oAssignedTask.SaveByDate(1, CInt(Me.TasksGrid.Rows(e.RowIndex).Cells("Id").Value), CDate(IIf(IsDBNull(TasksGrid.Rows(e.RowIndex).Cells("CompletionDate").Value), Today, TasksGrid.Rows(e.RowIndex).Cells("CompletionDate").Value)), CStr(IIf(IsDBNull(TasksGrid.Rows(e.RowIndex).Cells("Comments").Value), String.Empty, TasksGrid.Rows(e.RowIndex).Cells("Comments").Value)))
                Me.BeginInvoke(New EventHandler(AddressOf showTask), sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation)
        End Try
    End Sub

    Private Sub TasksGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TasksGrid.KeyDown
        Try
            ' Delete pressed in any column other than "Completed on" does nothing.
            If e.KeyCode = Keys.Delete AndAlso Me.TasksGrid.CurrentCell.ColumnIndex = Me.CompletionDateColumn.Index AndAlso MsgBox("Are you sure you want to delete this task?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirm Delete") = MsgBoxResult.Yes Then
                ' Mode 3 is sent with today's date and empty comments.
                _oAssignedTask.SaveByDate(3, CInt(Me.TasksGrid.Rows(Me.TasksGrid.CurrentCell.RowIndex).Cells("Id").Value), Today, String.Empty)
                Call showTask(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation)
        End Try
    End Sub

#End Region

End Class
