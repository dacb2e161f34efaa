' Copies period totals into the Part1, anx3 and anx tables of an OLE DB database, with each row
' found by its from-date string. ImportPart1 takes the current row of an ODBC reader and,
' depending on EntInd, writes sales or purchase figures, adding the Part1 and anx3 rows first when
' none exist for that date. SalesPurchAdjDet makes sure an anx row exists and sums adjustment
' lines by category from NSalAnn1 or NPurAnn2. It writes those totals, then hands the temporary
' table name on to SalePurchAdjGdsDet. Failures are appended to ErrStr and do not propagate, and
' all SQL is built by joining strings, with text values passed through SqlLiteral.
Imports System.Data.Odbc
Imports System.Data.OleDb

Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, so a'b becomes
    ''' a''b. Nothing is returned unchanged, and string concatenation treats it as empty, which
    ''' gives ''.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal Value As String) As String
        If Value Is Nothing Then Return Nothing
        Return Value.Replace("'", "''")
    End Function


#Region " Import Part1 "
    ''' <summary>
    ''' Reads the row the reader is already on, so the caller must have called Read first. EntInd 1
    ''' fills the sales columns and EntInd 2 the purchase columns. Any other value only makes sure
    ''' the Part1 row exists.
    ''' </summary>
    Public Sub ImportPart1(ByVal SrcPartDr As Odbc.OdbcDataReader, ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal EntInd As Integer)
        Try
            Dim AddRec As Integer = -1
            Dim Sales, Purch, NetSale, NetPurch, Trnover, itx, ptx, ntx, nritx, rrtx, sp97, ppast3, ppast2 As Double
            Dim ArrStr() As String

            ' Val gives 0 when the lookup returns nothing numeric, and that is the signal to
            ' insert. The match is on FromDat only, so one row per from-date is shared whatever Id
            ' is.
            AddRec = Val(GetValue(AssMastCn, "Select p1id from Part1 where FromDat = '" + SqlLiteral(FDate) + "'"))
            If AddRec = 0 Then
                AddRec = GetNextId(AssMastCn, "Part1", "p1id")
                ' The insert has to come before the UPDATEs below, because they only touch an
                ' existing row with the same FROMDAT and would otherwise change nothing. The
                ' numbers are turned into strings when assigned, and every value is quoted.
                ReDim ArrStr(8)
                ArrStr(0) = "Insert Into Part1 (assessesid,p1id,fromdat,todat) values ('" : ArrStr(1) = Id : ArrStr(2) = "','" : ArrStr(3) = AddRec
                ArrStr(4) = "','" : ArrStr(5) = SqlLiteral(FDate) : ArrStr(6) = "','" : ArrStr(7) = SqlLiteral(TDate) : ArrStr(8) = "')"
                DBQuery(AssMastCn, String.Concat(ArrStr), True)
            End If

            If EntInd = 1 Then
                ' Worked example: TURN_OVER 1000, EXEMP_51 100, EXEMP_52 50, BT_MFG 0, BT_RAW 20,
                ' Purch 300 and LABOUR 30 give NetPurch 500 and Trnover 500 (turnover minus
                ' everything subtracted from it).
                Purch = Val(SrcPartDr("CST_52").ToString()) + Val(SrcPartDr("EXPORT_87").ToString()) + Val(SrcPartDr("CST_53").ToString()) + Val(SrcPartDr("INT_ST_87").ToString()) + Val(SrcPartDr("OS_ST_87").ToString()) + Val(SrcPartDr("CST_62").ToString())
                NetPurch = Val(SrcPartDr("EXEMP_51").ToString()) + Val(SrcPartDr("EXEMP_52").ToString()) + Val(SrcPartDr("BT_MFG").ToString()) + Val(SrcPartDr("BT_RAW").ToString()) + Purch + Val(SrcPartDr("LABOUR").ToString())
                Trnover = Val(SrcPartDr("TURN_OVER").ToString()) - NetPurch

                Try
                    ReDim ArrStr(20)
                    ' Numbers go in unquoted. Column s6 is left as it is, and s7, s9 and s10 take
                    ' the derived values from above.
                    ArrStr(0) = "Update Part1 Set [s1] = " : ArrStr(1) = Val(SrcPartDr("TURN_OVER").ToString()) : ArrStr(2) = ",[s2] = " : ArrStr(3) = Val(SrcPartDr("EXEMP_51").ToString())
                    ArrStr(4) = ",[s3] = " : ArrStr(5) = Val(SrcPartDr("EXEMP_52").ToString()) : ArrStr(6) = ",[s4] = " : ArrStr(7) = Val(SrcPartDr("BT_MFG").ToString())
                    ArrStr(8) = ",[s5] = " : ArrStr(9) = Val(SrcPartDr("BT_RAW").ToString()) : ArrStr(10) = ",[s7] = " : ArrStr(11) = Purch
                    ArrStr(12) = ",[s8] = " : ArrStr(13) = Val(SrcPartDr("LABOUR").ToString()) : ArrStr(14) = ",[s9] = " : ArrStr(15) = NetPurch
                    ArrStr(16) = ",[s10] = " : ArrStr(17) = Trnover
                    ArrStr(18) = " WHERE FROMDAT = '" : ArrStr(19) = SqlLiteral(FDate) : ArrStr(20) = "'"
                    DBQuery(AssMastCn, String.Concat(ArrStr), True)
                Catch
                    ' Each failure adds one line: the name, a fixed tag that marks the step, and
                    ' the error text, padded to 100 characters and ended with LF. Processing then
                    ' goes on to the anx3 step.
                    ErrStr += padright(BName.ToString.Trim + " /UPDSALE1/015/ " + Err.Description, 100, " "c) + LF
                End Try

                ' Resets AddRec so the anx3 check does not reuse the Part1 id.
                AddRec = 0
                AddRec = Val(GetValue(AssMastCn, "Select p1id from anx3 where FromDat = '" + SqlLiteral(FDate) + "'"))
                If AddRec = 0 Then
                    AddRec = GetNextId(AssMastCn, "anx3", "p1id")
                    ReDim ArrStr(4)
                    ArrStr(0) = "Insert Into anx3 (p1id,fromdat) values ('" : ArrStr(1) = AddRec : ArrStr(2) = "','" : ArrStr(3) = SqlLiteral(FDate) : ArrStr(4) = "')"
                    DBQuery(AssMastCn, String.Concat(ArrStr), True)
                End If

                Try
                    ' rrtx adds the interstate, outside-state and CST_62 columns. sp97 adds the
                    ' other three columns to it, so it equals Purch, and anx3.s5 matches Part1.s7
                    ' for the same row.
                    rrtx = Val(SrcPartDr("INT_ST_87").ToString()) + Val(SrcPartDr("OS_ST_87").ToString()) + Val(SrcPartDr("CST_62").ToString())
                    sp97 = rrtx + Val(SrcPartDr("CST_52").ToString()) + Val(SrcPartDr("EXPORT_87").ToString()) + Val(SrcPartDr("CST_53").ToString())
                    ReDim ArrStr(18)
                    ArrStr(0) = "Update anx3 Set [s1] = " : ArrStr(1) = Val(SrcPartDr("CST_52").ToString()) : ArrStr(2) = ",[s2] = " : ArrStr(3) = Val(SrcPartDr("EXPORT_87").ToString())
                    ArrStr(4) = ",[s3] = " : ArrStr(5) = Val(SrcPartDr("CST_53").ToString()) : ArrStr(6) = ",[intstate] = " : ArrStr(7) = Val(SrcPartDr("INT_ST_87").ToString())
                    ArrStr(8) = ",[outstate] = " : ArrStr(9) = Val(SrcPartDr("OS_ST_87").ToString()) : ArrStr(10) = ",[RRsales] = " : ArrStr(11) = Val(SrcPartDr("CST_62").ToString())
                    ArrStr(12) = ",[s4] = " : ArrStr(13) = rrtx : ArrStr(14) = ",[s5] = " : ArrStr(15) = sp97
                    ArrStr(16) = " WHERE FROMDAT = '" : ArrStr(17) = SqlLiteral(FDate) : ArrStr(18) = "'"
                    DBQuery(AssMastCn, String.Concat(ArrStr), True)
                Catch
                    ErrStr += padright(BName.ToString.Trim + " /UPDSANX3/016/ " + Err.Description, 100, " "c) + LF
                End Try


            ElseIf EntInd = 2 Then

                ' The purchase reader has its own column names (TURNOVER, EXEMP51, EXEMP52,
                ' IMPORT, OGS_53, US_115). ppast2 is the sum of six purchase categories, ppast3
                ' adds the exempt, US_115 and BT_RAW amounts, and ptx is turnover minus ppast3.
                ppast2 = Val(SrcPartDr("CST_52").ToString()) + Val(SrcPartDr("IMPORT").ToString()) + Val(SrcPartDr("OGS_53").ToString()) + Val(SrcPartDr("INT_ST_87").ToString()) + Val(SrcPartDr("OS_ST_87").ToString()) + Val(SrcPartDr("CST_62").ToString())
                ppast3 = Val(SrcPartDr("EXEMP51").ToString()) + Val(SrcPartDr("EXEMP52").ToString()) + Val(SrcPartDr("US_115").ToString()) + Val(SrcPartDr("BT_RAW").ToString()) + ppast2
                ptx = Val(SrcPartDr("TURNOVER").ToString()) - ppast3

                Try
                    ReDim ArrStr(18)
                    ' BT_RAW goes to p5 and US_115 to p6. p8 is always written as 0 and p4 is left
                    ' as it is.
                    ArrStr(0) = "Update Part1 Set [p1] = " : ArrStr(1) = Val(SrcPartDr("TURNOVER").ToString()) : ArrStr(2) = ",[p2] = " : ArrStr(3) = Val(SrcPartDr("EXEMP51").ToString())
                    ArrStr(4) = ",[p3] = " : ArrStr(5) = Val(SrcPartDr("EXEMP52").ToString()) : ArrStr(6) = ",[p5] = " : ArrStr(7) = Val(SrcPartDr("BT_RAW").ToString())
                    ArrStr(8) = ",[p6] = " : ArrStr(9) = Val(SrcPartDr("US_115").ToString()) : ArrStr(10) = ",[p7] = " : ArrStr(11) = ppast2
                    ArrStr(12) = ",[p8] = 0,[p9] = " : ArrStr(13) = ppast3 : ArrStr(14) = ",[p10] = " : ArrStr(15) = ptx
                    ArrStr(16) = " WHERE FROMDAT = '" : ArrStr(17) = SqlLiteral(FDate) : ArrStr(18) = "'"
                    DBQuery(AssMastCn, String.Concat(ArrStr), True)
                Catch
                    ErrStr += padright(BName.ToString.Trim + " /UPDPURCH1/018/ " + Err.Description, 100, " "c) + LF
                End Try

                ' Same check-then-insert as in the sales branch, so the anx3 UPDATE below has a
                ' row to match.
                AddRec = 0
                AddRec = Val(GetValue(AssMastCn, "Select p1id from anx3 where FromDat = '" + SqlLiteral(FDate) + "'"))
                If AddRec = 0 Then
                    AddRec = GetNextId(AssMastCn, "anx3", "p1id")
                    ReDim ArrStr(4)
                    ArrStr(0) = "Insert Into anx3 (p1id,fromdat) values ('" : ArrStr(1) = AddRec : ArrStr(2) = "','" : ArrStr(3) = SqlLiteral(FDate) : ArrStr(4) = "')"
                    DBQuery(AssMastCn, String.Concat(ArrStr), True)
                End If

                Try
                    ' ppast2 is worked out again from the same six columns, so anx3.p5 gets the
                    ' same value as Part1.p7.
                    nritx = Val(SrcPartDr("INT_ST_87").ToString()) + Val(SrcPartDr("OS_ST_87").ToString()) + Val(SrcPartDr("CST_62").ToString())
                    ppast2 = nritx + Val(SrcPartDr("CST_52").ToString()) + Val(SrcPartDr("IMPORT").ToString()) + Val(SrcPartDr("OGS_53").ToString())
                    ReDim ArrStr(18)
                    ArrStr(0) = "Update anx3 Set [p1] = " : ArrStr(1) = Val(SrcPartDr("CST_52").ToString()) : ArrStr(2) = ",[p2] = " : ArrStr(3) = Val(SrcPartDr("IMPORT").ToString())
                    ArrStr(4) = ",[p3] = " : ArrStr(5) = Val(SrcPartDr("OGS_53").ToString()) : ArrStr(6) = ",[pintstate] = " : ArrStr(7) = Val(SrcPartDr("INT_ST_87").ToString())
                    ArrStr(8) = ",[poutstate] = " : ArrStr(9) = Val(SrcPartDr("OS_ST_87").ToString()) : ArrStr(10) = ",[RRpurch] = " : ArrStr(11) = Val(SrcPartDr("CST_62").ToString())
                    ArrStr(12) = ",[p4] = " : ArrStr(13) = nritx : ArrStr(14) = ",[p5] = " : ArrStr(15) = ppast2
                    ArrStr(16) = " WHERE FROMDAT = '" : ArrStr(17) = SqlLiteral(FDate) : ArrStr(18) = "'"
                    DBQuery(AssMastCn, String.Concat(ArrStr), True)
                Catch
                    ErrStr += padright(BName.ToString.Trim + " /UPDPANX3/019/ " + Err.Description, 100, " "c) + LF
                End Try

            End If
        Catch
            ' Catches anything the inner handlers do not cover, such as a failed insert or a
            ' column name missing from the reader. The rest of the method is then skipped and only
            ' this one error line is added.
            ErrStr += padright(BName.ToString.Trim + " /RETPART1/014/ " + Err.Description, 100, " "c) + LF
        End Try
    End Sub
#End Region


#Region " Import Purchases-Sales Adjustments Details and Process "
    ''' <summary>
    ''' ANNXTYPE 1 handles sales adjustments from NSalAnn1, and any other value handles purchase
    ''' adjustments from NPurAnn2. Both branches finish by calling SalePurchAdjGdsDet with the
    ''' temporary table name.
    ''' </summary>
    Public Sub SalesPurchAdjDet(ByVal SrcYearPath As String, ByVal SrcPartCn As OdbcConnection, ByVal AssMastCn As OleDbConnection, ByVal SrcTblNm As String, ByVal CodeStr As String, ByVal FDate As String, ByVal TDate As String, ByVal ANNXTYPE As Integer, ByVal YearVal As Integer)
        ' The temporary name is the source table name with N in front. It is passed on later to
        ' SalePurchAdjGdsDet.
        Dim TmpDbfNm As String = "N" + SrcTblNm
        SetDbfForUse(SrcYearPath + "\" + SrcTblNm + ".dbf", SrcYearPath + "\" + TmpDbfNm + ".dbf", -1)
        Dim AddRec As Integer = 0
        ' The anx row for the date must exist before either branch's UPDATE runs, so a new id is
        ' taken and the row inserted when Val gives 0.
        AddRec = Val(GetValue(AssMastCn, "Select p2id from anx where FromDat = '" + SqlLiteral(FDate) + "'"))

        Dim Goodsin, Goodsout, Salecanc, Salein, Saledecr, Depotout, Depotin, Nettax, Credd, Debcan, Tortcan, Deb_NCreD, GoodsinD, TotCredd, TotDebcan As Double
        Dim Cr_amt, Db_amt, SDet, PDet As Double
        Dim ArrStr() As String

        If AddRec = 0 Then
            AddRec = GetNextId(AssMastCn, "anx", "p2id")
            ReDim ArrStr(4)
            ArrStr(0) = "Insert Into anx (p2id,fromdat) values ('" : ArrStr(1) = AddRec : ArrStr(2) = "','" : ArrStr(3) = SqlLiteral(FDate) : ArrStr(4) = "')"
            DBQuery(AssMastCn, String.Concat(ArrStr), True)
        End If

        If ANNXTYPE = 1 Then

            Dim sql As String
            ' Parameters guard the code filter. Characters 1–5 are compared after trimming, and
            ' characters 7–8 are compared exactly, while character 6 is not checked. For example,
            ' 12345/67 matches on 12345 and 67.
            sql = "Select * from NSalAnn1 where TRIM(Mid(code,1,5)) = ? and mid(code,7,2)=?"

            Dim cmd As Odbc.OdbcCommand = New Odbc.OdbcCommand(sql, SrcPartCn)
            cmd.Parameters.Add("@code1", OdbcType.VarChar).Value = Mid(CodeStr, 1, 5).Trim
            cmd.Parameters.Add("@code2", OdbcType.VarChar).Value = Mid(CodeStr, 7, 2)
            Dim DrItem As Odbc.OdbcDataReader = cmd.ExecuteReader()

            ' Cr_amt and Db_amt are not reset here. Being locals, they start at 0 on every call.
            Goodsin = 0 : Salecanc = 0 : Salein = 0 : Saledecr = 0 : Depotin = 0 : Depotout = 0 : GoodsinD = 0

            ' Each row must pass Chk4InsRec. A row that throws, for instance from a missing
            ' column, is skipped silently and the loop goes on.
            While DrItem.Read()
                Try
                    If Chk4InsRec(SrcPartCn, DrItem, False, YearVal, FDate) = True Then
                        ' The category is compared in upper case. Rows whose category is not
                        ' listed add nothing to any total.
                        Select Case UCase(DrItem("salegoodch").ToString)
                            Case "GOODS RETURN"
                                Goodsin += Val(DrItem("TOT_SALE").ToString())
                                ' When SEP_TAX does not start with Y, the tax is added into the
                                ' category amount. Either way GoodsinD tracks the tax on its own:
                                ' plus for increases and agent (+), minus for the rest.
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Goodsin += Val(DrItem("TAX_S").ToString())
                                End If
                                GoodsinD -= Val(DrItem("TAX_S").ToString())
                            Case "SALE CANCEL"
                                Salecanc += Val(DrItem("TOT_SALE").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Salecanc += Val(DrItem("TAX_S").ToString())
                                End If
                                GoodsinD -= Val(DrItem("TAX_S").ToString())
                            Case "SALE INCR."
                                Salein += Val(DrItem("TOT_SALE").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Salein += Val(DrItem("TAX_S").ToString())
                                End If
                                GoodsinD += Val(DrItem("TAX_S").ToString())
                            Case "SALE DECR."
                                Saledecr += Val(DrItem("TOT_SALE").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Saledecr += Val(DrItem("TAX_S").ToString())
                                End If
                                GoodsinD -= Val(DrItem("TAX_S").ToString())
                            Case "COMM. AGENT(+)"
                                Depotin += Val(DrItem("TOT_SALE").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Depotin += Val(DrItem("TAX_S").ToString())
                                End If
                                GoodsinD += Val(DrItem("TAX_S").ToString())
                            Case "COMM. AGENT(-)"
                                Depotout += Val(DrItem("TOT_SALE").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Depotout += Val(DrItem("TAX_S").ToString())
                                End If
                                GoodsinD -= Val(DrItem("TAX_S").ToString())
                        End Select
                    End If
                Catch
                End Try
            End While
            cmd.Dispose()
            DrItem.Close()

            ' Worked example: a SALE INCR. row with TOT_SALE 100, TAX_S 10 and SEP_TAX N gives
            ' Salein 110 and GoodsinD +10. A GOODS RETURN row with 50, 5 and Y gives Goodsin 50
            ' and GoodsinD +5. So Credd is 110, Debcan is 50, Cr_amt is 60 and Db_amt is 0.
            Credd = Salein + Depotin
            Debcan = Salecanc + Saledecr + Goodsin + Depotout
            ' Only one side is set, and the other stays 0. When the two are equal, Cr_amt is 0.
            If Credd >= Debcan Then
                Cr_amt = Credd - Debcan
            ElseIf Credd < Debcan Then
                Db_amt = Debcan - Credd
            End If

            ' The sign is flipped before storing, so in the example above STx becomes -5.
            GoodsinD = -GoodsinD

            Try
                ReDim ArrStr(24)
                ' i1, d1, i2 and i4 are always written as 0. SDet is reset to 0 here, before
                ' SalePurchAdjGdsDet runs.
                ArrStr(0) = "Update anx Set [i1] = 0,[d1] = 0,[i2] = 0,[d2] = " : ArrStr(1) = Salecanc : ArrStr(2) = ",[i3] = " : ArrStr(3) = Salein
                ArrStr(4) = ",[d3] = " : ArrStr(5) = Saledecr : ArrStr(6) = ",[i4] = 0,[d4] = " : ArrStr(7) = Goodsin
                ArrStr(8) = ",[i5] = " : ArrStr(9) = Depotin : ArrStr(10) = ",[d5] = " : ArrStr(11) = Depotout : ArrStr(12) = ",[i6] = " : ArrStr(13) = Credd
                ArrStr(14) = ",[d6] = " : ArrStr(15) = Debcan : ArrStr(16) = ",[i7] = " : ArrStr(17) = Cr_amt : ArrStr(18) = ",[d7] = " : ArrStr(19) = Db_amt
                ArrStr(20) = ",[STx] = " : ArrStr(21) = GoodsinD : ArrStr(22) = ",[SDet] = 0 WHERE FROMDAT = '" : ArrStr(23) = SqlLiteral(FDate) : ArrStr(24) = "'"
                DBQuery(AssMastCn, String.Concat(ArrStr), True)
            Catch
                ErrStr += padright(BName.ToString.Trim + " /UPDSANX1/017/ " + Err.Description, 100, " "c) + LF
            End Try

            ' Runs after the totals are stored, even if that UPDATE failed and was logged.
            SalePurchAdjGdsDet(SrcYearPath, SrcPartCn, AssMastCn, TmpDbfNm, CodeStr, FDate, TDate, ANNXTYPE, YearVal)

        Else

            Dim sql As String
            sql = "Select * from NPurAnn2 where TRIM(Mid(code,1,5)) = ? and mid(code,7,2)=?"

            Dim cmd As Odbc.OdbcCommand = New Odbc.OdbcCommand(sql, SrcPartCn)
            cmd.Parameters.Add("@code1", OdbcType.VarChar).Value = Mid(CodeStr, 1, 5).Trim
            cmd.Parameters.Add("@code2", OdbcType.VarChar).Value = Mid(CodeStr, 7, 2)
            Dim DrItem As Odbc.OdbcDataReader = cmd.ExecuteReader()

            ' The purchase branch has three categories. Deb_NCreD adds tax for credit notes and
            ' subtracts it for debit notes and transfers, and it is stored without the sign flip
            ' used in the sales branch.
            Credd = 0 : Debcan = 0 : Tortcan = 0 : Deb_NCreD = 0

            While DrItem.Read()
                Try
                    If Chk4InsRec(SrcPartCn, DrItem, False, YearVal, FDate) = True Then
                        Select Case UCase(DrItem("purgood").ToString)
                            Case "CREDIT NOTE(+)"
                                Credd += Val(DrItem("TOT_PUR").ToString())
                                ' Same SEP_TAX rule as in the sales branch: the tax is added to
                                ' the amount unless SEP_TAX starts with Y.
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Credd += Val(DrItem("TAX_P").ToString())
                                End If
                                Deb_NCreD += Val(DrItem("TAX_P").ToString())
                            Case "DEBIT NOTE(-)"
                                Debcan += Val(DrItem("TOT_PUR").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Debcan += Val(DrItem("TAX_P").ToString())
                                End If
                                Deb_NCreD -= Val(DrItem("TAX_P").ToString())
                            Case "TR. OF RIGHT TO"
                                Tortcan += Val(DrItem("TOT_PUR").ToString())
                                If Not Mid(DrItem("SEP_TAX").ToString, 1, 1) = "Y" Then
                                    Tortcan += Val(DrItem("TAX_P").ToString())
                                End If
                                Deb_NCreD -= Val(DrItem("TAX_P").ToString())
                        End Select
                    End If
                Catch
                End Try
            End While
            cmd.Dispose()
            DrItem.Close()

            ' Transfers count on the debit side. For example, Credd 200, Debcan 80 and Tortcan 40
            ' give TotDebcan 120, Cr_amt 80 and Db_amt 0.
            TotCredd = Credd
            TotDebcan = Debcan + Tortcan
            If TotCredd >= TotDebcan Then
                Cr_amt = TotCredd - TotDebcan
            ElseIf TotCredd < TotDebcan Then
                Db_amt = TotDebcan - TotCredd
            End If

            Deb_NCreD = Deb_NCreD

            Try
                ReDim ArrStr(18)
                ' i9 is always written as 0 and d9 takes the transfer total. PDet is reset to 0
                ' before SalePurchAdjGdsDet runs.
                ArrStr(0) = "Update anx Set [i8] = " : ArrStr(1) = Credd : ArrStr(2) = ",[d8] = " : ArrStr(3) = Debcan : ArrStr(4) = ",[i9] = 0,[d9] = " : ArrStr(5) = Tortcan
                ArrStr(6) = ",[i10] = " : ArrStr(7) = TotCredd : ArrStr(8) = ",[d10] = " : ArrStr(9) = TotDebcan : ArrStr(10) = ",[i11] = " : ArrStr(11) = Cr_amt
                ArrStr(12) = ",[d11] = " : ArrStr(13) = Db_amt : ArrStr(14) = ",[PTx] = " : ArrStr(15) = Deb_NCreD : ArrStr(16) = ",[PDet] = 0 WHERE FROMDAT = '" : ArrStr(17) = SqlLiteral(FDate) : ArrStr(18) = "'"
                DBQuery(AssMastCn, String.Concat(ArrStr), True)
            Catch
                ErrStr += padright(BName.ToString.Trim + " /UPDPANX2/020/ " + Err.Description, 100, " "c) + LF
            End Try

            ' Same hand-off as in the sales branch, with ANNXTYPE passed through to the next step.
            SalePurchAdjGdsDet(SrcYearPath, SrcPartCn, AssMastCn, TmpDbfNm, CodeStr, FDate, TDate, ANNXTYPE, YearVal)

        End If
    End Sub
#End Region

End Class
