' Maintains a list of party contact records through a RecordStore. The list shows each item's
' FirstName, and selecting an item copies its columns into the text boxes. Add and Edit switch the
' form into an editing state and record the mode in intMode, while Save or Cancel switch it back,
' and Delete asks for confirmation first. Saving and deleting both go through SaveRecord with a
' mode number (1 add, 2 edit, 3 delete) and reload the list on success. The editing state is held
' only by toggling control flags, so every entry into it must be paired with an exit.
Imports System.Windows.Forms

Public Class frmParty


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Dim objParty As New RecordStore

    ''' <summary>
    ''' Mode passed to SaveRecord on Save; Delete passes 3 directly instead of setting this field.
    ''' </summary>
    Dim intMode As Byte '0-Nothing, 1-Add, 2-Edit, 3-Delete
#Region "Page Load"
    Private Sub frmParty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadList()
    End Sub

#End Region

#Region "User Defined"
    ''' <summary>
    ''' Flips each flag rather than setting it, so one call enters the editing state and the next
    ''' leaves it. For example, Add followed by a successful Save makes two flips and restores the
    ''' browse state, while an unpaired call would leave buttons and boxes inverted.
    ''' </summary>
    Private Sub EnableControls()
        AddButton.Enabled = Not (AddButton.Enabled)
        EditButton.Enabled = Not (EditButton.Enabled)
        DeleteButton.Enabled = Not (DeleteButton.Enabled)

        FirstNameBox.ReadOnly = Not (FirstNameBox.ReadOnly)
        LastNameBox.ReadOnly = Not (LastNameBox.ReadOnly)
        AddressBox.ReadOnly = Not (AddressBox.ReadOnly)
        CityBox.ReadOnly = Not (CityBox.ReadOnly)
        StateBox.ReadOnly = Not (StateBox.ReadOnly)
        PinCodeBox.ReadOnly = Not (PinCodeBox.ReadOnly)
        PhoneBox.ReadOnly = Not (PhoneBox.ReadOnly)
        EmailBox.ReadOnly = Not (EmailBox.ReadOnly)
        NotesBox.ReadOnly = Not (NotesBox.ReadOnly)

        SaveButton.Enabled = Not (SaveButton.Enabled)
        btnCancel.Enabled = Not (btnCancel.Enabled)
        PartyList.Enabled = Not (PartyList.Enabled)
    End Sub
    Private Sub LoadList()
        PartyList.DataSource = objParty.GetAllItems()
        PartyList.DisplayMember = "FirstName"
    End Sub
    ''' <summary>
    ''' Returns True when any TextBox directly on the form carries the Tag NotNull and is empty.
    ''' Controls nested inside containers are not visited, because only Me.Controls is walked.
    ''' </summary>
    Private Function check_mandatory_field() As Object
        Dim Ctrl As Control
        For Each Ctrl In Me.Controls
            If Ctrl.Tag = "NotNull" Then
                Select Case Ctrl.GetType.ToString
                    Case "System.Windows.Forms.TextBox"
                        If Ctrl.Text.Length = 0 Then
                            Return True
                        End If
                End Select
            End If
        Next
        Return False
    End Function
#End Region

#Region "Control Events"
    Public Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        EnableControls()

        FirstNameBox.Clear()
        LastNameBox.Clear()
        AddressBox.Clear()
        CityBox.Clear()
        StateBox.Clear()
        PinCodeBox.Clear()
        PhoneBox.Clear()
        EmailBox.Clear()
        NotesBox.Clear()
        FirstNameBox.Focus()

        intMode = 1
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            If check_mandatory_field() Then
                MsgBox("Mandatory fields are blank. Please fill them in and proceed.", MsgBoxStyle.Information, "Track Deadline")
                Exit Sub
            End If
            Dim intPartyId As Integer
            Try
                ' Reads the id of the selected item; if that throws, the error is swallowed and
                ' the id keeps its default of 0.
                intPartyId = PartyList.SelectedItem("PartyId")
            Catch
            End Try

            ' When the license check reports invalid, saving is refused once the store already
            ' holds two or more records.
            If LicenseChecker.IsInvalid() Then
                If objParty.GetTotalCount() >= 2 Then
                    MsgBox(MSG_LIMIT_ERR, MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If

            If objParty.SaveRecord(intMode, intPartyId, FirstNameBox.Text, LastNameBox.Text, AddressBox.Text, CityBox.Text, PinCodeBox.Text, StateBox.Text, PhoneBox.Text, EmailBox.Text, NotesBox.Text) Then
                LoadList()
                EnableControls()
                ' After a successful add, calling btnAdd_Click toggles back into editing with
                ' cleared boxes, so several records can be entered in a row while the mode stays
                ' 1.
                If intMode = 1 Then
                    btnAdd_Click(sender, e)
                End If
            End If
        Catch ex As Exception
            MsgBox("Fehler!!! " & ex.Message, MsgBoxStyle.Information, "Track Deadline")
        End Try
    End Sub


    Private Sub lstParty_Change(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartyList.SelectedIndexChanged
        ' Items are read through a late-bound indexer by column name, so each list item must
        ' expose these columns. An emptied list has no item to show.
        If PartyList.SelectedItem Is Nothing Then Exit Sub
        FirstNameBox.Text = PartyList.SelectedItem("FirstName")
        LastNameBox.Text = PartyList.SelectedItem("LastName")
        AddressBox.Text = PartyList.SelectedItem("Address")
        CityBox.Text = PartyList.SelectedItem("City")
        StateBox.Text = PartyList.SelectedItem("State")
        PinCodeBox.Text = PartyList.SelectedItem("PinCode")
        PhoneBox.Text = PartyList.SelectedItem("PhoneNo")
        EmailBox.Text = PartyList.SelectedItem("Email")
        NotesBox.Text = PartyList.SelectedItem("Notes")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        EnableControls()
        ' Reloads the boxes from the selected item, discarding any typed changes.
        lstParty_Change(sender, e)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        ' Editing needs a record to load, so an empty list stops here before the state is toggled.
        If PartyList.Items.Count = 0 Then
            MsgBox("Empty!!!", MsgBoxStyle.Information, "Track Deadline")
            Exit Sub
        End If

        EnableControls()
        intMode = 2
        FirstNameBox.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If PartyList.Items.Count = 0 Then
            MsgBox("Empty!!!", MsgBoxStyle.Information, "Track Deadline")
            Exit Sub
        End If
        If MsgBox("Sie sind sicher, um zu löschen?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Track Deadline") = MsgBoxResult.Yes Then
            Dim intPartyId As Integer
            Try
                intPartyId = PartyList.SelectedItem("PartyId")
            Catch
            End Try

            Try
                ' Deletion reuses SaveRecord with mode 3 and the current box contents. The form
                ' stays in its browse state, since no toggle happens here.
                If objParty.SaveRecord(3, intPartyId, FirstNameBox.Text, LastNameBox.Text, AddressBox.Text, CityBox.Text, PinCodeBox.Text, StateBox.Text, PhoneBox.Text, EmailBox.Text, NotesBox.Text) Then
                    LoadList()
                End If
            Catch ex As Exception
                MsgBox("Fehler!!! " & ex.Message, MsgBoxStyle.Information, "Track Deadline")
            End Try
        End If
    End Sub

#End Region

End Class
