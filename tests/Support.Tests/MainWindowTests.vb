Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Support.DB2DataSetTableAdapters

''' <summary>
''' Each test runs on a new instance, so the constructor points the connection setting at a new
''' file. Dispose first disposes every open form, then deletes that file.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Private ReadOnly dbFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")

    Public Sub New()
        ' The setting is written before any form or TableAdapter exists. The tests expect adapters
        ' created afterwards to use this file.
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies OpenForms first, because disposing a form removes it from the collection
        ' being enumerated.
        For Each forma In Application.OpenForms.Cast(Of Form)().ToList()
            forma.Dispose()
        Next
        File.Delete(dbFile)
    End Sub

    Private Shared Function OpenMain() As Support.Form1
        Dim glavna As New Support.Form1
        glavna.Show()
        Return glavna
    End Function

    Private Shared Sub Click(ByVal c As Control)
        ' Invokes the protected OnClick by reflection, which raises the control's Click handlers.
        ' Labels and picture boxes have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Partner Gradnja; P-1 (a design project, active, invoiced 100 unpaid of its FIN row) and N-2
    ' (supervision, finished); Ivan's work on P-1 on two days.
    Private Shared Sub Seed()
        Dim ds As New Support.DB2DataSet
        Dim partneri As New PartneriTableAdapter, projekti As New OsnovnipodaciTableAdapter, fin As New FINTableAdapter
        ds.Partneri.AddPartneriRow("Gradnja d.o.o.", Nothing, "Zagreb", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' Update inserts the partner and Fill reloads it, so ds.Partneri(0) carries the ID the
        ' database assigned; the projects and the FIN row use it.
        partneri.Update(ds.Partneri)
        partneri.Fill(ds.Partneri)
        For Each p In {New With {.Broj = "P-1", .Vrsta = 1, .Status = 1}, New With {.Broj = "N-2", .Vrsta = 2, .Status = 2}}
            Dim row = ds.Osnovnipodaci.NewOsnovnipodaciRow()
            row.Brojprojekta = p.Broj
            row.Vrstaprojekta = p.Vrsta
            row.Statusugovora = p.Status
            row.Investitor = ds.Partneri(0).ID
            ds.Osnovnipodaci.AddOsnovnipodaciRow(row)
        Next
        ' The projects are reloaded the same way, so P-1's stored ID can be looked up by its
        ' number.
        projekti.Update(ds.Osnovnipodaci)
        projekti.Fill(ds.Osnovnipodaci)
        Dim p1 As Integer = ds.Osnovnipodaci.First(Function(r) r.Brojprojekta = "P-1").ID
        ' The database is fresh, so after Fill the FIN row inserted here for P-1 is ds.FIN(0).
        fin.Insert_IDSTRUKA(p1, 1)
        fin.Fill(ds.FIN)
        ds.FIN(0).Naziv = ds.Partneri(0).ID
        ' These totals are the 300, 100 and 200 that the partner report test expects in its three
        ' text boxes.
        ds.FIN(0).Ukupnoplaceno = 300
        ds.FIN(0).Fakturiranoneplaceno = 100
        ds.FIN(0).Razlika = 200
        fin.Update(ds.FIN)
        ds.Djelatnici.AddDjelatniciRow("Ivan Horvat")
        Call New DjelatniciTableAdapter().Update(ds.Djelatnici)
        For Each dan In {New Date(2026, 12, 1), New Date(2026, 12, 14)}
            ds.trosdjel2.Addtrosdjel2Row(Nothing, dan, 4, 1, "Nacrt")
            ' The row just added is the last one in the table; its idprojekta is set to P-1's
            ' reloaded ID.
            ds.trosdjel2(ds.trosdjel2.Count - 1).idprojekta = p1
        Next
        ' Every other table was already saved by its own adapter and holds no pending changes. The
        ' manager therefore needs only the trosdjel2 adapter.
        Call New TableAdapterManager With {.trosdjel2TableAdapter = New trosdjel2TableAdapter}.UpdateAll(ds)
    End Sub

    <Fact>
    Public Sub ProjectListShowsAllActiveOpenAndKindsAndSavesEdits()
        Seed()
        Dim glavna = OpenMain()
        ' Sorting the project numbers makes the comparison independent of the grid's row order.
        Dim brojevi = Function() glavna.DB2DataSet.osnovnidatagrid.Select(Function(r) r.Brojprojekta).OrderBy(Function(b) b).ToArray()
        Assert.Equal({"N-2", "P-1"}, brojevi())
        ' The test expects Label3 to leave only the active P-1, Label2 followed by Label1 to show
        ' P-1 again, and Label5 to load only the finished N-2 into Osnovnipodaci.
        Click(glavna.Label3)
        Assert.Equal({"P-1"}, brojevi())
        Click(glavna.Label2)
        Click(glavna.Label1)
        Assert.Equal({"P-1"}, brojevi())
        Click(glavna.Label5)
        Assert.Equal("N-2", glavna.DB2DataSet.Osnovnipodaci.Single().Brojprojekta)
        Click(glavna.Label4)
        ' Opis is edited on the Osnovnipodaci row that Label4 loaded. PictureBox2 is expected to
        ' save it, so the grid table then shows it for P-1.
        glavna.DB2DataSet.Osnovnipodaci.Single().Opis = "Stambena zgrada"
        Click(glavna.PictureBox2)
        Assert.Equal("Stambena zgrada", glavna.DB2DataSet.osnovnidatagrid.Single(Function(r) r.Brojprojekta = "P-1").Opis)
    End Sub

    <Fact>
    Public Sub NewProjectIsLimitedToOneWithoutALicence()
        ' No Seed, so the database starts with no project.
        Dim glavna = OpenMain()
        Click(glavna.PictureBox5)
        Dim novi = Application.OpenForms.OfType(Of Support.noviug)().Single()
        novi.BrojprojektaTextBox.Text = "P-1"
        ' Setting Text alone does not reach the bound row; WriteValue pushes it to the data source
        ' before the save button runs.
        novi.BrojprojektaTextBox.DataBindings(0).WriteValue()
        novi.Button1.PerformClick()
        Assert.Equal("P-1", Application.OpenForms.OfType(Of Support.detaljiprojekta)().Single().BrojprojektaTextBox.Text)
        ' With one project already stored, a second attempt is expected to show the not-activated
        ' message instead of the form. Dialogs answers it so the modal box does not block the
        ' test.
        Using odgovor As New Dialogs(DialogResult.OK)
            Click(glavna.PictureBox5)
            Assert.StartsWith("Program nije aktiviran.", odgovor.Texts.Single())
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of Support.noviug)())
        ' Exactly one project remains, so the refused attempt stored nothing.
        Assert.Equal(1, New OsnovnipodaciTableAdapter().ukupanbrojprojekata())
    End Sub

    <Fact>
    Public Sub SelectedProjectOpensInItsDetails()
        Seed()
        Dim glavna = OpenMain()
        ' Column 1 holds the project number and column 0 the ID that the last assertion compares
        ' with the stored setting.
        Dim red = glavna.OsnovnipodaciDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "N-2")
        red.Selected = True
        Using odgovor As New Dialogs(DialogResult.OK)
            Click(glavna.PictureBox4)
            ' Two projects are more than the demo allows: the details stay closed, but are loaded.
            Assert.StartsWith("Program nije aktiviran.", odgovor.Texts.Single())
        End Using
        ' The message does not stop the selected project's ID from being written to the
        ' ajdiprojekta setting.
        Assert.Equal(CStr(red.Cells(0).Value), Support.My.Settings.ajdiprojekta)
    End Sub

    <Fact>
    Public Sub PartnerIsAddedAndSavedWithItsContact()
        ' No partner at the start; Gradnja with a contact and Projekt without any stored then, and a
        ' partner added in the view.
        Dim glavna = OpenMain()
        Dim ds As New Support.DB2DataSet
        ds.Partneri.AddPartneriRow("Gradnja d.o.o.", Nothing, "Zagreb", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ds.Partneri.AddPartneriRow("Projekt d.d.", Nothing, "Split", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Call New PartneriTableAdapter().Update(ds.Partneri)
        ds.kontaktosobe.AddkontaktosobeRow(ds.Partneri(0), "Ivo Ivić", Nothing, Nothing, Nothing, Nothing, Nothing, "Ilica 1")
        Call New kontaktosobeTableAdapter().Update(ds.kontaktosobe)
        ' PictureBox7 opens the partner view, PictureBox26 adds a partner and PictureBox30 saves
        ' it. DoEvents lets queued grid and binding work run before the contacts grid is used.
        Click(glavna.PictureBox7)
        Click(glavna.PictureBox26)
        glavna.NazivTextBox.Text = "Zidar d.o.o."
        glavna.NazivTextBox.DataBindings(0).WriteValue()
        Click(glavna.PictureBox30)
        Application.DoEvents()
        ' A contact typed into the grid's new row of the saved partner, saved with its cell in edit.
        Dim kontakti = glavna.KontaktosobeDataGridView
        ' The new partner has no contacts, so the row being typed is row 0. The assertion checks
        ' that it already carries the current partner's ID in column 1.
        kontakti.CurrentCell = kontakti(2, kontakti.NewRowIndex)
        kontakti.BeginEdit(True)
        kontakti.EditingControl.Text = "Ana Anić"
        Assert.Equal(CType(glavna.PartneriBindingSource.Current, DataRowView)("ID"), kontakti(1, 0).Value)
        Click(glavna.PictureBox30)
        Application.DoEvents()
        ' The new row entered again and left empty adds nothing.
        kontakti.CurrentCell = kontakti(2, kontakti.NewRowIndex)
        Application.DoEvents()
        ' Leaving the untouched new row must add no empty contact; the final count of two confirms
        ' it.
        kontakti.CurrentCell = kontakti(2, 0)
        Click(glavna.PictureBox30)
        Assert.True(Application.OpenForms.OfType(Of Support.Snimljeno)().Any())
        Dim imena = {"Ivo Ivić", "", "Ana Anić"}
        ' Partners are visited out of order and with repeats. imena is indexed by grid row: row 0
        ' expects its one seeded contact, row 1 none, row 2 the contact typed above, so each
        ' switch must refilter the contacts grid.
        For Each partner In {1, 0, 2, 1, 2, 0}
            glavna.PartneriDataGridView.CurrentCell = glavna.PartneriDataGridView(0, partner)
            Application.DoEvents()
            Assert.Equal(imena(partner), String.Concat(kontakti.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).FormattedValue)))
        Next
        Dim spremljeno As New Support.DB2DataSet
        Call New PartneriTableAdapter().Fill(spremljeno.Partneri)
        Call New kontaktosobeTableAdapter().Fill(spremljeno.kontaktosobe)
        Dim kontakt = spremljeno.kontaktosobe.Single(Function(k) k.Imeiprezime = "Ana Anić")
        Assert.Equal(spremljeno.Partneri.Single(Function(p) p.Naziv = "Zidar d.o.o.").ID, kontakt.idpartnera)
        ' Two contacts in all: the seeded one and the typed one.
        Assert.Equal(2, spremljeno.kontaktosobe.Count)
    End Sub

    <Fact>
    Public Sub PartnerReportsShowThePartnersProjectsAndTotals()
        Seed()
        Dim glavna = OpenMain()
        Click(glavna.PictureBox7)
        ' With no partner selected, Label10 must show only the warning and open no Form4.
        glavna.PartneriDataGridView.ClearSelection()
        Using odgovor As New Dialogs(DialogResult.OK)
            Click(glavna.Label10)
            Assert.Equal({"Niste izabrali nijednog partnera. Molimo izaberite partnera sa popisa."}, odgovor.Texts)
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of Support.Form4)())
        glavna.PartneriDataGridView.Rows(0).Selected = True
        Click(glavna.Label10)
        ' The partner report is expected to hold the single project whose FIN row names this
        ' partner.
        Assert.Equal("P-1", Application.OpenForms.OfType(Of Support.Form4)().Single().DB2DataSet.finreportpartner.Single().Brojprojekta)
        Using odgovor As New Dialogs(DialogResult.OK)
            Click(glavna.Label13)
            Assert.Equal({"Gradnja d.o.o."}, odgovor.Texts)
        End Using
        Dim partner = Application.OpenForms.OfType(Of Support.Form6)().Single()
        ' Expected texts are formatted with N2 in the current culture, so they match whatever
        ' separators that culture uses.
        Assert.Equal({300D.ToString("N2"), 100D.ToString("N2"), 200D.ToString("N2")}, {partner.TextBox1.Text, partner.TextBox2.Text, partner.TextBox3.Text})
        partner.FinreportpartnerDataGridView.Rows(0).Selected = True
        ' ToolStripButton1 opens Form5 for the report row selected above.
        partner.ToolStripButton1.PerformClick()
        Assert.Equal("P-1", Application.OpenForms.OfType(Of Support.Form5)().Single().DB2DataSet.finreportpartner.Single().Brojprojekta)
    End Sub

    <Fact>
    Public Sub SettingsListsAreAddedAndSaved()
        Dim glavna = OpenMain()
        ' PictureBox8 opens the settings view. Each group of three steps then adds a row to one
        ' list, sets its text through the binding source's current row and saves it.
        Click(glavna.PictureBox8)
        Click(glavna.PictureBox19)
        CType(glavna.VrstetroskovaBindingSource.Current, DataRowView)("Vrstetroskova") = "Putni troškovi"
        Click(glavna.PictureBox20)
        Click(glavna.PictureBox43)
        CType(glavna.VrsteobjektaBindingSource.Current, DataRowView)("Vrstaobjekta") = "Stambeni"
        Click(glavna.PictureBox33)
        Click(glavna.PictureBox45)
        CType(glavna.DjelatniciBindingSource.Current, DataRowView)("Imeiprezime") = "Ivan Horvat"
        Click(glavna.PictureBox21)
        Click(glavna.PictureBox44)
        CType(glavna.StatusiugovoraBindingSource.Current, DataRowView)("Status") = "U pripremi"
        Click(glavna.PictureBox25)
        Dim ds As New Support.DB2DataSet
        Call New VrstetroskovaTableAdapter().Fill(ds.Vrstetroskova)
        Call New VrsteobjektaTableAdapter().Fill(ds.Vrsteobjekta)
        Call New DjelatniciTableAdapter().Fill(ds.Djelatnici)
        Call New StatusiugovoraTableAdapter().Fill(ds.Statusiugovora)
        Assert.Equal("Putni troškovi", ds.Vrstetroskova.Single().Vrstetroskova)
        Assert.Equal("Stambeni", ds.Vrsteobjekta.Single().Vrstaobjekta)
        Assert.Equal("Ivan Horvat", ds.Djelatnici.Single().Imeiprezime)
        ' Statusiugovora is read with Last because it may hold rows besides the added one; the
        ' other tables must hold only their new row.
        Assert.Equal("U pripremi", ds.Statusiugovora.Last().Status)
        Click(glavna.PictureBox17)
        Assert.Equal("Završen", CType(glavna.StatusiugovoraBindingSource.Current, DataRowView)("Status"))
    End Sub

    <Fact>
    Public Sub EmployeeReportKeepsTheChosenRange()
        Seed()
        Dim glavna = OpenMain()
        Click(glavna.PictureBox8)
        ' The employee is chosen by name. The range chosen in datumi starts between the two seeded
        ' days, so only the later entry is expected.
        glavna.ImeiprezimeTextBox.Text = "Ivan Horvat"
        glavna.Button1.PerformClick()
        Dim razdoblje = Application.OpenForms.OfType(Of Support.datumi)().Single()
        razdoblje.DateTimePicker1.Value = New Date(2026, 12, 10)
        razdoblje.DateTimePicker2.Value = New Date(2026, 12, 31)
        razdoblje.Button1.PerformClick()
        Dim izvjestaj = Application.OpenForms.OfType(Of Support.formadjelatnika)().Single()
        Assert.Equal(New Date(2026, 12, 14), izvjestaj.DB2DataSet.dnevnikradapoidprojekta.Single().datum)
    End Sub

    <Fact>
    Public Sub MenuShowsVersionsAndProjectLists()
        Seed()
        Dim glavna = OpenMain()
        Using odgovor As New Dialogs(DialogResult.OK)
            glavna.VerzijaProgramaIBazeToolStripMenuItem.PerformClick()
            Assert.Equal({"Verzija programa = 1.0. Verzija baze = 1.0"}, odgovor.Texts)
        End Using
        glavna.IspisListeProjektaToolStripMenuItem.PerformClick()
        Dim lista = Application.OpenForms.OfType(Of Support.listaprojekta)().Single()
        ' The report viewer is expected to have one child control, which holds the DataGridView;
        ' only the active P-1 is listed.
        Dim prikaz = lista.ReportViewer1.Controls.Cast(Of Control)().Single().Controls.OfType(Of DataGridView)().Single()
        Assert.Equal({"P-1"}, prikaz.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Brojprojekta").Value).ToArray())
        glavna.ListaSaSvimPodacimaToolStripMenuItem.PerformClick()
        ' cijelalista has a row per FIN row, so distinct IDs are counted; both seeded projects
        ' appear.
        Assert.Equal(2, Application.OpenForms.OfType(Of Support.Fulllista)().Single().DB2DataSet.cijelalista.Select(Function(r) r.ID).Distinct().Count())
    End Sub

    <Fact>
    Public Sub AdminCodeShowsAdminPanelsAndClosingAsksFirst()
        Dim glavna = OpenMain()
        ' The settings view hides Panel13; a wrong code shows nothing.
        Click(glavna.PictureBox8)
        glavna.TextBox1.Text = "123ps"
        ' Changing the text alone must show or hide the panels: a partial code leaves Panel13
        ' hidden, and the full code shows it together with Panel1.
        Assert.False(glavna.Panel13.Visible)
        glavna.TextBox1.Text = "123ps3"
        Assert.True(glavna.Panel1.Visible AndAlso glavna.Panel13.Visible)
        ' Answering No to the closing question must cancel the close, so the form is not disposed.
        Using odgovor As New Dialogs(DialogResult.No)
            glavna.Close()
            Assert.Equal({"Želite zatvoriti program?"}, odgovor.Texts)
        End Using
        Assert.False(glavna.IsDisposed)
    End Sub

    <Fact>
    Public Sub ProgramUsersAreListedEditedAndSaved()
        Dim korisnici As New Support.korisniciprograma
        korisnici.Show()
        ' The fresh database's users table is expected to start with a default user in row 0.
        Assert.Equal("korisnik", korisnici.KorisniciDataGridView.Rows(0).Cells(1).Value)
        ' The password typed into its cell and saved while the cell is still in edit.
        korisnici.KorisniciDataGridView.CurrentCell = korisnici.KorisniciDataGridView.Rows(0).Cells(2)
        korisnici.KorisniciDataGridView.BeginEdit(True)
        korisnici.KorisniciDataGridView.EditingControl.Text = "tajna"
        ' Saving while the cell is still in edit must commit that edit; the adapter's login query
        ' then returns the new value.
        korisnici.KorisniciBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("tajna", New korisniciTableAdapter().login("korisnik"))
    End Sub
End Class
