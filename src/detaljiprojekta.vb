Public Class detaljiprojekta

    Private Sub detaljiprojekta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lists the combo boxes choose from; the project itself is filled by sortdata.
        Me.PartneriTableAdapter.Fill(Me.DB2DataSet.Partneri)
        Me.VrsteprojektaTableAdapter.Fill(Me.DB2DataSet.Vrsteprojekta)
        Me.VrsteobjektaTableAdapter.Fill(Me.DB2DataSet.Vrsteobjekta)
        Me.PeriodiTableAdapter.Fill(Me.DB2DataSet.Periodi)
        Me.StatusiugovoraTableAdapter.Fill(Me.DB2DataSet.Statusiugovora)
        Me.DjelatniciTableAdapter.Fill(Me.DB2DataSet.Djelatnici)
        ' Mono's binding does not turn an empty number box into no value: the box fails validation,
        ' keeps the focus, and cancels the close (Mono validates every box on close).
        For Each polje As TextBox In {PovrsinaTextBox, VrijednostinvesticijeTextBox, VrijednostugovoraTextBox, IzvedbeniugovorTextBox, GlavniugovorTextBox, IdejniugovorTextBox}
            AddHandler polje.DataBindings(0).Parse, Sub(s, a) If CStr(a.Value) = "" Then a.Value = DBNull.Value
        Next
    End Sub

    ' The project this window loaded; set into My.Settings.ajdiprojekta before a form is opened.
    Private projekt As Integer

    ''' <summary>
    ''' Loads one project and its rows. The other project forms read the project from
    ''' My.Settings.ajdiprojekta. An ID of 0 finds no project and leaves the form empty.
    ''' </summary>
    Public Sub sortdata(ByVal ID As Integer)
        ' Mono drops a relation that InitializeComponent names before its source, and a grid takes
        ' its columns only when it is bound: the lists are joined to the relations again here, and
        ' the grids bound again once the project is loaded.
        Dim tablice As DataGridView() = {FINDataGridView, UGDataGridView, PrimljenepodlogeDataGridView, TroskovidjelatnikaDataGridView, TroskoviprojektaDataGridView, DokumentacijaDataGridView, DjelatnicinaprojektuDataGridView, Trosdjel2DataGridView}
        Dim liste As BindingSource() = {FINBindingSource, UGBindingSource, PrimljenepodlogeBindingSource, TroskovidjelatnikaBindingSource, TroskoviprojektaBindingSource, DokumentacijaBindingSource, DjelatnicinaprojektuBindingSource, Trosdjel2BindingSource}
        Dim relacije As String() = {"Osnovnipodaci_FIN", "Osnovnipodaci_UG", "Osnovnipodaci_Primljenepodloge", "Osnovnipodaci_Troskovidjelatnika", "Osnovnipodaci_Troskoviprojekta", "Osnovnipodaci_dokumentacija", "Osnovnipodaci_djelatnicinaprojektu", "Osnovnipodaci_trosdjel2"}
        For i As Integer = 0 To liste.Length - 1
            liste(i).DataMember = relacije(i)
        Next
        projekt = ID
        My.Settings.ajdiprojekta = CStr(ID)
        Me.OsnovnipodaciTableAdapter.FillByID(Me.DB2DataSet.Osnovnipodaci, ID)
        Me.FINTableAdapter.FillByProjektID(Me.DB2DataSet.FIN, ID)
        Me.UGTableAdapter.FillByProjektID(Me.DB2DataSet.UG, ID)
        Me.PrimljenepodlogeTableAdapter.FillByProjektID(Me.DB2DataSet.Primljenepodloge, ID)
        Me.TroskovidjelatnikaTableAdapter.FillByProjektID(Me.DB2DataSet.Troskovidjelatnika, ID)
        Me.TroskoviprojektaTableAdapter.FillByProjektID(Me.DB2DataSet.Troskoviprojekta, ID)
        Me.DokumentacijaTableAdapter.FillByidprojekta(Me.DB2DataSet.dokumentacija, ID)
        Me.DjelatnicinaprojektuTableAdapter.FillByidprojekta(Me.DB2DataSet.djelatnicinaprojektu, ID)
        Me.Trosdjel2TableAdapter.FillByidprojekta(Me.DB2DataSet.trosdjel2, ID)
        For i As Integer = 0 To tablice.Length - 1
            tablice(i).DataSource = Nothing
            tablice(i).DataSource = liste(i)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        ' Mono's Validate leaves the open grid's cell in edit.
        CType(TabControl1.SelectedTab.Controls(0), DataGridView).EndEdit()
        Me.OsnovnipodaciBindingSource.EndEdit()
        Me.FINBindingSource.EndEdit()
        Me.UGBindingSource.EndEdit()
        Me.PrimljenepodlogeBindingSource.EndEdit()
        Me.TroskovidjelatnikaBindingSource.EndEdit()
        Me.TroskoviprojektaBindingSource.EndEdit()
        Me.DokumentacijaBindingSource.EndEdit()
        Me.DjelatnicinaprojektuBindingSource.EndEdit()
        Me.Trosdjel2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)
        Dim ost As New Snimljeno
        ost.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New Form3
        forma.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New financijskireport
        forma.Show()
        forma.filterdata(projekt)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New ugovorniizvjestaj
        forma.Show()
        forma.filterdata(projekt)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New dnevnikradaforma
        forma.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New pregledradova
        forma.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' docopis stores the chosen file with its description for this project.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            My.Settings.docpath = OpenFileDialog1.FileName
            My.Settings.ajdiprojekta = CStr(projekt)
            Dim forma As New docopis
            forma.Show()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New opcireport
        forma.Show()
        forma.OpcireportBindingSource.Position = forma.OpcireportBindingSource.Find("ID", projekt)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New Finsve
        forma.Show()
        forma.OsnovnipodaciBindingSource.Position = forma.OsnovnipodaciBindingSource.Find("ID", projekt)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        My.Settings.ajdiprojekta = CStr(projekt)
        Dim forma As New Form2
        forma.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' A new row in the open tab's grid (Mono's grid loses what is typed into its own new row).
        Dim tablica As DataGridView = CType(TabControl1.SelectedTab.Controls(0), DataGridView)
        CType(tablica.DataSource, BindingSource).AddNew()
        CType(tablica.DataSource, BindingSource).MoveLast() ' Mono stays on the old row after AddNew
    End Sub
End Class
