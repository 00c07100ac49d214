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
    Partial Public Class finreportpartnerTableAdapter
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
            tableMapping.DataSetTable = "finreportpartner"
            tableMapping.ColumnMappings.Add("Brojprojekta", "Brojprojekta")
            tableMapping.ColumnMappings.Add("ProjektID", "ProjektID")
            tableMapping.ColumnMappings.Add("Statusugovora", "Statusugovora")
            tableMapping.ColumnMappings.Add("Ukupnoplaceno", "Ukupnoplaceno")
            tableMapping.ColumnMappings.Add("Fakturiranoneplaceno", "Fakturiranoneplaceno")
            tableMapping.ColumnMappings.Add("Razlika", "Razlika")
            tableMapping.ColumnMappings.Add("Iznos1", "Iznos1")
            tableMapping.ColumnMappings.Add("Iznos2", "Iznos2")
            tableMapping.ColumnMappings.Add("Iznos3", "Iznos3")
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
            tableMapping.ColumnMappings.Add("Sit1", "Sit1")
            tableMapping.ColumnMappings.Add("Sit2", "Sit2")
            tableMapping.ColumnMappings.Add("Sit3", "Sit3")
            tableMapping.ColumnMappings.Add("Sit4", "Sit4")
            tableMapping.ColumnMappings.Add("Sit5", "Sit5")
            tableMapping.ColumnMappings.Add("Sit6", "Sit6")
            tableMapping.ColumnMappings.Add("Sit7", "Sit7")
            tableMapping.ColumnMappings.Add("Sit8", "Sit8")
            tableMapping.ColumnMappings.Add("Sit9", "Sit9")
            tableMapping.ColumnMappings.Add("Sit10", "Sit10")
            tableMapping.ColumnMappings.Add("Sit11", "Sit11")
            tableMapping.ColumnMappings.Add("Sit12", "Sit12")
            tableMapping.ColumnMappings.Add("Sit13", "Sit13")
            tableMapping.ColumnMappings.Add("Sit14", "Sit14")
            tableMapping.ColumnMappings.Add("Sit15", "Sit15")
            tableMapping.ColumnMappings.Add("Partneri_Naziv", "Partneri_Naziv")
            tableMapping.ColumnMappings.Add("Partneri_1_Naziv", "Partneri_1_Naziv")
            tableMapping.ColumnMappings.Add("Statusifinancija_Status", "Statusifinancija_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_1_Status", "Statusifinancija_1_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_2_Status", "Statusifinancija_2_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_3_Status", "Statusifinancija_3_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_4_Status", "Statusifinancija_4_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_5_Status", "Statusifinancija_5_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_6_Status", "Statusifinancija_6_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_7_Status", "Statusifinancija_7_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_8_Status", "Statusifinancija_8_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_9_Status", "Statusifinancija_9_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_10_Status", "Statusifinancija_10_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_11_Status", "Statusifinancija_11_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_12_Status", "Statusifinancija_12_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_13_Status", "Statusifinancija_13_Status")
            tableMapping.ColumnMappings.Add("Statusifinancija_14_Status", "Statusifinancija_14_Status")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Support.My.MySettings.Default.DB2ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Osnovnipodaci.Brojprojekta, FIN.ProjektID, Osnovnipodaci.Statusugovora, F" & _
                "IN.Ukupnoplaceno, FIN.Fakturiranoneplaceno, FIN.Razlika, FIN.Iznos1, FIN.Iznos2," & _
                " FIN.Iznos3, FIN.Iznos4, FIN.Iznos5, FIN.Iznos6, FIN.Iznos7, FIN.Iznos8, FIN.Izn" & _
                "os9, FIN.Iznos10, FIN.Iznos11, FIN.Iznos12, FIN.Iznos13, FIN.Iznos14, FIN.Iznos1" & _
                "5, FIN.Sit1, FIN.Sit2, FIN.Sit3, FIN.Sit4, FIN.Sit5, FIN.Sit6, FIN.Sit7, FIN.Sit" & _
                "8, FIN.Sit9, FIN.Sit10, FIN.Sit11, FIN.Sit12, FIN.Sit13, FIN.Sit14, FIN.Sit15, P" & _
                "artneri.Naziv AS Partneri_Naziv, Partneri_1.Naziv AS Partneri_1_Naziv, Statusifi" & _
                "nancija.Status AS Statusifinancija_Status, Statusifinancija_1.Status AS Statusif" & _
                "inancija_1_Status, Statusifinancija_2.Status AS Statusifinancija_2_Status, Statu" & _
                "sifinancija_3.Status AS Statusifinancija_3_Status, Statusifinancija_4.Status AS " & _
                "Statusifinancija_4_Status, Statusifinancija_5.Status AS Statusifinancija_5_Statu" & _
                "s, Statusifinancija_6.Status AS Statusifinancija_6_Status, Statusifinancija_7.St" & _
                "atus AS Statusifinancija_7_Status, Statusifinancija_8.Status AS Statusifinancija" & _
                "_8_Status, Statusifinancija_9.Status AS Statusifinancija_9_Status, Statusifinanc" & _
                "ija_10.Status AS Statusifinancija_10_Status, Statusifinancija_11.Status AS Statu" & _
                "sifinancija_11_Status, Statusifinancija_12.Status AS Statusifinancija_12_Status," & _
                " Statusifinancija_13.Status AS Statusifinancija_13_Status, Statusifinancija_14.S" & _
                "tatus AS Statusifinancija_14_Status FROM (((((((((((((((((FIN INNER JOIN Partner" & _
                "i ON FIN.Naziv = Partneri.ID) INNER JOIN Osnovnipodaci ON FIN.ProjektID = Osnovn" & _
                "ipodaci.ID) LEFT JOIN Partneri AS Partneri_1 ON Osnovnipodaci.Investitor = Partn" & _
                "eri_1.ID) LEFT JOIN Statusifinancija ON FIN.Status1 = Statusifinancija.ID) LEFT " & _
                "JOIN Statusifinancija AS Statusifinancija_1 ON FIN.Status2 = Statusifinancija_1." & _
                "ID) LEFT JOIN Statusifinancija AS Statusifinancija_2 ON FIN.Status3 = Statusifin" & _
                "ancija_2.ID) LEFT JOIN Statusifinancija AS Statusifinancija_3 ON FIN.Status4 = S" & _
                "tatusifinancija_3.ID) LEFT JOIN Statusifinancija AS Statusifinancija_4 ON FIN.St" & _
                "atus5 = Statusifinancija_4.ID) LEFT JOIN Statusifinancija AS Statusifinancija_5 " & _
                "ON FIN.Status6 = Statusifinancija_5.ID) LEFT JOIN Statusifinancija AS Statusifin" & _
                "ancija_6 ON FIN.Status7 = Statusifinancija_6.ID) LEFT JOIN Statusifinancija AS S" & _
                "tatusifinancija_7 ON FIN.Status8 = Statusifinancija_7.ID) LEFT JOIN Statusifinan" & _
                "cija AS Statusifinancija_8 ON FIN.Status9 = Statusifinancija_8.ID) LEFT JOIN Sta" & _
                "tusifinancija AS Statusifinancija_9 ON FIN.Status10 = Statusifinancija_9.ID) LEF" & _
                "T JOIN Statusifinancija AS Statusifinancija_10 ON FIN.Status11 = Statusifinancij" & _
                "a_10.ID) LEFT JOIN Statusifinancija AS Statusifinancija_11 ON FIN.Status12 = Sta" & _
                "tusifinancija_11.ID) LEFT JOIN Statusifinancija AS Statusifinancija_12 ON FIN.St" & _
                "atus13 = Statusifinancija_12.ID) LEFT JOIN Statusifinancija AS Statusifinancija_" & _
                "13 ON FIN.Status14 = Statusifinancija_13.ID) LEFT JOIN Statusifinancija AS Statu" & _
                "sifinancija_14 ON FIN.Status15 = Statusifinancija_14.ID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Osnovnipodaci.Brojprojekta, FIN.ProjektID, Osnovnipodaci.Statusugovora, F" & _
                "IN.Ukupnoplaceno, FIN.Fakturiranoneplaceno, FIN.Razlika, FIN.Iznos1, FIN.Iznos2," & _
                " FIN.Iznos3, FIN.Iznos4, FIN.Iznos5, FIN.Iznos6, FIN.Iznos7, FIN.Iznos8, FIN.Izn" & _
                "os9, FIN.Iznos10, FIN.Iznos11, FIN.Iznos12, FIN.Iznos13, FIN.Iznos14, FIN.Iznos1" & _
                "5, FIN.Sit1, FIN.Sit2, FIN.Sit3, FIN.Sit4, FIN.Sit5, FIN.Sit6, FIN.Sit7, FIN.Sit" & _
                "8, FIN.Sit9, FIN.Sit10, FIN.Sit11, FIN.Sit12, FIN.Sit13, FIN.Sit14, FIN.Sit15, P" & _
                "artneri.Naziv AS Partneri_Naziv, Partneri_1.Naziv AS Partneri_1_Naziv, Statusifi" & _
                "nancija.Status AS Statusifinancija_Status, Statusifinancija_1.Status AS Statusif" & _
                "inancija_1_Status, Statusifinancija_2.Status AS Statusifinancija_2_Status, Statu" & _
                "sifinancija_3.Status AS Statusifinancija_3_Status, Statusifinancija_4.Status AS " & _
                "Statusifinancija_4_Status, Statusifinancija_5.Status AS Statusifinancija_5_Statu" & _
                "s, Statusifinancija_6.Status AS Statusifinancija_6_Status, Statusifinancija_7.St" & _
                "atus AS Statusifinancija_7_Status, Statusifinancija_8.Status AS Statusifinancija" & _
                "_8_Status, Statusifinancija_9.Status AS Statusifinancija_9_Status, Statusifinanc" & _
                "ija_10.Status AS Statusifinancija_10_Status, Statusifinancija_11.Status AS Statu" & _
                "sifinancija_11_Status, Statusifinancija_12.Status AS Statusifinancija_12_Status," & _
                " Statusifinancija_13.Status AS Statusifinancija_13_Status, Statusifinancija_14.S" & _
                "tatus AS Statusifinancija_14_Status FROM (((((((((((((((((FIN INNER JOIN Partner" & _
                "i ON FIN.Naziv = Partneri.ID) INNER JOIN Osnovnipodaci ON FIN.ProjektID = Osnovn" & _
                "ipodaci.ID) LEFT JOIN Partneri AS Partneri_1 ON Osnovnipodaci.Investitor = Partn" & _
                "eri_1.ID) LEFT JOIN Statusifinancija ON FIN.Status1 = Statusifinancija.ID) LEFT " & _
                "JOIN Statusifinancija AS Statusifinancija_1 ON FIN.Status2 = Statusifinancija_1." & _
                "ID) LEFT JOIN Statusifinancija AS Statusifinancija_2 ON FIN.Status3 = Statusifin" & _
                "ancija_2.ID) LEFT JOIN Statusifinancija AS Statusifinancija_3 ON FIN.Status4 = S" & _
                "tatusifinancija_3.ID) LEFT JOIN Statusifinancija AS Statusifinancija_4 ON FIN.St" & _
                "atus5 = Statusifinancija_4.ID) LEFT JOIN Statusifinancija AS Statusifinancija_5 " & _
                "ON FIN.Status6 = Statusifinancija_5.ID) LEFT JOIN Statusifinancija AS Statusifin" & _
                "ancija_6 ON FIN.Status7 = Statusifinancija_6.ID) LEFT JOIN Statusifinancija AS S" & _
                "tatusifinancija_7 ON FIN.Status8 = Statusifinancija_7.ID) LEFT JOIN Statusifinan" & _
                "cija AS Statusifinancija_8 ON FIN.Status9 = Statusifinancija_8.ID) LEFT JOIN Sta" & _
                "tusifinancija AS Statusifinancija_9 ON FIN.Status10 = Statusifinancija_9.ID) LEF" & _
                "T JOIN Statusifinancija AS Statusifinancija_10 ON FIN.Status11 = Statusifinancij" & _
                "a_10.ID) LEFT JOIN Statusifinancija AS Statusifinancija_11 ON FIN.Status12 = Sta" & _
                "tusifinancija_11.ID) LEFT JOIN Statusifinancija AS Statusifinancija_12 ON FIN.St" & _
                "atus13 = Statusifinancija_12.ID) LEFT JOIN Statusifinancija AS Statusifinancija_" & _
                "13 ON FIN.Status14 = Statusifinancija_13.ID) LEFT JOIN Statusifinancija AS Statu" & _
                "sifinancija_14 ON FIN.Status15 = Statusifinancija_14.ID WHERE (Partneri.Naziv = " & _
                "?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Naziv", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Naziv", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT SUM(FIN.Ukupnoplaceno) AS Expr1 FROM FIN INNER JOIN Partneri ON FIN.Naziv" & _
                " = Partneri.ID WHERE (Partneri.Naziv = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Naziv", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Naziv", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT SUM(FIN.Fakturiranoneplaceno) AS Expr1 FROM FIN INNER JOIN Partneri ON FI" & _
                "N.Naziv = Partneri.ID WHERE (Partneri.Naziv = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Naziv", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Naziv", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT SUM(FIN.Razlika) AS Expr1 FROM FIN INNER JOIN Partneri ON FIN.Naziv = Par" & _
                "tneri.ID WHERE (Partneri.Naziv = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Naziv", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Naziv", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DB2DataSet.finreportpartnerDataTable) As Integer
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
        Public Overloads Overridable Function FillByNaziv(ByVal dataTable As DB2DataSet.finreportpartnerDataTable, ByVal Naziv As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Naziv Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Naziv,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ukupnoplaceno(ByVal Naziv As String) As Global.System.Nullable(Of Decimal)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (Naziv Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Naziv,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function fakturiranoneplaceno(ByVal Naziv As String) As Global.System.Nullable(Of Decimal)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            If (Naziv Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Naziv,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function razlika(ByVal Naziv As String) As Global.System.Nullable(Of Decimal)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(4)
            If (Naziv Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Naziv,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
    End Class
End Namespace
