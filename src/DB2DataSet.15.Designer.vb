Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class reportfinancijeDataTable
        Inherits Global.System.Data.TypedTableBase(Of reportfinancijeRow)
        
        Public Event reportfinancijeRowChanged As reportfinancijeRowChangeEventHandler
        
        Public Event reportfinancijeRowDeleting As reportfinancijeRowChangeEventHandler
        
        Public Event reportfinancijeRowDeleted As reportfinancijeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddreportfinancijeRow(ByVal row As reportfinancijeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddreportfinancijeRow(ByVal Naziv As String, ByVal Iznos1 As Decimal, ByVal Iznos2 As Decimal, ByVal Iznos3 As Decimal, ByVal Ukupnoplaceno As Decimal, ByVal Fakturiranoneplaceno As Decimal, ByVal Razlika As Decimal, ByVal Iznos4 As Decimal, ByVal Iznos5 As Decimal, ByVal Iznos6 As Decimal, ByVal Iznos7 As Decimal, ByVal Iznos8 As Decimal, ByVal Iznos9 As Decimal, ByVal Iznos10 As Decimal, ByVal Iznos11 As Decimal, ByVal Iznos12 As Decimal, ByVal Iznos13 As Decimal, ByVal Iznos14 As Decimal, ByVal Iznos15 As Decimal, ByVal Iznos16 As Decimal, ByVal Iznos17 As Decimal, ByVal Iznos18 As Decimal, ByVal Iznos19 As Decimal, ByVal Iznos20 As Decimal) As reportfinancijeRow
            Dim rowreportfinancijeRow As reportfinancijeRow = CType(Me.NewRow,reportfinancijeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Naziv, Iznos1, Iznos2, Iznos3, Ukupnoplaceno, Fakturiranoneplaceno, Razlika, Iznos4, Iznos5, Iznos6, Iznos7, Iznos8, Iznos9, Iznos10, Iznos11, Iznos12, Iznos13, Iznos14, Iznos15, Iznos16, Iznos17, Iznos18, Iznos19, Iznos20}
            rowreportfinancijeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowreportfinancijeRow)
            Return rowreportfinancijeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As reportfinancijeDataTable = CType(MyBase.Clone,reportfinancijeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New reportfinancijeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnIznos1 = MyBase.Columns("Iznos1")
            Me.columnIznos2 = MyBase.Columns("Iznos2")
            Me.columnIznos3 = MyBase.Columns("Iznos3")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnRazlika = MyBase.Columns("Razlika")
            Me.columnIznos4 = MyBase.Columns("Iznos4")
            Me.columnIznos5 = MyBase.Columns("Iznos5")
            Me.columnIznos6 = MyBase.Columns("Iznos6")
            Me.columnIznos7 = MyBase.Columns("Iznos7")
            Me.columnIznos8 = MyBase.Columns("Iznos8")
            Me.columnIznos9 = MyBase.Columns("Iznos9")
            Me.columnIznos10 = MyBase.Columns("Iznos10")
            Me.columnIznos11 = MyBase.Columns("Iznos11")
            Me.columnIznos12 = MyBase.Columns("Iznos12")
            Me.columnIznos13 = MyBase.Columns("Iznos13")
            Me.columnIznos14 = MyBase.Columns("Iznos14")
            Me.columnIznos15 = MyBase.Columns("Iznos15")
            Me.columnIznos16 = MyBase.Columns("Iznos16")
            Me.columnIznos17 = MyBase.Columns("Iznos17")
            Me.columnIznos18 = MyBase.Columns("Iznos18")
            Me.columnIznos19 = MyBase.Columns("Iznos19")
            Me.columnIznos20 = MyBase.Columns("Iznos20")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnIznos1 = New Global.System.Data.DataColumn("Iznos1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos1)
            Me.columnIznos2 = New Global.System.Data.DataColumn("Iznos2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos2)
            Me.columnIznos3 = New Global.System.Data.DataColumn("Iznos3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos3)
            Me.columnUkupnoplaceno = New Global.System.Data.DataColumn("Ukupnoplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnoplaceno)
            Me.columnFakturiranoneplaceno = New Global.System.Data.DataColumn("Fakturiranoneplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturiranoneplaceno)
            Me.columnRazlika = New Global.System.Data.DataColumn("Razlika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazlika)
            Me.columnIznos4 = New Global.System.Data.DataColumn("Iznos4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos4)
            Me.columnIznos5 = New Global.System.Data.DataColumn("Iznos5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos5)
            Me.columnIznos6 = New Global.System.Data.DataColumn("Iznos6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos6)
            Me.columnIznos7 = New Global.System.Data.DataColumn("Iznos7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos7)
            Me.columnIznos8 = New Global.System.Data.DataColumn("Iznos8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos8)
            Me.columnIznos9 = New Global.System.Data.DataColumn("Iznos9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos9)
            Me.columnIznos10 = New Global.System.Data.DataColumn("Iznos10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos10)
            Me.columnIznos11 = New Global.System.Data.DataColumn("Iznos11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos11)
            Me.columnIznos12 = New Global.System.Data.DataColumn("Iznos12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos12)
            Me.columnIznos13 = New Global.System.Data.DataColumn("Iznos13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos13)
            Me.columnIznos14 = New Global.System.Data.DataColumn("Iznos14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos14)
            Me.columnIznos15 = New Global.System.Data.DataColumn("Iznos15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos15)
            Me.columnIznos16 = New Global.System.Data.DataColumn("Iznos16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos16)
            Me.columnIznos17 = New Global.System.Data.DataColumn("Iznos17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos17)
            Me.columnIznos18 = New Global.System.Data.DataColumn("Iznos18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos18)
            Me.columnIznos19 = New Global.System.Data.DataColumn("Iznos19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos19)
            Me.columnIznos20 = New Global.System.Data.DataColumn("Iznos20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos20)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnNaziv.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewreportfinancijeRow() As reportfinancijeRow
            Return CType(Me.NewRow,reportfinancijeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reportfinancijeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reportfinancijeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent reportfinancijeRowChanged(Me, New reportfinancijeRowChangeEvent(CType(e.Row,reportfinancijeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent reportfinancijeRowChanging(Me, New reportfinancijeRowChangeEvent(CType(e.Row,reportfinancijeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent reportfinancijeRowDeleted(Me, New reportfinancijeRowChangeEvent(CType(e.Row,reportfinancijeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent reportfinancijeRowDeleting(Me, New reportfinancijeRowChangeEvent(CType(e.Row,reportfinancijeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovereportfinancijeRow(ByVal row As reportfinancijeRow)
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
            attribute2.FixedValue = "reportfinancijeDataTable"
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
    Partial Public Class opcireportDataTable
        Inherits Global.System.Data.TypedTableBase(Of opcireportRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBrojprojekta As Global.System.Data.DataColumn
        
        Private columnInvestitor As Global.System.Data.DataColumn
        
        Private columnVrstaprojekta As Global.System.Data.DataColumn
        
        Private columnPodloga As Global.System.Data.DataColumn
        
        Private columnPodloga2 As Global.System.Data.DataColumn
        
        Private columnPodloga3 As Global.System.Data.DataColumn
        
        Private columnPodloga4 As Global.System.Data.DataColumn
        
        Private columnPodloga5 As Global.System.Data.DataColumn
        
        Private columnPodloga6 As Global.System.Data.DataColumn
        
        Private columnPodloga7 As Global.System.Data.DataColumn
        
        Private columnPodloga8 As Global.System.Data.DataColumn
        
        Private columnPodloga9 As Global.System.Data.DataColumn
        
        Private columnPodloga10 As Global.System.Data.DataColumn
        
        Private columnPodloga11 As Global.System.Data.DataColumn
        
        Private columnPodloga12 As Global.System.Data.DataColumn
        
        Private columnPodloga13 As Global.System.Data.DataColumn
        
        Private columnPodloga14 As Global.System.Data.DataColumn
        
        Private columnPodloga15 As Global.System.Data.DataColumn
        
        Private columnPodloga16 As Global.System.Data.DataColumn
        
        Private columnPodloga17 As Global.System.Data.DataColumn
        
        Private columnPodloga18 As Global.System.Data.DataColumn
        
        Private columnPodloga19 As Global.System.Data.DataColumn
        
        Private columnPodloga20 As Global.System.Data.DataColumn
        
        Private columnPodloga21 As Global.System.Data.DataColumn
        
        Private columnPodloga22 As Global.System.Data.DataColumn
        
        Private columnPodloga23 As Global.System.Data.DataColumn
        
        Private columnPodloga24 As Global.System.Data.DataColumn
        
        Private columnPodloga25 As Global.System.Data.DataColumn
        
        Private columnPodloga26 As Global.System.Data.DataColumn
        
        Private columnPodloga27 As Global.System.Data.DataColumn
        
        Private columnPodloga28 As Global.System.Data.DataColumn
        
        Private columnPodloga29 As Global.System.Data.DataColumn
        
        Private columnPodloga30 As Global.System.Data.DataColumn
        
        Private columnTipobjekta As Global.System.Data.DataColumn
        
        Private columnPeriod As Global.System.Data.DataColumn
        
        Private columnZOP As Global.System.Data.DataColumn
        
        Private columnBrojugovora As Global.System.Data.DataColumn
        
        Private columnStatusugovora As Global.System.Data.DataColumn
        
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
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "opcireport"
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
        Public ReadOnly Property InvestitorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvestitor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrstaprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PodlogaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Podloga30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPodloga30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipobjektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipobjekta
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
        Public ReadOnly Property StatusugovoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusugovora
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
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As opcireportRow
            Get
                Return CType(Me.Rows(index),opcireportRow)
            End Get
        End Property
        
        Public Event opcireportRowChanging As opcireportRowChangeEventHandler
        
    End Class
    
End Class
