Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class reportfinancijeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos2' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos3' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ukupnoplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.UkupnoplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ukupnoplaceno' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.UkupnoplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fakturiranoneplaceno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.FakturiranoneplacenoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fakturiranoneplaceno' in table 'reportfinancije' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.FakturiranoneplacenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Razlika() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.RazlikaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razlika' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.RazlikaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos4' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos5' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos6' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos7' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos8' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos9' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos10' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos11' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos12' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos13' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos14' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos15' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos16' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos17' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos18' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos19' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablereportfinancije.Iznos20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos20' in table 'reportfinancije' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablereportfinancije.Iznos20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablereportfinancije.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tablereportfinancije.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos1Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos1Null()
            Me(Me.tablereportfinancije.Iznos1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos2Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos2Null()
            Me(Me.tablereportfinancije.Iznos2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos3Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos3Null()
            Me(Me.tablereportfinancije.Iznos3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tablereportfinancije.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tablereportfinancije.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazlikaNull()
            Me(Me.tablereportfinancije.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos4Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos4Null()
            Me(Me.tablereportfinancije.Iznos4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos5Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos5Null()
            Me(Me.tablereportfinancije.Iznos5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos6Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos6Null()
            Me(Me.tablereportfinancije.Iznos6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos7Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos7Null()
            Me(Me.tablereportfinancije.Iznos7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos8Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos8Null()
            Me(Me.tablereportfinancije.Iznos8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos9Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos9Null()
            Me(Me.tablereportfinancije.Iznos9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos10Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos10Null()
            Me(Me.tablereportfinancije.Iznos10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos11Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos11Null()
            Me(Me.tablereportfinancije.Iznos11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos12Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos12Null()
            Me(Me.tablereportfinancije.Iznos12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos13Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos13Null()
            Me(Me.tablereportfinancije.Iznos13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos14Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos14Null()
            Me(Me.tablereportfinancije.Iznos14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos15Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos15Null()
            Me(Me.tablereportfinancije.Iznos15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos16Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos16Null()
            Me(Me.tablereportfinancije.Iznos16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos17Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos17Null()
            Me(Me.tablereportfinancije.Iznos17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos18Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos18Null()
            Me(Me.tablereportfinancije.Iznos18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos19Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos19Null()
            Me(Me.tablereportfinancije.Iznos19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos20Null() As Boolean
            Return Me.IsNull(Me.tablereportfinancije.Iznos20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos20Null()
            Me(Me.tablereportfinancije.Iznos20Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class opcireportRow
        Inherits Global.System.Data.DataRow
        
        Private tableopcireport As opcireportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableopcireport = CType(Me.Table,opcireportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Investitor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.InvestitorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Investitor' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.InvestitorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaprojekta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.VrstaprojektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaprojekta' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.VrstaprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.PodlogaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.PodlogaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga2() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga2' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga3() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga3' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
