Imports System.IO
Imports System.Linq
Imports Support.DB2DataSetTableAdapters

Public Class SavedAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own unused .mdb path in the
    ''' temp folder.
    ''' </summary>
    Private ReadOnly dbFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")

    Public Sub New()
        ' Set in the constructor, so it is in place before any test body creates an adapter.
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' File.Delete does not throw when the file was never created.
        File.Delete(dbFile)
    End Sub

    ' noviug.vb's Load and Button1 sequence, through the adapters as it calls them.
    Private Shared Function SaveProject(ByVal broj As String, ByVal vrsta As Integer) As Integer
        ' All six tables are filled before the project row is added. This follows the order the
        ' form uses.
        Dim ds As New Support.DB2DataSet
        Dim projekti As New OsnovnipodaciTableAdapter, fin As New FINTableAdapter, ug As New UGTableAdapter
        Dim podloge As New PrimljenepodlogeTableAdapter, djelatnici As New TroskovidjelatnikaTableAdapter
        Dim troskovi As New TroskoviprojektaTableAdapter
        ug.Fill(ds.UG)
        troskovi.Fill(ds.Troskoviprojekta)
        djelatnici.Fill(ds.Troskovidjelatnika)
        podloge.Fill(ds.Primljenepodloge)
        fin.Fill(ds.FIN)
        projekti.Fill(ds.Osnovnipodaci)
        Dim row = ds.Osnovnipodaci.NewOsnovnipodaciRow()
        row.Brojprojekta = broj
        row.Vrstaprojekta = vrsta
        ds.Osnovnipodaci.AddOsnovnipodaciRow(row)
        projekti.Update(ds.Osnovnipodaci)
        ' The new project's ID is read back as the table maximum, so this relies on the row just
        ' saved holding the highest ID.
        Dim ID As Integer = projekti.MAXID()
        podloge.InsertIDPROJEKTA(ID)
        djelatnici.InsertIDPROJEKTA(ID)
        ' Each project gets 22 FIN rows and 22 UG rows, one per struka value i. Project ID 1, for
        ' example, gets FIN rows (1,1) through (1,22), written directly by the query methods
        ' rather than through ds.
        For i = 1 To 22
            fin.Insert_IDSTRUKA(ID, i)
            ug.InsertIDPROJEKTAstruka(ID, i)
        Next
        ' These tables were filled before the direct inserts above, so these Update calls send
        ' only changes made in ds.
        fin.Update(ds.FIN)
        ug.Update(ds.UG)
        podloge.Update(ds.Primljenepodloge)
        djelatnici.Update(ds.Troskovidjelatnika)
        troskovi.Update(ds.Troskoviprojekta)
        Return ID
    End Function

    <Fact>
    Public Sub FinEditsAreSavedAgainAndAgain()
        ' The FIN update matches the stored row on ID and every original value, nulls included.
        SaveProject("P-1", 1)
        ' One dataset serves both passes. Refilling before each edit makes the second pass start
        ' from the values the first Update stored.
        Dim ds As New Support.DB2DataSet
        Dim fin As New FINTableAdapter
        For Each iznos In {1234.56D, 99.5D}
            fin.Fill(ds.FIN)
            ' Struka 3 is one of the 22 FIN rows SaveProject created for the project.
            Dim row = ds.FIN.First(Function(r) r.Struka = 3)
            row.Iznos1 = iznos
            ' Two toggles return Obav2 to its start. The assert that it ends False traces as False
            ' to True on the first pass, then back to False on the second.
            row.Obav2 = Not row.Obav2
            ' The first pass finds Sit1 null and writes "prva". The second pass sees the stored
            ' "prva" and writes "druga", which is the value asserted below.
            row.Sit1 = If(row.IsSit1Null(), "prva", "druga")
            Assert.Equal(1, fin.Update(ds.FIN))
        Next
        fin.Fill(ds.FIN)
        Dim saved = ds.FIN.First(Function(r) r.Struka = 3)
        Assert.Equal(99.5D, saved.Iznos1)
        Assert.False(saved.Obav2)
        Assert.Equal("druga", saved.Sit1)
    End Sub

    <Fact>
    Public Sub LicenceStatusStaysUnsetForUnknownAndStoredSerials()
        Dim aplic As New aplicTableAdapter
        ' An unknown serial gives a nullable with no value, and so does a serial that has just
        ' been stored.
        Assert.False(aplic.status_po_broju("SERIAL-1").HasValue)
        ' Insertlicence returns the affected row count, so 1 means one licence row was written.
        Assert.Equal(1, aplic.Insertlicence("SERIAL-1", "12345"))
        Assert.False(aplic.status_po_broju("SERIAL-1").HasValue)
        Dim ds As New Support.DB2DataSet
        aplic.Fill(ds.aplic)
        ' The fresh database holds only this licence, so row 0 is the one just inserted.
        Assert.Equal({"SERIAL-1", "12345"}, {ds.aplic(0).Instbroj, ds.aplic(0).Instkey})
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAPartnerWithAContactThenDeletesBothAndRollsBackOnError()
        Dim partneri As New PartneriTableAdapter, kontakti As New kontaktosobeTableAdapter
        ' UpdateAll saves through both adapters in one call, so the partner and its contact are
        ' saved together.
        Dim manager As New TableAdapterManager With {.PartneriTableAdapter = partneri, .kontaktosobeTableAdapter = kontakti}
        Dim ds As New Support.DB2DataSet
        Dim partner = ds.Partneri.NewPartneriRow()
        partner.Naziv = "Gradnja d.o.o."
        partner.Županija = "Splitsko-dalmatinska"
        ds.Partneri.AddPartneriRow(partner)
        Dim contact = ds.kontaktosobe.NewkontaktosobeRow()
        contact.idpartnera = partner.ID
        contact.Imeiprezime = "Ana Anić"
        ds.kontaktosobe.AddkontaktosobeRow(contact)
        ' The count of 2 is one partner insert plus one contact insert.
        Assert.Equal(2, manager.UpdateAll(ds))
        ' No pending changes are left, so both rows were accepted after saving.
        Assert.False(ds.HasChanges())

        Dim saved As New Support.DB2DataSet
        partneri.Fill(saved.Partneri)
        kontakti.Fill(saved.kontaktosobe)
        Assert.Equal("Splitsko-dalmatinska", saved.Partneri.Single().Županija)
        Assert.Equal("Ana Anić", saved.kontaktosobe.Single().Imeiprezime)

        ' A new partner and an edit of a row that is not stored: the edit fails, the insert is undone.
        Dim stored = saved.Partneri.Single()
        ' Setting ID to 999 and then calling AcceptChanges makes 999 the original value. The
        ' edit's update then targets a stored row that does not exist.
        stored.ID = 999
        stored.AcceptChanges()
        stored.Naziv = "Nema"
        Dim extra = saved.Partneri.NewPartneriRow()
        extra.Naziv = "Novi"
        saved.Partneri.AddPartneriRow(extra)
        ' The failed edit raises the exception, and the refill below shows that the "Novi" insert
        ' was not kept.
        Assert.Throws(Of DBConcurrencyException)(Sub() manager.UpdateAll(saved))
        partneri.Fill(saved.Partneri)
        Assert.Equal({"Gradnja d.o.o."}, saved.Partneri.Select(Function(r) r.Naziv))

        ' The contact is deleted along with its partner. The count of 2 below is one delete for
        ' each table.
        saved.kontaktosobe.Single().Delete()
        saved.Partneri.Single().Delete()
        Assert.Equal(2, manager.UpdateAll(saved))
        partneri.Fill(saved.Partneri)
        kontakti.Fill(saved.kontaktosobe)
        Assert.Equal(0, saved.Partneri.Count + saved.kontaktosobe.Count)
    End Sub

    <Fact>
    Public Sub InsertedRowsTakeTheirStoredIDAndAreUpdatedAgain()
        Dim djelatnici As New DjelatniciTableAdapter
        Dim ds As New Support.DB2DataSet
        ds.Djelatnici.AddDjelatniciRow("Ivan Horvat")
        ds.Djelatnici.AddDjelatniciRow("Marko Marić")
        ' This first Update inserts both rows and assigns the IDs they are stored under.
        djelatnici.Update(ds.Djelatnici)
        ds.Djelatnici(1).Imeiprezime = "Marko Marković"
        ' Only the renamed row is sent, which depends on the first Update having accepted both
        ' inserts.
        Assert.Equal(1, djelatnici.Update(ds.Djelatnici))
        Dim saved As New Support.DB2DataSet
        djelatnici.Fill(saved.Djelatnici)
        ' Matching IDs show that the in-memory rows hold the IDs the database gave them.
        Assert.Equal(saved.Djelatnici.Select(Function(r) r.ID), ds.Djelatnici.Select(Function(r) r.ID))
        Assert.Equal({"Ivan Horvat", "Marko Marković"}, saved.Djelatnici.Select(Function(r) r.Imeiprezime))
    End Sub
End Class
