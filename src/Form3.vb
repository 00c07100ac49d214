''' <summary>
''' On load, fills the object-types table and the opciquery rows for the project ID from
''' My.Settings.ajdiprojekta, then redraws ReportViewer1.
''' </summary>
Public Class Form3


    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VrsteobjektaTableAdapter.Fill(Me.DB2DataSet.Vrsteobjekta)
        Me.OpciqueryTableAdapter1.FillByIDprojekta(Me.DB2DataSet.opciquery, CInt(My.Settings.ajdiprojekta))
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
