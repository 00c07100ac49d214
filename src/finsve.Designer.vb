<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Finsve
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
        Dim NazivLabel As System.Windows.Forms.Label
        Dim Sit1Label As System.Windows.Forms.Label
        Dim Sit2Label As System.Windows.Forms.Label
        Dim Sit3Label As System.Windows.Forms.Label
        Dim Sit4Label As System.Windows.Forms.Label
        Dim Sit5Label As System.Windows.Forms.Label
        Dim Sit6Label As System.Windows.Forms.Label
        Dim Sit7Label As System.Windows.Forms.Label
        Dim Sit8Label As System.Windows.Forms.Label
        Dim Sit9Label As System.Windows.Forms.Label
        Dim Sit10Label As System.Windows.Forms.Label
        Dim Iznos1Label As System.Windows.Forms.Label
        Dim Iznos2Label As System.Windows.Forms.Label
        Dim Iznos3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Finsve))
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.OsnovnipodaciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciTableAdapter = New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter()
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager()
        Me.OsnovnipodaciBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.OsnovnipodaciBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BrojprojektaTextBox = New System.Windows.Forms.TextBox()
        Me.FINBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FINTableAdapter = New Support.DB2DataSetTableAdapters.FINTableAdapter()
        Me.NazivComboBox = New System.Windows.Forms.ComboBox()
        Me.Sit1TextBox = New System.Windows.Forms.TextBox()
        Me.Sit2TextBox = New System.Windows.Forms.TextBox()
        Me.Sit3TextBox = New System.Windows.Forms.TextBox()
        Me.Sit4TextBox = New System.Windows.Forms.TextBox()
        Me.Sit5TextBox = New System.Windows.Forms.TextBox()
        Me.Sit6TextBox = New System.Windows.Forms.TextBox()
        Me.Sit7TextBox = New System.Windows.Forms.TextBox()
        Me.Sit8TextBox = New System.Windows.Forms.TextBox()
        Me.Sit9TextBox = New System.Windows.Forms.TextBox()
        Me.Sit10TextBox = New System.Windows.Forms.TextBox()
        Me.Iznos1TextBox = New System.Windows.Forms.TextBox()
        Me.Iznos2TextBox = New System.Windows.Forms.TextBox()
        Me.Iznos3TextBox = New System.Windows.Forms.TextBox()
        BrojprojektaLabel = New System.Windows.Forms.Label()
        NazivLabel = New System.Windows.Forms.Label()
        Sit1Label = New System.Windows.Forms.Label()
        Sit2Label = New System.Windows.Forms.Label()
        Sit3Label = New System.Windows.Forms.Label()
        Sit4Label = New System.Windows.Forms.Label()
        Sit5Label = New System.Windows.Forms.Label()
        Sit6Label = New System.Windows.Forms.Label()
        Sit7Label = New System.Windows.Forms.Label()
        Sit8Label = New System.Windows.Forms.Label()
        Sit9Label = New System.Windows.Forms.Label()
        Sit10Label = New System.Windows.Forms.Label()
        Iznos1Label = New System.Windows.Forms.Label()
        Iznos2Label = New System.Windows.Forms.Label()
        Iznos3Label = New System.Windows.Forms.Label()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OsnovnipodaciBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OsnovnipodaciBindingNavigator.SuspendLayout()
        CType(Me.FINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.aplicTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DjelatniciTableAdapter = Nothing
        Me.TableAdapterManager.FINTableAdapter = Me.FINTableAdapter
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Me.OsnovnipodaciTableAdapter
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
        'OsnovnipodaciBindingNavigator
        '
        Me.OsnovnipodaciBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OsnovnipodaciBindingNavigator.BindingSource = Me.OsnovnipodaciBindingSource
        Me.OsnovnipodaciBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OsnovnipodaciBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OsnovnipodaciBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OsnovnipodaciBindingNavigatorSaveItem})
        Me.OsnovnipodaciBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.OsnovnipodaciBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OsnovnipodaciBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OsnovnipodaciBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OsnovnipodaciBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OsnovnipodaciBindingNavigator.Name = "OsnovnipodaciBindingNavigator"
        Me.OsnovnipodaciBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OsnovnipodaciBindingNavigator.Size = New System.Drawing.Size(534, 25)
        Me.OsnovnipodaciBindingNavigator.TabIndex = 0
        Me.OsnovnipodaciBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'OsnovnipodaciBindingNavigatorSaveItem
        '
        Me.OsnovnipodaciBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OsnovnipodaciBindingNavigatorSaveItem.Image = CType(resources.GetObject("OsnovnipodaciBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OsnovnipodaciBindingNavigatorSaveItem.Name = "OsnovnipodaciBindingNavigatorSaveItem"
        Me.OsnovnipodaciBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.OsnovnipodaciBindingNavigatorSaveItem.Text = "Save Data"
        '
        'BrojprojektaLabel
        '
        BrojprojektaLabel.AutoSize = True
        BrojprojektaLabel.Location = New System.Drawing.Point(8, 43)
        BrojprojektaLabel.Name = "BrojprojektaLabel"
        BrojprojektaLabel.Size = New System.Drawing.Size(66, 13)
        BrojprojektaLabel.TabIndex = 1
        BrojprojektaLabel.Text = "Brojprojekta:"
        '
        'BrojprojektaTextBox
        '
        Me.BrojprojektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Brojprojekta", True))
        Me.BrojprojektaTextBox.Location = New System.Drawing.Point(80, 40)
        Me.BrojprojektaTextBox.Name = "BrojprojektaTextBox"
        Me.BrojprojektaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BrojprojektaTextBox.TabIndex = 2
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
        'NazivLabel
        '
        NazivLabel.AutoSize = True
        NazivLabel.Location = New System.Drawing.Point(217, 42)
        NazivLabel.Name = "NazivLabel"
        NazivLabel.Size = New System.Drawing.Size(37, 13)
        NazivLabel.TabIndex = 3
        NazivLabel.Text = "Naziv:"
        '
        'NazivComboBox
        '
        Me.NazivComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Naziv", True))
        Me.NazivComboBox.FormattingEnabled = True
        Me.NazivComboBox.Location = New System.Drawing.Point(260, 39)
        Me.NazivComboBox.Name = "NazivComboBox"
        Me.NazivComboBox.Size = New System.Drawing.Size(121, 21)
        Me.NazivComboBox.TabIndex = 4
        '
        'Sit1Label
        '
        Sit1Label.AutoSize = True
        Sit1Label.Location = New System.Drawing.Point(21, 95)
        Sit1Label.Name = "Sit1Label"
        Sit1Label.Size = New System.Drawing.Size(28, 13)
        Sit1Label.TabIndex = 5
        Sit1Label.Text = "Sit1:"
        '
        'Sit1TextBox
        '
        Me.Sit1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit1", True))
        Me.Sit1TextBox.Location = New System.Drawing.Point(55, 92)
        Me.Sit1TextBox.Name = "Sit1TextBox"
        Me.Sit1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit1TextBox.TabIndex = 6
        '
        'Sit2Label
        '
        Sit2Label.AutoSize = True
        Sit2Label.Location = New System.Drawing.Point(20, 122)
        Sit2Label.Name = "Sit2Label"
        Sit2Label.Size = New System.Drawing.Size(28, 13)
        Sit2Label.TabIndex = 7
        Sit2Label.Text = "Sit2:"
        '
        'Sit2TextBox
        '
        Me.Sit2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit2", True))
        Me.Sit2TextBox.Location = New System.Drawing.Point(54, 119)
        Me.Sit2TextBox.Name = "Sit2TextBox"
        Me.Sit2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit2TextBox.TabIndex = 8
        '
        'Sit3Label
        '
        Sit3Label.AutoSize = True
        Sit3Label.Location = New System.Drawing.Point(18, 149)
        Sit3Label.Name = "Sit3Label"
        Sit3Label.Size = New System.Drawing.Size(28, 13)
        Sit3Label.TabIndex = 9
        Sit3Label.Text = "Sit3:"
        '
        'Sit3TextBox
        '
        Me.Sit3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit3", True))
        Me.Sit3TextBox.Location = New System.Drawing.Point(52, 146)
        Me.Sit3TextBox.Name = "Sit3TextBox"
        Me.Sit3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit3TextBox.TabIndex = 10
        '
        'Sit4Label
        '
        Sit4Label.AutoSize = True
        Sit4Label.Location = New System.Drawing.Point(20, 173)
        Sit4Label.Name = "Sit4Label"
        Sit4Label.Size = New System.Drawing.Size(28, 13)
        Sit4Label.TabIndex = 11
        Sit4Label.Text = "Sit4:"
        '
        'Sit4TextBox
        '
        Me.Sit4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit4", True))
        Me.Sit4TextBox.Location = New System.Drawing.Point(54, 170)
        Me.Sit4TextBox.Name = "Sit4TextBox"
        Me.Sit4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit4TextBox.TabIndex = 12
        '
        'Sit5Label
        '
        Sit5Label.AutoSize = True
        Sit5Label.Location = New System.Drawing.Point(15, 205)
        Sit5Label.Name = "Sit5Label"
        Sit5Label.Size = New System.Drawing.Size(28, 13)
        Sit5Label.TabIndex = 13
        Sit5Label.Text = "Sit5:"
        '
        'Sit5TextBox
        '
        Me.Sit5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit5", True))
        Me.Sit5TextBox.Location = New System.Drawing.Point(49, 202)
        Me.Sit5TextBox.Name = "Sit5TextBox"
        Me.Sit5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit5TextBox.TabIndex = 14
        '
        'Sit6Label
        '
        Sit6Label.AutoSize = True
        Sit6Label.Location = New System.Drawing.Point(19, 229)
        Sit6Label.Name = "Sit6Label"
        Sit6Label.Size = New System.Drawing.Size(28, 13)
        Sit6Label.TabIndex = 15
        Sit6Label.Text = "Sit6:"
        '
        'Sit6TextBox
        '
        Me.Sit6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit6", True))
        Me.Sit6TextBox.Location = New System.Drawing.Point(53, 226)
        Me.Sit6TextBox.Name = "Sit6TextBox"
        Me.Sit6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit6TextBox.TabIndex = 16
        '
        'Sit7Label
        '
        Sit7Label.AutoSize = True
        Sit7Label.Location = New System.Drawing.Point(20, 257)
        Sit7Label.Name = "Sit7Label"
        Sit7Label.Size = New System.Drawing.Size(28, 13)
        Sit7Label.TabIndex = 17
        Sit7Label.Text = "Sit7:"
        '
        'Sit7TextBox
        '
        Me.Sit7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit7", True))
        Me.Sit7TextBox.Location = New System.Drawing.Point(54, 254)
        Me.Sit7TextBox.Name = "Sit7TextBox"
        Me.Sit7TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit7TextBox.TabIndex = 18
        '
        'Sit8Label
        '
        Sit8Label.AutoSize = True
        Sit8Label.Location = New System.Drawing.Point(21, 287)
        Sit8Label.Name = "Sit8Label"
        Sit8Label.Size = New System.Drawing.Size(28, 13)
        Sit8Label.TabIndex = 19
        Sit8Label.Text = "Sit8:"
        '
        'Sit8TextBox
        '
        Me.Sit8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit8", True))
        Me.Sit8TextBox.Location = New System.Drawing.Point(55, 284)
        Me.Sit8TextBox.Name = "Sit8TextBox"
        Me.Sit8TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit8TextBox.TabIndex = 20
        '
        'Sit9Label
        '
        Sit9Label.AutoSize = True
        Sit9Label.Location = New System.Drawing.Point(17, 311)
        Sit9Label.Name = "Sit9Label"
        Sit9Label.Size = New System.Drawing.Size(28, 13)
        Sit9Label.TabIndex = 21
        Sit9Label.Text = "Sit9:"
        '
        'Sit9TextBox
        '
        Me.Sit9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit9", True))
        Me.Sit9TextBox.Location = New System.Drawing.Point(51, 308)
        Me.Sit9TextBox.Name = "Sit9TextBox"
        Me.Sit9TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit9TextBox.TabIndex = 22
        '
        'Sit10Label
        '
        Sit10Label.AutoSize = True
        Sit10Label.Location = New System.Drawing.Point(22, 340)
        Sit10Label.Name = "Sit10Label"
        Sit10Label.Size = New System.Drawing.Size(34, 13)
        Sit10Label.TabIndex = 23
        Sit10Label.Text = "Sit10:"
        '
        'Sit10TextBox
        '
        Me.Sit10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit10", True))
        Me.Sit10TextBox.Location = New System.Drawing.Point(62, 337)
        Me.Sit10TextBox.Name = "Sit10TextBox"
        Me.Sit10TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Sit10TextBox.TabIndex = 24
        '
        'Iznos1Label
        '
        Iznos1Label.AutoSize = True
        Iznos1Label.Location = New System.Drawing.Point(179, 92)
        Iznos1Label.Name = "Iznos1Label"
        Iznos1Label.Size = New System.Drawing.Size(41, 13)
        Iznos1Label.TabIndex = 25
        Iznos1Label.Text = "Iznos1:"
        '
        'Iznos1TextBox
        '
        Me.Iznos1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Iznos1", True))
        Me.Iznos1TextBox.Location = New System.Drawing.Point(226, 89)
        Me.Iznos1TextBox.Name = "Iznos1TextBox"
        Me.Iznos1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Iznos1TextBox.TabIndex = 26
        '
        'Iznos2Label
        '
        Iznos2Label.AutoSize = True
        Iznos2Label.Location = New System.Drawing.Point(179, 119)
        Iznos2Label.Name = "Iznos2Label"
        Iznos2Label.Size = New System.Drawing.Size(41, 13)
        Iznos2Label.TabIndex = 27
        Iznos2Label.Text = "Iznos2:"
        '
        'Iznos2TextBox
        '
        Me.Iznos2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Iznos2", True))
        Me.Iznos2TextBox.Location = New System.Drawing.Point(226, 116)
        Me.Iznos2TextBox.Name = "Iznos2TextBox"
        Me.Iznos2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Iznos2TextBox.TabIndex = 28
        '
        'Iznos3Label
        '
        Iznos3Label.AutoSize = True
        Iznos3Label.Location = New System.Drawing.Point(177, 144)
        Iznos3Label.Name = "Iznos3Label"
        Iznos3Label.Size = New System.Drawing.Size(41, 13)
        Iznos3Label.TabIndex = 29
        Iznos3Label.Text = "Iznos3:"
        '
        'Iznos3TextBox
        '
        Me.Iznos3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Iznos3", True))
        Me.Iznos3TextBox.Location = New System.Drawing.Point(224, 141)
        Me.Iznos3TextBox.Name = "Iznos3TextBox"
        Me.Iznos3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Iznos3TextBox.TabIndex = 30
        '
        'Finsve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 477)
        Me.Controls.Add(Iznos3Label)
        Me.Controls.Add(Me.Iznos3TextBox)
        Me.Controls.Add(Iznos2Label)
        Me.Controls.Add(Me.Iznos2TextBox)
        Me.Controls.Add(Iznos1Label)
        Me.Controls.Add(Me.Iznos1TextBox)
        Me.Controls.Add(Sit10Label)
        Me.Controls.Add(Me.Sit10TextBox)
        Me.Controls.Add(Sit9Label)
        Me.Controls.Add(Me.Sit9TextBox)
        Me.Controls.Add(Sit8Label)
        Me.Controls.Add(Me.Sit8TextBox)
        Me.Controls.Add(Sit7Label)
        Me.Controls.Add(Me.Sit7TextBox)
        Me.Controls.Add(Sit6Label)
        Me.Controls.Add(Me.Sit6TextBox)
        Me.Controls.Add(Sit5Label)
        Me.Controls.Add(Me.Sit5TextBox)
        Me.Controls.Add(Sit4Label)
        Me.Controls.Add(Me.Sit4TextBox)
        Me.Controls.Add(Sit3Label)
        Me.Controls.Add(Me.Sit3TextBox)
        Me.Controls.Add(Sit2Label)
        Me.Controls.Add(Me.Sit2TextBox)
        Me.Controls.Add(Sit1Label)
        Me.Controls.Add(Me.Sit1TextBox)
        Me.Controls.Add(NazivLabel)
        Me.Controls.Add(Me.NazivComboBox)
        Me.Controls.Add(BrojprojektaLabel)
        Me.Controls.Add(Me.BrojprojektaTextBox)
        Me.Controls.Add(Me.OsnovnipodaciBindingNavigator)
        Me.Name = "Finsve"
        Me.Text = "Finsve"
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OsnovnipodaciBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OsnovnipodaciBindingNavigator.ResumeLayout(False)
        Me.OsnovnipodaciBindingNavigator.PerformLayout()
        CType(Me.FINBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents OsnovnipodaciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OsnovnipodaciTableAdapter As Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
    Friend WithEvents TableAdapterManager As Support.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OsnovnipodaciBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OsnovnipodaciBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FINTableAdapter As Support.DB2DataSetTableAdapters.FINTableAdapter
    Friend WithEvents BrojprojektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NazivComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Sit1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sit10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Iznos1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Iznos2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Iznos3TextBox As System.Windows.Forms.TextBox
End Class
