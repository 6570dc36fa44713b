Partial Class CalendarEditingControl
    Inherits DateTimePicker
    Implements IDataGridViewEditingControl
    ''' <summary>
    ''' This is the grid that hosts the control, set by the grid through EditingControlDataGridView.
    ''' The key handler and OnValueChanged both require it to be set before they run.
    ''' </summary>
    Private dataGridViewControl As DataGridView
    ''' <summary>
    ''' This is the dirty flag the grid reads and resets through EditingControlValueChanged.
    ''' OnValueChanged raises it on every date change.
    ''' </summary>
    Private valueIsChanged As Boolean = False
    Private rowIndexNum As Integer

    Public Sub New()
        MyBase.New()
        ' The short format matches the ToShortDateString text that the formatted-value members
        ' hand back to the grid.
        Me.Format = DateTimePickerFormat.Short
        AddHandler Me.KeyDown, AddressOf CalendarEditingControl_KeyDown
    End Sub

    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Return Me.Value.ToShortDateString()
        End Get
        Set(ByVal value As Object)
            ' Non-string values are ignored and leave the date unchanged. A string that Date.Parse
            ' cannot read throws FormatException.
            If TypeOf value Is String Then
                Me.Value = Date.Parse(CStr(value))
            End If
        End Set
    End Property

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        ' This returns the same text as the EditingControlFormattedValue getter, and context is
        ' ignored.
        Return Me.Value.ToShortDateString()
    End Function

    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Me.Font = dataGridViewCellStyle.Font
        Me.CalendarForeColor = dataGridViewCellStyle.ForeColor
        Me.CalendarMonthBackground = dataGridViewCellStyle.BackColor
    End Sub

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return rowIndexNum
        End Get
        Set(ByVal value As Integer)
            rowIndexNum = value
        End Set
    End Property

    Public Function EditingControlWantsInputKey(ByVal key As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        ' Masking with KeyCode strips modifier bits, so Shift+Left still matches Left. Returning
        ' True keeps these navigation keys inside the picker, while every other key is left to the
        ' grid.
        Select Case key And Keys.KeyCode
            Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, Keys.Home, Keys.End, Keys.PageDown, Keys.PageUp
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' No preparation is done, and selectAll is ignored.
    ''' </summary>
    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
    End Sub

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            ' Returning False means the grid never repositions the editor when the date changes.
            Return False
        End Get
    End Property

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return dataGridViewControl
        End Get
        Set(ByVal value As DataGridView)
            dataGridViewControl = value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return valueIsChanged
        End Get
        Set(ByVal value As Boolean)
            valueIsChanged = value
        End Set
    End Property

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    ''' <summary>
    ''' Delete and Back empty the cell and end the edit.
    ''' </summary>
    Private Sub CalendarEditingControl_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' This handler is attached in the constructor. Cancelling first discards the picker's
        ' pending date so that ending the edit cannot commit it. DBNull is written last, which
        ' leaves the cell empty.
        If e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back Then
            Me.EditingControlDataGridView.CancelEdit()
            Me.EditingControlDataGridView.EndEdit()
            Me.EditingControlDataGridView.CurrentCell.Value = DBNull.Value
        End If
    End Sub

    Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
        ' This flags the edit and tells the grid that its current cell is dirty so the new date
        ' gets committed. It requires EditingControlDataGridView to be set.
        valueIsChanged = True
        Me.EditingControlDataGridView.NotifyCurrentCellDirty(True)
        MyBase.OnValueChanged(eventargs)
    End Sub
End Class
