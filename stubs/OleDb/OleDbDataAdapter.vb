' Stands in for the Access OLE DB provider (System.Data.OleDb): DbDataAdapter's own Fill and Update,
' with the commands that run on SQLite. A row that an INSERT stored takes the ID that the database gave it.
Option Strict Off
Option Explicit On

Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            If value.StatementType = StatementType.Insert AndAlso value.Status = UpdateStatus.Continue Then
                ' The adapter may have accepted the inserted row already: then the new ID is accepted too.
                Dim accepted As Boolean = value.Row.RowState = DataRowState.Unchanged
                For Each column As DataColumn In value.Row.Table.Columns
                    If column.AutoIncrement Then
                        value.Row(column) = New OleDbCommand() With {.CommandText = "SELECT last_insert_rowid()", .Connection = CType(value.Command.Connection, OleDbConnection)}.ExecuteScalar()
                    End If
                Next
                If accepted Then value.Row.AcceptChanges()
            End If
            MyBase.OnRowUpdated(value)
        End Sub
    End Class
End Namespace
