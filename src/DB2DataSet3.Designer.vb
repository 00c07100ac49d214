Option Strict Off
Option Explicit On


Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class listaprojekataDataTable
        Inherits Global.System.Data.TypedTableBase(Of listaprojekataRow)
        
        Private columnBrojprojekta As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnVrstaobjekta As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnBrojugovora As Global.System.Data.DataColumn
        
        Private columnZOP As Global.System.Data.DataColumn
        
        Private columnPovrsina As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBrojprojekta = MyBase.Columns("Brojprojekta")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnVrstaobjekta = MyBase.Columns("Vrstaobjekta")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBrojugovora = MyBase.Columns("Brojugovora")
            Me.columnZOP = MyBase.Columns("ZOP")
            Me.columnPovrsina = MyBase.Columns("Povrsina")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBrojprojekta = New Global.System.Data.DataColumn("Brojprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojprojekta)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnVrstaobjekta = New Global.System.Data.DataColumn("Vrstaobjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaobjekta)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBrojugovora = New Global.System.Data.DataColumn("Brojugovora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojugovora)
            Me.columnZOP = New Global.System.Data.DataColumn("ZOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOP)
            Me.columnPovrsina = New Global.System.Data.DataColumn("Povrsina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPovrsina)
            Me.columnBrojprojekta.MaxLength = 50
            Me.columnNaziv.MaxLength = 50
            Me.columnVrstaobjekta.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnBrojugovora.MaxLength = 50
            Me.columnZOP.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewlistaprojekataRow() As listaprojekataRow
            Return CType(Me.NewRow,listaprojekataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New listaprojekataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(listaprojekataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.listaprojekataRowChangedEvent) Is Nothing) Then
                RaiseEvent listaprojekataRowChanged(Me, New listaprojekataRowChangeEvent(CType(e.Row,listaprojekataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.listaprojekataRowChangingEvent) Is Nothing) Then
                RaiseEvent listaprojekataRowChanging(Me, New listaprojekataRowChangeEvent(CType(e.Row,listaprojekataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.listaprojekataRowDeletedEvent) Is Nothing) Then
                RaiseEvent listaprojekataRowDeleted(Me, New listaprojekataRowChangeEvent(CType(e.Row,listaprojekataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.listaprojekataRowDeletingEvent) Is Nothing) Then
                RaiseEvent listaprojekataRowDeleting(Me, New listaprojekataRowChangeEvent(CType(e.Row,listaprojekataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovelistaprojekataRow(ByVal row As listaprojekataRow)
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
            attribute2.FixedValue = "listaprojekataDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class osnovnidatagridDataTable
        Inherits Global.System.Data.TypedTableBase(Of osnovnidatagridRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBrojprojekta As Global.System.Data.DataColumn
        
        Private columnZOP As Global.System.Data.DataColumn
        
        Private columnBrojugovora As Global.System.Data.DataColumn
        
        Private columnIdejniugovor As Global.System.Data.DataColumn
        
        Private columnGlavniugovor As Global.System.Data.DataColumn
        
        Private columnExpr1006 As Global.System.Data.DataColumn
        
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
        
        Private columnRez2 As Global.System.Data.DataColumn
        
        Private columnRez3 As Global.System.Data.DataColumn
        
        Private columnRez4 As Global.System.Data.DataColumn
        
        Private columnRez5 As Global.System.Data.DataColumn
        
        Private columnRez6 As Global.System.Data.DataColumn
        
        Private columnRez7 As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnVrstaprojekta As Global.System.Data.DataColumn
        
        Private columnVrstaobjekta As Global.System.Data.DataColumn
        
        Private columnPeriod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "osnovnidatagrid"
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
        Public ReadOnly Property Expr1006Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1006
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
        Public ReadOnly Property Rez2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrstaprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrstaobjektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaobjekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As osnovnidatagridRow
            Get
                Return CType(Me.Rows(index),osnovnidatagridRow)
            End Get
        End Property
        
        Public Event osnovnidatagridRowChanging As osnovnidatagridRowChangeEventHandler
        
        Public Event osnovnidatagridRowChanged As osnovnidatagridRowChangeEventHandler
        
        Public Event osnovnidatagridRowDeleting As osnovnidatagridRowChangeEventHandler
        
        Public Event osnovnidatagridRowDeleted As osnovnidatagridRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddosnovnidatagridRow(ByVal row As osnovnidatagridRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddosnovnidatagridRow(ByVal Brojprojekta As String, ByVal ZOP As String, ByVal Brojugovora As String, ByVal Idejniugovor As Decimal, ByVal Glavniugovor As Decimal, ByVal Expr1006 As Decimal, ByVal Izvedbeniugovor As Decimal, ByVal Vrijednostugovora As Decimal, ByVal Brojponude As String, ByVal Cijenagradnje As Decimal, ByVal Povrsina As Decimal, ByVal Vrijednostinvesticije As Decimal, ByVal Postotak As Decimal, ByVal Cijenapom2 As Decimal, ByVal Opis As String, ByVal Isplativost As Decimal, ByVal Rez2 As String, ByVal Rez3 As String, ByVal Rez4 As String, ByVal Rez5 As String, ByVal Rez6 As String, ByVal Rez7 As String, ByVal Naziv As String, ByVal Status As String, ByVal Vrstaprojekta As String, ByVal Vrstaobjekta As String, ByVal Period As String) As osnovnidatagridRow
            Dim rowosnovnidatagridRow As osnovnidatagridRow = CType(Me.NewRow,osnovnidatagridRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Brojprojekta, ZOP, Brojugovora, Idejniugovor, Glavniugovor, Expr1006, Izvedbeniugovor, Vrijednostugovora, Brojponude, Cijenagradnje, Povrsina, Vrijednostinvesticije, Postotak, Cijenapom2, Opis, Isplativost, Rez2, Rez3, Rez4, Rez5, Rez6, Rez7, Naziv, Status, Vrstaprojekta, Vrstaobjekta, Period}
            rowosnovnidatagridRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowosnovnidatagridRow)
            Return rowosnovnidatagridRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As osnovnidatagridDataTable = CType(MyBase.Clone,osnovnidatagridDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New osnovnidatagridDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBrojprojekta = MyBase.Columns("Brojprojekta")
            Me.columnZOP = MyBase.Columns("ZOP")
            Me.columnBrojugovora = MyBase.Columns("Brojugovora")
            Me.columnIdejniugovor = MyBase.Columns("Idejniugovor")
            Me.columnGlavniugovor = MyBase.Columns("Glavniugovor")
            Me.columnExpr1006 = MyBase.Columns("Expr1006")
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
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnVrstaprojekta = MyBase.Columns("Vrstaprojekta")
            Me.columnVrstaobjekta = MyBase.Columns("Vrstaobjekta")
            Me.columnPeriod = MyBase.Columns("Period")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBrojprojekta = New Global.System.Data.DataColumn("Brojprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojprojekta)
            Me.columnZOP = New Global.System.Data.DataColumn("ZOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOP)
            Me.columnBrojugovora = New Global.System.Data.DataColumn("Brojugovora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojugovora)
            Me.columnIdejniugovor = New Global.System.Data.DataColumn("Idejniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejniugovor)
            Me.columnGlavniugovor = New Global.System.Data.DataColumn("Glavniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavniugovor)
            Me.columnExpr1006 = New Global.System.Data.DataColumn("Expr1006", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1006)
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
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnVrstaprojekta = New Global.System.Data.DataColumn("Vrstaprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaprojekta)
            Me.columnVrstaobjekta = New Global.System.Data.DataColumn("Vrstaobjekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaobjekta)
            Me.columnPeriod = New Global.System.Data.DataColumn("Period", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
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
            Me.columnNaziv.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnVrstaprojekta.MaxLength = 50
            Me.columnVrstaobjekta.MaxLength = 50
            Me.columnPeriod.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewosnovnidatagridRow() As osnovnidatagridRow
            Return CType(Me.NewRow,osnovnidatagridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New osnovnidatagridRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(osnovnidatagridRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.osnovnidatagridRowChangedEvent) Is Nothing) Then
                RaiseEvent osnovnidatagridRowChanged(Me, New osnovnidatagridRowChangeEvent(CType(e.Row,osnovnidatagridRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
