Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class listaprojekataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tablelistaprojekata.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojugovoraNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.BrojugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojugovoraNull()
            Me(Me.tablelistaprojekata.BrojugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZOPNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.ZOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZOPNull()
            Me(Me.tablelistaprojekata.ZOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPovrsinaNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.PovrsinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPovrsinaNull()
            Me(Me.tablelistaprojekata.PovrsinaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class osnovnidatagridRow
        Inherits Global.System.Data.DataRow
        
        Private tableosnovnidatagrid As osnovnidatagridDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableosnovnidatagrid = CType(Me.Table,osnovnidatagridDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.ZOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOP' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.ZOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojugovora() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.BrojugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.IdejniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejniugovor' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.IdejniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.GlavniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavniugovor' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.GlavniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1006() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Expr1006Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1006' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Expr1006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.IzvedbeniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeniugovor' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.IzvedbeniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostugovora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.VrijednostugovoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostugovora' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.VrijednostugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojponude() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.BrojponudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojponude' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.BrojponudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenagradnje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.CijenagradnjeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenagradnje' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.CijenagradnjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Povrsina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.PovrsinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Povrsina' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.PovrsinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostinvesticije() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.VrijednostinvesticijeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostinvesticije' in table 'osnovnidatagrid' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.VrijednostinvesticijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postotak() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.PostotakColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postotak' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.PostotakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenapom2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Cijenapom2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenapom2' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Cijenapom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.IsplativostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez2() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Rez2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez2' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Rez2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez3() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Rez3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez3' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Rez3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez4() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Rez4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez4' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Rez4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez5() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Rez5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez5' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Rez5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez6() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Rez6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez6' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Rez6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez7() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.Rez7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez7' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.Rez7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.VrstaprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaprojekta' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.VrstaprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaobjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.VrstaobjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaobjekta' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.VrstaobjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As String
            Get
                Try 
                    Return CType(Me(Me.tableosnovnidatagrid.PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'osnovnidatagrid' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableosnovnidatagrid.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableosnovnidatagrid.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tableosnovnidatagrid.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZOPNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.ZOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZOPNull()
            Me(Me.tableosnovnidatagrid.ZOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojugovoraNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.BrojugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojugovoraNull()
            Me(Me.tableosnovnidatagrid.BrojugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniugovorNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.IdejniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniugovorNull()
            Me(Me.tableosnovnidatagrid.IdejniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniugovorNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.GlavniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniugovorNull()
            Me(Me.tableosnovnidatagrid.GlavniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1006Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Expr1006Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1006Null()
            Me(Me.tableosnovnidatagrid.Expr1006Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniugovorNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.IzvedbeniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniugovorNull()
            Me(Me.tableosnovnidatagrid.IzvedbeniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostugovoraNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.VrijednostugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostugovoraNull()
            Me(Me.tableosnovnidatagrid.VrijednostugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojponudeNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.BrojponudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojponudeNull()
            Me(Me.tableosnovnidatagrid.BrojponudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCijenagradnjeNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.CijenagradnjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCijenagradnjeNull()
            Me(Me.tableosnovnidatagrid.CijenagradnjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPovrsinaNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.PovrsinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPovrsinaNull()
            Me(Me.tableosnovnidatagrid.PovrsinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostinvesticijeNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.VrijednostinvesticijeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostinvesticijeNull()
            Me(Me.tableosnovnidatagrid.VrijednostinvesticijeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostotakNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.PostotakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostotakNull()
            Me(Me.tableosnovnidatagrid.PostotakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCijenapom2Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Cijenapom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCijenapom2Null()
            Me(Me.tableosnovnidatagrid.Cijenapom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpisNull()
            Me(Me.tableosnovnidatagrid.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsplativostNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.IsplativostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsplativostNull()
            Me(Me.tableosnovnidatagrid.IsplativostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez2Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Rez2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez2Null()
            Me(Me.tableosnovnidatagrid.Rez2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez3Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Rez3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez3Null()
            Me(Me.tableosnovnidatagrid.Rez3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez4Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Rez4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez4Null()
            Me(Me.tableosnovnidatagrid.Rez4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez5Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Rez5Column)
        End Function
        
    End Class
    
End Class
