Namespace DB2DataSetTableAdapters
    
    Partial Public Class FINTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ProjektID As Global.System.Nullable(Of Integer), ByVal Struka As Global.System.Nullable(Of Integer), ByVal Naziv As Global.System.Nullable(Of Integer), ByVal Sit1 As String, ByVal Sit2 As String, ByVal Sit3 As String, ByVal Sit4 As String, ByVal Sit5 As String, ByVal Sit6 As String, ByVal Sit7 As String, ByVal Sit8 As String, ByVal Sit9 As String, ByVal Sit10 As String, ByVal Sit11 As String, ByVal Sit12 As String, ByVal Sit13 As String, ByVal Sit14 As String, ByVal Sit15 As String, ByVal Sit16 As String, ByVal Sit17 As String, ByVal Sit18 As String, ByVal Sit19 As String, ByVal Sit20 As String, ByVal Iznos1 As Global.System.Nullable(Of Decimal), ByVal Iznos2 As Global.System.Nullable(Of Decimal), ByVal Iznos3 As Global.System.Nullable(Of Decimal), _
                    ByVal Iznos4 As Global.System.Nullable(Of Decimal), ByVal Iznos5 As Global.System.Nullable(Of Decimal), ByVal Iznos6 As Global.System.Nullable(Of Decimal), ByVal Iznos7 As Global.System.Nullable(Of Decimal), ByVal Iznos8 As Global.System.Nullable(Of Decimal), ByVal Iznos9 As Global.System.Nullable(Of Decimal), ByVal Iznos10 As Global.System.Nullable(Of Decimal), ByVal Iznos11 As Global.System.Nullable(Of Decimal), ByVal Iznos12 As Global.System.Nullable(Of Decimal), ByVal Iznos13 As Global.System.Nullable(Of Decimal), ByVal Iznos14 As Global.System.Nullable(Of Decimal), ByVal Iznos15 As Global.System.Nullable(Of Decimal), ByVal Iznos16 As Global.System.Nullable(Of Decimal), ByVal Iznos17 As Global.System.Nullable(Of Decimal), ByVal Iznos18 As Global.System.Nullable(Of Decimal), _
                    ByVal Iznos19 As Global.System.Nullable(Of Decimal), ByVal Iznos20 As Global.System.Nullable(Of Decimal), ByVal Status1 As Global.System.Nullable(Of Integer), ByVal Status2 As Global.System.Nullable(Of Integer), ByVal Status3 As Global.System.Nullable(Of Integer), ByVal Status4 As Global.System.Nullable(Of Integer), ByVal Status5 As Global.System.Nullable(Of Integer), ByVal Status6 As Global.System.Nullable(Of Integer), ByVal Status7 As Global.System.Nullable(Of Integer), ByVal Status8 As Global.System.Nullable(Of Integer), ByVal Status9 As Global.System.Nullable(Of Integer), ByVal Status10 As Global.System.Nullable(Of Integer), ByVal Status11 As Global.System.Nullable(Of Integer), ByVal Status12 As Global.System.Nullable(Of Integer), ByVal Status13 As Global.System.Nullable(Of Integer), ByVal Status14 As Global.System.Nullable(Of Integer), ByVal Status15 As Global.System.Nullable(Of Integer), ByVal Status16 As Global.System.Nullable(Of Integer), _
                    ByVal Status17 As Global.System.Nullable(Of Integer), ByVal Status18 As Global.System.Nullable(Of Integer), ByVal Status19 As Global.System.Nullable(Of Integer), ByVal Status20 As Global.System.Nullable(Of Integer), ByVal Ukupnoplaceno As Global.System.Nullable(Of Decimal), ByVal Fakturiranoneplaceno As Global.System.Nullable(Of Decimal), ByVal Razlika As Global.System.Nullable(Of Decimal), ByVal Rez1 As String, ByVal Rez2 As String, ByVal Rez3 As String, ByVal Rez4 As String, ByVal Rez5 As String, ByVal Rez6 As String, ByVal Obav1 As Boolean, ByVal Obav10 As Boolean, ByVal Obav11 As Boolean, ByVal Obav12 As Boolean, ByVal Obav13 As Boolean, ByVal Obav14 As Boolean, ByVal Obav15 As Boolean, ByVal Obav2 As Boolean, ByVal Obav3 As Boolean, ByVal Obav4 As Boolean, ByVal Obav5 As Boolean, ByVal Obav6 As Boolean, ByVal Obav7 As Boolean, _
                    ByVal Obav8 As Boolean, ByVal Obav9 As Boolean, ByVal Original_ID As Integer, ByVal Original_ProjektID As Global.System.Nullable(Of Integer), ByVal Original_Struka As Global.System.Nullable(Of Integer), ByVal Original_Naziv As Global.System.Nullable(Of Integer), ByVal Original_Sit1 As String, ByVal Original_Sit2 As String, ByVal Original_Sit3 As String, ByVal Original_Sit4 As String, ByVal Original_Sit5 As String, ByVal Original_Sit6 As String, ByVal Original_Sit7 As String, ByVal Original_Sit8 As String, ByVal Original_Sit9 As String, ByVal Original_Sit10 As String, ByVal Original_Sit11 As String, ByVal Original_Sit12 As String, ByVal Original_Sit13 As String, ByVal Original_Sit14 As String, ByVal Original_Sit15 As String, ByVal Original_Sit16 As String, ByVal Original_Sit17 As String, ByVal Original_Sit18 As String, ByVal Original_Sit19 As String, ByVal Original_Sit20 As String, _
                    ByVal Original_Iznos1 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos2 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos3 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos4 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos5 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos6 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos7 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos8 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos9 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos10 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos11 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos12 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos13 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos14 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos15 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos16 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos17 As Global.System.Nullable(Of Decimal), _
                    ByVal Original_Iznos18 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos19 As Global.System.Nullable(Of Decimal), ByVal Original_Iznos20 As Global.System.Nullable(Of Decimal), ByVal Original_Status1 As Global.System.Nullable(Of Integer), ByVal Original_Status2 As Global.System.Nullable(Of Integer), ByVal Original_Status3 As Global.System.Nullable(Of Integer), ByVal Original_Status4 As Global.System.Nullable(Of Integer), ByVal Original_Status5 As Global.System.Nullable(Of Integer), ByVal Original_Status6 As Global.System.Nullable(Of Integer), ByVal Original_Status7 As Global.System.Nullable(Of Integer), ByVal Original_Status8 As Global.System.Nullable(Of Integer), ByVal Original_Status9 As Global.System.Nullable(Of Integer), ByVal Original_Status10 As Global.System.Nullable(Of Integer), ByVal Original_Status11 As Global.System.Nullable(Of Integer), ByVal Original_Status12 As Global.System.Nullable(Of Integer), ByVal Original_Status13 As Global.System.Nullable(Of Integer), ByVal Original_Status14 As Global.System.Nullable(Of Integer), _
                    ByVal Original_Status15 As Global.System.Nullable(Of Integer), ByVal Original_Status16 As Global.System.Nullable(Of Integer), ByVal Original_Status17 As Global.System.Nullable(Of Integer), ByVal Original_Status18 As Global.System.Nullable(Of Integer), ByVal Original_Status19 As Global.System.Nullable(Of Integer), ByVal Original_Status20 As Global.System.Nullable(Of Integer), ByVal Original_Ukupnoplaceno As Global.System.Nullable(Of Decimal), ByVal Original_Fakturiranoneplaceno As Global.System.Nullable(Of Decimal), ByVal Original_Razlika As Global.System.Nullable(Of Decimal), ByVal Original_Rez1 As String, ByVal Original_Rez2 As String, ByVal Original_Rez3 As String, ByVal Original_Rez4 As String, ByVal Original_Rez5 As String, ByVal Original_Rez6 As String, ByVal Original_Obav1 As Boolean, ByVal Original_Obav10 As Boolean, ByVal Original_Obav11 As Boolean, ByVal Original_Obav12 As Boolean, ByVal Original_Obav13 As Boolean, ByVal Original_Obav14 As Boolean, ByVal Original_Obav15 As Boolean, ByVal Original_Obav2 As Boolean, ByVal Original_Obav3 As Boolean, ByVal Original_Obav4 As Boolean, _
                    ByVal Original_Obav5 As Boolean, ByVal Original_Obav6 As Boolean, ByVal Original_Obav7 As Boolean, ByVal Original_Obav8 As Boolean, ByVal Original_Obav9 As Boolean) As Integer
            If (ProjektID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProjektID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Struka.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Struka.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Naziv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Naziv.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Sit1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Sit1,String)
            End If
            If (Sit2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Sit2,String)
            End If
            If (Sit3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Sit3,String)
            End If
            If (Sit4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Sit4,String)
            End If
            If (Sit5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Sit5,String)
            End If
            If (Sit6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Sit6,String)
            End If
            If (Sit7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Sit7,String)
            End If
            If (Sit8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Sit8,String)
            End If
            If (Sit9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Sit9,String)
            End If
            If (Sit10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Sit10,String)
            End If
            If (Sit11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Sit11,String)
            End If
            If (Sit12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Sit12,String)
            End If
            If (Sit13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Sit13,String)
            End If
            If (Sit14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Sit14,String)
            End If
            If (Sit15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Sit15,String)
            End If
            If (Sit16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Sit16,String)
            End If
            If (Sit17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Sit17,String)
            End If
            If (Sit18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Sit18,String)
            End If
            If (Sit19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Sit19,String)
            End If
            If (Sit20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Sit20,String)
            End If
            If (Iznos1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Iznos1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Iznos2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Iznos2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Iznos3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Iznos3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Iznos4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Iznos4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Iznos5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Iznos5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Iznos6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Iznos6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Iznos7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Iznos7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Iznos8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Iznos8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Iznos9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Iznos9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Iznos10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Iznos10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Iznos11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Iznos11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Iznos12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Iznos12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Iznos13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Iznos13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Iznos14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Iznos14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Iznos15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Iznos15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Iznos16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Iznos16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Iznos17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Iznos17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Iznos18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Iznos18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Iznos19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Iznos19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Iznos20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Iznos20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Status1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Status1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Status2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Status2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Status3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Status3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Status4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Status4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Status5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Status5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Status6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Status6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Status7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Status7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Status8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Status8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Status9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Status9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Status10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Status10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Status11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Status11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Status12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Status12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Status13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Status13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Status14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Status14.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Status15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Status15.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Status16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Status16.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Status17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Status17.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Status18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Status18.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Status19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Status19.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Status20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Status20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Ukupnoplaceno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Ukupnoplaceno.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Fakturiranoneplaceno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Fakturiranoneplaceno.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Razlika.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Razlika.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Rez1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Rez1,String)
            End If
            If (Rez2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Rez2,String)
            End If
            If (Rez3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Rez3,String)
            End If
            If (Rez4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Rez4,String)
            End If
            If (Rez5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Rez5,String)
            End If
            If (Rez6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Rez6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Obav1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Obav10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Obav11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Obav12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Obav13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Obav14,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Obav15,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Obav2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Obav3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Obav4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Obav5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Obav6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Obav7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Obav8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Obav9,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_ID,Integer)
            If (Original_ProjektID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_ProjektID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_Struka.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Struka.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_Naziv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Naziv.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_Sit1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Sit1,String)
            End If
            If (Original_Sit2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Sit2,String)
            End If
            If (Original_Sit3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Sit3,String)
            End If
            If (Original_Sit4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Sit4,String)
            End If
            If (Original_Sit5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Sit5,String)
            End If
            If (Original_Sit6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Sit6,String)
            End If
            If (Original_Sit7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Sit7,String)
            End If
            If (Original_Sit8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Sit8,String)
            End If
            If (Original_Sit9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Sit9,String)
            End If
            If (Original_Sit10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Sit10,String)
            End If
            If (Original_Sit11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Sit11,String)
            End If
            If (Original_Sit12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Sit12,String)
            End If
            If (Original_Sit13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Sit13,String)
            End If
            If (Original_Sit14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Sit14,String)
            End If
            If (Original_Sit15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Sit15,String)
            End If
            If (Original_Sit16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Sit16,String)
            End If
            If (Original_Sit17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Sit17,String)
            End If
            If (Original_Sit18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Sit18,String)
            End If
            If (Original_Sit19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Sit19,String)
            End If
            If (Original_Sit20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Sit20,String)
            End If
            If (Original_Iznos1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Iznos1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Iznos2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Iznos3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Iznos4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Iznos5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Iznos6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Iznos7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Iznos8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Iznos9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Iznos10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Iznos11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Iznos12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Iznos13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Iznos14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Iznos15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Iznos16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Iznos17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Iznos18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Iznos19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_Iznos20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Iznos20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_Status1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Status1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_Status2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Status2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_Status3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Status3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_Status4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Status4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_Status5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_Status5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_Status6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_Status6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_Status7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_Status7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_Status8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_Status8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_Status9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_Status9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_Status10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_Status10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_Status11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Status11.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_Status12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_Status12.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_Status13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_Status13.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_Status14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Status14.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_Status15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Status15.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_Status16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Status16.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_Status17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Status17.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_Status18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Status18.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_Status19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Status19.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_Status20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_Status20.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_Ukupnoplaceno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_Ukupnoplaceno.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_Fakturiranoneplaceno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_Fakturiranoneplaceno.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_Razlika.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_Razlika.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_Rez1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_Rez1,String)
            End If
            If (Original_Rez2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_Rez2,String)
            End If
            If (Original_Rez3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_Rez3,String)
            End If
            If (Original_Rez4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_Rez4,String)
            End If
            If (Original_Rez5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_Rez5,String)
            End If
            If (Original_Rez6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_Rez6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_Obav1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_Obav10,Boolean)
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_Obav11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Obav12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_Obav13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_Obav14,Boolean)
            Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Obav15,Boolean)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Obav2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_Obav3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_Obav4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_Obav5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_Obav6,Boolean)
            Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_Obav7,Boolean)
            Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_Obav8,Boolean)
            Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_Obav9,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
