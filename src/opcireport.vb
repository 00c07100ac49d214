Public Class opcireport

    Private Sub opcireport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Bound text boxes show only the first filled row, blank if none.
        Me.OpcireportTableAdapter.Fill(Me.DB2DataSet.opcireport)

    End Sub
End Class
