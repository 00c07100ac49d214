<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ugovorniizvjestaj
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.reportugovorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Support.DB2DataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.UGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartneriTableAdapter1 = New Support.DB2DataSetTableAdapters.PartneriTableAdapter()
        Me.reportugovorTableAdapter = New Support.DB2DataSetTableAdapters.reportugovorTableAdapter()
        CType(Me.reportugovorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'reportugovorBindingSource
        '
        Me.reportugovorBindingSource.DataMember = "reportugovor"
        Me.reportugovorBindingSource.DataSource = Me.DB2DataSet
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Font = New System.Drawing.Font("Segoe UI", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ReportViewer1.ForeColor = System.Drawing.Color.DimGray
        ReportDataSource1.Name = "DB2DataSet_reportugovor"
        ReportDataSource1.Value = Me.reportugovorBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Support.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(588, 418)
        Me.ReportViewer1.TabIndex = 0
        '
        'UGBindingSource
        '
        Me.UGBindingSource.DataMember = "UG"
        Me.UGBindingSource.DataSource = Me.DB2DataSet
        '
        'PartneriTableAdapter1
        '
        Me.PartneriTableAdapter1.ClearBeforeFill = True
        '
        'reportugovorTableAdapter
        '
        Me.reportugovorTableAdapter.ClearBeforeFill = True
        '
        'ugovorniizvjestaj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 418)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ForeColor = System.Drawing.Color.DimGray
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "ugovorniizvjestaj"
        Me.Text = "Ugovorni izvjestaj"
        CType(Me.reportugovorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents UGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DB2DataSet As Support.DB2DataSet
    Friend WithEvents PartneriTableAdapter1 As Support.DB2DataSetTableAdapters.PartneriTableAdapter
    Friend WithEvents reportugovorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents reportugovorTableAdapter As Support.DB2DataSetTableAdapters.reportugovorTableAdapter
End Class
