' A small working replacement for the Microsoft Access database engine (the ACE OLE DB provider, a
' Windows DLL that cannot be had here). Compiled into Galtador only where the real engine is missing,
' its Friend types take the place of System.Data.OleDb's for Galtador's own code. The work is
' handed on to SQLite through Mono.Data.Sqlite: a database file (.accdb) is a SQLite file, and the
' Access SQL that Galtador sends is turned into SQLite's. Only the members Galtador calls are here.
Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly DataSource As String
        Friend ReadOnly Sqlite As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New(ByVal connectionString As String)
            DataSource = Text.RegularExpressions.Regex.Match(connectionString, "Data Source=([^;]*)").Groups(1).Value
            Sqlite = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & DataSource)
        End Sub

        ' Like the engine, a missing database file is never created.
        Public Sub Open()
            MustExist(DataSource)
            Sqlite.Open()
        End Sub

        Friend Shared Sub MustExist(ByVal file As String)
            If Not IO.File.Exists(file) Then
                Throw New IO.FileNotFoundException("Could not find file '" & file & "'.", file)
            End If
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Me)
        End Function

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Friend Class OleDbParameterCollection
        Inherits List(Of Object)

        ' OleDb binds by position: the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Add(value)
        End Sub
    End Class

    Friend Class OleDbCommand
        Implements IDisposable

        Friend ReadOnly Connection As OleDbConnection
        Public CommandText As String
        Public ReadOnly Parameters As New OleDbParameterCollection

        Friend Sub New(ByVal connection As OleDbConnection)
            Me.connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(cmd) cmd.ExecuteNonQuery())
        End Function

        ' Runs CommandText as SQLite's SQL, with the other database files it names attached for
        ' the statement and the ? parameters bound in order.
        Friend Function Run(Of T)(ByVal work As Func(Of Global.Mono.Data.Sqlite.SqliteCommand, T)) As T
            Dim files As New List(Of String)
            Dim sql As String = Text.RegularExpressions.Regex.Replace(CommandText, "\[MS Access;DATABASE=([^\]]*);\]\.",
                Function(m)
                    files.Add(m.Groups(1).Value)
                    Return "access" & files.Count & "."
                End Function)
            sql = ToSqlite(sql)
            Using cmd As New Global.Mono.Data.Sqlite.SqliteCommand(connection.Sqlite)
                For i As Integer = 1 To files.Count
                    OleDbConnection.MustExist(files(i - 1))
                    cmd.CommandText = "ATTACH DATABASE @file AS access" & i
                    cmd.Parameters.AddWithValue("@file", files(i - 1))
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                Next
                Try
                    cmd.CommandText = sql
                    For Each value As Object In Parameters
                        cmd.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter With {.Value = value})
                    Next
                    Return work(cmd)
                Finally
                    cmd.Parameters.Clear()
                    For i As Integer = 1 To files.Count
                        cmd.CommandText = "DETACH DATABASE access" & i
                        cmd.ExecuteNonQuery()
                    Next
                End Try
            End Using
        End Function

        ' Access SQL to SQLite's: SELECT ... INTO t creates t, DELETE * is DELETE, INSERT INTO writes
        ' this database only, and double-quoted text is a string literal.
        Friend Shared Function ToSqlite(ByVal sql As String) As String
            Dim rx As Text.RegularExpressions.RegexOptions = Text.RegularExpressions.RegexOptions.IgnoreCase
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*SELECT\s+(.*?)\s+INTO\s+(\S+)\s+FROM\s", "CREATE TABLE $2 AS SELECT $1 FROM ", rx)
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM\s", "DELETE FROM ", rx)
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*INSERT\s+INTO\s+(\w+)\s", "INSERT INTO main.$1 ", rx)
            Return Text.RegularExpressions.Regex.Replace(sql, "'(?:[^']|'')*'|""((?:[^""]|"""")*)""",
                Function(m) If(m.Value.StartsWith("'"), m.Value, "'" & m.Groups(1).Value.Replace("""""", """").Replace("'", "''") & "'"))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Friend Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly command As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            command = selectCommand
        End Sub

        ' As the real adapter does, a closed connection is opened for the fill and closed after it.
        Public Function Fill(ByVal table As DataTable) As Integer
            Dim wasClosed As Boolean = command.Connection.Sqlite.State = ConnectionState.Closed
            If wasClosed Then command.Connection.Open()
            Try
                Return command.Run(Function(cmd) New Global.Mono.Data.Sqlite.SqliteDataAdapter(cmd).Fill(table))
            Finally
                If wasClosed Then command.Connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
