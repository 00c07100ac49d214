Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class finreportpartnerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusifinancija_14_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablefinreportpartner.Statusifinancija_14_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusifinancija_14_Status' in table 'finreportpartner' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefinreportpartner.Statusifinancija_14_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tablefinreportpartner.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjektIDNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.ProjektIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjektIDNull()
            Me(Me.tablefinreportpartner.ProjektIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusugovoraNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.StatusugovoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusugovoraNull()
            Me(Me.tablefinreportpartner.StatusugovoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUkupnoplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.UkupnoplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUkupnoplacenoNull()
            Me(Me.tablefinreportpartner.UkupnoplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFakturiranoneplacenoNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.FakturiranoneplacenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFakturiranoneplacenoNull()
            Me(Me.tablefinreportpartner.FakturiranoneplacenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRazlikaNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.RazlikaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRazlikaNull()
            Me(Me.tablefinreportpartner.RazlikaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos1Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos1Null()
            Me(Me.tablefinreportpartner.Iznos1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos2Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos2Null()
            Me(Me.tablefinreportpartner.Iznos2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos3Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos3Null()
            Me(Me.tablefinreportpartner.Iznos3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos4Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos4Null()
            Me(Me.tablefinreportpartner.Iznos4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos5Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos5Null()
            Me(Me.tablefinreportpartner.Iznos5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos6Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos6Null()
            Me(Me.tablefinreportpartner.Iznos6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos7Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos7Null()
            Me(Me.tablefinreportpartner.Iznos7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos8Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos8Null()
            Me(Me.tablefinreportpartner.Iznos8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos9Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos9Null()
            Me(Me.tablefinreportpartner.Iznos9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos10Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos10Null()
            Me(Me.tablefinreportpartner.Iznos10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos11Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos11Null()
            Me(Me.tablefinreportpartner.Iznos11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos12Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos12Null()
            Me(Me.tablefinreportpartner.Iznos12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos13Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos13Null()
            Me(Me.tablefinreportpartner.Iznos13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos14Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos14Null()
            Me(Me.tablefinreportpartner.Iznos14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIznos15Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Iznos15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIznos15Null()
            Me(Me.tablefinreportpartner.Iznos15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit1Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit1Null()
            Me(Me.tablefinreportpartner.Sit1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit2Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit2Null()
            Me(Me.tablefinreportpartner.Sit2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit3Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit3Null()
            Me(Me.tablefinreportpartner.Sit3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit4Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit4Null()
            Me(Me.tablefinreportpartner.Sit4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit5Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit5Null()
            Me(Me.tablefinreportpartner.Sit5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit6Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit6Null()
            Me(Me.tablefinreportpartner.Sit6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit7Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit7Null()
            Me(Me.tablefinreportpartner.Sit7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit8Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit8Null()
            Me(Me.tablefinreportpartner.Sit8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit9Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit9Null()
            Me(Me.tablefinreportpartner.Sit9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit10Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit10Null()
            Me(Me.tablefinreportpartner.Sit10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit11Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit11Null()
            Me(Me.tablefinreportpartner.Sit11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit12Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit12Null()
            Me(Me.tablefinreportpartner.Sit12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit13Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit13Null()
            Me(Me.tablefinreportpartner.Sit13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit14Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit14Null()
            Me(Me.tablefinreportpartner.Sit14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSit15Null() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Sit15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSit15Null()
            Me(Me.tablefinreportpartner.Sit15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartneri_NazivNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Partneri_NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartneri_NazivNull()
            Me(Me.tablefinreportpartner.Partneri_NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartneri_1_NazivNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Partneri_1_NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartneri_1_NazivNull()
            Me(Me.tablefinreportpartner.Partneri_1_NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_1_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_1_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_1_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_1_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_2_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_2_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_2_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_2_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_3_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_3_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_3_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_3_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_4_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_4_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_4_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_4_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_5_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_5_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_5_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_5_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_6_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_6_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_6_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_6_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_7_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_7_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_7_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_7_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_8_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_8_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_8_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_8_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_9_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_9_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_9_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_9_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_10_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_10_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_10_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_10_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_11_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_11_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_11_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_11_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_12_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_12_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_12_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_12_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_13_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_13_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_13_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_13_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusifinancija_14_StatusNull() As Boolean
            Return Me.IsNull(Me.tablefinreportpartner.Statusifinancija_14_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusifinancija_14_StatusNull()
            Me(Me.tablefinreportpartner.Statusifinancija_14_StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class listaprojekataRow
        Inherits Global.System.Data.DataRow
        
        Private tablelistaprojekata As listaprojekataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablelistaprojekata = CType(Me.Table,listaprojekataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojprojekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.BrojprojektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojprojekta' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.BrojprojektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrstaobjekta() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.VrstaobjektaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrstaobjekta' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.VrstaobjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojugovora() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.BrojugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZOP() As String
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.ZOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOP' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.ZOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Povrsina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablelistaprojekata.PovrsinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Povrsina' in table 'listaprojekata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablelistaprojekata.PovrsinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            Me(Me.tablelistaprojekata.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNazivNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.NazivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNazivNull()
            Me(Me.tablelistaprojekata.NazivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVrstaobjektaNull() As Boolean
            Return Me.IsNull(Me.tablelistaprojekata.VrstaobjektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVrstaobjektaNull()
            Me(Me.tablelistaprojekata.VrstaobjektaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
