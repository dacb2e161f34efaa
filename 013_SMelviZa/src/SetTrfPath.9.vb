' Copies one return period's figures from an ODBC reader row into the Part4, Part5, Part6 and
' General1 tables of an OLE DB database, each keyed by the period start string FDate. Each method
' looks up the row for FDate, inserts one with the next id when the lookup gives 0, then
' overwrites its columns with one concatenated UPDATE. ImportPart5 reads the Part4 NetCrdt it may
' have just recomputed. ImportPart6 reads Part5 val4, so ImportPart5 should run first for the same
' FDate. Failures are appended to ErrStr with a section tag instead of being raised.
Imports System.Data.Odbc
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    Public Sub ImportPart5(ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDb.OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal YearVal As Integer)
        Dim P1Id As Integer = 0
        Dim SalesTx As Double, NetCrdt As Double, SalesTot As Double
        Dim OgsTx As Integer, P4SalesTot As Double, NetDiff As Double, AnxAdjVal As Double, AddTot As Double
        Dim Val4 As Double, Val5 As Double
        Dim TotCash As Double
        Dim Val6 As Double, Val7 As Double
        Try
            ' Only for YearVal 2010 or later, pur_crred goes into Part4 and a new OGSTAXCRDT row,
            ' and c8 becomes OTHRTAXCRDT plus that amount. Any error in this block is discarded,
            ' so the Part5 work below still runs.
            If YearVal >= 2010 Then
                DBQuery(AssMastCn, "Update part4 set OGSTAXCRDTAMT = " & Val(SrcPartDr.Item("pur_crred").ToString) & ",[c8] = OTHRTAXCRDT+" & Val(SrcPartDr.Item("pur_crred").ToString) & " where [fromdat] = '" & FDate & "'", True)
                ' The inner Try lets a failed OGSTAXCRDT insert or update pass without skipping
                ' the Part4 total recalculation that follows.
                Try
                    OgsTx = GetNextId(AssMastCn, "OGSTAXCRDT", "TABID")
                    DBQuery(AssMastCn, "INSERT INTO OGSTAXCRDT (TABID,FROMDATE,TODATE) VALUES (" & OgsTx & ",'" & FDate & "','" & TDate & "')", True)
                    DBQuery(AssMastCn, "UPDATE OGSTAXCRDT SET [CALTYPE] = 0,EDITMODE = 1,[NETCRDTRED] = " & Val(SrcPartDr.Item("pur_crred").ToString) & " WHERE TABID = " & OgsTx, True)
                Catch
                End Try
                ' TotRed is C4 to C8 summed, and NetCrdt is GrsAmt minus that sum. For example,
                ' GrsAmt 1000 and a sum of 300 give NetCrdt 700, which is read back below.
                P4SalesTot = Val(GetValue(AssMastCn, "Select C4+C5+C6+C7+C8 from Part4 where FromDat = '" & FDate & "'"))
                SalesTot = Val(GetValue(AssMastCn, "Select GrsAmt from Part4 where FromDat = '" & FDate & "'"))
                NetDiff = SalesTot - P4SalesTot
                DBQuery(AssMastCn, "Update Part4 Set [TotRed] = " & P4SalesTot & ", [NetCrdt] = " & NetDiff & " where fromdat = '" & FDate & "'", True)
            End If
        Catch ex As Exception
        End Try
        Try
            ' Val of an empty lookup gives 0, which triggers creation of the Part5 row.
            P1Id = Val(GetValue(AssMastCn, "Select p1id from Part5 where FromDat = '" & FDate & "'"))
            If P1Id = 0 Then
                P1Id = GetNextId(AssMastCn, "Part5", "p1id")
                DBQuery(AssMastCn, "Insert Into Part5 (p1id,fromdat) values ('" & P1Id & "','" & FDate & "')", True)
            End If

            ' The tax due is Part2 tx5+SAddTxTot plus Part3 UTotTx+UTotAddTx.
            SalesTx = Val(GetValue(AssMastCn, "Select (tx5+SAddTxTot) from Part2 where fromdat = '" & FDate & "'"))
            AddTot = GetValue(AssMastCn, "Select (UTotTx+UTotAddTx) from part3 where fromdat  = '" & FDate & "'")
            P4SalesTot = SalesTx + AddTot

            AnxAdjVal = Val(GetValue(AssMastCn, "Select STx from anx where FromDat = '" & FDate & "'"))
            NetCrdt = Val(GetValue(AssMastCn, "Select NetCrdt from Part4 where FromDat = '" & FDate & "'"))

            ' The credits are REMIT, TDS and US_22 from the source row, plus Part4 NetCrdt and anx
            ' STx.
            SalesTot = Val(SrcPartDr.Item("REMIT").ToString) + Val(SrcPartDr.Item("TDS").ToString) + Val(SrcPartDr.Item("US_22").ToString) + NetCrdt + AnxAdjVal

            Val4 = 0
            Val5 = 0
            Val6 = Val(SrcPartDr.Item("ADJ_CST").ToString)
            TotCash = 0
            Val7 = 0
            P4SalesTot = SalesTx + AddTot
            ' A positive difference stays in Val4, and a negative one moves to Val5 as excess. For
            ' example, due 500 and credits 650 give Val4 0 and Val5 150.
            Val4 = P4SalesTot - SalesTot
            If Val4 < 0 Then
                Val5 = -Val4
                Val4 = 0
            Else
                Val5 = 0
            End If
            ' The check is a plain string match against "31/03/" followed by YearVal+1. TotCash is
            ' 0 on every path, so only ADJ_CST matters. Outside that date, with Val5 150, ADJ_CST
            ' 100 gives Val6 100 and Val7 50, while ADJ_CST 200 caps Val6 at 150 and gives Val7 0.
            ' On that date Val6 is not capped, and Val7 is only the excess above it.
            If Not FDate = "31/03/" & YearVal + 1 Then
                If Val6 > 0 Then
                    If Val5 < Val6 + TotCash Then Val6 = Val5
                Else
                    Val6 = 0
                End If
                Val7 = Val5 - (Val6 + TotCash)
            Else
                If Val5 > Val6 + TotCash Then
                    Val7 = Val5 - (Val6 + TotCash)
                Else
                    Val7 = 0
                End If
            End If
            ' The val6 column receives the raw ADJ_CST, not the capped Val6 computed above.
            DBQuery(AssMastCn, "Update part5 set val1 = " & SalesTx & ",[URDTx] = " & AddTot & ",[TotTx] = " & SalesTx + AddTot & ",[AdjAnnx] = " & AnxAdjVal & ",[Remis41] = " & Val(SrcPartDr.Item("REMIT").ToString) & ",[val182] = " & Val(SrcPartDr.Item("TDS").ToString) & ",[val2] = " & Val(SrcPartDr.Item("US_22").ToString) & ",[val3] = " & NetCrdt & ",[tot18] = " & SalesTot & ",[val4] = " & Val4 & ",[val5] = " & Val5 & ",[val6] = " & Val(SrcPartDr.Item("ADJ_CST").ToString) & ",[ExcsClmRef] = " & TotCash & ",[val7] = " & Val7 & ",[EditMode] = '1' where [fromdat] = '" & FDate & "'", True)
        Catch ex As Exception
            ' Errors are padded to 100 characters with BName and a section tag, then appended to
            ' ErrStr.
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /PART5/028/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub
    Public Sub ImportPart6(ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDb.OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer)
        Dim P1Id As Integer = 0
        Try
            P1Id = Val(GetValue(AssMastCn, "Select p1id from Part6 where FromDat = '" & FDate & "'"))
            If P1Id = 0 Then
                P1Id = GetNextId(AssMastCn, "Part6", "p1id")
                DBQuery(AssMastCn, "Insert Into Part6 (p1id,fromdat) values ('" & P1Id & "','" & FDate & "')", True)
            End If
            Dim Val4 As Double, Val5 As Double
            Dim Part5Val4 As Double, TotDue As Double
            Dim PDate
            ' Part5 val4, the amount left payable, is the base that interest and penalty are added
            ' to.
            Part5Val4 = Val(GetValue(AssMastCn, "Select [val4] from Part5 where FromDat = '" & FDate & "'"))
            TotDue = Part5Val4 + Val(SrcPartDr.Item("INTEREST").ToString) + Val(SrcPartDr.Item("PENALTY").ToString)
            Val4 = 0 : Val5 = 0
            ' When CH_AMT exceeds TotDue, the overpayment goes to Val4, and otherwise the
            ' shortfall goes to Val5. For example, TotDue 1200 and CH_AMT 1000 give Val5 200, and
            ' equal amounts leave both at 0.
            If Val(SrcPartDr.Item("CH_AMT").ToString) > TotDue Then
                Val4 = Val(SrcPartDr.Item("CH_AMT").ToString) - TotDue
            Else
                Val5 = TotDue - Val(SrcPartDr.Item("CH_AMT").ToString)
            End If
            ' PDate is an untyped Object that is passed to SetDateInString before being written as
            ' text.
            PDate = SrcPartDr.Item("PDATE")
            SetDateInString(PDate)
            DBQuery(AssMastCn, "Update Part6 set [val1] = " & Part5Val4 & ",[val2] = " & Val(SrcPartDr.Item("INTEREST").ToString) & "," & _
                               "[val3] = " & Val(SrcPartDr.Item("PENALTY").ToString) & ",[total] = " & TotDue & _
                               ",[Challan] = '" & SetQuateStr(SrcPartDr.Item("PCHALAN").ToString) & "'," & _
                               "[dateofpay] = '" & SetQuateStr(PDate & "") & "',[bnkamt] = '" & SetQuateStr(SrcPartDr.Item("PBANK").ToString) & "',[val24] = " & Val(SrcPartDr.Item("CH_AMT").ToString) & "," & _
                               "[val25] = " & Val5 & ",[val26] = " & Val4 & " where [fromdat] = '" & FDate & "'", True)
        Catch ex As Exception
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /PART41/028/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub
    Public Sub ImportGenDet(ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDb.OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer)
        Try
            Dim GId As Integer = -1
            ' The -1 start value is always replaced here, and an empty lookup yields 0, which
            ' triggers the insert.
            GId = Val(GetValue(AssMastCn, "Select gid from general1 where FromDat = '" & FDate & "'"))
            If GId = 0 Then
                GId = GetNextId(AssMastCn, "general1", "gid")
                DBQuery(AssMastCn, "Insert Into general1 (assessesid,gid,fromdat,todat) values ('" & Id & "','" & GId & "','" & FDate & "','" & TDate & "')", True)
            End If
            Dim Cmd As New OleDb.OleDbCommand("Select * from Commodities", AssMastCn)
            Dim RdCmd As OleDb.OleDbDataReader
            RdCmd = Cmd.ExecuteReader
            ' Only the first three Commodities rows are read into no1 to no3. The loop stops at
            ' three to stay inside the array, and missing rows leave empty strings.
            Dim RetGen() As String = {"", "", ""}
            Dim TmpIdx As Integer = 0
            While RdCmd.Read
                RetGen(TmpIdx) = SetQuateStr(RdCmd.Item("comprn").ToString)
                TmpIdx += 1
                If TmpIdx = 3 Then Exit While
            End While
            Cmd.Dispose()
            RdCmd.Close()
            Dim AckNo As String = ""
            ' The acknowledgement number comes from WO_INV only when TYPE_RET is "R"; otherwise it
            ' is stored empty.
            If SrcPartDr.Item("TYPE_RET").ToString.Trim = "R" Then
                AckNo = SetQuateStr(SrcPartDr.Item("WO_INV").ToString)
            End If
            ' monthn takes characters 4 and 5 of FDate, so "01/04/2012" stores 4. Place and date
            ' are cleared, and totturnover is reset to 0 on every import.
            DBQuery(AssMastCn, "Update General1 Set [monthn] = '" & Val(Mid(FDate, 4, 2)) & "',[taxfno] = '" & SetQuateStr(SrcPartDr.Item("TAX_FR").ToString) & "',[taxtno] = '" & SetQuateStr(SrcPartDr.Item("TAX_TO").ToString) & "',[retfno] = '" & SetQuateStr(SrcPartDr.Item("RET_FR").ToString) & "',[rettno] = '" & SetQuateStr(SrcPartDr.Item("RET_TO").ToString) & "',[no1] = '" & RetGen(0) & "',[no2] = '" & RetGen(1) & "',[no3] = '" & RetGen(2) & "',[datereturn] = '" & SetQuateStr(SrcPartDr.Item("RET_FDT").ToString) & "',[acknledgeno] = '" & AckNo & "',[place] = '',[date] = '',[totturnover] = 0 WHERE Fromdat = '" & FDate & "'", True)
        Catch ex As Exception
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /RETGEN/006/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub
End Class
