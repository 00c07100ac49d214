''' <summary>
''' Fills the report table, reruns it through reportpodidu with My.Settings.ajdiprojekta as an
''' integer, then refreshes the viewer last so it shows that data.
''' </summary>
Public Class dnevnikradaforma

    Private Sub dnevnikradaforma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.dnevnikradapoidprojektaTableAdapter.Fill(Me.DB2DataSet.dnevnikradapoidprojekta)
        Me.dnevnikradapoidprojektaTableAdapter.reportpodidu(Me.DB2DataSet.dnevnikradapoidprojekta, CInt(My.Settings.ajdiprojekta))
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
