''' <summary>
''' Exercises frmStaff through its buttons, opened from the main window's Staffs menu item. Each
''' test checks the Staff table read through DataAccess.LoadTable, and the first also checks the
''' list the form shows. The first test adds two names, edits the second and deletes the first. The
''' second checks the refusals for an empty list, an empty name and an unconfirmed delete.
''' </summary>
Public Class StaffTests
    Private Shared Function OpenStaff() As frmStaff
        Dim main As frmMain = Ui.OpenMain()
        main.Staffs.PerformClick()
        Return CType(main.ActiveMdiChild, frmStaff)
    End Function

    Private Shared Function SavedNames() As String()
        ' Reads the table through DataAccess rather than the form's list, so a change seen only in
        ' the form fails the test.
        Return Db.Names(New DataAccess().LoadTable(), "Name")
    End Function

    <Fact>
    Public Sub Staffs_AddEditAndDeleteAreSaved()
        Db.Fresh()
        Dim staff As frmStaff = OpenStaff()

        staff.AddButton.PerformClick()
        staff.NameBox.Text = "Ann"
        staff.SaveButton.PerformClick()
        ' After an add the form is ready for the next one.
        staff.NameBox.Text = "Ben"
        ' This second save still runs in add mode, because the form reopened a blank add after the
        ' first save.
        staff.SaveButton.PerformClick()
        ' Cancel ends the reopened add and returns to browse state, where Edit and Delete are
        ' enabled.
        staff.btnCancel.PerformClick()

        staff.StaffList.SelectedIndex = 1
        staff.EditButton.PerformClick()
        staff.NameBox.Text = "Benjamin"
        staff.SaveButton.PerformClick()

        staff.StaffList.SelectedIndex = 0
        Ui.Answer(AddressOf staff.DeleteButton.PerformClick, DialogResult.Yes)

        Assert.Equal({"Benjamin"}, SavedNames())
        Assert.Equal({"Benjamin"}, Db.Names(CType(staff.StaffList.DataSource, DataTable), "Name"))
        staff.MdiParent.Hide()
    End Sub

    <Fact>
    Public Sub Staffs_RefuseEmptyNameUnconfirmedDeleteAndEmptyList()
        Db.Fresh()
        Dim staff As frmStaff = OpenStaff()

        Assert.Equal({"Empty!!!"}, Ui.Answer(AddressOf staff.EditButton.PerformClick, DialogResult.OK))
        Assert.Equal({"Empty!!!"}, Ui.Answer(AddressOf staff.DeleteButton.PerformClick, DialogResult.OK))

        staff.AddButton.PerformClick()
        Dim texts As List(Of String) = Ui.Answer(AddressOf staff.SaveButton.PerformClick, DialogResult.OK)
        Assert.Equal({"Mandatory fields are blank. Please fill them in and proceed."}, texts)
        ' The empty name is refused before SaveRecord is called, so nothing is written.
        Assert.Empty(SavedNames())

        staff.NameBox.Text = "Ann"
        staff.SaveButton.PerformClick()
        staff.btnCancel.PerformClick()
        Ui.Answer(AddressOf staff.DeleteButton.PerformClick, DialogResult.No)
        Assert.Equal({"Ann"}, SavedNames())
        staff.MdiParent.Hide()
    End Sub
End Class
