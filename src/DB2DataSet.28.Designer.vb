Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OsnovnipodaciRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojugovoraNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.BrojugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojugovoraNull()
            Me(Me.tableOsnovnipodaci.BrojugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusugovoraNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.StatusugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusugovoraNull()
            Me(Me.tableOsnovnipodaci.StatusugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniugovorNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.IdejniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniugovorNull()
            Me(Me.tableOsnovnipodaci.IdejniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniugovorNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.GlavniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniugovorNull()
            Me(Me.tableOsnovnipodaci.GlavniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniugovorNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.IzvedbeniugovorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniugovorNull()
            Me(Me.tableOsnovnipodaci.IzvedbeniugovorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostugovoraNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.VrijednostugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostugovoraNull()
            Me(Me.tableOsnovnipodaci.VrijednostugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojponudeNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.BrojponudeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojponudeNull()
            Me(Me.tableOsnovnipodaci.BrojponudeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCijenagradnjeNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.CijenagradnjeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCijenagradnjeNull()
            Me(Me.tableOsnovnipodaci.CijenagradnjeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPovrsinaNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.PovrsinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPovrsinaNull()
            Me(Me.tableOsnovnipodaci.PovrsinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrijednostinvesticijeNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.VrijednostinvesticijeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrijednostinvesticijeNull()
            Me(Me.tableOsnovnipodaci.VrijednostinvesticijeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostotakNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.PostotakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostotakNull()
            Me(Me.tableOsnovnipodaci.PostotakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCijenapom2Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Cijenapom2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCijenapom2Null()
            Me(Me.tableOsnovnipodaci.Cijenapom2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpisNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.OpisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpisNull()
            Me(Me.tableOsnovnipodaci.OpisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsplativostNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.IsplativostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsplativostNull()
            Me(Me.tableOsnovnipodaci.IsplativostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez2Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Rez2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez2Null()
            Me(Me.tableOsnovnipodaci.Rez2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez3Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Rez3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez3Null()
            Me(Me.tableOsnovnipodaci.Rez3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez4Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Rez4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez4Null()
            Me(Me.tableOsnovnipodaci.Rez4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez5Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Rez5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez5Null()
            Me(Me.tableOsnovnipodaci.Rez5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez6Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Rez6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez6Null()
            Me(Me.tableOsnovnipodaci.Rez6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez7Null() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.Rez7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez7Null()
            Me(Me.tableOsnovnipodaci.Rez7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstroskovaprojektaNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.troskovaprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettroskovaprojektaNull()
            Me(Me.tableOsnovnipodaci.troskovaprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstroskovadjelatnikaNull() As Boolean
            Return Me.IsNull(Me.tableOsnovnipodaci.troskovadjelatnikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettroskovadjelatnikaNull()
            Me(Me.tableOsnovnipodaci.troskovadjelatnikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFINRows() As FINRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_FIN") Is Nothing) Then
                Return New FINRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_FIN")),FINRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPrimljenepodlogeRows() As PrimljenepodlogeRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_Primljenepodloge") Is Nothing) Then
                Return New PrimljenepodlogeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_Primljenepodloge")),PrimljenepodlogeRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTroskovidjelatnikaRows() As TroskovidjelatnikaRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_Troskovidjelatnika") Is Nothing) Then
                Return New TroskovidjelatnikaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_Troskovidjelatnika")),TroskovidjelatnikaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTroskoviprojektaRows() As TroskoviprojektaRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_Troskoviprojekta") Is Nothing) Then
                Return New TroskoviprojektaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_Troskoviprojekta")),TroskoviprojektaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetUGRows() As UGRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_UG") Is Nothing) Then
                Return New UGRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_UG")),UGRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetdokumentacijaRows() As dokumentacijaRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_dokumentacija") Is Nothing) Then
                Return New dokumentacijaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_dokumentacija")),dokumentacijaRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Gettrosdjel2Rows() As trosdjel2Row()
            If (Me.Table.ChildRelations("Osnovnipodaci_trosdjel2") Is Nothing) Then
                Return New trosdjel2Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_trosdjel2")),trosdjel2Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetdjelatnicinaprojektuRows() As djelatnicinaprojektuRow()
            If (Me.Table.ChildRelations("Osnovnipodaci_djelatnicinaprojektu") Is Nothing) Then
                Return New djelatnicinaprojektuRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Osnovnipodaci_djelatnicinaprojektu")),djelatnicinaprojektuRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PartneriRow
        Inherits Global.System.Data.DataRow
        
        Private tablePartneri As PartneriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePartneri = CType(Me.Table,PartneriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePartneri.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePartneri.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adresa() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.AdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adresa' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.AdresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Grad() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.GradColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grad' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.GradColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Županija() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.ŽupanijaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Županija' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.ŽupanijaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mob() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.mobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mob' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.mobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kontaktosoba() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.KontaktosobaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kontaktosoba' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.KontaktosobaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OIBMB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePartneri.OIBMBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OIBMB' in table 'Partneri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePartneri.OIBMBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tablePartneri.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresaNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.AdresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresaNull()
            Me(Me.tablePartneri.AdresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGradNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.GradColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGradNull()
            Me(Me.tablePartneri.GradColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsŽupanijaNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.ŽupanijaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetŽupanijaNull()
            Me(Me.tablePartneri.ŽupanijaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablePartneri.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tablePartneri.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tablePartneri.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.mobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobNull()
            Me(Me.tablePartneri.mobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKontaktosobaNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.KontaktosobaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKontaktosobaNull()
            Me(Me.tablePartneri.KontaktosobaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOIBMBNull() As Boolean
            Return Me.IsNull(Me.tablePartneri.OIBMBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOIBMBNull()
            Me(Me.tablePartneri.OIBMBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetkontaktosobeRows() As kontaktosobeRow()
            If (Me.Table.ChildRelations("Partneri_kontaktosobe") Is Nothing) Then
                Return New kontaktosobeRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Partneri_kontaktosobe")),kontaktosobeRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PeriodiRow
        Inherits Global.System.Data.DataRow
        
        Private tablePeriodi As PeriodiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePeriodi = CType(Me.Table,PeriodiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePeriodi.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePeriodi.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As String
            Get
                Try 
                    Return CType(Me(Me.tablePeriodi.PeriodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'Periodi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePeriodi.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPeriodNull() As Boolean
            Return Me.IsNull(Me.tablePeriodi.PeriodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPeriodNull()
            Me(Me.tablePeriodi.PeriodColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PrimljenepodlogeRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrimljenepodloge As PrimljenepodlogeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePrimljenepodloge = CType(Me.Table,PrimljenepodlogeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablePrimljenepodloge.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablePrimljenepodloge.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.PodlogaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.PodlogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga2' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga3' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
