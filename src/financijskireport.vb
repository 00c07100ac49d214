''' <summary>
''' filterdata fills reportfinancije through FillBy with the given ID and then refreshes the viewer;
''' loading the form alone fills nothing.
''' </summary>
Public Class financijskireport

    Private Sub financijskireport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub filterdata(ByVal IDzaformu As Integer)
        Me.reportfinancijeTableAdapter.FillBy(Me.DB2DataSet.reportfinancije, IDzaformu)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
