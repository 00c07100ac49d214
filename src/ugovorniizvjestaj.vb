''' <summary>
''' Loading fills reportugovor through the adapter's Fill query; filterdata refills it through
''' FillByID with the given ID, then redraws ReportViewer1.
''' </summary>
Public Class ugovorniizvjestaj

    Private Sub ugovorniizvjestaj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.reportugovorTableAdapter.Fill(Me.DB2DataSet.reportugovor)
    End Sub

    Public Sub filterdata(ByVal Idzaformu As Integer)
        Me.reportugovorTableAdapter.FillByID(Me.DB2DataSet.reportugovor, Idzaformu)
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
