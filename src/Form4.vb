''' <summary>
''' Load fills reportugovor and finreportpartner and redraws the report; filterdata then refills
''' finreportpartner through FillByNaziv with the given string and redraws again.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.reportugovorTableAdapter.Fill(Me.DB2DataSet.reportugovor)
        Me.finreportpartnerTableAdapter.Fill(Me.DB2DataSet.finreportpartner)

        Me.ReportViewer1.RefreshReport()

    End Sub

    Public Sub filterdata(ByVal ajdi As String)

        Me.finreportpartnerTableAdapter.FillByNaziv(Me.DB2DataSet.finreportpartner, ajdi)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
