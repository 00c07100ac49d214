Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINDataTable
        Inherits Global.System.Data.TypedTableBase(Of FINRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnProjektID = New Global.System.Data.DataColumn("ProjektID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektID)
            Me.columnStruka = New Global.System.Data.DataColumn("Struka", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStruka)
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnSit1 = New Global.System.Data.DataColumn("Sit1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit1)
            Me.columnSit2 = New Global.System.Data.DataColumn("Sit2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit2)
            Me.columnSit3 = New Global.System.Data.DataColumn("Sit3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit3)
            Me.columnSit4 = New Global.System.Data.DataColumn("Sit4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit4)
            Me.columnSit5 = New Global.System.Data.DataColumn("Sit5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit5)
            Me.columnSit6 = New Global.System.Data.DataColumn("Sit6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit6)
            Me.columnSit7 = New Global.System.Data.DataColumn("Sit7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit7)
            Me.columnSit8 = New Global.System.Data.DataColumn("Sit8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit8)
            Me.columnSit9 = New Global.System.Data.DataColumn("Sit9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit9)
            Me.columnSit10 = New Global.System.Data.DataColumn("Sit10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit10)
            Me.columnSit11 = New Global.System.Data.DataColumn("Sit11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit11)
            Me.columnSit12 = New Global.System.Data.DataColumn("Sit12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit12)
            Me.columnSit13 = New Global.System.Data.DataColumn("Sit13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit13)
            Me.columnSit14 = New Global.System.Data.DataColumn("Sit14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit14)
            Me.columnSit15 = New Global.System.Data.DataColumn("Sit15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit15)
            Me.columnSit16 = New Global.System.Data.DataColumn("Sit16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit16)
            Me.columnSit17 = New Global.System.Data.DataColumn("Sit17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit17)
            Me.columnSit18 = New Global.System.Data.DataColumn("Sit18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit18)
            Me.columnSit19 = New Global.System.Data.DataColumn("Sit19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit19)
            Me.columnSit20 = New Global.System.Data.DataColumn("Sit20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit20)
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
            Me.columnStatus1 = New Global.System.Data.DataColumn("Status1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus1)
            Me.columnStatus2 = New Global.System.Data.DataColumn("Status2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus2)
            Me.columnStatus3 = New Global.System.Data.DataColumn("Status3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus3)
            Me.columnStatus4 = New Global.System.Data.DataColumn("Status4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus4)
            Me.columnStatus5 = New Global.System.Data.DataColumn("Status5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus5)
            Me.columnStatus6 = New Global.System.Data.DataColumn("Status6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus6)
            Me.columnStatus7 = New Global.System.Data.DataColumn("Status7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus7)
            Me.columnStatus8 = New Global.System.Data.DataColumn("Status8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus8)
            Me.columnStatus9 = New Global.System.Data.DataColumn("Status9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus9)
            Me.columnStatus10 = New Global.System.Data.DataColumn("Status10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus10)
            Me.columnStatus11 = New Global.System.Data.DataColumn("Status11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus11)
            Me.columnStatus12 = New Global.System.Data.DataColumn("Status12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus12)
            Me.columnStatus13 = New Global.System.Data.DataColumn("Status13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus13)
            Me.columnStatus14 = New Global.System.Data.DataColumn("Status14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus14)
            Me.columnStatus15 = New Global.System.Data.DataColumn("Status15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus15)
            Me.columnStatus16 = New Global.System.Data.DataColumn("Status16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus16)
            Me.columnStatus17 = New Global.System.Data.DataColumn("Status17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus17)
            Me.columnStatus18 = New Global.System.Data.DataColumn("Status18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus18)
            Me.columnStatus19 = New Global.System.Data.DataColumn("Status19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus19)
            Me.columnStatus20 = New Global.System.Data.DataColumn("Status20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus20)
            Me.columnUkupnoplaceno = New Global.System.Data.DataColumn("Ukupnoplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnoplaceno)
            Me.columnFakturiranoneplaceno = New Global.System.Data.DataColumn("Fakturiranoneplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturiranoneplaceno)
            Me.columnRazlika = New Global.System.Data.DataColumn("Razlika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazlika)
            Me.columnRez1 = New Global.System.Data.DataColumn("Rez1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRez1)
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
            Me.columnObav1 = New Global.System.Data.DataColumn("Obav1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav1)
            Me.columnObav2 = New Global.System.Data.DataColumn("Obav2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav2)
            Me.columnObav3 = New Global.System.Data.DataColumn("Obav3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav3)
            Me.columnObav4 = New Global.System.Data.DataColumn("Obav4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav4)
            Me.columnObav5 = New Global.System.Data.DataColumn("Obav5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav5)
            Me.columnObav6 = New Global.System.Data.DataColumn("Obav6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav6)
            Me.columnObav7 = New Global.System.Data.DataColumn("Obav7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav7)
            Me.columnObav8 = New Global.System.Data.DataColumn("Obav8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav8)
            Me.columnObav9 = New Global.System.Data.DataColumn("Obav9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav9)
            Me.columnObav10 = New Global.System.Data.DataColumn("Obav10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav10)
            Me.columnObav11 = New Global.System.Data.DataColumn("Obav11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav11)
            Me.columnObav12 = New Global.System.Data.DataColumn("Obav12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav12)
            Me.columnObav13 = New Global.System.Data.DataColumn("Obav13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav13)
            Me.columnObav14 = New Global.System.Data.DataColumn("Obav14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav14)
            Me.columnObav15 = New Global.System.Data.DataColumn("Obav15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObav15)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnSit1.MaxLength = 50
            Me.columnSit2.MaxLength = 50
            Me.columnSit3.MaxLength = 50
            Me.columnSit4.MaxLength = 50
            Me.columnSit5.MaxLength = 50
            Me.columnSit6.MaxLength = 50
            Me.columnSit7.MaxLength = 50
            Me.columnSit8.MaxLength = 50
            Me.columnSit9.MaxLength = 50
            Me.columnSit10.MaxLength = 50
            Me.columnSit11.MaxLength = 50
            Me.columnSit12.MaxLength = 50
            Me.columnSit13.MaxLength = 50
            Me.columnSit14.MaxLength = 50
            Me.columnSit15.MaxLength = 50
            Me.columnSit16.MaxLength = 50
            Me.columnSit17.MaxLength = 50
            Me.columnSit18.MaxLength = 50
            Me.columnSit19.MaxLength = 50
            Me.columnSit20.MaxLength = 50
            Me.columnRez1.MaxLength = 50
            Me.columnRez2.MaxLength = 50
            Me.columnRez3.MaxLength = 50
            Me.columnRez4.MaxLength = 50
            Me.columnRez5.MaxLength = 50
            Me.columnRez6.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFINRow() As FINRow
            Return CType(Me.NewRow,FINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FINRowChangedEvent) Is Nothing) Then
                RaiseEvent FINRowChanged(Me, New FINRowChangeEvent(CType(e.Row,FINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FINRowChangingEvent) Is Nothing) Then
                RaiseEvent FINRowChanging(Me, New FINRowChangeEvent(CType(e.Row,FINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FINRowDeletedEvent) Is Nothing) Then
                RaiseEvent FINRowDeleted(Me, New FINRowChangeEvent(CType(e.Row,FINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FINRowDeletingEvent) Is Nothing) Then
                RaiseEvent FINRowDeleting(Me, New FINRowChangeEvent(CType(e.Row,FINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFINRow(ByVal row As FINRow)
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
            attribute2.FixedValue = "FINDataTable"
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
    Partial Public Class OsnovnipodaciDataTable
        Inherits Global.System.Data.TypedTableBase(Of OsnovnipodaciRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBrojprojekta As Global.System.Data.DataColumn
        
        Private columnInvestitor As Global.System.Data.DataColumn
        
        Private columnVrstaprojekta As Global.System.Data.DataColumn
        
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
        
        Private columnRez2 As Global.System.Data.DataColumn
        
        Private columnRez3 As Global.System.Data.DataColumn
        
        Private columnRez4 As Global.System.Data.DataColumn
        
        Private columnRez5 As Global.System.Data.DataColumn
        
        Private columnRez6 As Global.System.Data.DataColumn
        
        Private columnRez7 As Global.System.Data.DataColumn
        
        Private columntroskovaprojekta As Global.System.Data.DataColumn
        
        Private columntroskovadjelatnika As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Osnovnipodaci"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Event OsnovnipodaciRowChanging As OsnovnipodaciRowChangeEventHandler
        
        Public Event OsnovnipodaciRowChanged As OsnovnipodaciRowChangeEventHandler
        
        Public Event OsnovnipodaciRowDeleting As OsnovnipodaciRowChangeEventHandler
        
        Public Event OsnovnipodaciRowDeleted As OsnovnipodaciRowChangeEventHandler
        
    End Class
    
End Class
