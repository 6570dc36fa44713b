''' <summary>
''' Maintains the staff names, with the list filled from DataAccess.LoadTable on load and after each
''' successful save or delete. Add and Edit switch the form into edit state through EnableControls
''' and record the mode in intMode. Save then passes intMode, the selected row's Id and the name box
''' text to DataAccess.SaveRecord. Delete asks for confirmation and calls SaveRecord with mode 3
''' directly, without entering edit state.
''' </summary>
Public Class frmStaff

    Dim objStaff As New DataAccess

    ''' <summary>
    ''' Only 1 and 2 are assigned here, and nothing resets it, so after Cancel it still holds the
    ''' last mode; only Save reads it.
    ''' </summary>
    Dim intMode As Byte '0-Nothing, 1-Add, 2-Edit, 3-Delete
#Region "Page Load"
    Private Sub frmStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadList()
    End Sub

#End Region

#Region "User Defined"
    ''' <summary>
    ''' Flips the buttons, the name box and the list between browse and edit state, so calls must
    ''' come in pairs; the designer starts the form in browse state.
    ''' </summary>
    Private Sub EnableControls()
        AddButton.Enabled = Not (AddButton.Enabled)
        EditButton.Enabled = Not (EditButton.Enabled)
        DeleteButton.Enabled = Not (DeleteButton.Enabled)

        NameBox.ReadOnly = Not (NameBox.ReadOnly)

        SaveButton.Enabled = Not (SaveButton.Enabled)
        btnCancel.Enabled = Not (btnCancel.Enabled)
        StaffList.Enabled = Not (StaffList.Enabled)
    End Sub
    Private Sub LoadList()
        ' The items are rows of the returned table, which is why the handlers read
        ' SelectedItem("Id") and SelectedItem("Name") by column name.
        StaffList.DataSource = objStaff.LoadTable()
        StaffList.DisplayMember = "Name"
    End Sub
#End Region

#Region "Control Events"
    Public Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        EnableControls()
        NameBox.Clear()
        NameBox.Focus()

        intMode = 1
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            If NameBox.Text.Length = 0 Then
                MsgBox("Mandatory fields are blank. Please fill them in and proceed.", MsgBoxStyle.Information, "Track Deadline")
                Exit Sub
            End If
            Dim intStaffId As Integer
            Try
                ' With no selection the lookup throws, the error is swallowed and the id stays 0.
                intStaffId = StaffList.SelectedItem("Id")
            Catch
            End Try

            ' SaveRecord ignores the id in add mode. The form leaves edit state only when
            ' SaveRecord returns True; if it throws, the catch below shows the message and the
            ' form stays in edit state.
            If objStaff.SaveRecord(intMode, intStaffId, NameBox.Text) Then
                LoadList()
                EnableControls()
                If intMode = 1 Then
                    ' After an add the form reopens a blank add, as frmParty does.
                    btnAdd_Click(sender, e)
                End If
            End If
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Information, "Track Deadline")
        End Try
    End Sub

    Private Sub StaffList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StaffList.SelectedIndexChanged
        ' Any change of selection overwrites the name box, which is why EnableControls disables
        ' the list while a name is being edited.
        NameBox.Text = StaffList.SelectedItem("Name")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        EnableControls()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        If StaffList.Items.Count = 0 Then
            MsgBox("Empty!!!", MsgBoxStyle.Information, "Track Deadline")
            Exit Sub
        End If

        EnableControls()
        intMode = 2
        NameBox.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If StaffList.Items.Count = 0 Then
            MsgBox("Empty!!!", MsgBoxStyle.Information, "Track Deadline")
            Exit Sub
        End If
        If MsgBox("Are you sure you want to delete this staff member?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Track Deadline") = MsgBoxResult.Yes Then
            Try
                ' The Id is read from the list row at the moment of the click; mode 3 does not use
                ' the name argument.
                If objStaff.SaveRecord(3, StaffList.SelectedItem("Id"), NameBox.Text) Then
                    LoadList()
                End If
            Catch ex As Exception
                MsgBox("Error: " & ex.Message, MsgBoxStyle.Information, "Track Deadline")
            End Try
        End If
    End Sub

#End Region

End Class
