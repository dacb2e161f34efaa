Namespace PaymentdsTableAdapters
    
    Partial Public Class paiddetTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function NewUpdateQuery( _
                    ByVal purch1 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales1 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay1 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit1 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid1 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch2 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales2 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay2 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit2 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax2 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid2 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch3 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales3 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay3 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit3 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax3 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid3 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch4 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales4 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay4 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit4 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax4 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid4 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch5 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales5 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay5 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit5 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax5 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid5 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch6 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales6 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay6 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit6 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax6 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid6 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch7 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales7 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay7 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit7 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax7 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid7 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch8 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales8 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay8 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit8 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax8 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid8 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch9 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales9 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay9 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit9 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax9 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid9 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch10 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales10 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay10 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit10 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax10 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid10 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch11 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales11 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay11 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit11 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax11 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid11 As Global.System.Nullable(Of Decimal),  _
                    ByVal purch12 As Global.System.Nullable(Of Decimal),  _
                    ByVal sales12 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpay12 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxcredit12 As Global.System.Nullable(Of Decimal),  _
                    ByVal nettax12 As Global.System.Nullable(Of Decimal),  _
                    ByVal taxpaid12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Stover1 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover2 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover3 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover4 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover5 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover6 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover7 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover8 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover9 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover10 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover11 As Global.System.Nullable(Of Integer),  _
                    ByVal Stover12 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover1 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover2 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover3 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover4 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover5 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover6 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover7 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover8 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover9 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover10 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover11 As Global.System.Nullable(Of Integer),  _
                    ByVal Ptover12 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover1 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover2 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover3 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover4 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover5 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover6 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover7 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover8 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover9 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover10 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover11 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTtover12 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay1 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay2 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay3 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay4 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay5 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay6 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay7 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay8 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay9 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay10 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay11 As Global.System.Nullable(Of Integer),  _
                    ByVal CSTPay12 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_id As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(13)
            If (purch1.HasValue = true) Then
                command.Parameters(0).Value = CType(purch1.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (sales1.HasValue = true) Then
                command.Parameters(1).Value = CType(sales1.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (taxpay1.HasValue = true) Then
                command.Parameters(2).Value = CType(taxpay1.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (taxcredit1.HasValue = true) Then
                command.Parameters(3).Value = CType(taxcredit1.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (nettax1.HasValue = true) Then
                command.Parameters(4).Value = CType(nettax1.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (taxpaid1.HasValue = true) Then
                command.Parameters(5).Value = CType(taxpaid1.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (purch2.HasValue = true) Then
                command.Parameters(6).Value = CType(purch2.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (sales2.HasValue = true) Then
                command.Parameters(7).Value = CType(sales2.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (taxpay2.HasValue = true) Then
                command.Parameters(8).Value = CType(taxpay2.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (taxcredit2.HasValue = true) Then
                command.Parameters(9).Value = CType(taxcredit2.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (nettax2.HasValue = true) Then
                command.Parameters(10).Value = CType(nettax2.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (taxpaid2.HasValue = true) Then
                command.Parameters(11).Value = CType(taxpaid2.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (purch3.HasValue = true) Then
                command.Parameters(12).Value = CType(purch3.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (sales3.HasValue = true) Then
                command.Parameters(13).Value = CType(sales3.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (taxpay3.HasValue = true) Then
                command.Parameters(14).Value = CType(taxpay3.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (taxcredit3.HasValue = true) Then
                command.Parameters(15).Value = CType(taxcredit3.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (nettax3.HasValue = true) Then
                command.Parameters(16).Value = CType(nettax3.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (taxpaid3.HasValue = true) Then
                command.Parameters(17).Value = CType(taxpaid3.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (purch4.HasValue = true) Then
                command.Parameters(18).Value = CType(purch4.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (sales4.HasValue = true) Then
                command.Parameters(19).Value = CType(sales4.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (taxpay4.HasValue = true) Then
                command.Parameters(20).Value = CType(taxpay4.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (taxcredit4.HasValue = true) Then
                command.Parameters(21).Value = CType(taxcredit4.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (nettax4.HasValue = true) Then
                command.Parameters(22).Value = CType(nettax4.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (taxpaid4.HasValue = true) Then
                command.Parameters(23).Value = CType(taxpaid4.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (purch5.HasValue = true) Then
                command.Parameters(24).Value = CType(purch5.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (sales5.HasValue = true) Then
                command.Parameters(25).Value = CType(sales5.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (taxpay5.HasValue = true) Then
                command.Parameters(26).Value = CType(taxpay5.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (taxcredit5.HasValue = true) Then
                command.Parameters(27).Value = CType(taxcredit5.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (nettax5.HasValue = true) Then
                command.Parameters(28).Value = CType(nettax5.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (taxpaid5.HasValue = true) Then
                command.Parameters(29).Value = CType(taxpaid5.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (purch6.HasValue = true) Then
                command.Parameters(30).Value = CType(purch6.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (sales6.HasValue = true) Then
                command.Parameters(31).Value = CType(sales6.Value,Decimal)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (taxpay6.HasValue = true) Then
                command.Parameters(32).Value = CType(taxpay6.Value,Decimal)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (taxcredit6.HasValue = true) Then
                command.Parameters(33).Value = CType(taxcredit6.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (nettax6.HasValue = true) Then
                command.Parameters(34).Value = CType(nettax6.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (taxpaid6.HasValue = true) Then
                command.Parameters(35).Value = CType(taxpaid6.Value,Decimal)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (purch7.HasValue = true) Then
                command.Parameters(36).Value = CType(purch7.Value,Decimal)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (sales7.HasValue = true) Then
                command.Parameters(37).Value = CType(sales7.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (taxpay7.HasValue = true) Then
                command.Parameters(38).Value = CType(taxpay7.Value,Decimal)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (taxcredit7.HasValue = true) Then
                command.Parameters(39).Value = CType(taxcredit7.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (nettax7.HasValue = true) Then
                command.Parameters(40).Value = CType(nettax7.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (taxpaid7.HasValue = true) Then
                command.Parameters(41).Value = CType(taxpaid7.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (purch8.HasValue = true) Then
                command.Parameters(42).Value = CType(purch8.Value,Decimal)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (sales8.HasValue = true) Then
                command.Parameters(43).Value = CType(sales8.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (taxpay8.HasValue = true) Then
                command.Parameters(44).Value = CType(taxpay8.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (taxcredit8.HasValue = true) Then
                command.Parameters(45).Value = CType(taxcredit8.Value,Decimal)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (nettax8.HasValue = true) Then
                command.Parameters(46).Value = CType(nettax8.Value,Decimal)
            Else
                command.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (taxpaid8.HasValue = true) Then
                command.Parameters(47).Value = CType(taxpaid8.Value,Decimal)
            Else
                command.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (purch9.HasValue = true) Then
                command.Parameters(48).Value = CType(purch9.Value,Decimal)
            Else
                command.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (sales9.HasValue = true) Then
                command.Parameters(49).Value = CType(sales9.Value,Decimal)
            Else
                command.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (taxpay9.HasValue = true) Then
                command.Parameters(50).Value = CType(taxpay9.Value,Decimal)
            Else
                command.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (taxcredit9.HasValue = true) Then
                command.Parameters(51).Value = CType(taxcredit9.Value,Decimal)
            Else
                command.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (nettax9.HasValue = true) Then
                command.Parameters(52).Value = CType(nettax9.Value,Decimal)
            Else
                command.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (taxpaid9.HasValue = true) Then
                command.Parameters(53).Value = CType(taxpaid9.Value,Decimal)
            Else
                command.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (purch10.HasValue = true) Then
                command.Parameters(54).Value = CType(purch10.Value,Decimal)
            Else
                command.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (sales10.HasValue = true) Then
                command.Parameters(55).Value = CType(sales10.Value,Decimal)
            Else
                command.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (taxpay10.HasValue = true) Then
                command.Parameters(56).Value = CType(taxpay10.Value,Decimal)
            Else
                command.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (taxcredit10.HasValue = true) Then
                command.Parameters(57).Value = CType(taxcredit10.Value,Decimal)
            Else
                command.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (nettax10.HasValue = true) Then
                command.Parameters(58).Value = CType(nettax10.Value,Decimal)
            Else
                command.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (taxpaid10.HasValue = true) Then
                command.Parameters(59).Value = CType(taxpaid10.Value,Decimal)
            Else
                command.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (purch11.HasValue = true) Then
                command.Parameters(60).Value = CType(purch11.Value,Decimal)
            Else
                command.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (sales11.HasValue = true) Then
                command.Parameters(61).Value = CType(sales11.Value,Decimal)
            Else
                command.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (taxpay11.HasValue = true) Then
                command.Parameters(62).Value = CType(taxpay11.Value,Decimal)
            Else
                command.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (taxcredit11.HasValue = true) Then
                command.Parameters(63).Value = CType(taxcredit11.Value,Decimal)
            Else
                command.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (nettax11.HasValue = true) Then
                command.Parameters(64).Value = CType(nettax11.Value,Decimal)
            Else
                command.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (taxpaid11.HasValue = true) Then
                command.Parameters(65).Value = CType(taxpaid11.Value,Decimal)
            Else
                command.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (purch12.HasValue = true) Then
                command.Parameters(66).Value = CType(purch12.Value,Decimal)
            Else
                command.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (sales12.HasValue = true) Then
                command.Parameters(67).Value = CType(sales12.Value,Decimal)
            Else
                command.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (taxpay12.HasValue = true) Then
                command.Parameters(68).Value = CType(taxpay12.Value,Decimal)
            Else
                command.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (taxcredit12.HasValue = true) Then
                command.Parameters(69).Value = CType(taxcredit12.Value,Decimal)
            Else
                command.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (nettax12.HasValue = true) Then
                command.Parameters(70).Value = CType(nettax12.Value,Decimal)
            Else
                command.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (taxpaid12.HasValue = true) Then
                command.Parameters(71).Value = CType(taxpaid12.Value,Decimal)
            Else
                command.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Stover1.HasValue = true) Then
                command.Parameters(72).Value = CType(Stover1.Value,Integer)
            Else
                command.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Stover2.HasValue = true) Then
                command.Parameters(73).Value = CType(Stover2.Value,Integer)
            Else
                command.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Stover3.HasValue = true) Then
                command.Parameters(74).Value = CType(Stover3.Value,Integer)
            Else
                command.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Stover4.HasValue = true) Then
                command.Parameters(75).Value = CType(Stover4.Value,Integer)
            Else
                command.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Stover5.HasValue = true) Then
                command.Parameters(76).Value = CType(Stover5.Value,Integer)
            Else
                command.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Stover6.HasValue = true) Then
                command.Parameters(77).Value = CType(Stover6.Value,Integer)
            Else
                command.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Stover7.HasValue = true) Then
                command.Parameters(78).Value = CType(Stover7.Value,Integer)
            Else
                command.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Stover8.HasValue = true) Then
                command.Parameters(79).Value = CType(Stover8.Value,Integer)
            Else
                command.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Stover9.HasValue = true) Then
                command.Parameters(80).Value = CType(Stover9.Value,Integer)
            Else
                command.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Stover10.HasValue = true) Then
                command.Parameters(81).Value = CType(Stover10.Value,Integer)
            Else
                command.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Stover11.HasValue = true) Then
                command.Parameters(82).Value = CType(Stover11.Value,Integer)
            Else
                command.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Stover12.HasValue = true) Then
                command.Parameters(83).Value = CType(Stover12.Value,Integer)
            Else
                command.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Ptover1.HasValue = true) Then
                command.Parameters(84).Value = CType(Ptover1.Value,Integer)
            Else
                command.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Ptover2.HasValue = true) Then
                command.Parameters(85).Value = CType(Ptover2.Value,Integer)
            Else
                command.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Ptover3.HasValue = true) Then
                command.Parameters(86).Value = CType(Ptover3.Value,Integer)
            Else
                command.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Ptover4.HasValue = true) Then
                command.Parameters(87).Value = CType(Ptover4.Value,Integer)
            Else
                command.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Ptover5.HasValue = true) Then
                command.Parameters(88).Value = CType(Ptover5.Value,Integer)
            Else
                command.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Ptover6.HasValue = true) Then
                command.Parameters(89).Value = CType(Ptover6.Value,Integer)
            Else
                command.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Ptover7.HasValue = true) Then
                command.Parameters(90).Value = CType(Ptover7.Value,Integer)
            Else
                command.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Ptover8.HasValue = true) Then
                command.Parameters(91).Value = CType(Ptover8.Value,Integer)
            Else
                command.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Ptover9.HasValue = true) Then
                command.Parameters(92).Value = CType(Ptover9.Value,Integer)
            Else
                command.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Ptover10.HasValue = true) Then
                command.Parameters(93).Value = CType(Ptover10.Value,Integer)
            Else
                command.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Ptover11.HasValue = true) Then
                command.Parameters(94).Value = CType(Ptover11.Value,Integer)
            Else
                command.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Ptover12.HasValue = true) Then
                command.Parameters(95).Value = CType(Ptover12.Value,Integer)
            Else
                command.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (CSTtover1.HasValue = true) Then
                command.Parameters(96).Value = CType(CSTtover1.Value,Integer)
            Else
                command.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (CSTtover2.HasValue = true) Then
                command.Parameters(97).Value = CType(CSTtover2.Value,Integer)
            Else
                command.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (CSTtover3.HasValue = true) Then
                command.Parameters(98).Value = CType(CSTtover3.Value,Integer)
            Else
                command.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (CSTtover4.HasValue = true) Then
                command.Parameters(99).Value = CType(CSTtover4.Value,Integer)
            Else
                command.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (CSTtover5.HasValue = true) Then
                command.Parameters(100).Value = CType(CSTtover5.Value,Integer)
            Else
                command.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (CSTtover6.HasValue = true) Then
                command.Parameters(101).Value = CType(CSTtover6.Value,Integer)
            Else
                command.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (CSTtover7.HasValue = true) Then
                command.Parameters(102).Value = CType(CSTtover7.Value,Integer)
            Else
                command.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (CSTtover8.HasValue = true) Then
                command.Parameters(103).Value = CType(CSTtover8.Value,Integer)
            Else
                command.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (CSTtover9.HasValue = true) Then
                command.Parameters(104).Value = CType(CSTtover9.Value,Integer)
            Else
                command.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (CSTtover10.HasValue = true) Then
                command.Parameters(105).Value = CType(CSTtover10.Value,Integer)
            Else
                command.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (CSTtover11.HasValue = true) Then
                command.Parameters(106).Value = CType(CSTtover11.Value,Integer)
            Else
                command.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (CSTtover12.HasValue = true) Then
                command.Parameters(107).Value = CType(CSTtover12.Value,Integer)
            Else
                command.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (CSTPay1.HasValue = true) Then
                command.Parameters(108).Value = CType(CSTPay1.Value,Integer)
            Else
                command.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (CSTPay2.HasValue = true) Then
                command.Parameters(109).Value = CType(CSTPay2.Value,Integer)
            Else
                command.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (CSTPay3.HasValue = true) Then
                command.Parameters(110).Value = CType(CSTPay3.Value,Integer)
            Else
                command.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (CSTPay4.HasValue = true) Then
                command.Parameters(111).Value = CType(CSTPay4.Value,Integer)
            Else
                command.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (CSTPay5.HasValue = true) Then
                command.Parameters(112).Value = CType(CSTPay5.Value,Integer)
            Else
                command.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (CSTPay6.HasValue = true) Then
                command.Parameters(113).Value = CType(CSTPay6.Value,Integer)
            Else
                command.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (CSTPay7.HasValue = true) Then
                command.Parameters(114).Value = CType(CSTPay7.Value,Integer)
            Else
                command.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (CSTPay8.HasValue = true) Then
                command.Parameters(115).Value = CType(CSTPay8.Value,Integer)
            Else
                command.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (CSTPay9.HasValue = true) Then
                command.Parameters(116).Value = CType(CSTPay9.Value,Integer)
            Else
                command.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (CSTPay10.HasValue = true) Then
                command.Parameters(117).Value = CType(CSTPay10.Value,Integer)
            Else
                command.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (CSTPay11.HasValue = true) Then
                command.Parameters(118).Value = CType(CSTPay11.Value,Integer)
            Else
                command.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (CSTPay12.HasValue = true) Then
                command.Parameters(119).Value = CType(CSTPay12.Value,Integer)
            Else
                command.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_id Is Nothing) Then
                command.Parameters(120).Value = Global.System.DBNull.Value
            Else
                command.Parameters(120).Value = CType(Original_id,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update1( _
                    ByVal assessno1 As String,  _
                    ByVal submitedby1 As String,  _
                    ByVal juridiction1 As String,  _
                    ByVal orderno1 As String,  _
                    ByVal orderdt1 As Global.System.Nullable(Of Date),  _
                    ByVal assessdate1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_id As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(14)
            If (assessno1 Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(assessno1,String)
            End If
            If (submitedby1 Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(submitedby1,String)
            End If
            If (juridiction1 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(juridiction1,String)
            End If
            If (orderno1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(orderno1,String)
            End If
            If (orderdt1.HasValue = true) Then
                command.Parameters(4).Value = CType(orderdt1.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (assessdate1.HasValue = true) Then
                command.Parameters(5).Value = CType(assessdate1.Value,Date)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_id Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Original_id,String)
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
