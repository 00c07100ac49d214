<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DataSetTests

    <Fact>
    Public Sub RowChangeEventsCarryTheRowAndTheAction()
        Dim ds As New Support.DB2DataSet
        Dim seen As New List(Of String)
        ' Each handler records "Action:value" from its event. The two handlers sit on different
        ' tables, so adding the trosdjel2 row records nothing.
        AddHandler ds.korisnici.korisniciRowChanged, Sub(s, e) seen.Add(e.Action.ToString() & ":" & e.Row.Login)
        AddHandler ds.trosdjel2.trosdjel2RowDeleting, Sub(s, e) seen.Add(e.Action.ToString() & ":" & e.Row.Opis)
        Dim user = ds.korisnici.NewkorisniciRow()
        user.Login = "ana"
        ds.korisnici.AddkorisniciRow(user)
        ' Editing a row that is already in the table raises RowChanged again, this time with
        ' Change.
        user.Login = "iva"
        Dim entry = ds.trosdjel2.Newtrosdjel2Row()
        entry.Opis = "nacrt"
        ds.trosdjel2.Addtrosdjel2Row(entry)
        entry.AcceptChanges()
        entry.Delete()
        Assert.Equal({"Add:ana", "Change:iva", "Delete:nacrt"}, seen.ToArray())
    End Sub
End Class
