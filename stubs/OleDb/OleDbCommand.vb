' Stands in for the Access OLE DB provider (System.Data.OleDb): commands run on SQLite through Mono.Data.Sqlite;
' the "?" placeholders are bound by position, in the order of Parameters.
Option Strict Off
Option Explicit On

Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _commandType As CommandType = CommandType.Text
        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = value
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                Return _commandType
            End Get
            Set(ByVal value As CommandType)
                _commandType = value
            End Set
        End Property

        ''' <summary>
        ''' Stored but never passed to the SQLite command, whereas OleDbCommand hands its timeout to
        ''' the provider.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer

        Public Overrides Property DesignTimeVisible() As Boolean

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' SQLite's transaction belongs to the connection, so a command on it takes part without more ado.
        Public Shadows Property Transaction() As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        ''' <summary>
        ''' CommandType and Transaction are not passed on, so every command runs as plain SQL text.
        ''' OleDbCommand also runs stored procedures and table names, and it requires Transaction to
        ''' be set while the connection has a pending transaction.
        ''' </summary>
        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(_commandText, _connection.Db)
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ''' <summary>
        ''' Prepare and Cancel do nothing here, whereas OleDbCommand prepares the statement with the
        ''' provider and tries to cancel a running one.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class
End Namespace
