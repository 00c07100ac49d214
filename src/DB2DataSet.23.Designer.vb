Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class korisniciDataTable
        Inherits Global.System.Data.TypedTableBase(Of korisniciRow)
        
        Public Event korisniciRowChanged As korisniciRowChangeEventHandler
        
        Public Event korisniciRowDeleting As korisniciRowChangeEventHandler
        
        Public Event korisniciRowDeleted As korisniciRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddkorisniciRow(ByVal row As korisniciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddkorisniciRow(ByVal Login As String, ByVal password As String) As korisniciRow
            Dim rowkorisniciRow As korisniciRow = CType(Me.NewRow,korisniciRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Login, password}
            rowkorisniciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowkorisniciRow)
            Return rowkorisniciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As korisniciRow
            Return CType(Me.Rows.Find(New Object() {ID}),korisniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As korisniciDataTable = CType(MyBase.Clone,korisniciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New korisniciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnpassword = MyBase.Columns("password")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnpassword = New Global.System.Data.DataColumn("password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnLogin.MaxLength = 255
            Me.columnpassword.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewkorisniciRow() As korisniciRow
            Return CType(Me.NewRow,korisniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New korisniciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(korisniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.korisniciRowChangedEvent) Is Nothing) Then
                RaiseEvent korisniciRowChanged(Me, New korisniciRowChangeEvent(CType(e.Row,korisniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.korisniciRowChangingEvent) Is Nothing) Then
                RaiseEvent korisniciRowChanging(Me, New korisniciRowChangeEvent(CType(e.Row,korisniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.korisniciRowDeletedEvent) Is Nothing) Then
                RaiseEvent korisniciRowDeleted(Me, New korisniciRowChangeEvent(CType(e.Row,korisniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.korisniciRowDeletingEvent) Is Nothing) Then
                RaiseEvent korisniciRowDeleting(Me, New korisniciRowChangeEvent(CType(e.Row,korisniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovekorisniciRow(ByVal row As korisniciRow)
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
            attribute2.FixedValue = "korisniciDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class cijelalistaDataTable
        Inherits Global.System.Data.TypedTableBase(Of cijelalistaRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBrojprojekta As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnVrstaprojekta As Global.System.Data.DataColumn
        
        Private columnPeriod As Global.System.Data.DataColumn
        
        Private columnZOP As Global.System.Data.DataColumn
        
        Private columnBrojugovora As Global.System.Data.DataColumn
        
        Private columnIdejniugovor As Global.System.Data.DataColumn
        
        Private columnGlavniugovor As Global.System.Data.DataColumn
        
        Private columnIzvedbeniugovor As Global.System.Data.DataColumn
        
        Private columnVrijednostugovora As Global.System.Data.DataColumn
        
        Private columnBrojponude As Global.System.Data.DataColumn
        
        Private columnCijenagradnje As Global.System.Data.DataColumn
        
        Private columnPovrsina As Global.System.Data.DataColumn
        
        Private columnVrijednostinvesticije As Global.System.Data.DataColumn
        
        Private columnPostotak As Global.System.Data.DataColumn
        
        Private columnCijenapom2 As Global.System.Data.DataColumn
        
        Private columnOpis As Global.System.Data.DataColumn
        
        Private columnIsplativost As Global.System.Data.DataColumn
        
        Private columntroskovaprojekta As Global.System.Data.DataColumn
        
        Private columntroskovadjelatnika As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStruka As Global.System.Data.DataColumn
        
        Private columnUkupnoplaceno As Global.System.Data.DataColumn
        
        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn
        
        Private columnRazlika As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cijelalista"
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
        Public ReadOnly Property BrojprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrstaprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrojugovoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojugovora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdejniugovorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdejniugovor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlavniugovorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlavniugovor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IzvedbeniugovorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvedbeniugovor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrijednostugovoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrijednostugovora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrojponudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojponude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CijenagradnjeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCijenagradnje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PovrsinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPovrsina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrijednostinvesticijeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrijednostinvesticije
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostotakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostotak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cijenapom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCijenapom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsplativostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsplativost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property troskovaprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntroskovaprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property troskovadjelatnikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntroskovadjelatnika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStruka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupnoplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FakturiranoneplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturiranoneplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RazlikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazlika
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cijelalistaRow
            Get
                Return CType(Me.Rows(index),cijelalistaRow)
            End Get
        End Property
        
        Public Event cijelalistaRowChanging As cijelalistaRowChangeEventHandler
        
        Public Event cijelalistaRowChanged As cijelalistaRowChangeEventHandler
        
        Public Event cijelalistaRowDeleting As cijelalistaRowChangeEventHandler
        
        Public Event cijelalistaRowDeleted As cijelalistaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcijelalistaRow(ByVal row As cijelalistaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcijelalistaRow( _
                    ByVal Brojprojekta As String,  _
                    ByVal Naziv As String,  _
                    ByVal Vrstaprojekta As String,  _
                    ByVal Period As String,  _
                    ByVal ZOP As String,  _
                    ByVal Brojugovora As String,  _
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
                    ByVal troskovaprojekta As Decimal,  _
                    ByVal troskovadjelatnika As Decimal,  _
                    ByVal Status As String,  _
                    ByVal Struka As Integer,  _
                    ByVal Ukupnoplaceno As Decimal,  _
                    ByVal Fakturiranoneplaceno As Decimal,  _
                    ByVal Razlika As Decimal) As cijelalistaRow
            Dim rowcijelalistaRow As cijelalistaRow = CType(Me.NewRow,cijelalistaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Brojprojekta, Naziv, Vrstaprojekta, Period, ZOP, Brojugovora, Idejniugovor, Glavniugovor, Izvedbeniugovor, Vrijednostugovora, Brojponude, Cijenagradnje, Povrsina, Vrijednostinvesticije, Postotak, Cijenapom2, Opis, Isplativost, troskovaprojekta, troskovadjelatnika, Status, Struka, Ukupnoplaceno, Fakturiranoneplaceno, Razlika}
            rowcijelalistaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcijelalistaRow)
            Return rowcijelalistaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cijelalistaDataTable = CType(MyBase.Clone,cijelalistaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cijelalistaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBrojprojekta = MyBase.Columns("Brojprojekta")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnVrstaprojekta = MyBase.Columns("Vrstaprojekta")
            Me.columnPeriod = MyBase.Columns("Period")
            Me.columnZOP = MyBase.Columns("ZOP")
            Me.columnBrojugovora = MyBase.Columns("Brojugovora")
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
            Me.columntroskovaprojekta = MyBase.Columns("troskovaprojekta")
            Me.columntroskovadjelatnika = MyBase.Columns("troskovadjelatnika")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnStruka = MyBase.Columns("Struka")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnRazlika = MyBase.Columns("Razlika")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBrojprojekta = New Global.System.Data.DataColumn("Brojprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojprojekta)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnVrstaprojekta = New Global.System.Data.DataColumn("Vrstaprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaprojekta)
            Me.columnPeriod = New Global.System.Data.DataColumn("Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod)
            Me.columnZOP = New Global.System.Data.DataColumn("ZOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOP)
            Me.columnBrojugovora = New Global.System.Data.DataColumn("Brojugovora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojugovora)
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
            Me.columntroskovaprojekta = New Global.System.Data.DataColumn("troskovaprojekta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntroskovaprojekta)
            Me.columntroskovadjelatnika = New Global.System.Data.DataColumn("troskovadjelatnika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntroskovadjelatnika)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnStruka = New Global.System.Data.DataColumn("Struka", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStruka)
            Me.columnUkupnoplaceno = New Global.System.Data.DataColumn("Ukupnoplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnoplaceno)
            Me.columnFakturiranoneplaceno = New Global.System.Data.DataColumn("Fakturiranoneplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturiranoneplaceno)
            Me.columnRazlika = New Global.System.Data.DataColumn("Razlika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazlika)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnBrojprojekta.MaxLength = 50
            Me.columnNaziv.MaxLength = 50
            Me.columnVrstaprojekta.MaxLength = 50
            Me.columnPeriod.MaxLength = 50
            Me.columnZOP.MaxLength = 50
            Me.columnBrojugovora.MaxLength = 50
            Me.columnBrojponude.MaxLength = 50
            Me.columnOpis.MaxLength = 255
            Me.columnStatus.MaxLength = 50
        End Sub
        
    End Class
    
End Class
