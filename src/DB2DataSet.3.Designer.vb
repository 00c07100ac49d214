Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DB2DataSet = New DB2DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DjelatniciDataTable
        Inherits Global.System.Data.TypedTableBase(Of DjelatniciRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnImeiprezime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Djelatnici"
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
        Public ReadOnly Property ImeiprezimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImeiprezime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DjelatniciRow
            Get
                Return CType(Me.Rows(index),DjelatniciRow)
            End Get
        End Property
        
        Public Event DjelatniciRowChanging As DjelatniciRowChangeEventHandler
        
        Public Event DjelatniciRowChanged As DjelatniciRowChangeEventHandler
        
        Public Event DjelatniciRowDeleting As DjelatniciRowChangeEventHandler
        
        Public Event DjelatniciRowDeleted As DjelatniciRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDjelatniciRow(ByVal row As DjelatniciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDjelatniciRow(ByVal Imeiprezime As String) As DjelatniciRow
            Dim rowDjelatniciRow As DjelatniciRow = CType(Me.NewRow,DjelatniciRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Imeiprezime}
            rowDjelatniciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDjelatniciRow)
            Return rowDjelatniciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DjelatniciRow
            Return CType(Me.Rows.Find(New Object() {ID}),DjelatniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DjelatniciDataTable = CType(MyBase.Clone,DjelatniciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DjelatniciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnImeiprezime = MyBase.Columns("Imeiprezime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnImeiprezime = New Global.System.Data.DataColumn("Imeiprezime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImeiprezime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnImeiprezime.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDjelatniciRow() As DjelatniciRow
            Return CType(Me.NewRow,DjelatniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DjelatniciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DjelatniciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DjelatniciRowChangedEvent) Is Nothing) Then
                RaiseEvent DjelatniciRowChanged(Me, New DjelatniciRowChangeEvent(CType(e.Row,DjelatniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DjelatniciRowChangingEvent) Is Nothing) Then
                RaiseEvent DjelatniciRowChanging(Me, New DjelatniciRowChangeEvent(CType(e.Row,DjelatniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DjelatniciRowDeletedEvent) Is Nothing) Then
                RaiseEvent DjelatniciRowDeleted(Me, New DjelatniciRowChangeEvent(CType(e.Row,DjelatniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DjelatniciRowDeletingEvent) Is Nothing) Then
                RaiseEvent DjelatniciRowDeleting(Me, New DjelatniciRowChangeEvent(CType(e.Row,DjelatniciRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDjelatniciRow(ByVal row As DjelatniciRow)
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
            attribute2.FixedValue = "DjelatniciDataTable"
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
    Partial Public Class FINDataTable
        Inherits Global.System.Data.TypedTableBase(Of FINRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnProjektID As Global.System.Data.DataColumn
        
        Private columnStruka As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnSit1 As Global.System.Data.DataColumn
        
        Private columnSit2 As Global.System.Data.DataColumn
        
        Private columnSit3 As Global.System.Data.DataColumn
        
        Private columnSit4 As Global.System.Data.DataColumn
        
        Private columnSit5 As Global.System.Data.DataColumn
        
        Private columnSit6 As Global.System.Data.DataColumn
        
        Private columnSit7 As Global.System.Data.DataColumn
        
        Private columnSit8 As Global.System.Data.DataColumn
        
        Private columnSit9 As Global.System.Data.DataColumn
        
        Private columnSit10 As Global.System.Data.DataColumn
        
        Private columnSit11 As Global.System.Data.DataColumn
        
        Private columnSit12 As Global.System.Data.DataColumn
        
        Private columnSit13 As Global.System.Data.DataColumn
        
        Private columnSit14 As Global.System.Data.DataColumn
        
        Private columnSit15 As Global.System.Data.DataColumn
        
        Private columnSit16 As Global.System.Data.DataColumn
        
        Private columnSit17 As Global.System.Data.DataColumn
        
        Private columnSit18 As Global.System.Data.DataColumn
        
        Private columnSit19 As Global.System.Data.DataColumn
        
        Private columnSit20 As Global.System.Data.DataColumn
        
        Private columnIznos1 As Global.System.Data.DataColumn
        
        Private columnIznos2 As Global.System.Data.DataColumn
        
        Private columnIznos3 As Global.System.Data.DataColumn
        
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
        
        Private columnStatus1 As Global.System.Data.DataColumn
        
        Private columnStatus2 As Global.System.Data.DataColumn
        
        Private columnStatus3 As Global.System.Data.DataColumn
        
        Private columnStatus4 As Global.System.Data.DataColumn
        
        Private columnStatus5 As Global.System.Data.DataColumn
        
        Private columnStatus6 As Global.System.Data.DataColumn
        
        Private columnStatus7 As Global.System.Data.DataColumn
        
        Private columnStatus8 As Global.System.Data.DataColumn
        
        Private columnStatus9 As Global.System.Data.DataColumn
        
        Private columnStatus10 As Global.System.Data.DataColumn
        
        Private columnStatus11 As Global.System.Data.DataColumn
        
        Private columnStatus12 As Global.System.Data.DataColumn
        
        Private columnStatus13 As Global.System.Data.DataColumn
        
        Private columnStatus14 As Global.System.Data.DataColumn
        
        Private columnStatus15 As Global.System.Data.DataColumn
        
        Private columnStatus16 As Global.System.Data.DataColumn
        
        Private columnStatus17 As Global.System.Data.DataColumn
        
        Private columnStatus18 As Global.System.Data.DataColumn
        
        Private columnStatus19 As Global.System.Data.DataColumn
        
        Private columnStatus20 As Global.System.Data.DataColumn
        
        Private columnUkupnoplaceno As Global.System.Data.DataColumn
        
        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn
        
        Private columnRazlika As Global.System.Data.DataColumn
        
        Private columnRez1 As Global.System.Data.DataColumn
        
        Private columnRez2 As Global.System.Data.DataColumn
        
        Private columnRez3 As Global.System.Data.DataColumn
        
        Private columnRez4 As Global.System.Data.DataColumn
        
        Private columnRez5 As Global.System.Data.DataColumn
        
        Private columnRez6 As Global.System.Data.DataColumn
        
        Private columnObav1 As Global.System.Data.DataColumn
        
        Private columnObav2 As Global.System.Data.DataColumn
        
        Private columnObav3 As Global.System.Data.DataColumn
        
        Private columnObav4 As Global.System.Data.DataColumn
        
        Private columnObav5 As Global.System.Data.DataColumn
        
        Private columnObav6 As Global.System.Data.DataColumn
        
        Private columnObav7 As Global.System.Data.DataColumn
        
        Private columnObav8 As Global.System.Data.DataColumn
        
        Private columnObav9 As Global.System.Data.DataColumn
        
        Private columnObav10 As Global.System.Data.DataColumn
        
        Private columnObav11 As Global.System.Data.DataColumn
        
        Private columnObav12 As Global.System.Data.DataColumn
        
        Private columnObav13 As Global.System.Data.DataColumn
        
        Private columnObav14 As Global.System.Data.DataColumn
        
        Private columnObav15 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FIN"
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
        Public ReadOnly Property ProjektIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjektID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStruka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sit20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit20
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus14
            End Get
        End Property
        
    End Class
    
End Class
