Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrimljenepodlogeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga27Null()
            Me(Me.tablePrimljenepodloge.Podloga27Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga28Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga28Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga28Null()
            Me(Me.tablePrimljenepodloge.Podloga28Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga29Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga29Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga29Null()
            Me(Me.tablePrimljenepodloge.Podloga29Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga30Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga30Null()
            Me(Me.tablePrimljenepodloge.Podloga30Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusifinancijaRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatusifinancija As StatusifinancijaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatusifinancija = CType(Me.Table,StatusifinancijaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableStatusifinancija.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStatusifinancija.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusifinancija.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Statusifinancija' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusifinancija.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableStatusifinancija.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableStatusifinancija.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusiugovoraRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatusiugovora As StatusiugovoraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatusiugovora = CType(Me.Table,StatusiugovoraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableStatusiugovora.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableStatusiugovora.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableStatusiugovora.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Statusiugovora' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStatusiugovora.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableStatusiugovora.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableStatusiugovora.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TroskovidjelatnikaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTroskovidjelatnika = CType(Me.Table,TroskovidjelatnikaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTroskovidjelatnika.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik1' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik2' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik3' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik4' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik5' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik6' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik7' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik8' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik9' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik10' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik11' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik12' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik13' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik14' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik15' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik16' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik17' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik18' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik19' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Djelatnik20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Djelatnik20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Djelatnik20' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Djelatnik20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos1' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos2' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos3' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos4' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos5' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos6' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos7' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos8' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos9' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos10' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos11' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos12' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos13' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos13Column) = value
            End Set
        End Property
        
    End Class
    
End Class
