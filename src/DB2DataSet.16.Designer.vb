Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aplicDataTable
        Inherits Global.System.Data.TypedTableBase(Of aplicRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnInstbroj As Global.System.Data.DataColumn
        
        Private columnInstkey As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Public Event aplicRowDeleted As aplicRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddaplicRow(ByVal row As aplicRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddaplicRow(ByVal Instbroj As String, ByVal Instkey As String, ByVal Status As Integer) As aplicRow
            Dim rowaplicRow As aplicRow = CType(Me.NewRow,aplicRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Instbroj, Instkey, Status}
            rowaplicRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaplicRow)
            Return rowaplicRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As aplicRow
            Return CType(Me.Rows.Find(New Object() {ID}),aplicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aplicDataTable = CType(MyBase.Clone,aplicDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aplicDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnInstbroj = MyBase.Columns("Instbroj")
            Me.columnInstkey = MyBase.Columns("Instkey")
            Me.columnStatus = MyBase.Columns("Status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInstbroj = New Global.System.Data.DataColumn("Instbroj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstbroj)
            Me.columnInstkey = New Global.System.Data.DataColumn("Instkey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstkey)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnInstbroj.MaxLength = 255
            Me.columnInstkey.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewaplicRow() As aplicRow
            Return CType(Me.NewRow,aplicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aplicRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aplicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aplicRowChangedEvent) Is Nothing) Then
                RaiseEvent aplicRowChanged(Me, New aplicRowChangeEvent(CType(e.Row,aplicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aplicRowChangingEvent) Is Nothing) Then
                RaiseEvent aplicRowChanging(Me, New aplicRowChangeEvent(CType(e.Row,aplicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aplicRowDeletedEvent) Is Nothing) Then
                RaiseEvent aplicRowDeleted(Me, New aplicRowChangeEvent(CType(e.Row,aplicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aplicRowDeletingEvent) Is Nothing) Then
                RaiseEvent aplicRowDeleting(Me, New aplicRowChangeEvent(CType(e.Row,aplicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveaplicRow(ByVal row As aplicRow)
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
            attribute2.FixedValue = "aplicDataTable"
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
    Partial Public Class finreportpartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of finreportpartnerRow)
        
        Private columnBrojprojekta As Global.System.Data.DataColumn
        
        Private columnProjektID As Global.System.Data.DataColumn
        
        Private columnStatusugovora As Global.System.Data.DataColumn
        
        Private columnUkupnoplaceno As Global.System.Data.DataColumn
        
        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn
        
        Private columnRazlika As Global.System.Data.DataColumn
        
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
        
        Private columnPartneri_Naziv As Global.System.Data.DataColumn
        
        Private columnPartneri_1_Naziv As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_1_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_2_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_3_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_4_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_5_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_6_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_7_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_8_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_9_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_10_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_11_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_12_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_13_Status As Global.System.Data.DataColumn
        
        Private columnStatusifinancija_14_Status As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "finreportpartner"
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
        Public ReadOnly Property BrojprojektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojprojekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjektIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjektID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusugovoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusugovora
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
        Public ReadOnly Property Partneri_NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartneri_Naziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Partneri_1_NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartneri_1_Naziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_1_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_1_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_2_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_2_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_3_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_3_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_4_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_4_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_5_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_5_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_6_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_6_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_7_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_7_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_8_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_8_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_9_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_9_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_10_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_10_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_11_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_11_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_12_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_12_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_13_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_13_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Statusifinancija_14_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusifinancija_14_Status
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As finreportpartnerRow
            Get
                Return CType(Me.Rows(index),finreportpartnerRow)
            End Get
        End Property
        
        Public Event finreportpartnerRowChanging As finreportpartnerRowChangeEventHandler
        
        Public Event finreportpartnerRowChanged As finreportpartnerRowChangeEventHandler
        
        Public Event finreportpartnerRowDeleting As finreportpartnerRowChangeEventHandler
        
        Public Event finreportpartnerRowDeleted As finreportpartnerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddfinreportpartnerRow(ByVal row As finreportpartnerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddfinreportpartnerRow( _
                    ByVal Brojprojekta As String,  _
                    ByVal ProjektID As Integer,  _
                    ByVal Statusugovora As Integer,  _
                    ByVal Ukupnoplaceno As Decimal,  _
                    ByVal Fakturiranoneplaceno As Decimal,  _
                    ByVal Razlika As Decimal,  _
                    ByVal Iznos1 As Decimal,  _
                    ByVal Iznos2 As Decimal,  _
                    ByVal Iznos3 As Decimal,  _
                    ByVal Iznos4 As Decimal,  _
                    ByVal Iznos5 As Decimal,  _
                    ByVal Iznos6 As Decimal,  _
                    ByVal Iznos7 As Decimal,  _
                    ByVal Iznos8 As Decimal,  _
                    ByVal Iznos9 As Decimal,  _
                    ByVal Iznos10 As Decimal,  _
                    ByVal Iznos11 As Decimal,  _
                    ByVal Iznos12 As Decimal,  _
                    ByVal Iznos13 As Decimal,  _
                    ByVal Iznos14 As Decimal,  _
                    ByVal Iznos15 As Decimal,  _
                    ByVal Sit1 As String,  _
                    ByVal Sit2 As String,  _
                    ByVal Sit3 As String,  _
                    ByVal Sit4 As String,  _
                    ByVal Sit5 As String,  _
                    ByVal Sit6 As String,  _
                    ByVal Sit7 As String,  _
                    ByVal Sit8 As String,  _
                    ByVal Sit9 As String,  _
                    ByVal Sit10 As String,  _
                    ByVal Sit11 As String,  _
                    ByVal Sit12 As String,  _
                    ByVal Sit13 As String,  _
                    ByVal Sit14 As String,  _
                    ByVal Sit15 As String,  _
                    ByVal Partneri_Naziv As String,  _
                    ByVal Partneri_1_Naziv As String,  _
                    ByVal Statusifinancija_Status As String,  _
                    ByVal Statusifinancija_1_Status As String,  _
                    ByVal Statusifinancija_2_Status As String,  _
                    ByVal Statusifinancija_3_Status As String,  _
                    ByVal Statusifinancija_4_Status As String,  _
                    ByVal Statusifinancija_5_Status As String,  _
                    ByVal Statusifinancija_6_Status As String,  _
                    ByVal Statusifinancija_7_Status As String,  _
                    ByVal Statusifinancija_8_Status As String,  _
                    ByVal Statusifinancija_9_Status As String,  _
                    ByVal Statusifinancija_10_Status As String,  _
                    ByVal Statusifinancija_11_Status As String,  _
                    ByVal Statusifinancija_12_Status As String,  _
                    ByVal Statusifinancija_13_Status As String,  _
                    ByVal Statusifinancija_14_Status As String) As finreportpartnerRow
            Dim rowfinreportpartnerRow As finreportpartnerRow = CType(Me.NewRow,finreportpartnerRow)
            Dim columnValuesArray() As Object = New Object() {Brojprojekta, ProjektID, Statusugovora, Ukupnoplaceno, Fakturiranoneplaceno, Razlika, Iznos1, Iznos2, Iznos3, Iznos4, Iznos5, Iznos6, Iznos7, Iznos8, Iznos9, Iznos10, Iznos11, Iznos12, Iznos13, Iznos14, Iznos15, Sit1, Sit2, Sit3, Sit4, Sit5, Sit6, Sit7, Sit8, Sit9, Sit10, Sit11, Sit12, Sit13, Sit14, Sit15, Partneri_Naziv, Partneri_1_Naziv, Statusifinancija_Status, Statusifinancija_1_Status, Statusifinancija_2_Status, Statusifinancija_3_Status, Statusifinancija_4_Status, Statusifinancija_5_Status, Statusifinancija_6_Status, Statusifinancija_7_Status, Statusifinancija_8_Status, Statusifinancija_9_Status, Statusifinancija_10_Status, Statusifinancija_11_Status, Statusifinancija_12_Status, Statusifinancija_13_Status, Statusifinancija_14_Status}
            rowfinreportpartnerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfinreportpartnerRow)
            Return rowfinreportpartnerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As finreportpartnerDataTable = CType(MyBase.Clone,finreportpartnerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New finreportpartnerDataTable()
        End Function
        
    End Class
    
End Class
