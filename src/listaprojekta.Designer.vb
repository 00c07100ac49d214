<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listaprojekta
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.listaprojekataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Support.DB2DataSet
        Me.OsnovnipodaciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciTableAdapter = New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
        Me.listaprojekataTableAdapter = New Support.DB2DataSetTableAdapters.listaprojekataTableAdapter
        CType(Me.listaprojekataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DB2DataSet_listaprojekata"
        ReportDataSource1.Value = Me.listaprojekataBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Support.listapro.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(649, 431)
        Me.ReportViewer1.TabIndex = 0
        '
        'listaprojekataBindingSource
        '
        Me.listaprojekataBindingSource.DataMember = "listaprojekata"
        Me.listaprojekataBindingSource.DataSource = Me.DB2DataSet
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
        'listaprojekataTableAdapter
        '
        Me.listaprojekataTableAdapter.ClearBeforeFill = True
        '
        'listaprojekta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 431)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "listaprojekta"
        Me.Text = "Lista projekata"
        CType(Me.listaprojekataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OsnovnipodaciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents OsnovnipodaciTableAdapter As Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents listaprojekataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents listaprojekataTableAdapter As Support.DB2DataSetTableAdapters.listaprojekataTableAdapter
End Class
