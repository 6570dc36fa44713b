Imports Microsoft.Reporting.WinForms

Public NotInheritable Class ReportViewerForm

    Dim strFile As String
    Dim dsMain As DataSet
    Dim rpmParam As ReportParameter()

    Public Sub New(ByVal strFile As String, ByVal dsMain As DataSet, Optional ByVal rpmParam As ReportParameter() = Nothing)
        MyBase.New()

        Me.strFile = strFile
        Me.dsMain = dsMain
        Me.rpmParam = rpmParam

        Me.InitializeComponent()

        AddHandler Me.Load, AddressOf ReportViewerForm_Load
    End Sub

    ''' <summary>
    ''' Shows the report named by strFile over every table of dsMain, each a data source under its
    ''' table name.
    ''' </summary>
    Private Sub ReportViewerForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        ReportViewer1.LocalReport.ReportPath = strFile
        For Each dtTable As DataTable In dsMain.Tables
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource(dtTable.TableName, dtTable))
        Next
        If rpmParam IsNot Nothing Then
            ReportViewer1.LocalReport.SetParameters(rpmParam)
        End If
        ReportViewer1.RefreshReport()
    End Sub

End Class
