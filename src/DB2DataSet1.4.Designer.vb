Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DB2DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DB2DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablefinrealizacija As finrealizacijaDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("finrealizacija")) Is Nothing) Then
                MyBase.Tables.Add(New finrealizacijaDataTable(ds.Tables("finrealizacija")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property finrealizacija() As finrealizacijaDataTable
        Get
            Return Me.tablefinrealizacija
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DB2DataSet1 = CType(MyBase.Clone,DB2DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("finrealizacija")) Is Nothing) Then
                MyBase.Tables.Add(New finrealizacijaDataTable(ds.Tables("finrealizacija")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablefinrealizacija = CType(MyBase.Tables("finrealizacija"),finrealizacijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinrealizacija) Is Nothing) Then
                Me.tablefinrealizacija.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DB2DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB2DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefinrealizacija = New finrealizacijaDataTable
        MyBase.Tables.Add(Me.tablefinrealizacija)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefinrealizacija() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DB2DataSet1 = New DB2DataSet1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub finrealizacijaRowChangeEventHandler(ByVal sender As Object, ByVal e As finrealizacijaRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class finrealizacijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of finrealizacijaRow)
        
        Private columnProjektID As Global.System.Data.DataColumn
        
        Private columnStruka As Global.System.Data.DataColumn
        
        Private columnNaziv As Global.System.Data.DataColumn
        
        Private columnUkupnoplaceno As Global.System.Data.DataColumn
        
        Private columnIdejni As Global.System.Data.DataColumn
        
        Private columnGlavni As Global.System.Data.DataColumn
        
        Private columnIzvedbeni As Global.System.Data.DataColumn
        
        Private columnIsplativost As Global.System.Data.DataColumn
        
        Private columnFakturiranoneplaceno As Global.System.Data.DataColumn
        
        Private columnUG_Ukupno As Global.System.Data.DataColumn
        
        Private columnRazlika As Global.System.Data.DataColumn
        
        Private columnTroskovidjelatnika_Ukupno As Global.System.Data.DataColumn
        
        Private columnTroskoviprojekta_Ukupno As Global.System.Data.DataColumn
        
        Private columnPredujamplaceno As Global.System.Data.DataColumn
        
        Private columnIdejnipl As Global.System.Data.DataColumn
        
        Private columnGlavnipl As Global.System.Data.DataColumn
        
        Private columnIzvedbenipl As Global.System.Data.DataColumn
        
        Private columnUkupnopl As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsplativostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsplativost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FakturiranoneplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturiranoneplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UG_UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG_Ukupno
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
        Public Overloads Function AddfinrealizacijaRow( _
                    ByVal ProjektID As Integer,  _
                    ByVal Struka As Integer,  _
                    ByVal Naziv As Integer,  _
                    ByVal Ukupnoplaceno As Decimal,  _
                    ByVal Idejni As Decimal,  _
                    ByVal Glavni As Decimal,  _
                    ByVal Izvedbeni As Decimal,  _
                    ByVal Isplativost As Decimal,  _
                    ByVal Fakturiranoneplaceno As Decimal,  _
                    ByVal UG_Ukupno As Decimal,  _
                    ByVal Razlika As Decimal,  _
                    ByVal Troskovidjelatnika_Ukupno As Decimal,  _
                    ByVal Troskoviprojekta_Ukupno As Decimal,  _
                    ByVal Predujamplaceno As Boolean,  _
                    ByVal Idejnipl As Boolean,  _
                    ByVal Glavnipl As Boolean,  _
                    ByVal Izvedbenipl As Boolean,  _
                    ByVal Ukupnopl As Boolean,  _
                    ByVal Napomena As String) As finrealizacijaRow
            Dim rowfinrealizacijaRow As finrealizacijaRow = CType(Me.NewRow,finrealizacijaRow)
            Dim columnValuesArray() As Object = New Object() {ProjektID, Struka, Naziv, Ukupnoplaceno, Idejni, Glavni, Izvedbeni, Isplativost, Fakturiranoneplaceno, UG_Ukupno, Razlika, Troskovidjelatnika_Ukupno, Troskoviprojekta_Ukupno, Predujamplaceno, Idejnipl, Glavnipl, Izvedbenipl, Ukupnopl, Napomena}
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
            Return New finrealizacijaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnStruka = MyBase.Columns("Struka")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnIdejni = MyBase.Columns("Idejni")
            Me.columnGlavni = MyBase.Columns("Glavni")
            Me.columnIzvedbeni = MyBase.Columns("Izvedbeni")
            Me.columnIsplativost = MyBase.Columns("Isplativost")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnUG_Ukupno = MyBase.Columns("UG_Ukupno")
            Me.columnRazlika = MyBase.Columns("Razlika")
            Me.columnTroskovidjelatnika_Ukupno = MyBase.Columns("Troskovidjelatnika_Ukupno")
            Me.columnTroskoviprojekta_Ukupno = MyBase.Columns("Troskoviprojekta_Ukupno")
            Me.columnPredujamplaceno = MyBase.Columns("Predujamplaceno")
            Me.columnIdejnipl = MyBase.Columns("Idejnipl")
            Me.columnGlavnipl = MyBase.Columns("Glavnipl")
            Me.columnIzvedbenipl = MyBase.Columns("Izvedbenipl")
            Me.columnUkupnopl = MyBase.Columns("Ukupnopl")
            Me.columnNapomena = MyBase.Columns("Napomena")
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
            Me.columnIdejni = New Global.System.Data.DataColumn("Idejni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejni)
            Me.columnGlavni = New Global.System.Data.DataColumn("Glavni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavni)
            Me.columnIzvedbeni = New Global.System.Data.DataColumn("Izvedbeni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIzvedbeni)
            Me.columnIsplativost = New Global.System.Data.DataColumn("Isplativost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsplativost)
            Me.columnFakturiranoneplaceno = New Global.System.Data.DataColumn("Fakturiranoneplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturiranoneplaceno)
            Me.columnUG_Ukupno = New Global.System.Data.DataColumn("UG_Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_Ukupno)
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
            Me.columnNapomena.MaxLength = 255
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
            RaiseEvent finrealizacijaRowChanged(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent finrealizacijaRowChanging(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent finrealizacijaRowDeleted(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent finrealizacijaRowDeleting(Me, New finrealizacijaRowChangeEvent(CType(e.Row,finrealizacijaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovefinrealizacijaRow(ByVal row As finrealizacijaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DB2DataSet1 = New DB2DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "finrealizacijaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class finrealizacijaRow
        Inherits Global.System.Data.DataRow
        
        Private tablefinrealizacija As finrealizacijaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefinrealizacija = CType(Me.Table,finrealizacijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Struka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.StrukaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Struka' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.StrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.NazivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IdejniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejni' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IdejniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.GlavniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavni' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.GlavniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IzvedbeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeni' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IzvedbeniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IsplativostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.UG_UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_Ukupno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.UG_UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Troskovidjelatnika_Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Troskovidjelatnika_Ukupno' in table 'finrealizacija' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Troskoviprojekta_Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Troskoviprojekta_Ukupno' in table 'finrealizacija' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predujamplaceno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.PredujamplacenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predujamplaceno' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.PredujamplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IdejniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejnipl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IdejniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.GlavniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavnipl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.GlavniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbenipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.IzvedbeniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbenipl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.IzvedbeniplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnopl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.UkupnoplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnopl' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.UkupnoplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinrealizacija.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'finrealizacija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinrealizacija.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tablefinrealizacija.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrukaNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.StrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrukaNull()
            Me(Me.tablefinrealizacija.StrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tablefinrealizacija.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tablefinrealizacija.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IdejniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniNull()
            Me(Me.tablefinrealizacija.IdejniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.GlavniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniNull()
            Me(Me.tablefinrealizacija.GlavniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IzvedbeniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniNull()
            Me(Me.tablefinrealizacija.IzvedbeniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsplativostNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IsplativostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsplativostNull()
            Me(Me.tablefinrealizacija.IsplativostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tablefinrealizacija.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_UkupnoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.UG_UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_UkupnoNull()
            Me(Me.tablefinrealizacija.UG_UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazlikaNull()
            Me(Me.tablefinrealizacija.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTroskovidjelatnika_UkupnoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTroskovidjelatnika_UkupnoNull()
            Me(Me.tablefinrealizacija.Troskovidjelatnika_UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTroskoviprojekta_UkupnoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTroskoviprojekta_UkupnoNull()
            Me(Me.tablefinrealizacija.Troskoviprojekta_UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPredujamplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.PredujamplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPredujamplacenoNull()
            Me(Me.tablefinrealizacija.PredujamplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdejniplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IdejniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdejniplNull()
            Me(Me.tablefinrealizacija.IdejniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGlavniplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.GlavniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGlavniplNull()
            Me(Me.tablefinrealizacija.GlavniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIzvedbeniplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.IzvedbeniplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIzvedbeniplNull()
            Me(Me.tablefinrealizacija.IzvedbeniplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.UkupnoplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplNull()
            Me(Me.tablefinrealizacija.UkupnoplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tablefinrealizacija.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tablefinrealizacija.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class finrealizacijaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As finrealizacijaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As finrealizacijaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As finrealizacijaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
