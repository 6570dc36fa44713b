<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaskCompletion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTaskCompletion))
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.PendingRadio = New System.Windows.Forms.RadioButton()
        Me.rdoCompleted = New System.Windows.Forms.RadioButton()
        Me.TargetDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.AllRadio = New System.Windows.Forms.RadioButton()
        Me.TasksGrid = New System.Windows.Forms.DataGridView()
        Me.IdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IterationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TargetDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompletionDateColumn = New CalendarColumn()
        Me.Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HiddenIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayTaskNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayTargetDateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayCompletionDateColumn = New CalendarColumn()
        Me.DisplayCommentsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientInput = New LookupBox()
        CType(Me.TasksGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClientLabel
        '
        Me.ClientLabel.AutoSize = True
        Me.ClientLabel.Location = New System.Drawing.Point(181, 13)
        Me.ClientLabel.Name = "Label3"
        Me.ClientLabel.Size = New System.Drawing.Size(64, 13)
        Me.ClientLabel.TabIndex = 20
        Me.ClientLabel.Text = "Client Name"
        '
        'PendingRadio
        '
        Me.PendingRadio.AutoSize = True
        Me.PendingRadio.Checked = True
        Me.PendingRadio.Location = New System.Drawing.Point(455, 11)
        Me.PendingRadio.Name = "rdoPending"
        Me.PendingRadio.Size = New System.Drawing.Size(64, 17)
        Me.PendingRadio.TabIndex = 2
        Me.PendingRadio.TabStop = True
        Me.PendingRadio.Text = "Pending"
        Me.PendingRadio.UseVisualStyleBackColor = True
        '
        'rdoCompleted
        '
        Me.rdoCompleted.AutoSize = True
        Me.rdoCompleted.Location = New System.Drawing.Point(525, 11)
        Me.rdoCompleted.Name = "rdoCompleted"
        Me.rdoCompleted.Size = New System.Drawing.Size(75, 17)
        Me.rdoCompleted.TabIndex = 3
        Me.rdoCompleted.Text = "Completed"
        Me.rdoCompleted.UseVisualStyleBackColor = True
        '
        'TargetDatePicker
        '
        Me.TargetDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.TargetDatePicker.Location = New System.Drawing.Point(81, 9)
        Me.TargetDatePicker.Name = "dtpTargetDate"
        Me.TargetDatePicker.Size = New System.Drawing.Size(92, 20)
        Me.TargetDatePicker.TabIndex = 0
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(7, 13)
        Me.DateLabel.Name = "Label1"
        Me.DateLabel.Size = New System.Drawing.Size(68, 13)
        Me.DateLabel.TabIndex = 24
        Me.DateLabel.Text = "Target Date:"
        '
        'RefreshButton
        '
        Me.RefreshButton.Location = New System.Drawing.Point(648, 8)
        Me.RefreshButton.Name = "btnRefresh"
        Me.RefreshButton.Size = New System.Drawing.Size(75, 23)
        Me.RefreshButton.TabIndex = 5
        Me.RefreshButton.Text = "&Refresh"
        Me.RefreshButton.UseVisualStyleBackColor = True
        '
        'AllRadio
        '
        Me.AllRadio.AutoSize = True
        Me.AllRadio.Location = New System.Drawing.Point(604, 11)
        Me.AllRadio.Name = "rdoAll"
        Me.AllRadio.Size = New System.Drawing.Size(36, 17)
        Me.AllRadio.TabIndex = 4
        Me.AllRadio.Text = "All"
        Me.AllRadio.UseVisualStyleBackColor = True
        '
        'TasksGrid
        '
        Me.TasksGrid.AllowUserToAddRows = False
        Me.TasksGrid.AllowUserToDeleteRows = False
        Me.TasksGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TasksGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdColumn, Me.TaskNameColumn, Me.IterationColumn, Me.TargetDate, Me.CompletionDateColumn, Me.Comments})
        Me.TasksGrid.Location = New System.Drawing.Point(10, 45)
        Me.TasksGrid.Name = "GWAssigned"
        Me.TasksGrid.RowHeadersVisible = False
        Me.TasksGrid.Size = New System.Drawing.Size(713, 352)
        Me.TasksGrid.TabIndex = 6
        '
        'IdColumn
        '
        Me.IdColumn.DataPropertyName = "Id"
        Me.IdColumn.HeaderText = "Id"
        Me.IdColumn.Name = "Id"
        Me.IdColumn.ReadOnly = True
        Me.IdColumn.Visible = False
        '
        'TaskNameColumn
        '
        Me.TaskNameColumn.DataPropertyName = "TaskName"
        Me.TaskNameColumn.HeaderText = "TaskName"
        Me.TaskNameColumn.Name = "TaskName"
        Me.TaskNameColumn.ReadOnly = True
        '
        'IterationColumn
        '
        Me.IterationColumn.DataPropertyName = "Itration"
        Me.IterationColumn.HeaderText = "Itration"
        Me.IterationColumn.Name = "Itration"
        Me.IterationColumn.ReadOnly = True
        '
        'TargetDate
        '
        Me.TargetDate.DataPropertyName = "TargetDate"
        Me.TargetDate.HeaderText = "Target Date"
        Me.TargetDate.Name = "TargetDate"
        Me.TargetDate.ReadOnly = True
        Me.TargetDate.Width = 80
        '
        'CompletionDateColumn
        '
        Me.CompletionDateColumn.DataPropertyName = "CompletionDate"
        Me.CompletionDateColumn.HeaderText = "Completed on"
        Me.CompletionDateColumn.Name = "CompletionDate"
        Me.CompletionDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CompletionDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CompletionDateColumn.Width = 90
        '
        'Comments
        '
        Me.Comments.DataPropertyName = "Comments"
        Me.Comments.HeaderText = "Comments"
        Me.Comments.Name = "Comments"
        Me.Comments.Width = 340
        '
        'HiddenIdColumn
        '
        Me.HiddenIdColumn.DataPropertyName = "Id"
        Me.HiddenIdColumn.HeaderText = "Id"
        Me.HiddenIdColumn.Name = "DataGridViewTextBoxColumn1"
        Me.HiddenIdColumn.ReadOnly = True
        Me.HiddenIdColumn.Visible = False
        '
        'DisplayTaskNameColumn
        '
        Me.DisplayTaskNameColumn.DataPropertyName = "TaskName"
        Me.DisplayTaskNameColumn.HeaderText = "TaskName"
        Me.DisplayTaskNameColumn.Name = "DataGridViewTextBoxColumn2"
        Me.DisplayTaskNameColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Itration"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Itration"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DisplayTargetDateColumn
        '
        Me.DisplayTargetDateColumn.DataPropertyName = "TargetDate"
        Me.DisplayTargetDateColumn.HeaderText = "Target Date"
        Me.DisplayTargetDateColumn.Name = "DataGridViewTextBoxColumn4"
        Me.DisplayTargetDateColumn.ReadOnly = True
        Me.DisplayTargetDateColumn.Width = 80
        '
        'DisplayCompletionDateColumn
        '
        Me.DisplayCompletionDateColumn.DataPropertyName = "CompletionDate"
        Me.DisplayCompletionDateColumn.HeaderText = "Completed on"
        Me.DisplayCompletionDateColumn.Name = "CalendarColumn1"
        Me.DisplayCompletionDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DisplayCompletionDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DisplayCompletionDateColumn.Width = 90
        '
        'DisplayCommentsColumn
        '
        Me.DisplayCommentsColumn.DataPropertyName = "Comments"
        Me.DisplayCommentsColumn.HeaderText = "Comments"
        Me.DisplayCommentsColumn.Name = "DataGridViewTextBoxColumn5"
        Me.DisplayCommentsColumn.Width = 340
        '
        'ClientInput
        '
        Me.ClientInput.SetLocked(False)
        Me.ClientInput.Location = New System.Drawing.Point(251, 9)
        Me.ClientInput.Name = "txtClient"
        Me.ClientInput.SetSelectedId(0)
        Me.ClientInput.SetDisplayText(String.Empty)
        Me.ClientInput.Size = New System.Drawing.Size(196, 20)
        Me.ClientInput.TabIndex = 1
        '
        'frmTaskCompletion
        '
        Me.AcceptButton = Me.RefreshButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 409)
        Me.Controls.Add(Me.TasksGrid)
        Me.Controls.Add(Me.AllRadio)
        Me.Controls.Add(Me.RefreshButton)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.TargetDatePicker)
        Me.Controls.Add(Me.rdoCompleted)
        Me.Controls.Add(Me.PendingRadio)
        Me.Controls.Add(Me.ClientLabel)
        Me.Controls.Add(Me.ClientInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTaskCompletion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Completion Data"
        CType(Me.TasksGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents ClientInput As LookupBox
    Friend WithEvents PendingRadio As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCompleted As System.Windows.Forms.RadioButton
    Friend WithEvents TargetDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents AllRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TasksGrid As System.Windows.Forms.DataGridView
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaskNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IterationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CompletionDateColumn As CalendarColumn
    Friend WithEvents Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HiddenIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayTaskNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayTargetDateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayCompletionDateColumn As CalendarColumn
    Friend WithEvents DisplayCommentsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
