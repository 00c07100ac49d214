' Activates a licence: loading reads the Windows SerialNumber via WMI into brojdiska and shows it,
' posaljikljuc must supply the expected key beforehand, and Button1 checks the typed key against
' it, inserting serial and key and restarting on a match.
Imports System.Management
Public Class unoslicence
    Dim kljuclicence, brojdiska, upisaniserijskibroj, upisanalicenca As String
    Dim kljuc As Double
    Private Sub AplicBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.AplicBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub unoslicence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim searcher As New System.Management.ManagementObjectSearcher("root\CIMV2", _
          "SELECT * FROM Win32_OperatingSystem")

        For Each queryObj As ManagementObject In searcher.Get()

            ' With several results the last one wins; with none, brojdiska stays unset.
            brojdiska = CStr(queryObj("SerialNumber"))

        Next
        TextBox1.Text = brojdiska


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim kljbrojstr As String = TextBox2.Text
        If kljbrojstr = kljuclicence Then

            AplicTableAdapter.Insertlicence(brojdiska, kljbrojstr)
            MsgBox("Aktivacija uspješna!")
            Application.Restart()
        Else
            MsgBox("Neispravan broj licence!")
        End If



    End Sub

    Public Sub posaljikljuc(ByVal lickey As Integer)

        ' Kept as text so Button1_Click can compare it with TextBox2's string.
        kljuclicence = CStr(lickey)
    End Sub

End Class
