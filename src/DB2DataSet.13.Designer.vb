Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VrstetroskovaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VrstetroskovaRow)
        
        Public Event VrstetroskovaRowDeleting As VrstetroskovaRowChangeEventHandler
        
        Public Event VrstetroskovaRowDeleted As VrstetroskovaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVrstetroskovaRow(ByVal row As VrstetroskovaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVrstetroskovaRow(ByVal Vrstetroskova As String) As VrstetroskovaRow
            Dim rowVrstetroskovaRow As VrstetroskovaRow = CType(Me.NewRow,VrstetroskovaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vrstetroskova}
            rowVrstetroskovaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVrstetroskovaRow)
            Return rowVrstetroskovaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As VrstetroskovaRow
            Return CType(Me.Rows.Find(New Object() {ID}),VrstetroskovaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VrstetroskovaDataTable = CType(MyBase.Clone,VrstetroskovaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VrstetroskovaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVrstetroskova = MyBase.Columns("Vrstetroskova")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnVrstetroskova = New Global.System.Data.DataColumn("Vrstetroskova", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstetroskova)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnVrstetroskova.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVrstetroskovaRow() As VrstetroskovaRow
            Return CType(Me.NewRow,VrstetroskovaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VrstetroskovaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VrstetroskovaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VrstetroskovaRowChangedEvent) Is Nothing) Then
                RaiseEvent VrstetroskovaRowChanged(Me, New VrstetroskovaRowChangeEvent(CType(e.Row,VrstetroskovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VrstetroskovaRowChangingEvent) Is Nothing) Then
                RaiseEvent VrstetroskovaRowChanging(Me, New VrstetroskovaRowChangeEvent(CType(e.Row,VrstetroskovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VrstetroskovaRowDeletedEvent) Is Nothing) Then
                RaiseEvent VrstetroskovaRowDeleted(Me, New VrstetroskovaRowChangeEvent(CType(e.Row,VrstetroskovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VrstetroskovaRowDeletingEvent) Is Nothing) Then
                RaiseEvent VrstetroskovaRowDeleting(Me, New VrstetroskovaRowChangeEvent(CType(e.Row,VrstetroskovaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVrstetroskovaRow(ByVal row As VrstetroskovaRow)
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
            attribute2.FixedValue = "VrstetroskovaDataTable"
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
    Partial Public Class finrealizacijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of finrealizacijaRow)
        
        Private columnProjektID As Global.System.Data.DataColumn
        
        Private columnStruka As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnUkupnoplaceno As Global.System.Data.DataColumn
        
        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn
        
        Private columnRazlika As Global.System.Data.DataColumn
        
        Private columnTroskovidjelatnika_Ukupno As Global.System.Data.DataColumn
        
        Private columnTroskoviprojekta_Ukupno As Global.System.Data.DataColumn
        
        Private columnPredujamplaceno As Global.System.Data.DataColumn
        
        Private columnIdejnipl As Global.System.Data.DataColumn
        
        Private columnGlavnipl As Global.System.Data.DataColumn
        
        Private columnIzvedbenipl As Global.System.Data.DataColumn
        
        Private columnUkupnopl As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        Private columnIsplativost As Global.System.Data.DataColumn
        
        Private columnUG_Ukupno As Global.System.Data.DataColumn
        
        Private columnIdejni As Global.System.Data.DataColumn
        
        Private columnGlavni As Global.System.Data.DataColumn
        
        Private columnIzvedbeni As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "finrealizacija"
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
        Public ReadOnly Property Troskovidjelatnika_UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTroskovidjelatnika_Ukupno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Troskoviprojekta_UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTroskoviprojekta_Ukupno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PredujamplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPredujamplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdejniplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdejnipl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlavniplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlavnipl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IzvedbeniplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvedbenipl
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsplativostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsplativost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_Ukupno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdejniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdejni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GlavniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGlavni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IzvedbeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIzvedbeni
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As finrealizacijaRow
            Get
                Return CType(Me.Rows(index),finrealizacijaRow)
            End Get
        End Property
        
        Public Event finrealizacijaRowChanging As finrealizacijaRowChangeEventHandler
        
        Public Event finrealizacijaRowChanged As finrealizacijaRowChangeEventHandler
        
        Public Event finrealizacijaRowDeleting As finrealizacijaRowChangeEventHandler
        
        Public Event finrealizacijaRowDeleted As finrealizacijaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddfinrealizacijaRow(ByVal row As finrealizacijaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddfinrealizacijaRow(ByVal ProjektID As Integer, ByVal Struka As Integer, ByVal Naziv As Integer, ByVal Ukupnoplaceno As Decimal, ByVal Fakturiranoneplaceno As Decimal, ByVal Razlika As Decimal, ByVal Troskovidjelatnika_Ukupno As Decimal, ByVal Troskoviprojekta_Ukupno As Decimal, ByVal Predujamplaceno As Boolean, ByVal Idejnipl As Boolean, ByVal Glavnipl As Boolean, ByVal Izvedbenipl As Boolean, ByVal Ukupnopl As Boolean, ByVal Napomena As String, ByVal Isplativost As Decimal, ByVal UG_Ukupno As Decimal, ByVal Idejni As Decimal, ByVal Glavni As Decimal, ByVal Izvedbeni As Decimal) As finrealizacijaRow
            Dim rowfinrealizacijaRow As finrealizacijaRow = CType(Me.NewRow,finrealizacijaRow)
            Dim columnValuesArray() As Object = New Object() {ProjektID, Struka, Naziv, Ukupnoplaceno, Fakturiranoneplaceno, Razlika, Troskovidjelatnika_Ukupno, Troskoviprojekta_Ukupno, Predujamplaceno, Idejnipl, Glavnipl, Izvedbenipl, Ukupnopl, Napomena, Isplativost, UG_Ukupno, Idejni, Glavni, Izvedbeni}
            rowfinrealizacijaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfinrealizacijaRow)
            Return rowfinrealizacijaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As finrealizacijaDataTable = CType(MyBase.Clone,finrealizacijaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New finrealizacijaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnStruka = MyBase.Columns("Struka")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnRazlika = MyBase.Columns("Razlika")
            Me.columnTroskovidjelatnika_Ukupno = MyBase.Columns("Troskovidjelatnika_Ukupno")
            Me.columnTroskoviprojekta_Ukupno = MyBase.Columns("Troskoviprojekta_Ukupno")
            Me.columnPredujamplaceno = MyBase.Columns("Predujamplaceno")
            Me.columnIdejnipl = MyBase.Columns("Idejnipl")
            Me.columnGlavnipl = MyBase.Columns("Glavnipl")
            Me.columnIzvedbenipl = MyBase.Columns("Izvedbenipl")
            Me.columnUkupnopl = MyBase.Columns("Ukupnopl")
            Me.columnNapomena = MyBase.Columns("Napomena")
            Me.columnIsplativost = MyBase.Columns("Isplativost")
            Me.columnUG_Ukupno = MyBase.Columns("UG_Ukupno")
            Me.columnIdejni = MyBase.Columns("Idejni")
            Me.columnGlavni = MyBase.Columns("Glavni")
            Me.columnIzvedbeni = MyBase.Columns("Izvedbeni")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProjektID = New Global.System.Data.DataColumn("ProjektID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektID)
            Me.columnStruka = New Global.System.Data.DataColumn("Struka", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStruka)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnUkupnoplaceno = New Global.System.Data.DataColumn("Ukupnoplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnoplaceno)
            Me.columnFakturiranoneplaceno = New Global.System.Data.DataColumn("Fakturiranoneplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturiranoneplaceno)
            Me.columnRazlika = New Global.System.Data.DataColumn("Razlika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazlika)
            Me.columnTroskovidjelatnika_Ukupno = New Global.System.Data.DataColumn("Troskovidjelatnika_Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTroskovidjelatnika_Ukupno)
            Me.columnTroskoviprojekta_Ukupno = New Global.System.Data.DataColumn("Troskoviprojekta_Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTroskoviprojekta_Ukupno)
            Me.columnPredujamplaceno = New Global.System.Data.DataColumn("Predujamplaceno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredujamplaceno)
            Me.columnIdejnipl = New Global.System.Data.DataColumn("Idejnipl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejnipl)
            Me.columnGlavnipl = New Global.System.Data.DataColumn("Glavnipl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavnipl)
            Me.columnIzvedbenipl = New Global.System.Data.DataColumn("Izvedbenipl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvedbenipl)
            Me.columnUkupnopl = New Global.System.Data.DataColumn("Ukupnopl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnopl)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.columnIsplativost = New Global.System.Data.DataColumn("Isplativost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsplativost)
            Me.columnUG_Ukupno = New Global.System.Data.DataColumn("UG_Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_Ukupno)
            Me.columnIdejni = New Global.System.Data.DataColumn("Idejni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejni)
            Me.columnGlavni = New Global.System.Data.DataColumn("Glavni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavni)
            Me.columnIzvedbeni = New Global.System.Data.DataColumn("Izvedbeni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvedbeni)
            Me.columnNapomena.MaxLength = 255
            Me.columnUG_Ukupno.Caption = "UG.Ukupno"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewfinrealizacijaRow() As finrealizacijaRow
            Return CType(Me.NewRow,finrealizacijaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New finrealizacijaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(finrealizacijaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.finrealizacijaRowChangedEvent) Is Nothing) Then
                RaiseEvent finrealizacijaRowChanged(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.finrealizacijaRowChangingEvent) Is Nothing) Then
                RaiseEvent finrealizacijaRowChanging(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.finrealizacijaRowDeletedEvent) Is Nothing) Then
                RaiseEvent finrealizacijaRowDeleted(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.finrealizacijaRowDeletingEvent) Is Nothing) Then
                RaiseEvent finrealizacijaRowDeleting(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovefinrealizacijaRow(ByVal row As finrealizacijaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
