Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class finrealizacijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of finrealizacijaRow)
        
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
            attribute2.FixedValue = "finrealizacijaDataTable"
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
    Public Class reportugovorDataTable
        Inherits Global.System.Data.TypedTableBase(Of reportugovorRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnPredujam As Global.System.Data.DataColumn

        Private columnPredujamplaceno As Global.System.Data.DataColumn

        Private columnIdejni As Global.System.Data.DataColumn

        Private columnIdejnipl As Global.System.Data.DataColumn

        Private columnGlavni As Global.System.Data.DataColumn

        Private columnGlavnipl As Global.System.Data.DataColumn

        Private columnIzvedbeni As Global.System.Data.DataColumn

        Private columnIzvedbenipl As Global.System.Data.DataColumn

        Private columnUkupno As Global.System.Data.DataColumn

        Private columnUkupnopl As Global.System.Data.DataColumn

        Private columnNapomena As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "reportugovor"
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
        Public ReadOnly Property PredujamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredujam
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PredujamplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredujamplaceno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdejniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdejni
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdejniplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdejnipl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlavniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlavni
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlavniplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlavnipl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IzvedbeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvedbeni
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IzvedbeniplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvedbenipl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupnopl
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NapomenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNapomena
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As reportugovorRow
            Get
                Return CType(Me.Rows(index),reportugovorRow)
            End Get
        End Property

        Public Event reportugovorRowChanging As reportugovorRowChangeEventHandler

        Public Event reportugovorRowChanged As reportugovorRowChangeEventHandler

        Public Event reportugovorRowDeleting As reportugovorRowChangeEventHandler

        Public Event reportugovorRowDeleted As reportugovorRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddreportugovorRow(ByVal row As reportugovorRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddreportugovorRow(ByVal Naziv As String, ByVal Predujam As Decimal, ByVal Predujamplaceno As Boolean, ByVal Idejni As Decimal, ByVal Idejnipl As Boolean, ByVal Glavni As Decimal, ByVal Glavnipl As Boolean, ByVal Izvedbeni As Decimal, ByVal Izvedbenipl As Boolean, ByVal Ukupno As Decimal, ByVal Ukupnopl As Boolean, ByVal Napomena As String) As reportugovorRow
            Dim rowreportugovorRow As reportugovorRow = CType(Me.NewRow,reportugovorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Naziv, Predujam, Predujamplaceno, Idejni, Idejnipl, Glavni, Glavnipl, Izvedbeni, Izvedbenipl, Ukupno, Ukupnopl, Napomena}
            rowreportugovorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowreportugovorRow)
            Return rowreportugovorRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As reportugovorDataTable = CType(MyBase.Clone,reportugovorDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New reportugovorDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnPredujam = MyBase.Columns("Predujam")
            Me.columnPredujamplaceno = MyBase.Columns("Predujamplaceno")
            Me.columnIdejni = MyBase.Columns("Idejni")
            Me.columnIdejnipl = MyBase.Columns("Idejnipl")
            Me.columnGlavni = MyBase.Columns("Glavni")
            Me.columnGlavnipl = MyBase.Columns("Glavnipl")
            Me.columnIzvedbeni = MyBase.Columns("Izvedbeni")
            Me.columnIzvedbenipl = MyBase.Columns("Izvedbenipl")
            Me.columnUkupno = MyBase.Columns("Ukupno")
            Me.columnUkupnopl = MyBase.Columns("Ukupnopl")
            Me.columnNapomena = MyBase.Columns("Napomena")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnPredujam = New Global.System.Data.DataColumn("Predujam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredujam)
            Me.columnPredujamplaceno = New Global.System.Data.DataColumn("Predujamplaceno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredujamplaceno)
            Me.columnIdejni = New Global.System.Data.DataColumn("Idejni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejni)
            Me.columnIdejnipl = New Global.System.Data.DataColumn("Idejnipl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejnipl)
            Me.columnGlavni = New Global.System.Data.DataColumn("Glavni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavni)
            Me.columnGlavnipl = New Global.System.Data.DataColumn("Glavnipl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavnipl)
            Me.columnIzvedbeni = New Global.System.Data.DataColumn("Izvedbeni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvedbeni)
            Me.columnIzvedbenipl = New Global.System.Data.DataColumn("Izvedbenipl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvedbenipl)
            Me.columnUkupno = New Global.System.Data.DataColumn("Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupno)
            Me.columnUkupnopl = New Global.System.Data.DataColumn("Ukupnopl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnopl)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnNaziv.MaxLength = 50
            Me.columnNapomena.MaxLength = 255
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewreportugovorRow() As reportugovorRow
            Return CType(Me.NewRow,reportugovorRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New reportugovorRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(reportugovorRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.reportugovorRowChangedEvent) Is Nothing) Then
                RaiseEvent reportugovorRowChanged(Me, New reportugovorRowChangeEvent(CType(e.Row,reportugovorRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.reportugovorRowChangingEvent) Is Nothing) Then
                RaiseEvent reportugovorRowChanging(Me, New reportugovorRowChangeEvent(CType(e.Row,reportugovorRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.reportugovorRowDeletedEvent) Is Nothing) Then
                RaiseEvent reportugovorRowDeleted(Me, New reportugovorRowChangeEvent(CType(e.Row,reportugovorRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.reportugovorRowDeletingEvent) Is Nothing) Then
                RaiseEvent reportugovorRowDeleting(Me, New reportugovorRowChangeEvent(CType(e.Row,reportugovorRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovereportugovorRow(ByVal row As reportugovorRow)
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
            attribute2.FixedValue = "reportugovorDataTable"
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
    Partial Public Class reportfinancijeDataTable
        Inherits Global.System.Data.TypedTableBase(Of reportfinancijeRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnNaziv As Global.System.Data.DataColumn

        Private columnIznos1 As Global.System.Data.DataColumn

        Private columnIznos2 As Global.System.Data.DataColumn

        Private columnIznos3 As Global.System.Data.DataColumn

        Private columnUkupnoplaceno As Global.System.Data.DataColumn

        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn

        Private columnRazlika As Global.System.Data.DataColumn

        Private columnIznos4 As Global.System.Data.DataColumn

        Private columnIznos5 As Global.System.Data.DataColumn

        Private columnIznos6 As Global.System.Data.DataColumn

        Private columnIznos7 As Global.System.Data.DataColumn

        Private columnIznos8 As Global.System.Data.DataColumn

        Private columnIznos9 As Global.System.Data.DataColumn

        Private columnIznos10 As Global.System.Data.DataColumn

        Private columnIznos11 As Global.System.Data.DataColumn

        Private columnIznos12 As Global.System.Data.DataColumn

        Private columnIznos13 As Global.System.Data.DataColumn

        Private columnIznos14 As Global.System.Data.DataColumn

        Private columnIznos15 As Global.System.Data.DataColumn

        Private columnIznos16 As Global.System.Data.DataColumn

        Private columnIznos17 As Global.System.Data.DataColumn

        Private columnIznos18 As Global.System.Data.DataColumn

        Private columnIznos19 As Global.System.Data.DataColumn

        Private columnIznos20 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "reportfinancije"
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
        Public ReadOnly Property Iznos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos3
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos4
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos5
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos7
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos8
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos9
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos18
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos19
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As reportfinancijeRow
            Get
                Return CType(Me.Rows(index),reportfinancijeRow)
            End Get
        End Property

        Public Event reportfinancijeRowChanging As reportfinancijeRowChangeEventHandler

    End Class
    
End Class
