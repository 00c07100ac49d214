''' <summary>
''' Shows partner financial report rows from DB2DataSet and lets the user open details for a
''' selected row. On load two tables are filled, while filterdata refills finreportpartner for one
''' partner and puts three scalar totals in TextBox1 to TextBox3. The toolbar buttons pass a value
''' from the selected grid row to a newly shown detaljiprojekta or Form5.
''' </summary>
Public Class Form6

    Private Sub FINBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit run first so a pending grid edit is committed to the dataset before
        ' UpdateAll writes the changes.
        Me.Validate()
        Me.FINBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StatusiugovoraTableAdapter.Fill(Me.DB2DataSet.Statusiugovora)
        Me.FinreportpartnerTableAdapter.Fill(Me.DB2DataSet.finreportpartner)

    End Sub

    Public Sub filterdata(ByVal partner As String)

        ' Replaces the table's rows with only those matching the partner, so the grid shows just
        ' that partner.
        FinreportpartnerTableAdapter.FillByNaziv(DB2DataSet.finreportpartner, partner)
        MsgBox(partner)

        Dim ukupnoplaceno As Decimal
        Dim fakturiranoneplaceno As Double
        Dim razlika As Double

        ' Each total is read in its own Try, so a failing query, such as a NULL result the
        ' conversion rejects, sets only that value to 0.
        Try
            ukupnoplaceno = FinreportpartnerTableAdapter.ukupnoplaceno(partner)
        Catch ex As Exception
            ukupnoplaceno = 0
        End Try
        Try
            fakturiranoneplaceno = Convert.ToDouble(FinreportpartnerTableAdapter.fakturiranoneplaceno(partner))
        Catch ex As Exception
            fakturiranoneplaceno = 0
        End Try
        Try
            razlika = Convert.ToDouble(FinreportpartnerTableAdapter.razlika(partner))
        Catch ex As Exception
            razlika = 0
        End Try

        ' N2 gives two decimals with the current culture's separators, so 1234.5 becomes 1,234.50
        ' under en-US.
        TextBox1.Text = ukupnoplaceno.ToString("N2")
        TextBox2.Text = fakturiranoneplaceno.ToString("N2")
        TextBox3.Text = razlika.ToString("N2")

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim idpr As Integer
        Try
            ' Cells(3) is the hidden ProjektID column. With no row selected a message is shown
            ' and the details form is not opened.
            idpr = FinreportpartnerDataGridView.SelectedRows(0).Cells(3).Value
        Catch ex As Exception
            MsgBox("Niste izabrali nijedan projekt. Molimo izaberite projekt sa popisa.")
            Exit Sub
        End Try

        Dim form As New detaljiprojekta
        form.Show()
        ' The form is shown first and then given the ProjektID to load.
        form.sortdata(idpr)
        Exit Sub
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        Dim partner As String
        Try
            ' Cells(0) is the partner name column. With no row selected a message is shown and
            ' Form5 is not opened.
            partner = FinreportpartnerDataGridView.SelectedRows(0).Cells(0).Value
        Catch ex As Exception
            MsgBox("Niste izabrali nijedan projekt. Molimo izaberite projekt sa popisa.")
            Exit Sub
        End Try

        Dim form5 As New Form5
        form5.Show()
        form5.filterdata(partner)

        Exit Sub

    End Sub
End Class
