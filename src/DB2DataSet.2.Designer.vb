Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Djelatnici")) Is Nothing) Then
                MyBase.Tables.Add(New DjelatniciDataTable(ds.Tables("Djelatnici")))
            End If
            If (Not (ds.Tables("FIN")) Is Nothing) Then
                MyBase.Tables.Add(New FINDataTable(ds.Tables("FIN")))
            End If
            If (Not (ds.Tables("Osnovnipodaci")) Is Nothing) Then
                MyBase.Tables.Add(New OsnovnipodaciDataTable(ds.Tables("Osnovnipodaci")))
            End If
            If (Not (ds.Tables("Partneri")) Is Nothing) Then
                MyBase.Tables.Add(New PartneriDataTable(ds.Tables("Partneri")))
            End If
            If (Not (ds.Tables("Periodi")) Is Nothing) Then
                MyBase.Tables.Add(New PeriodiDataTable(ds.Tables("Periodi")))
            End If
            If (Not (ds.Tables("Primljenepodloge")) Is Nothing) Then
                MyBase.Tables.Add(New PrimljenepodlogeDataTable(ds.Tables("Primljenepodloge")))
            End If
            If (Not (ds.Tables("Statusifinancija")) Is Nothing) Then
                MyBase.Tables.Add(New StatusifinancijaDataTable(ds.Tables("Statusifinancija")))
            End If
            If (Not (ds.Tables("Statusiugovora")) Is Nothing) Then
                MyBase.Tables.Add(New StatusiugovoraDataTable(ds.Tables("Statusiugovora")))
            End If
            If (Not (ds.Tables("Troskovidjelatnika")) Is Nothing) Then
                MyBase.Tables.Add(New TroskovidjelatnikaDataTable(ds.Tables("Troskovidjelatnika")))
            End If
            If (Not (ds.Tables("Troskoviprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New TroskoviprojektaDataTable(ds.Tables("Troskoviprojekta")))
            End If
            If (Not (ds.Tables("UG")) Is Nothing) Then
                MyBase.Tables.Add(New UGDataTable(ds.Tables("UG")))
            End If
            If (Not (ds.Tables("Vrsteobjekta")) Is Nothing) Then
                MyBase.Tables.Add(New VrsteobjektaDataTable(ds.Tables("Vrsteobjekta")))
            End If
            If (Not (ds.Tables("Vrsteprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New VrsteprojektaDataTable(ds.Tables("Vrsteprojekta")))
            End If
            If (Not (ds.Tables("Vrstetroskova")) Is Nothing) Then
                MyBase.Tables.Add(New VrstetroskovaDataTable(ds.Tables("Vrstetroskova")))
            End If
            If (Not (ds.Tables("finrealizacija")) Is Nothing) Then
                MyBase.Tables.Add(New finrealizacijaDataTable(ds.Tables("finrealizacija")))
            End If
            If (Not (ds.Tables("reportugovor")) Is Nothing) Then
                MyBase.Tables.Add(New reportugovorDataTable(ds.Tables("reportugovor")))
            End If
            If (Not (ds.Tables("reportfinancije")) Is Nothing) Then
                MyBase.Tables.Add(New reportfinancijeDataTable(ds.Tables("reportfinancije")))
            End If
            If (Not (ds.Tables("opcireport")) Is Nothing) Then
                MyBase.Tables.Add(New opcireportDataTable(ds.Tables("opcireport")))
            End If
            If (Not (ds.Tables("aplic")) Is Nothing) Then
                MyBase.Tables.Add(New aplicDataTable(ds.Tables("aplic")))
            End If
            If (Not (ds.Tables("finreportpartner")) Is Nothing) Then
                MyBase.Tables.Add(New finreportpartnerDataTable(ds.Tables("finreportpartner")))
            End If
            If (Not (ds.Tables("listaprojekata")) Is Nothing) Then
                MyBase.Tables.Add(New listaprojekataDataTable(ds.Tables("listaprojekata")))
            End If
            If (Not (ds.Tables("osnovnidatagrid")) Is Nothing) Then
                MyBase.Tables.Add(New osnovnidatagridDataTable(ds.Tables("osnovnidatagrid")))
            End If
            If (Not (ds.Tables("dokumentacija")) Is Nothing) Then
                MyBase.Tables.Add(New dokumentacijaDataTable(ds.Tables("dokumentacija")))
            End If
            If (Not (ds.Tables("kontaktosobe")) Is Nothing) Then
                MyBase.Tables.Add(New kontaktosobeDataTable(ds.Tables("kontaktosobe")))
            End If
            If (Not (ds.Tables("djelatnicinaprojektu")) Is Nothing) Then
                MyBase.Tables.Add(New djelatnicinaprojektuDataTable(ds.Tables("djelatnicinaprojektu")))
            End If
            If (Not (ds.Tables("trosdjel2")) Is Nothing) Then
                MyBase.Tables.Add(New trosdjel2DataTable(ds.Tables("trosdjel2")))
            End If
            If (Not (ds.Tables("dnevnikradapoidprojekta")) Is Nothing) Then
                MyBase.Tables.Add(New dnevnikradapoidprojektaDataTable(ds.Tables("dnevnikradapoidprojekta")))
            End If
            If (Not (ds.Tables("opciquery")) Is Nothing) Then
                MyBase.Tables.Add(New opciqueryDataTable(ds.Tables("opciquery")))
            End If
            If (Not (ds.Tables("verbaze")) Is Nothing) Then
                MyBase.Tables.Add(New verbazeDataTable(ds.Tables("verbaze")))
            End If
            If (Not (ds.Tables("brisanjeradova")) Is Nothing) Then
                MyBase.Tables.Add(New brisanjeradovaDataTable(ds.Tables("brisanjeradova")))
            End If
            If (Not (ds.Tables("korisnici")) Is Nothing) Then
                MyBase.Tables.Add(New korisniciDataTable(ds.Tables("korisnici")))
            End If
            If (Not (ds.Tables("cijelalista")) Is Nothing) Then
                MyBase.Tables.Add(New cijelalistaDataTable(ds.Tables("cijelalista")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableDjelatnici = CType(MyBase.Tables("Djelatnici"),DjelatniciDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDjelatnici) Is Nothing) Then
                Me.tableDjelatnici.InitVars
            End If
        End If
        Me.tableFIN = CType(MyBase.Tables("FIN"),FINDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFIN) Is Nothing) Then
                Me.tableFIN.InitVars
            End If
        End If
        Me.tableOsnovnipodaci = CType(MyBase.Tables("Osnovnipodaci"),OsnovnipodaciDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOsnovnipodaci) Is Nothing) Then
                Me.tableOsnovnipodaci.InitVars
            End If
        End If
        Me.tablePartneri = CType(MyBase.Tables("Partneri"),PartneriDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartneri) Is Nothing) Then
                Me.tablePartneri.InitVars
            End If
        End If
        Me.tablePeriodi = CType(MyBase.Tables("Periodi"),PeriodiDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePeriodi) Is Nothing) Then
                Me.tablePeriodi.InitVars
            End If
        End If
        Me.tablePrimljenepodloge = CType(MyBase.Tables("Primljenepodloge"),PrimljenepodlogeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrimljenepodloge) Is Nothing) Then
                Me.tablePrimljenepodloge.InitVars
            End If
        End If
        Me.tableStatusifinancija = CType(MyBase.Tables("Statusifinancija"),StatusifinancijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusifinancija) Is Nothing) Then
                Me.tableStatusifinancija.InitVars
            End If
        End If
        Me.tableStatusiugovora = CType(MyBase.Tables("Statusiugovora"),StatusiugovoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatusiugovora) Is Nothing) Then
                Me.tableStatusiugovora.InitVars
            End If
        End If
        Me.tableTroskovidjelatnika = CType(MyBase.Tables("Troskovidjelatnika"),TroskovidjelatnikaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTroskovidjelatnika) Is Nothing) Then
                Me.tableTroskovidjelatnika.InitVars
            End If
        End If
        Me.tableTroskoviprojekta = CType(MyBase.Tables("Troskoviprojekta"),TroskoviprojektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTroskoviprojekta) Is Nothing) Then
                Me.tableTroskoviprojekta.InitVars
            End If
        End If
        Me.tableUG = CType(MyBase.Tables("UG"),UGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUG) Is Nothing) Then
                Me.tableUG.InitVars
            End If
        End If
        Me.tableVrsteobjekta = CType(MyBase.Tables("Vrsteobjekta"),VrsteobjektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrsteobjekta) Is Nothing) Then
                Me.tableVrsteobjekta.InitVars
            End If
        End If
        Me.tableVrsteprojekta = CType(MyBase.Tables("Vrsteprojekta"),VrsteprojektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrsteprojekta) Is Nothing) Then
                Me.tableVrsteprojekta.InitVars
            End If
        End If
        Me.tableVrstetroskova = CType(MyBase.Tables("Vrstetroskova"),VrstetroskovaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVrstetroskova) Is Nothing) Then
                Me.tableVrstetroskova.InitVars
            End If
        End If
        Me.tablefinrealizacija = CType(MyBase.Tables("finrealizacija"),finrealizacijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinrealizacija) Is Nothing) Then
                Me.tablefinrealizacija.InitVars
            End If
        End If
        Me.tablereportugovor = CType(MyBase.Tables("reportugovor"),reportugovorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereportugovor) Is Nothing) Then
                Me.tablereportugovor.InitVars
            End If
        End If
        Me.tablereportfinancije = CType(MyBase.Tables("reportfinancije"),reportfinancijeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablereportfinancije) Is Nothing) Then
                Me.tablereportfinancije.InitVars
            End If
        End If
        Me.tableopcireport = CType(MyBase.Tables("opcireport"),opcireportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopcireport) Is Nothing) Then
                Me.tableopcireport.InitVars
            End If
        End If
        Me.tableaplic = CType(MyBase.Tables("aplic"),aplicDataTable)
        If (initTable = true) Then
            If (Not (Me.tableaplic) Is Nothing) Then
                Me.tableaplic.InitVars
            End If
        End If
        Me.tablefinreportpartner = CType(MyBase.Tables("finreportpartner"),finreportpartnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefinreportpartner) Is Nothing) Then
                Me.tablefinreportpartner.InitVars
            End If
        End If
        Me.tablelistaprojekata = CType(MyBase.Tables("listaprojekata"),listaprojekataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelistaprojekata) Is Nothing) Then
                Me.tablelistaprojekata.InitVars
            End If
        End If
        Me.tableosnovnidatagrid = CType(MyBase.Tables("osnovnidatagrid"),osnovnidatagridDataTable)
        If (initTable = true) Then
            If (Not (Me.tableosnovnidatagrid) Is Nothing) Then
                Me.tableosnovnidatagrid.InitVars
            End If
        End If
        Me.tabledokumentacija = CType(MyBase.Tables("dokumentacija"),dokumentacijaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledokumentacija) Is Nothing) Then
                Me.tabledokumentacija.InitVars
            End If
        End If
        Me.tablekontaktosobe = CType(MyBase.Tables("kontaktosobe"),kontaktosobeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekontaktosobe) Is Nothing) Then
                Me.tablekontaktosobe.InitVars
            End If
        End If
        Me.tabledjelatnicinaprojektu = CType(MyBase.Tables("djelatnicinaprojektu"),djelatnicinaprojektuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledjelatnicinaprojektu) Is Nothing) Then
                Me.tabledjelatnicinaprojektu.InitVars
            End If
        End If
        Me.tabletrosdjel2 = CType(MyBase.Tables("trosdjel2"),trosdjel2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletrosdjel2) Is Nothing) Then
                Me.tabletrosdjel2.InitVars
            End If
        End If
        Me.tablednevnikradapoidprojekta = CType(MyBase.Tables("dnevnikradapoidprojekta"),dnevnikradapoidprojektaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablednevnikradapoidprojekta) Is Nothing) Then
                Me.tablednevnikradapoidprojekta.InitVars
            End If
        End If
        Me.tableopciquery = CType(MyBase.Tables("opciquery"),opciqueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableopciquery) Is Nothing) Then
                Me.tableopciquery.InitVars
            End If
        End If
        Me.tableverbaze = CType(MyBase.Tables("verbaze"),verbazeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableverbaze) Is Nothing) Then
                Me.tableverbaze.InitVars
            End If
        End If
        Me.tablebrisanjeradova = CType(MyBase.Tables("brisanjeradova"),brisanjeradovaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebrisanjeradova) Is Nothing) Then
                Me.tablebrisanjeradova.InitVars
            End If
        End If
        Me.tablekorisnici = CType(MyBase.Tables("korisnici"),korisniciDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekorisnici) Is Nothing) Then
                Me.tablekorisnici.InitVars
            End If
        End If
        Me.tablecijelalista = CType(MyBase.Tables("cijelalista"),cijelalistaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecijelalista) Is Nothing) Then
                Me.tablecijelalista.InitVars
            End If
        End If
        Me.relationOsnovnipodaci_FIN = Me.Relations("Osnovnipodaci_FIN")
        Me.relationOsnovnipodaci_Primljenepodloge = Me.Relations("Osnovnipodaci_Primljenepodloge")
        Me.relationOsnovnipodaci_Troskovidjelatnika = Me.Relations("Osnovnipodaci_Troskovidjelatnika")
        Me.relationOsnovnipodaci_Troskoviprojekta = Me.Relations("Osnovnipodaci_Troskoviprojekta")
        Me.relationOsnovnipodaci_UG = Me.Relations("Osnovnipodaci_UG")
        Me.relationOsnovnipodaci_dokumentacija = Me.Relations("Osnovnipodaci_dokumentacija")
        Me.relationPartneri_kontaktosobe = Me.Relations("Partneri_kontaktosobe")
        Me.relationOsnovnipodaci_trosdjel2 = Me.Relations("Osnovnipodaci_trosdjel2")
        Me.relationOsnovnipodaci_djelatnicinaprojektu = Me.Relations("Osnovnipodaci_djelatnicinaprojektu")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DB2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DB2DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDjelatnici = New DjelatniciDataTable()
        MyBase.Tables.Add(Me.tableDjelatnici)
        Me.tableFIN = New FINDataTable()
        MyBase.Tables.Add(Me.tableFIN)
        Me.tableOsnovnipodaci = New OsnovnipodaciDataTable()
        MyBase.Tables.Add(Me.tableOsnovnipodaci)
        Me.tablePartneri = New PartneriDataTable()
        MyBase.Tables.Add(Me.tablePartneri)
        Me.tablePeriodi = New PeriodiDataTable()
        MyBase.Tables.Add(Me.tablePeriodi)
        Me.tablePrimljenepodloge = New PrimljenepodlogeDataTable()
        MyBase.Tables.Add(Me.tablePrimljenepodloge)
        Me.tableStatusifinancija = New StatusifinancijaDataTable()
        MyBase.Tables.Add(Me.tableStatusifinancija)
        Me.tableStatusiugovora = New StatusiugovoraDataTable()
        MyBase.Tables.Add(Me.tableStatusiugovora)
        Me.tableTroskovidjelatnika = New TroskovidjelatnikaDataTable()
        MyBase.Tables.Add(Me.tableTroskovidjelatnika)
        Me.tableTroskoviprojekta = New TroskoviprojektaDataTable()
        MyBase.Tables.Add(Me.tableTroskoviprojekta)
        Me.tableUG = New UGDataTable()
        MyBase.Tables.Add(Me.tableUG)
        Me.tableVrsteobjekta = New VrsteobjektaDataTable()
        MyBase.Tables.Add(Me.tableVrsteobjekta)
        Me.tableVrsteprojekta = New VrsteprojektaDataTable()
        MyBase.Tables.Add(Me.tableVrsteprojekta)
        Me.tableVrstetroskova = New VrstetroskovaDataTable()
        MyBase.Tables.Add(Me.tableVrstetroskova)
        Me.tablefinrealizacija = New finrealizacijaDataTable()
        MyBase.Tables.Add(Me.tablefinrealizacija)
        Me.tablereportugovor = New reportugovorDataTable()
        MyBase.Tables.Add(Me.tablereportugovor)
        Me.tablereportfinancije = New reportfinancijeDataTable()
        MyBase.Tables.Add(Me.tablereportfinancije)
        Me.tableopcireport = New opcireportDataTable()
        MyBase.Tables.Add(Me.tableopcireport)
        Me.tableaplic = New aplicDataTable()
        MyBase.Tables.Add(Me.tableaplic)
        Me.tablefinreportpartner = New finreportpartnerDataTable()
        MyBase.Tables.Add(Me.tablefinreportpartner)
        Me.tablelistaprojekata = New listaprojekataDataTable()
        MyBase.Tables.Add(Me.tablelistaprojekata)
        Me.tableosnovnidatagrid = New osnovnidatagridDataTable()
        MyBase.Tables.Add(Me.tableosnovnidatagrid)
        Me.tabledokumentacija = New dokumentacijaDataTable()
        MyBase.Tables.Add(Me.tabledokumentacija)
        Me.tablekontaktosobe = New kontaktosobeDataTable()
        MyBase.Tables.Add(Me.tablekontaktosobe)
        Me.tabledjelatnicinaprojektu = New djelatnicinaprojektuDataTable()
        MyBase.Tables.Add(Me.tabledjelatnicinaprojektu)
        Me.tabletrosdjel2 = New trosdjel2DataTable()
        MyBase.Tables.Add(Me.tabletrosdjel2)
        Me.tablednevnikradapoidprojekta = New dnevnikradapoidprojektaDataTable()
        MyBase.Tables.Add(Me.tablednevnikradapoidprojekta)
        Me.tableopciquery = New opciqueryDataTable()
        MyBase.Tables.Add(Me.tableopciquery)
        Me.tableverbaze = New verbazeDataTable()
        MyBase.Tables.Add(Me.tableverbaze)
        Me.tablebrisanjeradova = New brisanjeradovaDataTable()
        MyBase.Tables.Add(Me.tablebrisanjeradova)
        Me.tablekorisnici = New korisniciDataTable()
        MyBase.Tables.Add(Me.tablekorisnici)
        Me.tablecijelalista = New cijelalistaDataTable()
        MyBase.Tables.Add(Me.tablecijelalista)
        Me.relationOsnovnipodaci_FIN = New Global.System.Data.DataRelation("Osnovnipodaci_FIN", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFIN.ProjektIDColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_FIN)
        Me.relationOsnovnipodaci_Primljenepodloge = New Global.System.Data.DataRelation("Osnovnipodaci_Primljenepodloge", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tablePrimljenepodloge.ProjektIDColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_Primljenepodloge)
        Me.relationOsnovnipodaci_Troskovidjelatnika = New Global.System.Data.DataRelation("Osnovnipodaci_Troskovidjelatnika", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTroskovidjelatnika.ProjektIDColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_Troskovidjelatnika)
        Me.relationOsnovnipodaci_Troskoviprojekta = New Global.System.Data.DataRelation("Osnovnipodaci_Troskoviprojekta", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tableTroskoviprojekta.ProjektIDColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_Troskoviprojekta)
        Me.relationOsnovnipodaci_UG = New Global.System.Data.DataRelation("Osnovnipodaci_UG", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUG.ProjektIDColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_UG)
        Me.relationOsnovnipodaci_dokumentacija = New Global.System.Data.DataRelation("Osnovnipodaci_dokumentacija", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tabledokumentacija.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_dokumentacija)
        Me.relationPartneri_kontaktosobe = New Global.System.Data.DataRelation("Partneri_kontaktosobe", New Global.System.Data.DataColumn() {Me.tablePartneri.IDColumn}, New Global.System.Data.DataColumn() {Me.tablekontaktosobe.idpartneraColumn}, false)
        Me.Relations.Add(Me.relationPartneri_kontaktosobe)
        Me.relationOsnovnipodaci_trosdjel2 = New Global.System.Data.DataRelation("Osnovnipodaci_trosdjel2", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletrosdjel2.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_trosdjel2)
        Me.relationOsnovnipodaci_djelatnicinaprojektu = New Global.System.Data.DataRelation("Osnovnipodaci_djelatnicinaprojektu", New Global.System.Data.DataColumn() {Me.tableOsnovnipodaci.IDColumn}, New Global.System.Data.DataColumn() {Me.tabledjelatnicinaprojektu.idprojektaColumn}, false)
        Me.Relations.Add(Me.relationOsnovnipodaci_djelatnicinaprojektu)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDjelatnici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFIN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOsnovnipodaci() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePartneri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePeriodi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePrimljenepodloge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatusifinancija() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatusiugovora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTroskovidjelatnika() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTroskoviprojekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrsteobjekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrsteprojekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVrstetroskova() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefinrealizacija() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializereportugovor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializereportfinancije() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeopcireport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeaplic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefinreportpartner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializelistaprojekata() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeosnovnidatagrid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedokumentacija() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekontaktosobe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedjelatnicinaprojektu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetrosdjel2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializednevnikradapoidprojekta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeopciquery() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeverbaze() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializebrisanjeradova() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializekorisnici() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecijelalista() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
