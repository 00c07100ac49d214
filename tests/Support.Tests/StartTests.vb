Imports System.IO
Imports System.Linq
Imports System.Windows.Forms

Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' A unique temp path, so each test starts from a fresh database file.
    ''' </summary>
    Private ReadOnly dbFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")

    Public Sub New()
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first, since disposing a form removes it from
        ' Application.OpenForms while it is being enumerated.
        For Each forma In Application.OpenForms.Cast(Of Form)().ToList()
            forma.Dispose()
        Next
        File.Delete(dbFile)
    End Sub

    <Fact>
    Public Sub LoginOpensTheMainWindowOnlyForTheRightPassword()
        Dim prijava As New Support.loginstart
        prijava.Show()
        prijava.TextBox1.Text = "korisnik"
        prijava.TextBox2.Text = "pogresna"
        Using odgovor As New Dialogs(DialogResult.OK)
            prijava.Button1.PerformClick()
            Assert.Equal({"Neispravna prijava!"}, odgovor.Texts)
        End Using
        ' A wrong password must not open the main window.
        Assert.False(Application.OpenForms.OfType(Of Support.Form1)().Any())
        prijava.TextBox2.Text = "korisnik"
        ' With the user name entered again as the password, the click opens Form1 and disposes the
        ' login form.
        prijava.Button1.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of Support.Form1)().Single().Visible)
        Assert.True(prijava.IsDisposed)
    End Sub

    ' The start chooses its first form from the command line (My Project's OnCreateMainForm).
    Private Shared Function MainFormFor(ByVal ParamArray rijeci As String()) As Form
        ' Creates the application object by its type name through its parameterless constructor,
        ' then calls its nonpublic members below.
        Dim app As Object = GetType(Support.Form1).Assembly.GetType("Support.My.MyApplication").GetConstructor(Type.EmptyTypes).Invoke(Nothing)
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' Sets the nonpublic command line so that OnCreateMainForm sees rijeci as the program's
        ' arguments.
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", flags).SetValue(app, New ObjectModel.ReadOnlyCollection(Of String)(rijeci))
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Form)
    End Function

    <Fact>
    Public Sub ActivationStartOpensLicenceEntryAndRefusesAWrongKey()
        ' With no arguments the login form is chosen. With "aktivacija" the licence entry form is
        ' chosen.
        Assert.IsType(Of Support.loginstart)(MainFormFor())
        Dim licenca = Assert.IsType(Of Support.unoslicence)(MainFormFor("aktivacija"))
        licenca.Show()
        ' The licence form shows the trimmed contents of /etc/machine-id in its first box.
        Assert.Equal(File.ReadAllText("/etc/machine-id").Trim(), licenca.TextBox1.Text)
        licenca.TextBox2.Text = "12345"
        Using odgovor As New Dialogs(DialogResult.OK)
            licenca.Button1.PerformClick()
            Assert.Equal({"Neispravan broj licence!"}, odgovor.Texts)
        End Using
    End Sub
End Class
