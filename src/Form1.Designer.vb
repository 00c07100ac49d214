Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim NazivLabel As System.Windows.Forms.Label
        Dim AdresaLabel As System.Windows.Forms.Label
        Dim GradLabel As System.Windows.Forms.Label
        Dim ŽupanijaLabel As System.Windows.Forms.Label
        Dim OIBMBLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim MobLabel As System.Windows.Forms.Label
        Dim KontaktosobaLabel As System.Windows.Forms.Label
        Dim PeriodLabel1 As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim ImeiprezimeLabel As System.Windows.Forms.Label
        Dim VrstaobjektaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VerzijaProgramaIBazeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KorisniciProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.VrstaobjektaTextBox = New System.Windows.Forms.TextBox()
        Me.VrsteobjektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImeiprezimeTextBox = New System.Windows.Forms.TextBox()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.StatusiugovoraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.VrstetroskovaTextBox = New System.Windows.Forms.TextBox()
        Me.VrstetroskovaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.KontaktosobeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontaktosobeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartneriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MobTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.TelTextBox = New System.Windows.Forms.TextBox()
        Me.OIBMBTextBox = New System.Windows.Forms.TextBox()
        Me.ŽupanijaTextBox = New System.Windows.Forms.TextBox()
        Me.GradTextBox = New System.Windows.Forms.TextBox()
        Me.AdresaTextBox = New System.Windows.Forms.TextBox()
        Me.NazivTextBox = New System.Windows.Forms.TextBox()
        Me.PartneriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.OsnovnipodaciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Naziv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vrstaobjekta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Period = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vrstaprojekta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IspisListeProjektaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListaSaSvimPodacimaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OsnovnidatagridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Field1TextBox = New System.Windows.Forms.TextBox()
        Me.VerbazeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.InstbrojTextBox = New System.Windows.Forms.TextBox()
        Me.AplicBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.VrsteprojektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VrsteobjektaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeriodiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusiugovoraBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciTableAdapter = New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter()
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager()
        Me.PartneriTableAdapter = New Support.DB2DataSetTableAdapters.PartneriTableAdapter()
        Me.VrsteprojektaTableAdapter = New Support.DB2DataSetTableAdapters.VrsteprojektaTableAdapter()
        Me.VrsteobjektaTableAdapter = New Support.DB2DataSetTableAdapters.VrsteobjektaTableAdapter()
        Me.PeriodiTableAdapter = New Support.DB2DataSetTableAdapters.PeriodiTableAdapter()
        Me.StatusiugovoraTableAdapter = New Support.DB2DataSetTableAdapters.StatusiugovoraTableAdapter()
        Me.DjelatniciTableAdapter = New Support.DB2DataSetTableAdapters.DjelatniciTableAdapter()
        Me.AplicTableAdapter = New Support.DB2DataSetTableAdapters.aplicTableAdapter()
        Me.VrstetroskovaTableAdapter = New Support.DB2DataSetTableAdapters.VrstetroskovaTableAdapter()
        Me.OsnovnidatagridTableAdapter = New Support.DB2DataSetTableAdapters.osnovnidatagridTableAdapter()
        Me.KontaktosobeTableAdapter = New Support.DB2DataSetTableAdapters.kontaktosobeTableAdapter()
        Me.VerbazeTableAdapter = New Support.DB2DataSetTableAdapters.verbazeTableAdapter()
        NazivLabel = New System.Windows.Forms.Label()
        AdresaLabel = New System.Windows.Forms.Label()
        GradLabel = New System.Windows.Forms.Label()
        ŽupanijaLabel = New System.Windows.Forms.Label()
        OIBMBLabel = New System.Windows.Forms.Label()
        TelLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        MobLabel = New System.Windows.Forms.Label()
        KontaktosobaLabel = New System.Windows.Forms.Label()
        PeriodLabel1 = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        ImeiprezimeLabel = New System.Windows.Forms.Label()
        VrstaobjektaLabel = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.VrsteobjektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusiugovoraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.VrstetroskovaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.KontaktosobeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KontaktosobeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.OsnovnipodaciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.OsnovnidatagridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.VerbazeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AplicBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.VrsteprojektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VrsteobjektaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodiBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusiugovoraBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NazivLabel
        '
        resources.ApplyResources(NazivLabel, "NazivLabel")
        NazivLabel.ForeColor = System.Drawing.Color.DimGray
        NazivLabel.Name = "NazivLabel"
        '
        'AdresaLabel
        '
        resources.ApplyResources(AdresaLabel, "AdresaLabel")
        AdresaLabel.ForeColor = System.Drawing.Color.DimGray
        AdresaLabel.Name = "AdresaLabel"
        '
        'GradLabel
        '
        resources.ApplyResources(GradLabel, "GradLabel")
        GradLabel.ForeColor = System.Drawing.Color.DimGray
        GradLabel.Name = "GradLabel"
        '
        'ŽupanijaLabel
        '
        resources.ApplyResources(ŽupanijaLabel, "ŽupanijaLabel")
        ŽupanijaLabel.ForeColor = System.Drawing.Color.DimGray
        ŽupanijaLabel.Name = "ŽupanijaLabel"
        '
        'OIBMBLabel
        '
        resources.ApplyResources(OIBMBLabel, "OIBMBLabel")
        OIBMBLabel.ForeColor = System.Drawing.Color.DimGray
        OIBMBLabel.Name = "OIBMBLabel"
        '
        'TelLabel
        '
        resources.ApplyResources(TelLabel, "TelLabel")
        TelLabel.ForeColor = System.Drawing.Color.DimGray
        TelLabel.Name = "TelLabel"
        '
        'FaxLabel
        '
        resources.ApplyResources(FaxLabel, "FaxLabel")
        FaxLabel.ForeColor = System.Drawing.Color.DimGray
        FaxLabel.Name = "FaxLabel"
        '
        'EmailLabel
        '
        resources.ApplyResources(EmailLabel, "EmailLabel")
        EmailLabel.ForeColor = System.Drawing.Color.DimGray
        EmailLabel.Name = "EmailLabel"
        '
        'MobLabel
        '
        resources.ApplyResources(MobLabel, "MobLabel")
        MobLabel.ForeColor = System.Drawing.Color.DimGray
        MobLabel.Name = "MobLabel"
        '
        'KontaktosobaLabel
        '
        resources.ApplyResources(KontaktosobaLabel, "KontaktosobaLabel")
        KontaktosobaLabel.ForeColor = System.Drawing.Color.DimGray
        KontaktosobaLabel.Name = "KontaktosobaLabel"
        '
        'PeriodLabel1
        '
        resources.ApplyResources(PeriodLabel1, "PeriodLabel1")
        PeriodLabel1.ForeColor = System.Drawing.Color.DimGray
        PeriodLabel1.Name = "PeriodLabel1"
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.ForeColor = System.Drawing.Color.DimGray
        StatusLabel.Name = "StatusLabel"
        '
        'ImeiprezimeLabel
        '
        resources.ApplyResources(ImeiprezimeLabel, "ImeiprezimeLabel")
        ImeiprezimeLabel.ForeColor = System.Drawing.Color.DimGray
        ImeiprezimeLabel.Name = "ImeiprezimeLabel"
        '
        'VrstaobjektaLabel
        '
        resources.ApplyResources(VrstaobjektaLabel, "VrstaobjektaLabel")
        VrstaobjektaLabel.ForeColor = System.Drawing.Color.DimGray
        VrstaobjektaLabel.Name = "VrstaobjektaLabel"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Panel9
        '
        Me.Panel9.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Panel9.Controls.Add(Me.Panel6)
        Me.Panel9.Controls.Add(Me.Panel5)
        Me.Panel9.Controls.Add(Me.Panel4)
        Me.Panel9.Controls.Add(Me.Panel3)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerzijaProgramaIBazeToolStripMenuItem, Me.KorisniciProgramaToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        resources.ApplyResources(Me.ContextMenuStrip2, "ContextMenuStrip2")
        '
        'VerzijaProgramaIBazeToolStripMenuItem
        '
        Me.VerzijaProgramaIBazeToolStripMenuItem.Name = "VerzijaProgramaIBazeToolStripMenuItem"
        resources.ApplyResources(Me.VerzijaProgramaIBazeToolStripMenuItem, "VerzijaProgramaIBazeToolStripMenuItem")
        '
        'KorisniciProgramaToolStripMenuItem
        '
        Me.KorisniciProgramaToolStripMenuItem.Name = "KorisniciProgramaToolStripMenuItem"
        resources.ApplyResources(Me.KorisniciProgramaToolStripMenuItem, "KorisniciProgramaToolStripMenuItem")
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.VrstaobjektaTextBox)
        Me.Panel6.Controls.Add(VrstaobjektaLabel)
        Me.Panel6.Controls.Add(Me.PictureBox38)
        Me.Panel6.Controls.Add(Me.PictureBox39)
        Me.Panel6.Controls.Add(Me.PictureBox43)
        Me.Panel6.Controls.Add(Me.PictureBox33)
        Me.Panel6.Controls.Add(Me.PictureBox15)
        Me.Panel6.Controls.Add(Me.PictureBox34)
        Me.Panel6.Controls.Add(Me.PictureBox35)
        Me.Panel6.Controls.Add(Me.PictureBox36)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.PictureBox11)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'VrstaobjektaTextBox
        '
        Me.VrstaobjektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrsteobjektaBindingSource, "Vrstaobjekta", True))
        Me.VrstaobjektaTextBox.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.VrstaobjektaTextBox, "VrstaobjektaTextBox")
        Me.VrstaobjektaTextBox.Name = "VrstaobjektaTextBox"
        '
        'VrsteobjektaBindingSource
        '
        Me.VrsteobjektaBindingSource.DataMember = "Vrsteobjekta"
        Me.VrsteobjektaBindingSource.DataSource = Me.DB2DataSet
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = My.Resources.Resources.iduci
        resources.ApplyResources(Me.PictureBox38, "PictureBox38")
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox38, resources.GetString("PictureBox38.ToolTip"))
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = My.Resources.Resources.prethodni
        resources.ApplyResources(Me.PictureBox39, "PictureBox39")
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox39, resources.GetString("PictureBox39.ToolTip"))
        '
        'PictureBox43
        '
        resources.ApplyResources(Me.PictureBox43, "PictureBox43")
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox43, resources.GetString("PictureBox43.ToolTip"))
        '
        'PictureBox33
        '
        resources.ApplyResources(Me.PictureBox33, "PictureBox33")
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox33, resources.GetString("PictureBox33.ToolTip"))
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.Image = My.Resources.Resources.postavkedolepodloga
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'PictureBox34
        '
        resources.ApplyResources(Me.PictureBox34, "PictureBox34")
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.TabStop = False
        '
        'PictureBox35
        '
        resources.ApplyResources(Me.PictureBox35, "PictureBox35")
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.TabStop = False
        '
        'PictureBox36
        '
        resources.ApplyResources(Me.PictureBox36, "PictureBox36")
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.TabStop = False
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.DarkGray
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Name = "Label12"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.Button1)
        Me.Panel5.Controls.Add(Me.ImeiprezimeTextBox)
        Me.Panel5.Controls.Add(ImeiprezimeLabel)
        Me.Panel5.Controls.Add(Me.PictureBox31)
        Me.Panel5.Controls.Add(Me.PictureBox45)
        Me.Panel5.Controls.Add(Me.PictureBox21)
        Me.Panel5.Controls.Add(Me.PictureBox37)
        Me.Panel5.Controls.Add(Me.PictureBox13)
        Me.Panel5.Controls.Add(Me.PictureBox22)
        Me.Panel5.Controls.Add(Me.PictureBox23)
        Me.Panel5.Controls.Add(Me.PictureBox24)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.PictureBox10)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.dugmeizvjestaj
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ImeiprezimeTextBox
        '
        Me.ImeiprezimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DjelatniciBindingSource, "Imeiprezime", True))
        Me.ImeiprezimeTextBox.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.ImeiprezimeTextBox, "ImeiprezimeTextBox")
        Me.ImeiprezimeTextBox.Name = "ImeiprezimeTextBox"
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.DB2DataSet
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resources.iduci
        resources.ApplyResources(Me.PictureBox31, "PictureBox31")
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox31, resources.GetString("PictureBox31.ToolTip"))
        '
        'PictureBox45
        '
        resources.ApplyResources(Me.PictureBox45, "PictureBox45")
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox45, resources.GetString("PictureBox45.ToolTip"))
        '
        'PictureBox21
        '
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox21, resources.GetString("PictureBox21.ToolTip"))
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.prethodni
        resources.ApplyResources(Me.PictureBox37, "PictureBox37")
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox37, resources.GetString("PictureBox37.ToolTip"))
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = My.Resources.Resources.postavkedolepodloga
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'PictureBox22
        '
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.DarkGray
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.PictureBox18)
        Me.Panel4.Controls.Add(Me.PictureBox17)
        Me.Panel4.Controls.Add(Me.StatusTextBox)
        Me.Panel4.Controls.Add(StatusLabel)
        Me.Panel4.Controls.Add(Me.PictureBox44)
        Me.Panel4.Controls.Add(Me.PictureBox25)
        Me.Panel4.Controls.Add(Me.PictureBox14)
        Me.Panel4.Controls.Add(Me.PictureBox27)
        Me.Panel4.Controls.Add(Me.PictureBox28)
        Me.Panel4.Controls.Add(Me.PictureBox32)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.PictureBox12)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.iduci
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox18, resources.GetString("PictureBox18.ToolTip"))
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.prethodni
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox17, resources.GetString("PictureBox17.ToolTip"))
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StatusiugovoraBindingSource, "Status", True))
        Me.StatusTextBox.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.StatusTextBox, "StatusTextBox")
        Me.StatusTextBox.Name = "StatusTextBox"
        '
        'StatusiugovoraBindingSource
        '
        Me.StatusiugovoraBindingSource.DataMember = "Statusiugovora"
        Me.StatusiugovoraBindingSource.DataSource = Me.DB2DataSet
        '
        'PictureBox44
        '
        resources.ApplyResources(Me.PictureBox44, "PictureBox44")
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox44, resources.GetString("PictureBox44.ToolTip"))
        '
        'PictureBox25
        '
        resources.ApplyResources(Me.PictureBox25, "PictureBox25")
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox25, resources.GetString("PictureBox25.ToolTip"))
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = My.Resources.Resources.postavkedolepodloga
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'PictureBox27
        '
        resources.ApplyResources(Me.PictureBox27, "PictureBox27")
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        resources.ApplyResources(Me.PictureBox28, "PictureBox28")
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.TabStop = False
        '
        'PictureBox32
        '
        resources.ApplyResources(Me.PictureBox32, "PictureBox32")
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.DarkGray
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.VrstetroskovaTextBox)
        Me.Panel3.Controls.Add(Me.PictureBox40)
        Me.Panel3.Controls.Add(Me.PictureBox41)
        Me.Panel3.Controls.Add(PeriodLabel1)
        Me.Panel3.Controls.Add(Me.PictureBox20)
        Me.Panel3.Controls.Add(Me.PictureBox19)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.PictureBox9)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'VrstetroskovaTextBox
        '
        Me.VrstetroskovaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VrstetroskovaBindingSource, "Vrstetroskova", True))
        Me.VrstetroskovaTextBox.ForeColor = System.Drawing.Color.DimGray
        resources.ApplyResources(Me.VrstetroskovaTextBox, "VrstetroskovaTextBox")
        Me.VrstetroskovaTextBox.Name = "VrstetroskovaTextBox"
        '
        'VrstetroskovaBindingSource
        '
        Me.VrstetroskovaBindingSource.DataMember = "Vrstetroskova"
        Me.VrstetroskovaBindingSource.DataSource = Me.DB2DataSet
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = My.Resources.Resources.iduci
        resources.ApplyResources(Me.PictureBox40, "PictureBox40")
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox40, resources.GetString("PictureBox40.ToolTip"))
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = My.Resources.Resources.prethodni
        resources.ApplyResources(Me.PictureBox41, "PictureBox41")
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox41, resources.GetString("PictureBox41.ToolTip"))
        '
        'PictureBox20
        '
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox20, resources.GetString("PictureBox20.ToolTip"))
        '
        'PictureBox19
        '
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox19, resources.GetString("PictureBox19.ToolTip"))
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.postavkedolepodloga
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.DarkGray
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.DarkGray
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.KontaktosobeDataGridView)
        Me.Panel10.Controls.Add(KontaktosobaLabel)
        Me.Panel10.Controls.Add(MobLabel)
        Me.Panel10.Controls.Add(Me.MobTextBox)
        Me.Panel10.Controls.Add(EmailLabel)
        Me.Panel10.Controls.Add(Me.EmailTextBox)
        Me.Panel10.Controls.Add(FaxLabel)
        Me.Panel10.Controls.Add(Me.FaxTextBox)
        Me.Panel10.Controls.Add(TelLabel)
        Me.Panel10.Controls.Add(Me.TelTextBox)
        Me.Panel10.Controls.Add(OIBMBLabel)
        Me.Panel10.Controls.Add(Me.OIBMBTextBox)
        Me.Panel10.Controls.Add(ŽupanijaLabel)
        Me.Panel10.Controls.Add(Me.ŽupanijaTextBox)
        Me.Panel10.Controls.Add(GradLabel)
        Me.Panel10.Controls.Add(Me.GradTextBox)
        Me.Panel10.Controls.Add(AdresaLabel)
        Me.Panel10.Controls.Add(Me.AdresaTextBox)
        Me.Panel10.Controls.Add(NazivLabel)
        Me.Panel10.Controls.Add(Me.NazivTextBox)
        Me.Panel10.Controls.Add(Me.PartneriDataGridView)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.Panel12)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        '
        'KontaktosobeDataGridView
        '
        Me.KontaktosobeDataGridView.AutoGenerateColumns = False
        Me.KontaktosobeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KontaktosobeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.KontaktosobeDataGridView.DataSource = Me.KontaktosobeBindingSource
        resources.ApplyResources(Me.KontaktosobeDataGridView, "KontaktosobeDataGridView")
        Me.KontaktosobeDataGridView.Name = "KontaktosobeDataGridView"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "idpartnera"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Imeiprezime"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Adresa"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Tel"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Mob"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Fax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Napomena"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Zaduzenje"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'KontaktosobeBindingSource
        '
        Me.KontaktosobeBindingSource.DataMember = "Partneri_kontaktosobe"
        Me.KontaktosobeBindingSource.DataSource = Me.PartneriBindingSource
        '
        'PartneriBindingSource
        '
        Me.PartneriBindingSource.DataMember = "Partneri"
        Me.PartneriBindingSource.DataSource = Me.DB2DataSet
        '
        'MobTextBox
        '
        Me.MobTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "mob", True))
        resources.ApplyResources(Me.MobTextBox, "MobTextBox")
        Me.MobTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.MobTextBox.Name = "MobTextBox"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "email", True))
        resources.ApplyResources(Me.EmailTextBox, "EmailTextBox")
        Me.EmailTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.EmailTextBox.Name = "EmailTextBox"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "Fax", True))
        resources.ApplyResources(Me.FaxTextBox, "FaxTextBox")
        Me.FaxTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.FaxTextBox.Name = "FaxTextBox"
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "Tel", True))
        resources.ApplyResources(Me.TelTextBox, "TelTextBox")
        Me.TelTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.TelTextBox.Name = "TelTextBox"
        '
        'OIBMBTextBox
        '
        Me.OIBMBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "OIBMB", True))
        resources.ApplyResources(Me.OIBMBTextBox, "OIBMBTextBox")
        Me.OIBMBTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.OIBMBTextBox.Name = "OIBMBTextBox"
        '
        'ŽupanijaTextBox
        '
        Me.ŽupanijaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "Županija", True))
        resources.ApplyResources(Me.ŽupanijaTextBox, "ŽupanijaTextBox")
        Me.ŽupanijaTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.ŽupanijaTextBox.Name = "ŽupanijaTextBox"
        '
        'GradTextBox
        '
        Me.GradTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "Grad", True))
        resources.ApplyResources(Me.GradTextBox, "GradTextBox")
        Me.GradTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.GradTextBox.Name = "GradTextBox"
        '
        'AdresaTextBox
        '
        Me.AdresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "Adresa", True))
        resources.ApplyResources(Me.AdresaTextBox, "AdresaTextBox")
        Me.AdresaTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.AdresaTextBox.Name = "AdresaTextBox"
        '
        'NazivTextBox
        '
        Me.NazivTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PartneriBindingSource, "Naziv", True))
        resources.ApplyResources(Me.NazivTextBox, "NazivTextBox")
        Me.NazivTextBox.ForeColor = System.Drawing.Color.DimGray
        Me.NazivTextBox.Name = "NazivTextBox"
        '
        'PartneriDataGridView
        '
        Me.PartneriDataGridView.AllowUserToAddRows = False
        Me.PartneriDataGridView.AllowUserToDeleteRows = False
        Me.PartneriDataGridView.AllowUserToResizeColumns = False
        Me.PartneriDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.DimGray
        Me.PartneriDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.PartneriDataGridView.AutoGenerateColumns = False
        Me.PartneriDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.PartneriDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PartneriDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.PartneriDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.PartneriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PartneriDataGridView.ColumnHeadersVisible = False
        Me.PartneriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.PartneriDataGridView.DataSource = Me.PartneriBindingSource
        Me.PartneriDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        resources.ApplyResources(Me.PartneriDataGridView, "PartneriDataGridView")
        Me.PartneriDataGridView.Name = "PartneriDataGridView"
        Me.PartneriDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.PartneriDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.DimGray
        Me.PartneriDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.PartneriDataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.PartneriDataGridView.RowTemplate.Height = 33
        Me.PartneriDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Naziv"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BackgroundImage = My.Resources.Resources.partneridole
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Controls.Add(Me.PictureBox30)
        Me.Panel11.Controls.Add(Me.PictureBox26)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'PictureBox30
        '
        resources.ApplyResources(Me.PictureBox30, "PictureBox30")
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox30, resources.GetString("PictureBox30.ToolTip"))
        '
        'PictureBox26
        '
        resources.ApplyResources(Me.PictureBox26, "PictureBox26")
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox26, resources.GetString("PictureBox26.ToolTip"))
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.DarkGray
        Me.Panel12.Controls.Add(Me.Label11)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Name = "Label11"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.OsnovnipodaciDataGridView)
        Me.Panel2.ForeColor = System.Drawing.Color.DimGray
        Me.Panel2.Name = "Panel2"
        '
        'OsnovnipodaciDataGridView
        '
        Me.OsnovnipodaciDataGridView.AllowUserToAddRows = False
        Me.OsnovnipodaciDataGridView.AllowUserToDeleteRows = False
        Me.OsnovnipodaciDataGridView.AllowUserToResizeColumns = False
        Me.OsnovnipodaciDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.OsnovnipodaciDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.OsnovnipodaciDataGridView.AutoGenerateColumns = False
        Me.OsnovnipodaciDataGridView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OsnovnipodaciDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.OsnovnipodaciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OsnovnipodaciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Naziv, Me.Status, Me.Vrstaobjekta, Me.Period, Me.DataGridViewTextBoxColumn20, Me.Vrstaprojekta, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34})
        Me.OsnovnipodaciDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.OsnovnipodaciDataGridView.DataSource = Me.OsnovnidatagridBindingSource
        resources.ApplyResources(Me.OsnovnipodaciDataGridView, "OsnovnipodaciDataGridView")
        Me.OsnovnipodaciDataGridView.Name = "OsnovnipodaciDataGridView"
        Me.OsnovnipodaciDataGridView.ReadOnly = True
        Me.OsnovnipodaciDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.OsnovnipodaciDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.OsnovnipodaciDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Brojprojekta"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Naziv
        '
        Me.Naziv.DataPropertyName = "Naziv"
        resources.ApplyResources(Me.Naziv, "Naziv")
        Me.Naziv.Name = "Naziv"
        Me.Naziv.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'Vrstaobjekta
        '
        Me.Vrstaobjekta.DataPropertyName = "Vrstaobjekta"
        resources.ApplyResources(Me.Vrstaobjekta, "Vrstaobjekta")
        Me.Vrstaobjekta.Name = "Vrstaobjekta"
        Me.Vrstaobjekta.ReadOnly = True
        '
        'Period
        '
        Me.Period.DataPropertyName = "Period"
        resources.ApplyResources(Me.Period, "Period")
        Me.Period.Name = "Period"
        Me.Period.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Brojugovora"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'Vrstaprojekta
        '
        Me.Vrstaprojekta.DataPropertyName = "Vrstaprojekta"
        resources.ApplyResources(Me.Vrstaprojekta, "Vrstaprojekta")
        Me.Vrstaprojekta.Name = "Vrstaprojekta"
        Me.Vrstaprojekta.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Idejniugovor"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Glavniugovor"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle19
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Izvedbeniugovor"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Vrijednostugovora"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Brojponude"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Cijenagradnje"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ZOP"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Povrsina"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Vrijednostinvesticije"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Postotak"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Cijenapom2"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 7, 0)
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Opis"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Isplativost"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IspisListeProjektaToolStripMenuItem, Me.ListaSaSvimPodacimaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'IspisListeProjektaToolStripMenuItem
        '
        Me.IspisListeProjektaToolStripMenuItem.Name = "IspisListeProjektaToolStripMenuItem"
        resources.ApplyResources(Me.IspisListeProjektaToolStripMenuItem, "IspisListeProjektaToolStripMenuItem")
        '
        'ListaSaSvimPodacimaToolStripMenuItem
        '
        Me.ListaSaSvimPodacimaToolStripMenuItem.Name = "ListaSaSvimPodacimaToolStripMenuItem"
        resources.ApplyResources(Me.ListaSaSvimPodacimaToolStripMenuItem, "ListaSaSvimPodacimaToolStripMenuItem")
        '
        'OsnovnidatagridBindingSource
        '
        Me.OsnovnidatagridBindingSource.DataMember = "osnovnidatagrid"
        Me.OsnovnidatagridBindingSource.DataSource = Me.DB2DataSet
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.menupodloga
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.TextBox1)
        Me.Panel7.Controls.Add(Me.Field1TextBox)
        Me.Panel7.Controls.Add(Me.PictureBox16)
        Me.Panel7.Controls.Add(Me.InstbrojTextBox)
        Me.Panel7.Controls.Add(Me.PictureBox29)
        Me.Panel7.Controls.Add(Me.PictureBox8)
        Me.Panel7.Controls.Add(Me.PictureBox2)
        Me.Panel7.Controls.Add(Me.PictureBox7)
        Me.Panel7.Controls.Add(Me.PictureBox6)
        Me.Panel7.Name = "Panel7"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Field1TextBox
        '
        Me.Field1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VerbazeBindingSource, "Field1", True))
        resources.ApplyResources(Me.Field1TextBox, "Field1TextBox")
        Me.Field1TextBox.Name = "Field1TextBox"
        '
        'VerbazeBindingSource
        '
        Me.VerbazeBindingSource.DataMember = "verbaze"
        Me.VerbazeBindingSource.DataSource = Me.DB2DataSet
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.PArtneriaktivno111
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'InstbrojTextBox
        '
        Me.InstbrojTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AplicBindingSource, "Instbroj", True))
        resources.ApplyResources(Me.InstbrojTextBox, "InstbrojTextBox")
        Me.InstbrojTextBox.Name = "InstbrojTextBox"
        '
        'AplicBindingSource
        '
        Me.AplicBindingSource.DataMember = "aplic"
        Me.AplicBindingSource.DataSource = Me.DB2DataSet
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.postavkeaktivno
        resources.ApplyResources(Me.PictureBox29, "PictureBox29")
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.postavkeikona
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox8, resources.GetString("PictureBox8.ToolTip"))
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Projektiaktivno
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, resources.GetString("PictureBox2.ToolTip"))
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.partneriikonaver2
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, resources.GetString("PictureBox7.ToolTip"))
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.projektiikonaver2
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.ForeColor = System.Drawing.Color.DarkGray
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Name = "Label1"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.otvoriprojektmacverzija
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, resources.GetString("PictureBox4.ToolTip"))
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.noviprojektmacverzija
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.ErrorImage = My.Resources.Resources.noviprojektmacverzija
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, resources.GetString("PictureBox5.ToolTip"))
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.BackgroundImage = My.Resources.Resources.mainmenupodlogagore
        Me.Panel8.Controls.Add(Me.Panel7)
        Me.Panel8.Name = "Panel8"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel13.Controls.Add(Me.PictureBox4)
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Controls.Add(Me.Label3)
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Controls.Add(Me.PictureBox5)
        Me.Panel13.Controls.Add(Me.Label2)
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Panel13)
        Me.Panel14.Controls.Add(Me.Panel8)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'VrsteprojektaBindingSource
        '
        Me.VrsteprojektaBindingSource.DataMember = "Vrsteprojekta"
        Me.VrsteprojektaBindingSource.DataSource = Me.DB2DataSet
        '
        'PeriodiBindingSource
        '
        Me.PeriodiBindingSource.DataMember = "Periodi"
        Me.PeriodiBindingSource.DataSource = Me.DB2DataSet
        '
        'OsnovnipodaciBindingSource
        '
        Me.OsnovnipodaciBindingSource.DataMember = "Osnovnipodaci"
        Me.OsnovnipodaciBindingSource.DataSource = Me.DB2DataSet
        '
        'VrsteobjektaBindingSource1
        '
        Me.VrsteobjektaBindingSource1.DataMember = "Vrsteobjekta"
        Me.VrsteobjektaBindingSource1.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource1
        '
        Me.DjelatniciBindingSource1.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource1.DataSource = Me.DB2DataSet
        '
        'PeriodiBindingSource1
        '
        Me.PeriodiBindingSource1.DataMember = "Periodi"
        Me.PeriodiBindingSource1.DataSource = Me.DB2DataSet
        '
        'StatusiugovoraBindingSource1
        '
        Me.StatusiugovoraBindingSource1.DataMember = "Statusiugovora"
        Me.StatusiugovoraBindingSource1.DataSource = Me.DB2DataSet
        '
        'OsnovnipodaciTableAdapter
        '
        Me.OsnovnipodaciTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.aplicTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.DjelatniciTableAdapter = Nothing
        Me.TableAdapterManager.dokumentacijaTableAdapter = Nothing
        Me.TableAdapterManager.FINTableAdapter = Nothing
        Me.TableAdapterManager.kontaktosobeTableAdapter = Nothing
        Me.TableAdapterManager.korisniciTableAdapter = Nothing
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Me.OsnovnipodaciTableAdapter
        Me.TableAdapterManager.PartneriTableAdapter = Nothing
        Me.TableAdapterManager.PeriodiTableAdapter = Nothing
        Me.TableAdapterManager.PrimljenepodlogeTableAdapter = Nothing
        Me.TableAdapterManager.StatusifinancijaTableAdapter = Nothing
        Me.TableAdapterManager.StatusiugovoraTableAdapter = Nothing
        Me.TableAdapterManager.trosdjel2TableAdapter = Nothing
        Me.TableAdapterManager.TroskovidjelatnikaTableAdapter = Nothing
        Me.TableAdapterManager.TroskoviprojektaTableAdapter = Nothing
        Me.TableAdapterManager.UGTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Support.DB2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.verbazeTableAdapter = Nothing
        Me.TableAdapterManager.VrsteobjektaTableAdapter = Nothing
        Me.TableAdapterManager.VrsteprojektaTableAdapter = Nothing
        Me.TableAdapterManager.VrstetroskovaTableAdapter = Nothing
        '
        'PartneriTableAdapter
        '
        Me.PartneriTableAdapter.ClearBeforeFill = True
        '
        'VrsteprojektaTableAdapter
        '
        Me.VrsteprojektaTableAdapter.ClearBeforeFill = True
        '
        'VrsteobjektaTableAdapter
        '
        Me.VrsteobjektaTableAdapter.ClearBeforeFill = True
        '
        'PeriodiTableAdapter
        '
        Me.PeriodiTableAdapter.ClearBeforeFill = True
        '
        'StatusiugovoraTableAdapter
        '
        Me.StatusiugovoraTableAdapter.ClearBeforeFill = True
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'AplicTableAdapter
        '
        Me.AplicTableAdapter.ClearBeforeFill = True
        '
        'VrstetroskovaTableAdapter
        '
        Me.VrstetroskovaTableAdapter.ClearBeforeFill = True
        '
        'OsnovnidatagridTableAdapter
        '
        Me.OsnovnidatagridTableAdapter.ClearBeforeFill = True
        '
        'KontaktosobeTableAdapter
        '
        Me.KontaktosobeTableAdapter.ClearBeforeFill = True
        '
        'VerbazeTableAdapter
        '
        Me.VerbazeTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel14)
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Name = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.VrsteobjektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusiugovoraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.VrstetroskovaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.KontaktosobeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KontaktosobeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartneriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartneriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.OsnovnipodaciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.OsnovnidatagridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.VerbazeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AplicBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        CType(Me.VrsteprojektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VrsteobjektaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodiBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusiugovoraBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
