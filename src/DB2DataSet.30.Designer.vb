Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TroskovidjelatnikaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTroskovidjelatnika As TroskovidjelatnikaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos14' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos15' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos16' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos17' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos18' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos19' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Iznos20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos20' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Iznos20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.UkupnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupno' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.UkupnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana1' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana2' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana3' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana4' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana5' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana6' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana7' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana8' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana9' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdan10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdan10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdan10' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdan10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana11' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana12' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana13' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana14' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana15' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana16' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana17' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana18' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana19' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojdana20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTroskovidjelatnika.Brojdana20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojdana20' in table 'Troskovidjelatnika' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTroskovidjelatnika.Brojdana20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_Troskovidjelatnika")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_Troskovidjelatnika"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tableTroskovidjelatnika.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik1Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik1Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik2Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik2Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik3Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik3Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik4Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik4Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik5Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik5Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik6Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik6Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik7Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik7Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik8Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik8Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik9Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik9Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik10Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik10Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik11Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik11Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik12Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik12Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik13Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik13Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik14Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik14Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik15Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik15Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik16Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik16Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik17Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik17Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik18Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik18Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik19Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik19Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDjelatnik20Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Djelatnik20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDjelatnik20Null()
            Me(Me.tableTroskovidjelatnika.Djelatnik20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos1Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos1Null()
            Me(Me.tableTroskovidjelatnika.Iznos1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos2Null() As Boolean
            Return Me.IsNull(Me.tableTroskovidjelatnika.Iznos2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos2Null()
            Me(Me.tableTroskovidjelatnika.Iznos2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
