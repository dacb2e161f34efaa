' Reads figures from dBASE tables through ODBC and writes invoice data into a second database
' reached through OLE DB, as part of the SetTrfPath form. GetPrevRetVal totals turnover and
' purchases for the periods before the one coded in CodeStr, and hands the first period over to
' GetPrevTurnover, which reads the previous year's closing period from another folder instead.
' Import201202AB walks one file's invoice rows and their goods rows, inserting each into the
' destination tables and calling SetCustSupl to find or create the matching customer or supplier.
' Most failures are not raised: the catch blocks append a 100-character line with a code to the
' shared ErrStr, and processing moves on.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports SMelviZa.FuncModule

Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns a two-element array where index 0 is the previous year's closing-period turnover and
    ''' index 1 its purchase total. Both stay 0 unless CodeStr marks the first period and the
    ''' previous-year folder exists.
    ''' </summary>
    Public Function GetPrevTurnover(ByVal SrcPartCn As OdbcConnection, ByVal CodeStr As String, ByVal YearVal As Integer) As Double()
        Dim RArr(1) As Double
        RArr(0) = 0
        RArr(1) = 0

        Try
            ' Characters 6 to 8 of CodeStr hold the period code, and only the first month (M01) or
            ' first quarter (Q01) needs the previous year.
            If Mid(CodeStr, 6, 3) = "M01" Or Mid(CodeStr, 6, 3) = "Q01" Then
                ' The folder name pairs the prior year with the last two digits of the current
                ' one, so YearVal 2012 looks for "2011-12" under the path in TxtSatVatPath.
                If My.Computer.FileSystem.DirectoryExists(TxtSatVatPath.Text & "\" & YearVal - 1 & "-" & YearVal.ToString.Substring(2)) Then
                    Try
                        Dim SrcMastFile, SrcMonth, SrcOwnerWhere, SrcRcWhere As String
                        Dim SrcYearPath As String = TxtSatVatPath.Text & "\" & YearVal - 1 & "-" & YearVal.ToString.Substring(2)
                        Dim SrcYearCn As New System.Data.Odbc.OdbcConnection("Dsn=dBASE Files;dbq=" & SrcYearPath & "\" & ";driverid=533;maxbuffersize=2048;pagetimeout=5")
                        SrcYearCn.Open()

                        SrcMastFile = Mid(CodeStr, 6, 1)
                        ' The previous year's closing period is chosen by type: monthly codes
                        ' become M12 and quarterly codes become Q04.
                        SrcMonth = SrcMastFile & IIf(SrcMastFile = "Q", 4, 12).ToString.PadLeft(2, "0")

                        ' Rows are matched on the trimmed first five characters of CODE, the
                        ' period in characters 6 to 8, and a marker in character 13. The two
                        ' clauses differ only in that marker, O or R.
                        SrcOwnerWhere = " WHERE TRIM(MID(CODE,1,5)) = '" & Mid(CodeStr, 1, 5).Trim & "' and MID(CODE,6,3) = '" & SrcMonth & "' And Mid([CODE],13,1)='O'"

                        SrcRcWhere = " WHERE TRIM(MID(CODE,1,5)) = '" & Mid(CodeStr, 1, 5).Trim & "' and MID(CODE,6,3) = '" & SrcMonth & "' And Mid([CODE],13,1)='R'"

                        Dim RcVar, ExemPv, TotTurnVar As Double

                        ' The R row is tried first. If its turnover is nonzero, every purchase
                        ' query below also switches to the R clause; otherwise the O row is used
                        ' for both.
                        RcVar = Val(GetDbfValue(SrcYearCn, "Select TURN_OVER from NTURNOVE " & SrcRcWhere, "TURNOVER.Dbf", "NTURNOVE.Dbf"))
                        If RcVar <> 0 Then
                            RArr(0) = RcVar
                            SrcOwnerWhere = SrcRcWhere
                        Else
                            RArr(0) = Val(GetDbfValue(SrcYearCn, "Select TURN_OVER from NTURNOVE " & SrcOwnerWhere, "TURNOVER.Dbf", "NTURNOVE.Dbf"))
                        End If

                        Dim TotPur1, TotPur2, TotPur3, TotPur4, TotPur As Double

                        ' Val turns a blank or non-numeric result into 0, so a missing row adds
                        ' nothing. Purchases are summed in four rate bands (1, 4, 12.5 and all
                        ' other rates) whose sum is the total.
                        TotPur1 = Val(GetDbfValue(SrcYearCn, "Select Sum(TOT_PUR) from NPur_S" & SrcOwnerWhere & " and RATE = 1", "Pur_S.Dbf", "NPur_S.Dbf"))
                        TotPur2 = Val(GetDbfValue(SrcYearCn, "Select Sum(TOT_PUR) from NPur_S" & SrcOwnerWhere & " and RATE = 4", "Pur_S.Dbf", "NPur_S.Dbf"))
                        TotPur3 = Val(GetDbfValue(SrcYearCn, "Select Sum(TOT_PUR) from NPur_S" & SrcOwnerWhere & " and RATE = 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
                        TotPur4 = Val(GetDbfValue(SrcYearCn, "Select Sum(TOT_PUR) from NPur_S" & SrcOwnerWhere & " and RATE <> 1 and RATE <> 4 and RATE <> 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
                        TotPur = TotPur1 + TotPur2 + TotPur3 + TotPur4

                        ExemPv = Val(GetDbfValue(SrcYearCn, "Select EXEMP51 from NPURCHAS" & SrcOwnerWhere, "PURCHASE.Dbf", "NPURCHAS.Dbf"))
                        TotTurnVar = Val(GetDbfValue(SrcYearCn, "Select RDPUR from NPURCHAS" & SrcOwnerWhere, "PURCHASE.Dbf", "NPURCHAS.Dbf"))

                        ' Purchase figure = rate-band purchases + EXEMP51 + RDPUR; for example,
                        ' 1000 + 200 + 50 gives 1250.
                        RArr(1) = TotPur + ExemPv + TotTurnVar

                    Catch
                        ' An error inside the prior-year read is logged with code 034, and the
                        ' array keeps whatever was already set before the failure.
                        ErrStr = ErrStr & padright(BName.ToString.Trim & " /LMPRVYR/034/ " & Err.Description, 100, " ") & LF
                    End Try
                End If
            End If
        Catch
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /LMPRVTOVER/033/ " & Err.Description, 100, " ") & LF
        End Try

        Return RArr
    End Function

    ''' <summary>
    ''' Returns turnover (index 0) and purchase total (index 1), summed over every earlier period of
    ''' the same year read through SrcPartCn. For period 1 it uses the previous year's closing
    ''' figures instead.
    ''' </summary>
    Public Function GetPrevRetVal(ByVal SrcPartCn As OdbcConnection, ByVal CodeStr As String, ByVal YearVal As Integer) As Double()
        Dim RArr(1) As Double
        RArr(0) = 0
        RArr(1) = 0

        Try

            Dim RcVar, TotTurnVar As Double
            RcVar = 0
            TotTurnVar = 0

            Dim Mno As Integer

            ' Characters 7 and 8 of CodeStr are read as the period number. A non-numeric value
            ' throws, and the silent outer Catch then returns zeros.
            Mno = CInt(Mid(CodeStr, 7, 2))

            ' For example, period 04 gives Mno 3, and the loop reads periods 03, 02 and 01 in that
            ' order. A period of 0 or above 13 leaves the loop unrun and returns zeros.
            If Mno <> 1 Then
                Mno = Mno - 1
                If Mno <= 12 Then
                    Do While Mno >= 1
                        Try

                            Dim SrcOwnerWhere, SrcRcWhere As String

                            ' Only characters 7 and 8 of CODE are matched here, so the M or Q
                            ' letter in character 6 is not checked.
                            SrcOwnerWhere = " WHERE TRIM(MID(CODE,1,5)) = '" & Mid(CodeStr, 1, 5).Trim & "' and MID(CODE,7,2) = '" & Mno.ToString.PadLeft(2, "0") & "' And Mid([CODE],13,1)='O'"

                            SrcRcWhere = " WHERE TRIM(MID(CODE,1,5)) = '" & Mid(CodeStr, 1, 5).Trim & "' and MID(CODE,7,2) = '" & Mno.ToString.PadLeft(2, "0") & "' And Mid([CODE],13,1)='R'"

                            Dim Rcvar1, Ownervar1, TurnVar, ExemPv As Double

                            Rcvar1 = 0
                            ' The same R-before-O preference applies: a nonzero R turnover makes
                            ' this period's purchase queries use the R row.
                            Ownervar1 = Val(GetDbfValue(SrcPartCn, "Select TURN_OVER from NTURNOVE" & SrcRcWhere, "TURNOVER.Dbf", "NTURNOVE.Dbf"))
                            If Ownervar1 <> 0 Then
                                Rcvar1 = Ownervar1
                                SrcOwnerWhere = SrcRcWhere
                            Else
                                Rcvar1 = Val(GetDbfValue(SrcPartCn, "Select TURN_OVER from NTURNOVE" & SrcOwnerWhere, "TURNOVER.Dbf", "NTURNOVE.Dbf"))
                            End If

                            Dim TotPur1, TotPur2, TotPur3, TotPur4, TotPur As Double

                            TotPur1 = Val(GetDbfValue(SrcPartCn, "Select TOT_PUR from NPur_S" & SrcOwnerWhere & " and RATE = 1", "Pur_S.Dbf", "NPur_S.Dbf"))
                            TotPur2 = Val(GetDbfValue(SrcPartCn, "Select TOT_PUR from NPur_S" & SrcOwnerWhere & " and RATE = 4", "Pur_S.Dbf", "NPur_S.Dbf"))
                            TotPur3 = Val(GetDbfValue(SrcPartCn, "Select TOT_PUR from NPur_S" & SrcOwnerWhere & " and RATE = 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
                            TotPur4 = Val(GetDbfValue(SrcPartCn, "Select TOT_PUR from NPur_S" & SrcOwnerWhere & " and RATE <> 1 and RATE <> 4 and RATE <> 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
                            TotPur = TotPur1 + TotPur2 + TotPur3 + TotPur4

                            ExemPv = Val(GetDbfValue(SrcPartCn, "Select EXEMP51 from NPURCHAS" & SrcOwnerWhere, "PURCHASE.Dbf", "NPURCHAS.Dbf"))
                            TurnVar = Val(GetDbfValue(SrcPartCn, "Select RDPUR from NPURCHAS" & SrcOwnerWhere, "PURCHASE.Dbf", "NPURCHAS.Dbf"))

                            ' Totals are added only at the end of each period, so a period that
                            ' fails part-way is logged with code 035 and contributes nothing.
                            RcVar = RcVar + (TotPur + ExemPv + TurnVar)
                            TotTurnVar = TotTurnVar + Rcvar1
                        Catch
                            ErrStr = ErrStr & padright(BName.ToString.Trim & " /LMPRVPRD/035/ " & Err.Description, 100, " ") & LF
                        End Try
                        ' The decrement sits outside the Try, so a failing period cannot stall the
                        ' loop.
                        Mno = Mno - 1
                    Loop
                End If

                RArr(0) = TotTurnVar
                RArr(1) = RcVar
            Else
                ' Period 1 has no earlier period in the year, so the previous year's closing
                ' period supplies both values.
                RArr = GetPrevTurnover(SrcPartCn, CodeStr, YearVal)
            End If

        Catch
        End Try


        Return RArr


    End Function

    ''' <summary>
    ''' Imports one file's invoices from a dBASE master table and its goods detail table into the
    ''' destination tables, tagging each row with Id. TblCnt picks the party table and decides
    ''' whether the I_ADDVAL amount counts.
    ''' </summary>
    Public Sub Import201202AB(ByVal SrcYearPath As String, ByVal SrcYearCn As OdbcConnection, ByVal AssMastCn As OleDb.OleDbConnection, ByVal SrcMastTblNm As String, ByVal SrcDetTblNm As String, ByVal DestMastTblNm As String, ByVal DestDetTblNm As String, ByVal TblCnt As Integer, ByVal Id As Integer)

        Dim SrcSMastTblNm As String

        ' The working table name is "N" plus the source name, cut to eight characters; for
        ' example, SALES201A gives NSALES20.
        SrcSMastTblNm = "N" & SrcMastTblNm

        If SrcSMastTblNm.Length > 8 Then SrcSMastTblNm = Mid(SrcSMastTblNm, 1, 8)

        Try
            ' The N-prefixed file given to SetDbfForUse is the one queried below. It is deleted
            ' once the import ends, whether or not the import succeeded.
            SetDbfForUse(SrcYearPath & "\" & SrcMastTblNm & ".dbf", SrcYearPath & "\" & SrcSMastTblNm & ".dbf", -1)
            Try
                ' Only rows of the current FileNo are read, oldest bill date first, so sale ids
                ' are allocated in date order.
                Dim InvClient = New OdbcCommand("select * from " & SrcSMastTblNm & " where FILE_NO = ? ORDER BY BILL_DT", SrcYearCn)
                InvClient.Parameters.AddWithValue("?", RTrim(FileNo))
                Dim InvReader = InvClient.ExecuteReader()
                Do While InvReader.Read()
                    Try
                        Dim DestSaleId As Integer

                        ' The sale id is taken before the goods rows so that each goods row can
                        ' carry it in invno. The master row itself is inserted only after all its
                        ' goods.
                        DestSaleId = GetNextId(AssMastCn, DestMastTblNm, "saleid")

                        Dim SrcBillDt = InvReader.Item("BILL_DT")
                        ' The goods lookup and the ddate field use the raw BILL_DT from the
                        ' reader, not SrcBillDt.
                        SetDateInString(SrcBillDt)

                        ' InvDetails holds, in order, the bill number, date, total, dealer name
                        ' and TIN; the indexes used below rely on this order.
                        Dim InvDetails() As Object = {InvReader.Item("BILL_NO").ToString, SrcBillDt, InvReader.Item("TOTAL").ToString, InvReader.Item("DEAL_NAME").ToString, InvReader.Item("TINNO").ToString}

                        Dim tTaxSum, SysValue, OSIValue, AddTxVal As Double
                        tTaxSum = 0
                        SysValue = 0
                        OSIValue = 0
                        AddTxVal = 0

                        Dim SrcSDetTblNm As String = "N" & SrcDetTblNm
                        If SrcSDetTblNm.Length > 8 Then SrcSDetTblNm = Mid(SrcSDetTblNm, 1, 8)
                        ' The detail working file is prepared and deleted again for every invoice.
                        SetDbfForUse(SrcYearPath & "\" & SrcDetTblNm & ".dbf", SrcYearPath & "\" & SrcSDetTblNm & ".dbf", -1)

                        ' Goods rows are matched to the invoice on file number, bill number and
                        ' bill date together.
                        Dim GoodsCmd = New OdbcCommand("Select * from " & SrcSDetTblNm & " where File_No = ? and Bill_No = ? and Bill_DT = ?", SrcYearCn)
                        GoodsCmd.Parameters.AddWithValue("?", RTrim(FileNo))
                        GoodsCmd.Parameters.AddWithValue("?", InvReader.Item("BILL_NO"))
                        GoodsCmd.Parameters.AddWithValue("?", InvReader.Item("BILL_DT"))
                        Dim GoodsReader = GoodsCmd.ExecuteReader()
                        Dim DestDetId As Integer
                        Dim CommIdVar As Integer

                        Do While GoodsReader.Read()
                            Try

                                DestDetId = GetNextId(AssMastCn, DestDetTblNm, "GoodId")

                                ' Each destination row is first inserted with only its keys and
                                ' then filled by an update keyed on the new id.
                                DBQuery(AssMastCn, "Insert Into " & DestDetTblNm & " (assessesid,goodid) Values ('" & Id & "','" & DestDetId & "')", True)

                                'Get Commodity Percentage
                                'Match Commodity  and Get Commodity Code
                                CommIdVar = Val(GetValue(AssMastCn, "Select id from Commodities where ComPrn = '" & SetQuateStr(GoodsReader.Item("I_COMM").ToString) & "' and (spoptn = 0 or spoptn = " & IIf(TblCnt = 11, 1, 2) & ")"))

                                Dim AdPerc As Double
                                ' The commodity id above is matched by ComPrn against I_COMM, with
                                ' spoptn 0 or the option for this table (1 when TblCnt is 11,
                                ' otherwise 2).
                                AdPerc = Val(GetValue(AssMastCn, "Select AddPerc from Commodities where Id = " & CommIdVar))

                                'Taxable Amounts
                                Dim TaxabAmt As Double
                                TaxabAmt = 0
                                ' Only TblCnt 1 and 2 carry the I_ADDVAL amount; other tables
                                ' store 0 in AddTx.
                                If TblCnt = 1 Or TblCnt = 2 Then
                                    TaxabAmt = Val(GoodsReader.Item("I_ADDVAL").ToString)
                                End If

                                ' Line total = I_VALUE + AMT + AddTx; for example, a value of
                                ' 1000, tax of 40 and extra of 10 give 1050.
                                DBQuery(AssMastCn, "Update " & DestDetTblNm & " Set " & "[goods] = '" & SetQuateStr(GoodsReader.Item("I_COMM").ToString) & "'," & _
                                        "[valgoods] = " & Val(GoodsReader.Item("I_VALUE").ToString) & "," & _
                                        "[tax] = " & Val(GoodsReader.Item("AMT").ToString) & "," & _
                                        "[total] = " & Val(GoodsReader.Item("I_VALUE").ToString) + Val(GoodsReader.Item("AMT").ToString) + TaxabAmt & "," & _
                                        "[invno] = '" & DestSaleId & "'," & _
                                        "[perc] = " & Val(GoodsReader.Item("I_RATE").ToString) & "," & _
                                        "[comid] = '" & CommIdVar & "'," & _
                                        "[AddRt] = " & AdPerc & "," & _
                                        "[AddTx] = " & TaxabAmt & " where GoodId = '" & DestDetId & "'", True)

                                ' These running sums feed the invoice's gbill, gtax and AddTx. A
                                ' goods row that fails before this point is logged with its code
                                ' and adds nothing.
                                SysValue = SysValue + Val(GoodsReader.Item("I_VALUE").ToString)
                                OSIValue = OSIValue + Val(GoodsReader.Item("AMT").ToString)
                                AddTxVal = AddTxVal + TaxabAmt
                            Catch
                                ErrStr = ErrStr & padright(BName.ToString.Trim & " /INVDET" & TblCnt.ToString & "/039/ " & Err.Description, 100, " ") & LF
                            End Try
                        Loop
                        GoodsCmd.Dispose()
                        GoodsReader.Close()

                        If My.Computer.FileSystem.FileExists(SrcYearPath & "\" & SrcSDetTblNm & ".dbf") = True Then
                            My.Computer.FileSystem.DeleteFile(SrcYearPath & "\" & SrcSDetTblNm & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                        End If
                        ' The grand total is the sum of the three running totals; for example,
                        ' 1000 + 40 + 10 = 1050.
                        tTaxSum = SysValue + OSIValue + AddTxVal

                        ' Parties are resolved only for TblCnt 1 (customers) and 2 (suppliers);
                        ' any other table stores custno -1.
                        Dim SrcSparty = -1
                        If TblCnt = 1 Then
                            SrcSparty = SetCustSupl(AssMastCn, "Customer", InvDetails(3), InvDetails(4), "CustId")
                        ElseIf TblCnt = 2 Then
                            SrcSparty = SetCustSupl(AssMastCn, "Supplier", InvDetails(3), InvDetails(4), "SuplId")
                        End If

                        DBQuery(AssMastCn, "Insert Into " & DestMastTblNm & " (assessesid,saleid) Values ('" & Id & "','" & DestSaleId & "')", True)

                        ' month takes characters 4 and 5 of the converted date, so a dd/mm/yyyy
                        ' string such as 15/04/2012 gives 4. ddate wraps the raw BILL_DT in #
                        ' signs as a date literal.
                        DBQuery(AssMastCn, "Update " & DestMastTblNm & " Set" & " [invno] = '" & SetQuateStr(InvDetails(0).ToString) & "'," & _
                                   "[date] = '" & InvDetails(1) & "'," & _
                                   "[name] = '" & SetQuateStr(InvDetails(3).ToString) & "'," & _
                                   "[rcno] = '" & SetQuateStr(InvDetails(4).ToString) & "'," & _
                                   "[gtotal] = " & tTaxSum & "," & _
                                   "[month] = '" & Val(Mid(InvDetails(1), 4, 2)) & "'," & _
                                   "[custno] = " & SrcSparty & "," & _
                                   "[gbill] = " & SysValue & "," & _
                                   "[gtax] = " & OSIValue & "," & _
                                   "[ddate] = #" & InvReader.Item("BILL_DT") & "#," & _
                                   "[AddTx] = " & AddTxVal & " where saleid  = '" & DestSaleId & "'", True)

                    Catch
                        ' A failing invoice is logged with code 038, and the loop moves on to the
                        ' next one.
                        ErrStr = ErrStr & padright(BName.ToString.Trim & " /INSINV" & TblCnt.ToString & "/038/ " & Err.Description, 100, " ") & LF
                    End Try
                Loop
                InvClient.Dispose()
                InvReader.Close()
            Catch
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /037/ " & Err.Description, 100, " ") & LF
            End Try
        Catch
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /INV201AB/036/ " & Err.Description, 100, " ") & LF
        End Try

        ' This runs outside the Try blocks, so the master working file is removed even after an
        ' error.
        If My.Computer.FileSystem.FileExists(SrcYearPath & "\" & SrcSMastTblNm & ".dbf") = True Then
            My.Computer.FileSystem.DeleteFile(SrcYearPath & "\" & SrcSMastTblNm & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
        End If
    End Sub

    ''' <summary>
    ''' Returns the id of the party with this exact name and rcno in TblNm, creating the row when
    ''' none exists.
    ''' </summary>
    Public Function SetCustSupl(ByVal AssMastCn As OleDb.OleDbConnection, ByVal TblNm As String, ByVal PartyNm As String, ByVal PartyTin As String, ByVal PartyIdFld As String) As Integer
        Dim PartyNo As Integer
        Dim SrcSuplId As Integer

        PartyNo = Val(GetValue(AssMastCn, "Select " & PartyIdFld & " from " & TblNm & " where [Name] = '" & SetQuateStr(PartyNm) & "' and [rcno] = '" & SetQuateStr(PartyTin) & "'"))

        ' A lookup result of 0 is treated as not found, so a new id is allocated.
        If PartyNo = 0 Then

            SrcSuplId = GetNextId(AssMastCn, TblNm, PartyIdFld)

            ' The new row takes the shared DestAssId as its Assessesid, and the update then sets
            ' its address, phone, mobile, fax, cst and state fields to blanks.
            DBQuery(AssMastCn, "Insert Into " & TblNm & " (Assessesid," & PartyIdFld & ") Values ('" & DestAssId & "','" & SrcSuplId & "')", True)

            DBQuery(AssMastCn, "Update " & TblNm & " Set [Name] = '" & SetQuateStr(PartyNm) & "',[RcNo] = '" & SetQuateStr(PartyTin) & "',[Add] = ' ',[Phone] = ' ',[mobile] = ' ',[fax] = ' ',[cst] = '',[state] = '' where " & PartyIdFld & " = '" & SrcSuplId & "'", True)
            Return SrcSuplId
        End If

        Return PartyNo

    End Function


End Class
