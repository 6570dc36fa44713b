''' <summary>
''' Generates task occurrences between the two picked dates: the click handler fetches entries from
''' one shared SlotScheduler, then calls GenerateOccurrences per row, advancing a progress bar sized
''' to the row count.
''' </summary>
Public Class frmGenerateTasks

    Dim oData As New SlotScheduler

    Private Sub GenerateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateButton.Click

        Try
            Dim oDt As DataTable
            ' Passes 0 when AllCheckBox is checked, otherwise the client id picked in
            ' ClientTextBox.
            oDt = oData.GetEntriesByMode(IIf(AllCheckBox.Checked = True, 0, ClientTextBox.GetSelectedId())) 'List the tasks for clients with interval checking
            Progress.Maximum = oDt.Rows.Count
            Progress.Value = 0

            For Each row As DataRow In oDt.Rows 'Loop through the tasks
                ' Lets the form repaint so the progress bar visibly moves during the loop.
                Application.DoEvents() 'Release cpu

                oData.GenerateOccurrences(row("ClientId"), row("TaskId"), row("ScheduleDt"), FromDatePicker.Value, ToDatePicker.Value) 'Generate tasks for each date in the range
                Progress.Value += 1
            Next

            MsgBox("Tasks generated successfully.", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ' Runs after both success and a caught error, so the bar always resets.
        Progress.Value = 0

    End Sub

    Private Sub AllCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCheckBox.CheckedChanged
        ClientTextBox.Enabled = Not AllCheckBox.Checked
    End Sub

    Private Sub frmGenerateTasks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClientTextBox.SetSourcePath("select id,Name from Clients")
    End Sub
End Class
