<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class noviug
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
        Dim PodlogaLabel As System.Windows.Forms.Label
        Dim Iznos1Label As System.Windows.Forms.Label
        Dim Vrsta17Label As System.Windows.Forms.Label
        Dim IdejniplLabel As System.Windows.Forms.Label
        Me.BrojprojektaTextBox = New System.Windows.Forms.TextBox()
        Me.OsnovnipodaciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Sit1TextBox = New System.Windows.Forms.TextBox()
        Me.FINBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciTableAdapter = New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter()
        Me.TableAdapterManager = New Support.DB2DataSetTableAdapters.TableAdapterManager()
        Me.FINTableAdapter = New Support.DB2DataSetTableAdapters.FINTableAdapter()
        Me.PrimljenepodlogeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrimljenepodlogeTableAdapter = New Support.DB2DataSetTableAdapters.PrimljenepodlogeTableAdapter()
        Me.PodlogaTextBox = New System.Windows.Forms.TextBox()
        Me.TroskovidjelatnikaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TroskovidjelatnikaTableAdapter = New Support.DB2DataSetTableAdapters.TroskovidjelatnikaTableAdapter()
        Me.Iznos1TextBox = New System.Windows.Forms.TextBox()
        Me.TroskoviprojektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TroskoviprojektaTableAdapter = New Support.DB2DataSetTableAdapters.TroskoviprojektaTableAdapter()
        Me.Vrsta17TextBox = New System.Windows.Forms.TextBox()
        Me.UGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UGTableAdapter = New Support.DB2DataSetTableAdapters.UGTableAdapter()
        Me.IdejniplCheckBox = New System.Windows.Forms.CheckBox()
        BrojprojektaLabel = New System.Windows.Forms.Label()
        PodlogaLabel = New System.Windows.Forms.Label()
        Iznos1Label = New System.Windows.Forms.Label()
        Vrsta17Label = New System.Windows.Forms.Label()
        IdejniplLabel = New System.Windows.Forms.Label()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrimljenepodlogeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskovidjelatnikaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskoviprojektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BrojprojektaLabel
        '
        BrojprojektaLabel.AutoSize = True
        BrojprojektaLabel.Location = New System.Drawing.Point(53, 37)
        BrojprojektaLabel.Name = "BrojprojektaLabel"
        BrojprojektaLabel.Size = New System.Drawing.Size(77, 13)
        BrojprojektaLabel.TabIndex = 1
        BrojprojektaLabel.Text = "Broj projekta:"
        '
        'PodlogaLabel
        '
        PodlogaLabel.AutoSize = True
        PodlogaLabel.Location = New System.Drawing.Point(394, 31)
        PodlogaLabel.Name = "PodlogaLabel"
        PodlogaLabel.Size = New System.Drawing.Size(53, 13)
        PodlogaLabel.TabIndex = 4
        PodlogaLabel.Text = "Podloga:"
        PodlogaLabel.Visible = False
        '
        'Iznos1Label
        '
        Iznos1Label.AutoSize = True
        Iznos1Label.Location = New System.Drawing.Point(393, 61)
        Iznos1Label.Name = "Iznos1Label"
        Iznos1Label.Size = New System.Drawing.Size(43, 13)
        Iznos1Label.TabIndex = 6
        Iznos1Label.Text = "Iznos1:"
        Iznos1Label.Visible = False
        '
        'Vrsta17Label
        '
        Vrsta17Label.AutoSize = True
        Vrsta17Label.Location = New System.Drawing.Point(398, 89)
        Vrsta17Label.Name = "Vrsta17Label"
        Vrsta17Label.Size = New System.Drawing.Size(48, 13)
        Vrsta17Label.TabIndex = 8
        Vrsta17Label.Text = "Vrsta17:"
        Vrsta17Label.Visible = False
        '
        'IdejniplLabel
        '
        IdejniplLabel.AutoSize = True
        IdejniplLabel.Location = New System.Drawing.Point(411, 124)
        IdejniplLabel.Name = "IdejniplLabel"
        IdejniplLabel.Size = New System.Drawing.Size(49, 13)
        IdejniplLabel.TabIndex = 10
        IdejniplLabel.Text = "Idejnipl:"
        IdejniplLabel.Visible = False
        '
        'BrojprojektaTextBox
        '
        Me.BrojprojektaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OsnovnipodaciBindingSource, "Brojprojekta", True))
        Me.BrojprojektaTextBox.Location = New System.Drawing.Point(139, 34)
        Me.BrojprojektaTextBox.Name = "BrojprojektaTextBox"
        Me.BrojprojektaTextBox.Size = New System.Drawing.Size(100, 22)
        Me.BrojprojektaTextBox.TabIndex = 2
        '
        'OsnovnipodaciBindingSource
        '
        Me.OsnovnipodaciBindingSource.DataMember = "Osnovnipodaci"
        Me.OsnovnipodaciBindingSource.DataSource = Me.DB2DataSet
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Button1.Location = New System.Drawing.Point(56, 75)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 28)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Kreiranje projekta"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Sit1TextBox
        '
        Me.Sit1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FINBindingSource, "Sit1", True))
        Me.Sit1TextBox.Location = New System.Drawing.Point(73, 217)
        Me.Sit1TextBox.Name = "Sit1TextBox"
        Me.Sit1TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Sit1TextBox.TabIndex = 4
        Me.Sit1TextBox.Visible = False
        '
        'FINBindingSource
        '
        Me.FINBindingSource.DataMember = "FIN"
        Me.FINBindingSource.DataSource = Me.DB2DataSet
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
        Me.TableAdapterManager.FINTableAdapter = Nothing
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
        'FINTableAdapter
        '
        Me.FINTableAdapter.ClearBeforeFill = True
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
        'PodlogaTextBox
        '
        Me.PodlogaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrimljenepodlogeBindingSource, "Podloga", True))
        Me.PodlogaTextBox.Location = New System.Drawing.Point(449, 28)
        Me.PodlogaTextBox.Name = "PodlogaTextBox"
        Me.PodlogaTextBox.Size = New System.Drawing.Size(100, 22)
        Me.PodlogaTextBox.TabIndex = 5
        Me.PodlogaTextBox.Visible = False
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
        'Iznos1TextBox
        '
        Me.Iznos1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TroskovidjelatnikaBindingSource, "Iznos1", True))
        Me.Iznos1TextBox.Location = New System.Drawing.Point(440, 58)
        Me.Iznos1TextBox.Name = "Iznos1TextBox"
        Me.Iznos1TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Iznos1TextBox.TabIndex = 7
        Me.Iznos1TextBox.Visible = False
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
        'Vrsta17TextBox
        '
        Me.Vrsta17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TroskoviprojektaBindingSource, "Vrsta17", True))
        Me.Vrsta17TextBox.Location = New System.Drawing.Point(450, 86)
        Me.Vrsta17TextBox.Name = "Vrsta17TextBox"
        Me.Vrsta17TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Vrsta17TextBox.TabIndex = 9
        Me.Vrsta17TextBox.Visible = False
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
        'IdejniplCheckBox
        '
        Me.IdejniplCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.UGBindingSource, "Idejnipl", True))
        Me.IdejniplCheckBox.Location = New System.Drawing.Point(460, 119)
        Me.IdejniplCheckBox.Name = "IdejniplCheckBox"
        Me.IdejniplCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.IdejniplCheckBox.TabIndex = 11
        Me.IdejniplCheckBox.Text = "CheckBox1"
        Me.IdejniplCheckBox.UseVisualStyleBackColor = True
        Me.IdejniplCheckBox.Visible = False
        '
        'noviug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(307, 132)
        Me.Controls.Add(IdejniplLabel)
        Me.Controls.Add(Me.IdejniplCheckBox)
        Me.Controls.Add(Vrsta17Label)
        Me.Controls.Add(Me.Vrsta17TextBox)
        Me.Controls.Add(Iznos1Label)
        Me.Controls.Add(Me.Iznos1TextBox)
        Me.Controls.Add(PodlogaLabel)
        Me.Controls.Add(Me.PodlogaTextBox)
        Me.Controls.Add(Me.Sit1TextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(BrojprojektaLabel)
        Me.Controls.Add(Me.BrojprojektaTextBox)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Name = "noviug"
        Me.Text = "Unos novog projekta"
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FINBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrimljenepodlogeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskovidjelatnikaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskoviprojektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents OsnovnipodaciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OsnovnipodaciTableAdapter As Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
    Friend WithEvents TableAdapterManager As Support.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BrojprojektaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FINTableAdapter As Support.DB2DataSetTableAdapters.FINTableAdapter
    Friend WithEvents Sit1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrimljenepodlogeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrimljenepodlogeTableAdapter As Support.DB2DataSetTableAdapters.PrimljenepodlogeTableAdapter
    Friend WithEvents PodlogaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TroskovidjelatnikaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TroskovidjelatnikaTableAdapter As Support.DB2DataSetTableAdapters.TroskovidjelatnikaTableAdapter
    Friend WithEvents Iznos1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TroskoviprojektaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TroskoviprojektaTableAdapter As Support.DB2DataSetTableAdapters.TroskoviprojektaTableAdapter
    Friend WithEvents Vrsta17TextBox As System.Windows.Forms.TextBox
    Friend WithEvents UGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UGTableAdapter As Support.DB2DataSetTableAdapters.UGTableAdapter
    Friend WithEvents IdejniplCheckBox As System.Windows.Forms.CheckBox
End Class
