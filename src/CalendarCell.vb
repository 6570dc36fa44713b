Public Class CalendarCell
    Inherits DataGridViewTextBoxCell
    Public Sub New()
        ' The short date pattern hides any time-of-day part in the cell.
        Me.Style.Format = "d"
    End Sub
    ''' <summary>
    ''' The editing control is the CalendarEditingControl that EditType names; under Mono the text
    ''' box cell puts its own text box in its place, and the date is then typed as text.
    ''' </summary>
    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, _
     ByVal initialFormattedValue As Object, _
     ByVal dataGridViewCellStyle As DataGridViewCellStyle)

        ' Set the value of the editing control to the current cell value.
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, _
            dataGridViewCellStyle)

        'Get Existing Control
        Dim oExistingControl As CalendarEditingControl = TryCast(DataGridView.EditingControl, CalendarEditingControl)

        'Set It's Value
        If oExistingControl IsNot Nothing Then oExistingControl.Value = IIf(IsDBNull(Me.Value), Today, Me.Value)

    End Sub


    Public Overrides ReadOnly Property EditType() As Type
        Get
            ' Return the type of the editing contol that CalendarCell uses.
            Return GetType(CalendarEditingControl)
        End Get
    End Property

    Public Overrides ReadOnly Property ValueType() As Type
        Get
            ' Return the type of the value that CalendarCell contains.
            Return GetType(DateTime)
        End Get
    End Property

    ''' <summary>
    ''' Date.Now carries the current time. By contrast, a DBNull cell opens its editor on Today at
    ''' midnight.
    ''' </summary>
    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            ' Used the to set the value of any new rows created based on 
            ' a DataGridViewRow created move.

            ' Set the default value to the current date.
            Return Date.Now
        End Get
    End Property
End Class
