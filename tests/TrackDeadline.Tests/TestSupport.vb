Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

' The forms share one database file and show modal dialogs, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: opens the main window, presses keys and answers the
''' dialogs that a step shows.
''' </summary>
Friend Module Ui
    Public Function OpenMain() As frmMain
        Dim main As New frmMain()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs a user's step and answers each modal dialog that it shows: message boxes with the given answer
    ''' (their texts are returned), other dialogs through handleOther.
    ''' </summary>
    Public Function Answer(ByVal userStep As Action, ByVal messageAnswer As DialogResult, Optional ByVal handleOther As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim poll As New Timer With {.Interval = 50}
        AddHandler poll.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                    Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        texts.Add(CStr(text.GetValue(dialog)))
                        dialog.DialogResult = messageAnswer
                    ElseIf handleOther IsNot Nothing Then
                        handleOther(dialog)
                    End If
                Next
            End Sub
        poll.Start()
        Try
            userStep()
            Application.DoEvents()
        Finally
            poll.Dispose()
        End Try
        Return texts
    End Function

    Public Sub PressKey(ByVal target As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {New KeyEventArgs(key)})
    End Sub
End Module

''' <summary>
''' Gives each test a new database in the test folder, and rows put there directly.
''' </summary>
Friend Module Db
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
    Public ReadOnly FilePath As String = Folder & "\ZalrirelEC.accdb"

    Public Sub Fresh()
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        File.Delete(FilePath)
        Call New DataAccess().LoadTable()
    End Sub

    Public Sub Execute(ByVal sql As String, ParamArray values As Object())
        Using connection As New SqliteConnection("Data Source=" & FilePath)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For Each value As Object In values
                    command.Parameters.Add(New SqliteParameter() With {.Value = value})
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Names(ByVal table As DataTable, ByVal column As String) As String()
        Return table.Rows.Cast(Of DataRow).Select(Function(row) CStr(row(column))).ToArray()
    End Function
End Module
