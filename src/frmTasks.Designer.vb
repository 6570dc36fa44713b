<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTasks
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTasks))
        Me.CancelButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.TaskNameLabel = New System.Windows.Forms.Label
        Me.TaskNameTextBox = New System.Windows.Forms.TextBox
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.EditButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.TasksListBox = New System.Windows.Forms.ListBox
        Me.TaskTabs = New System.Windows.Forms.TabControl
        Me.WeeklyTab = New System.Windows.Forms.TabPage
        Me.WeeklySunRadio = New System.Windows.Forms.RadioButton
        Me.WeeklySatRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyFriRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyThuRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyWedRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyTueRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyMonRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyLabel = New System.Windows.Forms.Label
        Me.BiWeeklyTab = New System.Windows.Forms.TabPage
        Me.BiWeeklySunRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklySatRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklyFriRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklyThuRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklyWedRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklyTueRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklyMonRadio = New System.Windows.Forms.RadioButton
        Me.BiWeeklyLabel = New System.Windows.Forms.Label
        Me.SemiMonthlyTab = New System.Windows.Forms.TabPage
        Me.SemiMonDay2TextBox = New System.Windows.Forms.TextBox
        Me.SemiMonDay1TextBox = New System.Windows.Forms.TextBox
        Me.SemiMonDay1Label = New System.Windows.Forms.Label
        Me.SemiMonDay2Label = New System.Windows.Forms.Label
        Me.SemiMonthlyLabel = New System.Windows.Forms.Label
        Me.MonthlyTab = New System.Windows.Forms.TabPage
        Me.MonthlyDayTextBox = New System.Windows.Forms.TextBox
        Me.MonthlyLabel = New System.Windows.Forms.Label
        Me.MonthlyDayPrefixLabel = New System.Windows.Forms.Label
        Me.AnnualTab = New System.Windows.Forms.TabPage
        Me.QuarterMonthsComboBox = New System.Windows.Forms.ComboBox
        Me.QuarterMonthsLabel = New System.Windows.Forms.Label
        Me.QuarterDayTextBox = New System.Windows.Forms.TextBox
        Me.QuarterDayLabel = New System.Windows.Forms.Label
        Me.YearlyTab = New System.Windows.Forms.TabPage
        Me.MonthsComboBox = New System.Windows.Forms.ComboBox
        Me.AnnualDayTextBox = New System.Windows.Forms.TextBox
        Me.AnnualMonthLabel = New System.Windows.Forms.Label
        Me.AnnualLabel = New System.Windows.Forms.Label
        Me.OneTimeTab = New System.Windows.Forms.TabPage
        Me.OneTimeDateLabel = New System.Windows.Forms.Label
        Me.OneTimeDatePicker = New System.Windows.Forms.DateTimePicker
        Me.StaffComboBox = New System.Windows.Forms.ComboBox
        Me.StaffLabel = New System.Windows.Forms.Label
        Me.TaskTabs.SuspendLayout()
        Me.WeeklyTab.SuspendLayout()
        Me.BiWeeklyTab.SuspendLayout()
        Me.SemiMonthlyTab.SuspendLayout()
        Me.MonthlyTab.SuspendLayout()
        Me.AnnualTab.SuspendLayout()
        Me.YearlyTab.SuspendLayout()
        Me.OneTimeTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelButton
        '
        Me.CancelButton.Enabled = False
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CancelButton.Location = New System.Drawing.Point(356, 261)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(64, 24)
        Me.CancelButton.TabIndex = 11
        Me.CancelButton.Text = "&Cancel"
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SaveButton.Location = New System.Drawing.Point(286, 261)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(64, 24)
        Me.SaveButton.TabIndex = 13
        Me.SaveButton.Text = "&Save"
        '
        'TaskNameLabel
        '
        Me.TaskNameLabel.AutoSize = True
        Me.TaskNameLabel.Location = New System.Drawing.Point(216, 13)
        Me.TaskNameLabel.Name = "TaskNameLabel"
        Me.TaskNameLabel.Size = New System.Drawing.Size(62, 13)
        Me.TaskNameLabel.TabIndex = 31
        Me.TaskNameLabel.Text = "Task Name:"
        '
        'TaskNameTextBox
        '
        Me.TaskNameTextBox.Location = New System.Drawing.Point(287, 10)
        Me.TaskNameTextBox.MaxLength = 50
        Me.TaskNameTextBox.Name = "TaskNameTextBox"
        Me.TaskNameTextBox.ReadOnly = True
        Me.TaskNameTextBox.Size = New System.Drawing.Size(187, 20)
        Me.TaskNameTextBox.TabIndex = 1
        Me.TaskNameTextBox.Tag = "Data"
        '
        'DeleteButton
        '
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DeleteButton.Location = New System.Drawing.Point(148, 261)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(64, 24)
        Me.DeleteButton.TabIndex = 3
        Me.DeleteButton.Text = "&Delete"
        '
        'EditButton
        '
        Me.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EditButton.Location = New System.Drawing.Point(78, 261)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(64, 24)
        Me.EditButton.TabIndex = 2
        Me.EditButton.Text = "&Edit"
        '
        'AddButton
        '
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.AddButton.Location = New System.Drawing.Point(8, 261)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(64, 24)
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "&Add..."
        '
        'TasksListBox
        '
        Me.TasksListBox.Location = New System.Drawing.Point(5, 10)
        Me.TasksListBox.Name = "TasksListBox"
        Me.TasksListBox.Size = New System.Drawing.Size(208, 238)
        Me.TasksListBox.Sorted = True
        Me.TasksListBox.TabIndex = 0
        '
        'TaskTabs
        '
        Me.TaskTabs.Controls.Add(Me.WeeklyTab)
        Me.TaskTabs.Controls.Add(Me.BiWeeklyTab)
        Me.TaskTabs.Controls.Add(Me.SemiMonthlyTab)
        Me.TaskTabs.Controls.Add(Me.MonthlyTab)
        Me.TaskTabs.Controls.Add(Me.AnnualTab)
        Me.TaskTabs.Controls.Add(Me.YearlyTab)
        Me.TaskTabs.Controls.Add(Me.OneTimeTab)
        Me.TaskTabs.Enabled = False
        Me.TaskTabs.Location = New System.Drawing.Point(219, 64)
        Me.TaskTabs.Multiline = True
        Me.TaskTabs.Name = "TaskTabs"
        Me.TaskTabs.SelectedIndex = 0
        Me.TaskTabs.Size = New System.Drawing.Size(259, 184)
        Me.TaskTabs.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TaskTabs.TabIndex = 32
        '
        'WeeklyTab
        '
        Me.WeeklyTab.Controls.Add(Me.WeeklySunRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklySatRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklyFriRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklyThuRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklyWedRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklyTueRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklyMonRadio)
        Me.WeeklyTab.Controls.Add(Me.WeeklyLabel)
        Me.WeeklyTab.Location = New System.Drawing.Point(4, 40)
        Me.WeeklyTab.Name = "WeeklyTab"
        Me.WeeklyTab.Padding = New System.Windows.Forms.Padding(3)
        Me.WeeklyTab.Size = New System.Drawing.Size(251, 140)
        Me.WeeklyTab.TabIndex = 0
        Me.WeeklyTab.Text = "Weekly"
        Me.WeeklyTab.UseVisualStyleBackColor = True
        '
        'WeeklySunRadio
        '
        Me.WeeklySunRadio.AutoSize = True
        Me.WeeklySunRadio.Location = New System.Drawing.Point(59, 108)
        Me.WeeklySunRadio.Name = "WeeklySunRadio"
        Me.WeeklySunRadio.Size = New System.Drawing.Size(61, 17)
        Me.WeeklySunRadio.TabIndex = 7
        Me.WeeklySunRadio.TabStop = True
        Me.WeeklySunRadio.Text = "Sunday"
        Me.WeeklySunRadio.UseVisualStyleBackColor = True
        '
        'WeeklySatRadio
        '
        Me.WeeklySatRadio.AutoSize = True
        Me.WeeklySatRadio.Location = New System.Drawing.Point(147, 85)
        Me.WeeklySatRadio.Name = "WeeklySatRadio"
        Me.WeeklySatRadio.Size = New System.Drawing.Size(67, 17)
        Me.WeeklySatRadio.TabIndex = 6
        Me.WeeklySatRadio.TabStop = True
        Me.WeeklySatRadio.Text = "Saturday"
        Me.WeeklySatRadio.UseVisualStyleBackColor = True
        '
        'WeeklyFriRadio
        '
        Me.WeeklyFriRadio.AutoSize = True
        Me.WeeklyFriRadio.Location = New System.Drawing.Point(59, 85)
        Me.WeeklyFriRadio.Name = "WeeklyFriRadio"
        Me.WeeklyFriRadio.Size = New System.Drawing.Size(53, 17)
        Me.WeeklyFriRadio.TabIndex = 5
        Me.WeeklyFriRadio.TabStop = True
        Me.WeeklyFriRadio.Text = "Friday"
        Me.WeeklyFriRadio.UseVisualStyleBackColor = True
        '
        'WeeklyThuRadio
        '
        Me.WeeklyThuRadio.AutoSize = True
        Me.WeeklyThuRadio.Location = New System.Drawing.Point(147, 62)
        Me.WeeklyThuRadio.Name = "WeeklyThuRadio"
        Me.WeeklyThuRadio.Size = New System.Drawing.Size(69, 17)
        Me.WeeklyThuRadio.TabIndex = 4
        Me.WeeklyThuRadio.TabStop = True
        Me.WeeklyThuRadio.Text = "Thursday"
        Me.WeeklyThuRadio.UseVisualStyleBackColor = True
        '
        'WeeklyWedRadio
        '
        Me.WeeklyWedRadio.AutoSize = True
        Me.WeeklyWedRadio.Location = New System.Drawing.Point(59, 62)
        Me.WeeklyWedRadio.Name = "WeeklyWedRadio"
        Me.WeeklyWedRadio.Size = New System.Drawing.Size(82, 17)
        Me.WeeklyWedRadio.TabIndex = 3
        Me.WeeklyWedRadio.TabStop = True
        Me.WeeklyWedRadio.Text = "Wednesday"
        Me.WeeklyWedRadio.UseVisualStyleBackColor = True
        '
        'WeeklyTueRadio
        '
        Me.WeeklyTueRadio.AutoSize = True
        Me.WeeklyTueRadio.Location = New System.Drawing.Point(148, 39)
        Me.WeeklyTueRadio.Name = "WeeklyTueRadio"
        Me.WeeklyTueRadio.Size = New System.Drawing.Size(66, 17)
        Me.WeeklyTueRadio.TabIndex = 2
        Me.WeeklyTueRadio.TabStop = True
        Me.WeeklyTueRadio.Text = "Tuesday"
        Me.WeeklyTueRadio.UseVisualStyleBackColor = True
        '
        'WeeklyMonRadio
        '
        Me.WeeklyMonRadio.AutoSize = True
        Me.WeeklyMonRadio.Checked = True
        Me.WeeklyMonRadio.Location = New System.Drawing.Point(59, 39)
        Me.WeeklyMonRadio.Name = "WeeklyMonRadio"
        Me.WeeklyMonRadio.Size = New System.Drawing.Size(63, 17)
        Me.WeeklyMonRadio.TabIndex = 1
        Me.WeeklyMonRadio.TabStop = True
        Me.WeeklyMonRadio.Text = "Monday"
        Me.WeeklyMonRadio.UseVisualStyleBackColor = True
        '
        'WeeklyLabel
        '
        Me.WeeklyLabel.AutoSize = True
        Me.WeeklyLabel.Location = New System.Drawing.Point(6, 14)
        Me.WeeklyLabel.Name = "WeeklyLabel"
        Me.WeeklyLabel.Size = New System.Drawing.Size(88, 13)
        Me.WeeklyLabel.TabIndex = 0
        Me.WeeklyLabel.Text = "Select a weekday:"
        '
        'BiWeeklyTab
        '
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklySunRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklySatRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklyFriRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklyThuRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklyWedRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklyTueRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklyMonRadio)
        Me.BiWeeklyTab.Controls.Add(Me.BiWeeklyLabel)
        Me.BiWeeklyTab.Location = New System.Drawing.Point(4, 40)
        Me.BiWeeklyTab.Name = "BiWeeklyTab"
        Me.BiWeeklyTab.Padding = New System.Windows.Forms.Padding(3)
        Me.BiWeeklyTab.Size = New System.Drawing.Size(251, 140)
        Me.BiWeeklyTab.TabIndex = 1
        Me.BiWeeklyTab.Text = "BiWeekly"
        Me.BiWeeklyTab.UseVisualStyleBackColor = True
        '
        'BiWeeklySunRadio
        '
        Me.BiWeeklySunRadio.AutoSize = True
        Me.BiWeeklySunRadio.Location = New System.Drawing.Point(59, 108)
        Me.BiWeeklySunRadio.Name = "BiWeeklySunRadio"
        Me.BiWeeklySunRadio.Size = New System.Drawing.Size(61, 17)
        Me.BiWeeklySunRadio.TabIndex = 15
        Me.BiWeeklySunRadio.TabStop = True
        Me.BiWeeklySunRadio.Text = "Sunday"
        Me.BiWeeklySunRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklySatRadio
        '
        Me.BiWeeklySatRadio.AutoSize = True
        Me.BiWeeklySatRadio.Location = New System.Drawing.Point(147, 85)
        Me.BiWeeklySatRadio.Name = "BiWeeklySatRadio"
        Me.BiWeeklySatRadio.Size = New System.Drawing.Size(67, 17)
        Me.BiWeeklySatRadio.TabIndex = 14
        Me.BiWeeklySatRadio.TabStop = True
        Me.BiWeeklySatRadio.Text = "Saturday"
        Me.BiWeeklySatRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklyFriRadio
        '
        Me.BiWeeklyFriRadio.AutoSize = True
        Me.BiWeeklyFriRadio.Location = New System.Drawing.Point(59, 85)
        Me.BiWeeklyFriRadio.Name = "BiWeeklyFriRadio"
        Me.BiWeeklyFriRadio.Size = New System.Drawing.Size(53, 17)
        Me.BiWeeklyFriRadio.TabIndex = 13
        Me.BiWeeklyFriRadio.TabStop = True
        Me.BiWeeklyFriRadio.Text = "Friday"
        Me.BiWeeklyFriRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklyThuRadio
        '
        Me.BiWeeklyThuRadio.AutoSize = True
        Me.BiWeeklyThuRadio.Location = New System.Drawing.Point(147, 62)
        Me.BiWeeklyThuRadio.Name = "BiWeeklyThuRadio"
        Me.BiWeeklyThuRadio.Size = New System.Drawing.Size(69, 17)
        Me.BiWeeklyThuRadio.TabIndex = 12
        Me.BiWeeklyThuRadio.TabStop = True
        Me.BiWeeklyThuRadio.Text = "Thursday"
        Me.BiWeeklyThuRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklyWedRadio
        '
        Me.BiWeeklyWedRadio.AutoSize = True
        Me.BiWeeklyWedRadio.Location = New System.Drawing.Point(59, 62)
        Me.BiWeeklyWedRadio.Name = "BiWeeklyWedRadio"
        Me.BiWeeklyWedRadio.Size = New System.Drawing.Size(82, 17)
        Me.BiWeeklyWedRadio.TabIndex = 11
        Me.BiWeeklyWedRadio.TabStop = True
        Me.BiWeeklyWedRadio.Text = "Wednesday"
        Me.BiWeeklyWedRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklyTueRadio
        '
        Me.BiWeeklyTueRadio.AutoSize = True
        Me.BiWeeklyTueRadio.Location = New System.Drawing.Point(148, 39)
        Me.BiWeeklyTueRadio.Name = "BiWeeklyTueRadio"
        Me.BiWeeklyTueRadio.Size = New System.Drawing.Size(66, 17)
        Me.BiWeeklyTueRadio.TabIndex = 10
        Me.BiWeeklyTueRadio.TabStop = True
        Me.BiWeeklyTueRadio.Text = "Tuesday"
        Me.BiWeeklyTueRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklyMonRadio
        '
        Me.BiWeeklyMonRadio.AutoSize = True
        Me.BiWeeklyMonRadio.Checked = True
        Me.BiWeeklyMonRadio.Location = New System.Drawing.Point(59, 39)
        Me.BiWeeklyMonRadio.Name = "BiWeeklyMonRadio"
        Me.BiWeeklyMonRadio.Size = New System.Drawing.Size(63, 17)
        Me.BiWeeklyMonRadio.TabIndex = 9
        Me.BiWeeklyMonRadio.TabStop = True
        Me.BiWeeklyMonRadio.Text = "Monday"
        Me.BiWeeklyMonRadio.UseVisualStyleBackColor = True
        '
        'BiWeeklyLabel
        '
        Me.BiWeeklyLabel.AutoSize = True
        Me.BiWeeklyLabel.Location = New System.Drawing.Point(6, 14)
        Me.BiWeeklyLabel.Name = "BiWeeklyLabel"
        Me.BiWeeklyLabel.Size = New System.Drawing.Size(70, 13)
        Me.BiWeeklyLabel.TabIndex = 8
        Me.BiWeeklyLabel.Text = "Select a day:"
        '
        'SemiMonthlyTab
        '
        Me.SemiMonthlyTab.Controls.Add(Me.SemiMonDay2TextBox)
        Me.SemiMonthlyTab.Controls.Add(Me.SemiMonDay1TextBox)
        Me.SemiMonthlyTab.Controls.Add(Me.SemiMonDay1Label)
        Me.SemiMonthlyTab.Controls.Add(Me.SemiMonDay2Label)
        Me.SemiMonthlyTab.Controls.Add(Me.SemiMonthlyLabel)
        Me.SemiMonthlyTab.Location = New System.Drawing.Point(4, 40)
        Me.SemiMonthlyTab.Name = "SemiMonthlyTab"
        Me.SemiMonthlyTab.Size = New System.Drawing.Size(251, 140)
        Me.SemiMonthlyTab.TabIndex = 2
        Me.SemiMonthlyTab.Text = "Semi-MonthlY"
        Me.SemiMonthlyTab.UseVisualStyleBackColor = True
        '
        'SemiMonDay2TextBox
        '
        Me.SemiMonDay2TextBox.Location = New System.Drawing.Point(120, 97)
        Me.SemiMonDay2TextBox.Name = "SemiMonDay2TextBox"
        Me.SemiMonDay2TextBox.Size = New System.Drawing.Size(45, 20)
        Me.SemiMonDay2TextBox.TabIndex = 4
        '
        'SemiMonDay1TextBox
        '
        Me.SemiMonDay1TextBox.Location = New System.Drawing.Point(120, 63)
        Me.SemiMonDay1TextBox.Name = "SemiMonDay1TextBox"
        Me.SemiMonDay1TextBox.Size = New System.Drawing.Size(45, 20)
        Me.SemiMonDay1TextBox.TabIndex = 2
        '
        'SemiMonDay1Label
        '
        Me.SemiMonDay1Label.AutoSize = True
        Me.SemiMonDay1Label.Location = New System.Drawing.Point(70, 100)
        Me.SemiMonDay1Label.Name = "SemiMonDay1Label"
        Me.SemiMonDay1Label.Size = New System.Drawing.Size(35, 13)
        Me.SemiMonDay1Label.TabIndex = 3
        Me.SemiMonDay1Label.Text = "&Day 2"
        '
        'SemiMonDay2Label
        '
        Me.SemiMonDay2Label.AutoSize = True
        Me.SemiMonDay2Label.Location = New System.Drawing.Point(70, 66)
        Me.SemiMonDay2Label.Name = "SemiMonDay2Label"
        Me.SemiMonDay2Label.Size = New System.Drawing.Size(35, 13)
        Me.SemiMonDay2Label.TabIndex = 1
        Me.SemiMonDay2Label.Text = "D&ay 1"
        '
        'SemiMonthlyLabel
        '
        Me.SemiMonthlyLabel.AutoSize = True
        Me.SemiMonthlyLabel.Location = New System.Drawing.Point(17, 28)
        Me.SemiMonthlyLabel.Name = "SemiMonthlyLabel"
        Me.SemiMonthlyLabel.Size = New System.Drawing.Size(84, 13)
        Me.SemiMonthlyLabel.TabIndex = 0
        Me.SemiMonthlyLabel.Text = "Select two days:"
        '
        'MonthlyTab
        '
        Me.MonthlyTab.Controls.Add(Me.MonthlyDayTextBox)
        Me.MonthlyTab.Controls.Add(Me.MonthlyLabel)
        Me.MonthlyTab.Controls.Add(Me.MonthlyDayPrefixLabel)
        Me.MonthlyTab.Location = New System.Drawing.Point(4, 40)
        Me.MonthlyTab.Name = "MonthlyTab"
        Me.MonthlyTab.Size = New System.Drawing.Size(251, 140)
        Me.MonthlyTab.TabIndex = 3
        Me.MonthlyTab.Text = "Monthly"
        Me.MonthlyTab.UseVisualStyleBackColor = True
        '
        'MonthlyDayTextBox
        '
        Me.MonthlyDayTextBox.Location = New System.Drawing.Point(133, 57)
        Me.MonthlyDayTextBox.Name = "MonthlyDayTextBox"
        Me.MonthlyDayTextBox.Size = New System.Drawing.Size(45, 20)
        Me.MonthlyDayTextBox.TabIndex = 6
        '
        'MonthlyLabel
        '
        Me.MonthlyLabel.AutoSize = True
        Me.MonthlyLabel.Location = New System.Drawing.Point(184, 60)
        Me.MonthlyLabel.Name = "MonthlyLabel"
        Me.MonthlyLabel.Size = New System.Drawing.Size(26, 13)
        Me.MonthlyLabel.TabIndex = 5
        Me.MonthlyLabel.Text = "&Day"
        '
        'MonthlyDayPrefixLabel
        '
        Me.MonthlyDayPrefixLabel.AutoSize = True
        Me.MonthlyDayPrefixLabel.Location = New System.Drawing.Point(43, 60)
        Me.MonthlyDayPrefixLabel.Name = "MonthlyDayPrefixLabel"
        Me.MonthlyDayPrefixLabel.Size = New System.Drawing.Size(84, 13)
        Me.MonthlyDayPrefixLabel.TabIndex = 4
        Me.MonthlyDayPrefixLabel.Text = "Select the date:"
        '
        'AnnualTab
        '
        Me.AnnualTab.Controls.Add(Me.QuarterMonthsComboBox)
        Me.AnnualTab.Controls.Add(Me.QuarterMonthsLabel)
        Me.AnnualTab.Controls.Add(Me.QuarterDayTextBox)
        Me.AnnualTab.Controls.Add(Me.QuarterDayLabel)
        Me.AnnualTab.Location = New System.Drawing.Point(4, 40)
        Me.AnnualTab.Name = "AnnualTab"
        Me.AnnualTab.Size = New System.Drawing.Size(251, 140)
        Me.AnnualTab.TabIndex = 4
        Me.AnnualTab.Text = "Quarterly"
        Me.AnnualTab.UseVisualStyleBackColor = True
        '
        'QuarterMonthsComboBox
        '
        Me.QuarterMonthsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuarterMonthsComboBox.FormattingEnabled = True
        Me.QuarterMonthsComboBox.Items.AddRange(New Object() {"Jan-April-July-Oct", "Feb-May-Aug-Nov", "Mar-June-Sept-Dec"})
        Me.QuarterMonthsComboBox.Location = New System.Drawing.Point(82, 39)
        Me.QuarterMonthsComboBox.Name = "QuarterMonthsComboBox"
        Me.QuarterMonthsComboBox.Size = New System.Drawing.Size(141, 21)
        Me.QuarterMonthsComboBox.TabIndex = 11
        '
        'QuarterMonthsLabel
        '
        Me.QuarterMonthsLabel.AutoSize = True
        Me.QuarterMonthsLabel.Location = New System.Drawing.Point(34, 42)
        Me.QuarterMonthsLabel.Name = "QuarterMonthsLabel"
        Me.QuarterMonthsLabel.Size = New System.Drawing.Size(42, 13)
        Me.QuarterMonthsLabel.TabIndex = 10
        Me.QuarterMonthsLabel.Text = "&Quarter"
        '
        'QuarterDayTextBox
        '
        Me.QuarterDayTextBox.Location = New System.Drawing.Point(82, 66)
        Me.QuarterDayTextBox.Name = "QuarterDayTextBox"
        Me.QuarterDayTextBox.Size = New System.Drawing.Size(45, 20)
        Me.QuarterDayTextBox.TabIndex = 9
        '
        'QuarterDayLabel
        '
        Me.QuarterDayLabel.AutoSize = True
        Me.QuarterDayLabel.Location = New System.Drawing.Point(34, 69)
        Me.QuarterDayLabel.Name = "QuarterDayLabel"
        Me.QuarterDayLabel.Size = New System.Drawing.Size(26, 13)
        Me.QuarterDayLabel.TabIndex = 7
        Me.QuarterDayLabel.Text = "&Day"
        '
        'YearlyTab
        '
        Me.YearlyTab.Controls.Add(Me.MonthsComboBox)
        Me.YearlyTab.Controls.Add(Me.AnnualDayTextBox)
        Me.YearlyTab.Controls.Add(Me.AnnualMonthLabel)
        Me.YearlyTab.Controls.Add(Me.AnnualLabel)
        Me.YearlyTab.Location = New System.Drawing.Point(4, 40)
        Me.YearlyTab.Name = "YearlyTab"
        Me.YearlyTab.Size = New System.Drawing.Size(251, 140)
        Me.YearlyTab.TabIndex = 5
        Me.YearlyTab.Text = "Annually"
        Me.YearlyTab.UseVisualStyleBackColor = True
        '
        'MonthsComboBox
        '
        Me.MonthsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MonthsComboBox.FormattingEnabled = True
        Me.MonthsComboBox.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.MonthsComboBox.Location = New System.Drawing.Point(170, 56)
        Me.MonthsComboBox.Name = "MonthsComboBox"
        Me.MonthsComboBox.Size = New System.Drawing.Size(66, 21)
        Me.MonthsComboBox.TabIndex = 16
        '
        'AnnualDayTextBox
        '
        Me.AnnualDayTextBox.Location = New System.Drawing.Point(75, 56)
        Me.AnnualDayTextBox.Name = "AnnualDayTextBox"
        Me.AnnualDayTextBox.Size = New System.Drawing.Size(45, 20)
        Me.AnnualDayTextBox.TabIndex = 14
        '
        'AnnualMonthLabel
        '
        Me.AnnualMonthLabel.AutoSize = True
        Me.AnnualMonthLabel.Location = New System.Drawing.Point(126, 59)
        Me.AnnualMonthLabel.Name = "AnnualMonthLabel"
        Me.AnnualMonthLabel.Size = New System.Drawing.Size(38, 13)
        Me.AnnualMonthLabel.TabIndex = 15
        Me.AnnualMonthLabel.Text = "&Month"
        '
        'AnnualLabel
        '
        Me.AnnualLabel.AutoSize = True
        Me.AnnualLabel.Location = New System.Drawing.Point(10, 59)
        Me.AnnualLabel.Name = "AnnualLabel"
        Me.AnnualLabel.Size = New System.Drawing.Size(59, 13)
        Me.AnnualLabel.TabIndex = 12
        Me.AnnualLabel.Text = "Select the:"
        '
        'OneTimeTab
        '
        Me.OneTimeTab.Controls.Add(Me.OneTimeDateLabel)
        Me.OneTimeTab.Controls.Add(Me.OneTimeDatePicker)
        Me.OneTimeTab.Location = New System.Drawing.Point(4, 40)
        Me.OneTimeTab.Name = "OneTimeTab"
        Me.OneTimeTab.Size = New System.Drawing.Size(251, 140)
        Me.OneTimeTab.TabIndex = 6
        Me.OneTimeTab.Text = "One Time"
        Me.OneTimeTab.UseVisualStyleBackColor = True
        '
        'OneTimeDateLabel
        '
        Me.OneTimeDateLabel.AutoSize = True
        Me.OneTimeDateLabel.Location = New System.Drawing.Point(47, 57)
        Me.OneTimeDateLabel.Name = "OneTimeDateLabel"
        Me.OneTimeDateLabel.Size = New System.Drawing.Size(30, 13)
        Me.OneTimeDateLabel.TabIndex = 6
        Me.OneTimeDateLabel.Text = "Date:"
        '
        'OneTimeDatePicker
        '
        Me.OneTimeDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OneTimeDatePicker.Location = New System.Drawing.Point(94, 53)
        Me.OneTimeDatePicker.Name = "OneTimeDatePicker"
        Me.OneTimeDatePicker.Size = New System.Drawing.Size(103, 20)
        Me.OneTimeDatePicker.TabIndex = 0
        '
        'StaffComboBox
        '
        Me.StaffComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StaffComboBox.Enabled = False
        Me.StaffComboBox.FormattingEnabled = True
        Me.StaffComboBox.Location = New System.Drawing.Point(287, 37)
        Me.StaffComboBox.Name = "StaffComboBox"
        Me.StaffComboBox.Size = New System.Drawing.Size(187, 21)
        Me.StaffComboBox.TabIndex = 33
        '
        'StaffLabel
        '
        Me.StaffLabel.AutoSize = True
        Me.StaffLabel.Location = New System.Drawing.Point(216, 40)
        Me.StaffLabel.Name = "StaffLabel"
        Me.StaffLabel.Size = New System.Drawing.Size(66, 13)
        Me.StaffLabel.TabIndex = 34
        Me.StaffLabel.Text = "Track Staff:"
        '
        'frmTasks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 293)
        Me.Controls.Add(Me.StaffLabel)
        Me.Controls.Add(Me.StaffComboBox)
        Me.Controls.Add(Me.TaskTabs)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.TaskNameLabel)
        Me.Controls.Add(Me.TaskNameTextBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.TasksListBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTasks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add & Edit Tasks"
        Me.TaskTabs.ResumeLayout(False)
        Me.WeeklyTab.ResumeLayout(False)
        Me.WeeklyTab.PerformLayout()
        Me.BiWeeklyTab.ResumeLayout(False)
        Me.BiWeeklyTab.PerformLayout()
        Me.SemiMonthlyTab.ResumeLayout(False)
        Me.SemiMonthlyTab.PerformLayout()
        Me.MonthlyTab.ResumeLayout(False)
        Me.MonthlyTab.PerformLayout()
        Me.AnnualTab.ResumeLayout(False)
        Me.AnnualTab.PerformLayout()
        Me.YearlyTab.ResumeLayout(False)
        Me.YearlyTab.PerformLayout()
        Me.OneTimeTab.ResumeLayout(False)
        Me.OneTimeTab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents TaskNameLabel As System.Windows.Forms.Label
    Friend WithEvents TaskNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents TasksListBox As System.Windows.Forms.ListBox
    Friend WithEvents TaskTabs As System.Windows.Forms.TabControl
    Friend WithEvents WeeklyTab As System.Windows.Forms.TabPage
    Friend WithEvents BiWeeklyTab As System.Windows.Forms.TabPage
    Friend WithEvents SemiMonthlyTab As System.Windows.Forms.TabPage
    Friend WithEvents MonthlyTab As System.Windows.Forms.TabPage
    Friend WithEvents AnnualTab As System.Windows.Forms.TabPage
    Friend WithEvents YearlyTab As System.Windows.Forms.TabPage
    Friend WithEvents OneTimeTab As System.Windows.Forms.TabPage
    Friend WithEvents WeeklyLabel As System.Windows.Forms.Label
    Friend WithEvents WeeklySunRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklySatRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyFriRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyThuRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyWedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyTueRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyMonRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklySunRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklySatRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklyFriRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklyThuRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklyWedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklyTueRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklyMonRadio As System.Windows.Forms.RadioButton
    Friend WithEvents BiWeeklyLabel As System.Windows.Forms.Label
    Friend WithEvents SemiMonDay2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiMonDay1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SemiMonDay1Label As System.Windows.Forms.Label
    Friend WithEvents SemiMonDay2Label As System.Windows.Forms.Label
    Friend WithEvents SemiMonthlyLabel As System.Windows.Forms.Label
    Friend WithEvents MonthlyDayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MonthlyLabel As System.Windows.Forms.Label
    Friend WithEvents MonthlyDayPrefixLabel As System.Windows.Forms.Label
    Friend WithEvents QuarterDayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuarterDayLabel As System.Windows.Forms.Label
    Friend WithEvents QuarterMonthsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QuarterMonthsLabel As System.Windows.Forms.Label
    Friend WithEvents MonthsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AnnualDayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnnualMonthLabel As System.Windows.Forms.Label
    Friend WithEvents AnnualLabel As System.Windows.Forms.Label
    Friend WithEvents OneTimeDateLabel As System.Windows.Forms.Label
    Friend WithEvents OneTimeDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StaffComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StaffLabel As System.Windows.Forms.Label
End Class
