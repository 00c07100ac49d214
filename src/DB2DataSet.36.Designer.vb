Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class finreportpartnerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos3' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos4' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos5' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos6' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos7' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos8' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos9' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos10' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos11' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos12' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos13' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos14' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Iznos15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos15' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Iznos15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit1() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit1' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit2() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit2' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit3() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit3' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit4() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit4' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit5() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit5' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit6() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit6' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit7() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit7' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit8() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit8' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit9() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit9' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit10() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit10' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit11() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit11' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit12() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit12' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit13() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit13' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit14() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit14' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit15() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Sit15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit15' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Sit15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partneri_Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Partneri_NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partneri_Naziv' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Partneri_NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partneri_1_Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Partneri_1_NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Partneri_1_Naziv' in table 'finreportpartner' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Partneri_1_NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_Status' in table 'finreportpartner' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_1_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_1_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_1_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_1_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_2_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_2_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_2_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_2_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_3_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_3_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_3_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_3_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_4_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_4_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_4_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_4_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_5_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_5_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_5_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_5_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_6_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_6_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_6_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_6_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_7_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_7_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_7_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_7_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_8_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_8_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_8_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_8_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_9_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_9_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_9_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_9_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_10_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_10_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_10_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_10_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_11_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_11_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_11_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_11_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_12_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_12_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_12_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_12_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_13_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_13_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_13_Status' in table 'finreportpartner' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_13_StatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
