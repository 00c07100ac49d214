Imports System.Data.Common
Imports System.IO

Public Class DatabaseTests

    ' The replacement's types are named as System.Data's own, so the test reaches them through Support and the base classes.
    Private Shared Function OleDb(ByVal name As String) As Object
        Return Activator.CreateInstance(GetType(Support.DB2DataSet).Assembly.GetType("System.Data.OleDb." & name))
    End Function

    Private Shared Function Command(ByVal conn As DbConnection, ByVal sql As String, ParamArray values() As Object) As DbCommand
        Dim cmd = conn.CreateCommand()
        cmd.CommandText = sql
        For Each value In values
            Dim p = cmd.CreateParameter()
            p.Value = value
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function

    <Fact>
    Public Sub FreshDatabaseIsCreatedFromTheSchemaAndTypedRowsGoInAndBack()
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim conn = CType(OleDb("OleDbConnection"), DbConnection)
        Try
            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\DB2.mdb"
            conn.Open()
            Assert.True(File.Exists(Path.Combine(folder, "DB2.mdb")))
            Assert.Equal(1L, Command(conn, "SELECT COUNT(*) FROM korisnici WHERE Login = ? AND password = ?", "admin", "admin").ExecuteScalar())

            Command(conn, "INSERT INTO trosdjel2 (idprojekta, datum, sati, opis) VALUES (?, ?, ?, ?)", 7, #12/15/2026#, 6, "nacrt").ExecuteNonQuery()
            Command(conn, "INSERT INTO FIN (ProjektID, Iznos1, Obav1, Sit1) VALUES (?, ?, ?, ?)", 7, 1234.56D, True, DBNull.Value).ExecuteNonQuery()
            Dim ds As New Support.DB2DataSet
            Dim da = CType(OleDb("OleDbDataAdapter"), DbDataAdapter)
            da.SelectCommand = Command(conn, "SELECT * FROM trosdjel2")
            da.Fill(ds.trosdjel2)
            da.SelectCommand = Command(conn, "SELECT * FROM FIN WHERE ProjektID = ?", 7)
            da.Fill(ds.FIN)
            Dim entry = ds.trosdjel2(0)
            Assert.Equal({#12/15/2026#, 6, "nacrt"}, New Object() {entry.datum, entry.sati, entry.opis})
            Dim fin = ds.FIN(0)
            Assert.Equal(1234.56D, fin.Iznos1)
            Assert.True(fin.Obav1)
            Assert.False(fin.Obav2)
            Assert.True(fin.IsSit1Null())
        Finally
            conn.Close()
            AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
