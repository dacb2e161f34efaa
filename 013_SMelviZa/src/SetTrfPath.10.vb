' Builds the CST return row in RET3B for one period. ImportCSTDet first makes sure a row keyed by
' FDate exists. It fills the turnover and deduction columns from Part1 and anx3 figures and from
' fields of the current SrcPartDr row, and blanks the payment columns. It then calls
' CSTPercWiseEnt twice for each of two perc201 groups to collect rate-wise turnover and tax, pads
' both lists to five entries and writes them to the numbered rate columns. Finally it totals tax,
' interest, penalty and challan payments from NCST_INT for the party code and overwrites the
' payment columns; any failure is appended to ErrStr instead of being raised.
Imports System.Data.Odbc

Partial Public Class SetTrfPath
    Inherits Form

    ''' <summary>
    ''' SrcPartDr must be positioned on a row that has the OGS, SEZ, EXEMP, PENALTY, ADJ_GST and
    ''' Code fields. FDate is both the key of the RET3B row and the filter for every Part1, anx3 and
    ''' perc201 lookup. Id is not read here.
    ''' </summary>
    Public Sub ImportCSTDet(ByVal SrcPartCn As Odbc.OdbcConnection, ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDb.OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer)
        Try
            Dim NetPurAmt As Double, PurInAmt As Double, TotOutValPur As Double, IntAmt As Double, ChlAmt As Double, OtherPurAmt As Double
            Dim ChlNo As String, ChlDate As Object, BName As String
            Dim TotPurInts As Double, TotPurInAmt As Double, TotPurTaxAmt As Double
            Dim LessAVal As Double, LessBVal As Double, LessCVal As Double, LessDVal As Double
            Dim LessEVal As Double, LessFVal As Double, TotalLessVal As Double
            Dim INS_VAL As Double, BRANCH_VAL As Double, SEZ_86_VAL As Double, EXEMP_62_VAL As Double, EXEMP_63_VAL As Double, SEZ_86_FR_VAL As Double, TotalDedVal As Double
            Dim RetChlNo As String = "", RetChlDate As String, RetGrAmt As Double, RetIntAmt As Double, RetPenaAmt As Double, RetChlAmt As Double, RetBName As String, RetNetRec As Double
            Dim ExportAmt As Double, ValBlAccGoods As Double, NullVar As String, TotalTax As Double, TrfDBfArr As ArrayList, TaxDbfArr As ArrayList
            Dim TotPayAmt As Double, NetOutstandAmt As Double, OutstandAmt As Double
            ' RetChlNo is used here only to test whether the row exists: a blank result means
            ' there is no RET3B row for this FDate yet.
            RetChlNo = GetValue(AssMastCn, "Select fdate from RET3B where fdate = '" & FDate & "'")
            ' The insert must come first because every later Update filters on fdate = FDate and
            ' would otherwise touch no row. monthid is taken from characters 4 and 5 of FDate.
            If RetChlNo.Trim = "" Then DBQuery(AssMastCn, "Insert Into RET3B (assessesid,3Bid,fdate,tdate,monthid) values ('0'," & GetNextId(AssMastCn, "RET3B", "3Bid") & ",'" & FDate & "','" & TDate & "'," & Val(Mid(FDate, 4, 2)) & ")", True)

            TotOutValPur = 0

            Dim RetAmt As Double, TotValRet As Double

            ' Val turns a blank or non-numeric lookup into 0, so a missing Part1 or anx3 row
            ' simply contributes zero.
            LessAVal = Val(GetValue(AssMastCn, "Select s1 from Part1 where fromdat = '" & FDate & "'"))
            RetAmt = Val(GetValue(AssMastCn, "Select s3 from anx3 where fromdat = '" & FDate & "'"))
            ' lessa is gross sales minus OGS and minus the anx3 s3 amount.
            LessEVal = LessAVal - Val(SrcPartDr("OGS").ToString()) - RetAmt
            LessCVal = Val(GetValue(AssMastCn, "Select outstate from anx3 where fromdat = '" & FDate & "'"))
            LessDVal = Val(GetValue(AssMastCn, "Select (s2+s3) from anx3 where fromdat = '" & FDate & "'"))
            ' Worked example: gross 10000, OGS 1000 and s3 500 give lessa 8500. With outstate 200,
            ' s2+s3 700 and OGS_52, OGS_91 and SEZ_86_TO each 0, the total less is 9400 and
            ' balance12 is 600.
            TotalLessVal = LessEVal + LessCVal + LessDVal + Val(SrcPartDr("OGS_52").ToString()) + Val(SrcPartDr("OGS_91").ToString()) + Val(SrcPartDr("SEZ_86_TO").ToString())
            NetPurAmt = LessAVal - TotalLessVal
            ValBlAccGoods = Val(GetValue(AssMastCn, "Select RRsales from anx3 where fromdat = '" & FDate & "'"))
            ' Continuing the example, deductions of 100 in total leave balance34 at 500.
            TotValRet = Val(SrcPartDr("OGS_INS").ToString) + Val(SrcPartDr("GOOD_RET").ToString) + Val(SrcPartDr("OGS_NO_TAX").ToString) + ValBlAccGoods + Val(SrcPartDr("EXEMP_62").ToString) + Val(SrcPartDr("EXEMP_63").ToString) + Val(SrcPartDr("SEZ_86_FR").ToString)
            TotOutValPur = NetPurAmt - TotValRet
            TotPurInAmt = Val(GetValue(AssMastCn, "Select (s4+s5) from Part1 where fromdat = '" & FDate & "'"))

            ' Resets every payment, certificate and adjustment column to zero or blank before the
            ' computed values are written. Because the Catch swallows errors, a failure after this
            ' point leaves those columns cleared rather than holding figures from an earlier run.
            DBQuery(AssMastCn, "Update ret3B Set " & _
                               "[grstosales] = " & LessAVal & "," & _
                               "[lessa] = " & LessEVal & "," & _
                               "[lessb] = " & LessCVal & "," & _
                               "[lessc] = " & LessDVal & "," & _
                               "[lessd] = " & Val(SrcPartDr("OGS_52").ToString()) & "," & _
                               "[lesse] = " & Val(SrcPartDr("OGS_91").ToString()) & "," & _
                               "[lessf] = " & Val(SrcPartDr("SEZ_86_TO").ToString()) & "," & _
                               "[lesstotal] = " & TotalLessVal & "," & _
                               "[balance12] = " & NetPurAmt & "," & _
                               "[deda] = " & Val(SrcPartDr("OGS_INS").ToString()) & "," & _
                               "[dedb] = " & Val(SrcPartDr("GOOD_RET").ToString()) & "," & _
                               "[dedc] = " & Val(SrcPartDr("OGS_NO_TAX").ToString()) & "," & _
                               "[dedd] = " & ValBlAccGoods & "," & _
                               "[dede] = " & Val(SrcPartDr("EXEMP_63").ToString()) & "," & _
                               "[dedf] = " & Val(SrcPartDr("SEZ_86_FR").ToString()) & "," & _
                               "[dedtotal] = " & TotValRet & "," & _
                               "[balance34] = " & TotOutValPur & "," & _
                               "[ded8A] = 0," & _
                               "[nettxinstate] = 0," & _
                               "[valgood6A] = " & TotPurInAmt & "," & _
                               "[cstamt] = 0," & _
                               "[interest] = 0," & _
                               "[penalty] = " & Val(SrcPartDr("PENALTY").ToString()) & "," & _
                               "[total] = 0," & _
                               "[LsSaleAdj] = " & Val(SrcPartDr("ADJ_GST").ToString()) & "," & _
                               "[tottxpay] = 0," & _
                               "[nettxpay] = 0," & _
                               "[nettxpaid] = 0," & _
                               "[netoutstd] = 0," & _
                               "[chalno] = ' '," & _
                               "[chalamt] = 0," & _
                               "[chldt] = ' '," & _
                               "[SubDt] = ''," & _
                               "[BnkNm] = ' '," & _
                               "[elgcertno] = ''," & _
                               "[issuedate1] = ''," & _
                               "[exempcertno] = ''," & _
                               "[issuedate2] = ''," & _
                               "[vdate1] = ''," & _
                               "[vdate2] = ''," & _
                               "[totalceiling] = 0," & _
                               "[opnblnc] = 0," & _
                               "[tottxdef] = 0," & _
                               "[clsblnc] = 0," & _
                               "[SaleCncl] = 0," & _
                               "[AltInc] = 0," & _
                               "[AltDecr] = 0," & _
                               "[GdsReturn] = 0," & _
                               "[TotInc] = 0," & _
                               "[TotDec] = 0," & _
                               "[NetSale] = 0," & _
                               "[SaleAdj] = 0," & _
                               "[LsRems] = 0," & _
                               "[TotLess] = 0," & _
                               "[CstDet] = 0 " & _
                               "where fdate = '" & FDate & "'", True)
            ' Percid 1 rows fill the 1x columns and percid 2 rows fill the 2x columns. Each list
            ' receives the Val2 = 0 group first, then the Val2 = 1 group.
            TrfDBfArr = New ArrayList
            CSTPercWiseEnt(AssMastCn, TrfDBfArr, 1, 0, FDate)
            CSTPercWiseEnt(AssMastCn, TrfDBfArr, 1, 1, FDate)
            TaxDbfArr = New ArrayList
            CSTPercWiseEnt(AssMastCn, TaxDbfArr, 2, 0, FDate)
            CSTPercWiseEnt(AssMastCn, TaxDbfArr, 2, 1, FDate)

            ' Pads both lists to five entries with zero triples so that the fixed indexes 0 to 4
            ' below always exist. Sharing one array instance is harmless because the entries are
            ' only read.
            Do While TrfDBfArr.Count < 5 Or TaxDbfArr.Count < 5
                Dim RecEmp As String() = {"0", "0", "0"}
                If TrfDBfArr.Count < 5 Then TrfDBfArr.Add(RecEmp)
                If TaxDbfArr.Count < 5 Then TaxDbfArr.Add(RecEmp)
            Loop


            ' Only the first five entries of each list are written, as txrateNk, saletoNk and txNk
            ' for k from 1 to 5.
            DBQuery(AssMastCn, "Update ret3B Set [txrate11] = " & TrfDBfArr(0)(0) & ",[saleto11] = " & TrfDBfArr(0)(1) & ",[tx11] = " & TrfDBfArr(0)(2) & ",[txrate12] = " & TrfDBfArr(1)(0) & ",[saleto12] = " & TrfDBfArr(1)(1) & ",[tx12] = " & TrfDBfArr(1)(2) & ",[txrate13] = " & TrfDBfArr(2)(0) & ",[saleto13] = " & TrfDBfArr(2)(1) & ",[tx13] = " & TrfDBfArr(2)(2) & ",[txrate14] = " & TrfDBfArr(3)(0) & ",[saleto14] = " & TrfDBfArr(3)(1) & ",[tx14] = " & TrfDBfArr(3)(2) & ",[txrate15] = " & TrfDBfArr(4)(0) & ",[saleto15] = " & TrfDBfArr(4)(1) & ",[tx15] = " & TrfDBfArr(4)(2) & "," & "[txrate21] = " & TaxDbfArr(0)(0) & ",[saleto21] = " & TaxDbfArr(0)(1) & ",[tx21] = " & TaxDbfArr(0)(2) & ",[txrate22] = " & TaxDbfArr(1)(0) & ",[saleto22] = " & TaxDbfArr(1)(1) & ",[tx22] = " & TaxDbfArr(1)(2) & ",[txrate23] = " & TaxDbfArr(2)(0) & ",[saleto23] = " & TaxDbfArr(2)(1) & ",[tx23] = " & TaxDbfArr(2)(2) & ",[txrate24] = " & TaxDbfArr(3)(0) & ",[saleto24] = " & TaxDbfArr(3)(1) & ",[tx24] = " & TaxDbfArr(3)(2) & ",[txrate25] = " & TaxDbfArr(4)(0) & ",[saleto25] = " & TaxDbfArr(4)(1) & ",[tx25] = " & TaxDbfArr(4)(2) & " where fdate = '" & FDate & "'", True)

            ' Sums tax over all percid values for the period, unlike the rate-wise lists, which
            ' are split by percid.
            TotalTax = Val(GetValue(AssMastCn, "Select sum(taxamt) from perc201 where EntType = 6 and fdate = '" & FDate & "'"))
            ' NetPurAmt is reused here to hold the balance left after CST, which is written as
            ' nettxinstate.
            NetPurAmt = TotOutValPur - TotalTax
            ' The party code is cut to its first eight characters and quoted, matching the
            ' Mid(Code,1,8) comparison in the NCST_INT queries.
            Dim SrcCode As String = SetQuateStr(Mid(SrcPartDr("Code").ToString, 1, 8))
            PurInAmt = Val(GetDbfValue(SrcPartCn, "Select Sum([INT]) from NCST_INT where Mid(Code,1,8) = '" & SrcCode & "'", "CST_INT.Dbf", "NCST_INT.Dbf"))
            ' Total payable is CST plus interest plus penalty, for example 1000 + 50 + 0 = 1050.
            TotPayAmt = TotalTax + PurInAmt + Val(SrcPartDr("PENALTY").ToString())

            ' Challan number, date and bank come from single-value lookups, while interest and
            ' amount are sums over all matching NCST_INT rows.
            ChlNo = GetDbfValue(SrcPartCn, "Select Chalan from NCST_INT where Mid(Code,1,8) = '" & SrcCode & "'", "CST_INT.Dbf", "NCST_INT.Dbf")
            ChlDate = GetDbfValue(SrcPartCn, "Select [Date] from NCST_INT where Mid(Code,1,8) = '" & SrcCode & "'", "CST_INT.Dbf", "NCST_INT.Dbf")
            SetDateInString(ChlDate)
            BName = GetDbfValue(SrcPartCn, "Select Bank from NCST_INT where Mid(Code,1,8) = '" & SrcCode & "'", "CST_INT.Dbf", "NCST_INT.Dbf")

            ChlAmt = Val(GetDbfValue(SrcPartCn, "Select Sum([Amt]) from NCST_INT where Mid(Code,1,8) = '" & SrcCode & "'", "CST_INT.Dbf", "NCST_INT.Dbf"))
            ' Interest is added to the challan total so that both the paid and the payable figures
            ' include it.
            ChlAmt += PurInAmt
            NetOutstandAmt = TotPayAmt - Val(SrcPartDr("ADJ_GST").ToString())
            ' Example: payable 1050 less ADJ_GST 100 gives 950, and challan amounts of 900 plus
            ' interest of 50 give 950 paid, so netoutstd is 0. A positive result means more was
            ' paid than owed.
            OutstandAmt = ChlAmt - NetOutstandAmt
            ' Overwrites the columns zeroed earlier with the computed figures. Text values pass
            ' through SetQuateStr before they are embedded in quotes.
            DBQuery(AssMastCn, "Update ret3B Set " & _
                               "[balance34] = " & TotOutValPur & "," & _
                               "[ded8A] = " & TotalTax & "," & _
                               "[nettxinstate] = " & NetPurAmt & "," & _
                               "[cstamt] = " & TotalTax & "," & _
                               "[interest] = " & PurInAmt & "," & _
                               "[total] = " & TotPayAmt & "," & _
                               "[tottxpay] = " & NetOutstandAmt & "," & _
                               "[nettxpay] = " & NetOutstandAmt & "," & _
                               "[nettxpaid] = " & ChlAmt & "," & _
                               "[netoutstd] = " & OutstandAmt & "," & _
                               "[chalno] = '" & SetQuateStr(ChlNo) & "'," & _
                               "[chalamt] = " & ChlAmt & "," & _
                               "[chldt] = '" & SetQuateStr(Convert.ToString(ChlDate)) & "'," & _
                               "[SubDt] = ''," & _
                               "[BnkNm] = '" & SetQuateStr(BName) & "'" & _
                               " where fdate = '" & FDate & "'", True)

        Catch
            ' An error is recorded as a line padded to 100 characters, tagged /RETGEN/006/ and
            ' prefixed by the bank name, and the method then returns normally.
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /RETGEN/006/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub

    ''' <summary>
    ''' Appends rate-wise totals to TxArr for one percid and Val2 pair of type-6 perc201 entries in
    ''' period FDate.
    ''' </summary>
    Public Sub CSTPercWiseEnt(ByVal AssMastCn As OleDb.OleDbConnection, ByRef TxArr As System.Collections.ArrayList, ByVal PercId As Integer, ByVal UsecVal As Integer, ByVal FDate As String)
        Dim ChlPerCmd As OleDb.OleDbCommand
        Dim ChlPerDr As OleDb.OleDbDataReader
        Dim RecEmp As String()
        ' OleDb binds ? placeholders by position, so the AddWithValue calls must stay in the order
        ' percid, Val2, fdate; the parameter names are ignored.
        ChlPerCmd = New OleDb.OleDbCommand("SELECT rate,sum(val) as tover,sum(taxamt) as taxval from perc201 where percid = ? and Val2 = ? and enttype = 6 and fdate = ? group by rate", AssMastCn)
        ChlPerCmd.Parameters.AddWithValue("@PercId", CStr(PercId))
        ChlPerCmd.Parameters.AddWithValue("@UsecVal", UsecVal)
        ' A Nothing FDate is sent as an empty string.
        ChlPerCmd.Parameters.AddWithValue("@FDate", If(FDate, ""))
        ChlPerDr = ChlPerCmd.ExecuteReader
        Do While ChlPerDr.Read
            ' Each grouped rate becomes a {rate, turnover, tax} string triple, which is the shape
            ' ImportCSTDet reads as (0), (1) and (2).
            RecEmp = {ChlPerDr("Rate").ToString(), ChlPerDr("tover").ToString(), ChlPerDr("taxval").ToString()}
            TxArr.Add(RecEmp)
            ' Stops reading once the list holds exactly five entries, the number of rate slots in
            ' RET3B.
            If TxArr.Count = 5 Then Exit Do
        Loop
    End Sub

End Class
