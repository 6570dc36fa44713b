<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaskAssign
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTaskAssign))
        Me.TasksGrid = New System.Windows.Forms.DataGridView()
        Me.AssignLinkColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.ClientLabel = New System.Windows.Forms.Label()
        Me.AssignedGrid = New System.Windows.Forms.DataGridView()
        Me.DetailsLinkColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.StaffComboColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RecordIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientKeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IterationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDateColumn = New CalendarColumn()
        Me.TaskIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaffIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueDateColumn = New CalendarColumn()
        Me.ClientInput = New LookupBox()
        CType(Me.TasksGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssignedGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TasksGrid
        '
        Me.TasksGrid.AllowUserToAddRows = False
        Me.TasksGrid.AllowUserToDeleteRows = False
        Me.TasksGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TasksGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AssignLinkColumn})
        Me.TasksGrid.Location = New System.Drawing.Point(3, 39)
        Me.TasksGrid.Name = "TasksGrid"
        Me.TasksGrid.Size = New System.Drawing.Size(307, 426)
        Me.TasksGrid.TabIndex = 15
        '
        'AssignLinkColumn
        '
        Me.AssignLinkColumn.ActiveLinkColor = System.Drawing.SystemColors.HotTrack
        Me.AssignLinkColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.AssignLinkColumn.HeaderText = "Assign"
        Me.AssignLinkColumn.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.AssignLinkColumn.Name = "Assign"
        Me.AssignLinkColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AssignLinkColumn.Text = "Assign"
        Me.AssignLinkColumn.UseColumnTextForLinkValue = True
        Me.AssignLinkColumn.VisitedLinkColor = System.Drawing.SystemColors.HotTrack
        Me.AssignLinkColumn.Width = 44
        '
        'ClientLabel
        '
        Me.ClientLabel.AutoSize = True
        Me.ClientLabel.Location = New System.Drawing.Point(2, 11)
        Me.ClientLabel.Name = "Label1"
        Me.ClientLabel.Size = New System.Drawing.Size(64, 13)
        Me.ClientLabel.TabIndex = 16
        Me.ClientLabel.Text = "Filter Client"
        '
        'AssignedGrid
        '
        Me.AssignedGrid.AllowUserToAddRows = False
        Me.AssignedGrid.AllowUserToDeleteRows = False
        Me.AssignedGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AssignedGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DetailsLinkColumn, Me.StaffComboColumn, Me.RecordIdColumn, Me.TaskKeyColumn, Me.ClientKeyColumn, Me.TaskNameGridColumn, Me.IterationColumn, Me.StartDateColumn})
        Me.AssignedGrid.Location = New System.Drawing.Point(316, 39)
        Me.AssignedGrid.Name = "GWAssigned"
        Me.AssignedGrid.Size = New System.Drawing.Size(508, 426)
        Me.AssignedGrid.TabIndex = 17
        '
        'DetailsLinkColumn
        '
        Me.DetailsLinkColumn.ActiveLinkColor = System.Drawing.SystemColors.HotTrack
        Me.DetailsLinkColumn.HeaderText = "Remove"
        Me.DetailsLinkColumn.LinkColor = System.Drawing.SystemColors.HotTrack
        Me.DetailsLinkColumn.Name = "Assign"
        Me.DetailsLinkColumn.Text = "Remove"
        Me.DetailsLinkColumn.UseColumnTextForLinkValue = True
        Me.DetailsLinkColumn.VisitedLinkColor = System.Drawing.SystemColors.HotTrack
        Me.DetailsLinkColumn.Width = 60
        '
        'StaffComboColumn
        '
        Me.StaffComboColumn.DataPropertyName = "StaffId"
        Me.StaffComboColumn.HeaderText = "StaffId"
        Me.StaffComboColumn.Name = "StaffId"
        '
        'RecordIdColumn
        '
        Me.RecordIdColumn.DataPropertyName = "Id"
        Me.RecordIdColumn.HeaderText = "Id"
        Me.RecordIdColumn.Name = "Id"
        Me.RecordIdColumn.ReadOnly = True
        Me.RecordIdColumn.Visible = False
        '
        'TaskKeyColumn
        '
        Me.TaskKeyColumn.DataPropertyName = "TaskId"
        Me.TaskKeyColumn.HeaderText = "TaskId"
        Me.TaskKeyColumn.Name = "TaskId"
        Me.TaskKeyColumn.Visible = False
        '
        'ClientKeyColumn
        '
        Me.ClientKeyColumn.DataPropertyName = "ClientId"
        Me.ClientKeyColumn.HeaderText = "ClientId"
        Me.ClientKeyColumn.Name = "ClientId"
        Me.ClientKeyColumn.Visible = False
        '
        'TaskNameGridColumn
        '
        Me.TaskNameGridColumn.DataPropertyName = "TaskName"
        Me.TaskNameGridColumn.HeaderText = "TaskName"
        Me.TaskNameGridColumn.Name = "TaskName"
        Me.TaskNameGridColumn.ReadOnly = True
        '
        'IterationColumn
        '
        Me.IterationColumn.DataPropertyName = "Itration"
        Me.IterationColumn.HeaderText = "Itration"
        Me.IterationColumn.Name = "Itration"
        Me.IterationColumn.ReadOnly = True
        '
        'StartDateColumn
        '
        Me.StartDateColumn.DataPropertyName = "StartDate"
        Me.StartDateColumn.HeaderText = "StartDate"
        Me.StartDateColumn.Name = "StartDate"
        Me.StartDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StartDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.StartDateColumn.Width = 90
        '
        'TaskIdColumn
        '
        Me.TaskIdColumn.DataPropertyName = "Id"
        Me.TaskIdColumn.HeaderText = "Id"
        Me.TaskIdColumn.Name = "DataGridViewTextBoxColumn1"
        Me.TaskIdColumn.ReadOnly = True
        Me.TaskIdColumn.Visible = False
        '
        'ClientIdColumn
        '
        Me.ClientIdColumn.DataPropertyName = "TaskId"
        Me.ClientIdColumn.HeaderText = "TaskId"
        Me.ClientIdColumn.Name = "DataGridViewTextBoxColumn2"
        Me.ClientIdColumn.Visible = False
        '
        'StaffIdColumn
        '
        Me.StaffIdColumn.DataPropertyName = "ClientId"
        Me.StaffIdColumn.HeaderText = "ClientId"
        Me.StaffIdColumn.Name = "DataGridViewTextBoxColumn3"
        Me.StaffIdColumn.Visible = False
        '
        'ItemIdColumn
        '
        Me.ItemIdColumn.DataPropertyName = "TaskName"
        Me.ItemIdColumn.HeaderText = "TaskName"
        Me.ItemIdColumn.Name = "DataGridViewTextBoxColumn4"
        Me.ItemIdColumn.ReadOnly = True
        '
        'TaskNameColumn
        '
        Me.TaskNameColumn.DataPropertyName = "Itration"
        Me.TaskNameColumn.HeaderText = "Itration"
        Me.TaskNameColumn.Name = "DataGridViewTextBoxColumn5"
        Me.TaskNameColumn.ReadOnly = True
        '
        'DueDateColumn
        '
        Me.DueDateColumn.DataPropertyName = "StartDate"
        Me.DueDateColumn.HeaderText = "StartDate"
        Me.DueDateColumn.Name = "CalendarColumn1"
        Me.DueDateColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DueDateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ClientInput
        '
        Me.ClientInput.SetLocked(False)
        Me.ClientInput.Location = New System.Drawing.Point(72, 7)
        Me.ClientInput.Name = "txtClient"
        Me.ClientInput.SetSelectedId(0)
        Me.ClientInput.SetDisplayText(String.Empty)
        Me.ClientInput.Size = New System.Drawing.Size(238, 20)
        Me.ClientInput.TabIndex = 2
        '
        'frmTaskAssign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 470)
        Me.Controls.Add(Me.AssignedGrid)
        Me.Controls.Add(Me.ClientLabel)
        Me.Controls.Add(Me.TasksGrid)
        Me.Controls.Add(Me.ClientInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTaskAssign"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Task Assignment >"
        CType(Me.TasksGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssignedGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TasksGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents AssignedGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AssignLinkColumn As System.Windows.Forms.DataGridViewLinkColumn
    Private _ClientInput As LookupBox
    Friend Overridable Property ClientInput() As LookupBox
        <System.Diagnostics.DebuggerNonUserCode()> _
        Get
            Return _ClientInput
        End Get
        <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized), System.Diagnostics.DebuggerNonUserCode()> _
        Set(ByVal value As LookupBox)
            If _ClientInput IsNot Nothing Then
                _ClientInput.RemoveSelectedListener(New LookupBox.SelectionHandler(AddressOf Display_Selected_Client))
            End If
            _ClientInput = value
            If _ClientInput IsNot Nothing Then
                _ClientInput.AddSelectedListener(New LookupBox.SelectionHandler(AddressOf Display_Selected_Client))
            End If
        End Set
    End Property
    Friend WithEvents TaskIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaffIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaskNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueDateColumn As CalendarColumn
    Friend WithEvents DetailsLinkColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents StaffComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents RecordIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaskKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientKeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaskNameGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IterationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDateColumn As CalendarColumn
End Class
