Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports System.Resources
Imports System.Management

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'on form close
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close request, including the title-bar button, asks first. Only Yes lets the form
        ' close.
        If MsgBox("Želite zatvoriti program?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        Else
            ' Cancelling here keeps the form and the application open.
            e.Cancel = True
        End If
    End Sub
    'on form load
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'adapters
        Me.VerbazeTableAdapter.Fill(Me.DB2DataSet.verbaze)
        Me.KontaktosobeTableAdapter.Fill(Me.DB2DataSet.kontaktosobe)
        Me.OsnovnidatagridTableAdapter.Fill(Me.DB2DataSet.osnovnidatagrid)
        Me.VrstetroskovaTableAdapter.Fill(Me.DB2DataSet.Vrstetroskova)
        Me.AplicTableAdapter.Fill(Me.DB2DataSet.aplic)
        Dim bbb As String
        ' Win32_OperatingSystem normally returns one instance. If it returns several, the last
        ' one's SerialNumber is kept. If it returns none, originalnibrojdiska keeps its previous
        ' value.
        Dim searcher As New System.Management.ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_OperatingSystem")
        For Each queryObj As ManagementObject In searcher.Get()
            ' The WMI value comes back as Object and is converted implicitly to the variable's
            ' type.
            originalnibrojdiska = queryObj("SerialNumber")
            bbb = queryObj("SerialNumber")
        Next
        Me.DjelatniciTableAdapter.Fill(Me.DB2DataSet.Djelatnici)
        Me.StatusiugovoraTableAdapter.Fill(Me.DB2DataSet.Statusiugovora)
        Me.PeriodiTableAdapter.Fill(Me.DB2DataSet.Periodi)
        Me.VrsteobjektaTableAdapter.Fill(Me.DB2DataSet.Vrsteobjekta)
        Me.VrsteprojektaTableAdapter.Fill(Me.DB2DataSet.Vrsteprojekta)
        Me.PartneriTableAdapter.Fill(Me.DB2DataSet.Partneri)
        ' Mono drops the relation that InitializeComponent sets before the partners are there, so
        ' the contacts are bound through it again. Each time the relation gives the list of another
        ' partner, Mono's grid would move to a contact at the position of the partner before, which
        ' may not be there: the position is set for the new list first.
        Me.KontaktosobeDataGridView.DataSource = Nothing
        Me.KontaktosobeBindingSource.DataMember = "Partneri_kontaktosobe"
        Me.KontaktosobeDataGridView.DataSource = Me.KontaktosobeBindingSource
        ' Mono's grid also keeps the columns that it found in the first list, none when there was no
        ' partner at the start: it is bound to each new list again.
        AddHandler Me.KontaktosobeBindingSource.CurrencyManager.MetaDataChanged,
            Sub()
                Me.KontaktosobeBindingSource.CurrencyManager.Refresh()
                Me.KontaktosobeDataGridView.DataSource = Nothing
                Me.KontaktosobeDataGridView.DataSource = Me.KontaktosobeBindingSource
            End Sub
        ' Docking is set before the panels are hidden and Panel2 is shown, so the first visible
        ' panel already fills the form.
        definiranjevelicineglavnihpanela()
        sakrijglavnepanele()
        Panel2.Visible = True
        ' paliprojekt sets the full set of project-view visibility flags, including hiding Panel9
        ' and Panel10.
        paliprojekt()
    End Sub
    'strip characters
    Sub StripLetters(ByRef MyStr As String)
        Dim I As Integer
        ' Removes every character in the listed ranges from the caller's string in place, since it
        ' is passed ByRef. The digits 2, 4, 6 and 8 survive, so "AB-1234 x" becomes "24".
        For I = Asc("-") To Asc("-")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("1") To Asc("1")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("3") To Asc("3")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("5") To Asc("5")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("7") To Asc("7")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("9") To Asc("9")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("0") To Asc("0")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        ' Asc("A") to Asc("[") is 65 to 91, so this covers A to Z and also "[". With vbTextCompare
        ' the lowercase letters go here as well.
        For I = Asc("A") To Asc("[")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        For I = Asc("a") To Asc("z")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
        ' Codes 32 to 47 cover the space and the punctuation from "!" to "/", including "-" and
        ' ".".
        For I = Asc(" ") To Asc("/")
            MyStr = Replace(MyStr, Chr(I), "", , , vbTextCompare)
        Next I
    End Sub
    'hide main panels
    Private Sub sakrijglavnepanele()
        ' Hides every filled panel so the caller can then show exactly one.
        Panel2.Visible = False
        Panel9.Visible = False
        Panel10.Visible = False
    End Sub
    'dock main panels to fill the form
    Private Sub definiranjevelicineglavnihpanela()
        ' All three panels fill the same client area and overlap, so visibility alone decides
        ' which one is seen.
        Panel2.Dock = DockStyle.Fill
        Panel9.Dock = DockStyle.Fill
        Panel10.Dock = DockStyle.Fill
    End Sub
    'disable project
    Private Sub gasiprojekt()
        ' This is the reverse of paliprojekt: PictureBox6 replaces PictureBox2, 4 and 5, and all
        ' six labels are hidden.
        Panel13.Visible = False
        Panel2.Visible = False
        PictureBox2.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = True
        Panel2.Visible = False
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
    End Sub
    'enable project
    Private Sub paliprojekt()
        Panel13.Visible = True
        PictureBox2.Visible = True
        PictureBox4.Visible = True
        PictureBox5.Visible = True
        PictureBox6.Visible = False
        Panel2.Visible = True
        ' Panel9 and Panel10 are hidden so Panel2 is the only filled panel on top.
        Panel9.Visible = False
        Panel10.Visible = False
        PictureBox29.Visible = False
        PictureBox16.Visible = False
        PictureBox7.Visible = True
        PictureBox8.Visible = True
        Label1.Visible = False
        Label2.Visible = True
        Label3.Visible = True
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = True
    End Sub
    Private Sub Panel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel7.Click
    End Sub
    'show saved confirmation
    Private Sub potvrdi()
        ' Show is modeless and makes a new window on every call, so repeated saves can open
        ' several confirmations.
        Dim ost As New Snimljeno
        ost.Show()
    End Sub
End Class
