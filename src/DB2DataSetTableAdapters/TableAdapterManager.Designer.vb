Option Strict Off
Option Explicit On

Namespace DB2DataSetTableAdapters
    
    '''<summary>
    '''Saves the changes of a DB2DataSet through the TableAdapters that are set, in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _partneriTableAdapter As PartneriTableAdapter
        
        Private _djelatniciTableAdapter As DjelatniciTableAdapter
        
        Private _periodiTableAdapter As PeriodiTableAdapter
        
        Private _statusifinancijaTableAdapter As StatusifinancijaTableAdapter
        
        Private _statusiugovoraTableAdapter As StatusiugovoraTableAdapter
        
        Private _vrsteobjektaTableAdapter As VrsteobjektaTableAdapter
        
        Private _vrsteprojektaTableAdapter As VrsteprojektaTableAdapter
        
        Private _vrstetroskovaTableAdapter As VrstetroskovaTableAdapter
        
        Private _korisniciTableAdapter As korisniciTableAdapter
        
        Private _aplicTableAdapter As aplicTableAdapter
        
        Private _verbazeTableAdapter As verbazeTableAdapter
        
        Private _osnovnipodaciTableAdapter As OsnovnipodaciTableAdapter
        
        Private _fINTableAdapter As FINTableAdapter
        
        Private _uGTableAdapter As UGTableAdapter
        
        Private _primljenepodlogeTableAdapter As PrimljenepodlogeTableAdapter
        
        Private _troskovidjelatnikaTableAdapter As TroskovidjelatnikaTableAdapter
        
        Private _troskoviprojektaTableAdapter As TroskoviprojektaTableAdapter
        
        Private _dokumentacijaTableAdapter As dokumentacijaTableAdapter
        
        Private _trosdjel2TableAdapter As trosdjel2TableAdapter
        
        Private _djelatnicinaprojektuTableAdapter As djelatnicinaprojektuTableAdapter
        
        Private _kontaktosobeTableAdapter As kontaktosobeTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aplicTableAdapter() As aplicTableAdapter
            Get
                Return Me._aplicTableAdapter
            End Get
            Set
                Me._aplicTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DjelatniciTableAdapter() As DjelatniciTableAdapter
            Get
                Return Me._djelatniciTableAdapter
            End Get
            Set
                Me._djelatniciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property djelatnicinaprojektuTableAdapter() As djelatnicinaprojektuTableAdapter
            Get
                Return Me._djelatnicinaprojektuTableAdapter
            End Get
            Set
                Me._djelatnicinaprojektuTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dokumentacijaTableAdapter() As dokumentacijaTableAdapter
            Get
                Return Me._dokumentacijaTableAdapter
            End Get
            Set
                Me._dokumentacijaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FINTableAdapter() As FINTableAdapter
            Get
                Return Me._fINTableAdapter
            End Get
            Set
                Me._fINTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kontaktosobeTableAdapter() As kontaktosobeTableAdapter
            Get
                Return Me._kontaktosobeTableAdapter
            End Get
            Set
                Me._kontaktosobeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property korisniciTableAdapter() As korisniciTableAdapter
            Get
                Return Me._korisniciTableAdapter
            End Get
            Set
                Me._korisniciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciTableAdapter() As OsnovnipodaciTableAdapter
            Get
                Return Me._osnovnipodaciTableAdapter
            End Get
            Set
                Me._osnovnipodaciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartneriTableAdapter() As PartneriTableAdapter
            Get
                Return Me._partneriTableAdapter
            End Get
            Set
                Me._partneriTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PeriodiTableAdapter() As PeriodiTableAdapter
            Get
                Return Me._periodiTableAdapter
            End Get
            Set
                Me._periodiTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrimljenepodlogeTableAdapter() As PrimljenepodlogeTableAdapter
            Get
                Return Me._primljenepodlogeTableAdapter
            End Get
            Set
                Me._primljenepodlogeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusifinancijaTableAdapter() As StatusifinancijaTableAdapter
            Get
                Return Me._statusifinancijaTableAdapter
            End Get
            Set
                Me._statusifinancijaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusiugovoraTableAdapter() As StatusiugovoraTableAdapter
            Get
                Return Me._statusiugovoraTableAdapter
            End Get
            Set
                Me._statusiugovoraTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property trosdjel2TableAdapter() As trosdjel2TableAdapter
            Get
                Return Me._trosdjel2TableAdapter
            End Get
            Set
                Me._trosdjel2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TroskovidjelatnikaTableAdapter() As TroskovidjelatnikaTableAdapter
            Get
                Return Me._troskovidjelatnikaTableAdapter
            End Get
            Set
                Me._troskovidjelatnikaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TroskoviprojektaTableAdapter() As TroskoviprojektaTableAdapter
            Get
                Return Me._troskoviprojektaTableAdapter
            End Get
            Set
                Me._troskoviprojektaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGTableAdapter() As UGTableAdapter
            Get
                Return Me._uGTableAdapter
            End Get
            Set
                Me._uGTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property verbazeTableAdapter() As verbazeTableAdapter
            Get
                Return Me._verbazeTableAdapter
            End Get
            Set
                Me._verbazeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VrsteobjektaTableAdapter() As VrsteobjektaTableAdapter
            Get
                Return Me._vrsteobjektaTableAdapter
            End Get
            Set
                Me._vrsteobjektaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VrsteprojektaTableAdapter() As VrsteprojektaTableAdapter
            Get
                Return Me._vrsteprojektaTableAdapter
            End Get
            Set
                Me._vrsteprojektaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VrstetroskovaTableAdapter() As VrstetroskovaTableAdapter
            Get
                Return Me._vrstetroskovaTableAdapter
            End Get
            Set
                Me._vrstetroskovaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._partneriTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._partneriTableAdapter.Connection) Is Nothing)) Then
                    Return Me._partneriTableAdapter.Connection
                End If
                If ((Not (Me._djelatniciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._djelatniciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._djelatniciTableAdapter.Connection
                End If
                If ((Not (Me._periodiTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._periodiTableAdapter.Connection) Is Nothing)) Then
                    Return Me._periodiTableAdapter.Connection
                End If
                If ((Not (Me._statusifinancijaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._statusifinancijaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._statusifinancijaTableAdapter.Connection
                End If
                If ((Not (Me._statusiugovoraTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._statusiugovoraTableAdapter.Connection) Is Nothing)) Then
                    Return Me._statusiugovoraTableAdapter.Connection
                End If
                If ((Not (Me._vrsteobjektaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vrsteobjektaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vrsteobjektaTableAdapter.Connection
                End If
                If ((Not (Me._vrsteprojektaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vrsteprojektaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vrsteprojektaTableAdapter.Connection
                End If
                If ((Not (Me._vrstetroskovaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vrstetroskovaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vrstetroskovaTableAdapter.Connection
                End If
                If ((Not (Me._korisniciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._korisniciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._korisniciTableAdapter.Connection
                End If
                If ((Not (Me._aplicTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aplicTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aplicTableAdapter.Connection
                End If
                If ((Not (Me._verbazeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._verbazeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._verbazeTableAdapter.Connection
                End If
                If ((Not (Me._osnovnipodaciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._osnovnipodaciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._osnovnipodaciTableAdapter.Connection
                End If
                If ((Not (Me._fINTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fINTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fINTableAdapter.Connection
                End If
                If ((Not (Me._uGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._uGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._uGTableAdapter.Connection
                End If
                If ((Not (Me._primljenepodlogeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._primljenepodlogeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._primljenepodlogeTableAdapter.Connection
                End If
                If ((Not (Me._troskovidjelatnikaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._troskovidjelatnikaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._troskovidjelatnikaTableAdapter.Connection
                End If
                If ((Not (Me._troskoviprojektaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._troskoviprojektaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._troskoviprojektaTableAdapter.Connection
                End If
                If ((Not (Me._dokumentacijaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dokumentacijaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dokumentacijaTableAdapter.Connection
                End If
                If ((Not (Me._trosdjel2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._trosdjel2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._trosdjel2TableAdapter.Connection
                End If
                If ((Not (Me._djelatnicinaprojektuTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._djelatnicinaprojektuTableAdapter.Connection) Is Nothing)) Then
                    Return Me._djelatnicinaprojektuTableAdapter.Connection
                End If
                If ((Not (Me._kontaktosobeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kontaktosobeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kontaktosobeTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''The data adapters of the TableAdapters that are set, with their tables, parents first.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function SetAdapters(ByVal dataSet As DB2DataSet) As Global.System.Collections.Generic.List(Of Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable))
            Dim adapters As New Global.System.Collections.Generic.List(Of Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable))
            If (Not (Me._partneriTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._partneriTableAdapter.Adapter, dataSet.Partneri))
            End If
            If (Not (Me._djelatniciTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._djelatniciTableAdapter.Adapter, dataSet.Djelatnici))
            End If
            If (Not (Me._periodiTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._periodiTableAdapter.Adapter, dataSet.Periodi))
            End If
            If (Not (Me._statusifinancijaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._statusifinancijaTableAdapter.Adapter, dataSet.Statusifinancija))
            End If
            If (Not (Me._statusiugovoraTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._statusiugovoraTableAdapter.Adapter, dataSet.Statusiugovora))
            End If
            If (Not (Me._vrsteobjektaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._vrsteobjektaTableAdapter.Adapter, dataSet.Vrsteobjekta))
            End If
            If (Not (Me._vrsteprojektaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._vrsteprojektaTableAdapter.Adapter, dataSet.Vrsteprojekta))
            End If
            If (Not (Me._vrstetroskovaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._vrstetroskovaTableAdapter.Adapter, dataSet.Vrstetroskova))
            End If
            If (Not (Me._korisniciTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._korisniciTableAdapter.Adapter, dataSet.korisnici))
            End If
            If (Not (Me._aplicTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._aplicTableAdapter.Adapter, dataSet.aplic))
            End If
            If (Not (Me._verbazeTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._verbazeTableAdapter.Adapter, dataSet.verbaze))
            End If
            If (Not (Me._osnovnipodaciTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._osnovnipodaciTableAdapter.Adapter, dataSet.Osnovnipodaci))
            End If
            If (Not (Me._fINTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._fINTableAdapter.Adapter, dataSet.FIN))
            End If
            If (Not (Me._uGTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._uGTableAdapter.Adapter, dataSet.UG))
            End If
            If (Not (Me._primljenepodlogeTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._primljenepodlogeTableAdapter.Adapter, dataSet.Primljenepodloge))
            End If
            If (Not (Me._troskovidjelatnikaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._troskovidjelatnikaTableAdapter.Adapter, dataSet.Troskovidjelatnika))
            End If
            If (Not (Me._troskoviprojektaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._troskoviprojektaTableAdapter.Adapter, dataSet.Troskoviprojekta))
            End If
            If (Not (Me._dokumentacijaTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._dokumentacijaTableAdapter.Adapter, dataSet.dokumentacija))
            End If
            If (Not (Me._trosdjel2TableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._trosdjel2TableAdapter.Adapter, dataSet.trosdjel2))
            End If
            If (Not (Me._djelatnicinaprojektuTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._djelatnicinaprojektuTableAdapter.Adapter, dataSet.djelatnicinaprojektu))
            End If
            If (Not (Me._kontaktosobeTableAdapter) Is Nothing) Then
                adapters.Add(New Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)(Me._kontaktosobeTableAdapter.Adapter, dataSet.kontaktosobe))
            End If
            Return adapters
        End Function
        
        '''<summary>
        '''Saves the rows of one state through the adapters in the order given, keeping the saved rows.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateRows(ByVal adapters As Global.System.Collections.Generic.List(Of Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)), ByVal state As Global.System.Data.DataViewRowState, ByVal savedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            For Each pair As Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable) In adapters
                Dim rows() As Global.System.Data.DataRow = pair.Value.Select(Nothing, Nothing, state)
                If (0 < rows.Length) Then
                    result = (result + pair.Key.Update(rows))
                    savedRows.AddRange(rows)
                End If
            Next
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset in one transaction: inserts and updates parents first,
        '''deletes children first. On an error the transaction is rolled back and the error thrown on.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As DB2DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManager TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim adapters As Global.System.Collections.Generic.List(Of Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable)) = Me.SetAdapters(dataSet)
            Dim workConnOpened As Boolean = false
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            Dim revertConnections As New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.OleDb.OleDbCommand, Global.System.Data.OleDb.OleDbConnection)()
            Dim savedRows As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Dim result As Integer = 0
            Try 
                '---- Prepare for update -----------
                For Each pair As Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable) In adapters
                    For Each command As Global.System.Data.OleDb.OleDbCommand In New Global.System.Data.OleDb.OleDbCommand() {pair.Key.InsertCommand, pair.Key.UpdateCommand, pair.Key.DeleteCommand}
                        revertConnections.Add(command, command.Connection)
                        command.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                        command.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    Next
                    pair.Key.AcceptChangesDuringUpdate = false
                Next
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateRows(adapters, Global.System.Data.DataViewRowState.ModifiedCurrent, savedRows))
                    result = (result + Me.UpdateRows(adapters, Global.System.Data.DataViewRowState.Added, savedRows))
                Else
                    result = (result + Me.UpdateRows(adapters, Global.System.Data.DataViewRowState.Added, savedRows))
                    result = (result + Me.UpdateRows(adapters, Global.System.Data.DataViewRowState.ModifiedCurrent, savedRows))
                End If
                adapters.Reverse
                result = (result + Me.UpdateRows(adapters, Global.System.Data.DataViewRowState.Deleted, savedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In savedRows
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                Throw
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                For Each revert As Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbCommand, Global.System.Data.OleDb.OleDbConnection) In revertConnections
                    revert.Key.Connection = revert.Value
                    revert.Key.Transaction = Nothing
                Next
                For Each pair As Global.System.Collections.Generic.KeyValuePair(Of Global.System.Data.OleDb.OleDbDataAdapter, Global.System.Data.DataTable) In adapters
                    pair.Key.AcceptChangesDuringUpdate = true
                Next
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
