<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.opcireportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Support.DB2DataSet
        Me.opcireportTableAdapter = New Support.DB2DataSetTableAdapters.opcireportTableAdapter
        Me.OpciqueryTableAdapter1 = New Support.DB2DataSetTableAdapters.opciqueryTableAdapter
        Me.OpciqueryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.VrsteobjektaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VrsteobjektaTableAdapter = New Support.DB2DataSetTableAdapters.VrsteobjektaTableAdapter
        Me.opciqueryTableAdapter = New Support.DB2DataSetTableAdapters.opciqueryTableAdapter
        CType(Me.opcireportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpciqueryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VrsteobjektaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'opcireportBindingSource
        '
        Me.opcireportBindingSource.DataMember = "opcireport"
        Me.opcireportBindingSource.DataSource = Me.DB2DataSet
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'opcireportTableAdapter
        '
        Me.opcireportTableAdapter.ClearBeforeFill = True
        '
        'OpciqueryTableAdapter1
        '
        Me.OpciqueryTableAdapter1.ClearBeforeFill = True
        '
        'OpciqueryBindingSource
        '
        Me.OpciqueryBindingSource.DataMember = "opciquery"
        Me.OpciqueryBindingSource.DataSource = Me.DB2DataSet
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DB2DataSet_opcireport"
        ReportDataSource1.Value = Me.opcireportBindingSource
        ReportDataSource2.Name = "DB2DataSet_Vrsteobjekta"
        ReportDataSource2.Value = Me.VrsteobjektaBindingSource
        ReportDataSource3.Name = "DB2DataSet_opciquery"
        ReportDataSource3.Value = Me.OpciqueryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Support.Report2.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 273)
        Me.ReportViewer1.TabIndex = 0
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
        'opciqueryTableAdapter
        '
        Me.opciqueryTableAdapter.ClearBeforeFill = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form3"
        Me.Text = "Opći izvještaj"
        CType(Me.opcireportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OpciqueryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VrsteobjektaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents opcireportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents opcireportTableAdapter As Support.DB2DataSetTableAdapters.opcireportTableAdapter
    Friend WithEvents OpciqueryTableAdapter1 As Support.DB2DataSetTableAdapters.opciqueryTableAdapter
    Friend WithEvents OpciqueryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents VrsteobjektaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VrsteobjektaTableAdapter As Support.DB2DataSetTableAdapters.VrsteobjektaTableAdapter
    Friend WithEvents opciqueryTableAdapter As Support.DB2DataSetTableAdapters.opciqueryTableAdapter
End Class
