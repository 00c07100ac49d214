Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

''' <summary>
''' Each test instance points the connection setting at its own new file. Dispose disposes every
''' open form and then deletes the file.
''' </summary>
Public Class ProjectFormTests
    Implements IDisposable

    Private ReadOnly dbFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")

    Public Sub New()
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each forma In Application.OpenForms.Cast(Of Form)().ToList()
            forma.Dispose()
        Next
        File.Delete(dbFile)
    End Sub

    ' noviug's save creates the project and opens detaljiprojekta on it.
    Private Shared Function NewProject(ByVal broj As String) As Support.detaljiprojekta
        Dim novi As New Support.noviug
        novi.Show()
        novi.BrojprojektaTextBox.Text = broj
        novi.BrojprojektaTextBox.DataBindings(0).WriteValue()
        novi.Button1.PerformClick()
        ' Last is used because other details forms may already be open; the newest one is this
        ' project's.
        Return Application.OpenForms.OfType(Of Support.detaljiprojekta)().Last()
    End Function

    ' A project stored without noviug, so without rows of its own.
    Private Shared Function OtherProject() As Integer
        Dim ds As New Support.DB2DataSet
        Dim projekti As New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
        ' A row with only default values, so this project has no number and none of the rows that
        ' noviug creates.
        ds.Osnovnipodaci.AddOsnovnipodaciRow(ds.Osnovnipodaci.NewOsnovnipodaciRow())
        projekti.Update(ds.Osnovnipodaci)
        ' MAXID is expected to return the highest project ID, which is the row just inserted.
        Return projekti.MAXID()
    End Function

    <Fact>
    Public Sub NewProjectOpensItsDetailsWithOnlyItsRows()
        Dim detalji = NewProject("P-1")
        ' Another project with one FIN row, which the details of P-1 must not show.
        Dim drugi As Integer = OtherProject()
        Dim fin As New Support.DB2DataSetTableAdapters.FINTableAdapter
        fin.Insert_IDSTRUKA(drugi, 1)
        ' noviug's save is expected to store the new project's ID in ajdiprojekta, so this is
        ' P-1's ID.
        Dim prvi As Integer = CInt(Support.My.Settings.ajdiprojekta)
        Assert.NotEqual(drugi, prvi)
        ' sortdata loads the form's tables for one project ID. P-1 is expected to have 22 FIN and
        ' 22 UG rows and one row each of the other two tables, none from the other project's FIN
        ' row.
        detalji.sortdata(prvi)
        Assert.Equal("P-1", detalji.BrojprojektaTextBox.Text)
        Assert.True(detalji.FINDataGridView.Columns.Contains("Sit1"))
        Assert.True(detalji.Trosdjel2DataGridView.Columns.Contains("Trosdjel2opisColumn"))
        Assert.Equal(22, detalji.DB2DataSet.FIN.Count)
        Assert.Equal(22, detalji.DB2DataSet.UG.Count)
        Assert.Equal(1, detalji.DB2DataSet.Primljenepodloge.Count)
        Assert.Equal(1, detalji.DB2DataSet.Troskovidjelatnika.Count)
        ' An ID with no project loads nothing into either table.
        detalji.sortdata(0)
        Assert.Equal(0, detalji.DB2DataSet.Osnovnipodaci.Count + detalji.DB2DataSet.FIN.Count)
    End Sub

    <Fact>
    Public Sub WorkEntryIsLoggedReportedAndDeletedWithItsHoursGivenBack()
        Dim djelatnici As New Support.DB2DataSetTableAdapters.DjelatniciTableAdapter
        Dim ds As New Support.DB2DataSet
        ds.Djelatnici.AddDjelatniciRow("Ivan Horvat")
        ds.Djelatnici.AddDjelatniciRow("Marko Marić")
        djelatnici.Update(ds.Djelatnici)
        ' Reloading gives both rows their database IDs, which are used below as employee keys.
        djelatnici.Fill(ds.Djelatnici)
        Dim ivan As Integer = ds.Djelatnici(0).ID, marko As Integer = ds.Djelatnici(1).ID
        Dim detalji = NewProject("P-1")
        ' Ivan on the project with 10 hours, and work entries of Ivan (6 hours) and Marko (3 hours)
        ' added in one go, entered in the grids.
        detalji.TabControl1.SelectedTab = detalji.DjelatnicinaprojektuTabPage
        ' Button11 adds a row to the grid of the selected tab, so the tab is switched before each
        ' add.
        detalji.Button11.PerformClick()
        Dim naProjektu = CType(detalji.DjelatnicinaprojektuBindingSource.Current, DataRowView)
        naProjektu("djelatnika") = ivan
        naProjektu("brojsati") = 10
        detalji.TabControl1.SelectedTab = detalji.Trosdjel2TabPage
        For Each rad In {New With {.Djelatnik = ivan, .Sati = 6}, New With {.Djelatnik = marko, .Sati = 3}}
            detalji.Button11.PerformClick()
            Dim unos = CType(detalji.Trosdjel2BindingSource.Current, DataRowView)
            unos("datum") = New Date(2026, 12, 14)
            unos("sati") = rad.Sati
            unos("djelatnik") = rad.Djelatnik
            unos("opis") = "Idejno rješenje"
        Next
        ' Button1 saves what was entered on both tabs.
        detalji.Button1.PerformClick()

        detalji.Button5.PerformClick()
        Dim dnevnik = Application.OpenForms.OfType(Of Support.dnevnikradaforma)().Single()
        Assert.Equal({"Ivan Horvat 6", "Marko Marić 3"}, dnevnik.DB2DataSet.dnevnikradapoidprojekta.Select(Function(r) r.Imeiprezime & " " & r.sati))

        detalji.Button6.PerformClick()
        Dim pregled = Application.OpenForms.OfType(Of Support.pregledradova)().Single()
        ' Row 0 is the first employee's 6-hour entry. Deleting it asks for confirmation (answered
        ' Yes) and then reports the deletion.
        pregled.BrisanjeradovaDataGridView.CurrentCell = pregled.BrisanjeradovaDataGridView.Rows(0).Cells(0)
        Using odgovor As New Dialogs(DialogResult.Yes)
            pregled.Button1.PerformClick()
            Assert.Equal({"Želite li zaista obrisati označeni zapis?", "Zapis obrisan!"}, odgovor.Texts)
        End Using
        Assert.Equal("Marko Marić", pregled.DB2DataSet.brisanjeradova.Single().Imeiprezime)
        Dim projekt As Integer = CInt(Support.My.Settings.ajdiprojekta)
        ' After the deletion the test expects 4 hours for this employee on the project, which is
        ' the 10 assigned minus the 6 of the deleted entry.
        Assert.Equal(4, New Support.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter().brojsatipoprojektuidjelatniku(projekt, ivan))
    End Sub

    <Fact>
    Public Sub ProjectButtonsOpenTheProjectsFormsAndStoreADocument()
        ' Another project, first in the lists of all projects.
        Dim drugi As Integer = OtherProject()
        Dim detalji = NewProject("P-1")
        Dim projekt As Integer = CInt(Support.My.Settings.ajdiprojekta)
        ' The file that Button7's dialog puts into the settings (the dialog itself needs a user).
        Support.My.Settings.docpath = "/tmp/nacrt.pdf"
        Dim opis As New Support.docopis
        opis.Show()
        opis.TextBox1.Text = "Nacrt"
        ' Same reflection call as a mouse click: raises PictureBox1's Click handlers.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(opis.PictureBox1, {EventArgs.Empty})
        detalji.sortdata(projekt)
        Dim dokument = detalji.DB2DataSet.dokumentacija.Single()
        Assert.Equal({"/tmp/nacrt.pdf", "Nacrt"}, {dokument.path, dokument.opis})

        ' The value set on the loaded FIN row and saved by Button1 is what Finsve must show later.
        detalji.DB2DataSet.FIN(0).Sit1 = "Situacija 1"
        detalji.Button1.PerformClick()
        ' The other project's details, opened after P-1's: P-1's buttons still open P-1.
        Dim drugiDetalji As New Support.detaljiprojekta
        ' Loading another project's details afterwards must not change which project P-1's buttons
        ' report on.
        drugiDetalji.Show()
        drugiDetalji.sortdata(drugi)
        ' Each button opens one form. The asserts below expect P-1's data in each, except Form2,
        ' which lists every project.
        For Each gumb In {detalji.Button2, detalji.Button3, detalji.Button4, detalji.Button8, detalji.Button9, detalji.Button10}
            gumb.PerformClick()
        Next
        Assert.Equal("P-1", Application.OpenForms.OfType(Of Support.Form3)().Single().DB2DataSet.opciquery.Single().Brojprojekta)
        Assert.Equal(22, Application.OpenForms.OfType(Of Support.financijskireport)().Single().DB2DataSet.reportfinancije.Count)
        Assert.Equal(22, Application.OpenForms.OfType(Of Support.ugovorniizvjestaj)().Single().DB2DataSet.reportugovor.Count)
        Assert.Equal("P-1", Application.OpenForms.OfType(Of Support.opcireport)().Single().BrojprojektaTextBox.Text)
        Assert.Equal("Situacija 1", Application.OpenForms.OfType(Of Support.Finsve)().Single().Sit1TextBox.Text)
        Assert.Equal(2, Application.OpenForms.OfType(Of Support.Form2)().Single().DB2DataSet.Osnovnipodaci.Count)
        ' A close request closes the details, Opći report and Financije - sve, whose number boxes are empty.
        Dim forme As Form() = {detalji, Application.OpenForms.OfType(Of Support.opcireport)().Single(), Application.OpenForms.OfType(Of Support.Finsve)().Single()}
        For Each forma In forme
            forma.Close()
        Next
        Assert.All(forme, Sub(forma) Assert.True(forma.IsDisposed))
    End Sub
End Class
