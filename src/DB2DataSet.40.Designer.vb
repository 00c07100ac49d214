Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class trosdjel2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdjelatnikNull() As Boolean
            Return Me.IsNull(Me.tabletrosdjel2.djelatnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdjelatnikNull()
            Me(Me.tabletrosdjel2.djelatnikColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tabletrosdjel2.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tabletrosdjel2.opisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dnevnikradapoidprojektaRow
        Inherits Global.System.Data.DataRow
        
        Private tablednevnikradapoidprojekta As dnevnikradapoidprojektaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablednevnikradapoidprojekta = CType(Me.Table,dnevnikradapoidprojektaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablednevnikradapoidprojekta.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'dnevnikradapoidprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablednevnikradapoidprojekta.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablednevnikradapoidprojekta.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'dnevnikradapoidprojekta' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablednevnikradapoidprojekta.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablednevnikradapoidprojekta.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'dnevnikradapoidprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablednevnikradapoidprojekta.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tablednevnikradapoidprojekta.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'dnevnikradapoidprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablednevnikradapoidprojekta.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablednevnikradapoidprojekta.satiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sati' in table 'dnevnikradapoidprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablednevnikradapoidprojekta.satiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tablednevnikradapoidprojekta.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'dnevnikradapoidprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablednevnikradapoidprojekta.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablednevnikradapoidprojekta.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablednevnikradapoidprojekta.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tablednevnikradapoidprojekta.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tablednevnikradapoidprojekta.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tablednevnikradapoidprojekta.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tablednevnikradapoidprojekta.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tablednevnikradapoidprojekta.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tablednevnikradapoidprojekta.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssatiNull() As Boolean
            Return Me.IsNull(Me.tablednevnikradapoidprojekta.satiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsatiNull()
            Me(Me.tablednevnikradapoidprojekta.satiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tablednevnikradapoidprojekta.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tablednevnikradapoidprojekta.opisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class opciqueryRow
        Inherits Global.System.Data.DataRow
        
        Private tableopciquery As opciqueryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableopciquery = CType(Me.Table,opciqueryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaobjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.VrstaobjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaobjekta' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.VrstaobjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojugovora() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.BrojugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostugovora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.VrijednostugovoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostugovora' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.VrijednostugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostinvesticije() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.VrijednostinvesticijeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostinvesticije' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.VrijednostinvesticijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.PodlogaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.PodlogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga2() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga2' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga3() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga3' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga4() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga4' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga5() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga5' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga6() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga6' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga7() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga7' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga8() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga8' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga9() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga9' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga10() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga10' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga11() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga11' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga12() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga12' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga13() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga13' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga14() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga14' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga15() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga15' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga16() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga16' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga17() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga17' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga18() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga18' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga19() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga19' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga20() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga20' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga21() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga21' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga22() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga22' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga23() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga23' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga24() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga24' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga25() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga25' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga26() As String
            Get
                Try 
                    Return CType(Me(Me.tableopciquery.Podloga26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga26' in table 'opciquery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopciquery.Podloga26Column) = value
            End Set
        End Property
        
    End Class
    
End Class
