' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement.
' It keeps the members that the program calls and hands the SQL, unchanged, to SQLite through
' Mono.Data.Sqlite: the .mdb files are SQLite databases made by the build from src/*.sql.
' Jet's CDate is a SQLite function here that turns its argument into a date.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
    End Enum

    Public Class OleDbConnection
        Private Shared CDateRegistered As Boolean
        Friend Inner As SqliteConnection
        Public Property ConnectionString As String

        ''' <summary>
        ''' Opens the file named by "data source = ...;" in the connection string, its backslashes
        ''' taken as folder separators.
        ''' </summary>
        Public Sub Open()
            If Not CDateRegistered Then
                SqliteFunction.RegisterFunction(GetType(CDateFunction))
                CDateRegistered = True
            End If
            Dim source As String = Regex.Match(ConnectionString, "data source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Inner = New SqliteConnection("Data Source=" & source.Replace("\"c, IO.Path.DirectorySeparatorChar))
            Inner.Open()
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        ' As with Jet, a call on a closed connection opens it and closes it again when done.
        Friend Function Run(Of T)(work As Func(Of SqliteConnection, T)) As T
            Dim wasClosed As Boolean = Inner Is Nothing OrElse Inner.State <> ConnectionState.Open
            If wasClosed Then Open()
            Try
                Return work(Inner)
            Finally
                If wasClosed Then Close()
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Jet's CDate: the argument, text or date, as a date that compares with a Date parameter.
    ''' </summary>
    <SqliteFunction(Name:="CDate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class CDateFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return CDate(args(0))
        End Function
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(name As String, type As OleDbType) As OleDbParameter
            Dim parameter As New OleDbParameter
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(sql As String)
            CommandText = sql
        End Sub

        ' The SQLite command on the given connection; each "?" takes the next parameter, in the
        ' order they were added.
        Friend Function ToSqlite(connection As SqliteConnection) As SqliteCommand
            Dim command As New SqliteCommand(CommandText, connection)
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New SqliteParameter With {.Value = parameter.Value})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbDataAdapter
        Friend SelectCommand As OleDbCommand
        Friend Builder As OleDbCommandBuilder

        Public Sub New(command As OleDbCommand)
            SelectCommand = command
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            ' The connection is the one that the command holds when Fill runs.
            Return SelectCommand.Connection.Run(Function(connection) New SqliteDataAdapter(SelectCommand.ToSqlite(connection)).Fill(dataSet, srcTable))
        End Function

        Public Function Update(dataSet As DataSet, srcTable As String) As Integer
            If Builder Is Nothing Then Throw New InvalidOperationException("Update requires a valid InsertCommand, UpdateCommand or DeleteCommand.")
            Return SelectCommand.Connection.Run(Function(connection) Builder.Write(dataSet.Tables(srcTable), connection))
        End Function
    End Class

    ''' <summary>
    ''' Writes the inserted, changed and deleted rows of the adapter's table, finding each row in
    ''' the database by the table's primary key.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly Adapter As OleDbDataAdapter

        Public Sub New(adapter As OleDbDataAdapter)
            Me.Adapter = adapter
            adapter.Builder = Me
        End Sub

        Friend Function Write(table As DataTable, connection As SqliteConnection) As Integer
            Dim name As String = Regex.Match(Adapter.SelectCommand.CommandText, "\bfrom\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim key As String = Nothing
            Using pragma As New SqliteCommand("PRAGMA table_info([" & name & "])", connection), reader As SqliteDataReader = pragma.ExecuteReader()
                While reader.Read()
                    If Convert.ToInt32(reader("pk")) > 0 Then key = reader("name")
                End While
            End Using
            Dim columns As New List(Of DataColumn)
            For Each column As DataColumn In table.Columns
                If String.Compare(column.ColumnName, key, True) <> 0 Then columns.Add(column)
            Next
            Dim count As Integer = 0
            For Each row As DataRow In table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                Dim command As New SqliteCommand("", connection)
                ' An inserted or changed row gives its values first, in the order of the columns.
                If row.RowState <> DataRowState.Deleted Then
                    For Each column In columns
                        command.Parameters.Add(New SqliteParameter With {.Value = row(column)})
                    Next
                End If
                Select Case row.RowState
                    Case DataRowState.Added
                        command.CommandText = "INSERT INTO [" & name & "] (" & String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "]")) & ") VALUES (" & String.Join(", ", columns.Select(Function(c) "?")) & ")"
                    Case DataRowState.Modified
                        command.CommandText = "UPDATE [" & name & "] SET " & String.Join(", ", columns.Select(Function(c) "[" & c.ColumnName & "] = ?")) & " WHERE [" & key & "] = ?"
                        command.Parameters.Add(New SqliteParameter With {.Value = row(key, DataRowVersion.Original)})
                    Case DataRowState.Deleted
                        command.CommandText = "DELETE FROM [" & name & "] WHERE [" & key & "] = ?"
                        command.Parameters.Add(New SqliteParameter With {.Value = row(key, DataRowVersion.Original)})
                End Select
                count += command.ExecuteNonQuery()
                If row.RowState = DataRowState.Added AndAlso table.Columns.Contains(key) Then
                    ' The new row takes the key that the database gave it.
                    row(key) = New SqliteCommand("SELECT last_insert_rowid()", connection).ExecuteScalar()
                End If
                row.AcceptChanges()
            Next
            Return count
        End Function
    End Class

End Namespace
