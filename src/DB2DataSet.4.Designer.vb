Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINDataTable
        Inherits Global.System.Data.TypedTableBase(Of FINRow)
        
        Public Event FINRowChanging As FINRowChangeEventHandler
        
        Public Event FINRowChanged As FINRowChangeEventHandler
        
        Public Event FINRowDeleting As FINRowChangeEventHandler
        
        Public Event FINRowDeleted As FINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Status20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupnoplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FakturiranoneplacenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFakturiranoneplaceno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RazlikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazlika
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rez6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRez6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Obav15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnObav15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FINRow
            Get
                Return CType(Me.Rows(index),FINRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFINRow(ByVal row As FINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFINRow( _
                    ByVal parentOsnovnipodaciRowByOsnovnipodaci_FIN As OsnovnipodaciRow,  _
                    ByVal Struka As Integer,  _
                    ByVal Naziv As Integer,  _
                    ByVal Sit1 As String,  _
                    ByVal Sit2 As String,  _
                    ByVal Sit3 As String,  _
                    ByVal Sit4 As String,  _
                    ByVal Sit5 As String,  _
                    ByVal Sit6 As String,  _
                    ByVal Sit7 As String,  _
                    ByVal Sit8 As String,  _
                    ByVal Sit9 As String,  _
                    ByVal Sit10 As String,  _
                    ByVal Sit11 As String,  _
                    ByVal Sit12 As String,  _
                    ByVal Sit13 As String,  _
                    ByVal Sit14 As String,  _
                    ByVal Sit15 As String,  _
                    ByVal Sit16 As String,  _
                    ByVal Sit17 As String,  _
                    ByVal Sit18 As String,  _
                    ByVal Sit19 As String,  _
                    ByVal Sit20 As String,  _
                    ByVal Iznos1 As Decimal,  _
                    ByVal Iznos2 As Decimal,  _
                    ByVal Iznos3 As Decimal,  _
                    ByVal Iznos4 As Decimal,  _
                    ByVal Iznos5 As Decimal,  _
                    ByVal Iznos6 As Decimal,  _
                    ByVal Iznos7 As Decimal,  _
                    ByVal Iznos8 As Decimal,  _
                    ByVal Iznos9 As Decimal,  _
                    ByVal Iznos10 As Decimal,  _
                    ByVal Iznos11 As Decimal,  _
                    ByVal Iznos12 As Decimal,  _
                    ByVal Iznos13 As Decimal,  _
                    ByVal Iznos14 As Decimal,  _
                    ByVal Iznos15 As Decimal,  _
                    ByVal Iznos16 As Decimal,  _
                    ByVal Iznos17 As Decimal,  _
                    ByVal Iznos18 As Decimal,  _
                    ByVal Iznos19 As Decimal,  _
                    ByVal Iznos20 As Decimal,  _
                    ByVal Status1 As Integer,  _
                    ByVal Status2 As Integer,  _
                    ByVal Status3 As Integer,  _
                    ByVal Status4 As Integer,  _
                    ByVal Status5 As Integer,  _
                    ByVal Status6 As Integer,  _
                    ByVal Status7 As Integer,  _
                    ByVal Status8 As Integer,  _
                    ByVal Status9 As Integer,  _
                    ByVal Status10 As Integer,  _
                    ByVal Status11 As Integer,  _
                    ByVal Status12 As Integer,  _
                    ByVal Status13 As Integer,  _
                    ByVal Status14 As Integer,  _
                    ByVal Status15 As Integer,  _
                    ByVal Status16 As Integer,  _
                    ByVal Status17 As Integer,  _
                    ByVal Status18 As Integer,  _
                    ByVal Status19 As Integer,  _
                    ByVal Status20 As Integer,  _
                    ByVal Ukupnoplaceno As Decimal,  _
                    ByVal Fakturiranoneplaceno As Decimal,  _
                    ByVal Razlika As Decimal,  _
                    ByVal Rez1 As String,  _
                    ByVal Rez2 As String,  _
                    ByVal Rez3 As String,  _
                    ByVal Rez4 As String,  _
                    ByVal Rez5 As String,  _
                    ByVal Rez6 As String,  _
                    ByVal Obav1 As Boolean,  _
                    ByVal Obav2 As Boolean,  _
                    ByVal Obav3 As Boolean,  _
                    ByVal Obav4 As Boolean,  _
                    ByVal Obav5 As Boolean,  _
                    ByVal Obav6 As Boolean,  _
                    ByVal Obav7 As Boolean,  _
                    ByVal Obav8 As Boolean,  _
                    ByVal Obav9 As Boolean,  _
                    ByVal Obav10 As Boolean,  _
                    ByVal Obav11 As Boolean,  _
                    ByVal Obav12 As Boolean,  _
                    ByVal Obav13 As Boolean,  _
                    ByVal Obav14 As Boolean,  _
                    ByVal Obav15 As Boolean) As FINRow
            Dim rowFINRow As FINRow = CType(Me.NewRow,FINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Struka, Naziv, Sit1, Sit2, Sit3, Sit4, Sit5, Sit6, Sit7, Sit8, Sit9, Sit10, Sit11, Sit12, Sit13, Sit14, Sit15, Sit16, Sit17, Sit18, Sit19, Sit20, Iznos1, Iznos2, Iznos3, Iznos4, Iznos5, Iznos6, Iznos7, Iznos8, Iznos9, Iznos10, Iznos11, Iznos12, Iznos13, Iznos14, Iznos15, Iznos16, Iznos17, Iznos18, Iznos19, Iznos20, Status1, Status2, Status3, Status4, Status5, Status6, Status7, Status8, Status9, Status10, Status11, Status12, Status13, Status14, Status15, Status16, Status17, Status18, Status19, Status20, Ukupnoplaceno, Fakturiranoneplaceno, Razlika, Rez1, Rez2, Rez3, Rez4, Rez5, Rez6, Obav1, Obav2, Obav3, Obav4, Obav5, Obav6, Obav7, Obav8, Obav9, Obav10, Obav11, Obav12, Obav13, Obav14, Obav15}
            If (Not (parentOsnovnipodaciRowByOsnovnipodaci_FIN) Is Nothing) Then
                columnValuesArray(1) = parentOsnovnipodaciRowByOsnovnipodaci_FIN(0)
            End If
            rowFINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFINRow)
            Return rowFINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As FINRow
            Return CType(Me.Rows.Find(New Object() {ID}),FINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FINDataTable = CType(MyBase.Clone,FINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnStruka = MyBase.Columns("Struka")
            Me.columnNaziv = MyBase.Columns("Naziv")
            Me.columnSit1 = MyBase.Columns("Sit1")
            Me.columnSit2 = MyBase.Columns("Sit2")
            Me.columnSit3 = MyBase.Columns("Sit3")
            Me.columnSit4 = MyBase.Columns("Sit4")
            Me.columnSit5 = MyBase.Columns("Sit5")
            Me.columnSit6 = MyBase.Columns("Sit6")
            Me.columnSit7 = MyBase.Columns("Sit7")
            Me.columnSit8 = MyBase.Columns("Sit8")
            Me.columnSit9 = MyBase.Columns("Sit9")
            Me.columnSit10 = MyBase.Columns("Sit10")
            Me.columnSit11 = MyBase.Columns("Sit11")
            Me.columnSit12 = MyBase.Columns("Sit12")
            Me.columnSit13 = MyBase.Columns("Sit13")
            Me.columnSit14 = MyBase.Columns("Sit14")
            Me.columnSit15 = MyBase.Columns("Sit15")
            Me.columnSit16 = MyBase.Columns("Sit16")
            Me.columnSit17 = MyBase.Columns("Sit17")
            Me.columnSit18 = MyBase.Columns("Sit18")
            Me.columnSit19 = MyBase.Columns("Sit19")
            Me.columnSit20 = MyBase.Columns("Sit20")
            Me.columnIznos1 = MyBase.Columns("Iznos1")
            Me.columnIznos2 = MyBase.Columns("Iznos2")
            Me.columnIznos3 = MyBase.Columns("Iznos3")
            Me.columnIznos4 = MyBase.Columns("Iznos4")
            Me.columnIznos5 = MyBase.Columns("Iznos5")
            Me.columnIznos6 = MyBase.Columns("Iznos6")
            Me.columnIznos7 = MyBase.Columns("Iznos7")
            Me.columnIznos8 = MyBase.Columns("Iznos8")
            Me.columnIznos9 = MyBase.Columns("Iznos9")
            Me.columnIznos10 = MyBase.Columns("Iznos10")
            Me.columnIznos11 = MyBase.Columns("Iznos11")
            Me.columnIznos12 = MyBase.Columns("Iznos12")
            Me.columnIznos13 = MyBase.Columns("Iznos13")
            Me.columnIznos14 = MyBase.Columns("Iznos14")
            Me.columnIznos15 = MyBase.Columns("Iznos15")
            Me.columnIznos16 = MyBase.Columns("Iznos16")
            Me.columnIznos17 = MyBase.Columns("Iznos17")
            Me.columnIznos18 = MyBase.Columns("Iznos18")
            Me.columnIznos19 = MyBase.Columns("Iznos19")
            Me.columnIznos20 = MyBase.Columns("Iznos20")
            Me.columnStatus1 = MyBase.Columns("Status1")
            Me.columnStatus2 = MyBase.Columns("Status2")
            Me.columnStatus3 = MyBase.Columns("Status3")
            Me.columnStatus4 = MyBase.Columns("Status4")
            Me.columnStatus5 = MyBase.Columns("Status5")
            Me.columnStatus6 = MyBase.Columns("Status6")
            Me.columnStatus7 = MyBase.Columns("Status7")
            Me.columnStatus8 = MyBase.Columns("Status8")
            Me.columnStatus9 = MyBase.Columns("Status9")
            Me.columnStatus10 = MyBase.Columns("Status10")
            Me.columnStatus11 = MyBase.Columns("Status11")
            Me.columnStatus12 = MyBase.Columns("Status12")
            Me.columnStatus13 = MyBase.Columns("Status13")
            Me.columnStatus14 = MyBase.Columns("Status14")
            Me.columnStatus15 = MyBase.Columns("Status15")
            Me.columnStatus16 = MyBase.Columns("Status16")
            Me.columnStatus17 = MyBase.Columns("Status17")
            Me.columnStatus18 = MyBase.Columns("Status18")
            Me.columnStatus19 = MyBase.Columns("Status19")
            Me.columnStatus20 = MyBase.Columns("Status20")
            Me.columnUkupnoplaceno = MyBase.Columns("Ukupnoplaceno")
            Me.columnFakturiranoneplaceno = MyBase.Columns("Fakturiranoneplaceno")
            Me.columnRazlika = MyBase.Columns("Razlika")
            Me.columnRez1 = MyBase.Columns("Rez1")
            Me.columnRez2 = MyBase.Columns("Rez2")
            Me.columnRez3 = MyBase.Columns("Rez3")
            Me.columnRez4 = MyBase.Columns("Rez4")
            Me.columnRez5 = MyBase.Columns("Rez5")
            Me.columnRez6 = MyBase.Columns("Rez6")
            Me.columnObav1 = MyBase.Columns("Obav1")
            Me.columnObav2 = MyBase.Columns("Obav2")
            Me.columnObav3 = MyBase.Columns("Obav3")
            Me.columnObav4 = MyBase.Columns("Obav4")
            Me.columnObav5 = MyBase.Columns("Obav5")
            Me.columnObav6 = MyBase.Columns("Obav6")
            Me.columnObav7 = MyBase.Columns("Obav7")
            Me.columnObav8 = MyBase.Columns("Obav8")
            Me.columnObav9 = MyBase.Columns("Obav9")
            Me.columnObav10 = MyBase.Columns("Obav10")
            Me.columnObav11 = MyBase.Columns("Obav11")
            Me.columnObav12 = MyBase.Columns("Obav12")
            Me.columnObav13 = MyBase.Columns("Obav13")
            Me.columnObav14 = MyBase.Columns("Obav14")
            Me.columnObav15 = MyBase.Columns("Obav15")
        End Sub
        
    End Class
    
End Class
