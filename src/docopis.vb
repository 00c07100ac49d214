''' <summary>
''' Clicking the picture stores TextBox1's text in My.Settings.docopis, passes it with docpath and
''' ajdiprojekta to ubacidokumentaciju, then closes the form.
''' </summary>
Public Class docopis

    Private frm As detaljiprojekta = New detaljiprojekta
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        My.Settings.docopis = TextBox1.Text
        Me.DokumentacijaTableAdapter1.ubacidokumentaciju(My.Settings.docpath, My.Settings.docopis, CInt(My.Settings.ajdiprojekta))
        Me.Close()
    End Sub

End Class
