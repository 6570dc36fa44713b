' Stand-in for the Microsoft.Reporting.WinForms report viewer, a renderer that is not on this
' machine. It lays out no report: RefreshReport shows the rows of each data source in a plain grid.
Namespace Global.Microsoft.Reporting.WinForms

    Public NotInheritable Class ReportParameter
    End Class

    Public NotInheritable Class ReportDataSource
        Public ReadOnly Name As String
        Public ReadOnly Value As DataTable

        Public Sub New(ByVal name As String, ByVal dataSourceValue As DataTable)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub
    End Class

    Public NotInheritable Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly DataSources As New Collections.Generic.List(Of ReportDataSource)

        Public Sub SetParameters(ByVal parameters As ReportParameter())
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly LocalReport As New LocalReport

        Public Sub RefreshReport()
            Controls.Clear()
            For Each source As ReportDataSource In LocalReport.DataSources
                Controls.Add(New DataGridView() With {.Dock = DockStyle.Top, .DataSource = source.Value, .ReadOnly = True})
            Next
        End Sub
    End Class

End Namespace
