Public Class Finsve

    Private Sub OsnovnipodaciBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsnovnipodaciBindingNavigatorSaveItem.Click
        ' Commits the focused box's typed text to its row before saving.
        Me.Validate()
        Me.OsnovnipodaciBindingSource.EndEdit()
        ' Saves both FIN and Osnovnipodaci; inserts run first, deletes last.
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub Finsve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FINTableAdapter.Fill(Me.DB2DataSet.FIN)
        Me.OsnovnipodaciTableAdapter.Fill(Me.DB2DataSet.Osnovnipodaci)
        ' Mono drops the relation that InitializeComponent names before its source: join it again.
        Me.FINBindingSource.DataMember = "Osnovnipodaci_FIN"
        ' As in detaljiprojekta: Mono's binding fails an empty number box, and that cancels the close.
        For Each polje As Control In {NazivComboBox, Iznos1TextBox, Iznos2TextBox, Iznos3TextBox}
            AddHandler polje.DataBindings(0).Parse, Sub(s, a) If CStr(a.Value) = "" Then a.Value = DBNull.Value
        Next

    End Sub
End Class
