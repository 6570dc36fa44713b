''' <summary>
''' Form that gathers a client, a staff member and a date range, then opens a report viewer titled
''' "Task Completed Report". Checking an "all" box disables the matching picker, and generating then
''' passes 0 instead of that picker's id. The Generate handler builds a one-row criteria table
''' describing the dates and sends it, together with the query result, to the viewer in one dataset.
''' </summary>
Public Class rptTaskCompleted
    Dim objDb As ReportQuery
    Public Sub New()
        MyBase.New()
        objDb = New ReportQuery

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Private Sub rptTaskCompleted_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Points each picker at its data source when the form loads.
        ClientBox.SetSourcePath("clientabbv")
        StaffBox.SetSourcePath("staff")
    End Sub
    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllCheckBox.CheckedChanged
        ClientBox.Enabled = Not AllCheckBox.Checked
    End Sub
    Private Sub chkStaff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllStaffCheckBox.CheckedChanged
        StaffBox.Enabled = Not AllStaffCheckBox.Checked
    End Sub
    Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateButton.Click
        Dim dtCompCondition As New DataTable("Condition")
        dtCompCondition.Columns.Add("Criteria")
        dtCompCondition.Columns.Add("Details")

        'Details
        Dim dRow As DataRow = dtCompCondition.NewRow()
        dRow("Criteria") = "Selection Criteria"
        dRow("Details") = "Work status = Completed" & vbNewLine & "Completed Date = " & FromDatePicker.Value.ToShortDateString & " to " & ToDatePicker.Value.ToShortDateString
        dtCompCondition.Rows.Add(dRow)


        'Setting up report data
        Dim dsReportData As New DataSet
        dsReportData.Tables.Clear()
        ' IIf evaluates both branches, so GetSelectedId is still called when an "all" box is
        ' checked, even though 0 is what gets passed.
        dsReportData.Tables.Add(objDb.QueryHistoryInRange(CInt(IIf(AllCheckBox.Checked, 0, ClientBox.GetSelectedId())), _
                                                           CInt(IIf(AllStaffCheckBox.Checked, 0, StaffBox.GetSelectedId())), _
                                                           FromDatePicker.Value, _
                                                           ToDatePicker.Value))
        ' The criteria table is added second, after the query result.
        dsReportData.Tables.Add(dtCompCondition)

        'Calling report
        Dim obj As New ReportViewerForm("Task Completed Report", dsReportData, Nothing)
        obj.Show()

    End Sub
End Class
