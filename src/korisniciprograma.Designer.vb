<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class korisniciprograma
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(korisniciprograma))
        Me.DB2DataSet = New Support.DB2DataSet
        Me.KorisniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KorisniciTableAdapter = New Support.DB2DataSetTableAdapters.korisniciTableAdapter
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager
        Me.KorisniciBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.KorisniciBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.KorisniciDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KorisniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KorisniciBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KorisniciBindingNavigator.SuspendLayout()
        CType(Me.KorisniciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KorisniciBindingSource
        '
        Me.KorisniciBindingSource.DataMember = "korisnici"
        Me.KorisniciBindingSource.DataSource = Me.DB2DataSet
        '
        'KorisniciTableAdapter
        '
        Me.KorisniciTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.korisniciTableAdapter = Me.KorisniciTableAdapter
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Nothing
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
        'KorisniciBindingNavigator
        '
        Me.KorisniciBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KorisniciBindingNavigator.BindingSource = Me.KorisniciBindingSource
        Me.KorisniciBindingNavigator.CountItem = Nothing
        Me.KorisniciBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KorisniciBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KorisniciBindingNavigatorSaveItem})
        Me.KorisniciBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.KorisniciBindingNavigator.MoveFirstItem = Nothing
        Me.KorisniciBindingNavigator.MoveLastItem = Nothing
        Me.KorisniciBindingNavigator.MoveNextItem = Nothing
        Me.KorisniciBindingNavigator.MovePreviousItem = Nothing
        Me.KorisniciBindingNavigator.Name = "KorisniciBindingNavigator"
        Me.KorisniciBindingNavigator.PositionItem = Nothing
        Me.KorisniciBindingNavigator.Size = New System.Drawing.Size(269, 25)
        Me.KorisniciBindingNavigator.TabIndex = 0
        Me.KorisniciBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'KorisniciBindingNavigatorSaveItem
        '
        Me.KorisniciBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KorisniciBindingNavigatorSaveItem.Image = CType(resources.GetObject("KorisniciBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KorisniciBindingNavigatorSaveItem.Name = "KorisniciBindingNavigatorSaveItem"
        Me.KorisniciBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.KorisniciBindingNavigatorSaveItem.Text = "Save Data"
        '
        'KorisniciDataGridView
        '
        Me.KorisniciDataGridView.AllowUserToAddRows = False
        Me.KorisniciDataGridView.AutoGenerateColumns = False
        Me.KorisniciDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.KorisniciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KorisniciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.KorisniciDataGridView.DataSource = Me.KorisniciBindingSource
        Me.KorisniciDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KorisniciDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.KorisniciDataGridView.Name = "KorisniciDataGridView"
        Me.KorisniciDataGridView.Size = New System.Drawing.Size(269, 317)
        Me.KorisniciDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Login"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Login"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "password"
        Me.DataGridViewTextBoxColumn3.HeaderText = "password"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'korisniciprograma
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 342)
        Me.Controls.Add(Me.KorisniciDataGridView)
        Me.Controls.Add(Me.KorisniciBindingNavigator)
        Me.Name = "korisniciprograma"
        Me.Text = "Korisnici programa"
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KorisniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KorisniciBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KorisniciBindingNavigator.ResumeLayout(False)
        Me.KorisniciBindingNavigator.PerformLayout()
        CType(Me.KorisniciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents KorisniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KorisniciTableAdapter As Support.DB2DataSetTableAdapters.korisniciTableAdapter
    Friend WithEvents TableAdapterManager As Support.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents KorisniciBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KorisniciBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KorisniciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
