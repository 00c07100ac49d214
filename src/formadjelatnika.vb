''' <summary>
''' Fills dnevnikradapoidprojekta when the form loads, using filters saved in My.Settings, then
''' refreshes ReportViewer1.
''' </summary>
Public Class formadjelatnika

    Private Sub formadjelatnika_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start date, end date and name come from My.Settings, so they must be saved before
        ' this form opens.
        Me.dnevnikradapoidprojektaTableAdapter.djelatnikpodatumima(Me.DB2DataSet.dnevnikradapoidprojekta, CDate(My.Settings.pocetnidatum), CDate(My.Settings.zavrsnidatum), My.Settings.imedjelatnika)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
