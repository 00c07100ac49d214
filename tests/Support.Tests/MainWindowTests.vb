Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly dbFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")
    Private ReadOnly glavna As Support.Form1

    Public Sub New()
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
        glavna = New Support.Form1
        glavna.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each forma In Application.OpenForms.Cast(Of Form)().ToList()
            forma.Dispose()
        Next
        File.Delete(dbFile)
    End Sub

    Private Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub PartnerIsAddedAndSavedWithItsContact()
        Click(glavna.PictureBox7)
        Click(glavna.PictureBox26)
        glavna.NazivTextBox.Text = "Gradnja d.o.o."
        glavna.NazivTextBox.DataBindings(0).WriteValue()
        ' A contact typed into the partner's contact grid.
        Dim kontakt = glavna.DB2DataSet.kontaktosobe.NewkontaktosobeRow()
        kontakt.Imeiprezime = "Ana Anić"
        kontakt.idpartnera = CType(glavna.PartneriBindingSource.Current, DataRowView)("ID")
        glavna.DB2DataSet.kontaktosobe.AddkontaktosobeRow(kontakt)
        Click(glavna.PictureBox30)
        Assert.True(Application.OpenForms.OfType(Of Support.Snimljeno)().Any())
        Dim ds As New Support.DB2DataSet
        Call New Support.DB2DataSetTableAdapters.PartneriTableAdapter().Fill(ds.Partneri)
        Call New Support.DB2DataSetTableAdapters.kontaktosobeTableAdapter().Fill(ds.kontaktosobe)
        Assert.Equal("Gradnja d.o.o.", ds.Partneri.Single().Naziv)
        Assert.Equal("Ana Anić", ds.kontaktosobe.Single().Imeiprezime)
    End Sub

    <Fact>
    Public Sub ProgramUsersAreListedEditedAndSaved()
        Dim korisnici As New Support.korisniciprograma
        korisnici.Show()
        Assert.Equal("korisnik", korisnici.KorisniciDataGridView.Rows(0).Cells(1).Value)
        korisnici.DB2DataSet.korisnici(0).password = "tajna"
        korisnici.KorisniciBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("tajna", New Support.DB2DataSetTableAdapters.korisniciTableAdapter().login("korisnik"))
    End Sub
End Class
