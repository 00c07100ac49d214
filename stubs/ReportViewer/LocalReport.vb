' Stands in for Microsoft.Reporting.WinForms LocalReport, ReportDataSource and ReportDataSourceCollection
' (the report viewer's local report and its named data sources), which cannot be had here.
' The embedded .rdlc layout is named but not read.

Namespace Global.Microsoft.Reporting.WinForms

    Public Class LocalReport

        Public ReadOnly Property DataSources As New ReportDataSourceCollection()

        Public Property ReportEmbeddedResource As String

    End Class

    Public Class ReportDataSource

        ' The name the report's layout knows the data by.
        Public Property Name As String

        ' The rows: a BindingSource, a DataTable or another list.
        Public Property Value As Object

    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

End Namespace
