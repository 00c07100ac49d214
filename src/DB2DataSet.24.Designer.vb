Option Strict Off
Option Explicit On

Partial Public Class DB2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cijelalistaDataTable
        Inherits Global.System.Data.TypedTableBase(Of cijelalistaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcijelalistaRow() As cijelalistaRow
            Return CType(Me.NewRow,cijelalistaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cijelalistaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cijelalistaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.cijelalistaRowChangedEvent) Is Nothing) Then
                RaiseEvent cijelalistaRowChanged(Me, New cijelalistaRowChangeEvent(CType(e.Row,cijelalistaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.cijelalistaRowChangingEvent) Is Nothing) Then
                RaiseEvent cijelalistaRowChanging(Me, New cijelalistaRowChangeEvent(CType(e.Row,cijelalistaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.cijelalistaRowDeletedEvent) Is Nothing) Then
                RaiseEvent cijelalistaRowDeleted(Me, New cijelalistaRowChangeEvent(CType(e.Row,cijelalistaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.cijelalistaRowDeletingEvent) Is Nothing) Then
                RaiseEvent cijelalistaRowDeleting(Me, New cijelalistaRowChangeEvent(CType(e.Row,cijelalistaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecijelalistaRow(ByVal row As cijelalistaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DB2DataSet = New DB2DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "cijelalistaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DjelatniciRow
        Inherits Global.System.Data.DataRow
        
        Private tableDjelatnici As DjelatniciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDjelatnici = CType(Me.Table,DjelatniciDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDjelatnici.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDjelatnici.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imeiprezime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDjelatnici.ImeiprezimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imeiprezime' in table 'Djelatnici' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDjelatnici.ImeiprezimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImeiprezimeNull() As Boolean
            Return Me.IsNull(Me.tableDjelatnici.ImeiprezimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImeiprezimeNull()
            Me(Me.tableDjelatnici.ImeiprezimeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FINRow
        Inherits Global.System.Data.DataRow
        
        Private tableFIN As FINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFIN = CType(Me.Table,FINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableFIN.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableFIN.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjektID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.ProjektIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjektID' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.ProjektIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Struka() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.StrukaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Struka' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.StrukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naziv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFIN.NazivColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naziv' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.NazivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit10() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit11() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit11' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit12' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit13() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit13' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit14() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit14' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit15() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit15' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit16() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit16' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit17() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit17' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit18() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit18' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit19() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit19' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit20() As String
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Sit20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit20' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Sit20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos1' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos2' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos3' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos4' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos5' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos6' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos7' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos8' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos9' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iznos10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIN.Iznos10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iznos10' in table 'FIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIN.Iznos10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
