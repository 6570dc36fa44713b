''' <summary>
''' Collects client, staff and date-range filters and opens a report viewer built from a queried
''' table plus a one-row header table. Checking an "all" box disables its lookup and passes 0 as
''' that filter id. The lookups get their source paths on load, before any selection is read.
''' </summary>
Public Class rptTaskDue


    Dim TaskDueIns As New ReportQuery
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub rptTaskDue_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ClientLookup.SetSourcePath("ClientSource")
        StaffLookup.SetSourcePath("StaffSource")

    End Sub

    Private Sub chkAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllClientsCheck.CheckedChanged
        ClientLookup.Enabled = Not AllClientsCheck.Checked
    End Sub


    Private Sub chkStaff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllStaffCheck.CheckedChanged
        StaffLookup.Enabled = Not AllStaffCheck.Checked
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateButton.Click

        Dim lIns As ReportViewerForm
        Dim ds As DataSet
        Dim dtHeader As New DataTable("Descr")
        dtHeader.Columns.Add("Label")
        dtHeader.Columns.Add("Description")

        Dim dr As DataRow = dtHeader.NewRow
        dr("Label") = "Description"
        ' Only the date part of each picker appears in the header, while the full picker values go
        ' to the query.
        dr("Description") = "From: " & FromDatePicker.Value.ToShortDateString() & " To: " & ToDatePicker.Value.ToShortDateString()
        With dtHeader
            .Rows.Add(dr)
        End With

        ds = New DataSet
        ds.Tables.Clear()
        ' IIf evaluates both branches, so GetSelectedId runs even when the matching "all" box is
        ' checked and its result is discarded.
        ds.Tables.Add(TaskDueIns.QueryRecordsInRange(CInt(IIf(AllClientsCheck.Checked, 0, ClientLookup.GetSelectedId())), CInt(IIf(AllStaffCheck.Checked, 0, StaffLookup.GetSelectedId())), FromDatePicker.Value, ToDatePicker.Value))
        ds.Tables.Add(dtHeader)
        lIns = New ReportViewerForm("ApplonDeadline", ds, Nothing)
        lIns.Show()
    End Sub

End Class
