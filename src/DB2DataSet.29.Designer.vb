Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrimljenepodlogeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga4' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga5' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga6' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga7' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga8' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga9' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga10' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga11() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga11' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga12() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga12' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga13() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga13' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga14() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga14' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga15() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga15' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga16() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga16' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga17() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga17' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga18() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga18' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga19() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga19' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga20() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga20' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga21() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga21' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga22() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga22' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga23() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga23' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga24() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga24' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga25() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga25' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga26() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga26' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga27() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga27' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga28() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga28' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga29() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga29' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga30() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrimljenepodloge.Podloga30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga30' in table 'Primljenepodloge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrimljenepodloge.Podloga30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OsnovnipodaciRow() As OsnovnipodaciRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Osnovnipodaci_Primljenepodloge")),OsnovnipodaciRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Osnovnipodaci_Primljenepodloge"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tablePrimljenepodloge.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodlogaNull() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.PodlogaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodlogaNull()
            Me(Me.tablePrimljenepodloge.PodlogaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga2Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga2Null()
            Me(Me.tablePrimljenepodloge.Podloga2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga3Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga3Null()
            Me(Me.tablePrimljenepodloge.Podloga3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga4Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga4Null()
            Me(Me.tablePrimljenepodloge.Podloga4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga5Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga5Null()
            Me(Me.tablePrimljenepodloge.Podloga5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga6Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga6Null()
            Me(Me.tablePrimljenepodloge.Podloga6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga7Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga7Null()
            Me(Me.tablePrimljenepodloge.Podloga7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga8Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga8Null()
            Me(Me.tablePrimljenepodloge.Podloga8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga9Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga9Null()
            Me(Me.tablePrimljenepodloge.Podloga9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga10Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga10Null()
            Me(Me.tablePrimljenepodloge.Podloga10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga11Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga11Null()
            Me(Me.tablePrimljenepodloge.Podloga11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga12Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga12Null()
            Me(Me.tablePrimljenepodloge.Podloga12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga13Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga13Null()
            Me(Me.tablePrimljenepodloge.Podloga13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga14Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga14Null()
            Me(Me.tablePrimljenepodloge.Podloga14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga15Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga15Null()
            Me(Me.tablePrimljenepodloge.Podloga15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga16Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga16Null()
            Me(Me.tablePrimljenepodloge.Podloga16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga17Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga17Null()
            Me(Me.tablePrimljenepodloge.Podloga17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga18Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga18Null()
            Me(Me.tablePrimljenepodloge.Podloga18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga19Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga19Null()
            Me(Me.tablePrimljenepodloge.Podloga19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga20Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga20Null()
            Me(Me.tablePrimljenepodloge.Podloga20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga21Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga21Null()
            Me(Me.tablePrimljenepodloge.Podloga21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga22Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga22Null()
            Me(Me.tablePrimljenepodloge.Podloga22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga23Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga23Null()
            Me(Me.tablePrimljenepodloge.Podloga23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga24Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga24Null()
            Me(Me.tablePrimljenepodloge.Podloga24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga25Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga25Null()
            Me(Me.tablePrimljenepodloge.Podloga25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga26Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPodloga26Null()
            Me(Me.tablePrimljenepodloge.Podloga26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPodloga27Null() As Boolean
            Return Me.IsNull(Me.tablePrimljenepodloge.Podloga27Column)
        End Function
        
    End Class
    
End Class
