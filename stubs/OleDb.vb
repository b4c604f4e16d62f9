' Stand-in for System.Data.OleDb and the Jet 4.0 OLE DB provider, compiled into the program only
' when it is not built on Windows (Mono has no working System.Data.OleDb and there is no Jet engine).
' It provides just the members the program calls and hands them on to SQLite through
' Mono.Data.Sqlite: the .mdb named by Data Source is an SQLite file (see src/EmptyDB/calranor3.sql).
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend Connection As Mono.Data.Sqlite.SqliteConnection

        ''' <summary>
        ''' Only Data Source of the Jet connection string is used; its backslashes become the
        ''' platform's separator.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim jet As New Common.DbConnectionStringBuilder
            jet.ConnectionString = connectionString
            Dim sqlite As New Mono.Data.Sqlite.SqliteConnectionStringBuilder
            sqlite.DataSource = jet("Data Source").ToString.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Connection = New Mono.Data.Sqlite.SqliteConnection(sqlite.ConnectionString)
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Connection.State
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            Connection.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Friend Command As Mono.Data.Sqlite.SqliteCommand

        ''' <summary>
        ''' Jet reads the last autonumber with SELECT @@IDENTITY; SQLite's form is sent instead.
        ''' </summary>
        Public Sub New(ByVal sql As String, ByVal cn As OleDbConnection)
            If sql.Trim.ToUpper = "SELECT @@IDENTITY" Then sql = "SELECT last_insert_rowid()"
            Command = New Mono.Data.Sqlite.SqliteCommand(sql, cn.Connection)
        End Sub

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return New OleDbParameterCollection(Command)
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Command.ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Command.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection

        Private Command As Mono.Data.Sqlite.SqliteCommand

        Friend Sub New(ByVal cmd As Mono.Data.Sqlite.SqliteCommand)
            Command = cmd
        End Sub

        ''' <summary>
        ''' Jet's ? parameters are positional and their names are ignored; SQLite fails on a name
        ''' given twice (such as "?" for every value), so each value is added without a name and
        ''' binds by the order it was added in.
        ''' </summary>
        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Command.Parameters.AddWithValue(Nothing, value)
        End Sub
    End Class

    Public Class OleDbDataAdapter

        Private Adapter As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal cmd As OleDbCommand)
            Adapter = New Mono.Data.Sqlite.SqliteDataAdapter(cmd.Command)
        End Sub

        Public Function Fill(ByVal table As DataTable) As Integer
            Return Adapter.Fill(table)
        End Function
    End Class

End Namespace
