' Copies return figures from DBF tables, read through ODBC, into an OLE DB assessee database, and
' logs failures to ErrStr instead of throwing. ImportCSTCommDet turns the current source row into
' one Perc201 row. ImportLumpsumDet finds or creates an F202_1 header for the from-date and has
' SetLumpSPercDet write perc202 detail rows for it. It then sums those rows back and updates the
' header with totals. The detail inserts must come before the perc202 Sum queries, because the
' sums read the rows those calls add.
Imports System.Data.Odbc
Imports System.Data.OleDb
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads only the row SrcPartDr is already positioned on. TYPE_S 1 maps to EntType 1 with
    ''' Tax_Type 0, 2 maps to EntType 2 with Tax_Type 0, and 3 maps to EntType 1 with Tax_Type 1;
    ''' any other value leaves both at 0.
    ''' </summary>
    Sub ImportCSTCommDet(ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer)
        Dim RetId As Integer = 0
        Dim Dino As Integer = 0
        Dim TotVal, ValExclInc, ValInclInc As Double
        Dim TotTax As Double = 0
        Dim ValTrf As Double = 0
        Dim Int As Double = 0
        Dim TotVal1 As Double = 0
        Try

            Dim EntType, Tax_Type As Integer
            Select Case (Val(SrcPartDr!TYPE_S.ToString))
                Case 1
                    EntType = 1
                    Tax_Type = 0
                Case 2
                    EntType = 2
                    Tax_Type = 0
                Case 3
                    EntType = 1
                    Tax_Type = 1
            End Select

            ValTrf = Val(SrcPartDr.Item("RATE").ToString)
            TotTax = Val(SrcPartDr.Item("TAX_S").ToString)
            TotVal = Val(SrcPartDr.Item("TOT_SALE").ToString)
            ' In a single-line If both colon-separated statements depend on the condition, so type
            ' 3 stores tax and total as negatives: TOT_SALE 1000 and TAX_S 50 become -1000 and
            ' -50.
            If Val(SrcPartDr.Item("TYPE_S").ToString) = 3 Then TotTax = -TotTax : TotVal = -TotVal
            ' "Yes" means TOT_SALE already includes tax, so TOT_SALE 1050 with tax 50 gives 1000
            ' exclusive and 1050 inclusive. Otherwise TOT_SALE is exclusive, so 1000 plus 50 gives
            ' 1050 inclusive.
            If SrcPartDr.Item("SEP_TAX").ToString = "Yes" Then
                ValInclInc = TotVal
                ValExclInc = ValInclInc - TotTax
            Else
                ValExclInc = TotVal
                ValInclInc = ValExclInc + TotTax
            End If

            ' The percid column receives EntType, while enttype is always the literal 6. val2
            ' holds Tax_Type, goodid and type are 0, and RecId comes from GetNextId on perc201.
            DBQuery(AssMastCn, "Insert into Perc201 (assessesid,RecId,goodid,fdate,percid,enttype,val,rate,taxamt,tot,val2,type) values ('" & Id & "'," & GetNextId(AssMastCn, "perc201", "RecID") & _
                    ",0,'" & FDate & "','" & EntType & "',6," & ValExclInc & "," & ValTrf & "," & _
                    TotTax & "," & ValInclInc & "," & Tax_Type & ",0)", True)
        Catch ex As Exception
            ' Errors are appended to ErrStr as a line padded to 100 characters, tagged COMDET/021,
            ' and are not rethrown, so the caller goes on to its next row.
            ErrStr += padright(BName.ToString.Trim & " /COMDET/021/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub

    Sub ImportLumpsumDet(ByVal SrcPartCn As OdbcConnection, ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal YearVal As Integer)
        Try
            Dim Int As Double
            Dim ValidTo As Object
            Dim ChalNo As String
            Dim Bank, CondStr As String
            Dim TotValTaxGds As Double
            Dim TotTaxGds As Double
            Dim RetNo As Integer = -1

            ' The header lookup filters on FDate alone; when no row exists, Val of the empty
            ' result is 0, which selects the insert branch.
            RetNo = Val(GetValue(AssMastCn, "Select ret202id from F202_1 where FDate = '" & FDate & "'"))

            If RetNo = 0 Then
                ' Only the keys and dates are written here; every other header column is filled by
                ' the Update at the end of this method.
                RetNo = GetNextId(AssMastCn, "F202_1", "ret202id")
                DBQuery(AssMastCn, "Insert Into F202_1 (assessesid,ret202id,fdate,tdate) values ('" & Id & "','" & RetNo & "','" & FDate & "','" & TDate & "')", True)
            End If


            ' Matches source rows on the first eight characters and the thirteenth character of
            ' CODE. The string begins with WHERE so later queries can append " and RATE ..."
            ' conditions to it.
            CondStr = " WHERE MID(CODE,1,8) = '" & SetQuateStr(Mid(SrcPartDr.Item("CODE").ToString, 1, 8)) & "' AND MID(CODE,13,1) = '" & SetQuateStr(Mid(SrcPartDr.Item("CODE").ToString, 13, 1)) & "'"

            ' GetDbfValue receives both the original and the N-prefixed DBF file names, and the
            ' query addresses the N-prefixed table.
            Dim TotTurnOver As Double = Val(GetDbfValue(SrcPartCn, "Select TURN_OVER from NTURNOVE" & CondStr, "TURNOVER.Dbf", "NTURNOVE.Dbf"))
            Dim ExemptTurnOver As Double = Val(GetDbfValue(SrcPartCn, "Select EXEMP_52 from NTURNOVE" & CondStr, "TURNOVER.Dbf", "NTURNOVE.Dbf"))

            ' The previous-year table is keyed by the first five characters of CODE, trimmed, not
            ' by the CondStr match.
            Dim TurnoverPrevYr As Double = Val(GetDbfValue(SrcPartCn, "Select SALE_TURN from NPREVYR WHERE FILE_NO = '" & SetQuateStr(Mid(SrcPartDr("CODE"), 1, 5).Trim) & "'", "PREVYR.Dbf", "NPREVYR.Dbf"))

            Dim PRresofSTotToPeriod As Double()

            PRresofSTotToPeriod = New Double() {0, 0}

            ' Both branches make the same call, so the result is the same whether or not FDate
            ' starts with 01/04.
            If Mid(FDate, 1, 5) = "01/04" Then
                PRresofSTotToPeriod = GetPrevRetVal(SrcPartCn, SrcPartDr.Item("CODE").ToString, YearVal)
            Else
                PRresofSTotToPeriod = GetPrevRetVal(SrcPartCn, SrcPartDr.Item("CODE").ToString, YearVal)
            End If
            ' Element 0 goes to stottoperiod and element 1 to ptottoperiod in the Update below.
            Dim ResofSTotToPeriod As Double = PRresofSTotToPeriod(0)
            Dim ResofSTaxToPeriod As Double = PRresofSTotToPeriod(1)

            ' Rate 0.5 rows become perc202 rows with enttype 0 and all other rates become enttype
            ' 1. Each call returns the rate of the last row it read, or 0 when none matched.
            Dim ResofSPerc As Double = SetLumpSPercDet(SrcPartCn, AssMastCn, "Sale_S", "NSale_S", CondStr & " and RATE = 0.5", RetNo, Id, 0)
            Dim ManuPerc As Double = SetLumpSPercDet(SrcPartCn, AssMastCn, "Sale_S", "NSale_S", CondStr & " and RATE <> 0.5", RetNo, Id, 1)

            ' These sums cover every perc202 row with this ret202id and the given enttype,
            ' including the rows the two calls above just inserted.
            Dim ResofSVal As Double = Val(GetValue(AssMastCn, "Select Sum(val) from perc202 where enttype = 0 and ret202id = '" & RetNo & "'"))
            Dim ResofSTax As Double = Val(GetValue(AssMastCn, "Select Sum([taxamt]) from perc202 where enttype = 0 and ret202id = '" & RetNo & "'"))

            Dim ManuVal As Double = Val(GetValue(AssMastCn, "Select Sum([val]) from perc202 where enttype = 1 and ret202id = '" & RetNo & "'"))
            Dim ManuTax As Double = Val(GetValue(AssMastCn, "Select Sum([taxamt]) from perc202 where enttype = 1 and ret202id = '" & RetNo & "'"))


            Dim ResofPTotToPeriod As Double = Val(GetDbfValue(SrcPartCn, "Select TURNOVER from NPURCHAS" & CondStr, "PURCHASE.Dbf", "NPURCHAS.Dbf"))
            Dim ResofPExempt As Double = Val(GetDbfValue(SrcPartCn, "Select EXEMP51 from NPURCHAS" & CondStr, "PURCHASE.Dbf", "NPURCHAS.Dbf"))
            Dim ResofPFromReg As Double = Val(GetDbfValue(SrcPartCn, "Select RDPUR from NPURCHAS" & CondStr, "PURCHASE.Dbf", "NPURCHAS.Dbf"))
            Dim ResofPTotTurnPrevYr As Double = Val(GetDbfValue(SrcPartCn, "Select PUR_TURN from NPREVYR WHERE FILE_NO = '" & SetQuateStr(Mid(SrcPartDr("CODE"), 1, 5).Trim) & "'", "PREVYR.Dbf", "NPREVYR.Dbf"))

            ' Unregistered purchases fall into rate 1, 4, 12.5 and all other rates, and the four
            ' buckets partition the matching rows. Totals of 100, 200, 300 and 50 give 650 for
            ' PFromUnregVatSaleTot.
            Dim PFromUnregVatSaleTot1 As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TOT_PUR) from NPur_S" & CondStr & " and RATE = 1", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTot1Tax As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TAX_P) from NPur_S" & CondStr & " and RATE = 1", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTot4 As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TOT_PUR) from NPur_S" & CondStr & " and RATE = 4", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTot4Tax As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TAX_P) from NPur_S" & CondStr & " and RATE = 4", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTot12 As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TOT_PUR) from NPur_S" & CondStr & " and RATE = 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTot12Tax As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TAX_P) from NPur_S" & CondStr & " and RATE = 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTotOth As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TOT_PUR) from NPur_S" & CondStr & " and RATE <> 1 and RATE <> 4 and RATE <> 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))
            Dim PFromUnregVatSaleTotOthTax As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(TAX_P) from NPur_S" & CondStr & " and RATE <> 1 and RATE <> 4 and RATE <> 12.5", "Pur_S.Dbf", "NPur_S.Dbf"))

            Dim PFromUnregVatSaleTot As Double = PFromUnregVatSaleTot1 + PFromUnregVatSaleTot4 + PFromUnregVatSaleTot12 + PFromUnregVatSaleTotOth

            ' The lump-sum tax is resold-goods tax plus manufactured-goods tax.
            TotValTaxGds = ResofSTax + ManuTax
            TotTaxGds = Val(GetDbfValue(SrcPartCn, "Select Sum(disallow) from NTOT_TAX" & CondStr, "TOT_TAX.Dbf", "NTOT_TAX.Dbf"))
            ' Purchase tax is the disallowed amount plus the tax of all four purchase-rate
            ' buckets.
            TotTaxGds += PFromUnregVatSaleTot1Tax + PFromUnregVatSaleTot4Tax + PFromUnregVatSaleTot12Tax + PFromUnregVatSaleTotOthTax
            Int = Val(GetDbfValue(SrcPartCn, "Select sum([Int]) from NTOT_S" & CondStr, "TOT_S.Dbf", "NTOT_S.Dbf"))
            Dim PenaltyAmt As Double = Val(GetDbfValue(SrcPartCn, "Select Sum(Penalty) from NTOT_TAX" & CondStr, "TOT_TAX.Dbf", "NTOT_TAX.Dbf"))

            ChalNo = GetDbfValue(SrcPartCn, "Select CHALAN from NTOT_S" & CondStr, "TOT_S.Dbf", "NTOT_S.Dbf")
            ValidTo = GetDbfValue(SrcPartCn, "Select [DATE] from NTOT_S" & CondStr, "TOT_S.Dbf", "NTOT_S.Dbf")

            SetDateInString(ValidTo)

            ' ChalAmt is a String, so the line below uses VB numeric + on the string and the
            ' penalty, then stores the result back as text. Amt 1000 plus Int 20 gives "1020", and
            ' a penalty of 5 makes it "1025".
            Dim ChalAmt As String = Val(GetDbfValue(SrcPartCn, "Select sum([Amt]+[Int]) from NTOT_S" & CondStr, "TOT_S.Dbf", "NTOT_S.Dbf"))

            ChalAmt += PenaltyAmt

            Bank = GetDbfValue(SrcPartCn, "Select Bank from NTOT_S" & CondStr, "TOT_S.Dbf", "NTOT_S.Dbf")

            ' Other-rate purchase rows are written as perc202 enttype 2, which the enttype 0 and 1
            ' sums above do not include. The returned rate becomes percentoth.
            Dim PercOth As Double = SetLumpSPercDet(SrcPartCn, AssMastCn, "Pur_S", "NPur_S", CondStr & " and RATE <> 1 and RATE <> 4 and RATE <> 12.5", RetNo, Id, 2)

            Dim PermissionNo As String = ""

            Try
                ' YearVal 2009 reads the Lump0910 column and any other year reads Lump0809, using
                ' the class's SrcAssCn and FileNo. Any failure is swallowed and leaves
                ' PermissionNo empty.
                If YearVal = 2009 Then
                    PermissionNo = GetDbfValue(SrcAssCn, "Select Lump0910 from mparty where File_No = '" & SetQuateStr(FileNo.Trim) & "'", "", "")
                Else
                    PermissionNo = GetDbfValue(SrcAssCn, "Select Lump0809 from mparty where File_No = '" & SetQuateStr(FileNo.Trim) & "'", "", "")
                End If
            Catch
            End Try

            Try

                ' Derived columns: totval is resold plus manufactured value, pturn is unregistered
                ' plus exempt plus registered purchases, and total is lumpsumt + taxonpurch +
                ' interest + penalty. For example, 500 + 30 + 20 + 5 gives 555. The Update targets
                ' header rows by FDate only.
                DBQuery(AssMastCn, "Update F202_1 Set " & _
                "[month] = '21'," & _
                "[tot] = " & TotTurnOver & "," & _
                "[exemptsale] = " & ExemptTurnOver & "," & _
                "[stottoprevyr] = " & TurnoverPrevYr & "," & _
                "[stottoperiod] = " & ResofSTotToPeriod & "," & _
                "[resoldperc] = " & ResofSPerc & "," & _
                "[resoldval] = " & ResofSVal & "," & _
                "[resoldtax] = " & ResofSTax & "," & _
                "[manuperc] = " & ManuPerc & "," & _
                "[manuval] = " & ManuVal & "," & _
                "[manutax] = " & ManuTax & "," & _
                "[totval] = " & ResofSVal + ManuVal & "," & _
                "[tottax] = " & ResofSTax + ManuTax & "," & _
                "[pfromunreg] = " & PFromUnregVatSaleTot & "," & _
                 "[totpurch] = " & PFromUnregVatSaleTot1Tax + PFromUnregVatSaleTot4Tax + PFromUnregVatSaleTot12Tax + PFromUnregVatSaleTotOthTax & "," & _
                 "[purch1] = " & PFromUnregVatSaleTot1 & "," & "[amt1] = " & PFromUnregVatSaleTot1Tax & "," & _
                 "[purch4] = " & PFromUnregVatSaleTot4 & "," & "[amt4] = " & PFromUnregVatSaleTot4Tax & "," & _
                 "[purch12] = " & PFromUnregVatSaleTot12 & "," & "[amt12] = " & PFromUnregVatSaleTot12Tax & "," & _
                 "[percentoth] = " & PercOth & "," & _
                 "[purchoth] = " & PFromUnregVatSaleTotOth & "," & "[amtoth] = " & PFromUnregVatSaleTotOthTax & "," & _
                 "[pexempt] = " & ResofPExempt & "," & _
                 "[pfromreg] = " & ResofPFromReg & "," & _
                 "[pturn] = " & PFromUnregVatSaleTot + ResofPExempt + ResofPFromReg & "," & _
                 "[ptottoprevyr] = " & ResofPTotTurnPrevYr & "," & _
                 "[ptottoperiod] = " & ResofSTaxToPeriod & "," & _
                 "[lumpsumt] = " & TotValTaxGds & "," & _
                  "[taxonpurch] = " & TotTaxGds & "," & _
                  "[interest] = " & Int & "," & _
                  "[penalty] = " & PenaltyAmt & "," & _
                  "[total] = " & TotValTaxGds + TotTaxGds + Int + PenaltyAmt & "," & _
                  "[dateofpay] = '" & SetQuateStr(Convert.ToString(ValidTo)) & "'," & _
                  "[chalno] = '" & SetQuateStr(Convert.ToString(ChalNo)) & "'," & _
                  "[bank] = '" & SetQuateStr(Bank) & "'," & _
                 "[toretailinvoice] = " & Val(SrcPartDr.Item("WO_INV").ToString) & "," & _
                 "[permissionno] = '" & SetQuateStr(Convert.ToString(PermissionNo)) & "'," & _
                 "[retfrmno] = '" & SetQuateStr(SrcPartDr.Item("RET_FR").ToString) & "'," & _
                 "[rettono] = '" & SetQuateStr(SrcPartDr.Item("RET_TO").ToString) & "'," & _
                 "[chalamt] = " & ChalAmt & "," & _
                 "[EditMode] = '0'" & _
                 " WHERE FDATE = '" & FDate & "'", True)
            Catch ex As Exception
                ' UPDSLUMPS/031 marks a failure of the header Update alone. A failure in any
                ' earlier step jumps to the outer handler, LUMPSDET/030, and the Update is
                ' skipped.
                ErrStr += padright(BName.ToString.Trim & " /UPDSLUMPS/031/ " & Err.Description, 100, " "c) & LF
            End Try
        Catch ex As Exception
            ErrStr += padright(BName.ToString.Trim & " /LUMPSDET/030/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub

    ''' <summary>
    ''' Prepares a working DBF named NewTblNm from OrgTblNm and reads the rows matching CondStr. It
    ''' inserts one perc202 row per source row under header RecId, then permanently deletes the
    ''' working file. It returns the RATE of the last row read, or 0 when no rows match or an error
    ''' occurs before the first read.
    ''' </summary>
    Function SetLumpSPercDet(ByVal SrcPartCn As OdbcConnection, ByVal AssMastCn As OleDbConnection, ByVal OrgTblNm As String, ByVal NewTblNm As String, ByVal CondStr As String, ByVal RecId As Integer, ByVal Id As Integer, ByVal EntType As Integer) As Double
        Dim TrfRate As Double = 0

        Try
            SetDbfForUse(SrcPartCn.Database & OrgTblNm & ".Dbf", SrcPartCn.Database & NewTblNm & ".Dbf", -1)

            Dim GCAccMastCmd As OdbcCommand
            Dim GCAccMastDr As OdbcDataReader
            Dim ProNodelArr As ArrayList = New ArrayList
            Dim TotValTaxGds As Double = 0
            Dim TotTaxGds As Double = 0

            GCAccMastCmd = New OdbcCommand("Select * from " & NewTblNm & CondStr, SrcPartCn)
            GCAccMastDr = GCAccMastCmd.ExecuteReader()

            While GCAccMastDr.Read
                Try
                    TrfRate = Val(GCAccMastDr.Item("RATE").ToString)

                    ' EntType 2 reads purchase columns (TOT_PUR, TAX_P); enttype 0 and 1 read sale
                    ' columns (TOT_SALE, TAX_S).
                    If EntType = 2 Then
                        TotValTaxGds = Val(GCAccMastDr.Item("TOT_PUR").ToString)
                        TotTaxGds = Val(GCAccMastDr.Item("TAX_P").ToString)
                    Else
                        TotValTaxGds = Val(GCAccMastDr.Item("TOT_SALE").ToString)
                        TotTaxGds = Val(GCAccMastDr.Item("TAX_S").ToString)
                    End If

                Catch
                    ' A failed field read is logged as LUMPDET/033, and the insert below still
                    ' runs for that row.
                    ErrStr += padright(BName.ToString.Trim & " /LUMPDET/033/ " & Err.Description, 100, " "c) & LF
                End Try

                ' Values are joined into the SQL text directly, so val and taxamt receive the
                ' Doubles' default string form.
                DBQuery(AssMastCn, "Insert Into perc202 (assessesid,ret202id,enttype,[val],rate,taxamt) Values (" & Id & "," & RecId & "," & EntType & "," & TotValTaxGds & "," & TrfRate & "," & TotTaxGds & ")", True)
            End While

            If ProNodelArr.Count > 1 Then TrfRate = 0

            GCAccMastCmd.Dispose()
            GCAccMastDr.Close()

            ' The working copy is removed only once reading completes; an exception earlier jumps
            ' to the handler and skips the delete.
            If My.Computer.FileSystem.FileExists(SrcPartCn.Database & NewTblNm & ".Dbf") Then
                My.Computer.FileSystem.DeleteFile(SrcPartCn.Database & NewTblNm & ".Dbf", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If

        Catch ex As Exception
            ' Errors here are logged as LMPERSDET/032, and the rate read so far is still returned.
            ErrStr += padright(BName.ToString.Trim & " /LMPERSDET/032/ " & Err.Description, 100, " "c) & LF
        End Try
        Return TrfRate
    End Function
End Class
