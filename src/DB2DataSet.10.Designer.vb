Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TroskovidjelatnikaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TroskovidjelatnikaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProjektID = New Global.System.Data.DataColumn("ProjektID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektID)
            Me.columnDjelatnik1 = New Global.System.Data.DataColumn("Djelatnik1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik1)
            Me.columnDjelatnik2 = New Global.System.Data.DataColumn("Djelatnik2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik2)
            Me.columnDjelatnik3 = New Global.System.Data.DataColumn("Djelatnik3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik3)
            Me.columnDjelatnik4 = New Global.System.Data.DataColumn("Djelatnik4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik4)
            Me.columnDjelatnik5 = New Global.System.Data.DataColumn("Djelatnik5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik5)
            Me.columnDjelatnik6 = New Global.System.Data.DataColumn("Djelatnik6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik6)
            Me.columnDjelatnik7 = New Global.System.Data.DataColumn("Djelatnik7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik7)
            Me.columnDjelatnik8 = New Global.System.Data.DataColumn("Djelatnik8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik8)
            Me.columnDjelatnik9 = New Global.System.Data.DataColumn("Djelatnik9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik9)
            Me.columnDjelatnik10 = New Global.System.Data.DataColumn("Djelatnik10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik10)
            Me.columnDjelatnik11 = New Global.System.Data.DataColumn("Djelatnik11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik11)
            Me.columnDjelatnik12 = New Global.System.Data.DataColumn("Djelatnik12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik12)
            Me.columnDjelatnik13 = New Global.System.Data.DataColumn("Djelatnik13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik13)
            Me.columnDjelatnik14 = New Global.System.Data.DataColumn("Djelatnik14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik14)
            Me.columnDjelatnik15 = New Global.System.Data.DataColumn("Djelatnik15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik15)
            Me.columnDjelatnik16 = New Global.System.Data.DataColumn("Djelatnik16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik16)
            Me.columnDjelatnik17 = New Global.System.Data.DataColumn("Djelatnik17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik17)
            Me.columnDjelatnik18 = New Global.System.Data.DataColumn("Djelatnik18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik18)
            Me.columnDjelatnik19 = New Global.System.Data.DataColumn("Djelatnik19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik19)
            Me.columnDjelatnik20 = New Global.System.Data.DataColumn("Djelatnik20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDjelatnik20)
            Me.columnIznos1 = New Global.System.Data.DataColumn("Iznos1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos1)
            Me.columnIznos2 = New Global.System.Data.DataColumn("Iznos2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos2)
            Me.columnIznos3 = New Global.System.Data.DataColumn("Iznos3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos3)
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
            Me.columnUkupno = New Global.System.Data.DataColumn("Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupno)
            Me.columnBrojdana1 = New Global.System.Data.DataColumn("Brojdana1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana1)
            Me.columnBrojdana2 = New Global.System.Data.DataColumn("Brojdana2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana2)
            Me.columnBrojdana3 = New Global.System.Data.DataColumn("Brojdana3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana3)
            Me.columnBrojdana4 = New Global.System.Data.DataColumn("Brojdana4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana4)
            Me.columnBrojdana5 = New Global.System.Data.DataColumn("Brojdana5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana5)
            Me.columnBrojdana6 = New Global.System.Data.DataColumn("Brojdana6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana6)
            Me.columnBrojdana7 = New Global.System.Data.DataColumn("Brojdana7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana7)
            Me.columnBrojdana8 = New Global.System.Data.DataColumn("Brojdana8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana8)
            Me.columnBrojdana9 = New Global.System.Data.DataColumn("Brojdana9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana9)
            Me.columnBrojdan10 = New Global.System.Data.DataColumn("Brojdan10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdan10)
            Me.columnBrojdana11 = New Global.System.Data.DataColumn("Brojdana11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana11)
            Me.columnBrojdana12 = New Global.System.Data.DataColumn("Brojdana12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana12)
            Me.columnBrojdana13 = New Global.System.Data.DataColumn("Brojdana13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana13)
            Me.columnBrojdana14 = New Global.System.Data.DataColumn("Brojdana14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana14)
            Me.columnBrojdana15 = New Global.System.Data.DataColumn("Brojdana15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana15)
            Me.columnBrojdana16 = New Global.System.Data.DataColumn("Brojdana16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana16)
            Me.columnBrojdana17 = New Global.System.Data.DataColumn("Brojdana17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana17)
            Me.columnBrojdana18 = New Global.System.Data.DataColumn("Brojdana18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana18)
            Me.columnBrojdana19 = New Global.System.Data.DataColumn("Brojdana19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana19)
            Me.columnBrojdana20 = New Global.System.Data.DataColumn("Brojdana20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojdana20)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTroskovidjelatnikaRow() As TroskovidjelatnikaRow
            Return CType(Me.NewRow,TroskovidjelatnikaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TroskovidjelatnikaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TroskovidjelatnikaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TroskovidjelatnikaRowChangedEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowChanged(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TroskovidjelatnikaRowChangingEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowChanging(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TroskovidjelatnikaRowDeletedEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowDeleted(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TroskovidjelatnikaRowDeletingEvent) Is Nothing) Then
                RaiseEvent TroskovidjelatnikaRowDeleting(Me, New TroskovidjelatnikaRowChangeEvent(CType(e.Row,TroskovidjelatnikaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTroskovidjelatnikaRow(ByVal row As TroskovidjelatnikaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DB2DataSet = New DB2DataSet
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
            attribute2.FixedValue = "TroskovidjelatnikaDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TroskoviprojektaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TroskoviprojektaRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnProjektID As Global.System.Data.DataColumn
        
        Private columnVrsta1 As Global.System.Data.DataColumn
        
        Private columnIznos1 As Global.System.Data.DataColumn
        
        Private columnDatum1 As Global.System.Data.DataColumn
        
        Private columnUkupno As Global.System.Data.DataColumn
        
        Private columnNapomena As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Troskoviprojekta"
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
        Public ReadOnly Property Vrsta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrsta1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupno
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TroskoviprojektaRow
            Get
                Return CType(Me.Rows(index),TroskoviprojektaRow)
            End Get
        End Property
        
        Public Event TroskoviprojektaRowChanging As TroskoviprojektaRowChangeEventHandler
        
        Public Event TroskoviprojektaRowChanged As TroskoviprojektaRowChangeEventHandler
        
        Public Event TroskoviprojektaRowDeleting As TroskoviprojektaRowChangeEventHandler
        
        Public Event TroskoviprojektaRowDeleted As TroskoviprojektaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTroskoviprojektaRow(ByVal row As TroskoviprojektaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTroskoviprojektaRow(ByVal parentOsnovnipodaciRowByOsnovnipodaci_Troskoviprojekta As OsnovnipodaciRow, ByVal Vrsta1 As Integer, ByVal Iznos1 As Decimal, ByVal Datum1 As Date, ByVal Ukupno As Decimal, ByVal Napomena As String) As TroskoviprojektaRow
            Dim rowTroskoviprojektaRow As TroskoviprojektaRow = CType(Me.NewRow,TroskoviprojektaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Vrsta1, Iznos1, Datum1, Ukupno, Napomena}
            If (Not (parentOsnovnipodaciRowByOsnovnipodaci_Troskoviprojekta) Is Nothing) Then
                columnValuesArray(1) = parentOsnovnipodaciRowByOsnovnipodaci_Troskoviprojekta(0)
            End If
            rowTroskoviprojektaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTroskoviprojektaRow)
            Return rowTroskoviprojektaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TroskoviprojektaRow
            Return CType(Me.Rows.Find(New Object() {ID}),TroskoviprojektaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TroskoviprojektaDataTable = CType(MyBase.Clone,TroskoviprojektaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TroskoviprojektaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnVrsta1 = MyBase.Columns("Vrsta1")
            Me.columnIznos1 = MyBase.Columns("Iznos1")
            Me.columnDatum1 = MyBase.Columns("Datum1")
            Me.columnUkupno = MyBase.Columns("Ukupno")
            Me.columnNapomena = MyBase.Columns("Napomena")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProjektID = New Global.System.Data.DataColumn("ProjektID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektID)
            Me.columnVrsta1 = New Global.System.Data.DataColumn("Vrsta1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrsta1)
            Me.columnIznos1 = New Global.System.Data.DataColumn("Iznos1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIznos1)
            Me.columnDatum1 = New Global.System.Data.DataColumn("Datum1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum1)
            Me.columnUkupno = New Global.System.Data.DataColumn("Ukupno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupno)
            Me.columnNapomena = New Global.System.Data.DataColumn("Napomena", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNapomena)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNapomena.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTroskoviprojektaRow() As TroskoviprojektaRow
            Return CType(Me.NewRow,TroskoviprojektaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TroskoviprojektaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TroskoviprojektaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TroskoviprojektaRowChangedEvent) Is Nothing) Then
                RaiseEvent TroskoviprojektaRowChanged(Me, New TroskoviprojektaRowChangeEvent(CType(e.Row,TroskoviprojektaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
