''' <summary>
''' Fills the Djelatnici and Osnovnipodaci tables from the database when the form loads.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DjelatniciTableAdapter.Fill(Me.DB2DataSet.Djelatnici)
        Me.OsnovnipodaciTableAdapter.Fill(Me.DB2DataSet.Osnovnipodaci)
    End Sub
End Class
