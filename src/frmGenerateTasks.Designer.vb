<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGenerateTasks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGenerateTasks))
        Me.FromDatePicker = New System.Windows.Forms.DateTimePicker
        Me.FromLabel = New System.Windows.Forms.Label
        Me.ToLabel = New System.Windows.Forms.Label
        Me.ToDatePicker = New System.Windows.Forms.DateTimePicker
        Me.GenerateButton = New System.Windows.Forms.Button
        Me.Progress = New System.Windows.Forms.ProgressBar
        Me.ProgressLabel = New System.Windows.Forms.Label
        Me.AllCheckBox = New System.Windows.Forms.CheckBox
        Me.ClientTextBox = New TrackDeadline.LookupBox
        Me.SuspendLayout()
        '
        'FromDatePicker
        '
        Me.FromDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FromDatePicker.Location = New System.Drawing.Point(45, 17)
        Me.FromDatePicker.Name = "dtpFromDt"
        Me.FromDatePicker.Size = New System.Drawing.Size(93, 20)
        Me.FromDatePicker.TabIndex = 0
        '
        'FromLabel
        '
        Me.FromLabel.AutoSize = True
        Me.FromLabel.Location = New System.Drawing.Point(9, 21)
        Me.FromLabel.Name = "Label1"
        Me.FromLabel.Size = New System.Drawing.Size(30, 13)
        Me.FromLabel.TabIndex = 1
        Me.FromLabel.Text = "From"
        '
        'ToLabel
        '
        Me.ToLabel.AutoSize = True
        Me.ToLabel.Location = New System.Drawing.Point(156, 21)
        Me.ToLabel.Name = "Label2"
        Me.ToLabel.Size = New System.Drawing.Size(20, 13)
        Me.ToLabel.TabIndex = 3
        Me.ToLabel.Text = "To"
        '
        'ToDatePicker
        '
        Me.ToDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ToDatePicker.Location = New System.Drawing.Point(182, 17)
        Me.ToDatePicker.Name = "dtpToDate"
        Me.ToDatePicker.Size = New System.Drawing.Size(93, 20)
        Me.ToDatePicker.TabIndex = 1
        '
        'GenerateButton
        '
        Me.GenerateButton.Location = New System.Drawing.Point(301, 54)
        Me.GenerateButton.Name = "btnGenerate"
        Me.GenerateButton.Size = New System.Drawing.Size(75, 23)
        Me.GenerateButton.TabIndex = 4
        Me.GenerateButton.Text = "Generate"
        Me.GenerateButton.UseVisualStyleBackColor = True
        '
        'Progress
        '
        Me.Progress.Location = New System.Drawing.Point(12, 102)
        Me.Progress.Name = "ProgressBar1"
        Me.Progress.Size = New System.Drawing.Size(364, 23)
        Me.Progress.TabIndex = 5
        '
        'ProgressLabel
        '
        Me.ProgressLabel.AutoSize = True
        Me.ProgressLabel.Location = New System.Drawing.Point(9, 59)
        Me.ProgressLabel.Name = "Label3"
        Me.ProgressLabel.Size = New System.Drawing.Size(64, 13)
        Me.ProgressLabel.TabIndex = 18
        Me.ProgressLabel.Text = "Generate for"
        '
        'AllCheckBox
        '
        Me.AllCheckBox.AutoSize = True
        Me.AllCheckBox.Location = New System.Drawing.Point(301, 20)
        Me.AllCheckBox.Name = "chkAll"
        Me.AllCheckBox.Size = New System.Drawing.Size(71, 17)
        Me.AllCheckBox.TabIndex = 2
        Me.AllCheckBox.Text = "All Clients"
        Me.AllCheckBox.UseVisualStyleBackColor = True
        '
        'ClientTextBox
        '
        Me.ClientTextBox.SetLocked(False)
        Me.ClientTextBox.Location = New System.Drawing.Point(79, 57)
        Me.ClientTextBox.Name = "txtClient"
        Me.ClientTextBox.SetSelectedId(0)
        Me.ClientTextBox.SetDisplayText(String.Empty)
        Me.ClientTextBox.Size = New System.Drawing.Size(196, 20)
        Me.ClientTextBox.TabIndex = 3
        '
        'frmGenerateTasks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 147)
        Me.Controls.Add(Me.AllCheckBox)
        Me.Controls.Add(Me.ProgressLabel)
        Me.Controls.Add(Me.ClientTextBox)
        Me.Controls.Add(Me.Progress)
        Me.Controls.Add(Me.GenerateButton)
        Me.Controls.Add(Me.ToLabel)
        Me.Controls.Add(Me.ToDatePicker)
        Me.Controls.Add(Me.FromLabel)
        Me.Controls.Add(Me.FromDatePicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGenerateTasks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generate Tasks"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FromLabel As System.Windows.Forms.Label
    Friend WithEvents ToLabel As System.Windows.Forms.Label
    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents GenerateButton As System.Windows.Forms.Button
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ClientTextBox As TrackDeadline.LookupBox
    Friend WithEvents AllCheckBox As System.Windows.Forms.CheckBox
End Class
