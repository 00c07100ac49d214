<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pregledradova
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BrisanjeradovaDataGridView = New System.Windows.Forms.DataGridView()
        Me.Brojprojekta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrisanjeradovaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.Trosdjel2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Trosdjel2TableAdapter = New Support.DB2DataSetTableAdapters.trosdjel2TableAdapter()
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager()
        Me.BrisanjeradovaTableAdapter = New Support.DB2DataSetTableAdapters.brisanjeradovaTableAdapter()
        Me.Trosdjel2TableAdapter1 = New Support.DB2DataSetTableAdapters.trosdjel2TableAdapter()
        Me.DjelatniciTableAdapter1 = New Support.DB2DataSetTableAdapters.DjelatniciTableAdapter()
        Me.DjelatnicinaprojektuTableAdapter1 = New Support.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.BrisanjeradovaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrisanjeradovaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trosdjel2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 440)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 39)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.brisanjeradova
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(584, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BrisanjeradovaDataGridView
        '
        Me.BrisanjeradovaDataGridView.AllowUserToAddRows = False
        Me.BrisanjeradovaDataGridView.AutoGenerateColumns = False
        Me.BrisanjeradovaDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.BrisanjeradovaDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrisanjeradovaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrisanjeradovaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Brojprojekta, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.BrisanjeradovaDataGridView.DataSource = Me.BrisanjeradovaBindingSource
        Me.BrisanjeradovaDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrisanjeradovaDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BrisanjeradovaDataGridView.Name = "BrisanjeradovaDataGridView"
        Me.BrisanjeradovaDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.BrisanjeradovaDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.BrisanjeradovaDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BrisanjeradovaDataGridView.Size = New System.Drawing.Size(753, 440)
        Me.BrisanjeradovaDataGridView.TabIndex = 1
        '
        'Brojprojekta
        '
        Me.Brojprojekta.DataPropertyName = "Brojprojekta"
        Me.Brojprojekta.HeaderText = "Broj projekta"
        Me.Brojprojekta.Name = "Brojprojekta"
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
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idprojekta"
        Me.DataGridViewTextBoxColumn2.HeaderText = "idprojekta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "datum"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "sati"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Sati"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Imeiprezime"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ime i prezime"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "opis"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Opis radova"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 300
        '
        'BrisanjeradovaBindingSource
        '
        Me.BrisanjeradovaBindingSource.DataMember = "brisanjeradova"
        Me.BrisanjeradovaBindingSource.DataSource = Me.DB2DataSet
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Trosdjel2BindingSource
        '
        Me.Trosdjel2BindingSource.DataMember = "trosdjel2"
        Me.Trosdjel2BindingSource.DataSource = Me.DB2DataSet
        '
        'Trosdjel2TableAdapter
        '
        Me.Trosdjel2TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Nothing
        Me.TableAdapterManager.PartneriTableAdapter = Nothing
        Me.TableAdapterManager.PeriodiTableAdapter = Nothing
        Me.TableAdapterManager.PrimljenepodlogeTableAdapter = Nothing
        Me.TableAdapterManager.StatusifinancijaTableAdapter = Nothing
        Me.TableAdapterManager.StatusiugovoraTableAdapter = Nothing
        Me.TableAdapterManager.trosdjel2TableAdapter = Me.Trosdjel2TableAdapter
        Me.TableAdapterManager.TroskovidjelatnikaTableAdapter = Nothing
        Me.TableAdapterManager.TroskoviprojektaTableAdapter = Nothing
        Me.TableAdapterManager.UGTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Support.DB2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.verbazeTableAdapter = Nothing
        Me.TableAdapterManager.VrsteobjektaTableAdapter = Nothing
        Me.TableAdapterManager.VrsteprojektaTableAdapter = Nothing
        Me.TableAdapterManager.VrstetroskovaTableAdapter = Nothing
        '
        'BrisanjeradovaTableAdapter
        '
        Me.BrisanjeradovaTableAdapter.ClearBeforeFill = True
        '
        'Trosdjel2TableAdapter1
        '
        Me.Trosdjel2TableAdapter1.ClearBeforeFill = True
        '
        'DjelatniciTableAdapter1
        '
        Me.DjelatniciTableAdapter1.ClearBeforeFill = True
        '
        'DjelatnicinaprojektuTableAdapter1
        '
        Me.DjelatnicinaprojektuTableAdapter1.ClearBeforeFill = True
        '
        'pregledradova
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 479)
        Me.Controls.Add(Me.BrisanjeradovaDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "pregledradova"
        Me.Text = "Brisanje radova"
        Me.Panel1.ResumeLayout(False)
        CType(Me.BrisanjeradovaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrisanjeradovaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trosdjel2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents Trosdjel2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Trosdjel2TableAdapter As Support.DB2DataSetTableAdapters.trosdjel2TableAdapter
    Friend WithEvents TableAdapterManager As Support.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BrisanjeradovaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BrisanjeradovaTableAdapter As Support.DB2DataSetTableAdapters.brisanjeradovaTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BrisanjeradovaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Trosdjel2TableAdapter1 As Support.DB2DataSetTableAdapters.trosdjel2TableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brojprojekta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DjelatniciTableAdapter1 As Support.DB2DataSetTableAdapters.DjelatniciTableAdapter
    Friend WithEvents DjelatnicinaprojektuTableAdapter1 As Support.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter

End Class
