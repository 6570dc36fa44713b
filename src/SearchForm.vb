''' <summary>
''' Lets the user pick a row from a DataView supplied by the caller. The grid shows the view, and
''' the column named by ColumnLabel's text drives filtering: typing in SearchBox or choosing a date
''' in DateFilter rewrites the view's RowFilter. Right-clicking a header switches the filter column,
''' and ShowFilterInput then swaps between the text box and the date picker. Enter in the grid
''' stores the current row in SelectedRow and hides the form, and the caller reads the result
''' afterwards.
''' </summary>
Public NotInheritable Class SearchForm
    ''' <summary>
    ''' This is the caller's own view object, so any RowFilter set here stays on it after the form
    ''' hides.
    ''' </summary>
    Dim dvSource As DataView

    Public Sub New(ByVal dvSource As DataView)
        MyBase.New()
        Me.InitializeComponent()
        Me.dvSource = dvSource
    End Sub

    Public Function GetSelectedValue() As String
        ' This reads cell index 1 of the current row, the same column that filtering starts on in
        ' SearchForm_Load.
        Return ResultsGrid.CurrentRow.Cells.Item(1).Value
    End Function

    Public SelectedRow As DataGridViewRow

    Private Sub SearchForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ResultsGrid.DataSource = dvSource
            ' The label text doubles as the column name in every filter expression and lookup. It
            ' must be set before ShowFilterInput runs.
            ColumnLabel.Text = ResultsGrid.Columns(1).Name
            For Each col As DataGridViewColumn In ResultsGrid.Columns
                If col.Name.ToUpper().EndsWith("") Then
                    col.Visible = False
                End If
            Next
            ShowFilterInput()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub SearchBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles SearchBox.KeyDown
        If e.KeyValue = Keys.Down Then
            ResultsGrid.Focus()
            SendKeys.Send("")
        End If
        If e.KeyValue = Keys.Enter Then
            If ResultsGrid.SelectedRows.Count = 0 Then
                MsgBox("", MsgBoxStyle.Information, "")
            Else
                Me.Hide()
            End If
        End If
    End Sub

    Private Sub SearchBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SearchBox.TextChanged
        If SearchBox.Text = String.Empty Then
            dvSource.RowFilter = String.Empty
        ElseIf dvSource.Table.Columns(ColumnLabel.Text).DataType.ToString() = "" Then
            ' Single quotes are doubled so the typed text can sit inside a quoted RowFilter
            ' literal.
            dvSource.RowFilter = ColumnLabel.Text & "" & SearchBox.Text.Replace("'", "''") & ""
        Else
            ' Val reads only the leading number, so "12abc" filters on 12 and "abc" filters on 0.
            dvSource.RowFilter = ColumnLabel.Text & "" & CStr(Val(SearchBox.Text))
        End If
    End Sub

    Private Sub ResultsGrid_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ResultsGrid.KeyDown
        If e.KeyValue = Keys.Enter Then
            If ResultsGrid.SelectedRows.Count = 0 Then
                MsgBox("", MsgBoxStyle.Information, "")
            Else
                SelectedRow = ResultsGrid.CurrentRow
                Me.Hide()
            End If
        End If
    End Sub

    Private Sub ResultsGrid_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles ResultsGrid.ColumnHeaderMouseClick
        If e.Button = MouseButtons.Right Then
            ' The header index is used against the table's columns, so the grid's column order
            ' must match the table's.
            ColumnLabel.Text = dvSource.Table.Columns(e.ColumnIndex).ColumnName
            ShowFilterInput()
        End If
    End Sub

    Private Sub ShowFilterInput()
        If dvSource.Table.Columns(ColumnLabel.Text).DataType.ToString() = "" Then
            SearchBox.Visible = False
            DateFilter.Visible = True
            ' The visible input is placed 10 pixels to the right of the label's right edge.
            DateFilter.Left = ColumnLabel.Width + ColumnLabel.Left + 10
        Else
            SearchBox.Visible = True
            DateFilter.Visible = False
            SearchBox.Left = ColumnLabel.Width + ColumnLabel.Left + 10
        End If
    End Sub

    Private Sub DateFilter_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DateFilter.ValueChanged
        dvSource.RowFilter = ColumnLabel.Text & "" & Format(DateFilter.Value, "") & ""
    End Sub

    Private Sub ClearLink_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles ClearLink.LinkClicked
        ' This removes the filter but leaves the text in SearchBox unchanged.
        dvSource.RowFilter = String.Empty
    End Sub
End Class
