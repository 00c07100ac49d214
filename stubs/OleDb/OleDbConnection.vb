' Stands in for the Access OLE DB provider (System.Data.OleDb): the database is a SQLite file, reached through Mono.Data.Sqlite.
Option Strict Off
Option Explicit On

Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Db As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ' Data Source of the connection string as a file path: |DataDirectory| is the program's folder
        ' (or the AppDomain's "DataDirectory" data when set), "\" a path separator.
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim path As String = CStr(builder("Data Source")).Replace("\"c, "/"c)
                If path.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    path = IO.Path.Combine(folder, path.Substring(15).TrimStart("/"c))
                End If
                Return path
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' Before Open, Db is Nothing, so this throws NullReferenceException, whereas
                ' OleDbConnection throws InvalidOperationException for a closed connection.
                Return Db.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Db Is Nothing Then Return ConnectionState.Closed
                Return Db.State
            End Get
        End Property

        ' A database file that does not exist yet is created from the schema DB2.sql in the program's folder.
        Public Overrides Sub Open()
            Dim path As String = DataSource
            Dim fresh As Boolean = Not File.Exists(path)
            ' Opening again replaces Db without closing the old connection, whereas
            ' OleDbConnection throws InvalidOperationException when it is already open.
            Db = New SqliteConnection("Data Source=" & path)
            Db.Open()
            If fresh Then
                Using schema As New SqliteCommand(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB2.sql")), Db)
                    schema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Db IsNot Nothing Then Db.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is ignored and SQLite's default is used, whereas OleDbConnection
            ' passes it to the provider.
            Return New OleDbTransaction(Me, Db.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim command As New OleDbCommand()
            command.Connection = Me
            Return command
        End Function
    End Class

    Public Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Private ReadOnly _transaction As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As SqliteTransaction)
            _connection = connection
            _transaction = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel() As IsolationLevel
            Get
                Return _transaction.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            _transaction.Commit()
        End Sub

        Public Overrides Sub Rollback()
            _transaction.Rollback()
        End Sub
    End Class
End Namespace
