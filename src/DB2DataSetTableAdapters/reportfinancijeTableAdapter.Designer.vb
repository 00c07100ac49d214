Option Strict Off
Option Explicit On

Namespace DB2DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class reportfinancijeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "reportfinancije"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Naziv", "Naziv")
            tableMapping.ColumnMappings.Add("Iznos1", "Iznos1")
            tableMapping.ColumnMappings.Add("Iznos2", "Iznos2")
            tableMapping.ColumnMappings.Add("Iznos3", "Iznos3")
            tableMapping.ColumnMappings.Add("Ukupnoplaceno", "Ukupnoplaceno")
            tableMapping.ColumnMappings.Add("Fakturiranoneplaceno", "Fakturiranoneplaceno")
            tableMapping.ColumnMappings.Add("Razlika", "Razlika")
            tableMapping.ColumnMappings.Add("Iznos4", "Iznos4")
            tableMapping.ColumnMappings.Add("Iznos5", "Iznos5")
            tableMapping.ColumnMappings.Add("Iznos6", "Iznos6")
            tableMapping.ColumnMappings.Add("Iznos7", "Iznos7")
            tableMapping.ColumnMappings.Add("Iznos8", "Iznos8")
            tableMapping.ColumnMappings.Add("Iznos9", "Iznos9")
            tableMapping.ColumnMappings.Add("Iznos10", "Iznos10")
            tableMapping.ColumnMappings.Add("Iznos11", "Iznos11")
            tableMapping.ColumnMappings.Add("Iznos12", "Iznos12")
            tableMapping.ColumnMappings.Add("Iznos13", "Iznos13")
            tableMapping.ColumnMappings.Add("Iznos14", "Iznos14")
            tableMapping.ColumnMappings.Add("Iznos15", "Iznos15")
            tableMapping.ColumnMappings.Add("Iznos16", "Iznos16")
            tableMapping.ColumnMappings.Add("Iznos17", "Iznos17")
            tableMapping.ColumnMappings.Add("Iznos18", "Iznos18")
            tableMapping.ColumnMappings.Add("Iznos19", "Iznos19")
            tableMapping.ColumnMappings.Add("Iznos20", "Iznos20")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Support.My.MySettings.Default.DB2ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT FIN.ID, Partneri.Naziv, FIN.Iznos1, FIN.Iznos2, FIN.Iznos3, FIN.Ukupnopla" & _
                "ceno, FIN.Fakturiranoneplaceno, FIN.Razlika, FIN.Iznos4, FIN.Iznos5, FIN.Iznos6," & _
                " FIN.Iznos7, FIN.Iznos8, FIN.Iznos9, FIN.Iznos10, FIN.Iznos11, FIN.Iznos12, FIN." & _
                "Iznos13, FIN.Iznos14, FIN.Iznos15, FIN.Iznos16, FIN.Iznos17, FIN.Iznos18, FIN.Iz" & _
                "nos19, FIN.Iznos20 FROM FIN LEFT JOIN Partneri ON FIN.Naziv = Partneri.ID WHERE " & _
                "(FIN.ProjektID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ProjektID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ProjektID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DB2DataSet.reportfinancijeDataTable, ByVal ProjektID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (ProjektID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ProjektID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
