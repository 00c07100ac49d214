''' <summary>
''' Lists the work records of the project whose ID is kept in the application settings and lets the
''' user delete the selected one. After the user confirms, the delete removes the record by its ID.
''' It then subtracts the record's cost value from the hours stored for that employee and number,
''' and reloads the grid from the database.
''' </summary>
Public Class pregledradova


    Private Sub Trosdjel2BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validates and ends the pending grid edit first, so the current row's changes reach the
        ' dataset before all tables are written.
        Me.Validate()
        Me.Trosdjel2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub



    Private Sub pregledradova_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BrisanjeradovaTableAdapter.FillByIDprojekta(Me.DB2DataSet.brisanjeradova, CInt(My.Settings.ajdiprojekta))

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ime As String
        Dim broj As Integer
        Dim trosak As Decimal
        Dim idd As Integer?
        Dim obrisano As Integer
        Dim sati As Integer?
        Dim brojsati As Decimal?
        If BrisanjeradovaDataGridView.CurrentRow Is Nothing OrElse BrisanjeradovaDataGridView.CurrentRow.IsNewRow Then
            Exit Sub
        End If
        ' Reads by column position (0 record ID, 2 number, 4 cost, 5 employee name), so reordering
        ' grid columns breaks every lookup below.
        ime = BrisanjeradovaDataGridView.CurrentRow.Cells(5).Value.ToString()
        broj = CInt(BrisanjeradovaDataGridView.CurrentRow.Cells(2).Value.ToString())
        trosak = CDec(BrisanjeradovaDataGridView.CurrentRow.Cells(4).Value)
        idd = DjelatniciTableAdapter1.IDdjelatnikapoimenu(ime) 'idd

        sati = DjelatnicinaprojektuTableAdapter1.brojsatipoprojektuidjelatniku(broj, idd)
        obrisano = CInt(BrisanjeradovaDataGridView.CurrentRow.Cells(0).Value)
        If MsgBox("Želite li zaista obrisati označeni zapis?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Trosdjel2TableAdapter1.BrisanjepoIDzapisa(obrisano)

            brojsati = sati - trosak
            ' A Nothing hour count stays Nothing; otherwise 10 − 2.5 = 7.5 rounds to even, storing
            ' 8.
            sati = CType(brojsati, Integer?)
            DjelatnicinaprojektuTableAdapter1.updatesati(sati, broj, idd)
            MsgBox("Zapis obrisan!")
            ' Refills the grid so the deleted record disappears.
            BrisanjeradovaTableAdapter.FillByIDprojekta(Me.DB2DataSet.brisanjeradova, CInt(My.Settings.ajdiprojekta))
        Else
            MsgBox("Zapis nije obrisan!")
        End If
    End Sub
End Class
