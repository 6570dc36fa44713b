' Stand-in for System.Data.OleDb and the Access engine behind it, which Mono lacks. It holds only
' the members that the program calls and hands the work on to SQLite through Mono.Data.Sqlite.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection
        Private ReadOnly filePath As String

        ''' <summary>
        ''' Takes Data Source from an OleDb connection string. |DataDirectory| becomes the AppDomain's
        ''' "DataDirectory" when set, else the program's folder; the path is kept as Mono gives it.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim builder As New Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = Application.StartupPath
            filePath = CStr(builder("Data Source")).Replace("|DataDirectory|", dataDirectory)
            Inner = New SqliteConnection("Data Source=" & filePath)
        End Sub

        ''' <summary>
        ''' A database file that does not exist yet is created with the schema script of the same
        ''' base name (.sql) from the program's folder, the AppDomain's base directory.
        ''' </summary>
        Public Sub Open()
            Dim isNew As Boolean = Not File.Exists(filePath)
            Inner.Open()
            If isNew Then
                Dim baseName As String = filePath.Substring(filePath.LastIndexOfAny(New Char() {"/"c, "\"c}) + 1)
                Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.ChangeExtension(baseName, ".sql"))
                Using command As New SqliteCommand(File.ReadAllText(script), Inner)
                    command.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Friend ReadOnly Values As New Collections.Generic.List(Of Object)

        ''' <summary>OleDb binds ? placeholders by position, so the name is not used.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Inner)
            For Each value As Object In Parameters.Values
                command.Parameters.Add(New SqliteParameter() With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly selectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.selectCommand = selectCommand
        End Sub

        ''' <summary>Opens a closed connection for the fill and closes it again, as OleDb does.</summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim connection As OleDbConnection = selectCommand.Connection
            Dim wasClosed As Boolean = connection.Inner.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Using adapter As New SqliteDataAdapter(selectCommand.ToSqlite())
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
