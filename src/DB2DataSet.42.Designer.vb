Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cijelalistaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Vrstaprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.VrstaprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaprojekta' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.VrstaprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Period() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ZOP() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.ZOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOP' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.ZOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Brojugovora() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.BrojugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Idejniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.IdejniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejniugovor' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.IdejniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Glavniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.GlavniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavniugovor' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.GlavniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Izvedbeniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.IzvedbeniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeniugovor' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.IzvedbeniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Vrijednostugovora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.VrijednostugovoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostugovora' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.VrijednostugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Brojponude() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.BrojponudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojponude' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.BrojponudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cijenagradnje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.CijenagradnjeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenagradnje' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.CijenagradnjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Povrsina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.PovrsinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Povrsina' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.PovrsinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Vrijednostinvesticije() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.VrijednostinvesticijeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostinvesticije' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.VrijednostinvesticijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Postotak() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.PostotakColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postotak' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.PostotakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Cijenapom2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.Cijenapom2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenapom2' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.Cijenapom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.IsplativostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property troskovaprojekta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.troskovaprojektaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'troskovaprojekta' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.troskovaprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property troskovadjelatnika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.troskovadjelatnikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'troskovadjelatnika' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.troskovadjelatnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Struka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.StrukaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Struka' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.StrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecijelalista.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'cijelalista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecijelalista.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDNull()
            Me(Me.tablecijelalista.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBrojprojektaNull()
            Me(Me.tablecijelalista.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNazivNull()
            Me(Me.tablecijelalista.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVrstaprojektaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.VrstaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVrstaprojektaNull()
            Me(Me.tablecijelalista.VrstaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPeriodNull()
            Me(Me.tablecijelalista.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsZOPNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.ZOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetZOPNull()
            Me(Me.tablecijelalista.ZOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBrojugovoraNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.BrojugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBrojugovoraNull()
            Me(Me.tablecijelalista.BrojugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIdejniugovorNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.IdejniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIdejniugovorNull()
            Me(Me.tablecijelalista.IdejniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGlavniugovorNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.GlavniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGlavniugovorNull()
            Me(Me.tablecijelalista.GlavniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIzvedbeniugovorNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.IzvedbeniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIzvedbeniugovorNull()
            Me(Me.tablecijelalista.IzvedbeniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVrijednostugovoraNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.VrijednostugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVrijednostugovoraNull()
            Me(Me.tablecijelalista.VrijednostugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBrojponudeNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.BrojponudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBrojponudeNull()
            Me(Me.tablecijelalista.BrojponudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCijenagradnjeNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.CijenagradnjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCijenagradnjeNull()
            Me(Me.tablecijelalista.CijenagradnjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPovrsinaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.PovrsinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPovrsinaNull()
            Me(Me.tablecijelalista.PovrsinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsVrijednostinvesticijeNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.VrijednostinvesticijeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetVrijednostinvesticijeNull()
            Me(Me.tablecijelalista.VrijednostinvesticijeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPostotakNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.PostotakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPostotakNull()
            Me(Me.tablecijelalista.PostotakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCijenapom2Null() As Boolean
            Return Me.IsNull(Me.tablecijelalista.Cijenapom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCijenapom2Null()
            Me(Me.tablecijelalista.Cijenapom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOpisNull()
            Me(Me.tablecijelalista.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIsplativostNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.IsplativostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIsplativostNull()
            Me(Me.tablecijelalista.IsplativostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstroskovaprojektaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.troskovaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettroskovaprojektaNull()
            Me(Me.tablecijelalista.troskovaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IstroskovadjelatnikaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.troskovadjelatnikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SettroskovadjelatnikaNull()
            Me(Me.tablecijelalista.troskovadjelatnikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStatusNull()
            Me(Me.tablecijelalista.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsStrukaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.StrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetStrukaNull()
            Me(Me.tablecijelalista.StrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tablecijelalista.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tablecijelalista.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tablecijelalista.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRazlikaNull()
            Me(Me.tablecijelalista.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class DjelatniciRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DjelatniciRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As DjelatniciRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As DjelatniciRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class FINRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FINRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As FINRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As FINRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OsnovnipodaciRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OsnovnipodaciRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As OsnovnipodaciRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As OsnovnipodaciRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PartneriRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PartneriRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As PartneriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As PartneriRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
