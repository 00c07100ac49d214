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
    Partial Public Class opciqueryTableAdapter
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
            tableMapping.DataSetTable = "opciquery"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Brojprojekta", "Brojprojekta")
            tableMapping.ColumnMappings.Add("Naziv", "Naziv")
            tableMapping.ColumnMappings.Add("Vrstaobjekta", "Vrstaobjekta")
            tableMapping.ColumnMappings.Add("Brojugovora", "Brojugovora")
            tableMapping.ColumnMappings.Add("Vrijednostugovora", "Vrijednostugovora")
            tableMapping.ColumnMappings.Add("Vrijednostinvesticije", "Vrijednostinvesticije")
            tableMapping.ColumnMappings.Add("Podloga", "Podloga")
            tableMapping.ColumnMappings.Add("Podloga2", "Podloga2")
            tableMapping.ColumnMappings.Add("Podloga3", "Podloga3")
            tableMapping.ColumnMappings.Add("Podloga4", "Podloga4")
            tableMapping.ColumnMappings.Add("Podloga5", "Podloga5")
            tableMapping.ColumnMappings.Add("Podloga6", "Podloga6")
            tableMapping.ColumnMappings.Add("Podloga7", "Podloga7")
            tableMapping.ColumnMappings.Add("Podloga8", "Podloga8")
            tableMapping.ColumnMappings.Add("Podloga9", "Podloga9")
            tableMapping.ColumnMappings.Add("Podloga10", "Podloga10")
            tableMapping.ColumnMappings.Add("Podloga11", "Podloga11")
            tableMapping.ColumnMappings.Add("Podloga12", "Podloga12")
            tableMapping.ColumnMappings.Add("Podloga13", "Podloga13")
            tableMapping.ColumnMappings.Add("Podloga14", "Podloga14")
            tableMapping.ColumnMappings.Add("Podloga15", "Podloga15")
            tableMapping.ColumnMappings.Add("Podloga16", "Podloga16")
            tableMapping.ColumnMappings.Add("Podloga17", "Podloga17")
            tableMapping.ColumnMappings.Add("Podloga18", "Podloga18")
            tableMapping.ColumnMappings.Add("Podloga19", "Podloga19")
            tableMapping.ColumnMappings.Add("Podloga20", "Podloga20")
            tableMapping.ColumnMappings.Add("Podloga21", "Podloga21")
            tableMapping.ColumnMappings.Add("Podloga22", "Podloga22")
            tableMapping.ColumnMappings.Add("Podloga23", "Podloga23")
            tableMapping.ColumnMappings.Add("Podloga24", "Podloga24")
            tableMapping.ColumnMappings.Add("Podloga25", "Podloga25")
            tableMapping.ColumnMappings.Add("Podloga26", "Podloga26")
            tableMapping.ColumnMappings.Add("Opis", "Opis")
            tableMapping.ColumnMappings.Add("Brojponude", "Brojponude")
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
            Me._commandCollection(0).CommandText = "SELECT Osnovnipodaci.ID, Osnovnipodaci.Brojprojekta, Partneri.Naziv, Vrsteobjekt" & _
                "a.Vrstaobjekta, Osnovnipodaci.Brojugovora, Osnovnipodaci.Vrijednostugovora, Osno" & _
                "vnipodaci.Vrijednostinvesticije, Primljenepodloge.Podloga, Primljenepodloge.Podl" & _
                "oga2, Primljenepodloge.Podloga3, Primljenepodloge.Podloga4, Primljenepodloge.Pod" & _
                "loga5, Primljenepodloge.Podloga6, Primljenepodloge.Podloga7, Primljenepodloge.Po" & _
                "dloga8, Primljenepodloge.Podloga9, Primljenepodloge.Podloga10, Primljenepodloge." & _
                "Podloga11, Primljenepodloge.Podloga12, Primljenepodloge.Podloga13, Primljenepodl" & _
                "oge.Podloga14, Primljenepodloge.Podloga15, Primljenepodloge.Podloga16, Primljene" & _
                "podloge.Podloga17, Primljenepodloge.Podloga18, Primljenepodloge.Podloga19, Priml" & _
                "jenepodloge.Podloga20, Primljenepodloge.Podloga21, Primljenepodloge.Podloga22, P" & _
                "rimljenepodloge.Podloga23, Primljenepodloge.Podloga24, Primljenepodloge.Podloga2" & _
                "5, Primljenepodloge.Podloga26, Osnovnipodaci.Opis, Osnovnipodaci.Brojponude FROM" & _
                " ((Osnovnipodaci LEFT JOIN Partneri ON Osnovnipodaci.Investitor = Partneri.ID) L" & _
                "EFT JOIN Vrsteobjekta ON Osnovnipodaci.Tipobjekta = Vrsteobjekta.ID) LEFT JOIN P" & _
                "rimljenepodloge ON Osnovnipodaci.ID = Primljenepodloge.ProjektID WHERE (Osnovnip" & _
                "odaci.ID = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByIDprojekta(ByVal dataTable As DB2DataSet.opciqueryDataTable, ByVal ID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (ID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ID.Value,Integer)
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
