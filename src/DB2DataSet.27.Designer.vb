Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez2Null()
            Me(Me.tableFIN.Rez2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez3Null()
            Me(Me.tableFIN.Rez3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez4Null()
            Me(Me.tableFIN.Rez4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez5Null()
            Me(Me.tableFIN.Rez5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez6Null()
            Me(Me.tableFIN.Rez6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav1Null()
            Me(Me.tableFIN.Obav1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav2Null()
            Me(Me.tableFIN.Obav2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav3Null()
            Me(Me.tableFIN.Obav3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav4Null()
            Me(Me.tableFIN.Obav4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav5Null()
            Me(Me.tableFIN.Obav5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav6Null()
            Me(Me.tableFIN.Obav6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav7Null()
            Me(Me.tableFIN.Obav7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav8Null()
            Me(Me.tableFIN.Obav8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav9Null()
            Me(Me.tableFIN.Obav9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav10Null()
            Me(Me.tableFIN.Obav10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav11Null()
            Me(Me.tableFIN.Obav11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav12Null()
            Me(Me.tableFIN.Obav12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav13Null()
            Me(Me.tableFIN.Obav13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav14Null()
            Me(Me.tableFIN.Obav14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObav15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Obav15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObav15Null()
            Me(Me.tableFIN.Obav15Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class OsnovnipodaciRow
        Inherits Global.System.Data.DataRow
        
        Private tableOsnovnipodaci As OsnovnipodaciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOsnovnipodaci = CType(Me.Table,OsnovnipodaciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOsnovnipodaci.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.BrojprojektaColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Investitor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.InvestitorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Investitor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.InvestitorColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.VrstaprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaprojekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.VrstaprojektaColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipobjekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.TipobjektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipobjekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.TipobjektaColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.PeriodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.PeriodColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.ZOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOP' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.ZOPColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojugovora() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.BrojugovoraColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusugovora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.StatusugovoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusugovora' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.StatusugovoraColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.IdejniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejniugovor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IdejniugovorColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.GlavniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavniugovor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.GlavniugovorColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.IzvedbeniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeniugovor' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IzvedbeniugovorColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostugovora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.VrijednostugovoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostugovora' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.VrijednostugovoraColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojponude() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.BrojponudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojponude' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.BrojponudeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenagradnje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.CijenagradnjeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenagradnje' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.CijenagradnjeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Povrsina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.PovrsinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Povrsina' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.PovrsinaColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostinvesticije() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.VrijednostinvesticijeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostinvesticije' in table 'Osnovnipodaci' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.VrijednostinvesticijeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postotak() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.PostotakColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postotak' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.PostotakColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenapom2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Cijenapom2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenapom2' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Cijenapom2Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.OpisColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.IsplativostColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez2' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez2Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez3() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez3' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez3Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez4() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez4' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez4Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez5() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez5' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez5Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez6() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez6' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez6Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez7() As String
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.Rez7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez7' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.Rez7Column) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property troskovaprojekta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.troskovaprojektaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'troskovaprojekta' in table 'Osnovnipodaci' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.troskovaprojektaColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property troskovadjelatnika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOsnovnipodaci.troskovadjelatnikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'troskovadjelatnika' in table 'Osnovnipodaci' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOsnovnipodaci.troskovadjelatnikaColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tableOsnovnipodaci.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvestitorNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.InvestitorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvestitorNull()
            Me(Me.tableOsnovnipodaci.InvestitorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaprojektaNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.VrstaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaprojektaNull()
            Me(Me.tableOsnovnipodaci.VrstaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipobjektaNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.TipobjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipobjektaNull()
            Me(Me.tableOsnovnipodaci.TipobjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodNull()
            Me(Me.tableOsnovnipodaci.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZOPNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.ZOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZOPNull()
            Me(Me.tableOsnovnipodaci.ZOPColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
