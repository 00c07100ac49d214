' Stands in for Microsoft.Reporting.WinForms.ReportViewer (the report viewer control), which cannot be had here.
' The .rdlc layout is not rendered: RefreshReport lists the rows each data source holds at that moment,
' one grid per source under its name.
Imports System.ComponentModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.UserControl

        Private content As System.Windows.Forms.Control

        Public ReadOnly Property LocalReport As New LocalReport()

        Public Property DocumentMapCollapsed As Boolean

        Public Sub RefreshReport()
            Dim layout As New System.Windows.Forms.TableLayoutPanel()
            layout.Dock = System.Windows.Forms.DockStyle.Fill
            layout.ColumnCount = 1
            For Each source As ReportDataSource In Me.LocalReport.DataSources
                Dim caption As New System.Windows.Forms.Label()
                caption.AutoSize = True
                caption.Text = source.Name
                Dim grid As New System.Windows.Forms.DataGridView()
                grid.Dock = System.Windows.Forms.DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.DataSource = Rows(source.Value)
                layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.AutoSize))
                layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
                layout.Controls.Add(caption)
                layout.Controls.Add(grid)
            Next
            If content IsNot Nothing Then content.Dispose()
            content = layout
            Me.Controls.Add(layout)
        End Sub

        ' A copy of the rows the source lists now (a BindingSource's current list, a DataTable's rows ...).
        Private Shared Function Rows(ByVal value As Object) As DataTable
            Dim table As New DataTable()
            If value Is Nothing Then Return table
            Dim fields As New List(Of PropertyDescriptor)
            For Each field As PropertyDescriptor In System.Windows.Forms.ListBindingHelper.GetListItemProperties(value)
                ' Child lists (a row's relations) are not columns.
                If GetType(System.Collections.IList).IsAssignableFrom(field.PropertyType) Then Continue For
                fields.Add(field)
                table.Columns.Add(field.Name, If(Nullable.GetUnderlyingType(field.PropertyType), field.PropertyType))
            Next
            For Each item As Object In CType(System.Windows.Forms.ListBindingHelper.GetList(value), System.Collections.IEnumerable)
                Dim row As DataRow = table.NewRow()
                For Each field As PropertyDescriptor In fields
                    row(field.Name) = If(field.GetValue(item), DBNull.Value)
                Next
                table.Rows.Add(row)
            Next
            Return table
        End Function

    End Class

End Namespace
