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
    Partial Public Class opcireportTableAdapter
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
            tableMapping.DataSetTable = "opcireport"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Brojprojekta", "Brojprojekta")
            tableMapping.ColumnMappings.Add("Investitor", "Investitor")
            tableMapping.ColumnMappings.Add("Vrstaprojekta", "Vrstaprojekta")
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
            tableMapping.ColumnMappings.Add("Podloga27", "Podloga27")
            tableMapping.ColumnMappings.Add("Podloga28", "Podloga28")
            tableMapping.ColumnMappings.Add("Podloga29", "Podloga29")
            tableMapping.ColumnMappings.Add("Podloga30", "Podloga30")
            tableMapping.ColumnMappings.Add("Tipobjekta", "Tipobjekta")
            tableMapping.ColumnMappings.Add("Period", "Period")
            tableMapping.ColumnMappings.Add("ZOP", "ZOP")
            tableMapping.ColumnMappings.Add("Brojugovora", "Brojugovora")
            tableMapping.ColumnMappings.Add("Statusugovora", "Statusugovora")
            tableMapping.ColumnMappings.Add("Idejniugovor", "Idejniugovor")
            tableMapping.ColumnMappings.Add("Glavniugovor", "Glavniugovor")
            tableMapping.ColumnMappings.Add("Izvedbeniugovor", "Izvedbeniugovor")
            tableMapping.ColumnMappings.Add("Vrijednostugovora", "Vrijednostugovora")
            tableMapping.ColumnMappings.Add("Brojponude", "Brojponude")
            tableMapping.ColumnMappings.Add("Cijenagradnje", "Cijenagradnje")
            tableMapping.ColumnMappings.Add("Povrsina", "Povrsina")
            tableMapping.ColumnMappings.Add("Vrijednostinvesticije", "Vrijednostinvesticije")
            tableMapping.ColumnMappings.Add("Postotak", "Postotak")
            tableMapping.ColumnMappings.Add("Cijenapom2", "Cijenapom2")
            tableMapping.ColumnMappings.Add("Opis", "Opis")
            tableMapping.ColumnMappings.Add("Isplativost", "Isplativost")
            tableMapping.ColumnMappings.Add("Naziv", "Naziv")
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
            Me._commandCollection(0).CommandText = "SELECT Osnovnipodaci.ID, Osnovnipodaci.Brojprojekta, Osnovnipodaci.Investitor, O" & _
                "snovnipodaci.Vrstaprojekta, Primljenepodloge.Podloga, Primljenepodloge.Podloga2," & _
                " Primljenepodloge.Podloga3, Primljenepodloge.Podloga4, Primljenepodloge.Podloga5" & _
                ", Primljenepodloge.Podloga6, Primljenepodloge.Podloga7, Primljenepodloge.Podloga" & _
                "8, Primljenepodloge.Podloga9, Primljenepodloge.Podloga10, Primljenepodloge.Podlo" & _
                "ga11, Primljenepodloge.Podloga12, Primljenepodloge.Podloga13, Primljenepodloge.P" & _
                "odloga14, Primljenepodloge.Podloga15, Primljenepodloge.Podloga16, Primljenepodlo" & _
                "ge.Podloga17, Primljenepodloge.Podloga18, Primljenepodloge.Podloga19, Primljenep" & _
                "odloge.Podloga20, Primljenepodloge.Podloga21, Primljenepodloge.Podloga22, Primlj" & _
                "enepodloge.Podloga23, Primljenepodloge.Podloga24, Primljenepodloge.Podloga25, Pr" & _
                "imljenepodloge.Podloga26, Primljenepodloge.Podloga27, Primljenepodloge.Podloga28" & _
                ", Primljenepodloge.Podloga29, Primljenepodloge.Podloga30, Osnovnipodaci.Tipobjek" & _
                "ta, Osnovnipodaci.Period, Osnovnipodaci.ZOP, Osnovnipodaci.Brojugovora, Osnovnip" & _
                "odaci.Statusugovora, Osnovnipodaci.Idejniugovor, Osnovnipodaci.Glavniugovor, Osn" & _
                "ovnipodaci.Izvedbeniugovor, Osnovnipodaci.Vrijednostugovora, Osnovnipodaci.Brojp" & _
                "onude, Osnovnipodaci.Cijenagradnje, Osnovnipodaci.Povrsina, Osnovnipodaci.Vrijed" & _
                "nostinvesticije, Osnovnipodaci.Postotak, Osnovnipodaci.Cijenapom2, Osnovnipodaci" & _
                ".Opis, Osnovnipodaci.Isplativost, Partneri.Naziv FROM (Osnovnipodaci LEFT JOIN P" & _
                "rimljenepodloge ON Osnovnipodaci.ID = Primljenepodloge.ProjektID) LEFT JOIN Part" & _
                "neri ON Osnovnipodaci.Investitor = Partneri.ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DB2DataSet.opcireportDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
