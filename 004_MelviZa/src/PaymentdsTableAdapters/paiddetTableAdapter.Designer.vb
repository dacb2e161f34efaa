Option Strict Off
Option Explicit On

Namespace PaymentdsTableAdapters
    
    Partial Public Class paiddetTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertQuery(ByVal id As String, ByVal tinno As String, ByVal assessno1 As String, ByVal assessdate1 As Global.System.Nullable(Of Date), ByVal submitedby1 As String, ByVal duedate1 As Global.System.Nullable(Of Date), ByVal juridiction1 As String, ByVal assessno2 As String, ByVal assessdate2 As Global.System.Nullable(Of Date), ByVal submitedby2 As String, ByVal duedate2 As Global.System.Nullable(Of Date), ByVal juridiction2 As String, ByVal assessno3 As String, ByVal assessdate3 As Global.System.Nullable(Of Date), ByVal submitedby3 As String, ByVal duedate3 As Global.System.Nullable(Of Date), ByVal juridiction3 As String, ByVal assessno4 As String, ByVal assessdate4 As Global.System.Nullable(Of Date), ByVal submitedby4 As String, ByVal duedate4 As Global.System.Nullable(Of Date), ByVal juridiction4 As String, ByVal assessno5 As String, ByVal assessdate5 As Global.System.Nullable(Of Date), ByVal submitedby5 As String, ByVal duedate5 As Global.System.Nullable(Of Date), ByVal juridiction5 As String, ByVal assessno6 As String, ByVal assessdate6 As Global.System.Nullable(Of Date), ByVal submitedby6 As String, ByVal duedate6 As Global.System.Nullable(Of Date), ByVal juridiction6 As String, ByVal assessno7 As String, ByVal assessdate7 As Global.System.Nullable(Of Date), ByVal submitedby7 As String, ByVal duedate7 As Global.System.Nullable(Of Date), ByVal juridiction7 As String, ByVal assessno8 As String, ByVal assessdate8 As Global.System.Nullable(Of Date), ByVal submitedby8 As String, ByVal duedate8 As Global.System.Nullable(Of Date), ByVal juridiction8 As String, ByVal assessno9 As String, ByVal assessdate9 As Global.System.Nullable(Of Date), ByVal submitedby9 As String, ByVal duedate9 As Global.System.Nullable(Of Date), ByVal juridiction9 As String, ByVal assessno10 As String, ByVal assessdate10 As Global.System.Nullable(Of Date), ByVal submitedby10 As String, ByVal duedate10 As Global.System.Nullable(Of Date), ByVal juridiction10 As String, ByVal assessno11 As String, ByVal assessdate11 As Global.System.Nullable(Of Date), ByVal submitedby11 As String, ByVal duedate11 As Global.System.Nullable(Of Date), ByVal juridiction11 As String, ByVal assessno12 As String, ByVal assessdate12 As Global.System.Nullable(Of Date), ByVal submitedby12 As String, ByVal duedate12 As Global.System.Nullable(Of Date), ByVal juridiction12 As String, ByVal dealer As String, ByVal type As String, ByVal orderno1 As String, ByVal orderdt1 As Global.System.Nullable(Of Date), ByVal purch1 As Global.System.Nullable(Of Decimal), ByVal sales1 As Global.System.Nullable(Of Decimal), ByVal taxpay1 As Global.System.Nullable(Of Decimal), ByVal taxcredit1 As Global.System.Nullable(Of Decimal), ByVal nettax1 As Global.System.Nullable(Of Decimal), ByVal taxpaid1 As Global.System.Nullable(Of Decimal), ByVal orderno2 As String, ByVal orderdt2 As Global.System.Nullable(Of Date), ByVal purch2 As Global.System.Nullable(Of Decimal), ByVal sales2 As Global.System.Nullable(Of Decimal), ByVal taxpay2 As Global.System.Nullable(Of Decimal), ByVal taxcredit2 As Global.System.Nullable(Of Decimal), ByVal nettax2 As Global.System.Nullable(Of Decimal), ByVal taxpaid2 As Global.System.Nullable(Of Decimal), ByVal orderno3 As String, ByVal orderdt3 As Global.System.Nullable(Of Date), ByVal purch3 As Global.System.Nullable(Of Decimal), ByVal sales3 As Global.System.Nullable(Of Decimal), ByVal taxpay3 As Global.System.Nullable(Of Decimal), ByVal taxcredit3 As Global.System.Nullable(Of Decimal), ByVal nettax3 As Global.System.Nullable(Of Decimal), ByVal taxpaid3 As Global.System.Nullable(Of Decimal), ByVal orderno4 As String, ByVal orderdt4 As Global.System.Nullable(Of Date), ByVal purch4 As Global.System.Nullable(Of Decimal), ByVal sales4 As Global.System.Nullable(Of Decimal), ByVal taxpay4 As Global.System.Nullable(Of Decimal), ByVal taxcredit4 As Global.System.Nullable(Of Decimal), ByVal nettax4 As Global.System.Nullable(Of Decimal), ByVal taxpaid4 As Global.System.Nullable(Of Decimal), ByVal orderno5 As String, ByVal orderdt5 As Global.System.Nullable(Of Date), ByVal purch5 As Global.System.Nullable(Of Decimal), ByVal sales5 As Global.System.Nullable(Of Decimal), ByVal taxpay5 As Global.System.Nullable(Of Decimal), ByVal taxcredit5 As Global.System.Nullable(Of Decimal), ByVal nettax5 As Global.System.Nullable(Of Decimal), ByVal taxpaid5 As Global.System.Nullable(Of Decimal), ByVal orderno6 As String, ByVal orderdt6 As Global.System.Nullable(Of Date), ByVal purch6 As Global.System.Nullable(Of Decimal), ByVal sales6 As Global.System.Nullable(Of Decimal), ByVal taxpay6 As Global.System.Nullable(Of Decimal), ByVal taxcredit6 As Global.System.Nullable(Of Decimal), ByVal nettax6 As Global.System.Nullable(Of Decimal), ByVal taxpaid6 As Global.System.Nullable(Of Decimal), ByVal orderno7 As String, ByVal orderdt7 As Global.System.Nullable(Of Date), ByVal purch7 As Global.System.Nullable(Of Decimal), ByVal sales7 As Global.System.Nullable(Of Decimal), ByVal taxpay7 As Global.System.Nullable(Of Decimal), ByVal taxcredit7 As Global.System.Nullable(Of Decimal), ByVal nettax7 As Global.System.Nullable(Of Decimal), ByVal taxpaid7 As Global.System.Nullable(Of Decimal), ByVal orderno8 As String, ByVal orderdt8 As Global.System.Nullable(Of Date), ByVal purch8 As Global.System.Nullable(Of Decimal), ByVal sales8 As Global.System.Nullable(Of Decimal), ByVal taxpay8 As Global.System.Nullable(Of Decimal), ByVal taxcredit8 As Global.System.Nullable(Of Decimal), ByVal nettax8 As Global.System.Nullable(Of Decimal), ByVal taxpaid8 As Global.System.Nullable(Of Decimal), ByVal orderno9 As String, ByVal orderdt9 As Global.System.Nullable(Of Date), ByVal purch9 As Global.System.Nullable(Of Decimal), ByVal sales9 As Global.System.Nullable(Of Decimal), ByVal taxpay9 As Global.System.Nullable(Of Decimal), ByVal taxcredit9 As Global.System.Nullable(Of Decimal), ByVal nettax9 As Global.System.Nullable(Of Decimal), ByVal taxpaid9 As Global.System.Nullable(Of Decimal), ByVal orderno10 As String, ByVal orderdt10 As Global.System.Nullable(Of Date), ByVal purch10 As Global.System.Nullable(Of Decimal), ByVal sales10 As Global.System.Nullable(Of Decimal), ByVal taxpay10 As Global.System.Nullable(Of Decimal), ByVal taxcredit10 As Global.System.Nullable(Of Decimal), ByVal nettax10 As Global.System.Nullable(Of Decimal), ByVal taxpaid10 As Global.System.Nullable(Of Decimal), ByVal orderno11 As String, ByVal orderdt11 As Global.System.Nullable(Of Date), ByVal purch11 As Global.System.Nullable(Of Decimal), ByVal sales11 As Global.System.Nullable(Of Decimal), ByVal taxpay11 As Global.System.Nullable(Of Decimal), ByVal taxcredit11 As Global.System.Nullable(Of Decimal), ByVal nettax11 As Global.System.Nullable(Of Decimal), ByVal taxpaid11 As Global.System.Nullable(Of Decimal), ByVal orderno12 As String, ByVal orderdt12 As Global.System.Nullable(Of Date), ByVal purch12 As Global.System.Nullable(Of Decimal), ByVal sales12 As Global.System.Nullable(Of Decimal), ByVal taxpay12 As Global.System.Nullable(Of Decimal), ByVal taxcredit12 As Global.System.Nullable(Of Decimal), ByVal nettax12 As Global.System.Nullable(Of Decimal), ByVal taxpaid12 As Global.System.Nullable(Of Decimal), ByVal ISLumpsum As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(12)
            If (id Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(id,String)
            End If
            If (tinno Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(tinno,String)
            End If
            If (assessno1 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(assessno1,String)
            End If
            If (assessdate1.HasValue = true) Then
                command.Parameters(3).Value = CType(assessdate1.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (submitedby1 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(submitedby1,String)
            End If
            If (duedate1.HasValue = true) Then
                command.Parameters(5).Value = CType(duedate1.Value,Date)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (juridiction1 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(juridiction1,String)
            End If
            If (assessno2 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(assessno2,String)
            End If
            If (assessdate2.HasValue = true) Then
                command.Parameters(8).Value = CType(assessdate2.Value,Date)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (submitedby2 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(submitedby2,String)
            End If
            If (duedate2.HasValue = true) Then
                command.Parameters(10).Value = CType(duedate2.Value,Date)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (juridiction2 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(juridiction2,String)
            End If
            If (assessno3 Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(assessno3,String)
            End If
            If (assessdate3.HasValue = true) Then
                command.Parameters(13).Value = CType(assessdate3.Value,Date)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (submitedby3 Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(submitedby3,String)
            End If
            If (duedate3.HasValue = true) Then
                command.Parameters(15).Value = CType(duedate3.Value,Date)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (juridiction3 Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(juridiction3,String)
            End If
            If (assessno4 Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(assessno4,String)
            End If
            If (assessdate4.HasValue = true) Then
                command.Parameters(18).Value = CType(assessdate4.Value,Date)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (submitedby4 Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(submitedby4,String)
            End If
            If (duedate4.HasValue = true) Then
                command.Parameters(20).Value = CType(duedate4.Value,Date)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (juridiction4 Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(juridiction4,String)
            End If
            If (assessno5 Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(assessno5,String)
            End If
            If (assessdate5.HasValue = true) Then
                command.Parameters(23).Value = CType(assessdate5.Value,Date)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (submitedby5 Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(submitedby5,String)
            End If
            If (duedate5.HasValue = true) Then
                command.Parameters(25).Value = CType(duedate5.Value,Date)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (juridiction5 Is Nothing) Then
                command.Parameters(26).Value = Global.System.DBNull.Value
            Else
                command.Parameters(26).Value = CType(juridiction5,String)
            End If
            If (assessno6 Is Nothing) Then
                command.Parameters(27).Value = Global.System.DBNull.Value
            Else
                command.Parameters(27).Value = CType(assessno6,String)
            End If
            If (assessdate6.HasValue = true) Then
                command.Parameters(28).Value = CType(assessdate6.Value,Date)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (submitedby6 Is Nothing) Then
                command.Parameters(29).Value = Global.System.DBNull.Value
            Else
                command.Parameters(29).Value = CType(submitedby6,String)
            End If
            If (duedate6.HasValue = true) Then
                command.Parameters(30).Value = CType(duedate6.Value,Date)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (juridiction6 Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(juridiction6,String)
            End If
            If (assessno7 Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(assessno7,String)
            End If
            If (assessdate7.HasValue = true) Then
                command.Parameters(33).Value = CType(assessdate7.Value,Date)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (submitedby7 Is Nothing) Then
                command.Parameters(34).Value = Global.System.DBNull.Value
            Else
                command.Parameters(34).Value = CType(submitedby7,String)
            End If
            If (duedate7.HasValue = true) Then
                command.Parameters(35).Value = CType(duedate7.Value,Date)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (juridiction7 Is Nothing) Then
                command.Parameters(36).Value = Global.System.DBNull.Value
            Else
                command.Parameters(36).Value = CType(juridiction7,String)
            End If
            If (assessno8 Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(assessno8,String)
            End If
            If (assessdate8.HasValue = true) Then
                command.Parameters(38).Value = CType(assessdate8.Value,Date)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (submitedby8 Is Nothing) Then
                command.Parameters(39).Value = Global.System.DBNull.Value
            Else
                command.Parameters(39).Value = CType(submitedby8,String)
            End If
            If (duedate8.HasValue = true) Then
                command.Parameters(40).Value = CType(duedate8.Value,Date)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (juridiction8 Is Nothing) Then
                command.Parameters(41).Value = Global.System.DBNull.Value
            Else
                command.Parameters(41).Value = CType(juridiction8,String)
            End If
            If (assessno9 Is Nothing) Then
                command.Parameters(42).Value = Global.System.DBNull.Value
            Else
                command.Parameters(42).Value = CType(assessno9,String)
            End If
            If (assessdate9.HasValue = true) Then
                command.Parameters(43).Value = CType(assessdate9.Value,Date)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (submitedby9 Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(submitedby9,String)
            End If
            If (duedate9.HasValue = true) Then
                command.Parameters(45).Value = CType(duedate9.Value,Date)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (juridiction9 Is Nothing) Then
                command.Parameters(46).Value = Global.System.DBNull.Value
            Else
                command.Parameters(46).Value = CType(juridiction9,String)
            End If
            If (assessno10 Is Nothing) Then
                command.Parameters(47).Value = Global.System.DBNull.Value
            Else
                command.Parameters(47).Value = CType(assessno10,String)
            End If
            If (assessdate10.HasValue = true) Then
                command.Parameters(48).Value = CType(assessdate10.Value,Date)
            Else
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (submitedby10 Is Nothing) Then
                command.Parameters(49).Value = Global.System.DBNull.Value
            Else
                command.Parameters(49).Value = CType(submitedby10,String)
            End If
            If (duedate10.HasValue = true) Then
                command.Parameters(50).Value = CType(duedate10.Value,Date)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (juridiction10 Is Nothing) Then
                command.Parameters(51).Value = Global.System.DBNull.Value
            Else
                command.Parameters(51).Value = CType(juridiction10,String)
            End If
            If (assessno11 Is Nothing) Then
                command.Parameters(52).Value = Global.System.DBNull.Value
            Else
                command.Parameters(52).Value = CType(assessno11,String)
            End If
            If (assessdate11.HasValue = true) Then
                command.Parameters(53).Value = CType(assessdate11.Value,Date)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (submitedby11 Is Nothing) Then
                command.Parameters(54).Value = Global.System.DBNull.Value
            Else
                command.Parameters(54).Value = CType(submitedby11,String)
            End If
            If (duedate11.HasValue = true) Then
                command.Parameters(55).Value = CType(duedate11.Value,Date)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (juridiction11 Is Nothing) Then
                command.Parameters(56).Value = Global.System.DBNull.Value
            Else
                command.Parameters(56).Value = CType(juridiction11,String)
            End If
            If (assessno12 Is Nothing) Then
                command.Parameters(57).Value = Global.System.DBNull.Value
            Else
                command.Parameters(57).Value = CType(assessno12,String)
            End If
            If (assessdate12.HasValue = true) Then
                command.Parameters(58).Value = CType(assessdate12.Value,Date)
            Else
                command.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (submitedby12 Is Nothing) Then
                command.Parameters(59).Value = Global.System.DBNull.Value
            Else
                command.Parameters(59).Value = CType(submitedby12,String)
            End If
            If (duedate12.HasValue = true) Then
                command.Parameters(60).Value = CType(duedate12.Value,Date)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (juridiction12 Is Nothing) Then
                command.Parameters(61).Value = Global.System.DBNull.Value
            Else
                command.Parameters(61).Value = CType(juridiction12,String)
            End If
            If (dealer Is Nothing) Then
                command.Parameters(62).Value = Global.System.DBNull.Value
            Else
                command.Parameters(62).Value = CType(dealer,String)
            End If
            If (type Is Nothing) Then
                command.Parameters(63).Value = Global.System.DBNull.Value
            Else
                command.Parameters(63).Value = CType(type,String)
            End If
            If (orderno1 Is Nothing) Then
                command.Parameters(64).Value = Global.System.DBNull.Value
            Else
                command.Parameters(64).Value = CType(orderno1,String)
            End If
            If (orderdt1.HasValue = true) Then
                command.Parameters(65).Value = CType(orderdt1.Value,Date)
            Else
                command.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (purch1.HasValue = true) Then
                command.Parameters(66).Value = CType(purch1.Value,Decimal)
            Else
                command.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (sales1.HasValue = true) Then
                command.Parameters(67).Value = CType(sales1.Value,Decimal)
            Else
                command.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (taxpay1.HasValue = true) Then
                command.Parameters(68).Value = CType(taxpay1.Value,Decimal)
            Else
                command.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (taxcredit1.HasValue = true) Then
                command.Parameters(69).Value = CType(taxcredit1.Value,Decimal)
            Else
                command.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (nettax1.HasValue = true) Then
                command.Parameters(70).Value = CType(nettax1.Value,Decimal)
            Else
                command.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (taxpaid1.HasValue = true) Then
                command.Parameters(71).Value = CType(taxpaid1.Value,Decimal)
            Else
                command.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (orderno2 Is Nothing) Then
                command.Parameters(72).Value = Global.System.DBNull.Value
            Else
                command.Parameters(72).Value = CType(orderno2,String)
            End If
            If (orderdt2.HasValue = true) Then
                command.Parameters(73).Value = CType(orderdt2.Value,Date)
            Else
                command.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (purch2.HasValue = true) Then
                command.Parameters(74).Value = CType(purch2.Value,Decimal)
            Else
                command.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (sales2.HasValue = true) Then
                command.Parameters(75).Value = CType(sales2.Value,Decimal)
            Else
                command.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (taxpay2.HasValue = true) Then
                command.Parameters(76).Value = CType(taxpay2.Value,Decimal)
            Else
                command.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (taxcredit2.HasValue = true) Then
                command.Parameters(77).Value = CType(taxcredit2.Value,Decimal)
            Else
                command.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (nettax2.HasValue = true) Then
                command.Parameters(78).Value = CType(nettax2.Value,Decimal)
            Else
                command.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (taxpaid2.HasValue = true) Then
                command.Parameters(79).Value = CType(taxpaid2.Value,Decimal)
            Else
                command.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (orderno3 Is Nothing) Then
                command.Parameters(80).Value = Global.System.DBNull.Value
            Else
                command.Parameters(80).Value = CType(orderno3,String)
            End If
            If (orderdt3.HasValue = true) Then
                command.Parameters(81).Value = CType(orderdt3.Value,Date)
            Else
                command.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (purch3.HasValue = true) Then
                command.Parameters(82).Value = CType(purch3.Value,Decimal)
            Else
                command.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (sales3.HasValue = true) Then
                command.Parameters(83).Value = CType(sales3.Value,Decimal)
            Else
                command.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (taxpay3.HasValue = true) Then
                command.Parameters(84).Value = CType(taxpay3.Value,Decimal)
            Else
                command.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (taxcredit3.HasValue = true) Then
                command.Parameters(85).Value = CType(taxcredit3.Value,Decimal)
            Else
                command.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (nettax3.HasValue = true) Then
                command.Parameters(86).Value = CType(nettax3.Value,Decimal)
            Else
                command.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (taxpaid3.HasValue = true) Then
                command.Parameters(87).Value = CType(taxpaid3.Value,Decimal)
            Else
                command.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (orderno4 Is Nothing) Then
                command.Parameters(88).Value = Global.System.DBNull.Value
            Else
                command.Parameters(88).Value = CType(orderno4,String)
            End If
            If (orderdt4.HasValue = true) Then
                command.Parameters(89).Value = CType(orderdt4.Value,Date)
            Else
                command.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (purch4.HasValue = true) Then
                command.Parameters(90).Value = CType(purch4.Value,Decimal)
            Else
                command.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (sales4.HasValue = true) Then
                command.Parameters(91).Value = CType(sales4.Value,Decimal)
            Else
                command.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (taxpay4.HasValue = true) Then
                command.Parameters(92).Value = CType(taxpay4.Value,Decimal)
            Else
                command.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (taxcredit4.HasValue = true) Then
                command.Parameters(93).Value = CType(taxcredit4.Value,Decimal)
            Else
                command.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (nettax4.HasValue = true) Then
                command.Parameters(94).Value = CType(nettax4.Value,Decimal)
            Else
                command.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (taxpaid4.HasValue = true) Then
                command.Parameters(95).Value = CType(taxpaid4.Value,Decimal)
            Else
                command.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (orderno5 Is Nothing) Then
                command.Parameters(96).Value = Global.System.DBNull.Value
            Else
                command.Parameters(96).Value = CType(orderno5,String)
            End If
            If (orderdt5.HasValue = true) Then
                command.Parameters(97).Value = CType(orderdt5.Value,Date)
            Else
                command.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (purch5.HasValue = true) Then
                command.Parameters(98).Value = CType(purch5.Value,Decimal)
            Else
                command.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (sales5.HasValue = true) Then
                command.Parameters(99).Value = CType(sales5.Value,Decimal)
            Else
                command.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (taxpay5.HasValue = true) Then
                command.Parameters(100).Value = CType(taxpay5.Value,Decimal)
            Else
                command.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (taxcredit5.HasValue = true) Then
                command.Parameters(101).Value = CType(taxcredit5.Value,Decimal)
            Else
                command.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (nettax5.HasValue = true) Then
                command.Parameters(102).Value = CType(nettax5.Value,Decimal)
            Else
                command.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (taxpaid5.HasValue = true) Then
                command.Parameters(103).Value = CType(taxpaid5.Value,Decimal)
            Else
                command.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (orderno6 Is Nothing) Then
                command.Parameters(104).Value = Global.System.DBNull.Value
            Else
                command.Parameters(104).Value = CType(orderno6,String)
            End If
            If (orderdt6.HasValue = true) Then
                command.Parameters(105).Value = CType(orderdt6.Value,Date)
            Else
                command.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (purch6.HasValue = true) Then
                command.Parameters(106).Value = CType(purch6.Value,Decimal)
            Else
                command.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (sales6.HasValue = true) Then
                command.Parameters(107).Value = CType(sales6.Value,Decimal)
            Else
                command.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (taxpay6.HasValue = true) Then
                command.Parameters(108).Value = CType(taxpay6.Value,Decimal)
            Else
                command.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (taxcredit6.HasValue = true) Then
                command.Parameters(109).Value = CType(taxcredit6.Value,Decimal)
            Else
                command.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (nettax6.HasValue = true) Then
                command.Parameters(110).Value = CType(nettax6.Value,Decimal)
            Else
                command.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (taxpaid6.HasValue = true) Then
                command.Parameters(111).Value = CType(taxpaid6.Value,Decimal)
            Else
                command.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (orderno7 Is Nothing) Then
                command.Parameters(112).Value = Global.System.DBNull.Value
            Else
                command.Parameters(112).Value = CType(orderno7,String)
            End If
            If (orderdt7.HasValue = true) Then
                command.Parameters(113).Value = CType(orderdt7.Value,Date)
            Else
                command.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (purch7.HasValue = true) Then
                command.Parameters(114).Value = CType(purch7.Value,Decimal)
            Else
                command.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (sales7.HasValue = true) Then
                command.Parameters(115).Value = CType(sales7.Value,Decimal)
            Else
                command.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (taxpay7.HasValue = true) Then
                command.Parameters(116).Value = CType(taxpay7.Value,Decimal)
            Else
                command.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (taxcredit7.HasValue = true) Then
                command.Parameters(117).Value = CType(taxcredit7.Value,Decimal)
            Else
                command.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (nettax7.HasValue = true) Then
                command.Parameters(118).Value = CType(nettax7.Value,Decimal)
            Else
                command.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (taxpaid7.HasValue = true) Then
                command.Parameters(119).Value = CType(taxpaid7.Value,Decimal)
            Else
                command.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (orderno8 Is Nothing) Then
                command.Parameters(120).Value = Global.System.DBNull.Value
            Else
                command.Parameters(120).Value = CType(orderno8,String)
            End If
            If (orderdt8.HasValue = true) Then
                command.Parameters(121).Value = CType(orderdt8.Value,Date)
            Else
                command.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (purch8.HasValue = true) Then
                command.Parameters(122).Value = CType(purch8.Value,Decimal)
            Else
                command.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (sales8.HasValue = true) Then
                command.Parameters(123).Value = CType(sales8.Value,Decimal)
            Else
                command.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (taxpay8.HasValue = true) Then
                command.Parameters(124).Value = CType(taxpay8.Value,Decimal)
            Else
                command.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (taxcredit8.HasValue = true) Then
                command.Parameters(125).Value = CType(taxcredit8.Value,Decimal)
            Else
                command.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (nettax8.HasValue = true) Then
                command.Parameters(126).Value = CType(nettax8.Value,Decimal)
            Else
                command.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (taxpaid8.HasValue = true) Then
                command.Parameters(127).Value = CType(taxpaid8.Value,Decimal)
            Else
                command.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (orderno9 Is Nothing) Then
                command.Parameters(128).Value = Global.System.DBNull.Value
            Else
                command.Parameters(128).Value = CType(orderno9,String)
            End If
            If (orderdt9.HasValue = true) Then
                command.Parameters(129).Value = CType(orderdt9.Value,Date)
            Else
                command.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (purch9.HasValue = true) Then
                command.Parameters(130).Value = CType(purch9.Value,Decimal)
            Else
                command.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (sales9.HasValue = true) Then
                command.Parameters(131).Value = CType(sales9.Value,Decimal)
            Else
                command.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (taxpay9.HasValue = true) Then
                command.Parameters(132).Value = CType(taxpay9.Value,Decimal)
            Else
                command.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (taxcredit9.HasValue = true) Then
                command.Parameters(133).Value = CType(taxcredit9.Value,Decimal)
            Else
                command.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (nettax9.HasValue = true) Then
                command.Parameters(134).Value = CType(nettax9.Value,Decimal)
            Else
                command.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (taxpaid9.HasValue = true) Then
                command.Parameters(135).Value = CType(taxpaid9.Value,Decimal)
            Else
                command.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (orderno10 Is Nothing) Then
                command.Parameters(136).Value = Global.System.DBNull.Value
            Else
                command.Parameters(136).Value = CType(orderno10,String)
            End If
            If (orderdt10.HasValue = true) Then
                command.Parameters(137).Value = CType(orderdt10.Value,Date)
            Else
                command.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (purch10.HasValue = true) Then
                command.Parameters(138).Value = CType(purch10.Value,Decimal)
            Else
                command.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (sales10.HasValue = true) Then
                command.Parameters(139).Value = CType(sales10.Value,Decimal)
            Else
                command.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (taxpay10.HasValue = true) Then
                command.Parameters(140).Value = CType(taxpay10.Value,Decimal)
            Else
                command.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (taxcredit10.HasValue = true) Then
                command.Parameters(141).Value = CType(taxcredit10.Value,Decimal)
            Else
                command.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (nettax10.HasValue = true) Then
                command.Parameters(142).Value = CType(nettax10.Value,Decimal)
            Else
                command.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (taxpaid10.HasValue = true) Then
                command.Parameters(143).Value = CType(taxpaid10.Value,Decimal)
            Else
                command.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (orderno11 Is Nothing) Then
                command.Parameters(144).Value = Global.System.DBNull.Value
            Else
                command.Parameters(144).Value = CType(orderno11,String)
            End If
            If (orderdt11.HasValue = true) Then
                command.Parameters(145).Value = CType(orderdt11.Value,Date)
            Else
                command.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (purch11.HasValue = true) Then
                command.Parameters(146).Value = CType(purch11.Value,Decimal)
            Else
                command.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (sales11.HasValue = true) Then
                command.Parameters(147).Value = CType(sales11.Value,Decimal)
            Else
                command.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (taxpay11.HasValue = true) Then
                command.Parameters(148).Value = CType(taxpay11.Value,Decimal)
            Else
                command.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (taxcredit11.HasValue = true) Then
                command.Parameters(149).Value = CType(taxcredit11.Value,Decimal)
            Else
                command.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (nettax11.HasValue = true) Then
                command.Parameters(150).Value = CType(nettax11.Value,Decimal)
            Else
                command.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (taxpaid11.HasValue = true) Then
                command.Parameters(151).Value = CType(taxpaid11.Value,Decimal)
            Else
                command.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (orderno12 Is Nothing) Then
                command.Parameters(152).Value = Global.System.DBNull.Value
            Else
                command.Parameters(152).Value = CType(orderno12,String)
            End If
            If (orderdt12.HasValue = true) Then
                command.Parameters(153).Value = CType(orderdt12.Value,Date)
            Else
                command.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (purch12.HasValue = true) Then
                command.Parameters(154).Value = CType(purch12.Value,Decimal)
            Else
                command.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (sales12.HasValue = true) Then
                command.Parameters(155).Value = CType(sales12.Value,Decimal)
            Else
                command.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (taxpay12.HasValue = true) Then
                command.Parameters(156).Value = CType(taxpay12.Value,Decimal)
            Else
                command.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (taxcredit12.HasValue = true) Then
                command.Parameters(157).Value = CType(taxcredit12.Value,Decimal)
            Else
                command.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (nettax12.HasValue = true) Then
                command.Parameters(158).Value = CType(nettax12.Value,Decimal)
            Else
                command.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (taxpaid12.HasValue = true) Then
                command.Parameters(159).Value = CType(taxpaid12.Value,Decimal)
            Else
                command.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (ISLumpsum.HasValue = true) Then
                command.Parameters(160).Value = CType(ISLumpsum.Value,Integer)
            Else
                command.Parameters(160).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
