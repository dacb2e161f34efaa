' Copies one dealer's details into a year folder under the path in TxtEVatPath.
' SetYearWiseDealerDet opens that year's Assesses.mdb on the shared AssYrCn connection and finds
' or creates the dealer's Assesses row. It then makes sure a per-dealer Assesses_Master.mdb exists
' in a folder named by the id, fills its tables, and hands the connection to MainRetData. Dealer
' fields such as TinNo, BName and FileNo come from class state, and failures are added to ErrStr
' instead of being thrown. SetQuateStr escapes each text value placed inside the SQL strings.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports Microsoft.VisualBasic


Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Id is passed ByVal, so the id finally chosen leaves the method only through DestAssId. All
    ''' steps sit inside one outer Try, so an early failure skips the rest and leaves a single /049/
    ''' line in ErrStr.
    ''' </summary>
    Public Sub SetYearWiseDealerDet(ByVal YearVal As Integer, ByVal Id As Integer)
        Dim AssMasterCn As OleDb.OleDbConnection
        Dim ChkStr As String
        Dim DestAss As Integer
        Dim NatArr(14, 1) As Integer

        ' AssYrCn is shared across calls. Closing it first lets its ConnectionString be replaced
        ' for this year, and it also closes a connection left open when an earlier call ended in
        ' the outer Catch.
        If AssYrCn.State = ConnectionState.Open Then
            AssYrCn.Close()
        End If
        Try
            AssYrCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TxtEVatPath.Text & "\Data\" & YearVal & "\Assesses.mdb"
            AssYrCn.Open()
            DestAss = 0
            ' A dealer already stored with the same TinNo is reused. Its id replaces Id, and the
            ' nonzero DestAss skips every insert below.
            If TinNo.Trim() <> "" Then
                DestAss = Val(GetValue(AssYrCn, "Select id from Assesses where tinno = '" & SetQuateStr(TinNo) & "'"))
                If DestAss > 0 Then
                    Id = DestAss
                End If
            End If
            ' For a new dealer, a fresh id comes from GetNextId when no Id was given or the given
            ' Id already has a row. For example, Id 5 with an existing row 5 gets the next id
            ' instead. Or does not short-circuit, so the lookup query runs even when Id is 0.
            If DestAss = 0 AndAlso (Id = 0 Or Val(GetValue(AssYrCn, "Select id from Assesses where id = '" & Id & "'")) > 0) Then
                Id = GetNextId(AssYrCn, "Assesses", "Id")
            End If
            If Id > 0 Then
                DestAssId = Id
            End If
            If DestAss = 0 Then
                Try
                    ' The row is inserted first, and eFileApl is set by a separate update. RetType
                    ' goes into lumpsum unquoted, as a number.
                    DBQuery(AssYrCn, "Insert into Assesses (id,Aname,FileNo,Area,City,PanNo,Status,emailid,tinno,tindate,cstno,cstdate,type,enroll,regno,juris,tpno,mobile,lumpsum) " & _
                                     "values('" & Id & "','" & SetQuateStr(BName) & "','" & SetQuateStr(FileNo) & "','" & SetQuateStr(Area) & "','" & SetQuateStr(City) & "','" & SetQuateStr(PanNo) & "','" & SetQuateStr(CatVal) & "','" & SetQuateStr(EMail) & "','" & SetQuateStr(TinNo) & "','" & _
                                           SetQuateStr(TinDt) & "','" & SetQuateStr(CstNo) & "','" & SetQuateStr(CstDt) & "','" & SetQuateStr(RetPerd) & "','" & SetQuateStr(PEnrol) & "','" & SetQuateStr(PRegno) & "','" & SetQuateStr(Juris) & "','" & SetQuateStr(Phone) & "','" & SetQuateStr(Mobile) & "'," & RetType & ")", True)
                    DBQuery(AssYrCn, "Update Assesses Set [eFileApl] = 'Yes' where id='" & Id & "'", False)
                Catch
                    ' Each failure adds one line: the trimmed BName, a step tag and the error
                    ' text, padded to 100 characters and ended with LF, e.g. "ABC /ASSINS/001/
                    ' ..." followed by spaces.
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /ASSINS/001/ " & Err.Description, 100, " ") & LF
                End Try
            End If
            ' A dealer folder with no master database gets a copy of the updatedb89 template. The
            ' listed tables are then emptied so the copy starts without data rows.
            If My.Computer.FileSystem.FileExists(TxtEVatPath.Text & "\Data\" & YearVal & "\" & Id & "\Assesses_Master.mdb") = False Then
                My.Computer.FileSystem.CopyFile(TxtEVatPath.Text & "\updatedb89\Assesses_Master.mdb", TxtEVatPath.Text & "\Data\" & YearVal & "\" & Id & "\Assesses_Master.mdb")
                ClearTableData(TxtEVatPath.Text & "\Data\" & YearVal & "\" & Id & "\Assesses_Master.mdb", _
                               New String() {"amt204", "AnnxComm", "anx", "anx3", "Assesses_master", "Audit", "AuditAnnx", "AuditCmlt", "AuditComm", "AuditGoods", "BankAccts", _
                                             "Branches", "challan", "commodities", "ContStover", "CstAppdx", "CSTAppl", "CSTDet", "customer", "detsp", "Employer", "F202_1", _
                                             "F203", "F204", "general1", "godown", "info", "manager", "nature", "otherinfo", "Owner", "part1", "part2", "part3", "part4", "part5", "part6", "Partners", "perc201", _
                                             "perc202", "percprint", "permite", "print", "prnbnk", "production_capacity", "production_master", "purch213", "purchase", _
                                             "purchase_comm", "ret212", "ret3B", "sale213", "sales", "sales_comm", "stock", "stock1", "sturnover", "supplier", "tinno"})
            End If
            AssMasterCn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TxtEVatPath.Text & "\Data\" & YearVal & "\" & Id & "\Assesses_Master.mdb")
            AssMasterCn.Open()

            ' CSTChallan is created on every call, whether the database was just copied or already
            ' existed.
            DBQuery(AssMasterCn, "Create Table CSTChallan ([TABID] DOUBLE,[FROMDATE] TEXT,[TODATE] TEXT,[CHLNO] TEXT(50),[CHLDATE] DATETIME,[SUBDATE] DATETIME,[CHLAMT] DOUBLE,[BNKNAME] TEXT(100),[BRCHNAME] TEXT(100),[CHLPRD] DOUBLE)", False)
            Dim PermNo As String = ""
            ' Year 2009 reads the Lump0910 column of mparty, and every other year reads Lump0809,
            ' matched by the trimmed FileNo on SrcAssCn.
            If YearVal = 2009 Then
                PermNo = GetDbfValue(SrcAssCn, "Select Lump0910 from mparty where File_No = '" & SetQuateStr(FileNo.Trim) & "'", "", "")
            Else
                PermNo = GetDbfValue(SrcAssCn, "Select Lump0809 from mparty where File_No = '" & SetQuateStr(FileNo.Trim) & "'", "", "")
            End If
            Try
                ' Only a new dealer gets an Assesses_Master row. The update that follows has no
                ' WHERE clause, so it sets these fields on every row of this dealer's table, for
                ' new and existing dealers alike.
                If DestAss = 0 Then
                    DBQuery(AssMasterCn, "Insert into Assesses_Master (assessesid) values('" & Id & "')", True)
                End If
                DBQuery(AssMasterCn, "Update Assesses_Master Set [rbfno] = '" & SetQuateStr(Add1) & "',[building] = '" & SetQuateStr(Add2) & "',[rsl] = ' ',[alw] = '" & SetQuateStr(Area) & "'," & _
                                     "[postoffice] = '" & SetQuateStr(Area) & "',[taluka] = ' ',[city] = '" & SetQuateStr(City) & "',[district] = ' ',[pincode] = '" & SetQuateStr(Pin) & "',[tpno] = '" & SetQuateStr(Phone) & "',[faxno] = ' '," & _
                                     "[emailid] = '" & SetQuateStr(EMail) & "',[website] = ' ',[bname] = '" & SetQuateStr(BName) & "',[panno] = '" & SetQuateStr(PanNo) & "',[iecode] = '" & SetQuateStr(IECode) & "',[ceregno] = '" & SetQuateStr(CeRegNo) & "',[eessvsno] = '" & SetQuateStr(EESSvsNo) & "'," & _
                                     "[enroll] = '" & SetQuateStr(PEnrol) & "',[regno] = '" & SetQuateStr(PRegno) & "',[status] = '" & SetQuateStr(CatVal1) & "',[detailprop] = ' ',[tinno] = '" & SetQuateStr(TinNo) & "',[fileno] = '" & SetQuateStr(FileNo) & "',[type] = '" & SetQuateStr(RetPerd) & "',[cstno] = '" & SetQuateStr(CstNo) & "',[cstdate] = '" & SetQuateStr(CstDt) & "'," & _
                                     "[exemption] = 0,[deferment] = 0,[shd3] = 0,[juris] = '" & SetQuateStr(Juris) & "',[addressj] = ' ',[state] = '" & SetQuateStr(State) & "',[tpno2] = '" & SetQuateStr(Phone2) & "',[mobile] = '" & SetQuateStr(Mobile) & "',[tindate] = '" & SetQuateStr(TinDt) & "',[lumpsum] = " & RetType & ",[PermNo] = '" & SetQuateStr(PermNo) & "'," & _
                                     "[ServTxNo] = '',[SSINo] = '',[AuditorNm] = '',[MembNo] = '',[RetTyConv] = ' ',[ConvMon] = ' ',[GRPNM] = ' ',[MunicNo] = ' ',[AdtApl] = 'No',[eFileApl] = 'Yes'", False)
            Catch
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /ASSMASTINS/002/ " & Err.Description, 100, " ") & LF
            End Try

            ' Unlike the steps guarded by DestAss, these run for existing dealers too: first
            ' Part_Com with code 1, then Part_Pur with code 2.
            InsMastCommDet(AssMasterCn, "Part_Com", 1, Id, YearVal)
            InsMastCommDet(AssMasterCn, "Part_Pur", 2, Id, YearVal)

            If DestAss = 0 Then
                Try
                    ' NatArr uses indexes 1 to 14 of column 1; index 0 is never written to the Nature table.
                    GetSrNature(Nat1, NatArr)
                    GetSrNature(Nat2, NatArr)
                    GetSrNature(Nat3, NatArr)
                Catch
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /NATURE/003/ " & Err.Description, 100, " ") & LF
                End Try

                Try
                    ' After the id, the values are column 1 of rows 1 to 14, in index order.
                    DBQuery(AssMasterCn, "Insert Into Nature Values('" & Id & "'," & NatArr(1, 1) & "," & NatArr(2, 1) & "," & NatArr(3, 1) & "," & NatArr(4, 1) & "," & NatArr(5, 1) & "," & NatArr(6, 1) & "," & NatArr(7, 1) & "," & NatArr(8, 1) & "," & NatArr(9, 1) & "," & NatArr(10, 1) & "," & NatArr(11, 1) & "," & NatArr(12, 1) & "," & NatArr(13, 1) & "," & NatArr(14, 1) & ")", True)
                Catch
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /INSNATR/004/ " & Err.Description, 100, " ") & LF
                End Try

                Try
                    ' Only the VName and VDesg positions get values; the other text columns are
                    ' stored empty.
                    DBQuery(AssMasterCn, "Insert Into OtherInfo values ('" & Id & "','','','','','" & SetQuateStr(VName) & "','" & SetQuateStr(VDesg) & "','')", True)
                Catch
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /OTHINFO/005/ " & Err.Description, 100, " ") & LF
                End Try

                Try
                    ' The string returned by GetOwnerDet feeds both the branch step and the
                    ' partner step. A failure in any of the three is dropped without an ErrStr
                    ' entry.
                    ChkStr = GetOwnerDet(AssMasterCn)
                    GetBranchDet(AssMasterCn, ChkStr)
                    GetPartnerDet(AssMasterCn, ChkStr)
                Catch
                End Try
            End If
            ' Before MainRetData runs for this dealer and year, these class fields are given new
            ' empty lists.
            ChkDateArr = New ArrayList
            ChkArr = New ArrayList
            ChkResArr = New ArrayList

            MainRetData(AssMasterCn, Id, YearVal)

            AssYrCn.Close()
            AssMasterCn.Close()
        Catch
            ' Unlike the inner tags, this outer tag carries no dealer name.
            ErrStr = ErrStr & padright("YearOpen/YearCon/049/ " & Err.Description, 100, " ") & LF
        End Try
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal. For example,
    ''' Owner's Shop becomes Owner''s Shop.
    ''' </summary>
    Public Function SetQuateStr(ByVal ReplStr As String) As String
        ReplStr = ReplStr.Replace("'", "''")
        Return ReplStr
    End Function
End Class
