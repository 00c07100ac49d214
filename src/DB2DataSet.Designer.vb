Option Strict Off
Option Explicit On

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.Serializable(),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("DB2DataSet"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDjelatnici As DjelatniciDataTable
    
    Private tableFIN As FINDataTable
    
    Private tableOsnovnipodaci As OsnovnipodaciDataTable
    
    Private tablePartneri As PartneriDataTable
    
    Private tablePeriodi As PeriodiDataTable
    
    Private tablePrimljenepodloge As PrimljenepodlogeDataTable
    
    Private tableStatusifinancija As StatusifinancijaDataTable
    
    Private tableStatusiugovora As StatusiugovoraDataTable
    
    Private tableTroskovidjelatnika As TroskovidjelatnikaDataTable
    
    Private tableTroskoviprojekta As TroskoviprojektaDataTable
    
    Private tableUG As UGDataTable
    
    Private tableVrsteobjekta As VrsteobjektaDataTable
    
    Private tableVrsteprojekta As VrsteprojektaDataTable
    
    Private tableVrstetroskova As VrstetroskovaDataTable
    
    Private tablefinrealizacija As finrealizacijaDataTable
    
    Private tablereportugovor As reportugovorDataTable
    
    Private tablereportfinancije As reportfinancijeDataTable
    
    Private tableopcireport As opcireportDataTable
    
    Private tableaplic As aplicDataTable
    
    Private tablefinreportpartner As finreportpartnerDataTable
    
    Private tablelistaprojekata As listaprojekataDataTable
    
    Private tableosnovnidatagrid As osnovnidatagridDataTable
    
    Private tabledokumentacija As dokumentacijaDataTable
    
    Private tablekontaktosobe As kontaktosobeDataTable
    
    Private tabledjelatnicinaprojektu As djelatnicinaprojektuDataTable
    
    Private tabletrosdjel2 As trosdjel2DataTable
    
    Private tablednevnikradapoidprojekta As dnevnikradapoidprojektaDataTable
    
    Private tableopciquery As opciqueryDataTable
    
    Private tableverbaze As verbazeDataTable
    
    Private tablebrisanjeradova As brisanjeradovaDataTable
    
    Private tablekorisnici As korisniciDataTable
    
    Private tablecijelalista As cijelalistaDataTable
    
    Private relationOsnovnipodaci_FIN As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_Primljenepodloge As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_Troskovidjelatnika As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_Troskoviprojekta As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_UG As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_dokumentacija As Global.System.Data.DataRelation
    
    Private relationPartneri_kontaktosobe As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_trosdjel2 As Global.System.Data.DataRelation
    
    Private relationOsnovnipodaci_djelatnicinaprojektu As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
    Public ReadOnly Property Djelatnici() As DjelatniciDataTable
        Get
            Return Me.tableDjelatnici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FIN() As FINDataTable
        Get
            Return Me.tableFIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Osnovnipodaci() As OsnovnipodaciDataTable
        Get
            Return Me.tableOsnovnipodaci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partneri() As PartneriDataTable
        Get
            Return Me.tablePartneri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Periodi() As PeriodiDataTable
        Get
            Return Me.tablePeriodi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Primljenepodloge() As PrimljenepodlogeDataTable
        Get
            Return Me.tablePrimljenepodloge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Statusifinancija() As StatusifinancijaDataTable
        Get
            Return Me.tableStatusifinancija
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Statusiugovora() As StatusiugovoraDataTable
        Get
            Return Me.tableStatusiugovora
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Troskovidjelatnika() As TroskovidjelatnikaDataTable
        Get
            Return Me.tableTroskovidjelatnika
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Troskoviprojekta() As TroskoviprojektaDataTable
        Get
            Return Me.tableTroskoviprojekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UG() As UGDataTable
        Get
            Return Me.tableUG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrsteobjekta() As VrsteobjektaDataTable
        Get
            Return Me.tableVrsteobjekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrsteprojekta() As VrsteprojektaDataTable
        Get
            Return Me.tableVrsteprojekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vrstetroskova() As VrstetroskovaDataTable
        Get
            Return Me.tableVrstetroskova
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property finrealizacija() As finrealizacijaDataTable
        Get
            Return Me.tablefinrealizacija
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reportugovor() As reportugovorDataTable
        Get
            Return Me.tablereportugovor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property reportfinancije() As reportfinancijeDataTable
        Get
            Return Me.tablereportfinancije
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property opcireport() As opcireportDataTable
        Get
            Return Me.tableopcireport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property aplic() As aplicDataTable
        Get
            Return Me.tableaplic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property finreportpartner() As finreportpartnerDataTable
        Get
            Return Me.tablefinreportpartner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listaprojekata() As listaprojekataDataTable
        Get
            Return Me.tablelistaprojekata
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property osnovnidatagrid() As osnovnidatagridDataTable
        Get
            Return Me.tableosnovnidatagrid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dokumentacija() As dokumentacijaDataTable
        Get
            Return Me.tabledokumentacija
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kontaktosobe() As kontaktosobeDataTable
        Get
            Return Me.tablekontaktosobe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property djelatnicinaprojektu() As djelatnicinaprojektuDataTable
        Get
            Return Me.tabledjelatnicinaprojektu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property trosdjel2() As trosdjel2DataTable
        Get
            Return Me.tabletrosdjel2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dnevnikradapoidprojekta() As dnevnikradapoidprojektaDataTable
        Get
            Return Me.tablednevnikradapoidprojekta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property opciquery() As opciqueryDataTable
        Get
            Return Me.tableopciquery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property verbaze() As verbazeDataTable
        Get
            Return Me.tableverbaze
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property brisanjeradova() As brisanjeradovaDataTable
        Get
            Return Me.tablebrisanjeradova
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property korisnici() As korisniciDataTable
        Get
            Return Me.tablekorisnici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cijelalista() As cijelalistaDataTable
        Get
            Return Me.tablecijelalista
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
        Dim cln As DB2DataSet = CType(MyBase.Clone,DB2DataSet)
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
    
End Class
