''' <summary>
''' Loads the cijelalista rows into DB2DataSet when the form loads, then refreshes ReportViewer1 to
''' show them.
''' </summary>
Public Class Fulllista

    Private Sub Fulllista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cijelalistaTableAdapter.Fillsvipodaci(Me.DB2DataSet.cijelalista)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
