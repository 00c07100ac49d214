''' <summary>
''' Data-entry form for a new Osnovnipodaci record. On load it fills the DB2DataSet tables and
''' starts a blank Osnovnipodaci row. Button1 saves that row, reads MAXID as the new project's ID,
''' and uses that ID to insert child rows in the related tables. It then writes any pending changes
''' in those tables and opens detaljiprojekta for that ID.
''' </summary>
Public Class noviug

    Private Sub OsnovnipodaciBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.OsnovnipodaciBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub noviug_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UGTableAdapter.Fill(Me.DB2DataSet.UG)
        Me.TroskoviprojektaTableAdapter.Fill(Me.DB2DataSet.Troskoviprojekta)
        Me.TroskovidjelatnikaTableAdapter.Fill(Me.DB2DataSet.Troskovidjelatnika)
        Me.PrimljenepodlogeTableAdapter.Fill(Me.DB2DataSet.Primljenepodloge)
        Me.FINTableAdapter.Fill(Me.DB2DataSet.FIN)
        Me.OsnovnipodaciTableAdapter.Fill(Me.DB2DataSet.Osnovnipodaci)

        OsnovnipodaciBindingSource.AddNew()
        OsnovnipodaciBindingSource.MoveLast() ' Mono stays on the old row after AddNew
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' EndEdit commits the row being edited into the table so that Update writes it to the
        ' database.
        OsnovnipodaciBindingSource.EndEdit()
        OsnovnipodaciTableAdapter.Update(DB2DataSet.Osnovnipodaci)
        Dim ID As Integer
        ' MAXID is read only after the Update, so the value comes from the database once the new
        ' row is saved.
        ID = OsnovnipodaciTableAdapter.MAXID()
        PrimljenepodlogeTableAdapter.InsertIDPROJEKTA(ID)
        TroskovidjelatnikaTableAdapter.InsertIDPROJEKTA(ID)
        Dim i As Integer = 1
        ' i runs from 1 to 22, giving 22 FIN and 22 UG insert calls per project.
        While i <= 22
            FINTableAdapter.Insert_IDSTRUKA(ID, i)
            UGTableAdapter.InsertIDPROJEKTAstruka(ID, i)
            i = i + 1
        End While
        FINBindingSource.EndEdit()
        FINTableAdapter.Update(DB2DataSet.FIN)
        UGBindingSource.EndEdit()
        UGTableAdapter.Update(DB2DataSet.UG)
        PrimljenepodlogeBindingSource.EndEdit()
        PrimljenepodlogeTableAdapter.Update(DB2DataSet.Primljenepodloge)
        TroskovidjelatnikaBindingSource.EndEdit()
        TroskovidjelatnikaTableAdapter.Update(DB2DataSet.Troskovidjelatnika)
        TroskoviprojektaBindingSource.EndEdit()
        TroskoviprojektaTableAdapter.Update(DB2DataSet.Troskoviprojekta)


        Dim detaljiprojekta As New detaljiprojekta

        ' Closing this form does not affect the local detaljiprojekta instance, which is then
        ' shown and sorted by the saved ID.
        Me.Close()
        detaljiprojekta.Show()
        detaljiprojekta.sortdata(ID)
    End Sub
End Class
