<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTaskDue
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTaskDue))
        Me.AllClientsCheck = New System.Windows.Forms.CheckBox
        Me.ClientLabel = New System.Windows.Forms.Label
        Me.ToDateLabel = New System.Windows.Forms.Label
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker
        Me.FromDateLabel = New System.Windows.Forms.Label
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker
        Me.AllStaffCheck = New System.Windows.Forms.CheckBox
        Me.StaffLabel = New System.Windows.Forms.Label
        Me.GenerateButton = New System.Windows.Forms.Button
        Me.StaffLookup = New LookupBox
        Me.ClientLookup = New LookupBox
        Me.SuspendLayout()
        '
        'AllClientsCheck
        '
        Me.AllClientsCheck.AutoSize = True
        Me.AllClientsCheck.Location = New System.Drawing.Point(19, 64)
        Me.AllClientsCheck.Name = "chkAll"
        Me.AllClientsCheck.Size = New System.Drawing.Size(71, 17)
        Me.AllClientsCheck.TabIndex = 22
        Me.AllClientsCheck.Text = "All Clients"
        Me.AllClientsCheck.UseVisualStyleBackColor = True
        '
        'ClientLabel
        '
        Me.ClientLabel.AutoSize = True
        Me.ClientLabel.Location = New System.Drawing.Point(96, 65)
        Me.ClientLabel.Name = "Label3"
        Me.ClientLabel.Size = New System.Drawing.Size(64, 13)
        Me.ClientLabel.TabIndex = 25
        Me.ClientLabel.Text = "Select Client"
        '
        'ToDateLabel
        '
        Me.ToDateLabel.AutoSize = True
        Me.ToDateLabel.Location = New System.Drawing.Point(145, 23)
        Me.ToDateLabel.Name = "Label2"
        Me.ToDateLabel.Size = New System.Drawing.Size(20, 13)
        Me.ToDateLabel.TabIndex = 24
        Me.ToDateLabel.Text = "To:"
        '
        'ToDatePicker
        '
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDatePicker.Location = New System.Drawing.Point(166, 19)
        Me.ToDatePicker.Name = "dtpToDate"
        Me.ToDatePicker.Size = New System.Drawing.Size(93, 20)
        Me.ToDatePicker.TabIndex = 20
        '
        'FromDateLabel
        '
        Me.FromDateLabel.AutoSize = True
        Me.FromDateLabel.Location = New System.Drawing.Point(16, 23)
        Me.FromDateLabel.Name = "Label1"
        Me.FromDateLabel.Size = New System.Drawing.Size(30, 13)
        Me.FromDateLabel.TabIndex = 21
        Me.FromDateLabel.Text = "From:"
        '
        'FromDatePicker
        '
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDatePicker.Location = New System.Drawing.Point(52, 19)
        Me.FromDatePicker.Name = "dtpFromDt"
        Me.FromDatePicker.Size = New System.Drawing.Size(93, 20)
        Me.FromDatePicker.TabIndex = 19
        '
        'AllStaffCheck
        '
        Me.AllStaffCheck.AutoSize = True
        Me.AllStaffCheck.Location = New System.Drawing.Point(19, 101)
        Me.AllStaffCheck.Name = "chkStaff"
        Me.AllStaffCheck.Size = New System.Drawing.Size(67, 17)
        Me.AllStaffCheck.TabIndex = 26
        Me.AllStaffCheck.Text = "All Staffs"
        Me.AllStaffCheck.UseVisualStyleBackColor = True
        '
        'StaffLabel
        '
        Me.StaffLabel.AutoSize = True
        Me.StaffLabel.Location = New System.Drawing.Point(96, 102)
        Me.StaffLabel.Name = "Label4"
        Me.StaffLabel.Size = New System.Drawing.Size(60, 13)
        Me.StaffLabel.TabIndex = 28
        Me.StaffLabel.Text = "Select Staff"
        '
        'GenerateButton
        '
        Me.GenerateButton.Location = New System.Drawing.Point(287, 134)
        Me.GenerateButton.Name = "btnGenerate"
        Me.GenerateButton.Size = New System.Drawing.Size(75, 23)
        Me.GenerateButton.TabIndex = 29
        Me.GenerateButton.Text = "Generate"
        Me.GenerateButton.UseVisualStyleBackColor = True
        '
        'StaffLookup
        '
        Me.StaffLookup.SetLocked(False)
        Me.StaffLookup.Location = New System.Drawing.Point(166, 98)
        Me.StaffLookup.Name = "txtStaffs"
        Me.StaffLookup.SetSelectedId(0)
        Me.StaffLookup.SetDisplayText(String.Empty)
        Me.StaffLookup.Size = New System.Drawing.Size(196, 20)
        Me.StaffLookup.TabIndex = 27
        '
        'ClientLookup
        '
        Me.ClientLookup.SetLocked(False)
        Me.ClientLookup.Location = New System.Drawing.Point(166, 61)
        Me.ClientLookup.Name = "txtClient"
        Me.ClientLookup.SetSelectedId(0)
        Me.ClientLookup.SetDisplayText(String.Empty)
        Me.ClientLookup.Size = New System.Drawing.Size(196, 20)
        Me.ClientLookup.TabIndex = 23
        '
        'rptTaskDue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 168)
        Me.Controls.Add(Me.GenerateButton)
        Me.Controls.Add(Me.AllStaffCheck)
        Me.Controls.Add(Me.StaffLabel)
        Me.Controls.Add(Me.StaffLookup)
        Me.Controls.Add(Me.AllClientsCheck)
        Me.Controls.Add(Me.ClientLabel)
        Me.Controls.Add(Me.ClientLookup)
        Me.Controls.Add(Me.ToDateLabel)
        Me.Controls.Add(Me.ToDatePicker)
        Me.Controls.Add(Me.FromDateLabel)
        Me.Controls.Add(Me.FromDatePicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "rptTaskDue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Task Due Generation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AllClientsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ClientLabel As System.Windows.Forms.Label
    Friend WithEvents ClientLookup As LookupBox
    Friend WithEvents ToDateLabel As System.Windows.Forms.Label
    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromDateLabel As System.Windows.Forms.Label
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AllStaffCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StaffLabel As System.Windows.Forms.Label
    Friend WithEvents StaffLookup As LookupBox
    Friend WithEvents GenerateButton As System.Windows.Forms.Button
End Class
