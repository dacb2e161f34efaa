' Moves the records for the class-level FileNo out of a year's dBASE tables, read through ODBC,
' and into the OLE DB database behind AssMastCn. It handles three kinds of record: CST appendix
' invoices with their goods lines, tax challans along with the Part 6 totals they update, and
' single CST challans. The two table-driven imports first prepare a working file named "N" plus
' the table name cut to eight characters, query that file, and delete it at the end. Each new
' target row is created by an Insert that carries its GetNextId key and is then filled by an
' Update built from SQL strings. Most errors do not stop an import; they are appended to ErrStr as
' a line padded to 100 characters, tagged with BName, a table tag and a step code.
Imports System.Data.OleDb
Imports System.Data.Odbc

Partial Public Class SetTrfPath
    Inherits Form

#Region "CST APPENDIX : 7-12-2007 "
    ''' <summary>
    ''' Walks the master bills for FileNo and, for each bill, reads its detail lines. Each line
    ''' becomes a CSTDet row, and its goods and tax amounts are summed into one CSTAPPDX row. TblCnt
    ''' picks the side: 1 registers the dealer as a Customer and maps form types to sales, 2
    ''' registers a Supplier and maps them to purchases.
    ''' </summary>
    Public Sub ImportCSTAppx12(ByVal SrcYearPath As String, ByVal SrcYearCn As OdbcConnection, ByVal AssMastCn As OleDbConnection, ByVal SrcMastTblNm As String, ByVal SrcDetTblNm As String, ByVal DestMastTblNm As String, ByVal DestDetTblNm As String, ByVal TblCnt As Integer, ByVal Id As Integer)
        Dim SrcMastCmd, SrcDetCmd As OdbcCommand
        Dim SrcMastDr, SrcDetDr As OdbcDataReader
        Dim tblName As String
        Dim DetTblName As String
        Dim EntType As Integer
        ' Worked example: "CSTPUR" becomes "NCSTPUR" (seven characters, kept whole), while
        ' "CSTPURCH" becomes "NCSTPURCH" and is cut to "NCSTPURC".
        tblName = "N" + SrcMastTblNm
        If tblName.Length > 8 Then tblName = Mid(tblName, 1, 8)

        Try
            ' The query below reads tblName, not SrcMastTblNm, and the file under that name is
            ' deleted after all the Try blocks.
            SetDbfForUse(SrcYearPath & "\" & SrcMastTblNm & ".dbf", SrcYearPath & "\" & tblName & ".dbf", -1)

            With SrcYearCn
                Try

                    '
                    ' CST PURCHASE  2003/04 ONLY
                    '
                    SrcMastCmd = New OdbcCommand("select * from " & tblName & " where FILE_NO = '" & RTrim(FileNo) & "' ORDER BY BILL_DT", SrcYearCn)
                    ' Rows come back in BILL_DT order, so appendix IDs are taken in bill-date
                    ' order.
                    SrcMastDr = SrcMastCmd.ExecuteReader

                    While SrcMastDr.Read
                        Try
                            ' The appendix ID is reserved before the detail lines are read, so
                            ' every CSTDet row can store it as MASTID; the CSTAPPDX insert later
                            ' reuses the same value.
                            Dim CommonId As Integer = GetNextId(AssMastCn, "CstAppdx", "ID")
                            Dim InvDt As Object = SrcMastDr("BILL_DT")

                            SetDateInString(InvDt)

                            Dim Arr() As Object

                            ' Seven slots, 0 to 6: bill number, date, master TOTAL, dealer name,
                            ' CST number, state and form type.
                            ReDim Arr(6)

                            Arr(0) = SrcMastDr("BILL_NO").ToString
                            Arr(1) = InvDt
                            Arr(2) = SrcMastDr("TOTAL").ToString
                            Arr(3) = SrcMastDr("DEAL_NAME").ToString
                            Arr(4) = SrcMastDr("CSTNO").ToString
                            Arr(5) = SrcMastDr("STATE").ToString
                            Arr(6) = SrcMastDr("FRM_TYP").ToString
                            ' These totals are reset for each bill, so amounts never carry over
                            ' from one bill to the next.
                            Dim INVAMT, TAXVAL, GOODSVAL As Double
                            INVAMT = 0.0
                            GOODSVAL = 0.0
                            TAXVAL = 0.0

                            DetTblName = "N" + SrcDetTblNm
                            If DetTblName.Length > 8 Then DetTblName = Mid(DetTblName, 1, 8)
                            ' The detail working file is prepared again for every bill and deleted
                            ' once that bill's lines are read.
                            SetDbfForUse(SrcYearPath & "\" & SrcDetTblNm & ".dbf", SrcYearPath & "\" & DetTblName & ".dbf", -1)
                            ' ODBC binds "?" markers by position, not by name. The four
                            ' AddWithValue calls must therefore stay in the order File_No,
                            ' Bill_No, DEAL_NAME, FRM_TYP.
                            SrcDetCmd = New OdbcCommand("Select * from " & DetTblName & " where File_No = ? and Bill_No = ? and DEAL_NAME = ? and FRM_TYP = ?", SrcYearCn)
                            SrcDetCmd.Parameters.AddWithValue("@FileNo", RTrim(FileNo))
                            SrcDetCmd.Parameters.AddWithValue("@BillNo", Arr(0).ToString)
                            SrcDetCmd.Parameters.AddWithValue("@DealName", SrcMastDr("DEAL_NAME").ToString)
                            SrcDetCmd.Parameters.AddWithValue("@FrmTyp", SrcMastDr("FRM_TYP").ToString)
                            SrcDetDr = SrcDetCmd.ExecuteReader
                            ' This first Read moves to the first row. The Do loop handles that row
                            ' before Loop While Read advances, so no line is skipped.
                            SrcDetDr.Read()

                            If SrcDetDr.HasRows Then
                                Do
                                    Try
                                        Dim Id1 As Integer = GetNextId(AssMastCn, "CSTDet", "ID")

                                        ' A bare row is inserted with only its key and the MASTID
                                        ' link. If the Update below throws, that bare row stays,
                                        ' and the line's amounts are not added to GOODSVAL and
                                        ' TAXVAL, because the additions come after it.
                                        DBQuery(AssMastCn, "Insert Into CSTDet (ID,MASTID) Values (" & Id1 & "," & CommonId & ")", True)

                                        ' In GTOT, + binds tighter than &, so the two Val results
                                        ' add as numbers: I_VALUE "1000" and AMT "40" give "GTOT =
                                        ' 1040,". Val yields 0 for text with no leading number.
                                        DBQuery(AssMastCn, "Update CSTDet Set " & _
                                                           "GNAME = '" & SetQuateStr(SrcDetDr("I_COMM").ToString) & "'," & _
                                                           "GVAL = " & Val(SrcDetDr("I_VALUE").ToString) & "," & _
                                                           "GCST = " & Val(SrcDetDr("AMT").ToString) & "," & _
                                                           "GTOT = " & Val(SrcDetDr("I_VALUE").ToString) + Val(SrcDetDr("AMT").ToString) & "," & _
                                                           "GPERC = 0 " & _
                                                           "where Id = " & Id1, True)
                                        GOODSVAL += Val(SrcDetDr("I_VALUE").ToString)
                                        TAXVAL += Val(SrcDetDr("AMT").ToString)

                                    Catch ex As Exception
                                        ' A failed detail line is logged with code 040, and the
                                        ' loop goes on to the next line.
                                        ErrStr &= padright(BName.ToString.Trim & " /" & "CSTINVDET" & TblCnt.ToString & "/" & "040" & "/ " & Err.Description, 100, " ") & LF
                                    End Try
                                Loop While SrcDetDr.Read
                            Else
                                ' A bill with no detail lines takes its goods value from the
                                ' master TOTAL text, and TAXVAL stays 0. INVAMT therefore equals
                                ' TOTAL; a non-numeric TOTAL throws here and is logged as 050.
                                GOODSVAL = Arr(2)
                            End If

                            SrcDetCmd.Dispose()
                            SrcDetDr.Close()

                            If My.Computer.FileSystem.FileExists(SrcYearPath & "\" & DetTblName & ".dbf") = True Then
                                My.Computer.FileSystem.DeleteFile(SrcYearPath & "\" & DetTblName & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                            End If
                            '======== INSERT IN APPENDIX 
                            INVAMT = GOODSVAL + TAXVAL
                            ' Any TblCnt other than 1 or 2 registers no party and leaves EntType
                            ' unchanged.
                            Dim SuppType As Integer = -1

                            If TblCnt = 1 Then
                                SuppType = SetCustSupl(AssMastCn, "Customer", Arr(3), Arr(4), "CustId")
                            ElseIf TblCnt = 2 Then
                                SuppType = SetCustSupl(AssMastCn, "Supplier", Arr(3), Arr(4), "SuplId")
                            End If

                            If TblCnt = 1 Then
                                ' Form types are matched without regard to case. Any other text
                                ' leaves EntType at the value from the previous bill, or 0 for the
                                ' first bill, because EntType is declared outside the loop.
                                Select Case UCase(Arr(6))
                                    Case "CST-FORM C" : EntType = CSALES
                                    Case "CST-FORM H" : EntType = HSALES
                                    Case "CST-FORM F" : EntType = BTSALES
                                End Select
                            ElseIf TblCnt = 2 Then
                                Select Case UCase(Arr(6))
                                    Case "CST-FORM C" : EntType = CPURCHASE
                                    Case "CST-FORM H" : EntType = HPURCHASE
                                    Case "CST-FORM F" : EntType = BTPURCHASE
                                End Select
                            End If

                            ' The key is CommonId, so the CSTDet rows already written for this
                            ' bill point at this appendix row.
                            DBQuery(AssMastCn, "Insert Into CSTAPPDX (ID,ENTTYPE) Values (" & CommonId & "," & EntType & ")", True)
                            ' InvDt uses the raw BILL_DT inside # delimiters, and an empty date
                            ' becomes the time-only literal #12:00AM#. Example: GOODSVAL 1000 and
                            ' TAXVAL 40 store TOTINVAMT 1040.
                            DBQuery(AssMastCn, "Update CSTAPPDX Set " & _
                                    "InvDt = #" & IIf(SrcMastDr("BILL_DT").ToString <> "", SrcMastDr("BILL_DT"), "12:00AM") & "#," & _
                                    "INVNO = '" & SetQuateStr(Arr(0)) & "'," & _
                                    "PNAME = '" & SetQuateStr(Arr(3)) & "'," & _
                                    "GOODSVAL = " & GOODSVAL & "," & _
                                    "CST = '" & SetQuateStr(Arr(4)) & "'," & _
                                    "TAXVAL = " & TAXVAL & "," & _
                                    "TOTINVAMT = " & INVAMT & ",STATE = '" & SetQuateStr(Arr(5)) & "'" & _
                                        " where Id = " & CommonId, True)

                        Catch ex As Exception
                            ' A failure anywhere in one bill is logged with code 050, and the loop
                            ' moves on to the next bill.
                            ErrStr &= padright(BName.ToString.Trim & " /" & "CSTINV" & TblCnt.ToString & "/" & "050" & "/ " & Err.Description, 100, " ") & LF
                        End Try
                    End While
                    SrcMastCmd.Dispose()
                    SrcMastDr.Close()
                Catch ex As Exception
                    ErrStr &= padright(BName.ToString.Trim & " /" & "037" & "/ " & Err.Description, 100, " ") & LF
                End Try

            End With
        Catch ex As Exception
            ErrStr &= padright(BName.ToString.Trim & " /" & "INV201AB/" & "036" & "/ " & Err.Description, 100, " ") & LF
        End Try

        ' This sits outside every Try, so it runs after a caught error, but a failure to delete
        ' the file reaches the caller.
        If My.Computer.FileSystem.FileExists(SrcYearPath & "\" & tblName & ".dbf") = True Then
            My.Computer.FileSystem.DeleteFile(SrcYearPath & "\" & tblName & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Imports the tax challans for FileNo that are not already in CHALLAN. After each insert, it
    ''' recomputes the Part6 figures for the challan's period.
    ''' </summary>
    Public Sub ImportChallanDet(ByVal SrcYearPath As String, ByVal SrcYearCn As OdbcConnection, ByVal AssMastCn As OleDbConnection, ByVal SrcTblNm As String, ByVal TblCnt As Integer, ByVal Id As Integer, ByVal YearVal As Integer)
        Dim SrcTblCmd As OdbcCommand
        Dim SrcTblDr As OdbcDataReader
        Dim tblName As String
        tblName = "N" + SrcTblNm
        If tblName.Length > 8 Then tblName = Mid(tblName, 1, 8)

        Try
            SetDbfForUse(SrcYearPath & "\" & SrcTblNm & ".dbf", SrcYearPath & "\" & tblName & ".dbf", -1)
            With SrcYearCn
                Try
                    ' The first five characters of CODE, trimmed, must equal the trimmed FileNo.
                    SrcTblCmd = New OdbcCommand("select * from " & tblName & " where TRIM(MID(CODE,1,5)) = '" & RTrim(FileNo) & "' ORDER BY [CODE]", SrcYearCn)

                    SrcTblDr = SrcTblCmd.ExecuteReader

                    While SrcTblDr.Read
                        Try
                            ' Duplicates are checked by challan number across the whole CHALLAN
                            ' table. A number that is already present is skipped, so running the
                            ' import again adds no copies.
                            If Val(GetValue(AssMastCn, "SELECT COUNT(*) FROM CHALLAN WHERE challanno = '" & SetQuateStr(SrcTblDr("Chalan").ToString) & "'")) = 0 Then

                                Dim Arr As String()

                                ' GetMonDate supplies the period's from date at index 0 and its to
                                ' date at index 1.
                                Arr = GetMonDate(SrcTblDr, YearVal)
                                Dim DateFr As String = Arr(0)
                                Dim DateTo As String = Arr(1)

                                ' Rows that Chk4InsRec rejects are skipped without any log entry.
                                If Chk4InsRec(SrcYearCn, SrcTblDr, False, YearVal, DateFr) = True Then
                                    Dim Amt, INT, PEN As Double
                                    Dim Chal, Bank As String
                                    Dim Rdt As Date
                                    Amt = 0.0
                                    INT = 0.0
                                    PEN = 0.0
                                    ' Assigning 0 to this String stores "0". Both TblCnt branches
                                    ' overwrite it; any other TblCnt leaves all amounts at 0, so
                                    ' nothing is inserted.
                                    Chal = 0
                                    Dim SDt As Object
                                    Bank = ""
                                    SDt = ""
                                    Rdt = Nothing

                                    If TblCnt = 1 Then
                                        Amt = Val(SrcTblDr("Amt").ToString)
                                        INT = Val(SrcTblDr("INT").ToString)
                                        ' For TblCnt 1, the penalty comes from the Tot_Tax table:
                                        ' it is the row whose CODE matches this row's CODE in the
                                        ' first eight characters.
                                        PEN = Val(GetDbfValue(SrcYearCn, "Select PENALTY from NTot_Tax where MID(CODE,1,8) = '" & SetQuateStr(Mid(SrcTblDr("CODE").ToString, 1, 8)) & "'", "Tot_Tax.dbf", "NTot_Tax.Dbf"))
                                        Chal = SrcTblDr("Chalan").ToString
                                        SDt = SrcTblDr("Date")
                                        Bank = SrcTblDr("Bank").ToString
                                        If SrcTblDr("Due_Dt").ToString <> "" Then Rdt = SrcTblDr("Due_Dt")
                                    ElseIf TblCnt = 2 Then
                                        ' For TblCnt 2, the paid amount comes from CH_PAID and the
                                        ' penalty from AMT. No due date is read, so Rdt stays at
                                        ' the default Date.
                                        Amt = Val(SrcTblDr("CH_PAID").ToString)
                                        INT = Val(SrcTblDr("INT").ToString)
                                        PEN = Val(SrcTblDr("AMT").ToString)
                                        Chal = SrcTblDr("Chalan").ToString
                                        SDt = SrcTblDr("Date")
                                        Bank = SrcTblDr("Bank").ToString
                                    End If

                                    SetDateInString(SDt)
                                    ' Example: Amt 5000, INT 100 and PEN 50 give 5150. That sum is
                                    ' stored as both total and payment, and only a positive total
                                    ' creates a row.
                                    Dim TotalCh = Amt + INT + PEN

                                    If TotalCh > 0 Then
                                        Dim Id1 As Integer = GetNextId(AssMastCn, "Challan", "Challanid")

                                        DBQuery(AssMastCn, "Insert Into Challan (ChallanId) values (" & Id1 & ")", True)

                                        ' monthid takes characters 4 and 5 of DateFr, the mm part
                                        ' of a dd/mm/yyyy string, and writes them unquoted, so
                                        ' they must be numeric. The WHERE clause compares
                                        ' Challanid with a quoted value.
                                        DBQuery(AssMastCn, "Update Challan Set " & _
                                                "[Fromdate] = '" & DateFr & "'," & _
                                                "[ToDate] = '" & DateTo & "'," & _
                                                "[taxsec13] = " & Amt & "," & _
                                                "[purchtax] = 0," & _
                                                "[Lumptax] = 0," & _
                                                "[taxdeduc] = 0," & _
                                                "[penalty] = " & PEN & "," & _
                                                "[Interest] = " & INT & "," & _
                                                "[deposits] = 0," & _
                                                "[cost] = 0," & _
                                                "[composition] = 0," & _
                                                "[total] = " & TotalCh & "," & _
                                                "[payment] = " & TotalCh & "," & _
                                                "[date] = '" & SDt & "'," & _
                                                "[challanno] = '" & SetQuateStr(Chal) & "'," & _
                                                "[bankname] = '" & SetQuateStr(Bank) & "'," & _
                                                "[branchname] = ''," & _
                                                "[monthid] = " & Mid(DateFr, 4, 2) & "," & _
                                                "[surcharge] = 0," & _
                                                "[fees] = 0," & _
                                                "[retdate] = #12:00 AM#," & _
                                                "[chalduedt] = #" & Rdt & "#" & _
                                                " where Challanid = '" & Id1 & "'", True)

                                        '=== UPDATE PART 6
                                        Try
                                            ' Any error in this Part 6 block is swallowed without
                                            ' an ErrStr entry, so the challan row stays even when
                                            ' Part6 is not updated. A DateFr starting with "31"
                                            ' leaves cmpstr empty, so the sums then cover every
                                            ' challan rather than one period.
                                            Dim cmpstr As String = ""
                                            If Mid(DateFr, 1, 2) <> "31" Then cmpstr = " WHERE FROMDATE = '" & DateFr & "'"

                                            Dim Intr, penlty, ttCHL, TTLD, valu2 As Double
                                            Intr = Val(GetValue(AssMastCn, "SELECT SUM(Interest) FROM CHALLAN" & cmpstr))
                                            penlty = Val(GetValue(AssMastCn, "SELECT SUM(penalty) FROM CHALLAN" & cmpstr))
                                            ttCHL = Val(GetValue(AssMastCn, "SELECT SUM(total) FROM CHALLAN" & cmpstr))
                                            ' val1 is read from the Part6 row for this period. The
                                            ' Update below changes that row only if it already
                                            ' exists; no row is inserted here.
                                            TTLD = Val(GetValue(AssMastCn, "SELECT val1 FROM PART6 WHERE FROMDAT = '" & DateFr & "'"))

                                            ' Example: val1 4800, Intr 100 and penlty 0 give TTLD
                                            ' 4900. With ttCHL 5100, valu2 is 200, so val25 gets 0
                                            ' and val26 gets 200; a negative valu2 goes, as a
                                            ' positive amount, to val25 instead.
                                            TTLD = TTLD + Intr + penlty
                                            valu2 = ttCHL - TTLD

                                            'NORMAL QUOTE OR SINGLE QUOTE GIVES WRONG RESULT IF THERE IS SD^NGLE QUALITE 
                                            DBQuery(AssMastCn, "Update Part6 set " & _
                                            "[val2] = " & Intr & "," & _
                                            "[val3] = " & penlty & "," & _
                                            "[total] = " & TTLD & "," & _
                                            "[Challan] = '" & SetQuateStr(Chal) & "'," & _
                                            "[dateofpay] = '" & SDt & "'," & _
                                            "[bnkamt] = '" & SetQuateStr(Bank) & "'," & _
                                            "[val24] = " & ttCHL & "," & _
                                            "[val25] = " & IIf(valu2 >= 0, 0, Math.Abs(valu2)) & "," & _
                                            "[val26] = " & IIf(valu2 < 0, 0, Math.Abs(valu2)) & _
                                            " where [fromdat] = '" & DateFr & "'", True)

                                        Catch ex As Exception
                                        End Try
                                    End If
                                End If
                            End If
                        Catch ex As Exception
                            ' A failure on one challan row is logged with code s041, and the loop
                            ' continues.
                            ErrStr &= padright(BName.ToString.Trim & "/" & "CHLDET" & "/" & "s041" & "/ " & Err.Description, 100, " ") & LF
                        End Try

                    End While
                    SrcTblCmd.Dispose()
                    SrcTblDr.Close()
                Catch ex As Exception
                    ' Code 042 covers failures in the query or the reader loop itself.
                    ErrStr &= padright(BName.ToString.Trim & "/" & "CHLDET" & "/" & "042" & "/ " & Err.Description, 100, " ") & LF
                End Try
            End With
        Catch ex As Exception
            ErrStr &= padright(BName.ToString.Trim & " /" & "CHLDET" & "/" & "043" & "/ " & Err.Description, 100, " ") & LF
        End Try
        ' As in the appendix import, the working file is removed outside any Try.
        If My.Computer.FileSystem.FileExists(SrcYearPath & "\" & tblName & ".dbf") = True Then
            My.Computer.FileSystem.DeleteFile(SrcYearPath & "\" & tblName & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
        End If
    End Sub

    ''' <summary>
    ''' Reads only the current row of SrcPartDr, which the caller positions and closes. It adds one
    ''' CSTChallan row for the FDate to TDate period when AMT is positive.
    ''' </summary>
    Public Sub ImportCSTChlDet(ByVal SrcYearCn As OdbcConnection, ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal YearVal As Integer)
        Try
            Dim TTLCHL As Double = Val(SrcPartDr("AMT").ToString)
            Dim CHALAN As String = SrcPartDr("CHALAN").ToString
            Dim SDT As Object = "12:00AM"
            ' When DATE is empty, SDT keeps "12:00AM", so CHLDATE becomes the time-only literal
            ' #12:00AM#.
            Dim BANK As String = SrcPartDr("BANK").ToString : If SrcPartDr("DATE").ToString <> "" Then SDT = SrcPartDr("DATE")

            If TTLCHL > 0 Then
                Dim Id1 As Integer = GetNextId(AssMastCn, "CSTChallan", "TabID")

                ' Unlike the other inserts, this one also writes the period dates; the Update only
                ' fills in the challan fields.
                DBQuery(AssMastCn, "Insert Into CSTChallan (TabId,FromDate,ToDate) Values (" & Id1 & ",'" & FDate & "','" & TDate & "')", True)


                DBQuery(AssMastCn, "UPDATE CSTCHALLAN SET " & _
                      "CHLNO = '" & SetQuateStr(CHALAN) & "'," & _
                      "CHLDATE = #" & SDT & "#," & _
                      "SUBDATE = #12:00AM#," & _
                      "CHLAMT = " & TTLCHL & "," & _
                      "BNKNAME = '" & SetQuateStr(BANK) & "'," & _
                      "BRCHNAME = ''" & _
                      " WHERE TABID = " & Id1, True)
            End If

        Catch ex As Exception
            ' Any failure here is logged with code 0412, and no row is retried.
            ErrStr &= padright(BName.ToString.Trim & "/" & "CSTCHLDET" & "/" & "0412" & "/ " & Err.Description, 100, " ") & LF
        End Try
    End Sub
End Class
