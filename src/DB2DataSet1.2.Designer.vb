Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class opcireportDataTable
        Inherits Global.System.Data.TypedTableBase(Of opcireportRow)
        
        Public Event opcireportRowChanged As opcireportRowChangeEventHandler
        
        Public Event opcireportRowDeleting As opcireportRowChangeEventHandler
        
        Public Event opcireportRowDeleted As opcireportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddopcireportRow(ByVal row As opcireportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddopcireportRow( _
                    ByVal Brojprojekta As String,  _
                    ByVal Investitor As Integer,  _
                    ByVal Vrstaprojekta As Integer,  _
                    ByVal Podloga As String,  _
                    ByVal Podloga2 As String,  _
                    ByVal Podloga3 As String,  _
                    ByVal Podloga4 As String,  _
                    ByVal Podloga5 As String,  _
                    ByVal Podloga6 As String,  _
                    ByVal Podloga7 As String,  _
                    ByVal Podloga8 As String,  _
                    ByVal Podloga9 As String,  _
                    ByVal Podloga10 As String,  _
                    ByVal Podloga11 As String,  _
                    ByVal Podloga12 As String,  _
                    ByVal Podloga13 As String,  _
                    ByVal Podloga14 As String,  _
                    ByVal Podloga15 As String,  _
                    ByVal Podloga16 As String,  _
                    ByVal Podloga17 As String,  _
                    ByVal Podloga18 As String,  _
                    ByVal Podloga19 As String,  _
                    ByVal Podloga20 As String,  _
                    ByVal Podloga21 As String,  _
                    ByVal Podloga22 As String,  _
                    ByVal Podloga23 As String,  _
                    ByVal Podloga24 As String,  _
                    ByVal Podloga25 As String,  _
                    ByVal Podloga26 As String,  _
                    ByVal Podloga27 As String,  _
                    ByVal Podloga28 As String,  _
                    ByVal Podloga29 As String,  _
                    ByVal Podloga30 As String,  _
                    ByVal Tipobjekta As Integer,  _
                    ByVal Period As Integer,  _
                    ByVal ZOP As String,  _
                    ByVal Brojugovora As String,  _
                    ByVal Statusugovora As Integer,  _
                    ByVal Idejniugovor As Decimal,  _
                    ByVal Glavniugovor As Decimal,  _
                    ByVal Izvedbeniugovor As Decimal,  _
                    ByVal Vrijednostugovora As Decimal,  _
                    ByVal Brojponude As String,  _
                    ByVal Cijenagradnje As Decimal,  _
                    ByVal Povrsina As Decimal,  _
                    ByVal Vrijednostinvesticije As Decimal,  _
                    ByVal Postotak As Decimal,  _
                    ByVal Cijenapom2 As Decimal,  _
                    ByVal Opis As String,  _
                    ByVal Isplativost As Decimal,  _
                    ByVal Naziv As String) As opcireportRow
            Dim rowopcireportRow As opcireportRow = CType(Me.NewRow,opcireportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Brojprojekta, Investitor, Vrstaprojekta, Podloga, Podloga2, Podloga3, Podloga4, Podloga5, Podloga6, Podloga7, Podloga8, Podloga9, Podloga10, Podloga11, Podloga12, Podloga13, Podloga14, Podloga15, Podloga16, Podloga17, Podloga18, Podloga19, Podloga20, Podloga21, Podloga22, Podloga23, Podloga24, Podloga25, Podloga26, Podloga27, Podloga28, Podloga29, Podloga30, Tipobjekta, Period, ZOP, Brojugovora, Statusugovora, Idejniugovor, Glavniugovor, Izvedbeniugovor, Vrijednostugovora, Brojponude, Cijenagradnje, Povrsina, Vrijednostinvesticije, Postotak, Cijenapom2, Opis, Isplativost, Naziv}
            rowopcireportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowopcireportRow)
            Return rowopcireportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As opcireportDataTable = CType(MyBase.Clone,opcireportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New opcireportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnBrojprojekta = MyBase.Columns("Brojprojekta")
            Me.columnInvestitor = MyBase.Columns("Investitor")
            Me.columnVrstaprojekta = MyBase.Columns("Vrstaprojekta")
            Me.columnPodloga = MyBase.Columns("Podloga")
            Me.columnPodloga2 = MyBase.Columns("Podloga2")
            Me.columnPodloga3 = MyBase.Columns("Podloga3")
            Me.columnPodloga4 = MyBase.Columns("Podloga4")
            Me.columnPodloga5 = MyBase.Columns("Podloga5")
            Me.columnPodloga6 = MyBase.Columns("Podloga6")
            Me.columnPodloga7 = MyBase.Columns("Podloga7")
            Me.columnPodloga8 = MyBase.Columns("Podloga8")
            Me.columnPodloga9 = MyBase.Columns("Podloga9")
            Me.columnPodloga10 = MyBase.Columns("Podloga10")
            Me.columnPodloga11 = MyBase.Columns("Podloga11")
            Me.columnPodloga12 = MyBase.Columns("Podloga12")
            Me.columnPodloga13 = MyBase.Columns("Podloga13")
            Me.columnPodloga14 = MyBase.Columns("Podloga14")
            Me.columnPodloga15 = MyBase.Columns("Podloga15")
            Me.columnPodloga16 = MyBase.Columns("Podloga16")
            Me.columnPodloga17 = MyBase.Columns("Podloga17")
            Me.columnPodloga18 = MyBase.Columns("Podloga18")
            Me.columnPodloga19 = MyBase.Columns("Podloga19")
            Me.columnPodloga20 = MyBase.Columns("Podloga20")
            Me.columnPodloga21 = MyBase.Columns("Podloga21")
            Me.columnPodloga22 = MyBase.Columns("Podloga22")
            Me.columnPodloga23 = MyBase.Columns("Podloga23")
            Me.columnPodloga24 = MyBase.Columns("Podloga24")
            Me.columnPodloga25 = MyBase.Columns("Podloga25")
            Me.columnPodloga26 = MyBase.Columns("Podloga26")
            Me.columnPodloga27 = MyBase.Columns("Podloga27")
            Me.columnPodloga28 = MyBase.Columns("Podloga28")
            Me.columnPodloga29 = MyBase.Columns("Podloga29")
            Me.columnPodloga30 = MyBase.Columns("Podloga30")
            Me.columnTipobjekta = MyBase.Columns("Tipobjekta")
            Me.columnPeriod = MyBase.Columns("Period")
            Me.columnZOP = MyBase.Columns("ZOP")
            Me.columnBrojugovora = MyBase.Columns("Brojugovora")
            Me.columnStatusugovora = MyBase.Columns("Statusugovora")
            Me.columnIdejniugovor = MyBase.Columns("Idejniugovor")
            Me.columnGlavniugovor = MyBase.Columns("Glavniugovor")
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
            Me.columnNaziv = MyBase.Columns("Naziv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnBrojprojekta = New Global.System.Data.DataColumn("Brojprojekta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojprojekta)
            Me.columnInvestitor = New Global.System.Data.DataColumn("Investitor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestitor)
            Me.columnVrstaprojekta = New Global.System.Data.DataColumn("Vrstaprojekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVrstaprojekta)
            Me.columnPodloga = New Global.System.Data.DataColumn("Podloga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga)
            Me.columnPodloga2 = New Global.System.Data.DataColumn("Podloga2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga2)
            Me.columnPodloga3 = New Global.System.Data.DataColumn("Podloga3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga3)
            Me.columnPodloga4 = New Global.System.Data.DataColumn("Podloga4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga4)
            Me.columnPodloga5 = New Global.System.Data.DataColumn("Podloga5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga5)
            Me.columnPodloga6 = New Global.System.Data.DataColumn("Podloga6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga6)
            Me.columnPodloga7 = New Global.System.Data.DataColumn("Podloga7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga7)
            Me.columnPodloga8 = New Global.System.Data.DataColumn("Podloga8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga8)
            Me.columnPodloga9 = New Global.System.Data.DataColumn("Podloga9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga9)
            Me.columnPodloga10 = New Global.System.Data.DataColumn("Podloga10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga10)
            Me.columnPodloga11 = New Global.System.Data.DataColumn("Podloga11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga11)
            Me.columnPodloga12 = New Global.System.Data.DataColumn("Podloga12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga12)
            Me.columnPodloga13 = New Global.System.Data.DataColumn("Podloga13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga13)
            Me.columnPodloga14 = New Global.System.Data.DataColumn("Podloga14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga14)
            Me.columnPodloga15 = New Global.System.Data.DataColumn("Podloga15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga15)
            Me.columnPodloga16 = New Global.System.Data.DataColumn("Podloga16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga16)
            Me.columnPodloga17 = New Global.System.Data.DataColumn("Podloga17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga17)
            Me.columnPodloga18 = New Global.System.Data.DataColumn("Podloga18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga18)
            Me.columnPodloga19 = New Global.System.Data.DataColumn("Podloga19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga19)
            Me.columnPodloga20 = New Global.System.Data.DataColumn("Podloga20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga20)
            Me.columnPodloga21 = New Global.System.Data.DataColumn("Podloga21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga21)
            Me.columnPodloga22 = New Global.System.Data.DataColumn("Podloga22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga22)
            Me.columnPodloga23 = New Global.System.Data.DataColumn("Podloga23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga23)
            Me.columnPodloga24 = New Global.System.Data.DataColumn("Podloga24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga24)
            Me.columnPodloga25 = New Global.System.Data.DataColumn("Podloga25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga25)
            Me.columnPodloga26 = New Global.System.Data.DataColumn("Podloga26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga26)
            Me.columnPodloga27 = New Global.System.Data.DataColumn("Podloga27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga27)
            Me.columnPodloga28 = New Global.System.Data.DataColumn("Podloga28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga28)
            Me.columnPodloga29 = New Global.System.Data.DataColumn("Podloga29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga29)
            Me.columnPodloga30 = New Global.System.Data.DataColumn("Podloga30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPodloga30)
            Me.columnTipobjekta = New Global.System.Data.DataColumn("Tipobjekta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipobjekta)
            Me.columnPeriod = New Global.System.Data.DataColumn("Period", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriod)
            Me.columnZOP = New Global.System.Data.DataColumn("ZOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZOP)
            Me.columnBrojugovora = New Global.System.Data.DataColumn("Brojugovora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrojugovora)
            Me.columnStatusugovora = New Global.System.Data.DataColumn("Statusugovora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusugovora)
            Me.columnIdejniugovor = New Global.System.Data.DataColumn("Idejniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdejniugovor)
            Me.columnGlavniugovor = New Global.System.Data.DataColumn("Glavniugovor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGlavniugovor)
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
            Me.columnNaziv = New Global.System.Data.DataColumn("Naziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaziv)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnBrojprojekta.MaxLength = 50
            Me.columnPodloga.MaxLength = 50
            Me.columnPodloga2.MaxLength = 50
            Me.columnPodloga3.MaxLength = 50
            Me.columnPodloga4.MaxLength = 50
            Me.columnPodloga5.MaxLength = 50
            Me.columnPodloga6.MaxLength = 50
            Me.columnPodloga7.MaxLength = 50
            Me.columnPodloga8.MaxLength = 50
            Me.columnPodloga9.MaxLength = 50
            Me.columnPodloga10.MaxLength = 50
            Me.columnPodloga11.MaxLength = 50
            Me.columnPodloga12.MaxLength = 50
            Me.columnPodloga13.MaxLength = 50
            Me.columnPodloga14.MaxLength = 50
            Me.columnPodloga15.MaxLength = 50
            Me.columnPodloga16.MaxLength = 50
            Me.columnPodloga17.MaxLength = 50
            Me.columnPodloga18.MaxLength = 50
            Me.columnPodloga19.MaxLength = 50
            Me.columnPodloga20.MaxLength = 50
            Me.columnPodloga21.MaxLength = 50
            Me.columnPodloga22.MaxLength = 50
            Me.columnPodloga23.MaxLength = 50
            Me.columnPodloga24.MaxLength = 50
            Me.columnPodloga25.MaxLength = 50
            Me.columnPodloga26.MaxLength = 50
            Me.columnPodloga27.MaxLength = 50
            Me.columnPodloga28.MaxLength = 50
            Me.columnPodloga29.MaxLength = 50
            Me.columnPodloga30.MaxLength = 50
            Me.columnZOP.MaxLength = 50
            Me.columnBrojugovora.MaxLength = 50
            Me.columnBrojponude.MaxLength = 50
            Me.columnOpis.MaxLength = 255
            Me.columnNaziv.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewopcireportRow() As opcireportRow
            Return CType(Me.NewRow,opcireportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New opcireportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(opcireportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent opcireportRowChanged(Me, New opcireportRowChangeEvent(CType(e.Row,opcireportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent opcireportRowChanging(Me, New opcireportRowChangeEvent(CType(e.Row,opcireportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent opcireportRowDeleted(Me, New opcireportRowChangeEvent(CType(e.Row,opcireportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent opcireportRowDeleting(Me, New opcireportRowChangeEvent(CType(e.Row,opcireportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveopcireportRow(ByVal row As opcireportRow)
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
            attribute2.FixedValue = "opcireportDataTable"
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
    Partial Public Class aplicDataTable
        Inherits Global.System.Data.TypedTableBase(Of aplicRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aplic"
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
        Public ReadOnly Property InstbrojColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstbroj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InstkeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstkey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As aplicRow
            Get
                Return CType(Me.Rows(index),aplicRow)
            End Get
        End Property
        
        Public Event aplicRowChanging As aplicRowChangeEventHandler
        
        Public Event aplicRowChanged As aplicRowChangeEventHandler
        
        Public Event aplicRowDeleting As aplicRowChangeEventHandler
        
    End Class
    
End Class
