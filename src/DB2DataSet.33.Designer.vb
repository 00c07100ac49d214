Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class finrealizacijaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnopl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.UkupnoplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnopl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.UkupnoplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IsplativostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.UG_UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_Ukupno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.UG_UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IdejniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejni' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IdejniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.GlavniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavni' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.GlavniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IzvedbeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeni' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IzvedbeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tablefinrealizacija.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrukaNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.StrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrukaNull()
            Me(Me.tablefinrealizacija.StrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tablefinrealizacija.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tablefinrealizacija.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tablefinrealizacija.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazlikaNull()
            Me(Me.tablefinrealizacija.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTroskovidjelatnika_UkupnoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTroskovidjelatnika_UkupnoNull()
            Me(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTroskoviprojekta_UkupnoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTroskoviprojekta_UkupnoNull()
            Me(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredujamplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.PredujamplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredujamplacenoNull()
            Me(Me.tablefinrealizacija.PredujamplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IdejniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniplNull()
            Me(Me.tablefinrealizacija.IdejniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.GlavniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniplNull()
            Me(Me.tablefinrealizacija.GlavniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IzvedbeniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniplNull()
            Me(Me.tablefinrealizacija.IzvedbeniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.UkupnoplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplNull()
            Me(Me.tablefinrealizacija.UkupnoplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tablefinrealizacija.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsplativostNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IsplativostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsplativostNull()
            Me(Me.tablefinrealizacija.IsplativostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_UkupnoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.UG_UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_UkupnoNull()
            Me(Me.tablefinrealizacija.UG_UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IdejniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniNull()
            Me(Me.tablefinrealizacija.IdejniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.GlavniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniNull()
            Me(Me.tablefinrealizacija.GlavniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IzvedbeniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniNull()
            Me(Me.tablefinrealizacija.IzvedbeniColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class reportugovorRow
        Inherits Global.System.Data.DataRow
        
        Private tablereportugovor As reportugovorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablereportugovor = CType(Me.Table,reportugovorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predujam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.PredujamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predujam' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.PredujamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predujamplaceno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.PredujamplacenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predujamplaceno' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.PredujamplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.IdejniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejni' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.IdejniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.IdejniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejnipl' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.IdejniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.GlavniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavni' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.GlavniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.GlavniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavnipl' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.GlavniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.IzvedbeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeni' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.IzvedbeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbenipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.IzvedbeniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbenipl' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.IzvedbeniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupno' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnopl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.UkupnoplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnopl' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.UkupnoplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportugovor.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'reportugovor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportugovor.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablereportugovor.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tablereportugovor.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredujamNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.PredujamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredujamNull()
            Me(Me.tablereportugovor.PredujamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredujamplacenoNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.PredujamplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredujamplacenoNull()
            Me(Me.tablereportugovor.PredujamplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.IdejniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniNull()
            Me(Me.tablereportugovor.IdejniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniplNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.IdejniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniplNull()
            Me(Me.tablereportugovor.IdejniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.GlavniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniNull()
            Me(Me.tablereportugovor.GlavniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniplNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.GlavniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniplNull()
            Me(Me.tablereportugovor.GlavniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.IzvedbeniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniNull()
            Me(Me.tablereportugovor.IzvedbeniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniplNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.IzvedbeniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniplNull()
            Me(Me.tablereportugovor.IzvedbeniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoNull()
            Me(Me.tablereportugovor.UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.UkupnoplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplNull()
            Me(Me.tablereportugovor.UkupnoplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tablereportugovor.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tablereportugovor.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class reportfinancijeRow
        Inherits Global.System.Data.DataRow
        
        Private tablereportfinancije As reportfinancijeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablereportfinancije = CType(Me.Table,reportfinancijeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos1' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
