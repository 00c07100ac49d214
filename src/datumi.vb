Public Class datumi

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' formadjelatnika reads both dates back with CDate, and the employee's name that Form1 stored.
        My.Settings.pocetnidatum = DateTimePicker1.Value.ToShortDateString()
        My.Settings.zavrsnidatum = DateTimePicker2.Value.ToShortDateString()
        Dim forma As New formadjelatnika
        forma.Show()
        Me.Close()
    End Sub
End Class
