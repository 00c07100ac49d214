''' <summary>
''' Load fills nothing, so the report gets data only when filterdata fills finreportpartner through
''' FillByNaziv and refreshes ReportViewer1.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Sub filterdata(ByVal ajdi As String)

        Me.finreportpartnerTableAdapter.FillByNaziv(Me.DB2DataSet.finreportpartner, ajdi)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
