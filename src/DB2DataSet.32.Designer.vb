Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UGRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUG.GlavniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavni' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.GlavniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUG.GlavniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavnipl' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.GlavniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUG.IzvedbeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeni' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.IzvedbeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbenipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUG.IzvedbeniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbenipl' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.IzvedbeniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUG.UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupno' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnopl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUG.UkupnoplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnopl' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.UkupnoplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableUG.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUG.Rez1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez1' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.Rez1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUG.Rez2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez2' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.Rez2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez3() As String
            Get
                Try 
                    Return CType(Me(Me.tableUG.Rez3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez3' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.Rez3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez4() As String
            Get
                Try 
                    Return CType(Me(Me.tableUG.Rez4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez4' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.Rez4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez5() As String
            Get
                Try 
                    Return CType(Me(Me.tableUG.Rez5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez5' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.Rez5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_UG")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_UG"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tableUG.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tableUG.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrukaNull() As Boolean
            Return Me.IsNull(Me.tableUG.StrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrukaNull()
            Me(Me.tableUG.StrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableUG.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableUG.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredujamNull() As Boolean
            Return Me.IsNull(Me.tableUG.PredujamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredujamNull()
            Me(Me.tableUG.PredujamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredujamplacenoNull() As Boolean
            Return Me.IsNull(Me.tableUG.PredujamplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredujamplacenoNull()
            Me(Me.tableUG.PredujamplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniNull() As Boolean
            Return Me.IsNull(Me.tableUG.IdejniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniNull()
            Me(Me.tableUG.IdejniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniplNull() As Boolean
            Return Me.IsNull(Me.tableUG.IdejniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniplNull()
            Me(Me.tableUG.IdejniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniNull() As Boolean
            Return Me.IsNull(Me.tableUG.GlavniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniNull()
            Me(Me.tableUG.GlavniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniplNull() As Boolean
            Return Me.IsNull(Me.tableUG.GlavniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniplNull()
            Me(Me.tableUG.GlavniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniNull() As Boolean
            Return Me.IsNull(Me.tableUG.IzvedbeniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniNull()
            Me(Me.tableUG.IzvedbeniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniplNull() As Boolean
            Return Me.IsNull(Me.tableUG.IzvedbeniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniplNull()
            Me(Me.tableUG.IzvedbeniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoNull() As Boolean
            Return Me.IsNull(Me.tableUG.UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoNull()
            Me(Me.tableUG.UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplNull() As Boolean
            Return Me.IsNull(Me.tableUG.UkupnoplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplNull()
            Me(Me.tableUG.UkupnoplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableUG.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableUG.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez1Null() As Boolean
            Return Me.IsNull(Me.tableUG.Rez1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez1Null()
            Me(Me.tableUG.Rez1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez2Null() As Boolean
            Return Me.IsNull(Me.tableUG.Rez2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez2Null()
            Me(Me.tableUG.Rez2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez3Null() As Boolean
            Return Me.IsNull(Me.tableUG.Rez3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez3Null()
            Me(Me.tableUG.Rez3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez4Null() As Boolean
            Return Me.IsNull(Me.tableUG.Rez4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez4Null()
            Me(Me.tableUG.Rez4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez5Null() As Boolean
            Return Me.IsNull(Me.tableUG.Rez5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez5Null()
            Me(Me.tableUG.Rez5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VrsteobjektaRow
        Inherits Global.System.Data.DataRow
        
        Private tableVrsteobjekta As VrsteobjektaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVrsteobjekta = CType(Me.Table,VrsteobjektaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableVrsteobjekta.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVrsteobjekta.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaobjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableVrsteobjekta.VrstaobjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaobjekta' in table 'Vrsteobjekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrsteobjekta.VrstaobjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaobjektaNull() As Boolean
            Return Me.IsNull(Me.tableVrsteobjekta.VrstaobjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaobjektaNull()
            Me(Me.tableVrsteobjekta.VrstaobjektaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VrsteprojektaRow
        Inherits Global.System.Data.DataRow
        
        Private tableVrsteprojekta As VrsteprojektaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVrsteprojekta = CType(Me.Table,VrsteprojektaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableVrsteprojekta.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVrsteprojekta.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableVrsteprojekta.VrstaprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaprojekta' in table 'Vrsteprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrsteprojekta.VrstaprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaprojektaNull() As Boolean
            Return Me.IsNull(Me.tableVrsteprojekta.VrstaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaprojektaNull()
            Me(Me.tableVrsteprojekta.VrstaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VrstetroskovaRow
        Inherits Global.System.Data.DataRow
        
        Private tableVrstetroskova As VrstetroskovaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVrstetroskova = CType(Me.Table,VrstetroskovaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableVrstetroskova.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVrstetroskova.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstetroskova() As String
            Get
                Try 
                    Return CType(Me(Me.tableVrstetroskova.VrstetroskovaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstetroskova' in table 'Vrstetroskova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVrstetroskova.VrstetroskovaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstetroskovaNull() As Boolean
            Return Me.IsNull(Me.tableVrstetroskova.VrstetroskovaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstetroskovaNull()
            Me(Me.tableVrstetroskova.VrstetroskovaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class finrealizacijaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefinrealizacija As finrealizacijaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefinrealizacija = CType(Me.Table,finrealizacijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Struka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.StrukaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Struka' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.StrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.NazivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Troskovidjelatnika_Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Troskovidjelatnika_Ukupno' in table 'finrealizacija' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Troskoviprojekta_Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Troskoviprojekta_Ukupno' in table 'finrealizacija' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predujamplaceno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.PredujamplacenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predujamplaceno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.PredujamplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IdejniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejnipl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IdejniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.GlavniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavnipl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.GlavniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbenipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IzvedbeniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbenipl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IzvedbeniplColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
