Imports System.IO
Imports System.Linq
Imports Support.DB2DataSetTableAdapters

' The query tables' adapters on a fresh database of two projects, two partners and three work entries.
<Collection("Database")>
Public Class QueryAdapterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets its own file, seeded by the
    ''' constructor.
    ''' </summary>
    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")
    Private ReadOnly ds As New Support.DB2DataSet

    Public Sub New()
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file
        ' The adapter's connection already uses the string set above. Opening it is expected to
        ' create the file, and the seed then goes in through this same connection.
        Dim conn = New reportugovorTableAdapter().Connection
        conn.Open()
        ' Runs one statement with positional parameters, one per value, in order.
        Dim run = Sub(sql As String, values() As Object)
                      Dim cmd = conn.CreateCommand()
                      cmd.CommandText = sql
                      For Each value In values
                          Dim p = cmd.CreateParameter()
                          p.Value = value
                          cmd.Parameters.Add(p)
                      Next
                      cmd.ExecuteNonQuery()
                  End Sub
        ' Multi-row VALUES lists insert two rows per statement. The IDs 1 and 2 used below rely on
        ' the tables starting empty.
        run("INSERT INTO Partneri (Naziv) VALUES (?), (?)", {"Alfa", "Beta"})
        run("INSERT INTO Djelatnici (Imeiprezime) VALUES (?), (?)", {"Ana Anić", "Ivo Ivić"})
        run("INSERT INTO Vrsteobjekta (Vrstaobjekta) VALUES (?)", {"Stambeni"})
        ' Project 1: Alfa's, active; project 2: Beta's, finished.
        Dim project = "INSERT INTO Osnovnipodaci (Brojprojekta, Investitor, Vrstaprojekta, Tipobjekta, Period, Statusugovora, Idejniugovor, Glavniugovor, Izvedbeniugovor) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        ' Values follow the column list. Project 1 has partner 1, kind 1, period 1, status 1 and
        ' amounts 100, 200, 300; project 2 has partner 2, kind 2, period 2, status 2 and amounts
        ' 10, 20, 30.
        run(project, {"01/26", 1, 1, 1, 1, 1, 100D, 200D, 300D})
        run(project, {"02/26", 2, 2, 1, 2, 2, 10D, 20D, 30D})
        run("INSERT INTO Primljenepodloge (ProjektID, Podloga) VALUES (?, ?)", {1, "snimka"})
        ' Beta has a paid FIN row on project 1 and an invoiced, unpaid one on project 2; project 1's second row has no partner.
        Dim fin = "INSERT INTO FIN (ProjektID, Struka, Naziv, Status1, Status2, Ukupnoplaceno, Fakturiranoneplaceno, Razlika) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        ' Naziv holds a partner ID, so the first and third FIN rows belong to partner 2 and the
        ' second has no partner.
        run(fin, {1, 1, 2, 2, 1, 500D, 0D, 100D})
        run(fin, {1, 2, DBNull.Value, DBNull.Value, DBNull.Value, 0D, 0D, 0D})
        run(fin, {2, 1, 2, 1, DBNull.Value, 300D, 50D, 20D})
        run("INSERT INTO UG (ProjektID, Struka, Naziv, Napomena) VALUES (?, ?, ?, ?), (?, ?, ?, ?)", {1, 1, 1, "prvi", 2, 1, 2, "drugi"})
        Dim entry = "INSERT INTO trosdjel2 (idprojekta, datum, sati, djelatnik, opis) VALUES (?, ?, ?, ?, ?)"
        run(entry, {1, #3/10/2026#, 5, 1, "nacrt"})
        run(entry, {1, #5/20/2026#, 3, 1, "izvedba"})
        run(entry, {2, #3/12/2026#, 4, 2, "nadzor"})
        conn.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(file)
    End Sub

    ''' <summary>
    ''' Reads one column of every row as text; a DBNull cell becomes an empty string.
    ''' </summary>
    Private Shared Function Col(ByVal table As DataTable, ByVal name As String) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub ProjectListsShowJoinedNamesAllActiveAndOpenItems()
        Dim grid As New osnovnidatagridTableAdapter()
        grid.Fill(ds.osnovnidatagrid)
        Dim first = ds.osnovnidatagrid.Single(Function(r) r.ID = 1)
        ' The joins replace stored IDs with names: partner, status, project kind, object kind and
        ' period.
        Assert.Equal({"Alfa", "Aktivan", "Projektiranje", "Stambeni", "2026"}, {first.Naziv, first.Status, first.Vrstaprojekta, first.Vrstaobjekta, first.Period})
        Assert.Equal(300D, first.Expr1006)
        Assert.Equal(2, ds.osnovnidatagrid.Count)
        ' Samoaktivni keeps only project 1 (status 1). otvorenestavke keeps only project 2, whose
        ' FIN row has 50 invoiced but unpaid.
        grid.Samoaktivni(ds.osnovnidatagrid)
        Assert.Equal({"01/26"}, Col(ds.osnovnidatagrid, "Brojprojekta"))
        grid.otvorenestavke(ds.osnovnidatagrid)
        Assert.Equal({"02/26"}, Col(ds.osnovnidatagrid, "Brojprojekta"))
        Assert.Equal({"Završen"}, Col(ds.osnovnidatagrid, "Status"))

        Call New listaprojekataTableAdapter().samoaktivni(ds.listaprojekata)
        Assert.Equal({"01/26|Alfa|Aktivan"}, ds.listaprojekata.Select(Function(r) r.Brojprojekta & "|" & r.Naziv & "|" & r.Status).ToArray())
        Call New cijelalistaTableAdapter().Fillsvipodaci(ds.cijelalista)
        ' One row per FIN row: project 1's two specialties and project 2's one, with the amount
        ' printed without decimals.
        Assert.Equal({"01/26 1 500", "01/26 2 0", "02/26 1 300"}, ds.cijelalista.Select(Function(r) r.Brojprojekta & " " & r.Struka & " " & r.Ukupnoplaceno.ToString("0")).ToArray())
    End Sub

    <Fact>
    Public Sub ProjectReportsTakeOnlyThatProjectsRows()
        Call New reportfinancijeTableAdapter().FillBy(ds.reportfinancije, 1)
        ' Project 1's two FIN rows come back: a name for the first and an empty string for the row
        ' without a partner, so that join keeps rows with no partner.
        Assert.Equal({"Beta", ""}, Col(ds.reportfinancije, "Naziv"))
        Dim contracts As New reportugovorTableAdapter()
        contracts.Fill(ds.reportugovor)
        Assert.Equal(2, ds.reportugovor.Count)
        ' FillByID limits the contracts to project 2, whose UG row names partner 2.
        contracts.FillByID(ds.reportugovor, 2)
        Assert.Equal({"Beta drugi"}, ds.reportugovor.Select(Function(r) r.Naziv & " " & r.Napomena).ToArray())
        Call New opciqueryTableAdapter().FillByIDprojekta(ds.opciquery, 1)
        ' Project 1's row brings in its investor's name, its object kind and its one received
        ' document.
        Assert.Equal({"01/26 Alfa Stambeni snimka"}, ds.opciquery.Select(Function(r) r.Brojprojekta & " " & r.Naziv & " " & r.Vrstaobjekta & " " & r.Podloga).ToArray())
        Call New opcireportTableAdapter().Fill(ds.opcireport)
        Assert.Equal({"Alfa", "Beta"}, Col(ds.opcireport, "Naziv"))
    End Sub

    <Fact>
    Public Sub PartnerReportListsAndSumsOnlyThatPartnersFinRows()
        Dim partner As New finreportpartnerTableAdapter()
        partner.Fill(ds.finreportpartner)
        ' Only FIN rows with a partner are listed: both of partner 2's rows.
        Assert.Equal({"Beta", "Beta"}, Col(ds.finreportpartner, "Partneri_Naziv"))
        partner.FillByNaziv(ds.finreportpartner, "Beta")
        ' Partneri_1_Naziv is the project's investor, while Partneri_Naziv is the FIN row's
        ' partner. The second row's null second status is read through the untyped indexer, where
        ' it prints as empty.
        Assert.Equal({"01/26 Alfa Plaćeno Fakturirano", "02/26 Beta Fakturirano "},
                     ds.finreportpartner.Select(Function(r) r.Brojprojekta & " " & r.Partneri_1_Naziv & " " & r.Statusifinancija_Status & " " & r("Statusifinancija_1_Status").ToString()).ToArray())
        ' Sums over partner 2's rows: paid 500 + 300 = 800, unpaid 0 + 50 = 50, difference 100 +
        ' 20 = 120. A partner with no FIN rows gets no value at all rather than 0.
        Assert.Equal({800D, 50D, 120D}, {partner.ukupnoplaceno("Beta").Value, partner.fakturiranoneplaceno("Beta").Value, partner.razlika("Beta").Value})
        Assert.False(partner.ukupnoplaceno("Alfa").HasValue)
        partner.FillByNaziv(ds.finreportpartner, "Alfa")
        Assert.Equal(0, ds.finreportpartner.Count)
    End Sub

    <Fact>
    Public Sub WorkLogFiltersByProjectAndByEmployeeAndDates()
        Dim log As New dnevnikradapoidprojektaTableAdapter()
        log.Fill(ds.dnevnikradapoidprojekta)
        Assert.Equal(3, ds.dnevnikradapoidprojekta.Count)
        ' reportpodidu filters by project: project 1's two entries, both by employee 1.
        log.reportpodidu(ds.dnevnikradapoidprojekta, 1)
        Assert.Equal({"01/26 Ana Anić nacrt", "01/26 Ana Anić izvedba"}, ds.dnevnikradapoidprojekta.Select(Function(r) r.Brojprojekta & " " & r.Imeiprezime & " " & r.opis).ToArray())
        ' The employee name and a range covering only the first entry's month keep just that
        ' entry; project 1's later entry falls outside the range.
        log.djelatnikpodatumima(ds.dnevnikradapoidprojekta, #3/1/2026#, #3/31/2026#, "Ana Anić")
        Assert.Equal({"nacrt"}, Col(ds.dnevnikradapoidprojekta, "opis"))
        Assert.Equal(#3/10/2026#, ds.dnevnikradapoidprojekta(0).datum)
        Call New brisanjeradovaTableAdapter().FillByIDprojekta(ds.brisanjeradova, 2)
        ' For project 2 the single entry comes back with its project number, employee name and
        ' hours joined in.
        Assert.Equal({"2 02/26 Ivo Ivić 4"}, ds.brisanjeradova.Select(Function(r) r.idprojekta & " " & r.Brojprojekta & " " & r.Imeiprezime & " " & r.sati).ToArray())
    End Sub
End Class
