''' <summary>
''' Loads the korisnici table into DB2DataSet when the form opens, and writes grid edits back
''' through TableAdapterManager when the navigator's save button is clicked.
''' </summary>
Public Class korisniciprograma

    Private Sub KorisniciBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KorisniciBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.KorisniciDataGridView.EndEdit() ' Mono's Validate leaves the grid's cell in edit
        ' Commits the current row into the dataset so UpdateAll sees it.
        Me.KorisniciBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub korisniciprograma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KorisniciTableAdapter.Fill(Me.DB2DataSet.korisnici)

    End Sub
End Class
