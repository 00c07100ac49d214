Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos16' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos17' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos18' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos19' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos20' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status16' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status17' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status18' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status19' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Status20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status20' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Status20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rez6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Rez6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rez6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Rez6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obav9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Obav9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obav9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Obav9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
