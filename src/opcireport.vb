Public Class opcireport

    Private Sub opcireport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Bound text boxes show only the first filled row, blank if none.
        Me.OpcireportTableAdapter.Fill(Me.DB2DataSet.opcireport)
        ' As in detaljiprojekta: Mono's binding fails an empty number box, and that cancels the close.
        For Each polje As TextBox In {InvestitorTextBox, TipobjektaTextBox, PovrsinaTextBox}
            AddHandler polje.DataBindings(0).Parse, Sub(s, a) If CStr(a.Value) = "" Then a.Value = DBNull.Value
        Next

    End Sub
End Class
