<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ColumnLabel = New System.Windows.Forms.Label
        Me.SearchBox = New System.Windows.Forms.TextBox
        Me.ResultsGrid = New System.Windows.Forms.DataGridView
        Me.DateFilter = New System.Windows.Forms.DateTimePicker
        Me.ClearLink = New System.Windows.Forms.LinkLabel
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ColumnLabel
        '
        Me.ColumnLabel.AutoSize = True
        Me.ColumnLabel.Location = New System.Drawing.Point(12, 9)
        Me.ColumnLabel.Name = "lblColumn"
        Me.ColumnLabel.Size = New System.Drawing.Size(0, 13)
        Me.ColumnLabel.TabIndex = 1
        '
        'SearchBox
        '
        Me.SearchBox.Location = New System.Drawing.Point(115, 6)
        Me.SearchBox.Name = "TextBox1"
        Me.SearchBox.Size = New System.Drawing.Size(314, 20)
        Me.SearchBox.TabIndex = 2
        '
        'ResultsGrid
        '
        Me.ResultsGrid.AllowUserToAddRows = False
        Me.ResultsGrid.AllowUserToDeleteRows = False
        Me.ResultsGrid.AllowUserToResizeColumns = False
        Me.ResultsGrid.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.ResultsGrid.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ResultsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.ResultsGrid.BackgroundColor = System.Drawing.Color.White
        Me.ResultsGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ResultsGrid.ColumnHeadersHeight = 20
        Me.ResultsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ResultsGrid.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ResultsGrid.EnableHeadersVisualStyles = False
        Me.ResultsGrid.GridColor = System.Drawing.Color.Silver
        Me.ResultsGrid.Location = New System.Drawing.Point(0, 40)
        Me.ResultsGrid.Name = "gvSearch"
        Me.ResultsGrid.RowHeadersWidth = 35
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.ResultsGrid.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.ResultsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultsGrid.Size = New System.Drawing.Size(647, 287)
        Me.ResultsGrid.TabIndex = 33
        '
        'DateFilter
        '
        Me.DateFilter.CustomFormat = "dd-MMM-yyyy"
        Me.DateFilter.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateFilter.Location = New System.Drawing.Point(115, 5)
        Me.DateFilter.Name = "dtpDate"
        Me.DateFilter.Size = New System.Drawing.Size(91, 20)
        Me.DateFilter.TabIndex = 34
        '
        'ClearLink
        '
        Me.ClearLink.AutoSize = True
        Me.ClearLink.Location = New System.Drawing.Point(576, 9)
        Me.ClearLink.Name = "LinkLabel1"
        Me.ClearLink.Size = New System.Drawing.Size(44, 13)
        Me.ClearLink.TabIndex = 35
        Me.ClearLink.TabStop = True
        Me.ClearLink.Text = "Refresh"
        '
        'SearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(647, 327)
        Me.Controls.Add(Me.ClearLink)
        Me.Controls.Add(Me.DateFilter)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Controls.Add(Me.SearchBox)
        Me.Controls.Add(Me.ColumnLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGrid"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmGrid"
        CType(Me.ResultsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColumnLabel As System.Windows.Forms.Label
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DateFilter As System.Windows.Forms.DateTimePicker
    Friend WithEvents ClearLink As System.Windows.Forms.LinkLabel
End Class
