Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class opciqueryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojponude() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.BrojponudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojponude' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.BrojponudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableopciquery.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tableopciquery.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableopciquery.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaobjektaNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.VrstaobjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaobjektaNull()
            Me(Me.tableopciquery.VrstaobjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojugovoraNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.BrojugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojugovoraNull()
            Me(Me.tableopciquery.BrojugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostugovoraNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.VrijednostugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostugovoraNull()
            Me(Me.tableopciquery.VrijednostugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostinvesticijeNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.VrijednostinvesticijeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostinvesticijeNull()
            Me(Me.tableopciquery.VrijednostinvesticijeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodlogaNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.PodlogaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodlogaNull()
            Me(Me.tableopciquery.PodlogaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga2Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga2Null()
            Me(Me.tableopciquery.Podloga2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga3Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga3Null()
            Me(Me.tableopciquery.Podloga3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga4Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga4Null()
            Me(Me.tableopciquery.Podloga4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga5Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga5Null()
            Me(Me.tableopciquery.Podloga5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga6Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga6Null()
            Me(Me.tableopciquery.Podloga6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga7Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga7Null()
            Me(Me.tableopciquery.Podloga7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga8Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga8Null()
            Me(Me.tableopciquery.Podloga8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga9Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga9Null()
            Me(Me.tableopciquery.Podloga9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga10Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga10Null()
            Me(Me.tableopciquery.Podloga10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga11Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga11Null()
            Me(Me.tableopciquery.Podloga11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga12Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga12Null()
            Me(Me.tableopciquery.Podloga12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga13Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga13Null()
            Me(Me.tableopciquery.Podloga13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga14Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga14Null()
            Me(Me.tableopciquery.Podloga14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga15Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga15Null()
            Me(Me.tableopciquery.Podloga15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga16Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga16Null()
            Me(Me.tableopciquery.Podloga16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga17Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga17Null()
            Me(Me.tableopciquery.Podloga17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga18Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga18Null()
            Me(Me.tableopciquery.Podloga18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga19Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga19Null()
            Me(Me.tableopciquery.Podloga19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga20Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga20Null()
            Me(Me.tableopciquery.Podloga20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga21Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga21Null()
            Me(Me.tableopciquery.Podloga21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga22Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga22Null()
            Me(Me.tableopciquery.Podloga22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga23Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga23Null()
            Me(Me.tableopciquery.Podloga23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga24Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga24Null()
            Me(Me.tableopciquery.Podloga24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga25Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga25Null()
            Me(Me.tableopciquery.Podloga25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga26Null() As Boolean
            Return Me.IsNull(Me.tableopciquery.Podloga26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga26Null()
            Me(Me.tableopciquery.Podloga26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpisNull()
            Me(Me.tableopciquery.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojponudeNull() As Boolean
            Return Me.IsNull(Me.tableopciquery.BrojponudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojponudeNull()
            Me(Me.tableopciquery.BrojponudeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class verbazeRow
        Inherits Global.System.Data.DataRow
        
        Private tableverbaze As verbazeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableverbaze = CType(Me.Table,verbazeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableverbaze.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableverbaze.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field1() As String
            Get
                Try 
                    Return CType(Me(Me.tableverbaze.Field1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field1' in table 'verbaze' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableverbaze.Field1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField1Null() As Boolean
            Return Me.IsNull(Me.tableverbaze.Field1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField1Null()
            Me(Me.tableverbaze.Field1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class brisanjeradovaRow
        Inherits Global.System.Data.DataRow
        
        Private tablebrisanjeradova As brisanjeradovaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablebrisanjeradova = CType(Me.Table,brisanjeradovaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.satiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sati' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.satiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablebrisanjeradova.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'brisanjeradova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablebrisanjeradova.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablebrisanjeradova.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tablebrisanjeradova.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tablebrisanjeradova.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssatiNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.satiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsatiNull()
            Me(Me.tablebrisanjeradova.satiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tablebrisanjeradova.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tablebrisanjeradova.opisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tablebrisanjeradova.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tablebrisanjeradova.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class korisniciRow
        Inherits Global.System.Data.DataRow
        
        Private tablekorisnici As korisniciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekorisnici = CType(Me.Table,korisniciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablekorisnici.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablekorisnici.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Login() As String
            Get
                Try 
                    Return CType(Me(Me.tablekorisnici.LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login' in table 'korisnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekorisnici.LoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tablekorisnici.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'password' in table 'korisnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekorisnici.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoginNull() As Boolean
            Return Me.IsNull(Me.tablekorisnici.LoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoginNull()
            Me(Me.tablekorisnici.LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspasswordNull() As Boolean
            Return Me.IsNull(Me.tablekorisnici.passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpasswordNull()
            Me(Me.tablekorisnici.passwordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cijelalistaRow
        Inherits Global.System.Data.DataRow
        
        Private tablecijelalista As cijelalistaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecijelalista = CType(Me.Table,cijelalistaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.BrojprojektaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
