Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_FIN")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_FIN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tableFIN.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tableFIN.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrukaNull() As Boolean
            Return Me.IsNull(Me.tableFIN.StrukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrukaNull()
            Me(Me.tableFIN.StrukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tableFIN.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tableFIN.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit1Null()
            Me(Me.tableFIN.Sit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit2Null()
            Me(Me.tableFIN.Sit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit3Null()
            Me(Me.tableFIN.Sit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit4Null()
            Me(Me.tableFIN.Sit4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit5Null()
            Me(Me.tableFIN.Sit5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit6Null()
            Me(Me.tableFIN.Sit6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit7Null()
            Me(Me.tableFIN.Sit7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit8Null()
            Me(Me.tableFIN.Sit8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit9Null()
            Me(Me.tableFIN.Sit9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit10Null()
            Me(Me.tableFIN.Sit10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit11Null()
            Me(Me.tableFIN.Sit11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit12Null()
            Me(Me.tableFIN.Sit12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit13Null()
            Me(Me.tableFIN.Sit13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit14Null()
            Me(Me.tableFIN.Sit14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit15Null()
            Me(Me.tableFIN.Sit15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit16Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit16Null()
            Me(Me.tableFIN.Sit16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit17Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit17Null()
            Me(Me.tableFIN.Sit17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit18Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit18Null()
            Me(Me.tableFIN.Sit18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit19Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit19Null()
            Me(Me.tableFIN.Sit19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit20Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Sit20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit20Null()
            Me(Me.tableFIN.Sit20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos1Null()
            Me(Me.tableFIN.Iznos1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos2Null()
            Me(Me.tableFIN.Iznos2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos3Null()
            Me(Me.tableFIN.Iznos3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos4Null()
            Me(Me.tableFIN.Iznos4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos5Null()
            Me(Me.tableFIN.Iznos5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos6Null()
            Me(Me.tableFIN.Iznos6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos7Null()
            Me(Me.tableFIN.Iznos7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos8Null()
            Me(Me.tableFIN.Iznos8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos9Null()
            Me(Me.tableFIN.Iznos9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos10Null()
            Me(Me.tableFIN.Iznos10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos11Null()
            Me(Me.tableFIN.Iznos11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos12Null()
            Me(Me.tableFIN.Iznos12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos13Null()
            Me(Me.tableFIN.Iznos13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos14Null()
            Me(Me.tableFIN.Iznos14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos15Null()
            Me(Me.tableFIN.Iznos15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos16Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos16Null()
            Me(Me.tableFIN.Iznos16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos17Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos17Null()
            Me(Me.tableFIN.Iznos17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos18Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos18Null()
            Me(Me.tableFIN.Iznos18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos19Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos19Null()
            Me(Me.tableFIN.Iznos19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos20Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Iznos20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos20Null()
            Me(Me.tableFIN.Iznos20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus1Null()
            Me(Me.tableFIN.Status1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus2Null()
            Me(Me.tableFIN.Status2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus3Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus3Null()
            Me(Me.tableFIN.Status3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus4Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus4Null()
            Me(Me.tableFIN.Status4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus5Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus5Null()
            Me(Me.tableFIN.Status5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus6Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus6Null()
            Me(Me.tableFIN.Status6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus7Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus7Null()
            Me(Me.tableFIN.Status7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus8Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus8Null()
            Me(Me.tableFIN.Status8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus9Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus9Null()
            Me(Me.tableFIN.Status9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus10Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus10Null()
            Me(Me.tableFIN.Status10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus11Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus11Null()
            Me(Me.tableFIN.Status11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus12Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus12Null()
            Me(Me.tableFIN.Status12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus13Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus13Null()
            Me(Me.tableFIN.Status13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus14Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus14Null()
            Me(Me.tableFIN.Status14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus15Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus15Null()
            Me(Me.tableFIN.Status15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus16Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus16Null()
            Me(Me.tableFIN.Status16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus17Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus17Null()
            Me(Me.tableFIN.Status17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus18Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus18Null()
            Me(Me.tableFIN.Status18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus19Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus19Null()
            Me(Me.tableFIN.Status19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatus20Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Status20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatus20Null()
            Me(Me.tableFIN.Status20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tableFIN.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tableFIN.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tableFIN.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tableFIN.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tableFIN.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazlikaNull()
            Me(Me.tableFIN.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez1Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRez1Null()
            Me(Me.tableFIN.Rez1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRez2Null() As Boolean
            Return Me.IsNull(Me.tableFIN.Rez2Column)
        End Function
        
    End Class
    
End Class
