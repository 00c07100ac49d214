Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class finreportpartnerDataTable
        Inherits Global.System.Data.TypedTableBase(Of finreportpartnerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBrojprojekta = MyBase.Columns("Brojprojekta")
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnStatusugovora = MyBase.Columns("Statusugovora")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnRazlika = MyBase.Columns("Razlika")
            Me.columnIznos1 = MyBase.Columns("Iznos1")
            Me.columnIznos2 = MyBase.Columns("Iznos2")
            Me.columnIznos3 = MyBase.Columns("Iznos3")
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
            Me.columnSit1 = MyBase.Columns("Sit1")
            Me.columnSit2 = MyBase.Columns("Sit2")
            Me.columnSit3 = MyBase.Columns("Sit3")
            Me.columnSit4 = MyBase.Columns("Sit4")
            Me.columnSit5 = MyBase.Columns("Sit5")
            Me.columnSit6 = MyBase.Columns("Sit6")
            Me.columnSit7 = MyBase.Columns("Sit7")
            Me.columnSit8 = MyBase.Columns("Sit8")
            Me.columnSit9 = MyBase.Columns("Sit9")
            Me.columnSit10 = MyBase.Columns("Sit10")
            Me.columnSit11 = MyBase.Columns("Sit11")
            Me.columnSit12 = MyBase.Columns("Sit12")
            Me.columnSit13 = MyBase.Columns("Sit13")
            Me.columnSit14 = MyBase.Columns("Sit14")
            Me.columnSit15 = MyBase.Columns("Sit15")
            Me.columnPartneri_Naziv = MyBase.Columns("Partneri_Naziv")
            Me.columnPartneri_1_Naziv = MyBase.Columns("Partneri_1_Naziv")
            Me.columnStatusifinancija_Status = MyBase.Columns("Statusifinancija_Status")
            Me.columnStatusifinancija_1_Status = MyBase.Columns("Statusifinancija_1_Status")
            Me.columnStatusifinancija_2_Status = MyBase.Columns("Statusifinancija_2_Status")
            Me.columnStatusifinancija_3_Status = MyBase.Columns("Statusifinancija_3_Status")
            Me.columnStatusifinancija_4_Status = MyBase.Columns("Statusifinancija_4_Status")
            Me.columnStatusifinancija_5_Status = MyBase.Columns("Statusifinancija_5_Status")
            Me.columnStatusifinancija_6_Status = MyBase.Columns("Statusifinancija_6_Status")
            Me.columnStatusifinancija_7_Status = MyBase.Columns("Statusifinancija_7_Status")
            Me.columnStatusifinancija_8_Status = MyBase.Columns("Statusifinancija_8_Status")
            Me.columnStatusifinancija_9_Status = MyBase.Columns("Statusifinancija_9_Status")
            Me.columnStatusifinancija_10_Status = MyBase.Columns("Statusifinancija_10_Status")
            Me.columnStatusifinancija_11_Status = MyBase.Columns("Statusifinancija_11_Status")
            Me.columnStatusifinancija_12_Status = MyBase.Columns("Statusifinancija_12_Status")
            Me.columnStatusifinancija_13_Status = MyBase.Columns("Statusifinancija_13_Status")
            Me.columnStatusifinancija_14_Status = MyBase.Columns("Statusifinancija_14_Status")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBrojprojekta = New Global.System.Data.DataColumn("Brojprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojprojekta)
            Me.columnProjektID = New Global.System.Data.DataColumn("ProjektID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjektID)
            Me.columnStatusugovora = New Global.System.Data.DataColumn("Statusugovora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusugovora)
            Me.columnUkupnoplaceno = New Global.System.Data.DataColumn("Ukupnoplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUkupnoplaceno)
            Me.columnFakturiranoneplaceno = New Global.System.Data.DataColumn("Fakturiranoneplaceno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFakturiranoneplaceno)
            Me.columnRazlika = New Global.System.Data.DataColumn("Razlika", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazlika)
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
            Me.columnPartneri_Naziv = New Global.System.Data.DataColumn("Partneri_Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartneri_Naziv)
            Me.columnPartneri_1_Naziv = New Global.System.Data.DataColumn("Partneri_1_Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartneri_1_Naziv)
            Me.columnStatusifinancija_Status = New Global.System.Data.DataColumn("Statusifinancija_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_Status)
            Me.columnStatusifinancija_1_Status = New Global.System.Data.DataColumn("Statusifinancija_1_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_1_Status)
            Me.columnStatusifinancija_2_Status = New Global.System.Data.DataColumn("Statusifinancija_2_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_2_Status)
            Me.columnStatusifinancija_3_Status = New Global.System.Data.DataColumn("Statusifinancija_3_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_3_Status)
            Me.columnStatusifinancija_4_Status = New Global.System.Data.DataColumn("Statusifinancija_4_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_4_Status)
            Me.columnStatusifinancija_5_Status = New Global.System.Data.DataColumn("Statusifinancija_5_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_5_Status)
            Me.columnStatusifinancija_6_Status = New Global.System.Data.DataColumn("Statusifinancija_6_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_6_Status)
            Me.columnStatusifinancija_7_Status = New Global.System.Data.DataColumn("Statusifinancija_7_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_7_Status)
            Me.columnStatusifinancija_8_Status = New Global.System.Data.DataColumn("Statusifinancija_8_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_8_Status)
            Me.columnStatusifinancija_9_Status = New Global.System.Data.DataColumn("Statusifinancija_9_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_9_Status)
            Me.columnStatusifinancija_10_Status = New Global.System.Data.DataColumn("Statusifinancija_10_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_10_Status)
            Me.columnStatusifinancija_11_Status = New Global.System.Data.DataColumn("Statusifinancija_11_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_11_Status)
            Me.columnStatusifinancija_12_Status = New Global.System.Data.DataColumn("Statusifinancija_12_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_12_Status)
            Me.columnStatusifinancija_13_Status = New Global.System.Data.DataColumn("Statusifinancija_13_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_13_Status)
            Me.columnStatusifinancija_14_Status = New Global.System.Data.DataColumn("Statusifinancija_14_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusifinancija_14_Status)
            Me.columnBrojprojekta.MaxLength = 50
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
            Me.columnPartneri_Naziv.Caption = "Partneri.Naziv"
            Me.columnPartneri_Naziv.MaxLength = 50
            Me.columnPartneri_1_Naziv.Caption = "Partneri_1.Naziv"
            Me.columnPartneri_1_Naziv.MaxLength = 50
            Me.columnStatusifinancija_Status.Caption = "Statusifinancija.Status"
            Me.columnStatusifinancija_Status.MaxLength = 50
            Me.columnStatusifinancija_1_Status.Caption = "Statusifinancija_1.Status"
            Me.columnStatusifinancija_1_Status.MaxLength = 50
            Me.columnStatusifinancija_2_Status.Caption = "Statusifinancija_2.Status"
            Me.columnStatusifinancija_2_Status.MaxLength = 50
            Me.columnStatusifinancija_3_Status.Caption = "Statusifinancija_3.Status"
            Me.columnStatusifinancija_3_Status.MaxLength = 50
            Me.columnStatusifinancija_4_Status.Caption = "Statusifinancija_4.Status"
            Me.columnStatusifinancija_4_Status.MaxLength = 50
            Me.columnStatusifinancija_5_Status.Caption = "Statusifinancija_5.Status"
            Me.columnStatusifinancija_5_Status.MaxLength = 50
            Me.columnStatusifinancija_6_Status.Caption = "Statusifinancija_6.Status"
            Me.columnStatusifinancija_6_Status.MaxLength = 50
            Me.columnStatusifinancija_7_Status.Caption = "Statusifinancija_7.Status"
            Me.columnStatusifinancija_7_Status.MaxLength = 50
            Me.columnStatusifinancija_8_Status.Caption = "Statusifinancija_8.Status"
            Me.columnStatusifinancija_8_Status.MaxLength = 50
            Me.columnStatusifinancija_9_Status.Caption = "Statusifinancija_9.Status"
            Me.columnStatusifinancija_9_Status.MaxLength = 50
            Me.columnStatusifinancija_10_Status.Caption = "Statusifinancija_10.Status"
            Me.columnStatusifinancija_10_Status.MaxLength = 50
            Me.columnStatusifinancija_11_Status.Caption = "Statusifinancija_11.Status"
            Me.columnStatusifinancija_11_Status.MaxLength = 50
            Me.columnStatusifinancija_12_Status.Caption = "Statusifinancija_12.Status"
            Me.columnStatusifinancija_12_Status.MaxLength = 50
            Me.columnStatusifinancija_13_Status.Caption = "Statusifinancija_13.Status"
            Me.columnStatusifinancija_13_Status.MaxLength = 50
            Me.columnStatusifinancija_14_Status.Caption = "Statusifinancija_14.Status"
            Me.columnStatusifinancija_14_Status.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewfinreportpartnerRow() As finreportpartnerRow
            Return CType(Me.NewRow,finreportpartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New finreportpartnerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(finreportpartnerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.finreportpartnerRowChangedEvent) Is Nothing) Then
                RaiseEvent finreportpartnerRowChanged(Me, New finreportpartnerRowChangeEvent(CType(e.Row,finreportpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.finreportpartnerRowChangingEvent) Is Nothing) Then
                RaiseEvent finreportpartnerRowChanging(Me, New finreportpartnerRowChangeEvent(CType(e.Row,finreportpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.finreportpartnerRowDeletedEvent) Is Nothing) Then
                RaiseEvent finreportpartnerRowDeleted(Me, New finreportpartnerRowChangeEvent(CType(e.Row,finreportpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.finreportpartnerRowDeletingEvent) Is Nothing) Then
                RaiseEvent finreportpartnerRowDeleting(Me, New finreportpartnerRowChangeEvent(CType(e.Row,finreportpartnerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovefinreportpartnerRow(ByVal row As finreportpartnerRow)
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
            attribute2.FixedValue = "finreportpartnerDataTable"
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
    Partial Public Class listaprojekataDataTable
        Inherits Global.System.Data.TypedTableBase(Of listaprojekataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "listaprojekata"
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
        Public ReadOnly Property NazivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaziv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VrstaobjektaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVrstaobjekta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrojugovoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojugovora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PovrsinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPovrsina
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As listaprojekataRow
            Get
                Return CType(Me.Rows(index),listaprojekataRow)
            End Get
        End Property
        
        Public Event listaprojekataRowChanging As listaprojekataRowChangeEventHandler
        
        Public Event listaprojekataRowChanged As listaprojekataRowChangeEventHandler
        
        Public Event listaprojekataRowDeleting As listaprojekataRowChangeEventHandler
        
        Public Event listaprojekataRowDeleted As listaprojekataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddlistaprojekataRow(ByVal row As listaprojekataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddlistaprojekataRow(ByVal Brojprojekta As String, ByVal Naziv As String, ByVal Vrstaobjekta As String, ByVal Status As String, ByVal Brojugovora As String, ByVal ZOP As String, ByVal Povrsina As Decimal) As listaprojekataRow
            Dim listaprojekataRowAdded As listaprojekataRow = CType(Me.NewRow,listaprojekataRow)
            Dim columnValuesArray() As Object = New Object() {Brojprojekta, Naziv, Vrstaobjekta, Status, Brojugovora, ZOP, Povrsina}
            listaprojekataRowAdded.ItemArray = columnValuesArray
            Me.Rows.Add(listaprojekataRowAdded)
            Return listaprojekataRowAdded
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As listaprojekataDataTable = CType(MyBase.Clone,listaprojekataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New listaprojekataDataTable
        End Function
        
    End Class
    
End Class
