Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OsnovnipodaciDataTable
        Inherits Global.System.Data.TypedTableBase(Of OsnovnipodaciRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OsnovnipodaciRow
            Get
                Return CType(Me.Rows(index),OsnovnipodaciRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOsnovnipodaciRow(ByVal row As OsnovnipodaciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOsnovnipodaciRow( _
                    ByVal Brojprojekta As String,  _
                    ByVal Investitor As Integer,  _
                    ByVal Vrstaprojekta As Integer,  _
                    ByVal Tipobjekta As Integer,  _
                    ByVal Period As Integer,  _
                    ByVal ZOP As String,  _
                    ByVal Brojugovora As String,  _
                    ByVal Statusugovora As Integer,  _
                    ByVal Idejniugovor As Decimal,  _
                    ByVal Glavniugovor As Decimal,  _
                    ByVal Izvedbeniugovor As Decimal,  _
                    ByVal Vrijednostugovora As Decimal,  _
                    ByVal Brojponude As String,  _
                    ByVal Cijenagradnje As Decimal,  _
                    ByVal Povrsina As Decimal,  _
                    ByVal Vrijednostinvesticije As Decimal,  _
                    ByVal Postotak As Decimal,  _
                    ByVal Cijenapom2 As Decimal,  _
                    ByVal Opis As String,  _
                    ByVal Isplativost As Decimal,  _
                    ByVal Rez2 As String,  _
                    ByVal Rez3 As String,  _
                    ByVal Rez4 As String,  _
                    ByVal Rez5 As String,  _
                    ByVal Rez6 As String,  _
                    ByVal Rez7 As String,  _
                    ByVal troskovaprojekta As Decimal,  _
                    ByVal troskovadjelatnika As Decimal) As OsnovnipodaciRow
            Dim rowOsnovnipodaciRow As OsnovnipodaciRow = CType(Me.NewRow,OsnovnipodaciRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Brojprojekta, Investitor, Vrstaprojekta, Tipobjekta, Period, ZOP, Brojugovora, Statusugovora, Idejniugovor, Glavniugovor, Izvedbeniugovor, Vrijednostugovora, Brojponude, Cijenagradnje, Povrsina, Vrijednostinvesticije, Postotak, Cijenapom2, Opis, Isplativost, Rez2, Rez3, Rez4, Rez5, Rez6, Rez7, troskovaprojekta, troskovadjelatnika}
            rowOsnovnipodaciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOsnovnipodaciRow)
            Return rowOsnovnipodaciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As OsnovnipodaciRow
            Return CType(Me.Rows.Find(New Object() {ID}),OsnovnipodaciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OsnovnipodaciDataTable = CType(MyBase.Clone,OsnovnipodaciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OsnovnipodaciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBrojprojekta = MyBase.Columns("Brojprojekta")
            Me.columnInvestitor = MyBase.Columns("Investitor")
            Me.columnVrstaprojekta = MyBase.Columns("Vrstaprojekta")
            Me.columnTipobjekta = MyBase.Columns("Tipobjekta")
            Me.columnPeriod = MyBase.Columns("Period")
            Me.columnZOP = MyBase.Columns("ZOP")
            Me.columnBrojugovora = MyBase.Columns("Brojugovora")
            Me.columnStatusugovora = MyBase.Columns("Statusugovora")
            Me.columnIdejniugovor = MyBase.Columns("Idejniugovor")
            Me.columnGlavniugovor = MyBase.Columns("Glavniugovor")
            Me.columnIzvedbeniugovor = MyBase.Columns("Izvedbeniugovor")
            Me.columnVrijednostugovora = MyBase.Columns("Vrijednostugovora")
            Me.columnBrojponude = MyBase.Columns("Brojponude")
            Me.columnCijenagradnje = MyBase.Columns("Cijenagradnje")
            Me.columnPovrsina = MyBase.Columns("Povrsina")
            Me.columnVrijednostinvesticije = MyBase.Columns("Vrijednostinvesticije")
            Me.columnPostotak = MyBase.Columns("Postotak")
            Me.columnCijenapom2 = MyBase.Columns("Cijenapom2")
            Me.columnOpis = MyBase.Columns("Opis")
            Me.columnIsplativost = MyBase.Columns("Isplativost")
            Me.columnRez2 = MyBase.Columns("Rez2")
            Me.columnRez3 = MyBase.Columns("Rez3")
            Me.columnRez4 = MyBase.Columns("Rez4")
            Me.columnRez5 = MyBase.Columns("Rez5")
            Me.columnRez6 = MyBase.Columns("Rez6")
            Me.columnRez7 = MyBase.Columns("Rez7")
            Me.columntroskovaprojekta = MyBase.Columns("troskovaprojekta")
            Me.columntroskovadjelatnika = MyBase.Columns("troskovadjelatnika")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBrojprojekta = New Global.System.Data.DataColumn("Brojprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojprojekta)
            Me.columnInvestitor = New Global.System.Data.DataColumn("Investitor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestitor)
            Me.columnVrstaprojekta = New Global.System.Data.DataColumn("Vrstaprojekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaprojekta)
            Me.columnTipobjekta = New Global.System.Data.DataColumn("Tipobjekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipobjekta)
            Me.columnPeriod = New Global.System.Data.DataColumn("Period", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod)
            Me.columnZOP = New Global.System.Data.DataColumn("ZOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOP)
            Me.columnBrojugovora = New Global.System.Data.DataColumn("Brojugovora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojugovora)
            Me.columnStatusugovora = New Global.System.Data.DataColumn("Statusugovora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusugovora)
            Me.columnIdejniugovor = New Global.System.Data.DataColumn("Idejniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejniugovor)
            Me.columnGlavniugovor = New Global.System.Data.DataColumn("Glavniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavniugovor)
            Me.columnIzvedbeniugovor = New Global.System.Data.DataColumn("Izvedbeniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvedbeniugovor)
            Me.columnVrijednostugovora = New Global.System.Data.DataColumn("Vrijednostugovora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrijednostugovora)
            Me.columnBrojponude = New Global.System.Data.DataColumn("Brojponude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojponude)
            Me.columnCijenagradnje = New Global.System.Data.DataColumn("Cijenagradnje", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCijenagradnje)
            Me.columnPovrsina = New Global.System.Data.DataColumn("Povrsina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPovrsina)
            Me.columnVrijednostinvesticije = New Global.System.Data.DataColumn("Vrijednostinvesticije", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrijednostinvesticije)
            Me.columnPostotak = New Global.System.Data.DataColumn("Postotak", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostotak)
            Me.columnCijenapom2 = New Global.System.Data.DataColumn("Cijenapom2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCijenapom2)
            Me.columnOpis = New Global.System.Data.DataColumn("Opis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpis)
            Me.columnIsplativost = New Global.System.Data.DataColumn("Isplativost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsplativost)
            Me.columnRez2 = New Global.System.Data.DataColumn("Rez2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez2)
            Me.columnRez3 = New Global.System.Data.DataColumn("Rez3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez3)
            Me.columnRez4 = New Global.System.Data.DataColumn("Rez4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez4)
            Me.columnRez5 = New Global.System.Data.DataColumn("Rez5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez5)
            Me.columnRez6 = New Global.System.Data.DataColumn("Rez6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez6)
            Me.columnRez7 = New Global.System.Data.DataColumn("Rez7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez7)
            Me.columntroskovaprojekta = New Global.System.Data.DataColumn("troskovaprojekta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntroskovaprojekta)
            Me.columntroskovadjelatnika = New Global.System.Data.DataColumn("troskovadjelatnika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntroskovadjelatnika)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnBrojprojekta.MaxLength = 50
            Me.columnZOP.MaxLength = 50
            Me.columnBrojugovora.MaxLength = 50
            Me.columnBrojponude.MaxLength = 50
            Me.columnOpis.MaxLength = 255
            Me.columnRez2.MaxLength = 50
            Me.columnRez3.MaxLength = 50
            Me.columnRez4.MaxLength = 50
            Me.columnRez5.MaxLength = 50
            Me.columnRez6.MaxLength = 50
            Me.columnRez7.MaxLength = 50
            Me.columntroskovaprojekta.DefaultValue = CType(0,Decimal)
            Me.columntroskovadjelatnika.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOsnovnipodaciRow() As OsnovnipodaciRow
            Return CType(Me.NewRow,OsnovnipodaciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OsnovnipodaciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OsnovnipodaciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OsnovnipodaciRowChangedEvent) Is Nothing) Then
                RaiseEvent OsnovnipodaciRowChanged(Me, New OsnovnipodaciRowChangeEvent(CType(e.Row,OsnovnipodaciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OsnovnipodaciRowChangingEvent) Is Nothing) Then
                RaiseEvent OsnovnipodaciRowChanging(Me, New OsnovnipodaciRowChangeEvent(CType(e.Row,OsnovnipodaciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OsnovnipodaciRowDeletedEvent) Is Nothing) Then
                RaiseEvent OsnovnipodaciRowDeleted(Me, New OsnovnipodaciRowChangeEvent(CType(e.Row,OsnovnipodaciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OsnovnipodaciRowDeletingEvent) Is Nothing) Then
                RaiseEvent OsnovnipodaciRowDeleting(Me, New OsnovnipodaciRowChangeEvent(CType(e.Row,OsnovnipodaciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOsnovnipodaciRow(ByVal row As OsnovnipodaciRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DB2DataSet = New DB2DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OsnovnipodaciDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PartneriDataTable
        Inherits Global.System.Data.TypedTableBase(Of PartneriRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnAdresa As Global.System.Data.DataColumn
        
        Private columnGrad As Global.System.Data.DataColumn
        
        Private columnŽupanija As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnmob As Global.System.Data.DataColumn
        
        Private columnKontaktosoba As Global.System.Data.DataColumn
        
        Private columnOIBMB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Partneri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GradColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ŽupanijaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnŽupanija
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KontaktosobaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKontaktosoba
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OIBMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOIBMB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PartneriRow
            Get
                Return CType(Me.Rows(index),PartneriRow)
            End Get
        End Property
        
        Public Event PartneriRowChanging As PartneriRowChangeEventHandler
        
        Public Event PartneriRowChanged As PartneriRowChangeEventHandler
        
        Public Event PartneriRowDeleting As PartneriRowChangeEventHandler
        
        Public Event PartneriRowDeleted As PartneriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPartneriRow(ByVal row As PartneriRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPartneriRow(ByVal Naziv As String, ByVal Adresa As String, ByVal Grad As String, ByVal Županija As String, ByVal Tel As String, ByVal Fax As String, ByVal email As String, ByVal mob As String, ByVal Kontaktosoba As String, ByVal OIBMB As String) As PartneriRow
            Dim rowPartneriRow As PartneriRow = CType(Me.NewRow,PartneriRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Naziv, Adresa, Grad, Županija, Tel, Fax, email, mob, Kontaktosoba, OIBMB}
            rowPartneriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPartneriRow)
            Return rowPartneriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As PartneriRow
            Return CType(Me.Rows.Find(New Object() {ID}),PartneriRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PartneriDataTable = CType(MyBase.Clone,PartneriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PartneriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnAdresa = MyBase.Columns("Adresa")
            Me.columnGrad = MyBase.Columns("Grad")
            Me.columnŽupanija = MyBase.Columns("Županija")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnemail = MyBase.Columns("email")
            Me.columnmob = MyBase.Columns("mob")
            Me.columnKontaktosoba = MyBase.Columns("Kontaktosoba")
            Me.columnOIBMB = MyBase.Columns("OIBMB")
        End Sub
        
    End Class
    
End Class
