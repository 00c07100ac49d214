' Fills listaprojekata with the adapter's samoaktivni query when the form loads, then renders
' ReportViewer1.
Imports Microsoft.Reporting.WinForms
Public Class listaprojekta

    Private Sub listaprojekta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.listaprojekataTableAdapter.samoaktivni(Me.DB2DataSet.listaprojekata)
        ' Refreshing after the fill makes the report show the loaded rows.
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
