Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TroskovidjelatnikaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TroskovidjelatnikaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Iznos20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIznos20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UkupnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUkupno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdan10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdan10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brojdana20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojdana20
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TroskovidjelatnikaRow
            Get
                Return CType(Me.Rows(index),TroskovidjelatnikaRow)
            End Get
        End Property
        
        Public Event TroskovidjelatnikaRowChanging As TroskovidjelatnikaRowChangeEventHandler
        
        Public Event TroskovidjelatnikaRowChanged As TroskovidjelatnikaRowChangeEventHandler
        
        Public Event TroskovidjelatnikaRowDeleting As TroskovidjelatnikaRowChangeEventHandler
        
        Public Event TroskovidjelatnikaRowDeleted As TroskovidjelatnikaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTroskovidjelatnikaRow(ByVal row As TroskovidjelatnikaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTroskovidjelatnikaRow( _
                    ByVal parentOsnovnipodaciRowByOsnovnipodaci_Troskovidjelatnika As OsnovnipodaciRow,  _
                    ByVal Djelatnik1 As Integer,  _
                    ByVal Djelatnik2 As Integer,  _
                    ByVal Djelatnik3 As Integer,  _
                    ByVal Djelatnik4 As Integer,  _
                    ByVal Djelatnik5 As Integer,  _
                    ByVal Djelatnik6 As Integer,  _
                    ByVal Djelatnik7 As Integer,  _
                    ByVal Djelatnik8 As Integer,  _
                    ByVal Djelatnik9 As Integer,  _
                    ByVal Djelatnik10 As Integer,  _
                    ByVal Djelatnik11 As Integer,  _
                    ByVal Djelatnik12 As Integer,  _
                    ByVal Djelatnik13 As Integer,  _
                    ByVal Djelatnik14 As Integer,  _
                    ByVal Djelatnik15 As Integer,  _
                    ByVal Djelatnik16 As Integer,  _
                    ByVal Djelatnik17 As Integer,  _
                    ByVal Djelatnik18 As Integer,  _
                    ByVal Djelatnik19 As Integer,  _
                    ByVal Djelatnik20 As Integer,  _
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
                    ByVal Ukupno As Decimal,  _
                    ByVal Brojdana1 As Decimal,  _
                    ByVal Brojdana2 As Decimal,  _
                    ByVal Brojdana3 As Decimal,  _
                    ByVal Brojdana4 As Decimal,  _
                    ByVal Brojdana5 As Decimal,  _
                    ByVal Brojdana6 As Decimal,  _
                    ByVal Brojdana7 As Decimal,  _
                    ByVal Brojdana8 As Decimal,  _
                    ByVal Brojdana9 As Decimal,  _
                    ByVal Brojdan10 As Decimal,  _
                    ByVal Brojdana11 As Decimal,  _
                    ByVal Brojdana12 As Decimal,  _
                    ByVal Brojdana13 As Decimal,  _
                    ByVal Brojdana14 As Decimal,  _
                    ByVal Brojdana15 As Decimal,  _
                    ByVal Brojdana16 As Decimal,  _
                    ByVal Brojdana17 As Decimal,  _
                    ByVal Brojdana18 As Decimal,  _
                    ByVal Brojdana19 As Decimal,  _
                    ByVal Brojdana20 As Decimal) As TroskovidjelatnikaRow
            Dim rowTroskovidjelatnikaRow As TroskovidjelatnikaRow = CType(Me.NewRow,TroskovidjelatnikaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Djelatnik1, Djelatnik2, Djelatnik3, Djelatnik4, Djelatnik5, Djelatnik6, Djelatnik7, Djelatnik8, Djelatnik9, Djelatnik10, Djelatnik11, Djelatnik12, Djelatnik13, Djelatnik14, Djelatnik15, Djelatnik16, Djelatnik17, Djelatnik18, Djelatnik19, Djelatnik20, Iznos1, Iznos2, Iznos3, Iznos4, Iznos5, Iznos6, Iznos7, Iznos8, Iznos9, Iznos10, Iznos11, Iznos12, Iznos13, Iznos14, Iznos15, Iznos16, Iznos17, Iznos18, Iznos19, Iznos20, Ukupno, Brojdana1, Brojdana2, Brojdana3, Brojdana4, Brojdana5, Brojdana6, Brojdana7, Brojdana8, Brojdana9, Brojdan10, Brojdana11, Brojdana12, Brojdana13, Brojdana14, Brojdana15, Brojdana16, Brojdana17, Brojdana18, Brojdana19, Brojdana20}
            If (Not (parentOsnovnipodaciRowByOsnovnipodaci_Troskovidjelatnika) Is Nothing) Then
                columnValuesArray(1) = parentOsnovnipodaciRowByOsnovnipodaci_Troskovidjelatnika(0)
            End If
            rowTroskovidjelatnikaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTroskovidjelatnikaRow)
            Return rowTroskovidjelatnikaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TroskovidjelatnikaRow
            Return CType(Me.Rows.Find(New Object() {ID}),TroskovidjelatnikaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TroskovidjelatnikaDataTable = CType(MyBase.Clone,TroskovidjelatnikaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TroskovidjelatnikaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnProjektID = MyBase.Columns("ProjektID")
            Me.columnDjelatnik1 = MyBase.Columns("Djelatnik1")
            Me.columnDjelatnik2 = MyBase.Columns("Djelatnik2")
            Me.columnDjelatnik3 = MyBase.Columns("Djelatnik3")
            Me.columnDjelatnik4 = MyBase.Columns("Djelatnik4")
            Me.columnDjelatnik5 = MyBase.Columns("Djelatnik5")
            Me.columnDjelatnik6 = MyBase.Columns("Djelatnik6")
            Me.columnDjelatnik7 = MyBase.Columns("Djelatnik7")
            Me.columnDjelatnik8 = MyBase.Columns("Djelatnik8")
            Me.columnDjelatnik9 = MyBase.Columns("Djelatnik9")
            Me.columnDjelatnik10 = MyBase.Columns("Djelatnik10")
            Me.columnDjelatnik11 = MyBase.Columns("Djelatnik11")
            Me.columnDjelatnik12 = MyBase.Columns("Djelatnik12")
            Me.columnDjelatnik13 = MyBase.Columns("Djelatnik13")
            Me.columnDjelatnik14 = MyBase.Columns("Djelatnik14")
            Me.columnDjelatnik15 = MyBase.Columns("Djelatnik15")
            Me.columnDjelatnik16 = MyBase.Columns("Djelatnik16")
            Me.columnDjelatnik17 = MyBase.Columns("Djelatnik17")
            Me.columnDjelatnik18 = MyBase.Columns("Djelatnik18")
            Me.columnDjelatnik19 = MyBase.Columns("Djelatnik19")
            Me.columnDjelatnik20 = MyBase.Columns("Djelatnik20")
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
            Me.columnUkupno = MyBase.Columns("Ukupno")
            Me.columnBrojdana1 = MyBase.Columns("Brojdana1")
            Me.columnBrojdana2 = MyBase.Columns("Brojdana2")
            Me.columnBrojdana3 = MyBase.Columns("Brojdana3")
            Me.columnBrojdana4 = MyBase.Columns("Brojdana4")
            Me.columnBrojdana5 = MyBase.Columns("Brojdana5")
            Me.columnBrojdana6 = MyBase.Columns("Brojdana6")
            Me.columnBrojdana7 = MyBase.Columns("Brojdana7")
            Me.columnBrojdana8 = MyBase.Columns("Brojdana8")
            Me.columnBrojdana9 = MyBase.Columns("Brojdana9")
            Me.columnBrojdan10 = MyBase.Columns("Brojdan10")
            Me.columnBrojdana11 = MyBase.Columns("Brojdana11")
            Me.columnBrojdana12 = MyBase.Columns("Brojdana12")
            Me.columnBrojdana13 = MyBase.Columns("Brojdana13")
            Me.columnBrojdana14 = MyBase.Columns("Brojdana14")
            Me.columnBrojdana15 = MyBase.Columns("Brojdana15")
            Me.columnBrojdana16 = MyBase.Columns("Brojdana16")
            Me.columnBrojdana17 = MyBase.Columns("Brojdana17")
            Me.columnBrojdana18 = MyBase.Columns("Brojdana18")
            Me.columnBrojdana19 = MyBase.Columns("Brojdana19")
            Me.columnBrojdana20 = MyBase.Columns("Brojdana20")
        End Sub
        
    End Class
    
End Class
