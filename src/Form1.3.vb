' Handles the main window's clicks: picture buttons switch which panels and buttons are visible,
' open the project, partner and settings forms, and save the lookup tables. Each save ends pending
' edits on a BindingSource, writes its table through its TableAdapter and then calls potvrdi.
' Opening a new or existing project first counts the stored projects. Past the free limit, it
' reads the licence into the licenca field through provjeralicence, which has to run before
' licenca is tested. The contacts grid is driven by CellEnter and a deferred call, which add the
' new row's contact by hand and later restore the grid's own adding.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Swaps Panel9 for Panel10 and hides this button, so PictureBox8 leads back. The partners
    ''' table is refilled through partneripoabecedi on every switch, so rows stored elsewhere show
    ''' up.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        gasiprojekt()
        PictureBox6.Visible = True
        PictureBox7.Visible = False
        PictureBox8.Visible = True
        Panel10.Visible = True
        Panel9.Visible = False
        PictureBox29.Visible = False
        PictureBox16.Visible = True


        Me.PartneriTableAdapter.partneripoabecedi(Me.DB2DataSet.Partneri)
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        gasiprojekt()
        PictureBox6.Visible = True
        PictureBox7.Visible = True
        PictureBox8.Visible = False
        Panel2.Visible = False
        Panel10.Visible = False
        Panel9.Visible = True
        PictureBox29.Visible = False
        PictureBox16.Visible = True
    End Sub
    ''' <summary>
    ''' The main panels are hidden first, so Panel2 is the only one visible when paliprojekt runs.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        sakrijglavnepanele()
        Panel2.Visible = True
        paliprojekt()

    End Sub

    ''' <summary>
    ''' Undoes PictureBox7's switch: Panel9 returns, Panel2 is hidden as well, and PictureBox29
    ''' takes the place of PictureBox16.
    ''' </summary>
    Private Sub PictureBox8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        gasiprojekt()
        PictureBox6.Visible = True
        PictureBox7.Visible = True
        PictureBox8.Visible = False
        Panel2.Visible = False
        Panel10.Visible = False
        Panel9.Visible = True
        PictureBox29.Visible = True

        PictureBox16.Visible = False
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim brprojekata As Integer
        brprojekata = OsnovnipodaciTableAdapter.ukupanbrojprojekata
        provjeralicence()
        ' The form is created before the check but shown only on the branches that allow it.
        Dim noviug2 As New noviug
        ' With 0 projects the form opens at once. With 1 or more it opens only when licenca is 1.
        ' For example, 1 stored project and licenca 0 gives the message instead.
        Select Case brprojekata
            Case Is >= 1
                If licenca = 1 Then
                    noviug2.Show()
                Else
                    MsgBox("Program nije aktiviran. Korištenje je ograničeno na jedan projekt! Molimo aktivirajte Vašu kopiju programa iz Start-Programs-ProjektSupport-Aktivacija programa.")
                End If

            Case Is < 1
                noviug2.Show()
        End Select
    End Sub


    ''' <summary>
    ''' Sets licenca from the status that the query returns for originalnibrojdiska. Any exception
    ''' from the query leaves licenca at 0, which the callers treat as not activated.
    ''' </summary>
    Private Sub provjeralicence()
        Try
            licenca = AplicTableAdapter.status_po_broju(originalnibrojdiska)
        Catch ex As Exception
            licenca = 0
        End Try
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim brprojekata As Integer
        brprojekata = OsnovnipodaciTableAdapter.ukupanbrojprojekata
        provjeralicence()
        Cursor.Current = Cursors.AppStarting
        Dim detaljiprojekta As New detaljiprojekta
        ' Here 0 or 1 projects open freely and 2 or more need licenca 1. For example, 2 projects
        ' with licenca 0 give the message. The form is shown before the selected project is read.
        Select Case brprojekata
            Case Is > 1
                If licenca = 1 Then
                    detaljiprojekta.Show()
                Else
                    MsgBox("Program nije aktiviran. Korištenje u demo modu je ograničeno na jedan projekt! Molimo aktivirajte Vašu kopiju programa iz Start-Programs-ProjektSupport-Aktivacija programa.")
                End If

            Case Is <= 1
                detaljiprojekta.Show()
        End Select


        Dim brojid As Integer

        Try
            ' Cells(0) of the first selected row gives the project ID. With no selection,
            ' SelectedRows(0) throws and the message is shown. brojid then keeps its default 0,
            ' and sortdata below still runs with 0.
            brojid = OsnovnipodaciDataGridView.SelectedRows(0).Cells(0).Value()
        Catch ex As Exception
            MsgBox("Niste izabrali nijedan projekt ili nemate kreiran projekt. Molimo kreirajte novi projekt ili izbaberite sa popisa jedan od već kreiranih projekata. Forma koja će se otvoriti je prazna i podaci se neće snimiti")
        End Try

        detaljiprojekta.sortdata(brojid)

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' EndEdit pushes the row being edited into the table first; without it, Update would miss
        ' the last change. The grid's table is then refilled from the database, so it shows what
        ' was saved.
        Me.OsnovnipodaciBindingSource.EndEdit()
        Me.OsnovnipodaciTableAdapter.Update(Me.DB2DataSet.Osnovnipodaci)
        Me.OsnovnidatagridBindingSource.EndEdit()
        Me.OsnovnidatagridTableAdapter.Fill(Me.DB2DataSet.osnovnidatagrid)

        Me.OsnovnipodaciDataGridView.Refresh()

    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Me.PartneriBindingSource.AddNew()
        Me.PartneriBindingSource.MoveLast() ' Mono stays on the old row after AddNew
    End Sub

    ' Mono's grid adds the contact of its new row as a pending row that it loses or stores blank,
    ' and it enters that row also when it moves to a position of the list before: the contact is
    ' added here when the new row is entered, and the grid's own adding is held off meanwhile.
    Private Sub KontaktosobeDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles KontaktosobeDataGridView.CellEnter
        ' Only the grid's placeholder row is handled; entering a stored row returns at once.
        If e.RowIndex <> Me.KontaktosobeDataGridView.NewRowIndex Then Return
        ' Events are held off so that switching AllowNew sends the grid no list reset while it is
        ' still entering the cell. AllowNew False stops the grid from adding its own pending row.
        Me.KontaktosobeBindingSource.RaiseListChangedEvents = False
        Me.KontaktosobeBindingSource.AllowNew = False
        Me.KontaktosobeBindingSource.RaiseListChangedEvents = True
        ' The placeholder sits one past the last bound row. For example, with 3 contacts,
        ' NewRowIndex and Count are both 3, so a contact is added for the current partner with
        ' every other field empty. The casts need a current partner row.
        If e.RowIndex = Me.KontaktosobeBindingSource.Count Then
            Me.DB2DataSet.kontaktosobe.AddkontaktosobeRow(CType(CType(Me.PartneriBindingSource.Current, DataRowView).Row, DB2DataSet.PartneriRow), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            ' Setting the current cell again puts the cursor on the row, now a real contact, at
            ' the column that was entered.
            Me.KontaktosobeDataGridView.CurrentCell = Me.KontaktosobeDataGridView(e.ColumnIndex, e.RowIndex)
        End If
        ' BeginInvoke runs the restore only after this event and the grid's own handling of the
        ' entered row are over, so AllowNew is not switched back while the grid is still entering
        ' the row.
        Me.BeginInvoke(New MethodInvoker(AddressOf DopustiNoviRedKontakata))
    End Sub

    ' Mono leaves the window without focus when a confirmation closes or a cell's editor is hidden:
    ' a click gives the grid the focus, so that what is typed next reaches the cell.
    Private Sub KontaktosobeDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KontaktosobeDataGridView.MouseDown
        Me.KontaktosobeDataGridView.Focus()
    End Sub

    ' The grid's new row again, once the grid is done with the row that it entered.
    Private Sub DopustiNoviRedKontakata()
        Me.KontaktosobeBindingSource.RaiseListChangedEvents = False
        Me.KontaktosobeBindingSource.AllowNew = True
        Me.KontaktosobeBindingSource.RaiseListChangedEvents = True
        ' Turning AllowUserToAddRows off and on makes the grid drop its placeholder row and build
        ' a new one, now that AllowNew is true again.
        Me.KontaktosobeDataGridView.AllowUserToAddRows = False
        Me.KontaktosobeDataGridView.AllowUserToAddRows = True
    End Sub

    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        Me.PartneriBindingSource.EndEdit()
        Me.KontaktosobeDataGridView.EndEdit() ' a cell still in edit too: the picture buttons take no focus
        Me.KontaktosobeBindingSource.EndEdit()
        ' A contact that the grid's new row added and that was left empty is not stored.
        For Each prazan As DataRow In Me.DB2DataSet.kontaktosobe.Select("Imeiprezime IS NULL AND Tel IS NULL AND Mob IS NULL AND Fax IS NULL AND Napomena IS NULL AND Zaduzenje IS NULL AND Adresa IS NULL", "", DataViewRowState.Added)
            prazan.Delete()
        Next
        ' Partners are written before contacts, since new contacts point to partner rows. The
        ' refill then gives the contacts the values the database now holds.
        Me.PartneriTableAdapter.Update(Me.DB2DataSet.Partneri)
        Me.KontaktosobeTableAdapter.Update(Me.DB2DataSet.kontaktosobe)
        Me.KontaktosobeTableAdapter.Fill(Me.DB2DataSet.kontaktosobe)
        ' Mono keeps the contacts' list of a new partner on its ID from before the save: it is made again.
        Me.PartneriBindingSource.ResetBindings(False)

        potvrdi()
    End Sub

    ''' <summary>
    ''' These labels refill osnovnidatagrid or Osnovnipodaci with different adapter queries. Each
    ''' fill replaces what is shown, and Label2 uses the adapter's default Fill.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        Me.OsnovnidatagridTableAdapter.Fill(Me.DB2DataSet.osnovnidatagrid)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Me.OsnovnidatagridTableAdapter.Samoaktivni(Me.DB2DataSet.osnovnidatagrid)
    End Sub

    ''' <summary>
    ''' Labels 4 and 5 fill Osnovnipodaci rather than osnovnidatagrid, so they change the table that
    ''' PictureBox2 writes back.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Me.OsnovnipodaciTableAdapter.Fill_samoprojekte(Me.DB2DataSet.Osnovnipodaci)
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Me.OsnovnipodaciTableAdapter.Fill_samonadzor(Me.DB2DataSet.Osnovnipodaci)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.OsnovnidatagridTableAdapter.otvorenestavke(Me.DB2DataSet.osnovnidatagrid)
    End Sub

    ''' <summary>
    ''' Same save pattern as the other lookup tables: end the edit, write the table, then call
    ''' potvrdi.
    ''' </summary>
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        Me.VrstetroskovaBindingSource.EndEdit()
        Me.VrstetroskovaTableAdapter.Update(Me.DB2DataSet.Vrstetroskova)
        potvrdi()


    End Sub
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Me.VrstetroskovaBindingSource.AddNew()
        Me.VrstetroskovaBindingSource.MoveLast() ' Mono stays on the old row after AddNew
    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click
        Me.StatusiugovoraBindingSource.AddNew()
        Me.StatusiugovoraBindingSource.MoveLast() ' Mono stays on the old row after AddNew
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        Me.StatusiugovoraBindingSource.EndEdit()
        Me.StatusiugovoraTableAdapter.Update(Me.DB2DataSet.Statusiugovora)
        potvrdi()
    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click
        Me.DjelatniciBindingSource.AddNew()
        Me.DjelatniciBindingSource.MoveLast() ' Mono stays on the old row after AddNew
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Me.DjelatniciBindingSource.EndEdit()
        Me.DjelatniciTableAdapter.Update(Me.DB2DataSet.Djelatnici)
        potvrdi()
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox43.Click
        Me.VrsteobjektaBindingSource.AddNew()
        Me.VrsteobjektaBindingSource.MoveLast() ' Mono stays on the old row after AddNew
    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        Me.VrsteobjektaBindingSource.EndEdit()
        Me.VrsteobjektaTableAdapter.Update(Me.DB2DataSet.Vrsteobjekta)
        potvrdi()
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim brojid As String

        Try
            brojid = PartneriDataGridView.SelectedRows(0).Cells(1).Value.ToString()
        Catch ex As Exception

        End Try
        MsgBox(brojid)

        Dim forma4 As New Form4
        forma4.Show()
        forma4.filterdata(brojid)
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim brojid As String

        ' The text of Cells(1) of the selected partner is the filter. With no selection, the catch
        ' stores 0, which becomes the string "0", and Form6 is still opened and filtered by it.
        Try
            brojid = PartneriDataGridView.SelectedRows(0).Cells(1).Value.ToString()
        Catch ex As Exception
            brojid = 0
        End Try
        Dim Form6 As New Form6


        ' Show comes before filterdata, so the form has loaded before the filter is applied.
        Form6.Show()
        Form6.filterdata(brojid)
    End Sub

    ''' <summary>
    ''' At either end of a list, MoveNext and MovePrevious leave the position where it is, so these
    ''' arrows never wrap around.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        StatusiugovoraBindingSource.MovePrevious()
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        StatusiugovoraBindingSource.MoveNext()
    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        DjelatniciBindingSource.MovePrevious()
    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        DjelatniciBindingSource.MoveNext()
    End Sub

    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        VrsteobjektaBindingSource.MovePrevious()
    End Sub

    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click
        VrsteobjektaBindingSource.MoveNext()
    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click
        VrstetroskovaBindingSource.MovePrevious()
    End Sub

    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        VrstetroskovaBindingSource.MoveNext()
    End Sub

    Private Sub IspisListeProjektaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IspisListeProjektaToolStripMenuItem.Click
        Dim listaprojekta As New listaprojekta
        listaprojekta.Show()
    End Sub

    ''' <summary>
    ''' The handler wired to Label10. With no row selected, a message is shown and Form4 is not
    ''' opened.
    ''' </summary>
    Private Sub Label10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim brojid As String


        Try
            ' Cells(1) of the selected partner row is read as text and becomes Form4's filter.
            brojid = PartneriDataGridView.SelectedRows(0).Cells(1).Value.ToString()
        Catch ex As Exception
            MsgBox("Niste izabrali nijednog partnera. Molimo izaberite partnera sa popisa.")
            Exit Sub
        End Try

        Dim forma4 As New Form4
        forma4.Show()
        forma4.filterdata(brojid)
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The name is stored in My.Settings before datumi is created, so it is already set when
        ' that form opens.
        My.Settings.imedjelatnika = ImeiprezimeTextBox.Text
        Dim datumi As New datumi
        datumi.Show()

    End Sub

    Private Sub VerzijaProgramaIBazeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerzijaProgramaIBazeToolStripMenuItem.Click
        ' The database version comes from a query and the program version from the settings, and
        ' the message shows the two side by side.
        Dim verzijabaze As String = VerbazeTableAdapter.verzijabaze
        Dim verzijaprograma As String = My.Settings.verzijaprograma
        MsgBox("Verzija programa = " & verzijaprograma & ". Verzija baze = " & verzijabaze)

    End Sub

    ''' <summary>
    ''' Checked on every change of the text. Panel1 and Panel13 are shown only when the whole text
    ''' matches exactly, and nothing here hides them again when the text changes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Dim lozinka As String = TextBox1.Text
        Select Case lozinka
            Case "123ps3"
                Panel1.Visible = True
                Panel13.Visible = True
             End Select


    End Sub

    Private Sub KorisniciProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KorisniciProgramaToolStripMenuItem.Click
        Dim korisniciprograma As New korisniciprograma
        korisniciprograma.Show()
    End Sub

    Private Sub ListaSaSvimPodacimaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaSaSvimPodacimaToolStripMenuItem.Click
        Dim listaForma As New Fulllista
        listaForma.Show()

    End Sub
End Class
