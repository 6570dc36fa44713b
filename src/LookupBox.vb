Imports System.Data.OleDb

''' <summary>
''' A box that shows the name of the chosen row, with a button beside it that opens SearchForm over
''' the rows of its source. The first column of the source is the id, the second the name.
''' </summary>
Public Class LookupBox
    Inherits UserControl

    Public Delegate Sub SelectionHandler()

    Private WithEvents SearchButton As New Button
    Private ReadOnly DisplayBox As New TextBox
    Private intSelectedId As Integer
    Private strSourcePath As String
    Private selectedListeners As SelectionHandler

    Public Sub New()
        SearchButton.Text = "..."
        SearchButton.Width = 24
        SearchButton.Dock = DockStyle.Right
        DisplayBox.Dock = DockStyle.Fill
        Controls.Add(DisplayBox)
        Controls.Add(SearchButton)
    End Sub

    Public Sub SetLocked(ByVal locked As Boolean)
        DisplayBox.ReadOnly = locked
        SearchButton.Enabled = Not locked
    End Sub

    Public Sub SetSelectedId(ByVal id As Integer)
        intSelectedId = id
    End Sub

    Public Function GetSelectedId() As Integer
        Return intSelectedId
    End Function

    Public Sub SetDisplayText(ByVal text As String)
        DisplayBox.Text = text
    End Sub

    ''' <summary>
    ''' Either a select statement or the name of a table or view.
    ''' </summary>
    Public Sub SetSourcePath(ByVal sourcePath As String)
        strSourcePath = sourcePath
    End Sub

    Public Sub AddSelectedListener(ByVal listener As SelectionHandler)
        selectedListeners = CType([Delegate].Combine(selectedListeners, listener), SelectionHandler)
    End Sub

    Public Sub RemoveSelectedListener(ByVal listener As SelectionHandler)
        selectedListeners = CType([Delegate].Remove(selectedListeners, listener), SelectionHandler)
    End Sub

    ''' <summary>
    ''' Takes the row chosen in SearchForm; closing it without a choice changes nothing.
    ''' </summary>
    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SearchButton.Click
        Dim objDS As DataSet = New DataSet
        Dim strSql As String = strSourcePath
        If Not strSql.TrimStart().StartsWith("select ", StringComparison.OrdinalIgnoreCase) Then
            strSql = "SELECT * FROM " & strSql
        End If
        Dim objDAdapter As New OleDbDataAdapter(strSql, New OleDbConnection(My.Settings.TDDataConnectionString))
        objDAdapter.Fill(objDS, "Source")
        objDAdapter.Dispose()

        Using search As New SearchForm(New DataView(objDS.Tables(0)))
            AddHandler search.VisibleChanged, AddressOf CloseHiddenSearch
            search.ShowDialog(Me)
            If search.SelectedRow IsNot Nothing Then
                intSelectedId = CInt(search.SelectedRow.Cells(0).Value)
                DisplayBox.Text = CStr(search.SelectedRow.Cells(1).Value)
                If selectedListeners IsNot Nothing Then selectedListeners.Invoke()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' SearchForm ends with Hide. Under Mono a modal dialog that only hides leaves the other windows
    ''' disabled, so the hidden dialog is closed as well.
    ''' </summary>
    Private Sub CloseHiddenSearch(ByVal sender As Object, ByVal e As EventArgs)
        Dim search As Form = CType(sender, Form)
        If Not search.Visible Then search.Close()
    End Sub
End Class
