Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class osnovnidatagridRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez5Null()
            Me(Me.tableosnovnidatagrid.Rez5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez6Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Rez6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez6Null()
            Me(Me.tableosnovnidatagrid.Rez6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez7Null() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.Rez7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez7Null()
            Me(Me.tableosnovnidatagrid.Rez7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableosnovnidatagrid.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableosnovnidatagrid.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaprojektaNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.VrstaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaprojektaNull()
            Me(Me.tableosnovnidatagrid.VrstaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaobjektaNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.VrstaobjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaobjektaNull()
            Me(Me.tableosnovnidatagrid.VrstaobjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tableosnovnidatagrid.PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodNull()
            Me(Me.tableosnovnidatagrid.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dokumentacijaRow
        Inherits Global.System.Data.DataRow
        
        Private tabledokumentacija As dokumentacijaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledokumentacija = CType(Me.Table,dokumentacijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabledokumentacija.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabledokumentacija.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledokumentacija.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'dokumentacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledokumentacija.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property path() As String
            Get
                Try 
                    Return CType(Me(Me.tabledokumentacija.pathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'path' in table 'dokumentacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledokumentacija.pathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tabledokumentacija.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'dokumentacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledokumentacija.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_dokumentacija")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_dokumentacija"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tabledokumentacija.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tabledokumentacija.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspathNull() As Boolean
            Return Me.IsNull(Me.tabledokumentacija.pathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpathNull()
            Me(Me.tabledokumentacija.pathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsopisNull() As Boolean
            Return Me.IsNull(Me.tabledokumentacija.opisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetopisNull()
            Me(Me.tabledokumentacija.opisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kontaktosobeRow
        Inherits Global.System.Data.DataRow
        
        Private tablekontaktosobe As kontaktosobeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekontaktosobe = CType(Me.Table,kontaktosobeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablekontaktosobe.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablekontaktosobe.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idpartnera() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.idpartneraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idpartnera' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.idpartneraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mob() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.MobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mob' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.MobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zaduzenje() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.ZaduzenjeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zaduzenje' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.ZaduzenjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablekontaktosobe.AdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresa' in table 'kontaktosobe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekontaktosobe.AdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartneriRow() As PartneriRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Partneri_kontaktosobe")),PartneriRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Partneri_kontaktosobe"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidpartneraNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.idpartneraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidpartneraNull()
            Me(Me.tablekontaktosobe.idpartneraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tablekontaktosobe.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablekontaktosobe.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.MobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobNull()
            Me(Me.tablekontaktosobe.MobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tablekontaktosobe.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tablekontaktosobe.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZaduzenjeNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.ZaduzenjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZaduzenjeNull()
            Me(Me.tablekontaktosobe.ZaduzenjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresaNull() As Boolean
            Return Me.IsNull(Me.tablekontaktosobe.AdresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresaNull()
            Me(Me.tablekontaktosobe.AdresaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class djelatnicinaprojektuRow
        Inherits Global.System.Data.DataRow
        
        Private tabledjelatnicinaprojektu As djelatnicinaprojektuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledjelatnicinaprojektu = CType(Me.Table,djelatnicinaprojektuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabledjelatnicinaprojektu.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property djelatnika() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.djelatnikaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'djelatnika' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.djelatnikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property brojsati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.brojsatiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brojsati' in table 'djelatnicinaprojektu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.brojsatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vrijednostsata() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.vrijednostsataColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vrijednostsata' in table 'djelatnicinaprojektu' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.vrijednostsataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ukupnodjelatnik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledjelatnicinaprojektu.ukupnodjelatnikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ukupnodjelatnik' in table 'djelatnicinaprojektu' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledjelatnicinaprojektu.ukupnodjelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_djelatnicinaprojektu")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_djelatnicinaprojektu"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tabledjelatnicinaprojektu.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdjelatnikaNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.djelatnikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdjelatnikaNull()
            Me(Me.tabledjelatnicinaprojektu.djelatnikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrojsatiNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.brojsatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrojsatiNull()
            Me(Me.tabledjelatnicinaprojektu.brojsatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvrijednostsataNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.vrijednostsataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvrijednostsataNull()
            Me(Me.tabledjelatnicinaprojektu.vrijednostsataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsukupnodjelatnikNull() As Boolean
            Return Me.IsNull(Me.tabledjelatnicinaprojektu.ukupnodjelatnikColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetukupnodjelatnikNull()
            Me(Me.tabledjelatnicinaprojektu.ukupnodjelatnikColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class trosdjel2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletrosdjel2 As trosdjel2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletrosdjel2 = CType(Me.Table,trosdjel2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletrosdjel2.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletrosdjel2.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrosdjel2.idprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idprojekta' in table 'trosdjel2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrosdjel2.idprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletrosdjel2.datumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datum' in table 'trosdjel2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrosdjel2.datumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sati() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrosdjel2.satiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sati' in table 'trosdjel2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrosdjel2.satiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property djelatnik() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletrosdjel2.djelatnikColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'djelatnik' in table 'trosdjel2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrosdjel2.djelatnikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property opis() As String
            Get
                Try 
                    Return CType(Me(Me.tabletrosdjel2.opisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'opis' in table 'trosdjel2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletrosdjel2.opisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_trosdjel2")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_trosdjel2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidprojektaNull() As Boolean
            Return Me.IsNull(Me.tabletrosdjel2.idprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidprojektaNull()
            Me(Me.tabletrosdjel2.idprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatumNull() As Boolean
            Return Me.IsNull(Me.tabletrosdjel2.datumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatumNull()
            Me(Me.tabletrosdjel2.datumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssatiNull() As Boolean
            Return Me.IsNull(Me.tabletrosdjel2.satiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsatiNull()
            Me(Me.tabletrosdjel2.satiColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
