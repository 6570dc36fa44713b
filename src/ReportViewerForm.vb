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

End Class
