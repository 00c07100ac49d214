''' <summary>
''' Checks the main window's layout and view switching, and that other forms build from their
''' resources. InForm maps a control's bounds into form coordinates, and AssertBarsReachable uses it
''' to check the visible Panel7 and Panel13 buttons against the form, against Panel1 and against
''' each other. Click raises a control's click directly, so the picture-box switches can drive Form1
''' from one view panel to the next. The bars are rechecked after each switch. The forms are built
''' without user input.
''' </summary>
Public Class ViewTests

    ' Bounds of a control in its form's client coordinates.
    Private Shared Function InForm(ByVal c As System.Windows.Forms.Control) As System.Drawing.Rectangle
        Dim r As System.Drawing.Rectangle = c.Bounds
        Dim p As System.Windows.Forms.Control = c.Parent
        ' Adds each container's offset up to the form. A control at (5,5) inside a panel at
        ' (10,20), for example, maps to (15,25).
        While Not TypeOf p Is System.Windows.Forms.Form
            r.Offset(p.Left, p.Top)
            p = p.Parent
        End While
        Return r
    End Function

    Private Shared Sub Click(ByVal c As System.Windows.Forms.Control)
        ' PictureBox has no PerformClick, so the protected OnClick is invoked to raise Click as a
        ' user click would.
        GetType(System.Windows.Forms.Control).GetMethod("OnClick", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' The switches and project buttons that are shown sit on the form, outside the main panels, apart.
    Private Shared Sub AssertBarsReachable(ByVal f As Support.Form1)
        Dim shown As New List(Of System.Windows.Forms.Control)
        For Each bar As System.Windows.Forms.Control In {f.Panel7, f.Panel13}
            For Each c As System.Windows.Forms.Control In bar.Controls
                If c.Visible AndAlso bar.Visible Then shown.Add(c)
            Next
        Next
        Assert.NotEmpty(shown)
        For Each c In shown
            ' Each shown control must lie inside the form's client area, outside Panel1, and clear
            ' of every other shown control.
            Assert.True(f.ClientRectangle.Contains(InForm(c)), c.Name)
            Assert.False(InForm(c).IntersectsWith(InForm(f.Panel1)), c.Name)
            For Each d In shown
                If d IsNot c Then Assert.False(InForm(c).IntersectsWith(InForm(d)), c.Name & "/" & d.Name)
            Next
        Next
    End Sub

    <Fact>
    Public Sub MainWindowViewsFillOneAreaUnderReachableBars()
        Support.My.Settings.Item("DB2ConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".mdb")
        Dim f As New Support.Form1
        Try
            f.Show()
            ' DoEvents runs pending layout and messages before bounds are read.
            System.Windows.Forms.Application.DoEvents()
            Dim area As System.Drawing.Rectangle = f.Panel1.ClientRectangle
            ' The three view panels must each match Panel1's client area exactly, so every view
            ' covers the same region.
            For Each p As System.Windows.Forms.Panel In {f.Panel2, f.Panel9, f.Panel10}
                Assert.Equal(area, p.Bounds)
            Next
            Assert.True(f.Panel2.Visible AndAlso f.PictureBox2.Visible AndAlso f.PictureBox4.Visible AndAlso f.PictureBox5.Visible)
            AssertBarsReachable(f)
            Assert.Equal("Naziv", f.Naziv.HeaderText)
            Assert.Equal("Broj projekta", f.DataGridViewTextBoxColumn2.HeaderText)
            Assert.Equal("Ime i prezime", f.DataGridViewTextBoxColumn6.HeaderText)
            Assert.Equal("Novi projekt", f.ToolTip1.GetToolTip(f.PictureBox5))
            Assert.Equal("Aktivni projekti", f.Label3.Text)

            ' PictureBox7 opens Panel10, PictureBox8 then moves to Panel9, and PictureBox6 returns
            ' to Panel2.
            Click(f.PictureBox7)
            Assert.True(f.Panel10.Visible AndAlso f.PictureBox6.Visible AndAlso f.PictureBox8.Visible)
            AssertBarsReachable(f)
            Click(f.PictureBox8)
            Assert.True(f.Panel9.Visible AndAlso Not f.Panel10.Visible AndAlso f.PictureBox7.Visible)
            AssertBarsReachable(f)
            Click(f.PictureBox6)
            Assert.True(f.Panel2.Visible AndAlso Not f.Panel9.Visible)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OtherFormsReadTheirResources()
        ' The forms are constructed but not shown, so these checks read the layout and images set
        ' up at construction.
        Using f2 As New Support.Form2
            Assert.False(f2.ListBox1.Bounds.IntersectsWith(f2.ListBox2.Bounds))
            Assert.True(f2.ClientRectangle.Contains(f2.Button2.Bounds))
            Assert.Equal("U redu", f2.Button1.Text)
        End Using
        Using f6 As New Support.Form6
            Assert.NotNull(f6.ToolStripButton2.Image)
        End Using
        Using fs As New Support.Finsve
            Assert.NotNull(fs.OsnovnipodaciBindingNavigatorSaveItem.Image)
        End Using
        Using k As New Support.korisniciprograma
            Assert.NotNull(k.KorisniciBindingNavigatorSaveItem.Image)
        End Using
    End Sub
End Class
