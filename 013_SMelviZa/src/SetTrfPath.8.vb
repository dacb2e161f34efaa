' Copies summarized turnover and credit figures into the Part3 and Part4 tables of an OLE DB
' database, one row per period keyed by its from-date. ImportPart3 sums perc201 rows through
' GetToverDetFromComm for three entry types and four percentage ids, then writes them with their
' totals into the Part3 row. ImportPart4 takes fields from the current row of an ODBC reader and
' derives gross and net credit for Part4. Each import first finds or creates the period row and
' then updates it by fromdat, so every UPDATE relies on that row existing. Failures in the guarded
' blocks are appended to ErrStr instead of being raised.
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.ComponentModel
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one Part3 row from perc201. Entry types 2, 3 and 4 each give four percentage groups
    ''' plus a group total. IncExcVal decides whether the summary columns use summed value or summed
    ''' total.
    ''' </summary>
    Public Sub ImportPart3(ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal IncExcVal As Integer)
        Try
            Dim PartId As Integer = -1
            Dim T1Over() As Double
            ' Each call returns a five-slot array whose slots 0 to 3 hold summed value, tax,
            ' additional tax and total for one entry type and percentage id. PercType 1, 2, 3 and
            ' 4 map to the ...1, ...4, ...12 and ...other columns below.
            T1Over = GetToverDetFromComm(AssMastCn, 2, 1, FDate)

            Dim T2Over() As Double
            T2Over = GetToverDetFromComm(AssMastCn, 2, 2, FDate)

            Dim T3Over() As Double
            T3Over = GetToverDetFromComm(AssMastCn, 2, 3, FDate)
            Dim t4Over() As Double
            t4Over = GetToverDetFromComm(AssMastCn, 2, 4, FDate)

            Dim Part341(3) As Double
            Part341(0) = 0
            Part341(1) = 0
            Part341(2) = 0
            Part341(3) = 0
            ' Tot_Part341 refers to the same array as Part341, not a copy, so the zeros above are
            ' simply overwritten by the per-slot sums.
            Dim Tot_Part341 = Part341
            Tot_Part341(0) = T1Over(0) + T2Over(0) + T3Over(0) + t4Over(0)
            Tot_Part341(1) = T1Over(1) + T2Over(1) + T3Over(1) + t4Over(1)
            Tot_Part341(2) = T1Over(2) + T2Over(2) + T3Over(2) + t4Over(2)
            Tot_Part341(3) = T1Over(3) + T2Over(3) + T3Over(3) + t4Over(3)

            Dim T1Ret() As Double
            T1Ret = GetToverDetFromComm(AssMastCn, 3, 1, FDate)

            ' The names are crossed. T3Ret holds PercType 2 and fills the ...4 columns, while
            ' T2Ret holds PercType 3 and fills the ...12 columns. This is the same mapping T2Over
            ' and T3Over follow.
            Dim T3Ret() As Double
            T3Ret = GetToverDetFromComm(AssMastCn, 3, 2, FDate)

            Dim T2Ret() As Double
            T2Ret = GetToverDetFromComm(AssMastCn, 3, 3, FDate)
            Dim T4Ret() As Double
            T4Ret = GetToverDetFromComm(AssMastCn, 3, 4, FDate)
            Dim Part342(3) As Double, Tot_Part342() As Double
            Part342(0) = 0
            Part342(1) = 0
            Part342(2) = 0
            Part342(3) = 0
            Tot_Part342 = Part342
            Tot_Part342(0) = T1Ret(0) + T3Ret(0) + T2Ret(0) + T4Ret(0)
            Tot_Part342(1) = T1Ret(1) + T3Ret(1) + T2Ret(1) + T4Ret(1)
            Tot_Part342(2) = T1Ret(2) + T3Ret(2) + T2Ret(2) + T4Ret(2)
            Tot_Part342(3) = T1Ret(3) + T3Ret(3) + T2Ret(3) + T4Ret(3)

            Dim T1Spare() As Double
            T1Spare = GetToverDetFromComm(AssMastCn, 4, 1, FDate)

            ' As with the returns, T3Spare is PercType 2 and T2Spare is PercType 3.
            Dim T3Spare() As Double
            T3Spare = GetToverDetFromComm(AssMastCn, 4, 2, FDate)

            Dim T2Spare() As Double
            T2Spare = GetToverDetFromComm(AssMastCn, 4, 3, FDate)

            Dim T4Spare() As Double
            T4Spare = GetToverDetFromComm(AssMastCn, 4, 4, FDate)
            Dim Part343(3) As Double, Tot_Part343() As Double
            Part343(0) = 0
            Part343(1) = 0
            Part343(2) = 0
            Part343(3) = 0
            Tot_Part343 = Part343
            Tot_Part343(0) = T1Spare(0) + T3Spare(0) + T2Spare(0) + T4Spare(0)
            Tot_Part343(1) = T1Spare(1) + T3Spare(1) + T2Spare(1) + T4Spare(1)
            Tot_Part343(2) = T1Spare(2) + T3Spare(2) + T2Spare(2) + T4Spare(2)
            Tot_Part343(3) = T1Spare(3) + T3Spare(3) + T2Spare(3) + T4Spare(3)
            PartId = -1
            ' Val turns an empty or non-numeric lookup result into 0, which is taken to mean there
            ' is no Part3 row for this from-date yet.
            PartId = Val(GetValue(AssMastCn, "Select p1id from Part3 where FromDat = '" & SqlStr(FDate) & "'"))
            If PartId = 0 Then
                ' A new row gets the next p1id and the caller's Id and period dates. Only an
                ' existing row's stored option is consulted below.
                PartId = GetNextId(AssMastCn, "Part3", "p1id")
                DBQuery(AssMastCn, "Insert Into Part3 (assessesid,p1id,fromdat,todat) values ('" & Id & "','" & PartId & "','" & SqlStr(FDate) & "','" & SqlStr(TDate) & "')", True)
            Else
                ' For an existing row, a stored optn of 1 overrides the caller's IncExcVal, so an
                ' earlier choice survives re-import. A stored 0 leaves the argument unchanged.
                If Val(GetValue(AssMastCn, "Select optn from Part3 where FromDat = '" & SqlStr(FDate) & "'")) = 1 Then
                    IncExcVal = 1
                End If
            End If
            Try
                ' Writes the EntType 2 group and zeroes its rate columns. For taxgood2, IncExcVal
                ' 0 takes slot 0 (summed value) and any other value takes slot 3 (summed total).
                ' Example: with Tot_Part341 = {1000, 50, 10, 1060}, taxgood2 is 1000 for 0 and
                ' 1060 for 1.
                DBQuery(AssMastCn, "Update part3 set to91 = " & T1Over(0) & _
                ",tx91 =" & T1Over(1) & _
                ",UTot1 = " & T1Over(3) & _
                ",UAddTx1 = " & T1Over(2) & _
                ",to94 = " & T2Over(0) & _
                ",tx94 = " & T2Over(1) & _
                ",Utot4 = " & T2Over(3) & _
                ",UAddTx4 = " & T2Over(2) & _
                ",to912 = " & T3Over(0) & _
                ",tx912 = " & T3Over(1) & _
                ",Utot12 = " & T3Over(3) & _
                ",UAddTx12 = " & T3Over(2) & _
                ",UOthRt = 0" & _
                ",toother9 = " & t4Over(0) & _
                ",txother9 = " & t4Over(1) & _
                ",UTotOth = " & t4Over(3) & _
                ",UAddTxOth = " & t4Over(2) & _
                ",UTotTover = " & Tot_Part341(0) & _
                ",UTotTx = " & Tot_Part341(1) & _
                ",UGrdTot = " & Tot_Part341(3) & _
                ",UTotAddTx = " & Tot_Part341(2) & _
                ",taxgood2 = " & IIf(IncExcVal = 0, Tot_Part341(0), Tot_Part341(3)) & _
                ",UAddRt1 = 0,UAddRt4 = 0,UAddRt12 = 0,UAddRtOth = 0 where [fromdat] = '" & SqlStr(FDate) & "'", True)


                ' Writes the EntType 3 and 4 groups and stores the effective option in optn. It
                ' recomputes the summary columns by the same slot 0 or slot 3 rule. totgood adds
                ' all three group totals, e.g. 1000 + 400 + 200 = 1600 when IncExcVal is 0.
                DBQuery(AssMastCn, "Update part3 set to71 = " & T1Ret(0) & _
                       ",tx781 = " & T1Ret(1) & _
                       ",RAddTx1 = " & T1Ret(2) & _
                       ",RTot1 = " & T1Ret(3) & _
                       ",to74 = " & T3Ret(0) & _
                       ",tx784 = " & T3Ret(1) & _
                       ",RAddTx4 = " & T3Ret(2) & _
                       ",RTot4 = " & T3Ret(3) & _
                       ",to712 = " & T2Ret(0) & _
                       ",tx7812 = " & T2Ret(1) & _
                       ",RAddTx12 = " & T2Ret(2) & _
                       ",RTot12 = " & T2Ret(3) & _
                       ",ROthRt = 0,toother7 = " & T4Ret(0) & _
                       ",txother78 = " & T4Ret(1) & _
                       ",RAddTxOth = " & T4Ret(2) & _
                       ",RTotOth = " & T4Ret(3) & _
                       ",RTotTover = " & Tot_Part342(0) & _
                       ",RTotTx = " & Tot_Part342(1) & _
                       ",RTotAddTx = " & Tot_Part342(2) & _
                       ",RGrdTot = " & Tot_Part342(3) & _
                       ",RAddRt1 = 0,RAddRt4 = 0,RAddRt12 = 0,RAddRtOth = 0" & _
                       ",to81 = " & T1Spare(0) & _
                       ",tx81 = " & T1Spare(1) & _
                       ",CAddTx1 = " & T1Spare(2) & _
                       ",CTot1 = " & T1Spare(3) & _
                       ",to84 = " & T3Spare(0) & _
                       ",tx84 = " & T3Spare(1) & _
                       ",CAddTx4 = " & T3Spare(2) & _
                       ",CTot4 = " & T3Spare(3) & _
                       ",to812 = " & T2Spare(0) & _
                       ",tx812 = " & T2Spare(1) & _
                       ",CAddTx12 = " & T2Spare(2) & _
                       ",CTot12 = " & T2Spare(3) & _
                       ",COthRt = 0,toother8 = " & T4Spare(0) & _
                       ",tx8Oth = " & T4Spare(1) & _
                       ",CAddTxOth = " & T4Spare(2) & _
                       ",CTotOth = " & T4Spare(3) & _
                       ",CTotTover = " & Tot_Part343(0) & _
                       ",CTotTx = " & Tot_Part343(1) & _
                       ",CTotAddTx = " & Tot_Part343(2) & _
                       ",CGrdTot = " & Tot_Part343(3) & _
                       ",CAddRt1 = 0,CAddRt4 = 0,CAddRt12 = 0,CAddRtOth = 0,purtx = 0 " & _
                       ",optn = '" & IncExcVal & "',Yn = '1',EditMode = '0',cValGoods = '0'" & _
                       ",assessesid = '" & 1 & "'" & _
                       ",capgood = " & IIf(IncExcVal = 0, Tot_Part343(0), Tot_Part343(3)) & _
                       ",taxgood1 = " & IIf(IncExcVal = 0, Tot_Part342(0), Tot_Part342(3)) & _
                       ",taxgood2 = " & IIf(IncExcVal = 0, Tot_Part341(0), Tot_Part341(3)) & _
                       ",totgood = " & IIf(IncExcVal = 0, Tot_Part341(0) + Tot_Part342(0) + Tot_Part343(0), Tot_Part341(3) + Tot_Part342(3) + Tot_Part343(3)) & _
                       " where fromdat = '" & SqlStr(FDate) & "'", True)

            Catch
                ' If the second UPDATE fails, the first one's changes stay in place. Each message
                ' is padded to 100 characters and ends with LF.
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /UPDPART3/020/ " & Err.Description, 100, " "c) & LF
            End Try
        Catch
            ' Catches failures while gathering the sums or while finding or creating the Part3
            ' row.
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /COMPART3/024/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub
    ''' <summary>
    ''' Returns summed value, tax, additional tax and total from perc201 for one from-date, entry
    ''' type and percentage id. These are slots 0 to 3; slot 4 is never set and stays 0.
    ''' </summary>
    Public Function GetToverDetFromComm(ByVal AssMastCn As OleDbConnection, ByVal EntType As Integer, ByVal PercType As Integer, ByVal FDate As String) As Double()
        Dim ExDic(4) As Double
        Dim ExcomBld As OleDbCommand = New OleDbCommand
        Dim ExDr As OleDbDataReader = Nothing
        ' Any failure in building or running the query is swallowed, leaving the array at all
        ' zeros.
        Try
            ' An aggregate query like this yields one row even when nothing matches, with NULL
            ' sums. ToString on those gives empty text, which Val turns into 0.
            ExcomBld = New OleDbCommand("Select Sum(val) as tover,Sum(taxamt) as tax,Sum(addtx) as atx,Sum(tot) as tottover" & _
                               " from perc201" & _
                               " where fdate = ?" & _
                               " and enttype = " & EntType & _
                               " and percid = '" & PercType & "'", AssMastCn)
            ' OLE DB binds ? placeholders by position, so the parameter name has no effect. A
            ' Nothing date is sent as an empty string.
            ExcomBld.Parameters.AddWithValue("@fdate", If(FDate, String.Empty))
            ExDr = ExcomBld.ExecuteReader()
            ExDr.Read()
            If ExDr.HasRows Then
                ExDic(0) = Val(ExDr("tover").ToString)
                ExDic(1) = Val(ExDr("tax").ToString)
                ExDic(2) = Val(ExDr("atx").ToString)
                ExDic(3) = Val(ExDr("tottover").ToString)
            End If
        Catch
        End Try
        ExcomBld.Dispose()
        ExDr.Close()
        Return ExDic
    End Function

    ''' <summary>
    ''' Fills one Part4 row from the reader's current row. TblTy 1 supplies brought-forward, opening
    ''' and input credit; TblTy 2 supplies the reductions. Each pass combines its fields with values
    ''' the other pass stored.
    ''' </summary>
    Public Sub ImportPart4(ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal TblTy As Integer, ByVal YearVal As Integer)
        Dim PartId As Integer, GrsAmt, NetCrd, STotRed, AdjAmt, TransAmt, StockCrdt, Totsc3, Totc2, Totc3 As Double
        PartId = 0
        ' Same find-or-create step as Part3. It runs outside any Try, so a failure here propagates
        ' to the caller.
        PartId = Val(GetValue(AssMastCn, "Select p1id from Part4 where FromDat = '" & SqlStr(FDate) & "'"))
        If PartId = 0 Then
            PartId = GetNextId(AssMastCn, "Part4", "p1id")
            DBQuery(AssMastCn, "Insert Into Part4 (p1id,fromdat) values ('" & PartId & "','" & SqlStr(FDate) & "')", True)
        End If
        ' Any TblTy other than 1 or 2 only makes sure the Part4 row exists.
        If TblTy = 1 Then
            Try
                ' Example: BF 100, OPENING 50, IN_CR 200 and PUR_TAX 30 give Totc2 = 230 and Totc3
                ' = 380. With PTx 20, GrsAmt is 400; with a stored TotRed of 60, NetCrdt is 340.
                Totc2 = Val(SrcPartDr("IN_CR").ToString) + Val(SrcPartDr("PUR_TAX").ToString)
                Totc3 = Val(SrcPartDr("BF").ToString) + Val(SrcPartDr("OPENING").ToString) + Totc2
                AdjAmt = Val(GetValue(AssMastCn, "Select PTx from anx where FromDat = '" & SqlStr(FDate) & "'"))
                GrsAmt = Totc3 + AdjAmt
                ' TotRed is whatever a TblTy 2 pass stored earlier, so both passes in either order
                ' end with NetCrdt = GrsAmt minus reductions.
                STotRed = Val(GetValue(AssMastCn, "Select TotRed from Part4 where FromDat = '" & SqlStr(FDate) & "'"))
                NetCrd = GrsAmt - STotRed
                DBQuery(AssMastCn, "Update Part4 Set [c1] = " & Val(SrcPartDr("BF").ToString) & ",[stkcrdt] = " & Val(SrcPartDr("OPENING").ToString) & ",[c2] = " & Totc2 & ",[c3] = " & Totc3 & ",[AdjAmt] = " & AdjAmt & ",[GrsAmt] = " & GrsAmt & ",[TotRed] = " & STotRed & ",[NetCrdt] = " & NetCrd & " where fromdat = '" & SqlStr(FDate) & "'", True)
            Catch
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /PART41/026/ " & Err.Description, 100, " "c) & LF
            End Try
        ElseIf TblTy = 2 Then
            Try
                ' Uses the GrsAmt a TblTy 1 pass stored. If none was stored yet, Val yields 0 and
                ' NetCrdt stays negative until that pass runs.
                GrsAmt = Val(GetValue(AssMastCn, "Select GrsAmt from Part4 where FromDat = '" & SqlStr(FDate) & "'"))
                TransAmt = Val(SrcPartDr("RED_BT").ToString) + Val(SrcPartDr("BT_OTHER").ToString) + Val(SrcPartDr("BT_FUEL").ToString) + Val(SrcPartDr("BT_TF").ToString) + Val(SrcPartDr("DISALLOW").ToString)
                NetCrd = GrsAmt - TransAmt
                ' c4 takes BT_OTHER and c5 takes RED_BT, and TotRed stores the sum of all five
                ' reduction fields.
                DBQuery(AssMastCn, "Update Part4 Set [c4] = " & Val(SrcPartDr("BT_OTHER").ToString) & ",[c5] = " & Val(SrcPartDr("RED_BT").ToString) & ",[c6] = " & Val(SrcPartDr("BT_FUEL").ToString) & ",[c7] = " & Val(SrcPartDr("BT_TF").ToString) & ",[c8] = " & Val(SrcPartDr("DISALLOW").ToString) & ",[GrsAmt] = " & GrsAmt & ",[TotRed] = " & TransAmt & ",[NetCrdt] = " & NetCrd & " where fromdat = '" & SqlStr(FDate) & "'", True)
                ' For years from 2010 on, the disallowed amount is also written to OTHRTAXCRDT.
                If YearVal >= 2010 Then
                    DBQuery(AssMastCn, "Update Part4 Set OTHRTAXCRDT = " & Val(SrcPartDr("DISALLOW").ToString) & " where fromdat = '" & SqlStr(FDate) & "'", True)
                End If
            Catch
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /PART42/027/ " & Err.Description, 100, " "c) & LF
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. a'b becomes
    ''' a''b. Nothing is returned as Nothing.
    ''' </summary>
    Private Shared Function SqlStr(ByVal Value As String) As String
        If Value Is Nothing Then Return Value
        Return Value.Replace("'", "''")
    End Function
End Class
