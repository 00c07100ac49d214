Namespace DB2DataSetTableAdapters
    
    Partial Public Class FINTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ProjektID As Global.System.Nullable(Of Integer), ByVal Struka As Global.System.Nullable(Of Integer), ByVal Naziv As Global.System.Nullable(Of Integer), ByVal Sit1 As String, ByVal Sit2 As String, ByVal Sit3 As String, ByVal Sit4 As String, ByVal Sit5 As String, ByVal Sit6 As String, ByVal Sit7 As String, ByVal Sit8 As String, ByVal Sit9 As String, ByVal Sit10 As String, ByVal Sit11 As String, ByVal Sit12 As String, ByVal Sit13 As String, ByVal Sit14 As String, ByVal Sit15 As String, ByVal Sit16 As String, ByVal Sit17 As String, ByVal Sit18 As String, ByVal Sit19 As String, ByVal Sit20 As String, ByVal Iznos1 As Global.System.Nullable(Of Decimal), ByVal Iznos2 As Global.System.Nullable(Of Decimal), ByVal Iznos3 As Global.System.Nullable(Of Decimal), ByVal Iznos4 As Global.System.Nullable(Of Decimal), ByVal Iznos5 As Global.System.Nullable(Of Decimal), ByVal Iznos6 As Global.System.Nullable(Of Decimal), ByVal Iznos7 As Global.System.Nullable(Of Decimal), ByVal Iznos8 As Global.System.Nullable(Of Decimal), ByVal Iznos9 As Global.System.Nullable(Of Decimal), ByVal Iznos10 As Global.System.Nullable(Of Decimal), ByVal Iznos11 As Global.System.Nullable(Of Decimal), ByVal Iznos12 As Global.System.Nullable(Of Decimal), ByVal Iznos13 As Global.System.Nullable(Of Decimal), ByVal Iznos14 As Global.System.Nullable(Of Decimal), ByVal Iznos15 As Global.System.Nullable(Of Decimal), ByVal Iznos16 As Global.System.Nullable(Of Decimal), ByVal Iznos17 As Global.System.Nullable(Of Decimal), ByVal Iznos18 As Global.System.Nullable(Of Decimal), ByVal Iznos19 As Global.System.Nullable(Of Decimal), ByVal Iznos20 As Global.System.Nullable(Of Decimal), ByVal Status1 As Global.System.Nullable(Of Integer), ByVal Status2 As Global.System.Nullable(Of Integer), ByVal Status3 As Global.System.Nullable(Of Integer), ByVal Status4 As Global.System.Nullable(Of Integer), ByVal Status5 As Global.System.Nullable(Of Integer), ByVal Status6 As Global.System.Nullable(Of Integer), ByVal Status7 As Global.System.Nullable(Of Integer), ByVal Status8 As Global.System.Nullable(Of Integer), ByVal Status9 As Global.System.Nullable(Of Integer), ByVal Status10 As Global.System.Nullable(Of Integer), ByVal Status11 As Global.System.Nullable(Of Integer), ByVal Status12 As Global.System.Nullable(Of Integer), ByVal Status13 As Global.System.Nullable(Of Integer), ByVal Status14 As Global.System.Nullable(Of Integer), ByVal Status15 As Global.System.Nullable(Of Integer), ByVal Status16 As Global.System.Nullable(Of Integer), ByVal Status17 As Global.System.Nullable(Of Integer), ByVal Status18 As Global.System.Nullable(Of Integer), ByVal Status19 As Global.System.Nullable(Of Integer), ByVal Status20 As Global.System.Nullable(Of Integer), ByVal Ukupnoplaceno As Global.System.Nullable(Of Decimal), ByVal Fakturiranoneplaceno As Global.System.Nullable(Of Decimal), ByVal Razlika As Global.System.Nullable(Of Decimal), ByVal Rez1 As String, ByVal Rez2 As String, ByVal Rez3 As String, ByVal Rez4 As String, ByVal Rez5 As String, ByVal Rez6 As String, ByVal Obav1 As Boolean, ByVal Obav10 As Boolean, ByVal Obav11 As Boolean, ByVal Obav12 As Boolean, ByVal Obav13 As Boolean, ByVal Obav14 As Boolean, ByVal Obav15 As Boolean, ByVal Obav2 As Boolean, ByVal Obav3 As Boolean, ByVal Obav4 As Boolean, ByVal Obav5 As Boolean, ByVal Obav6 As Boolean, ByVal Obav7 As Boolean, ByVal Obav8 As Boolean, ByVal Obav9 As Boolean) As Integer
            If (ProjektID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProjektID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Struka.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Struka.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Naziv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Naziv.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Sit1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Sit1,String)
            End If
            If (Sit2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Sit2,String)
            End If
            If (Sit3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Sit3,String)
            End If
            If (Sit4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Sit4,String)
            End If
            If (Sit5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Sit5,String)
            End If
            If (Sit6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Sit6,String)
            End If
            If (Sit7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Sit7,String)
            End If
            If (Sit8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Sit8,String)
            End If
            If (Sit9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Sit9,String)
            End If
            If (Sit10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Sit10,String)
            End If
            If (Sit11 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Sit11,String)
            End If
            If (Sit12 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Sit12,String)
            End If
            If (Sit13 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Sit13,String)
            End If
            If (Sit14 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Sit14,String)
            End If
            If (Sit15 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Sit15,String)
            End If
            If (Sit16 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Sit16,String)
            End If
            If (Sit17 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Sit17,String)
            End If
            If (Sit18 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Sit18,String)
            End If
            If (Sit19 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Sit19,String)
            End If
            If (Sit20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Sit20,String)
            End If
            If (Iznos1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Iznos1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Iznos2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Iznos2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Iznos3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Iznos3.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Iznos4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Iznos4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Iznos5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Iznos5.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Iznos6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Iznos6.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Iznos7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Iznos7.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Iznos8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Iznos8.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Iznos9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Iznos9.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Iznos10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Iznos10.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Iznos11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Iznos11.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Iznos12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Iznos12.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Iznos13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Iznos13.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Iznos14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Iznos14.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Iznos15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Iznos15.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Iznos16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Iznos16.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Iznos17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Iznos17.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Iznos18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Iznos18.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Iznos19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Iznos19.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Iznos20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Iznos20.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Status1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Status1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Status2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Status2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Status3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Status3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Status4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Status4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Status5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Status5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Status6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Status6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Status7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Status7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Status8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Status8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Status9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Status9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Status10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Status10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Status11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Status11.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Status12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Status12.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Status13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Status13.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Status14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Status14.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Status15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Status15.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Status16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Status16.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Status17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Status17.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Status18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Status18.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Status19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Status19.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Status20.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Status20.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Ukupnoplaceno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Ukupnoplaceno.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Fakturiranoneplaceno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(Fakturiranoneplaceno.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Razlika.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Razlika.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Rez1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Rez1,String)
            End If
            If (Rez2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(Rez2,String)
            End If
            If (Rez3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Rez3,String)
            End If
            If (Rez4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Rez4,String)
            End If
            If (Rez5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Rez5,String)
            End If
            If (Rez6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(Rez6,String)
            End If
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Obav1,Boolean)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Obav10,Boolean)
            Me.Adapter.InsertCommand.Parameters(74).Value = CType(Obav11,Boolean)
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Obav12,Boolean)
            Me.Adapter.InsertCommand.Parameters(76).Value = CType(Obav13,Boolean)
            Me.Adapter.InsertCommand.Parameters(77).Value = CType(Obav14,Boolean)
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Obav15,Boolean)
            Me.Adapter.InsertCommand.Parameters(79).Value = CType(Obav2,Boolean)
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(Obav3,Boolean)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(Obav4,Boolean)
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Obav5,Boolean)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Obav6,Boolean)
            Me.Adapter.InsertCommand.Parameters(84).Value = CType(Obav7,Boolean)
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Obav8,Boolean)
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(Obav9,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
