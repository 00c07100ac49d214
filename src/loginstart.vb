''' <summary>
''' Fills the korisnici table on load; Button1 then compares the typed password with the lozinka
''' that the table adapter's login query returns for the typed name, and opens Form1 on a match.
''' </summary>
Public Class loginstart

    Private Sub KorisniciBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.KorisniciBindingSource.EndEdit()
        ' Edits are ended first so UpdateAll writes them too.
        Me.TableAdapterManager.UpdateAll(Me.DB2DataSet)

    End Sub

    Private Sub loginstart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KorisniciTableAdapter.Fill(Me.DB2DataSet.korisnici)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim txt As String = TextBox1.Text
        Dim pass As String = TextBox2.Text

        ' Empty fields are replaced with fixed non-empty strings before the lookup and comparison.
        If TextBox2.Text = "" Then
            pass = "nckfsnvkf"
        End If

        If TextBox1.Text = "" Then
            txt = "fnvofdvfdovnofd"
        End If

        Dim lozinka As String
        lozinka = KorisniciTableAdapter.login(txt)




        If lozinka = pass Then
            Dim pocetna As New Form1
            pocetna.Show()
            Me.Close()
        Else
            MsgBox("Neispravna prijava!")

        End If

    End Sub
End Class
