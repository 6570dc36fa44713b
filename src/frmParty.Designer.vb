<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParty))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.LastNameLabel = New System.Windows.Forms.Label
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.FirstNameLabel = New System.Windows.Forms.Label
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.DeleteButton = New System.Windows.Forms.Button
        Me.EditButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.PartyList = New System.Windows.Forms.ListBox
        Me.AddressLabel = New System.Windows.Forms.Label
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.CityLabel = New System.Windows.Forms.Label
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.PinCodeLabel = New System.Windows.Forms.Label
        Me.PinCodeBox = New System.Windows.Forms.TextBox
        Me.StateLabel = New System.Windows.Forms.Label
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.PhoneLabel = New System.Windows.Forms.Label
        Me.PhoneBox = New System.Windows.Forms.TextBox
        Me.EmailLabel = New System.Windows.Forms.Label
        Me.EmailBox = New System.Windows.Forms.TextBox
        Me.NotesLabel = New System.Windows.Forms.Label
        Me.NotesBox = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(394, 261)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(64, 24)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        '
        'SaveButton
        '
        Me.SaveButton.Enabled = False
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SaveButton.Location = New System.Drawing.Point(324, 261)
        Me.SaveButton.Name = "btnSave"
        Me.SaveButton.Size = New System.Drawing.Size(64, 24)
        Me.SaveButton.TabIndex = 13
        Me.SaveButton.Text = "Save"
        '
        'LastNameLabel
        '
        Me.LastNameLabel.Location = New System.Drawing.Point(216, 36)
        Me.LastNameLabel.Name = "Label3"
        Me.LastNameLabel.Size = New System.Drawing.Size(65, 17)
        Me.LastNameLabel.TabIndex = 33
        Me.LastNameLabel.Text = "Last Name"
        '
        'LastNameBox
        '
        Me.LastNameBox.Location = New System.Drawing.Point(287, 33)
        Me.LastNameBox.MaxLength = 50
        Me.LastNameBox.Name = "txtLastName"
        Me.LastNameBox.ReadOnly = True
        Me.LastNameBox.Size = New System.Drawing.Size(171, 20)
        Me.LastNameBox.TabIndex = 2
        Me.LastNameBox.Tag = ""
        '
        'FirstNameLabel
        '
        Me.FirstNameLabel.AutoSize = True
        Me.FirstNameLabel.Location = New System.Drawing.Point(216, 10)
        Me.FirstNameLabel.Name = "Label2"
        Me.FirstNameLabel.Size = New System.Drawing.Size(37, 13)
        Me.FirstNameLabel.TabIndex = 31
        Me.FirstNameLabel.Text = "Name"
        '
        'FirstNameBox
        '
        Me.FirstNameBox.Location = New System.Drawing.Point(287, 7)
        Me.FirstNameBox.MaxLength = 50
        Me.FirstNameBox.Name = "txtFirstName"
        Me.FirstNameBox.ReadOnly = True
        Me.FirstNameBox.Size = New System.Drawing.Size(171, 20)
        Me.FirstNameBox.TabIndex = 1
        Me.FirstNameBox.Tag = "NotNull"
        '
        'DeleteButton
        '
        Me.DeleteButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DeleteButton.Location = New System.Drawing.Point(148, 261)
        Me.DeleteButton.Name = "btnDelete"
        Me.DeleteButton.Size = New System.Drawing.Size(64, 24)
        Me.DeleteButton.TabIndex = 3
        Me.DeleteButton.Text = "Delete"
        '
        'EditButton
        '
        Me.EditButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EditButton.Location = New System.Drawing.Point(78, 261)
        Me.EditButton.Name = "btnEdit"
        Me.EditButton.Size = New System.Drawing.Size(64, 24)
        Me.EditButton.TabIndex = 2
        Me.EditButton.Text = "Edit"
        '
        'AddButton
        '
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.AddButton.Location = New System.Drawing.Point(8, 261)
        Me.AddButton.Name = "btnAdd"
        Me.AddButton.Size = New System.Drawing.Size(64, 24)
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "Add"
        '
        'PartyList
        '
        Me.PartyList.Location = New System.Drawing.Point(5, 10)
        Me.PartyList.Name = "lstParty"
        Me.PartyList.Size = New System.Drawing.Size(208, 238)
        Me.PartyList.Sorted = True
        Me.PartyList.TabIndex = 0
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(216, 62)
        Me.AddressLabel.Name = "Label1"
        Me.AddressLabel.Size = New System.Drawing.Size(45, 13)
        Me.AddressLabel.TabIndex = 37
        Me.AddressLabel.Text = "Address"
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(287, 59)
        Me.AddressBox.Multiline = True
        Me.AddressBox.Name = "txtAddress"
        Me.AddressBox.ReadOnly = True
        Me.AddressBox.Size = New System.Drawing.Size(228, 65)
        Me.AddressBox.TabIndex = 3
        '
        'CityLabel
        '
        Me.CityLabel.AutoSize = True
        Me.CityLabel.Location = New System.Drawing.Point(216, 130)
        Me.CityLabel.Name = "Label4"
        Me.CityLabel.Size = New System.Drawing.Size(24, 13)
        Me.CityLabel.TabIndex = 39
        Me.CityLabel.Text = "City"
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(287, 130)
        Me.CityBox.MaxLength = 50
        Me.CityBox.Name = "txtCity"
        Me.CityBox.ReadOnly = True
        Me.CityBox.Size = New System.Drawing.Size(92, 20)
        Me.CityBox.TabIndex = 4
        Me.CityBox.Tag = ""
        '
        'PinCodeLabel
        '
        Me.PinCodeLabel.AutoSize = True
        Me.PinCodeLabel.Location = New System.Drawing.Point(216, 158)
        Me.PinCodeLabel.Name = "Label5"
        Me.PinCodeLabel.Size = New System.Drawing.Size(22, 13)
        Me.PinCodeLabel.TabIndex = 41
        Me.PinCodeLabel.Text = "PIN"
        '
        'PinCodeBox
        '
        Me.PinCodeBox.Location = New System.Drawing.Point(287, 158)
        Me.PinCodeBox.MaxLength = 10
        Me.PinCodeBox.Name = "txtPinCode"
        Me.PinCodeBox.ReadOnly = True
        Me.PinCodeBox.Size = New System.Drawing.Size(92, 20)
        Me.PinCodeBox.TabIndex = 6
        Me.PinCodeBox.Tag = ""
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.Location = New System.Drawing.Point(385, 133)
        Me.StateLabel.Name = "Label7"
        Me.StateLabel.Size = New System.Drawing.Size(32, 13)
        Me.StateLabel.TabIndex = 45
        Me.StateLabel.Text = "State"
        '
        'StateBox
        '
        Me.StateBox.Location = New System.Drawing.Point(423, 130)
        Me.StateBox.MaxLength = 15
        Me.StateBox.Name = "txtState"
        Me.StateBox.ReadOnly = True
        Me.StateBox.Size = New System.Drawing.Size(92, 20)
        Me.StateBox.TabIndex = 5
        Me.StateBox.Tag = ""
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(385, 158)
        Me.PhoneLabel.Name = "Label8"
        Me.PhoneLabel.Size = New System.Drawing.Size(38, 13)
        Me.PhoneLabel.TabIndex = 47
        Me.PhoneLabel.Text = "Phone"
        '
        'PhoneBox
        '
        Me.PhoneBox.Location = New System.Drawing.Point(423, 158)
        Me.PhoneBox.MaxLength = 50
        Me.PhoneBox.Name = "txtPhoneNo"
        Me.PhoneBox.ReadOnly = True
        Me.PhoneBox.Size = New System.Drawing.Size(92, 20)
        Me.PhoneBox.TabIndex = 7
        Me.PhoneBox.Tag = ""
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(216, 187)
        Me.EmailLabel.Name = "Label11"
        Me.EmailLabel.Size = New System.Drawing.Size(32, 13)
        Me.EmailLabel.TabIndex = 53
        Me.EmailLabel.Text = "Email"
        '
        'EmailBox
        '
        Me.EmailBox.Location = New System.Drawing.Point(287, 185)
        Me.EmailBox.MaxLength = 255
        Me.EmailBox.Name = "txtEmail"
        Me.EmailBox.ReadOnly = True
        Me.EmailBox.Size = New System.Drawing.Size(228, 20)
        Me.EmailBox.TabIndex = 8
        Me.EmailBox.Tag = ""
        '
        'NotesLabel
        '
        Me.NotesLabel.AutoSize = True
        Me.NotesLabel.Location = New System.Drawing.Point(216, 214)
        Me.NotesLabel.Name = "Label6"
        Me.NotesLabel.Size = New System.Drawing.Size(35, 13)
        Me.NotesLabel.TabIndex = 55
        Me.NotesLabel.Text = "Notes"
        '
        'NotesBox
        '
        Me.NotesBox.Location = New System.Drawing.Point(287, 211)
        Me.NotesBox.Multiline = True
        Me.NotesBox.Name = "txtNotes"
        Me.NotesBox.ReadOnly = True
        Me.NotesBox.Size = New System.Drawing.Size(228, 37)
        Me.NotesBox.TabIndex = 9
        '
        'frmParty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 293)
        Me.Controls.Add(Me.NotesLabel)
        Me.Controls.Add(Me.NotesBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.EmailBox)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.PinCodeLabel)
        Me.Controls.Add(Me.PinCodeBox)
        Me.Controls.Add(Me.CityLabel)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.LastNameLabel)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.FirstNameLabel)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.PartyList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmParty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Party"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents LastNameLabel As System.Windows.Forms.Label
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents PartyList As System.Windows.Forms.ListBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents PinCodeLabel As System.Windows.Forms.Label
    Friend WithEvents PinCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
End Class
