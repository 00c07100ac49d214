<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class detaljiprojekta
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BrojprojektaLabel As System.Windows.Forms.Label
        Dim InvestitorLabel As System.Windows.Forms.Label
        Dim VrstaprojektaLabel As System.Windows.Forms.Label
        Dim TipobjektaLabel As System.Windows.Forms.Label
        Dim PeriodLabel As System.Windows.Forms.Label
        Dim StatusugovoraLabel As System.Windows.Forms.Label
        Dim ZOPLabel As System.Windows.Forms.Label
        Dim BrojugovoraLabel As System.Windows.Forms.Label
        Dim BrojponudeLabel As System.Windows.Forms.Label
        Dim IdejniugovorLabel As System.Windows.Forms.Label
        Dim GlavniugovorLabel As System.Windows.Forms.Label
        Dim IzvedbeniugovorLabel As System.Windows.Forms.Label
        Dim VrijednostugovoraLabel As System.Windows.Forms.Label
        Dim VrijednostinvesticijeLabel As System.Windows.Forms.Label
        Dim PovrsinaLabel As System.Windows.Forms.Label
        Dim OpisLabel As System.Windows.Forms.Label
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.OsnovnipodaciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciTableAdapter = New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter()
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager()
        Me.PartneriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartneriTableAdapter = New Support.DB2DataSetTableAdapters.PartneriTableAdapter()
        Me.VrsteprojektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VrsteprojektaTableAdapter = New Support.DB2DataSetTableAdapters.VrsteprojektaTableAdapter()
        Me.VrsteobjektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VrsteobjektaTableAdapter = New Support.DB2DataSetTableAdapters.VrsteobjektaTableAdapter()
        Me.PeriodiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodiTableAdapter = New Support.DB2DataSetTableAdapters.PeriodiTableAdapter()
        Me.StatusiugovoraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusiugovoraTableAdapter = New Support.DB2DataSetTableAdapters.StatusiugovoraTableAdapter()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciTableAdapter = New Support.DB2DataSetTableAdapters.DjelatniciTableAdapter()
        Me.FINBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FINTableAdapter = New Support.DB2DataSetTableAdapters.FINTableAdapter()
        Me.UGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UGTableAdapter = New Support.DB2DataSetTableAdapters.UGTableAdapter()
        Me.PrimljenepodlogeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrimljenepodlogeTableAdapter = New Support.DB2DataSetTableAdapters.PrimljenepodlogeTableAdapter()
        Me.TroskovidjelatnikaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TroskovidjelatnikaTableAdapter = New Support.DB2DataSetTableAdapters.TroskovidjelatnikaTableAdapter()
        Me.TroskoviprojektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TroskoviprojektaTableAdapter = New Support.DB2DataSetTableAdapters.TroskoviprojektaTableAdapter()
        Me.DokumentacijaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DokumentacijaTableAdapter = New Support.DB2DataSetTableAdapters.dokumentacijaTableAdapter()
        Me.DjelatnicinaprojektuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatnicinaprojektuTableAdapter = New Support.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter()
        Me.Trosdjel2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Trosdjel2TableAdapter = New Support.DB2DataSetTableAdapters.trosdjel2TableAdapter()
        Me.BrojprojektaTextBox = New System.Windows.Forms.TextBox()
        Me.InvestitorComboBox = New System.Windows.Forms.ComboBox()
        Me.VrstaprojektaComboBox = New System.Windows.Forms.ComboBox()
        Me.TipobjektaComboBox = New System.Windows.Forms.ComboBox()
        Me.PeriodComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusugovoraComboBox = New System.Windows.Forms.ComboBox()
        Me.ZOPTextBox = New System.Windows.Forms.TextBox()
        Me.BrojugovoraTextBox = New System.Windows.Forms.TextBox()
        Me.BrojponudeTextBox = New System.Windows.Forms.TextBox()
        Me.IdejniugovorTextBox = New System.Windows.Forms.TextBox()
        Me.GlavniugovorTextBox = New System.Windows.Forms.TextBox()
        Me.IzvedbeniugovorTextBox = New System.Windows.Forms.TextBox()
        Me.VrijednostugovoraTextBox = New System.Windows.Forms.TextBox()
        Me.VrijednostinvesticijeTextBox = New System.Windows.Forms.TextBox()
        Me.PovrsinaTextBox = New System.Windows.Forms.TextBox()
        Me.OpisTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.FINTabPage = New System.Windows.Forms.TabPage()
        Me.FINDataGridView = New System.Windows.Forms.DataGridView()
        Me.UGTabPage = New System.Windows.Forms.TabPage()
        Me.UGDataGridView = New System.Windows.Forms.DataGridView()
        Me.PrimljenepodlogeTabPage = New System.Windows.Forms.TabPage()
        Me.PrimljenepodlogeDataGridView = New System.Windows.Forms.DataGridView()
        Me.TroskovidjelatnikaTabPage = New System.Windows.Forms.TabPage()
        Me.TroskovidjelatnikaDataGridView = New System.Windows.Forms.DataGridView()
        Me.TroskoviprojektaTabPage = New System.Windows.Forms.TabPage()
        Me.TroskoviprojektaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DokumentacijaTabPage = New System.Windows.Forms.TabPage()
        Me.DokumentacijaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DjelatnicinaprojektuTabPage = New System.Windows.Forms.TabPage()
        Me.DjelatnicinaprojektuDataGridView = New System.Windows.Forms.DataGridView()
        Me.DjelatnicinaprojektuDjelatnikComboBox = New System.Windows.Forms.ComboBox()
        Me.DjelatnicinaprojektudjelatnikaColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DjelatnicinaprojektubrojsatiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DjelatnicinaprojektuvrijednostsataColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DjelatnicinaprojektuukupnodjelatnikColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Trosdjel2TabPage = New System.Windows.Forms.TabPage()
        Me.Trosdjel2DataGridView = New System.Windows.Forms.DataGridView()
        Me.Trosdjel2DjelatnikComboBox = New System.Windows.Forms.ComboBox()
        Me.Trosdjel2datumColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Trosdjel2satiColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Trosdjel2djelatnikColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Trosdjel2opisColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        BrojprojektaLabel = New System.Windows.Forms.Label()
        InvestitorLabel = New System.Windows.Forms.Label()
        VrstaprojektaLabel = New System.Windows.Forms.Label()
        TipobjektaLabel = New System.Windows.Forms.Label()
        PeriodLabel = New System.Windows.Forms.Label()
        StatusugovoraLabel = New System.Windows.Forms.Label()
        ZOPLabel = New System.Windows.Forms.Label()
        BrojugovoraLabel = New System.Windows.Forms.Label()
        BrojponudeLabel = New System.Windows.Forms.Label()
        IdejniugovorLabel = New System.Windows.Forms.Label()
        GlavniugovorLabel = New System.Windows.Forms.Label()
        IzvedbeniugovorLabel = New System.Windows.Forms.Label()
        VrijednostugovoraLabel = New System.Windows.Forms.Label()
        VrijednostinvesticijeLabel = New System.Windows.Forms.Label()
        PovrsinaLabel = New System.Windows.Forms.Label()
        OpisLabel = New System.Windows.Forms.Label()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VrsteprojektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VrsteobjektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusiugovoraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimljenepodlogeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskovidjelatnikaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskoviprojektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokumentacijaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnicinaprojektuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trosdjel2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FINDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimljenepodlogeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskovidjelatnikaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskoviprojektaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokumentacijaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnicinaprojektuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trosdjel2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.FINTabPage.SuspendLayout()
        Me.UGTabPage.SuspendLayout()
        Me.PrimljenepodlogeTabPage.SuspendLayout()
        Me.TroskovidjelatnikaTabPage.SuspendLayout()
        Me.TroskoviprojektaTabPage.SuspendLayout()
        Me.DokumentacijaTabPage.SuspendLayout()
        Me.DjelatnicinaprojektuTabPage.SuspendLayout()
        Me.Trosdjel2TabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OsnovnipodaciBindingSource
        '
        Me.OsnovnipodaciBindingSource.DataMember = "Osnovnipodaci"
        Me.OsnovnipodaciBindingSource.DataSource = Me.DB2DataSet
        '
        'OsnovnipodaciTableAdapter
        '
        Me.OsnovnipodaciTableAdapter.ClearBeforeFill = True
        '
        'PartneriBindingSource
        '
        Me.PartneriBindingSource.DataMember = "Partneri"
        Me.PartneriBindingSource.DataSource = Me.DB2DataSet
        '
        'PartneriTableAdapter
        '
        Me.PartneriTableAdapter.ClearBeforeFill = True
        '
        'VrsteprojektaBindingSource
        '
        Me.VrsteprojektaBindingSource.DataMember = "Vrsteprojekta"
        Me.VrsteprojektaBindingSource.DataSource = Me.DB2DataSet
        '
        'VrsteprojektaTableAdapter
        '
        Me.VrsteprojektaTableAdapter.ClearBeforeFill = True
        '
        'VrsteobjektaBindingSource
        '
        Me.VrsteobjektaBindingSource.DataMember = "Vrsteobjekta"
        Me.VrsteobjektaBindingSource.DataSource = Me.DB2DataSet
        '
        'VrsteobjektaTableAdapter
        '
        Me.VrsteobjektaTableAdapter.ClearBeforeFill = True
        '
        'PeriodiBindingSource
        '
        Me.PeriodiBindingSource.DataMember = "Periodi"
        Me.PeriodiBindingSource.DataSource = Me.DB2DataSet
        '
        'PeriodiTableAdapter
        '
        Me.PeriodiTableAdapter.ClearBeforeFill = True
        '
        'StatusiugovoraBindingSource
        '
        Me.StatusiugovoraBindingSource.DataMember = "Statusiugovora"
        Me.StatusiugovoraBindingSource.DataSource = Me.DB2DataSet
        '
        'StatusiugovoraTableAdapter
        '
        Me.StatusiugovoraTableAdapter.ClearBeforeFill = True
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.DB2DataSet
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'FINBindingSource
        '
        Me.FINBindingSource.DataMember = "Osnovnipodaci_FIN"
        Me.FINBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'FINTableAdapter
        '
        Me.FINTableAdapter.ClearBeforeFill = True
        '
        'UGBindingSource
        '
        Me.UGBindingSource.DataMember = "Osnovnipodaci_UG"
        Me.UGBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'UGTableAdapter
        '
        Me.UGTableAdapter.ClearBeforeFill = True
        '
        'PrimljenepodlogeBindingSource
        '
        Me.PrimljenepodlogeBindingSource.DataMember = "Osnovnipodaci_Primljenepodloge"
        Me.PrimljenepodlogeBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'PrimljenepodlogeTableAdapter
        '
        Me.PrimljenepodlogeTableAdapter.ClearBeforeFill = True
        '
        'TroskovidjelatnikaBindingSource
        '
        Me.TroskovidjelatnikaBindingSource.DataMember = "Osnovnipodaci_Troskovidjelatnika"
        Me.TroskovidjelatnikaBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'TroskovidjelatnikaTableAdapter
        '
        Me.TroskovidjelatnikaTableAdapter.ClearBeforeFill = True
        '
        'TroskoviprojektaBindingSource
        '
        Me.TroskoviprojektaBindingSource.DataMember = "Osnovnipodaci_Troskoviprojekta"
        Me.TroskoviprojektaBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'TroskoviprojektaTableAdapter
        '
        Me.TroskoviprojektaTableAdapter.ClearBeforeFill = True
        '
        'DokumentacijaBindingSource
        '
        Me.DokumentacijaBindingSource.DataMember = "Osnovnipodaci_dokumentacija"
        Me.DokumentacijaBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'DokumentacijaTableAdapter
        '
        Me.DokumentacijaTableAdapter.ClearBeforeFill = True
        '
        'DjelatnicinaprojektuBindingSource
        '
        Me.DjelatnicinaprojektuBindingSource.DataMember = "Osnovnipodaci_djelatnicinaprojektu"
        Me.DjelatnicinaprojektuBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'DjelatnicinaprojektuTableAdapter
        '
        Me.DjelatnicinaprojektuTableAdapter.ClearBeforeFill = True
        '
        'Trosdjel2BindingSource
        '
        Me.Trosdjel2BindingSource.DataMember = "Osnovnipodaci_trosdjel2"
        Me.Trosdjel2BindingSource.DataSource = Me.OsnovnipodaciBindingSource
        '
        'Trosdjel2TableAdapter
        '
        Me.Trosdjel2TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.aplicTableAdapter = Nothing
        Me.TableAdapterManager.DjelatniciTableAdapter = Nothing
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Me.DjelatnicinaprojektuTableAdapter
        Me.TableAdapterManager.dokumentacijaTableAdapter = Me.DokumentacijaTableAdapter
        Me.TableAdapterManager.FINTableAdapter = Me.FINTableAdapter
        Me.TableAdapterManager.kontaktosobeTableAdapter = Nothing
        Me.TableAdapterManager.korisniciTableAdapter = Nothing
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Me.OsnovnipodaciTableAdapter
        Me.TableAdapterManager.PartneriTableAdapter = Nothing
        Me.TableAdapterManager.PeriodiTableAdapter = Nothing
        Me.TableAdapterManager.PrimljenepodlogeTableAdapter = Me.PrimljenepodlogeTableAdapter
        Me.TableAdapterManager.StatusifinancijaTableAdapter = Nothing
        Me.TableAdapterManager.StatusiugovoraTableAdapter = Nothing
        Me.TableAdapterManager.trosdjel2TableAdapter = Me.Trosdjel2TableAdapter
        Me.TableAdapterManager.TroskovidjelatnikaTableAdapter = Me.TroskovidjelatnikaTableAdapter
        Me.TableAdapterManager.TroskoviprojektaTableAdapter = Me.TroskoviprojektaTableAdapter
        Me.TableAdapterManager.UGTableAdapter = Me.UGTableAdapter
        Me.TableAdapterManager.verbazeTableAdapter = Nothing
        Me.TableAdapterManager.VrsteobjektaTableAdapter = Nothing
        Me.TableAdapterManager.VrsteprojektaTableAdapter = Nothing
        Me.TableAdapterManager.VrstetroskovaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Support.DB2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BrojprojektaLabel
        '
        BrojprojektaLabel.AutoSize = True
        BrojprojektaLabel.Location = New System.Drawing.Point(12, 15)
        BrojprojektaLabel.Name = "BrojprojektaLabel"
        BrojprojektaLabel.TabIndex = 0
        BrojprojektaLabel.Text = "Broj projekta:"
        '
        'BrojprojektaTextBox
        '
        Me.BrojprojektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Brojprojekta", True))
        Me.BrojprojektaTextBox.Location = New System.Drawing.Point(152, 12)
        Me.BrojprojektaTextBox.Name = "BrojprojektaTextBox"
        Me.BrojprojektaTextBox.Size = New System.Drawing.Size(190, 22)
        Me.BrojprojektaTextBox.TabIndex = 1
        '
        'InvestitorLabel
        '
        InvestitorLabel.AutoSize = True
        InvestitorLabel.Location = New System.Drawing.Point(12, 42)
        InvestitorLabel.Name = "InvestitorLabel"
        InvestitorLabel.TabIndex = 2
        InvestitorLabel.Text = "Investitor:"
        '
        'InvestitorComboBox
        '
        Me.InvestitorComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OsnovnipodaciBindingSource, "Investitor", True))
        Me.InvestitorComboBox.DataSource = Me.PartneriBindingSource
        Me.InvestitorComboBox.DisplayMember = "Naziv"
        Me.InvestitorComboBox.ValueMember = "ID"
        Me.InvestitorComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InvestitorComboBox.Location = New System.Drawing.Point(152, 39)
        Me.InvestitorComboBox.Name = "InvestitorComboBox"
        Me.InvestitorComboBox.Size = New System.Drawing.Size(190, 22)
        Me.InvestitorComboBox.TabIndex = 3
        '
        'VrstaprojektaLabel
        '
        VrstaprojektaLabel.AutoSize = True
        VrstaprojektaLabel.Location = New System.Drawing.Point(12, 69)
        VrstaprojektaLabel.Name = "VrstaprojektaLabel"
        VrstaprojektaLabel.TabIndex = 4
        VrstaprojektaLabel.Text = "Vrsta projekta:"
        '
        'VrstaprojektaComboBox
        '
        Me.VrstaprojektaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OsnovnipodaciBindingSource, "Vrstaprojekta", True))
        Me.VrstaprojektaComboBox.DataSource = Me.VrsteprojektaBindingSource
        Me.VrstaprojektaComboBox.DisplayMember = "Vrstaprojekta"
        Me.VrstaprojektaComboBox.ValueMember = "ID"
        Me.VrstaprojektaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.VrstaprojektaComboBox.Location = New System.Drawing.Point(152, 66)
        Me.VrstaprojektaComboBox.Name = "VrstaprojektaComboBox"
        Me.VrstaprojektaComboBox.Size = New System.Drawing.Size(190, 22)
        Me.VrstaprojektaComboBox.TabIndex = 5
        '
        'TipobjektaLabel
        '
        TipobjektaLabel.AutoSize = True
        TipobjektaLabel.Location = New System.Drawing.Point(12, 96)
        TipobjektaLabel.Name = "TipobjektaLabel"
        TipobjektaLabel.TabIndex = 6
        TipobjektaLabel.Text = "Tip objekta:"
        '
        'TipobjektaComboBox
        '
        Me.TipobjektaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OsnovnipodaciBindingSource, "Tipobjekta", True))
        Me.TipobjektaComboBox.DataSource = Me.VrsteobjektaBindingSource
        Me.TipobjektaComboBox.DisplayMember = "Vrstaobjekta"
        Me.TipobjektaComboBox.ValueMember = "ID"
        Me.TipobjektaComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipobjektaComboBox.Location = New System.Drawing.Point(152, 93)
        Me.TipobjektaComboBox.Name = "TipobjektaComboBox"
        Me.TipobjektaComboBox.Size = New System.Drawing.Size(190, 22)
        Me.TipobjektaComboBox.TabIndex = 7
        '
        'PeriodLabel
        '
        PeriodLabel.AutoSize = True
        PeriodLabel.Location = New System.Drawing.Point(12, 123)
        PeriodLabel.Name = "PeriodLabel"
        PeriodLabel.TabIndex = 8
        PeriodLabel.Text = "Period:"
        '
        'PeriodComboBox
        '
        Me.PeriodComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OsnovnipodaciBindingSource, "Period", True))
        Me.PeriodComboBox.DataSource = Me.PeriodiBindingSource
        Me.PeriodComboBox.DisplayMember = "Period"
        Me.PeriodComboBox.ValueMember = "ID"
        Me.PeriodComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PeriodComboBox.Location = New System.Drawing.Point(152, 120)
        Me.PeriodComboBox.Name = "PeriodComboBox"
        Me.PeriodComboBox.Size = New System.Drawing.Size(190, 22)
        Me.PeriodComboBox.TabIndex = 9
        '
        'StatusugovoraLabel
        '
        StatusugovoraLabel.AutoSize = True
        StatusugovoraLabel.Location = New System.Drawing.Point(12, 150)
        StatusugovoraLabel.Name = "StatusugovoraLabel"
        StatusugovoraLabel.TabIndex = 10
        StatusugovoraLabel.Text = "Status ugovora:"
        '
        'StatusugovoraComboBox
        '
        Me.StatusugovoraComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.OsnovnipodaciBindingSource, "Statusugovora", True))
        Me.StatusugovoraComboBox.DataSource = Me.StatusiugovoraBindingSource
        Me.StatusugovoraComboBox.DisplayMember = "Status"
        Me.StatusugovoraComboBox.ValueMember = "ID"
        Me.StatusugovoraComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatusugovoraComboBox.Location = New System.Drawing.Point(152, 147)
        Me.StatusugovoraComboBox.Name = "StatusugovoraComboBox"
        Me.StatusugovoraComboBox.Size = New System.Drawing.Size(190, 22)
        Me.StatusugovoraComboBox.TabIndex = 11
        '
        'ZOPLabel
        '
        ZOPLabel.AutoSize = True
        ZOPLabel.Location = New System.Drawing.Point(12, 177)
        ZOPLabel.Name = "ZOPLabel"
        ZOPLabel.TabIndex = 12
        ZOPLabel.Text = "ZOP:"
        '
        'ZOPTextBox
        '
        Me.ZOPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "ZOP", True))
        Me.ZOPTextBox.Location = New System.Drawing.Point(152, 174)
        Me.ZOPTextBox.Name = "ZOPTextBox"
        Me.ZOPTextBox.Size = New System.Drawing.Size(190, 22)
        Me.ZOPTextBox.TabIndex = 13
        '
        'BrojugovoraLabel
        '
        BrojugovoraLabel.AutoSize = True
        BrojugovoraLabel.Location = New System.Drawing.Point(12, 204)
        BrojugovoraLabel.Name = "BrojugovoraLabel"
        BrojugovoraLabel.TabIndex = 14
        BrojugovoraLabel.Text = "Broj ugovora:"
        '
        'BrojugovoraTextBox
        '
        Me.BrojugovoraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Brojugovora", True))
        Me.BrojugovoraTextBox.Location = New System.Drawing.Point(152, 201)
        Me.BrojugovoraTextBox.Name = "BrojugovoraTextBox"
        Me.BrojugovoraTextBox.Size = New System.Drawing.Size(190, 22)
        Me.BrojugovoraTextBox.TabIndex = 15
        '
        'BrojponudeLabel
        '
        BrojponudeLabel.AutoSize = True
        BrojponudeLabel.Location = New System.Drawing.Point(360, 15)
        BrojponudeLabel.Name = "BrojponudeLabel"
        BrojponudeLabel.TabIndex = 16
        BrojponudeLabel.Text = "Broj ponude:"
        '
        'BrojponudeTextBox
        '
        Me.BrojponudeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Brojponude", True))
        Me.BrojponudeTextBox.Location = New System.Drawing.Point(500, 12)
        Me.BrojponudeTextBox.Name = "BrojponudeTextBox"
        Me.BrojponudeTextBox.Size = New System.Drawing.Size(190, 22)
        Me.BrojponudeTextBox.TabIndex = 17
        '
        'IdejniugovorLabel
        '
        IdejniugovorLabel.AutoSize = True
        IdejniugovorLabel.Location = New System.Drawing.Point(360, 42)
        IdejniugovorLabel.Name = "IdejniugovorLabel"
        IdejniugovorLabel.TabIndex = 18
        IdejniugovorLabel.Text = "Idejni ugovor:"
        '
        'IdejniugovorTextBox
        '
        Me.IdejniugovorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Idejniugovor", True))
        Me.IdejniugovorTextBox.Location = New System.Drawing.Point(500, 39)
        Me.IdejniugovorTextBox.Name = "IdejniugovorTextBox"
        Me.IdejniugovorTextBox.Size = New System.Drawing.Size(190, 22)
        Me.IdejniugovorTextBox.TabIndex = 19
        '
        'GlavniugovorLabel
        '
        GlavniugovorLabel.AutoSize = True
        GlavniugovorLabel.Location = New System.Drawing.Point(360, 69)
        GlavniugovorLabel.Name = "GlavniugovorLabel"
        GlavniugovorLabel.TabIndex = 20
        GlavniugovorLabel.Text = "Glavni ugovor:"
        '
        'GlavniugovorTextBox
        '
        Me.GlavniugovorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Glavniugovor", True))
        Me.GlavniugovorTextBox.Location = New System.Drawing.Point(500, 66)
        Me.GlavniugovorTextBox.Name = "GlavniugovorTextBox"
        Me.GlavniugovorTextBox.Size = New System.Drawing.Size(190, 22)
        Me.GlavniugovorTextBox.TabIndex = 21
        '
        'IzvedbeniugovorLabel
        '
        IzvedbeniugovorLabel.AutoSize = True
        IzvedbeniugovorLabel.Location = New System.Drawing.Point(360, 96)
        IzvedbeniugovorLabel.Name = "IzvedbeniugovorLabel"
        IzvedbeniugovorLabel.TabIndex = 22
        IzvedbeniugovorLabel.Text = "Izvedbeni ugovor:"
        '
        'IzvedbeniugovorTextBox
        '
        Me.IzvedbeniugovorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Izvedbeniugovor", True))
        Me.IzvedbeniugovorTextBox.Location = New System.Drawing.Point(500, 93)
        Me.IzvedbeniugovorTextBox.Name = "IzvedbeniugovorTextBox"
        Me.IzvedbeniugovorTextBox.Size = New System.Drawing.Size(190, 22)
        Me.IzvedbeniugovorTextBox.TabIndex = 23
        '
        'VrijednostugovoraLabel
        '
        VrijednostugovoraLabel.AutoSize = True
        VrijednostugovoraLabel.Location = New System.Drawing.Point(360, 123)
        VrijednostugovoraLabel.Name = "VrijednostugovoraLabel"
        VrijednostugovoraLabel.TabIndex = 24
        VrijednostugovoraLabel.Text = "Vrijednost ugovora:"
        '
        'VrijednostugovoraTextBox
        '
        Me.VrijednostugovoraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Vrijednostugovora", True))
        Me.VrijednostugovoraTextBox.Location = New System.Drawing.Point(500, 120)
        Me.VrijednostugovoraTextBox.Name = "VrijednostugovoraTextBox"
        Me.VrijednostugovoraTextBox.Size = New System.Drawing.Size(190, 22)
        Me.VrijednostugovoraTextBox.TabIndex = 25
        '
        'VrijednostinvesticijeLabel
        '
        VrijednostinvesticijeLabel.AutoSize = True
        VrijednostinvesticijeLabel.Location = New System.Drawing.Point(360, 150)
        VrijednostinvesticijeLabel.Name = "VrijednostinvesticijeLabel"
        VrijednostinvesticijeLabel.TabIndex = 26
        VrijednostinvesticijeLabel.Text = "Vrijednost investicije:"
        '
        'VrijednostinvesticijeTextBox
        '
        Me.VrijednostinvesticijeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Vrijednostinvesticije", True))
        Me.VrijednostinvesticijeTextBox.Location = New System.Drawing.Point(500, 147)
        Me.VrijednostinvesticijeTextBox.Name = "VrijednostinvesticijeTextBox"
        Me.VrijednostinvesticijeTextBox.Size = New System.Drawing.Size(190, 22)
        Me.VrijednostinvesticijeTextBox.TabIndex = 27
        '
        'PovrsinaLabel
        '
        PovrsinaLabel.AutoSize = True
        PovrsinaLabel.Location = New System.Drawing.Point(360, 177)
        PovrsinaLabel.Name = "PovrsinaLabel"
        PovrsinaLabel.TabIndex = 28
        PovrsinaLabel.Text = "Površina:"
        '
        'PovrsinaTextBox
        '
        Me.PovrsinaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Povrsina", True))
        Me.PovrsinaTextBox.Location = New System.Drawing.Point(500, 174)
        Me.PovrsinaTextBox.Name = "PovrsinaTextBox"
        Me.PovrsinaTextBox.Size = New System.Drawing.Size(190, 22)
        Me.PovrsinaTextBox.TabIndex = 29
        '
        'OpisLabel
        '
        OpisLabel.AutoSize = True
        OpisLabel.Location = New System.Drawing.Point(360, 204)
        OpisLabel.Name = "OpisLabel"
        OpisLabel.TabIndex = 30
        OpisLabel.Text = "Opis:"
        '
        'OpisTextBox
        '
        Me.OpisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Opis", True))
        Me.OpisTextBox.Location = New System.Drawing.Point(500, 201)
        Me.OpisTextBox.Name = "OpisTextBox"
        Me.OpisTextBox.Size = New System.Drawing.Size(190, 22)
        Me.OpisTextBox.TabIndex = 31
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Location = New System.Drawing.Point(700, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 26)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Snimi"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button2.Location = New System.Drawing.Point(700, 44)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 26)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Opći izvještaj"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button3.Location = New System.Drawing.Point(700, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 26)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "Financijski izvještaj"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button4.Location = New System.Drawing.Point(700, 108)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 26)
        Me.Button4.TabIndex = 35
        Me.Button4.Text = "Ugovorni izvještaj"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button5.Location = New System.Drawing.Point(700, 140)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 26)
        Me.Button5.TabIndex = 36
        Me.Button5.Text = "Dnevnik rada"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button6.Location = New System.Drawing.Point(700, 172)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 26)
        Me.Button6.TabIndex = 37
        Me.Button6.Text = "Pregled radova"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button7.Location = New System.Drawing.Point(840, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 26)
        Me.Button7.TabIndex = 38
        Me.Button7.Text = "Dokumentacija"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button8.Location = New System.Drawing.Point(840, 44)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(130, 26)
        Me.Button8.TabIndex = 39
        Me.Button8.Text = "Opći report"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button9.Location = New System.Drawing.Point(840, 76)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(130, 26)
        Me.Button9.TabIndex = 40
        Me.Button9.Text = "Financije - sve"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button10.Location = New System.Drawing.Point(840, 108)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(130, 26)
        Me.Button10.TabIndex = 41
        Me.Button10.Text = "Djelatnici"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button11.Location = New System.Drawing.Point(840, 140)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(130, 26)
        Me.Button11.TabIndex = 42
        Me.Button11.Text = "Novi red"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.FINTabPage)
        Me.TabControl1.Controls.Add(Me.UGTabPage)
        Me.TabControl1.Controls.Add(Me.PrimljenepodlogeTabPage)
        Me.TabControl1.Controls.Add(Me.TroskovidjelatnikaTabPage)
        Me.TabControl1.Controls.Add(Me.TroskoviprojektaTabPage)
        Me.TabControl1.Controls.Add(Me.DokumentacijaTabPage)
        Me.TabControl1.Controls.Add(Me.DjelatnicinaprojektuTabPage)
        Me.TabControl1.Controls.Add(Me.Trosdjel2TabPage)
        Me.TabControl1.Location = New System.Drawing.Point(12, 236)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(956, 380)
        Me.TabControl1.TabIndex = 43
        '
        'FINTabPage
        '
        Me.FINTabPage.Controls.Add(Me.FINDataGridView)
        Me.FINTabPage.Name = "FINTabPage"
        Me.FINTabPage.TabIndex = 0
        Me.FINTabPage.Text = "Financije"
        Me.FINTabPage.UseVisualStyleBackColor = True
        '
        'FINDataGridView
        '
        Me.FINDataGridView.AllowUserToAddRows = False
        Me.FINDataGridView.DataSource = Me.FINBindingSource
        Me.FINDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FINDataGridView.Name = "FINDataGridView"
        Me.FINDataGridView.TabIndex = 0
        '
        'UGTabPage
        '
        Me.UGTabPage.Controls.Add(Me.UGDataGridView)
        Me.UGTabPage.Name = "UGTabPage"
        Me.UGTabPage.TabIndex = 1
        Me.UGTabPage.Text = "Ugovori"
        Me.UGTabPage.UseVisualStyleBackColor = True
        '
        'UGDataGridView
        '
        Me.UGDataGridView.AllowUserToAddRows = False
        Me.UGDataGridView.DataSource = Me.UGBindingSource
        Me.UGDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UGDataGridView.Name = "UGDataGridView"
        Me.UGDataGridView.TabIndex = 0
        '
        'PrimljenepodlogeTabPage
        '
        Me.PrimljenepodlogeTabPage.Controls.Add(Me.PrimljenepodlogeDataGridView)
        Me.PrimljenepodlogeTabPage.Name = "PrimljenepodlogeTabPage"
        Me.PrimljenepodlogeTabPage.TabIndex = 2
        Me.PrimljenepodlogeTabPage.Text = "Primljene podloge"
        Me.PrimljenepodlogeTabPage.UseVisualStyleBackColor = True
        '
        'PrimljenepodlogeDataGridView
        '
        Me.PrimljenepodlogeDataGridView.AllowUserToAddRows = False
        Me.PrimljenepodlogeDataGridView.DataSource = Me.PrimljenepodlogeBindingSource
        Me.PrimljenepodlogeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrimljenepodlogeDataGridView.Name = "PrimljenepodlogeDataGridView"
        Me.PrimljenepodlogeDataGridView.TabIndex = 0
        '
        'TroskovidjelatnikaTabPage
        '
        Me.TroskovidjelatnikaTabPage.Controls.Add(Me.TroskovidjelatnikaDataGridView)
        Me.TroskovidjelatnikaTabPage.Name = "TroskovidjelatnikaTabPage"
        Me.TroskovidjelatnikaTabPage.TabIndex = 3
        Me.TroskovidjelatnikaTabPage.Text = "Troškovi djelatnika"
        Me.TroskovidjelatnikaTabPage.UseVisualStyleBackColor = True
        '
        'TroskovidjelatnikaDataGridView
        '
        Me.TroskovidjelatnikaDataGridView.AllowUserToAddRows = False
        Me.TroskovidjelatnikaDataGridView.DataSource = Me.TroskovidjelatnikaBindingSource
        Me.TroskovidjelatnikaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TroskovidjelatnikaDataGridView.Name = "TroskovidjelatnikaDataGridView"
        Me.TroskovidjelatnikaDataGridView.TabIndex = 0
        '
        'TroskoviprojektaTabPage
        '
        Me.TroskoviprojektaTabPage.Controls.Add(Me.TroskoviprojektaDataGridView)
        Me.TroskoviprojektaTabPage.Name = "TroskoviprojektaTabPage"
        Me.TroskoviprojektaTabPage.TabIndex = 4
        Me.TroskoviprojektaTabPage.Text = "Troškovi projekta"
        Me.TroskoviprojektaTabPage.UseVisualStyleBackColor = True
        '
        'TroskoviprojektaDataGridView
        '
        Me.TroskoviprojektaDataGridView.AllowUserToAddRows = False
        Me.TroskoviprojektaDataGridView.DataSource = Me.TroskoviprojektaBindingSource
        Me.TroskoviprojektaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TroskoviprojektaDataGridView.Name = "TroskoviprojektaDataGridView"
        Me.TroskoviprojektaDataGridView.TabIndex = 0
        '
        'DokumentacijaTabPage
        '
        Me.DokumentacijaTabPage.Controls.Add(Me.DokumentacijaDataGridView)
        Me.DokumentacijaTabPage.Name = "DokumentacijaTabPage"
        Me.DokumentacijaTabPage.TabIndex = 5
        Me.DokumentacijaTabPage.Text = "Dokumentacija"
        Me.DokumentacijaTabPage.UseVisualStyleBackColor = True
        '
        'DokumentacijaDataGridView
        '
        Me.DokumentacijaDataGridView.AllowUserToAddRows = False
        Me.DokumentacijaDataGridView.DataSource = Me.DokumentacijaBindingSource
        Me.DokumentacijaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DokumentacijaDataGridView.Name = "DokumentacijaDataGridView"
        Me.DokumentacijaDataGridView.TabIndex = 0
        '
        'DjelatnicinaprojektuTabPage
        '
        Me.DjelatnicinaprojektuTabPage.Controls.Add(Me.DjelatnicinaprojektuDataGridView)
        Me.DjelatnicinaprojektuTabPage.Controls.Add(Me.DjelatnicinaprojektuDjelatnikComboBox)
        Me.DjelatnicinaprojektuTabPage.Name = "DjelatnicinaprojektuTabPage"
        Me.DjelatnicinaprojektuTabPage.TabIndex = 6
        Me.DjelatnicinaprojektuTabPage.Text = "Djelatnici na projektu"
        Me.DjelatnicinaprojektuTabPage.UseVisualStyleBackColor = True
        '
        'DjelatnicinaprojektuDjelatnikComboBox
        '
        Me.DjelatnicinaprojektuDjelatnikComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DjelatnicinaprojektuBindingSource, "djelatnika", True))
        Me.DjelatnicinaprojektuDjelatnikComboBox.DataSource = Me.DjelatniciBindingSource
        Me.DjelatnicinaprojektuDjelatnikComboBox.DisplayMember = "Imeiprezime"
        Me.DjelatnicinaprojektuDjelatnikComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.DjelatnicinaprojektuDjelatnikComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DjelatnicinaprojektuDjelatnikComboBox.Name = "DjelatnicinaprojektuDjelatnikComboBox"
        Me.DjelatnicinaprojektuDjelatnikComboBox.TabIndex = 1
        Me.DjelatnicinaprojektuDjelatnikComboBox.ValueMember = "ID"
        '
        'DjelatnicinaprojektuDataGridView
        '
        Me.DjelatnicinaprojektuDataGridView.AllowUserToAddRows = False
        Me.DjelatnicinaprojektuDataGridView.AutoGenerateColumns = False
        Me.DjelatnicinaprojektuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DjelatnicinaprojektudjelatnikaColumn, Me.DjelatnicinaprojektubrojsatiColumn, Me.DjelatnicinaprojektuvrijednostsataColumn, Me.DjelatnicinaprojektuukupnodjelatnikColumn})
        Me.DjelatnicinaprojektuDataGridView.DataSource = Me.DjelatnicinaprojektuBindingSource
        Me.DjelatnicinaprojektuDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DjelatnicinaprojektuDataGridView.Name = "DjelatnicinaprojektuDataGridView"
        Me.DjelatnicinaprojektuDataGridView.TabIndex = 0
        '
        'DjelatnicinaprojektudjelatnikaColumn
        '
        Me.DjelatnicinaprojektudjelatnikaColumn.DataPropertyName = "djelatnika"
        Me.DjelatnicinaprojektudjelatnikaColumn.DataSource = Me.DjelatniciBindingSource
        Me.DjelatnicinaprojektudjelatnikaColumn.ReadOnly = True
        Me.DjelatnicinaprojektudjelatnikaColumn.DisplayMember = "Imeiprezime"
        Me.DjelatnicinaprojektudjelatnikaColumn.ValueMember = "ID"
        Me.DjelatnicinaprojektudjelatnikaColumn.HeaderText = "Djelatnik"
        Me.DjelatnicinaprojektudjelatnikaColumn.Name = "DjelatnicinaprojektudjelatnikaColumn"
        '
        'DjelatnicinaprojektubrojsatiColumn
        '
        Me.DjelatnicinaprojektubrojsatiColumn.DataPropertyName = "brojsati"
        Me.DjelatnicinaprojektubrojsatiColumn.HeaderText = "Broj sati"
        Me.DjelatnicinaprojektubrojsatiColumn.Name = "DjelatnicinaprojektubrojsatiColumn"
        '
        'DjelatnicinaprojektuvrijednostsataColumn
        '
        Me.DjelatnicinaprojektuvrijednostsataColumn.DataPropertyName = "vrijednostsata"
        Me.DjelatnicinaprojektuvrijednostsataColumn.HeaderText = "Vrijednost sata"
        Me.DjelatnicinaprojektuvrijednostsataColumn.Name = "DjelatnicinaprojektuvrijednostsataColumn"
        '
        'DjelatnicinaprojektuukupnodjelatnikColumn
        '
        Me.DjelatnicinaprojektuukupnodjelatnikColumn.DataPropertyName = "ukupnodjelatnik"
        Me.DjelatnicinaprojektuukupnodjelatnikColumn.HeaderText = "Ukupno"
        Me.DjelatnicinaprojektuukupnodjelatnikColumn.Name = "DjelatnicinaprojektuukupnodjelatnikColumn"
        '
        'Trosdjel2TabPage
        '
        Me.Trosdjel2TabPage.Controls.Add(Me.Trosdjel2DataGridView)
        Me.Trosdjel2TabPage.Controls.Add(Me.Trosdjel2DjelatnikComboBox)
        Me.Trosdjel2TabPage.Name = "Trosdjel2TabPage"
        Me.Trosdjel2TabPage.TabIndex = 7
        Me.Trosdjel2TabPage.Text = "Dnevnik rada"
        Me.Trosdjel2TabPage.UseVisualStyleBackColor = True
        '
        'Trosdjel2DjelatnikComboBox
        '
        Me.Trosdjel2DjelatnikComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Trosdjel2BindingSource, "djelatnik", True))
        Me.Trosdjel2DjelatnikComboBox.DataSource = Me.DjelatniciBindingSource
        Me.Trosdjel2DjelatnikComboBox.DisplayMember = "Imeiprezime"
        Me.Trosdjel2DjelatnikComboBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.Trosdjel2DjelatnikComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trosdjel2DjelatnikComboBox.Name = "Trosdjel2DjelatnikComboBox"
        Me.Trosdjel2DjelatnikComboBox.TabIndex = 1
        Me.Trosdjel2DjelatnikComboBox.ValueMember = "ID"
        '
        'Trosdjel2DataGridView
        '
        Me.Trosdjel2DataGridView.AllowUserToAddRows = False
        Me.Trosdjel2DataGridView.AutoGenerateColumns = False
        Me.Trosdjel2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Trosdjel2datumColumn, Me.Trosdjel2satiColumn, Me.Trosdjel2djelatnikColumn, Me.Trosdjel2opisColumn})
        Me.Trosdjel2DataGridView.DataSource = Me.Trosdjel2BindingSource
        Me.Trosdjel2DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Trosdjel2DataGridView.Name = "Trosdjel2DataGridView"
        Me.Trosdjel2DataGridView.TabIndex = 0
        '
        'Trosdjel2datumColumn
        '
        Me.Trosdjel2datumColumn.DataPropertyName = "datum"
        Me.Trosdjel2datumColumn.HeaderText = "Datum"
        Me.Trosdjel2datumColumn.Name = "Trosdjel2datumColumn"
        '
        'Trosdjel2satiColumn
        '
        Me.Trosdjel2satiColumn.DataPropertyName = "sati"
        Me.Trosdjel2satiColumn.HeaderText = "Sati"
        Me.Trosdjel2satiColumn.Name = "Trosdjel2satiColumn"
        '
        'Trosdjel2djelatnikColumn
        '
        Me.Trosdjel2djelatnikColumn.DataPropertyName = "djelatnik"
        Me.Trosdjel2djelatnikColumn.DataSource = Me.DjelatniciBindingSource
        Me.Trosdjel2djelatnikColumn.ReadOnly = True
        Me.Trosdjel2djelatnikColumn.DisplayMember = "Imeiprezime"
        Me.Trosdjel2djelatnikColumn.ValueMember = "ID"
        Me.Trosdjel2djelatnikColumn.HeaderText = "Djelatnik"
        Me.Trosdjel2djelatnikColumn.Name = "Trosdjel2djelatnikColumn"
        '
        'Trosdjel2opisColumn
        '
        Me.Trosdjel2opisColumn.DataPropertyName = "opis"
        Me.Trosdjel2opisColumn.HeaderText = "Opis"
        Me.Trosdjel2opisColumn.Name = "Trosdjel2opisColumn"
        Me.Trosdjel2opisColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'detaljiprojekta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(980, 628)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.OpisTextBox)
        Me.Controls.Add(OpisLabel)
        Me.Controls.Add(Me.PovrsinaTextBox)
        Me.Controls.Add(PovrsinaLabel)
        Me.Controls.Add(Me.VrijednostinvesticijeTextBox)
        Me.Controls.Add(VrijednostinvesticijeLabel)
        Me.Controls.Add(Me.VrijednostugovoraTextBox)
        Me.Controls.Add(VrijednostugovoraLabel)
        Me.Controls.Add(Me.IzvedbeniugovorTextBox)
        Me.Controls.Add(IzvedbeniugovorLabel)
        Me.Controls.Add(Me.GlavniugovorTextBox)
        Me.Controls.Add(GlavniugovorLabel)
        Me.Controls.Add(Me.IdejniugovorTextBox)
        Me.Controls.Add(IdejniugovorLabel)
        Me.Controls.Add(Me.BrojponudeTextBox)
        Me.Controls.Add(BrojponudeLabel)
        Me.Controls.Add(Me.BrojugovoraTextBox)
        Me.Controls.Add(BrojugovoraLabel)
        Me.Controls.Add(Me.ZOPTextBox)
        Me.Controls.Add(ZOPLabel)
        Me.Controls.Add(Me.StatusugovoraComboBox)
        Me.Controls.Add(StatusugovoraLabel)
        Me.Controls.Add(Me.PeriodComboBox)
        Me.Controls.Add(PeriodLabel)
        Me.Controls.Add(Me.TipobjektaComboBox)
        Me.Controls.Add(TipobjektaLabel)
        Me.Controls.Add(Me.VrstaprojektaComboBox)
        Me.Controls.Add(VrstaprojektaLabel)
        Me.Controls.Add(Me.InvestitorComboBox)
        Me.Controls.Add(InvestitorLabel)
        Me.Controls.Add(Me.BrojprojektaTextBox)
        Me.Controls.Add(BrojprojektaLabel)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Name = "detaljiprojekta"
        Me.Text = "Detalji projekta"
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartneriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VrsteprojektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VrsteobjektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusiugovoraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FINBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimljenepodlogeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskovidjelatnikaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskoviprojektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokumentacijaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatnicinaprojektuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trosdjel2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FINDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimljenepodlogeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskovidjelatnikaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskoviprojektaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokumentacijaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatnicinaprojektuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trosdjel2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FINTabPage.ResumeLayout(False)
        Me.UGTabPage.ResumeLayout(False)
        Me.PrimljenepodlogeTabPage.ResumeLayout(False)
        Me.TroskovidjelatnikaTabPage.ResumeLayout(False)
        Me.TroskoviprojektaTabPage.ResumeLayout(False)
        Me.DokumentacijaTabPage.ResumeLayout(False)
        Me.DjelatnicinaprojektuTabPage.ResumeLayout(False)
        Me.Trosdjel2TabPage.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents OsnovnipodaciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OsnovnipodaciTableAdapter As Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
    Friend WithEvents TableAdapterManager As Support.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PartneriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartneriTableAdapter As Support.DB2DataSetTableAdapters.PartneriTableAdapter
    Friend WithEvents VrsteprojektaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VrsteprojektaTableAdapter As Support.DB2DataSetTableAdapters.VrsteprojektaTableAdapter
    Friend WithEvents VrsteobjektaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VrsteobjektaTableAdapter As Support.DB2DataSetTableAdapters.VrsteobjektaTableAdapter
    Friend WithEvents PeriodiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PeriodiTableAdapter As Support.DB2DataSetTableAdapters.PeriodiTableAdapter
    Friend WithEvents StatusiugovoraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusiugovoraTableAdapter As Support.DB2DataSetTableAdapters.StatusiugovoraTableAdapter
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciTableAdapter As Support.DB2DataSetTableAdapters.DjelatniciTableAdapter
    Friend WithEvents FINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FINTableAdapter As Support.DB2DataSetTableAdapters.FINTableAdapter
    Friend WithEvents UGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UGTableAdapter As Support.DB2DataSetTableAdapters.UGTableAdapter
    Friend WithEvents PrimljenepodlogeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrimljenepodlogeTableAdapter As Support.DB2DataSetTableAdapters.PrimljenepodlogeTableAdapter
    Friend WithEvents TroskovidjelatnikaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TroskovidjelatnikaTableAdapter As Support.DB2DataSetTableAdapters.TroskovidjelatnikaTableAdapter
    Friend WithEvents TroskoviprojektaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TroskoviprojektaTableAdapter As Support.DB2DataSetTableAdapters.TroskoviprojektaTableAdapter
    Friend WithEvents DokumentacijaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DokumentacijaTableAdapter As Support.DB2DataSetTableAdapters.dokumentacijaTableAdapter
    Friend WithEvents DjelatnicinaprojektuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatnicinaprojektuTableAdapter As Support.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter
    Friend WithEvents Trosdjel2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Trosdjel2TableAdapter As Support.DB2DataSetTableAdapters.trosdjel2TableAdapter
    Friend WithEvents BrojprojektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvestitorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents VrstaprojektaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TipobjektaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PeriodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusugovoraComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZOPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrojugovoraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrojponudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdejniugovorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GlavniugovorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IzvedbeniugovorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VrijednostugovoraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VrijednostinvesticijeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PovrsinaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents FINTabPage As System.Windows.Forms.TabPage
    Friend WithEvents FINDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents UGTabPage As System.Windows.Forms.TabPage
    Friend WithEvents UGDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PrimljenepodlogeTabPage As System.Windows.Forms.TabPage
    Friend WithEvents PrimljenepodlogeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TroskovidjelatnikaTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TroskovidjelatnikaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TroskoviprojektaTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TroskoviprojektaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DokumentacijaTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DokumentacijaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DjelatnicinaprojektuTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DjelatnicinaprojektuDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DjelatnicinaprojektuDjelatnikComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DjelatnicinaprojektudjelatnikaColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DjelatnicinaprojektubrojsatiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DjelatnicinaprojektuvrijednostsataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DjelatnicinaprojektuukupnodjelatnikColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Trosdjel2TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Trosdjel2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Trosdjel2DjelatnikComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Trosdjel2datumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Trosdjel2satiColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Trosdjel2djelatnikColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Trosdjel2opisColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
