<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class opcireport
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
        Dim BrojponudeLabel As System.Windows.Forms.Label
        Dim BrojprojektaLabel As System.Windows.Forms.Label
        Dim InvestitorLabel As System.Windows.Forms.Label
        Dim TipobjektaLabel As System.Windows.Forms.Label
        Dim BrojugovoraLabel As System.Windows.Forms.Label
        Dim PovrsinaLabel As System.Windows.Forms.Label
        Dim OpisLabel As System.Windows.Forms.Label
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.OpcireportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpcireportTableAdapter = New Support.DB2DataSetTableAdapters.opcireportTableAdapter()
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager()
        Me.BrojprojektaTextBox = New System.Windows.Forms.TextBox()
        Me.InvestitorTextBox = New System.Windows.Forms.TextBox()
        Me.PodlogaTextBox = New System.Windows.Forms.TextBox()
        Me.Podloga2TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga3TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga4TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga5TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga6TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga7TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga8TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga10TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga11TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga12TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga13TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga14TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga15TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga16TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga17TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga18TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga19TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga20TextBox = New System.Windows.Forms.TextBox()
        Me.Podloga9TextBox = New System.Windows.Forms.TextBox()
        Me.TipobjektaTextBox = New System.Windows.Forms.TextBox()
        Me.BrojugovoraTextBox = New System.Windows.Forms.TextBox()
        Me.PovrsinaTextBox = New System.Windows.Forms.TextBox()
        Me.OpisTextBox = New System.Windows.Forms.TextBox()
        Me.BrojponudeTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        BrojponudeLabel = New System.Windows.Forms.Label()
        BrojprojektaLabel = New System.Windows.Forms.Label()
        InvestitorLabel = New System.Windows.Forms.Label()
        TipobjektaLabel = New System.Windows.Forms.Label()
        BrojugovoraLabel = New System.Windows.Forms.Label()
        PovrsinaLabel = New System.Windows.Forms.Label()
        OpisLabel = New System.Windows.Forms.Label()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpcireportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrojponudeLabel
        '
        BrojponudeLabel.AutoSize = True
        BrojponudeLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        BrojponudeLabel.ForeColor = System.Drawing.Color.Black
        BrojponudeLabel.Location = New System.Drawing.Point(67, 95)
        BrojponudeLabel.Name = "BrojponudeLabel"
        BrojponudeLabel.Size = New System.Drawing.Size(72, 13)
        BrojponudeLabel.TabIndex = 47
        BrojponudeLabel.Text = "Brojponude:"
        '
        'BrojprojektaLabel
        '
        BrojprojektaLabel.AutoSize = True
        BrojprojektaLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        BrojprojektaLabel.ForeColor = System.Drawing.Color.Black
        BrojprojektaLabel.Location = New System.Drawing.Point(186, 42)
        BrojprojektaLabel.Name = "BrojprojektaLabel"
        BrojprojektaLabel.Size = New System.Drawing.Size(74, 13)
        BrojprojektaLabel.TabIndex = 1
        BrojprojektaLabel.Text = "Brojprojekta:"
        '
        'InvestitorLabel
        '
        InvestitorLabel.AutoSize = True
        InvestitorLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        InvestitorLabel.ForeColor = System.Drawing.Color.Black
        InvestitorLabel.Location = New System.Drawing.Point(332, 95)
        InvestitorLabel.Name = "InvestitorLabel"
        InvestitorLabel.Size = New System.Drawing.Size(58, 13)
        InvestitorLabel.TabIndex = 3
        InvestitorLabel.Text = "Investitor:"
        '
        'TipobjektaLabel
        '
        TipobjektaLabel.AutoSize = True
        TipobjektaLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        TipobjektaLabel.ForeColor = System.Drawing.Color.Black
        TipobjektaLabel.Location = New System.Drawing.Point(67, 124)
        TipobjektaLabel.Name = "TipobjektaLabel"
        TipobjektaLabel.Size = New System.Drawing.Size(64, 13)
        TipobjektaLabel.TabIndex = 43
        TipobjektaLabel.Text = "Tipobjekta:"
        '
        'BrojugovoraLabel
        '
        BrojugovoraLabel.AutoSize = True
        BrojugovoraLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        BrojugovoraLabel.ForeColor = System.Drawing.Color.Black
        BrojugovoraLabel.Location = New System.Drawing.Point(332, 124)
        BrojugovoraLabel.Name = "BrojugovoraLabel"
        BrojugovoraLabel.Size = New System.Drawing.Size(74, 13)
        BrojugovoraLabel.TabIndex = 44
        BrojugovoraLabel.Text = "Brojugovora:"
        '
        'PovrsinaLabel
        '
        PovrsinaLabel.AutoSize = True
        PovrsinaLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        PovrsinaLabel.ForeColor = System.Drawing.Color.Black
        PovrsinaLabel.Location = New System.Drawing.Point(67, 153)
        PovrsinaLabel.Name = "PovrsinaLabel"
        PovrsinaLabel.Size = New System.Drawing.Size(53, 13)
        PovrsinaLabel.TabIndex = 45
        PovrsinaLabel.Text = "Povrsina:"
        '
        'OpisLabel
        '
        OpisLabel.AutoSize = True
        OpisLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        OpisLabel.ForeColor = System.Drawing.Color.Black
        OpisLabel.Location = New System.Drawing.Point(332, 153)
        OpisLabel.Name = "OpisLabel"
        OpisLabel.Size = New System.Drawing.Size(34, 13)
        OpisLabel.TabIndex = 46
        OpisLabel.Text = "Opis:"
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OpcireportBindingSource
        '
        Me.OpcireportBindingSource.DataMember = "opcireport"
        Me.OpcireportBindingSource.DataSource = Me.DB2DataSet
        '
        'OpcireportTableAdapter
        '
        Me.OpcireportTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DjelatniciTableAdapter = Nothing
        Me.TableAdapterManager.FINTableAdapter = Nothing
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Nothing
        Me.TableAdapterManager.PartneriTableAdapter = Nothing
        Me.TableAdapterManager.PeriodiTableAdapter = Nothing
        Me.TableAdapterManager.PrimljenepodlogeTableAdapter = Nothing
        Me.TableAdapterManager.StatusifinancijaTableAdapter = Nothing
        Me.TableAdapterManager.StatusiugovoraTableAdapter = Nothing
        Me.TableAdapterManager.TroskovidjelatnikaTableAdapter = Nothing
        Me.TableAdapterManager.TroskoviprojektaTableAdapter = Nothing
        Me.TableAdapterManager.UGTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Support.DB2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VrsteobjektaTableAdapter = Nothing
        Me.TableAdapterManager.VrsteprojektaTableAdapter = Nothing
        Me.TableAdapterManager.VrstetroskovaTableAdapter = Nothing
        '
        'BrojprojektaTextBox
        '
        Me.BrojprojektaTextBox.BackColor = System.Drawing.Color.White
        Me.BrojprojektaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrojprojektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Brojprojekta", True))
        Me.BrojprojektaTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BrojprojektaTextBox.ForeColor = System.Drawing.Color.Black
        Me.BrojprojektaTextBox.Location = New System.Drawing.Point(268, 38)
        Me.BrojprojektaTextBox.Name = "BrojprojektaTextBox"
        Me.BrojprojektaTextBox.Size = New System.Drawing.Size(138, 15)
        Me.BrojprojektaTextBox.TabIndex = 2
        '
        'InvestitorTextBox
        '
        Me.InvestitorTextBox.BackColor = System.Drawing.Color.White
        Me.InvestitorTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InvestitorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Investitor", True))
        Me.InvestitorTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.InvestitorTextBox.ForeColor = System.Drawing.Color.Black
        Me.InvestitorTextBox.Location = New System.Drawing.Point(410, 91)
        Me.InvestitorTextBox.Name = "InvestitorTextBox"
        Me.InvestitorTextBox.Size = New System.Drawing.Size(137, 15)
        Me.InvestitorTextBox.TabIndex = 4
        '
        'PodlogaTextBox
        '
        Me.PodlogaTextBox.BackColor = System.Drawing.Color.White
        Me.PodlogaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga", True))
        Me.PodlogaTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PodlogaTextBox.ForeColor = System.Drawing.Color.Black
        Me.PodlogaTextBox.Location = New System.Drawing.Point(65, 223)
        Me.PodlogaTextBox.Name = "PodlogaTextBox"
        Me.PodlogaTextBox.Size = New System.Drawing.Size(213, 22)
        Me.PodlogaTextBox.TabIndex = 6
        '
        'Podloga2TextBox
        '
        Me.Podloga2TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga2", True))
        Me.Podloga2TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga2TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga2TextBox.Location = New System.Drawing.Point(65, 249)
        Me.Podloga2TextBox.Name = "Podloga2TextBox"
        Me.Podloga2TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga2TextBox.TabIndex = 8
        '
        'Podloga3TextBox
        '
        Me.Podloga3TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga3", True))
        Me.Podloga3TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga3TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga3TextBox.Location = New System.Drawing.Point(65, 275)
        Me.Podloga3TextBox.Name = "Podloga3TextBox"
        Me.Podloga3TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga3TextBox.TabIndex = 10
        '
        'Podloga4TextBox
        '
        Me.Podloga4TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga4", True))
        Me.Podloga4TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga4TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga4TextBox.Location = New System.Drawing.Point(65, 301)
        Me.Podloga4TextBox.Name = "Podloga4TextBox"
        Me.Podloga4TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga4TextBox.TabIndex = 12
        '
        'Podloga5TextBox
        '
        Me.Podloga5TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga5", True))
        Me.Podloga5TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga5TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga5TextBox.Location = New System.Drawing.Point(65, 327)
        Me.Podloga5TextBox.Name = "Podloga5TextBox"
        Me.Podloga5TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga5TextBox.TabIndex = 14
        '
        'Podloga6TextBox
        '
        Me.Podloga6TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga6", True))
        Me.Podloga6TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga6TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga6TextBox.Location = New System.Drawing.Point(65, 353)
        Me.Podloga6TextBox.Name = "Podloga6TextBox"
        Me.Podloga6TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga6TextBox.TabIndex = 16
        '
        'Podloga7TextBox
        '
        Me.Podloga7TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga7", True))
        Me.Podloga7TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga7TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga7TextBox.Location = New System.Drawing.Point(65, 379)
        Me.Podloga7TextBox.Name = "Podloga7TextBox"
        Me.Podloga7TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga7TextBox.TabIndex = 18
        '
        'Podloga8TextBox
        '
        Me.Podloga8TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga8", True))
        Me.Podloga8TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga8TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga8TextBox.Location = New System.Drawing.Point(65, 405)
        Me.Podloga8TextBox.Name = "Podloga8TextBox"
        Me.Podloga8TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga8TextBox.TabIndex = 20
        '
        'Podloga10TextBox
        '
        Me.Podloga10TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga10", True))
        Me.Podloga10TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga10TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga10TextBox.Location = New System.Drawing.Point(65, 457)
        Me.Podloga10TextBox.Name = "Podloga10TextBox"
        Me.Podloga10TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga10TextBox.TabIndex = 22
        '
        'Podloga11TextBox
        '
        Me.Podloga11TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga11", True))
        Me.Podloga11TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga11TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga11TextBox.Location = New System.Drawing.Point(334, 223)
        Me.Podloga11TextBox.Name = "Podloga11TextBox"
        Me.Podloga11TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga11TextBox.TabIndex = 24
        '
        'Podloga12TextBox
        '
        Me.Podloga12TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga12", True))
        Me.Podloga12TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga12TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga12TextBox.Location = New System.Drawing.Point(334, 249)
        Me.Podloga12TextBox.Name = "Podloga12TextBox"
        Me.Podloga12TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga12TextBox.TabIndex = 26
        '
        'Podloga13TextBox
        '
        Me.Podloga13TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga13", True))
        Me.Podloga13TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga13TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga13TextBox.Location = New System.Drawing.Point(334, 275)
        Me.Podloga13TextBox.Name = "Podloga13TextBox"
        Me.Podloga13TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga13TextBox.TabIndex = 28
        '
        'Podloga14TextBox
        '
        Me.Podloga14TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga14", True))
        Me.Podloga14TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga14TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga14TextBox.Location = New System.Drawing.Point(334, 301)
        Me.Podloga14TextBox.Name = "Podloga14TextBox"
        Me.Podloga14TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga14TextBox.TabIndex = 30
        '
        'Podloga15TextBox
        '
        Me.Podloga15TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga15", True))
        Me.Podloga15TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga15TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga15TextBox.Location = New System.Drawing.Point(334, 327)
        Me.Podloga15TextBox.Name = "Podloga15TextBox"
        Me.Podloga15TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga15TextBox.TabIndex = 32
        '
        'Podloga16TextBox
        '
        Me.Podloga16TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga16", True))
        Me.Podloga16TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga16TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga16TextBox.Location = New System.Drawing.Point(334, 353)
        Me.Podloga16TextBox.Name = "Podloga16TextBox"
        Me.Podloga16TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga16TextBox.TabIndex = 34
        '
        'Podloga17TextBox
        '
        Me.Podloga17TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga17", True))
        Me.Podloga17TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga17TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga17TextBox.Location = New System.Drawing.Point(334, 379)
        Me.Podloga17TextBox.Name = "Podloga17TextBox"
        Me.Podloga17TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga17TextBox.TabIndex = 36
        '
        'Podloga18TextBox
        '
        Me.Podloga18TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga18", True))
        Me.Podloga18TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga18TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga18TextBox.Location = New System.Drawing.Point(334, 405)
        Me.Podloga18TextBox.Name = "Podloga18TextBox"
        Me.Podloga18TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga18TextBox.TabIndex = 38
        '
        'Podloga19TextBox
        '
        Me.Podloga19TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga19", True))
        Me.Podloga19TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga19TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga19TextBox.Location = New System.Drawing.Point(334, 431)
        Me.Podloga19TextBox.Name = "Podloga19TextBox"
        Me.Podloga19TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga19TextBox.TabIndex = 40
        '
        'Podloga20TextBox
        '
        Me.Podloga20TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga20", True))
        Me.Podloga20TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga20TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga20TextBox.Location = New System.Drawing.Point(334, 457)
        Me.Podloga20TextBox.Name = "Podloga20TextBox"
        Me.Podloga20TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga20TextBox.TabIndex = 42
        '
        'Podloga9TextBox
        '
        Me.Podloga9TextBox.BackColor = System.Drawing.Color.White
        Me.Podloga9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Podloga9", True))
        Me.Podloga9TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Podloga9TextBox.ForeColor = System.Drawing.Color.Black
        Me.Podloga9TextBox.Location = New System.Drawing.Point(65, 431)
        Me.Podloga9TextBox.Name = "Podloga9TextBox"
        Me.Podloga9TextBox.Size = New System.Drawing.Size(213, 22)
        Me.Podloga9TextBox.TabIndex = 43
        '
        'TipobjektaTextBox
        '
        Me.TipobjektaTextBox.BackColor = System.Drawing.Color.White
        Me.TipobjektaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TipobjektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Tipobjekta", True))
        Me.TipobjektaTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TipobjektaTextBox.ForeColor = System.Drawing.Color.Black
        Me.TipobjektaTextBox.Location = New System.Drawing.Point(140, 120)
        Me.TipobjektaTextBox.Name = "TipobjektaTextBox"
        Me.TipobjektaTextBox.Size = New System.Drawing.Size(138, 15)
        Me.TipobjektaTextBox.TabIndex = 44
        '
        'BrojugovoraTextBox
        '
        Me.BrojugovoraTextBox.BackColor = System.Drawing.Color.White
        Me.BrojugovoraTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrojugovoraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Brojugovora", True))
        Me.BrojugovoraTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BrojugovoraTextBox.ForeColor = System.Drawing.Color.Black
        Me.BrojugovoraTextBox.Location = New System.Drawing.Point(410, 120)
        Me.BrojugovoraTextBox.Name = "BrojugovoraTextBox"
        Me.BrojugovoraTextBox.Size = New System.Drawing.Size(137, 15)
        Me.BrojugovoraTextBox.TabIndex = 45
        '
        'PovrsinaTextBox
        '
        Me.PovrsinaTextBox.BackColor = System.Drawing.Color.White
        Me.PovrsinaTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PovrsinaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Povrsina", True))
        Me.PovrsinaTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PovrsinaTextBox.ForeColor = System.Drawing.Color.Black
        Me.PovrsinaTextBox.Location = New System.Drawing.Point(140, 149)
        Me.PovrsinaTextBox.Name = "PovrsinaTextBox"
        Me.PovrsinaTextBox.Size = New System.Drawing.Size(138, 15)
        Me.PovrsinaTextBox.TabIndex = 46
        '
        'OpisTextBox
        '
        Me.OpisTextBox.BackColor = System.Drawing.Color.White
        Me.OpisTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OpisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Opis", True))
        Me.OpisTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OpisTextBox.ForeColor = System.Drawing.Color.Black
        Me.OpisTextBox.Location = New System.Drawing.Point(410, 149)
        Me.OpisTextBox.Name = "OpisTextBox"
        Me.OpisTextBox.Size = New System.Drawing.Size(137, 15)
        Me.OpisTextBox.TabIndex = 47
        '
        'BrojponudeTextBox
        '
        Me.BrojponudeTextBox.BackColor = System.Drawing.Color.White
        Me.BrojponudeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrojponudeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OpcireportBindingSource, "Brojponude", True))
        Me.BrojponudeTextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BrojponudeTextBox.ForeColor = System.Drawing.Color.Black
        Me.BrojponudeTextBox.Location = New System.Drawing.Point(140, 92)
        Me.BrojponudeTextBox.Name = "BrojponudeTextBox"
        Me.BrojponudeTextBox.Size = New System.Drawing.Size(138, 15)
        Me.BrojponudeTextBox.TabIndex = 48
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(62, 207)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Tražene podloge"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(332, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Primljene podloge"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(613, 489)
        Me.ShapeContainer1.TabIndex = 51
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.Location = New System.Drawing.Point(37, 194)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(529, 293)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(37, 65)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(529, 129)
        '
        'opcireport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(613, 489)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(BrojponudeLabel)
        Me.Controls.Add(Me.BrojponudeTextBox)
        Me.Controls.Add(OpisLabel)
        Me.Controls.Add(Me.OpisTextBox)
        Me.Controls.Add(PovrsinaLabel)
        Me.Controls.Add(Me.PovrsinaTextBox)
        Me.Controls.Add(BrojugovoraLabel)
        Me.Controls.Add(Me.BrojugovoraTextBox)
        Me.Controls.Add(TipobjektaLabel)
        Me.Controls.Add(Me.TipobjektaTextBox)
        Me.Controls.Add(Me.Podloga9TextBox)
        Me.Controls.Add(Me.Podloga20TextBox)
        Me.Controls.Add(Me.Podloga19TextBox)
        Me.Controls.Add(Me.Podloga18TextBox)
        Me.Controls.Add(Me.Podloga17TextBox)
        Me.Controls.Add(Me.Podloga16TextBox)
        Me.Controls.Add(Me.Podloga15TextBox)
        Me.Controls.Add(Me.Podloga14TextBox)
        Me.Controls.Add(Me.Podloga13TextBox)
        Me.Controls.Add(Me.Podloga12TextBox)
        Me.Controls.Add(Me.Podloga11TextBox)
        Me.Controls.Add(Me.Podloga10TextBox)
        Me.Controls.Add(Me.Podloga8TextBox)
        Me.Controls.Add(Me.Podloga7TextBox)
        Me.Controls.Add(Me.Podloga6TextBox)
        Me.Controls.Add(Me.Podloga5TextBox)
        Me.Controls.Add(Me.Podloga4TextBox)
        Me.Controls.Add(Me.Podloga3TextBox)
        Me.Controls.Add(Me.Podloga2TextBox)
        Me.Controls.Add(Me.PodlogaTextBox)
        Me.Controls.Add(InvestitorLabel)
        Me.Controls.Add(Me.InvestitorTextBox)
        Me.Controls.Add(BrojprojektaLabel)
        Me.Controls.Add(Me.BrojprojektaTextBox)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "opcireport"
        Me.Text = "opcireport"
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpcireportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents OpcireportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpcireportTableAdapter As Support.DB2DataSetTableAdapters.opcireportTableAdapter
    Friend WithEvents TableAdapterManager As Support.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BrojprojektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InvestitorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PodlogaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga16TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga17TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga18TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga19TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga20TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Podloga9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipobjektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrojugovoraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PovrsinaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrojponudeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
