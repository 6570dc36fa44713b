''' <summary>
''' Lets a user link tasks to the client chosen in ClientInput, and change or drop those links.
''' Clicking the first column of a task row calls clsAssign.SaveScheduleChange with code 1 and that
''' row's Id and StaffId. Clicking the first column of an assigned row sends code 3 with only the
''' row's Id. Editing an assigned cell sends code 2 with the whole row. After each call, the
''' assigned grid is reloaded for the selected client.
''' </summary>
Public Class frmTaskAssign
    Private clsStaff As New DataAccess
    Private clsTasks As New EntryStore
    Private clsClients As New RecordStore
    Private clsAssign As New SlotScheduler
    Public Sub New()
        Me.InitializeComponent()
    End Sub
    Private Sub frmTaskAssign_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DisplayWorktask()
    End Sub
    Private Sub DisplayWorktask()
        Me.ClientInput.SetSourcePath("ClientSource")
        Me.TasksGrid.DataSource = clsTasks.GetSummaryTable()
        Me.TasksGrid.Columns("Id").Visible = False
        Me.TasksGrid.Columns("StaffId").Visible = False
        ' These columns stay in the bound rows even when hidden, so the click handler can still
        ' read Id and StaffId.
        Me.TasksGrid.Columns("Itration").Visible = False
    End Sub
    Private Sub Display_Selected_Client()
        Me.DisplayAssignedTasks()
    End Sub
    Private Sub Click_Close(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub
    Private Sub AssignedGrid_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles AssignedGrid.CellMouseClick
        Try
            ' A row index of -1 is the header. A selected Id of 0 means no client is chosen, so
            ' nothing is saved.
            If (e.RowIndex >= 0 And e.ColumnIndex = 0 And (Me.ClientInput.GetSelectedId() <> 0)) Then
                ' Code 3 carries only the assignment Id; the task, client and staff arguments are
                ' zeros.
                clsAssign.SaveScheduleChange(3, CInt(Me.AssignedGrid.Rows(e.RowIndex).Cells("Id").Value), 0, 0, 0, Today)
                Me.DisplayAssignedTasks()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
    Private Sub TasksGrid_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TasksGrid.CellMouseClick
        Try
            If (e.RowIndex >= 0 And e.ColumnIndex = 0 And (Me.ClientInput.GetSelectedId() <> 0)) Then
                clsAssign.SaveScheduleChange(1, 0, CInt(Me.TasksGrid.Rows(e.RowIndex).Cells("Id").Value), Me.ClientInput.GetSelectedId(), CInt(Me.TasksGrid.Rows(e.RowIndex).Cells("StaffId").Value), Today)
                Me.DisplayAssignedTasks()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
    Private Sub DisplayAssignedTasks()
        Me.AssignedGrid.AutoGenerateColumns = True
        ' The StaffId column must already be a combo column. It gets the staff table with Id as
        ' the value and Name as the display, so stored Ids show as names.
        With CType(Me.AssignedGrid.Columns("StaffId"), DataGridViewComboBoxColumn)
            .DataSource = clsStaff.LoadTable()
            .ValueMember = "Id"
            .DisplayMember = "Name"
        End With
        Me.AssignedGrid.DataSource = clsAssign.GetEntriesById(Me.ClientInput.GetSelectedId())
    End Sub
    Private Sub AssignedGrid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AssignedGrid.CellValueChanged
        Try
            If (e.RowIndex >= 0) Then
                ' If any of these cells is blank or of the wrong type, CInt or CDate throws, and
                ' the catch below shows the message instead of saving.
                clsAssign.SaveScheduleChange(2, CInt(Me.AssignedGrid.Rows(e.RowIndex).Cells("Id").Value), CInt(Me.AssignedGrid.Rows(e.RowIndex).Cells("TaskId").Value), CInt(Me.AssignedGrid.Rows(e.RowIndex).Cells("ClientId").Value), CInt(Me.AssignedGrid.Rows(e.RowIndex).Cells("StaffId").Value), CDate(Me.AssignedGrid.Rows(e.RowIndex).Cells("StartDate").Value))
                Me.DisplayAssignedTasks()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
End Class
