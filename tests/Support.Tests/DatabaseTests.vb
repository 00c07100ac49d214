Imports System.Data.Common
Imports System.IO

Public Class DatabaseTests

    ' The replacement's types are named as System.Data's own, so the test reaches them through Support and the base classes.
    Private Shared Function OleDb(ByVal name As String) As Object
        ' Looks the type up by its full name in the assembly that holds DB2DataSet and builds it
        ' with its parameterless constructor. GetType returns Nothing for an unknown name, and
        ' CreateInstance then throws.
        Return Activator.CreateInstance(GetType(Support.DB2DataSet).Assembly.GetType("System.Data.OleDb." & name))
    End Function

    ''' <summary>
    ''' Parameters are positional: each value becomes one unnamed parameter, in order, matching the
    ''' ? marks of sql from left to right.
    ''' </summary>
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
        ' The connection string below uses |DataDirectory|, so the assertion after Open expects
        ' the database file inside this fresh temporary folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim conn = CType(OleDb("OleDbConnection"), DbConnection)
        Try
            conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\DB2.mdb"
            conn.Open()
            ' The file did not exist before Open, so opening it created it. The count query then
            ' expects one default user row that matches the two parameters.
            Assert.True(File.Exists(Path.Combine(folder, "DB2.mdb")))
            ' COUNT comes back boxed as a Long. The expected value is 1L because a boxed Integer 1
            ' would not equal it.
            Assert.Equal(1L, Command(conn, "SELECT COUNT(*) FROM korisnici WHERE Login = ? AND password = ?", "korisnik", "korisnik").ExecuteScalar())

            Command(conn, "INSERT INTO trosdjel2 (idprojekta, datum, sati, opis) VALUES (?, ?, ?, ?)", 7, #12/15/2026#, 6, "nacrt").ExecuteNonQuery()
            ' Sit1 is written as DBNull and Obav2 is left out. The asserts below expect Sit1 to
            ' read back as a null cell and Obav2 as False.
            Command(conn, "INSERT INTO FIN (ProjektID, Iznos1, Obav1, Sit1) VALUES (?, ?, ?, ?)", 7, 1234.56D, True, DBNull.Value).ExecuteNonQuery()
            Dim ds As New Support.DB2DataSet
            Dim da = CType(OleDb("OleDbDataAdapter"), DbDataAdapter)
            da.SelectCommand = Command(conn, "SELECT * FROM trosdjel2")
            ' Fill matches result columns to the typed table's columns by name, so the typed
            ' accessors below see the inserted values.
            da.Fill(ds.trosdjel2)
            da.SelectCommand = Command(conn, "SELECT * FROM FIN WHERE ProjektID = ?", 7)
            da.Fill(ds.FIN)
            Dim entry = ds.trosdjel2(0)
            ' One Object array compares date, hours and text in a single assertion, so each value
            ' must also come back with its own type.
            Assert.Equal({#12/15/2026#, 6, "nacrt"}, New Object() {entry.datum, entry.sati, entry.opis})
            Dim fin = ds.FIN(0)
            Assert.Equal(1234.56D, fin.Iznos1)
            Assert.True(fin.Obav1)
            Assert.False(fin.Obav2)
            Assert.True(fin.IsSit1Null())
        Finally
            conn.Close()
            ' The connection is closed before the folder is deleted so the file can be removed.
            ' The Finally also clears DataDirectory when an assertion fails.
            AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteInATransactionTakeEffectOnlyWhenCommitted()
        ' No DataDirectory here: the absolute path names a file that does not exist yet, and Open
        ' creates it.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")
        Dim conn = CType(OleDb("OleDbConnection"), DbConnection)
        conn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file
        Try
            conn.Open()
            Command(conn, "INSERT INTO FIN (ProjektID, Iznos1) VALUES (?, ?)", 7, 10D).ExecuteNonQuery()
            Command(conn, "INSERT INTO trosdjel2 (idprojekta, sati) VALUES (?, ?)", 7, 6).ExecuteNonQuery()
            Dim da = CType(OleDb("OleDbDataAdapter"), DbDataAdapter)
            ' Both parameters start as Nothing. Update fills them from each row through
            ' SourceColumn, with ID taken from the original version so the WHERE clause finds the
            ' row as it was loaded.
            da.UpdateCommand = Command(conn, "UPDATE FIN SET Iznos1 = ? WHERE (ID = ?)", Nothing, Nothing)
            da.UpdateCommand.Parameters(0).SourceColumn = "Iznos1"
            da.UpdateCommand.Parameters(1).SourceColumn = "ID"
            da.UpdateCommand.Parameters(1).SourceVersion = DataRowVersion.Original
            ' The generated TableAdapters' delete: a null test parameter (SourceColumnNullMapping) before the value.
            da.DeleteCommand = Command(conn, "DELETE FROM trosdjel2 WHERE ((ID = ?) AND ((? = 1 AND opis IS NULL) OR (opis = ?)))", Nothing, Nothing, Nothing)
            For Each p As DbParameter In da.DeleteCommand.Parameters
                ' The first parameter maps to ID and the other two to opis. All three read the
                ' original version, because a deleted row has no current values.
                p.SourceColumn = If(p Is da.DeleteCommand.Parameters(0), "ID", "opis")
                p.SourceVersion = DataRowVersion.Original
            Next
            ' With null mapping on, this parameter is sent as 1 when the original opis is null and
            ' 0 otherwise. The seeded row has no opis, so the IS NULL branch matches.
            da.DeleteCommand.Parameters(1).SourceColumnNullMapping = True
            ' Each call reloads both tables, changes Iznos1 from 10 to 15 and deletes the only
            ' trosdjel2 row. It then sends both tables inside one transaction and commits or rolls
            ' back.
            Dim save = Sub(commit As Boolean)
                           Dim ds As New Support.DB2DataSet
                           da.SelectCommand = Command(conn, "SELECT * FROM FIN")
                           da.Fill(ds.FIN)
                           da.SelectCommand = Command(conn, "SELECT * FROM trosdjel2")
                           da.Fill(ds.trosdjel2)
                           ds.FIN(0).Iznos1 = 15D
                           ds.trosdjel2(0).Delete()
                           Dim tx = conn.BeginTransaction()
                           da.UpdateCommand.Transaction = tx
                           da.DeleteCommand.Transaction = tx
                           da.Update(ds.FIN)
                           da.Update(ds.trosdjel2)
                           If commit Then tx.Commit() Else tx.Rollback()
                       End Sub
            ' Reads the stored amount and the entry count straight through the connection after
            ' the transaction has ended.
            Dim state = Function() New Object() {Command(conn, "SELECT Iznos1 FROM FIN").ExecuteScalar(), Command(conn, "SELECT COUNT(*) FROM trosdjel2").ExecuteScalar()}
            ' The rolled-back run must leave amount 10 and one entry. Only the committed run gives
            ' 15 and zero entries.
            save(False)
            Assert.Equal(New Object() {10D, 1L}, state())
            save(True)
            Assert.Equal(New Object() {15D, 0L}, state())
        Finally
            conn.Close()
            ' IO.File is qualified because the local variable named file hides the File class in
            ' this method.
            IO.File.Delete(file)
        End Try
    End Sub
End Class
