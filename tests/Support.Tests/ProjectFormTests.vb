Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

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
        Return Application.OpenForms.OfType(Of Support.detaljiprojekta)().Last()
    End Function

    <Fact>
    Public Sub NewProjectOpensItsDetailsWithOnlyItsRows()
        Dim detalji = NewProject("P-1")
        ' Another project with one FIN row, which the details of P-1 must not show.
        Dim ds As New Support.DB2DataSet
        Dim projekti As New Support.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
        ds.Osnovnipodaci.AddOsnovnipodaciRow(ds.Osnovnipodaci.NewOsnovnipodaciRow())
        projekti.Update(ds.Osnovnipodaci)
        Dim drugi As Integer = projekti.MAXID()
        Dim fin As New Support.DB2DataSetTableAdapters.FINTableAdapter
        fin.Insert_IDSTRUKA(drugi, 1)
        Dim prvi As Integer = CInt(Support.My.Settings.ajdiprojekta)
        Assert.NotEqual(drugi, prvi)
        detalji.sortdata(prvi)
        Assert.Equal("P-1", detalji.BrojprojektaTextBox.Text)
        Assert.True(detalji.FINDataGridView.Columns.Contains("Sit1"))
        Assert.True(detalji.Trosdjel2DataGridView.Columns.Contains("Trosdjel2opisColumn"))
        Assert.Equal(22, detalji.DB2DataSet.FIN.Count)
        Assert.Equal(22, detalji.DB2DataSet.UG.Count)
        Assert.Equal(1, detalji.DB2DataSet.Primljenepodloge.Count)
        Assert.Equal(1, detalji.DB2DataSet.Troskovidjelatnika.Count)
        detalji.sortdata(0)
        Assert.Equal(0, detalji.DB2DataSet.Osnovnipodaci.Count + detalji.DB2DataSet.FIN.Count)
    End Sub
End Class
