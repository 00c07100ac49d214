Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class opcireportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaprojektaNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.VrstaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaprojektaNull()
            Me(Me.tableopcireport.VrstaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodlogaNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.PodlogaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodlogaNull()
            Me(Me.tableopcireport.PodlogaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga2Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga2Null()
            Me(Me.tableopcireport.Podloga2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga3Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga3Null()
            Me(Me.tableopcireport.Podloga3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga4Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga4Null()
            Me(Me.tableopcireport.Podloga4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga5Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga5Null()
            Me(Me.tableopcireport.Podloga5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga6Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga6Null()
            Me(Me.tableopcireport.Podloga6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga7Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga7Null()
            Me(Me.tableopcireport.Podloga7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga8Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga8Null()
            Me(Me.tableopcireport.Podloga8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga9Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga9Null()
            Me(Me.tableopcireport.Podloga9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga10Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga10Null()
            Me(Me.tableopcireport.Podloga10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga11Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga11Null()
            Me(Me.tableopcireport.Podloga11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga12Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga12Null()
            Me(Me.tableopcireport.Podloga12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga13Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga13Null()
            Me(Me.tableopcireport.Podloga13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga14Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga14Null()
            Me(Me.tableopcireport.Podloga14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga15Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga15Null()
            Me(Me.tableopcireport.Podloga15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga16Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga16Null()
            Me(Me.tableopcireport.Podloga16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga17Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga17Null()
            Me(Me.tableopcireport.Podloga17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga18Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga18Null()
            Me(Me.tableopcireport.Podloga18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga19Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga19Null()
            Me(Me.tableopcireport.Podloga19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga20Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga20Null()
            Me(Me.tableopcireport.Podloga20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga21Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga21Null()
            Me(Me.tableopcireport.Podloga21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga22Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga22Null()
            Me(Me.tableopcireport.Podloga22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga23Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga23Null()
            Me(Me.tableopcireport.Podloga23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga24Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga24Null()
            Me(Me.tableopcireport.Podloga24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga25Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga25Null()
            Me(Me.tableopcireport.Podloga25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga26Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga26Null()
            Me(Me.tableopcireport.Podloga26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga27Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga27Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga27Null()
            Me(Me.tableopcireport.Podloga27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga28Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga28Null()
            Me(Me.tableopcireport.Podloga28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga29Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga29Null()
            Me(Me.tableopcireport.Podloga29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga30Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Podloga30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga30Null()
            Me(Me.tableopcireport.Podloga30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTipobjektaNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.TipobjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTipobjektaNull()
            Me(Me.tableopcireport.TipobjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodNull()
            Me(Me.tableopcireport.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZOPNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.ZOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZOPNull()
            Me(Me.tableopcireport.ZOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojugovoraNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.BrojugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojugovoraNull()
            Me(Me.tableopcireport.BrojugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusugovoraNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.StatusugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusugovoraNull()
            Me(Me.tableopcireport.StatusugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniugovorNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.IdejniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniugovorNull()
            Me(Me.tableopcireport.IdejniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniugovorNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.GlavniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniugovorNull()
            Me(Me.tableopcireport.GlavniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniugovorNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.IzvedbeniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniugovorNull()
            Me(Me.tableopcireport.IzvedbeniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostugovoraNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.VrijednostugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostugovoraNull()
            Me(Me.tableopcireport.VrijednostugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojponudeNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.BrojponudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojponudeNull()
            Me(Me.tableopcireport.BrojponudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCijenagradnjeNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.CijenagradnjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCijenagradnjeNull()
            Me(Me.tableopcireport.CijenagradnjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPovrsinaNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.PovrsinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPovrsinaNull()
            Me(Me.tableopcireport.PovrsinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostinvesticijeNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.VrijednostinvesticijeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostinvesticijeNull()
            Me(Me.tableopcireport.VrijednostinvesticijeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostotakNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.PostotakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostotakNull()
            Me(Me.tableopcireport.PostotakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCijenapom2Null() As Boolean
            Return Me.IsNull(Me.tableopcireport.Cijenapom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCijenapom2Null()
            Me(Me.tableopcireport.Cijenapom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpisNull()
            Me(Me.tableopcireport.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsplativostNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.IsplativostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsplativostNull()
            Me(Me.tableopcireport.IsplativostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableopcireport.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableopcireport.NazivColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class aplicRow
        Inherits Global.System.Data.DataRow
        
        Private tableaplic As aplicDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaplic = CType(Me.Table,aplicDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableaplic.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableaplic.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instbroj() As String
            Get
                Try 
                    Return CType(Me(Me.tableaplic.InstbrojColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instbroj' in table 'aplic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaplic.InstbrojColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Instkey() As String
            Get
                Try 
                    Return CType(Me(Me.tableaplic.InstkeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Instkey' in table 'aplic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaplic.InstkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableaplic.StatusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'aplic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaplic.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstbrojNull() As Boolean
            Return Me.IsNull(Me.tableaplic.InstbrojColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstbrojNull()
            Me(Me.tableaplic.InstbrojColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInstkeyNull() As Boolean
            Return Me.IsNull(Me.tableaplic.InstkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInstkeyNull()
            Me(Me.tableaplic.InstkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableaplic.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableaplic.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class finreportpartnerRow
        Inherits Global.System.Data.DataRow
        
        Private tablefinreportpartner As finreportpartnerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefinreportpartner = CType(Me.Table,finreportpartnerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusugovora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.StatusugovoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusugovora' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.StatusugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'finreportpartner' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos1' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos2' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
