' Exposes each cell of an opcireport data row as a typed property, so callers read and write
' values as String, Integer or Decimal instead of indexing an untyped DataRow. Every getter finds
' its DataColumn through the row's tableopcireport reference and converts the stored object with
' CType. It turns the InvalidCastException that a DBNull cell produces into a
' StrongTypingException naming the column. Every setter writes straight into the same cell and
' leaves coercion and validation to the DataColumn. For the ID, Brojprojekta and Investitor
' columns, paired Is...Null and Set...Null members test for and store DBNull, so callers can
' handle empty cells without calling a throwing getter.
Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class opcireportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Podloga4 through Podloga30 repeat one String accessor over consecutive columns, with no
        ''' shared helper, so a change to conversion or null handling must be made in each copy.
        ''' DebuggerNonUserCode marks the accessor as non-user code. With Just My Code enabled,
        ''' stepping passes over it and a thrown exception surfaces at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga4() As String
            Get
                ' Only InvalidCastException is caught. Anything else raised while reading the
                ' cell, including by the row indexer, passes through the getter unchanged.
                Try 
                    ' Indexing by the DataColumn object avoids a lookup by name and yields the
                    ' cell's default version as Object. Trace: a cell holding "A" returns "A". A
                    ' cell holding DBNull.Value makes CType to String throw InvalidCastException,
                    ' which the Catch below converts.
                    Return CType(Me(Me.tableopcireport.Podloga4Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The original exception is kept as InnerException, so callers need to catch
                    ' only StrongTypingException while the conversion detail stays available. The
                    ' message names both the column and the table, so the failing field can be
                    ' identified from the message alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga4' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter converts nothing itself. The indexer passes the value to the column,
                ' which coerces it to its DataType or throws. It also raises ColumnChanging and
                ' ColumnChanged on the table and moves an attached Unchanged row to Modified.
                Me(Me.tableopcireport.Podloga4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that expects empty Podloga5 cells can guard the read with the row's IsNull on
        ''' that column. This is the same test the Is...Null functions at the end of the class
        ''' perform for their columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga5() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga5' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an empty string stores an empty string, not DBNull. This String-typed
                ' setter cannot carry DBNull, so clearing the cell takes a DBNull assignment
                ' through the indexer, as the Set...Null subs below do.
                Me(Me.tableopcireport.Podloga5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga6() As String
            Get
                Try 
                    ' While BeginEdit is open on the row, the indexer's default version is
                    ' Proposed. This read therefore returns a value just written by the setter
                    ' even though it is not yet committed.
                    Return CType(Me(Me.tableopcireport.Podloga6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga6' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Between BeginEdit and EndEdit, several setter calls are grouped. Column events
                ' still fire for each assignment, but row-level validation and RowChanged wait for
                ' EndEdit, and CancelEdit discards all of the writes.
                Me(Me.tableopcireport.Podloga6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga7() As String
            Get
                Try 
                    ' CType to String accepts non-string contents under Visual Basic conversion
                    ' rules, so a boxed Integer 12 comes back as "12" rather than failing. Only
                    ' contents with no String conversion, DBNull among them, reach the Catch.
                    Return CType(Me(Me.tableopcireport.Podloga7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga7' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the value that is already stored still goes through the column and its
                ' events, and can still move an Unchanged row to Modified.
                Me(Me.tableopcireport.Podloga7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga8() As String
            Get
                Try 
                    ' If the row has been deleted, the indexer throws
                    ' DeletedRowInaccessibleException. That is not an InvalidCastException, so it
                    ' leaves this getter untranslated.
                    Return CType(Me(Me.tableopcireport.Podloga8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga8' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga9() As String
            Get
                Try 
                    ' StrongTypingException derives from DataException, so a handler that already
                    ' catches DataException around row access also receives the failures raised
                    ' here.
                    Return CType(Me(Me.tableopcireport.Podloga9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga9' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column sets MaxLength, the column refuses a longer string with an
                ' ArgumentException and the cell keeps its previous value.
                Me(Me.tableopcireport.Podloga9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga10() As String
            Get
                Try 
                    ' The getter reads the default version. To compare against the value as it was
                    ' before edits, index the row with this column and DataRowVersion.Original
                    ' instead of using the property.
                    Return CType(Me(Me.tableopcireport.Podloga10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga10' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' After this assignment, RejectChanges on the row restores the earlier value, and
                ' AcceptChanges makes the new value the original. Until one of them runs, the row
                ' keeps both versions.
                Me(Me.tableopcireport.Podloga10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga11() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga11' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga12() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga12' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga13() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga13' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga14() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga14' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga15() As String
            Get
                Try 
                    ' Worked case: a cell holding "X1" on an Unchanged row returns "X1". Setting
                    ' "X2" leaves Original "X1" and Current "X2" and marks the row Modified, and
                    ' the getter then returns "X2".
                    Return CType(Me(Me.tableopcireport.Podloga15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga15' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga16() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga16' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga17() As String
            Get
                Try 
                    ' Reading this property does not change RowState. Only assignments through a
                    ' setter or the indexer do.
                    Return CType(Me(Me.tableopcireport.Podloga17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga17' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga18() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga18' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga19() As String
            Get
                Try 
                    ' Errors raised by column validation in the setter are not wrapped in
                    ' StrongTypingException. Only the getters translate exceptions, so writers
                    ' must handle ArgumentException and similar directly.
                    Return CType(Me(Me.tableopcireport.Podloga19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga19' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga20() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga20' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga21() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga21' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler on the table can replace the proposed value, so the
                ' value read back afterwards may differ from the one assigned here.
                Me(Me.tableopcireport.Podloga21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga22() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga22' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga23() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga23' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga24() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga24' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga25() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga25' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga26() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga26' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga27() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga27' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga28() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga28' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga29() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.Podloga29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga29' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Podloga30() As String
            Get
                Try 
                    ' Podloga30 closes the run of String accessors. The properties after it
                    ' convert to Integer or Decimal. The same DBNull rule applies to them, but a
                    ' stored value of another type may also be converted numerically.
                    Return CType(Me(Me.tableopcireport.Podloga30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Podloga30' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Podloga30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tipobjekta() As Integer
            Get
                Try 
                    ' A boxed Integer is unboxed directly. Other contents follow Visual Basic
                    ' conversion: a Double 2.5 comes back as 2 under round-half-to-even, and a
                    ' non-numeric string raises InvalidCastException, which the Catch reports.
                    Return CType(Me(Me.tableopcireport.TipobjektaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipobjekta' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.TipobjektaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Period() As Integer
            Get
                Try 
                    ' Integer has no empty state distinct from a stored 0, so a DBNull Period
                    ' surfaces as StrongTypingException rather than as a default value. Test the
                    ' cell with IsNull first when it may be empty.
                    Return CType(Me(Me.tableopcireport.PeriodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Period' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.ZOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZOP' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.ZOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojugovora() As String
            Get
                Try 
                    ' Brojugovora is read as a String, so a stored value with leading zeros, such
                    ' as "007", comes back intact rather than being reduced to a number.
                    Return CType(Me(Me.tableopcireport.BrojugovoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojugovora' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.BrojugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Statusugovora() As Integer
            Get
                Try 
                    ' The accessor returns the raw Integer. It neither maps codes to meanings nor
                    ' checks a range, so any value the column accepted comes back as it is.
                    Return CType(Me(Me.tableopcireport.StatusugovoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Statusugovora' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.StatusugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idejniugovor() As Decimal
            Get
                Try 
                    ' CType to Decimal keeps decimal digits exactly. A stored 1234.50 returns
                    ' 1234.50, without the binary rounding a Double would introduce.
                    Return CType(Me(Me.tableopcireport.IdejniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idejniugovor' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.IdejniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Glavniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.GlavniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Glavniugovor' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.GlavniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Izvedbeniugovor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.IzvedbeniugovorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Izvedbeniugovor' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.IzvedbeniugovorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostugovora() As Decimal
            Get
                Try 
                    ' Idejniugovor, Glavniugovor, Izvedbeniugovor and Vrijednostugovora are read
                    ' and written as separate cells. None of these accessors sums or cross-checks
                    ' them, so a caller that changes one amount must update any related amount
                    ' itself.
                    Return CType(Me(Me.tableopcireport.VrijednostugovoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostugovora' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.VrijednostugovoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brojponude() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.BrojponudeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brojponude' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.BrojponudeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenagradnje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.CijenagradnjeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenagradnje' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.CijenagradnjeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Povrsina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.PovrsinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Povrsina' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.PovrsinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vrijednostinvesticije() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.VrijednostinvesticijeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vrijednostinvesticije' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.VrijednostinvesticijeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postotak() As Decimal
            Get
                Try 
                    ' The getter returns whatever scale is stored. Whether 0.25 or 25 represents a
                    ' quarter is not decided in this accessor.
                    Return CType(Me(Me.tableopcireport.PostotakColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postotak' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.PostotakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cijenapom2() As Decimal
            Get
                Try 
                    ' The accessor reads and writes only its own cell. It computes nothing from
                    ' other columns such as Cijenagradnje or Povrsina, even when the caller treats
                    ' them as related.
                    Return CType(Me(Me.tableopcireport.Cijenapom2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cijenapom2' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.Cijenapom2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Opis() As String
            Get
                Try 
                    Return CType(Me(Me.tableopcireport.OpisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opis' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.OpisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Isplativost() As Decimal
            Get
                Try 
                    ' Isplativost follows the other Decimal cells: DBNull becomes
                    ' StrongTypingException, and a stored numeric of another type, such as a
                    ' Double, is converted to Decimal by Visual Basic rules.
                    Return CType(Me(Me.tableopcireport.IsplativostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Isplativost' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.IsplativostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As String
            Get
                Try 
                    ' Naziv is the last typed accessor. The remaining members deal only with
                    ' DBNull for the ID, Brojprojekta and Investitor columns.
                    Return CType(Me(Me.tableopcireport.NazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'opcireport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableopcireport.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            ' IsNull tests the cell's default version for DBNull without converting it, so it does
            ' not raise the StrongTypingException the typed getters throw. Call it first when a
            ' column may be empty.
            Return Me.IsNull(Me.tableopcireport.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            ' Convert.DBNull is the same value as DBNull.Value, and storing it empties the cell.
            ' Outside an edit, a column with AllowDBNull set to False rejects it with
            ' NoNullAllowedException and keeps the old value.
            Me(Me.tableopcireport.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojprojektaNull() As Boolean
            ' Trace: with Brojprojekta holding DBNull this returns True. After any non-null
            ' assignment to the cell it returns False.
            Return Me.IsNull(Me.tableopcireport.BrojprojektaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojprojektaNull()
            ' Like the typed setters, this goes through the indexer. It therefore raises the
            ' column events and moves an attached Unchanged row to Modified, so the cleared value
            ' is tracked as an edit.
            Me(Me.tableopcireport.BrojprojektaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvestitorNull() As Boolean
            ' The test uses the DataColumn reference held by tableopcireport rather than a name
            ' string, so renaming the column's ColumnName does not affect it.
            Return Me.IsNull(Me.tableopcireport.InvestitorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvestitorNull()
            ' Clearing Investitor can be reversed with RejectChanges until AcceptChanges runs.
            ' After AcceptChanges, the DBNull becomes the row's original value.
            Me(Me.tableopcireport.InvestitorColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
