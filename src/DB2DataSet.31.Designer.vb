Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TroskovidjelatnikaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos3Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos3Null()
            Me(Me.tableTroskovidjelatnika.Iznos3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos4Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos4Null()
            Me(Me.tableTroskovidjelatnika.Iznos4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos5Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos5Null()
            Me(Me.tableTroskovidjelatnika.Iznos5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos6Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos6Null()
            Me(Me.tableTroskovidjelatnika.Iznos6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos7Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos7Null()
            Me(Me.tableTroskovidjelatnika.Iznos7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos8Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos8Null()
            Me(Me.tableTroskovidjelatnika.Iznos8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos9Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos9Null()
            Me(Me.tableTroskovidjelatnika.Iznos9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos10Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos10Null()
            Me(Me.tableTroskovidjelatnika.Iznos10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos11Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos11Null()
            Me(Me.tableTroskovidjelatnika.Iznos11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos12Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos12Null()
            Me(Me.tableTroskovidjelatnika.Iznos12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos13Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos13Null()
            Me(Me.tableTroskovidjelatnika.Iznos13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos14Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos14Null()
            Me(Me.tableTroskovidjelatnika.Iznos14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos15Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos15Null()
            Me(Me.tableTroskovidjelatnika.Iznos15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos16Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos16Null()
            Me(Me.tableTroskovidjelatnika.Iznos16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos17Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos17Null()
            Me(Me.tableTroskovidjelatnika.Iznos17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos18Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos18Null()
            Me(Me.tableTroskovidjelatnika.Iznos18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos19Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos19Null()
            Me(Me.tableTroskovidjelatnika.Iznos19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos20Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos20Null()
            Me(Me.tableTroskovidjelatnika.Iznos20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoNull() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoNull()
            Me(Me.tableTroskovidjelatnika.UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana1Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana1Null()
            Me(Me.tableTroskovidjelatnika.Brojdana1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana2Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana2Null()
            Me(Me.tableTroskovidjelatnika.Brojdana2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana3Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana3Null()
            Me(Me.tableTroskovidjelatnika.Brojdana3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana4Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana4Null()
            Me(Me.tableTroskovidjelatnika.Brojdana4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana5Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana5Null()
            Me(Me.tableTroskovidjelatnika.Brojdana5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana6Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana6Null()
            Me(Me.tableTroskovidjelatnika.Brojdana6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana7Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana7Null()
            Me(Me.tableTroskovidjelatnika.Brojdana7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana8Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana8Null()
            Me(Me.tableTroskovidjelatnika.Brojdana8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana9Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana9Null()
            Me(Me.tableTroskovidjelatnika.Brojdana9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdan10Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdan10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdan10Null()
            Me(Me.tableTroskovidjelatnika.Brojdan10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana11Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana11Null()
            Me(Me.tableTroskovidjelatnika.Brojdana11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana12Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana12Null()
            Me(Me.tableTroskovidjelatnika.Brojdana12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana13Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana13Null()
            Me(Me.tableTroskovidjelatnika.Brojdana13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana14Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana14Null()
            Me(Me.tableTroskovidjelatnika.Brojdana14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana15Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana15Null()
            Me(Me.tableTroskovidjelatnika.Brojdana15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana16Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana16Null()
            Me(Me.tableTroskovidjelatnika.Brojdana16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana17Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana17Null()
            Me(Me.tableTroskovidjelatnika.Brojdana17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana18Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana18Null()
            Me(Me.tableTroskovidjelatnika.Brojdana18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana19Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana19Null()
            Me(Me.tableTroskovidjelatnika.Brojdana19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojdana20Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Brojdana20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojdana20Null()
            Me(Me.tableTroskovidjelatnika.Brojdana20Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TroskoviprojektaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTroskoviprojekta As TroskoviprojektaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTroskoviprojekta = CType(Me.Table,TroskoviprojektaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTroskoviprojekta.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTroskoviprojekta.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskoviprojekta.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'Troskoviprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskoviprojekta.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrsta1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskoviprojekta.Vrsta1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrsta1' in table 'Troskoviprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskoviprojekta.Vrsta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskoviprojekta.Iznos1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos1' in table 'Troskoviprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskoviprojekta.Iznos1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTroskoviprojekta.Datum1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum1' in table 'Troskoviprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskoviprojekta.Datum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskoviprojekta.UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupno' in table 'Troskoviprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskoviprojekta.UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Napomena() As String
            Get
                Try 
                    Return CType(Me(Me.tableTroskoviprojekta.NapomenaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Napomena' in table 'Troskoviprojekta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskoviprojekta.NapomenaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_Troskoviprojekta")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_Troskoviprojekta"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tableTroskoviprojekta.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tableTroskoviprojekta.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrsta1Null() As Boolean
            Return Me.IsNull(Me.tableTroskoviprojekta.Vrsta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrsta1Null()
            Me(Me.tableTroskoviprojekta.Vrsta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos1Null() As Boolean
            Return Me.IsNull(Me.tableTroskoviprojekta.Iznos1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos1Null()
            Me(Me.tableTroskoviprojekta.Iznos1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum1Null() As Boolean
            Return Me.IsNull(Me.tableTroskoviprojekta.Datum1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum1Null()
            Me(Me.tableTroskoviprojekta.Datum1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoNull() As Boolean
            Return Me.IsNull(Me.tableTroskoviprojekta.UkupnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoNull()
            Me(Me.tableTroskoviprojekta.UkupnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNapomenaNull() As Boolean
            Return Me.IsNull(Me.tableTroskoviprojekta.NapomenaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNapomenaNull()
            Me(Me.tableTroskoviprojekta.NapomenaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UGRow
        Inherits Global.System.Data.DataRow
        
        Private tableUG As UGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUG = CType(Me.Table,UGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableUG.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableUG.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUG.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Struka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUG.StrukaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Struka' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.StrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUG.NazivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predujam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUG.PredujamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predujam' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.PredujamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Predujamplaceno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUG.PredujamplacenoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Predujamplaceno' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.PredujamplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUG.IdejniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejni' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.IdejniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejnipl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUG.IdejniplColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejnipl' in table 'UG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUG.IdejniplColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
