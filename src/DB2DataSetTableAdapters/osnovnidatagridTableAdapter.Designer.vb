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
    Partial Public Class osnovnidatagridTableAdapter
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
            tableMapping.DataSetTable = "osnovnidatagrid"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Brojprojekta", "Brojprojekta")
            tableMapping.ColumnMappings.Add("ZOP", "ZOP")
            tableMapping.ColumnMappings.Add("Brojugovora", "Brojugovora")
            tableMapping.ColumnMappings.Add("Idejniugovor", "Idejniugovor")
            tableMapping.ColumnMappings.Add("Glavniugovor", "Glavniugovor")
            tableMapping.ColumnMappings.Add("Expr1006", "Expr1006")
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
            tableMapping.ColumnMappings.Add("Rez2", "Rez2")
            tableMapping.ColumnMappings.Add("Rez3", "Rez3")
            tableMapping.ColumnMappings.Add("Rez4", "Rez4")
            tableMapping.ColumnMappings.Add("Rez5", "Rez5")
            tableMapping.ColumnMappings.Add("Rez6", "Rez6")
            tableMapping.ColumnMappings.Add("Rez7", "Rez7")
            tableMapping.ColumnMappings.Add("Naziv", "Naziv")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Vrstaprojekta", "Vrstaprojekta")
            tableMapping.ColumnMappings.Add("Vrstaobjekta", "Vrstaobjekta")
            tableMapping.ColumnMappings.Add("Period", "Period")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Support.My.MySettings.Default.DB2ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Osnovnipodaci.ID, Osnovnipodaci.Brojprojekta, Osnovnipodaci.ZOP, Osnovnip" & _
                "odaci.Brojugovora, Osnovnipodaci.Idejniugovor, Osnovnipodaci.Glavniugovor, Osnov" & _
                "nipodaci.Idejniugovor + Osnovnipodaci.Glavniugovor AS Expr1006, Osnovnipodaci.Iz" & _
                "vedbeniugovor, Osnovnipodaci.Vrijednostugovora, Osnovnipodaci.Brojponude, Osnovn" & _
                "ipodaci.Cijenagradnje, Osnovnipodaci.Povrsina, Osnovnipodaci.Vrijednostinvestici" & _
                "je, Osnovnipodaci.Postotak, Osnovnipodaci.Cijenapom2, Osnovnipodaci.Opis, Osnovn" & _
                "ipodaci.Isplativost, Osnovnipodaci.Rez2, Osnovnipodaci.Rez3, Osnovnipodaci.Rez4," & _
                " Osnovnipodaci.Rez5, Osnovnipodaci.Rez6, Osnovnipodaci.Rez7, Partneri.Naziv, Sta" & _
                "tusiugovora.Status, Vrsteprojekta.Vrstaprojekta, Vrsteobjekta.Vrstaobjekta, Peri" & _
                "odi.Period FROM ((((Osnovnipodaci LEFT JOIN Partneri ON Osnovnipodaci.Investitor" & _
                " = Partneri.ID) LEFT JOIN Statusiugovora ON Osnovnipodaci.Statusugovora = Status" & _
                "iugovora.ID) LEFT JOIN Vrsteprojekta ON Osnovnipodaci.Vrstaprojekta = Vrsteproje" & _
                "kta.ID) LEFT JOIN Vrsteobjekta ON Osnovnipodaci.Tipobjekta = Vrsteobjekta.ID) LE" & _
                "FT JOIN Periodi ON Osnovnipodaci.Period = Periodi.ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Osnovnipodaci.ID, Osnovnipodaci.Brojprojekta, Osnovnipodaci.ZOP, Osnovnip" & _
                "odaci.Brojugovora, Osnovnipodaci.Idejniugovor, Osnovnipodaci.Glavniugovor, Osnov" & _
                "nipodaci.Idejniugovor + Osnovnipodaci.Glavniugovor AS Expr1006, Osnovnipodaci.Iz" & _
                "vedbeniugovor, Osnovnipodaci.Vrijednostugovora, Osnovnipodaci.Brojponude, Osnovn" & _
                "ipodaci.Cijenagradnje, Osnovnipodaci.Povrsina, Osnovnipodaci.Vrijednostinvestici" & _
                "je, Osnovnipodaci.Postotak, Osnovnipodaci.Cijenapom2, Osnovnipodaci.Opis, Osnovn" & _
                "ipodaci.Isplativost, Osnovnipodaci.Rez2, Osnovnipodaci.Rez3, Osnovnipodaci.Rez4," & _
                " Osnovnipodaci.Rez5, Osnovnipodaci.Rez6, Osnovnipodaci.Rez7, Partneri.Naziv, Sta" & _
                "tusiugovora.Status, Vrsteprojekta.Vrstaprojekta, Vrsteobjekta.Vrstaobjekta, Peri" & _
                "odi.Period FROM ((((Osnovnipodaci LEFT JOIN Partneri ON Osnovnipodaci.Investitor" & _
                " = Partneri.ID) LEFT JOIN Statusiugovora ON Osnovnipodaci.Statusugovora = Status" & _
                "iugovora.ID) LEFT JOIN Vrsteprojekta ON Osnovnipodaci.Vrstaprojekta = Vrsteproje" & _
                "kta.ID) LEFT JOIN Vrsteobjekta ON Osnovnipodaci.Tipobjekta = Vrsteobjekta.ID) LE" & _
                "FT JOIN Periodi ON Osnovnipodaci.Period = Periodi.ID WHERE (Osnovnipodaci.Status" & _
                "ugovora = 1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Osnovnipodaci.ID, Osnovnipodaci.Brojprojekta, Osnovnipodaci.ZOP, Osnovnip" & _
                "odaci.Brojugovora, Osnovnipodaci.Idejniugovor, Osnovnipodaci.Glavniugovor, Osnov" & _
                "nipodaci.Idejniugovor + Osnovnipodaci.Glavniugovor AS Expr1006, Osnovnipodaci.Iz" & _
                "vedbeniugovor, Osnovnipodaci.Vrijednostugovora, Osnovnipodaci.Brojponude, Osnovn" & _
                "ipodaci.Cijenagradnje, Osnovnipodaci.Povrsina, Osnovnipodaci.Vrijednostinvestici" & _
                "je, Osnovnipodaci.Postotak, Osnovnipodaci.Cijenapom2, Osnovnipodaci.Opis, Osnovn" & _
                "ipodaci.Isplativost, Osnovnipodaci.Rez2, Osnovnipodaci.Rez3, Osnovnipodaci.Rez4," & _
                " Osnovnipodaci.Rez5, Osnovnipodaci.Rez6, Osnovnipodaci.Rez7, Partneri.Naziv, Sta" & _
                "tusiugovora.Status, Vrsteprojekta.Vrstaprojekta, Vrsteobjekta.Vrstaobjekta, Peri" & _
                "odi.Period FROM ((((Osnovnipodaci LEFT JOIN Partneri ON Osnovnipodaci.Investitor" & _
                " = Partneri.ID) LEFT JOIN Statusiugovora ON Osnovnipodaci.Statusugovora = Status" & _
                "iugovora.ID) LEFT JOIN Vrsteprojekta ON Osnovnipodaci.Vrstaprojekta = Vrsteproje" & _
                "kta.ID) LEFT JOIN Vrsteobjekta ON Osnovnipodaci.Tipobjekta = Vrsteobjekta.ID) LE" & _
                "FT JOIN Periodi ON Osnovnipodaci.Period = Periodi.ID WHERE (Osnovnipodaci.ID IN " & _
                "(SELECT FIN.ProjektID FROM FIN WHERE (FIN.Fakturiranoneplaceno > 0)))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DB2DataSet.osnovnidatagridDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Samoaktivni(ByVal dataTable As DB2DataSet.osnovnidatagridDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function otvorenestavke(ByVal dataTable As DB2DataSet.osnovnidatagridDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
