' Imports sale and purchase detail rows from an ODBC source into an OLE DB assessment database.
' Adjustment rows become AnnxComm records, commodity-wise rows become perc201 records, and
' per-period turnover totals are written to a Part2 row keyed by its from-date.
' AddCommWithoutAddTx is the shared step that makes sure a Commodities entry exists for a rate
' before rows refer to it. Failures are caught. ImportCommWiseDet23 and ImportPart2 append coded
' messages to ErrStr, while SalePurchAdjGdsDet discards them. All SQL except the first query is
' built by string concatenation, so the names are passed through SetQuateStr first.
Imports System.Data.Odbc
Imports System.Data.OleDb
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

#Region "COMM AGENT"
    ''' <summary>
    ''' Copies every matching adjustment row of the source table into AnnxComm. ANNXTYPE 1 reads the
    ''' sale columns and 2 reads the purchase columns.
    ''' </summary>
    Public Sub SalePurchAdjGdsDet(ByVal SrcYearPath As String, ByVal SrcPartCn As OdbcConnection, ByVal AssMastCn As OleDbConnection, ByVal SrcTblNm As String, ByVal CodeStr As String, ByVal FDate As String, ByVal TDate As String, ByVal ANNXTYPE As Integer, ByVal YearVal As Integer)
        Try
            Dim SrcAdjCmd As OdbcCommand
            Dim SrcAdjDr As OdbcDataReader
            Dim RateStr As String
            Dim GdsTyp As Integer
            Dim GdsAmt As Double
            Dim NxtId As Integer
            Dim GdsRt As Double
            ' The table name is concatenated into the SQL. The two placeholders compare the
            ' trimmed characters 1 to 5 and the characters 7 to 8 of each row's code with the same
            ' slices of CodeStr.
            SrcAdjCmd = New OdbcCommand("Select * from " + SrcTblNm + " where TRIM(Mid(code,1,5)) = ? and mid(code,7,2)= ?", SrcPartCn)
            SrcAdjCmd.Parameters.AddWithValue("?", Trim(Mid(CodeStr, 1, 5)))
            SrcAdjCmd.Parameters.AddWithValue("?", Mid(CodeStr, 7, 2))
            SrcAdjDr = SrcAdjCmd.ExecuteReader()
            While SrcAdjDr.Read()
                Try
                    ' Only rows that Chk4InsRec accepts for this year and from-date are written.
                    ' Others are skipped silently.
                    If Chk4InsRec(SrcPartCn, SrcAdjDr, False, YearVal, FDate) = True Then
                        ' The value stays -1 when the adjustment text matches no case, or when
                        ' ANNXTYPE is neither 1 nor 2.
                        GdsTyp = -1
                        ''checking adjustment type (id)
                        If ANNXTYPE = 1 Then
                            Select Case UCase(SrcAdjDr("salegoodch").ToString())
                                Case "SALE CANCEL"
                                    GdsTyp = 0
                                Case "SALE INCR."
                                    GdsTyp = 1
                                Case "SALE DECR."
                                    GdsTyp = 2
                                Case "GOODS RETURN"
                                    GdsTyp = 3
                                Case "COMM. AGENT(+)"
                                    GdsTyp = 4
                                Case "COMM. AGENT(-)"
                                    GdsTyp = 5
                            End Select
                        ElseIf ANNXTYPE = 2 Then
                            Select Case UCase(SrcAdjDr("purgood").ToString())
                                Case "CREDIT NOTE(+)"
                                    GdsTyp = 0
                                Case "DEBIT NOTE(-)"
                                    GdsTyp = 1
                                Case "TR. OF RIGHT TO"
                                    GdsTyp = 3
                            End Select
                        End If
                        ' The next Id is taken per row, before the insert, so each accepted row
                        ' gets its own AnnxComm record.
                        NxtId = GetNextId(AssMastCn, "AnnxComm", "Id")
                        GdsAmt = 0.0
                        GdsRt = 0.0
                        If ANNXTYPE = 1 Then
                            GdsAmt = Val(SrcAdjDr("TOT_SALE").ToString())
                            GdsRt = Val(SrcAdjDr("TAX_S").ToString())
                            ' An empty SEP_TAX is padded to spaces and so counts as not "Y". For
                            ' example, TOT_SALE 1000 with TAX_S 40 stores 1040 unless SEP_TAX
                            ' starts with "Y", in which case it stores 1000.
                            If Not Mid(SrcAdjDr("SEP_TAX").ToString().PadRight(2), 1, 1) = "Y" Then
                                GdsAmt = GdsAmt + GdsRt
                            End If
                        ElseIf ANNXTYPE = 2 Then
                            GdsAmt = Val(SrcAdjDr("TOT_PUR").ToString())
                            GdsRt = Val(SrcAdjDr("TAX_P").ToString())
                            If Not Mid(SrcAdjDr("SEP_TAX").ToString().PadRight(2), 1, 1) = "Y" Then
                                GdsAmt = GdsAmt + GdsRt
                            End If
                        End If
                        ' Val of RATE 4 gives the name "4% COMMODITY".
                        RateStr = Val(SrcAdjDr("RATE").ToString()) & "% COMMODITY"
                        ' An additional rate of 0 makes the Commodities entry carry the "(No
                        ' Additional Tax)" suffix. GdsNm below keeps the plain RateStr.
                        AddCommWithoutAddTx(YearVal, AssMastCn, RateStr, Val(SrcAdjDr("RATE").ToString()), 0.0)
                        ' The row is first inserted with only its Id and then filled in. If the
                        ' update fails, a bare row remains.
                        DBQuery(AssMastCn, "Insert Into AnnxComm (Id) values (" + NxtId.ToString() + ")", True)
                        DBQuery(AssMastCn, "Update AnnxComm Set GdsNm = '" + RateStr + "',GdsType = " + GdsTyp.ToString() + ",GdsAmt = " + GdsAmt.ToString() + ",GdsRt = " + Val(SrcAdjDr("RATE").ToString()).ToString() + ",ATx = 0,GdsTx = " + GdsRt.ToString() + ",EntTy = " + ANNXTYPE.ToString() + ",fromdat = '" & FDate & "',todat = '" & TDate & "' where id = " & NxtId, True)
                    End If
                Catch ex As Exception
                End Try
            End While
            ' These run only when the loop ends normally. An exception outside the per-row Try
            ' skips them.
            SrcAdjCmd.Dispose()
            SrcAdjDr.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region "IMPORT PART2 PART1"
    ''' <summary>
    ''' Writes one perc201 row for the current source row. It returns 1 once the row's SEP_TAX is
    ''' "Yes" and 0 otherwise, which is the flag ImportPart2 stores as optn.
    ''' </summary>
    Public Function ImportCommWiseDet23(ByVal SrcPartDr As OdbcDataReader, ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal PartType As Integer, ByVal YearVal As Integer) As Integer
        Dim IncExcVal As Integer = 0
        Dim ComId As Integer = 0
        Dim EntryType As Integer = 0
        Dim ServiceRate As Double = 0.0
        Dim SAddTx As Double = 0.0
        Dim ATx As Double = 0.0

        Dim TTx As Double = 0.0
        Dim TxVal As Double = 0.0
        Dim GdsVal As Double = 0.0
        Try
            Dim ComName As String
            ' Looks up the commodity name through SrcAssCn, a connection other than the
            ' parameters. Part_Com is tried first and Part_Pur only if nothing is found.
            ComName = GetDbfValue(SrcAssCn, "Select COMMODITY from Part_Com where COMM_REF = " & Val(SrcPartDr("COMM_REF").ToString()), "", "")
            If ComName = "" Then
                ComName = GetDbfValue(SrcAssCn, "Select COMMODITY from Part_Pur where COMM_REF = " & Val(SrcPartDr("COMM_REF").ToString()), "", "")
            End If
            ' A COMM_REF of 0, or one Val cannot read, replaces the name with "<rate>% COMMODITY".
            ' The commodity is registered with an additional-tax rate of 0 for 1%, 1.0 for 4%, and
            ' 2.5 for 12.5% and any other rate.
            If Val(SrcPartDr("COMM_REF").ToString()) = 0 Then
                ServiceRate = Val(SrcPartDr("RATE").ToString())
                ComName = ServiceRate & "% COMMODITY"
                Select Case ServiceRate
                    Case 1
                        AddCommWithoutAddTx(YearVal, AssMastCn, ComName, 1.0, 0)
                    Case 4
                        AddCommWithoutAddTx(YearVal, AssMastCn, ComName, 4.0, 1.0)
                    Case 12.5
                        AddCommWithoutAddTx(YearVal, AssMastCn, ComName, 12.5, 2.5)
                    Case Else
                        AddCommWithoutAddTx(YearVal, AssMastCn, ComName, ServiceRate, 2.5)
                End Select
            End If
            ' When no name was found, ComName is empty and nothing is written.
            ComName = SetQuateStr(ComName).Trim()
            If Not ComName = "" Then
                Dim CommCal As Integer = 0
                ' Buckets the rate into 1 to 4 for the 1%, 4%, 12.5% and other groups. The bucket
                ' is stored as percid.
                Select Case Val(SrcPartDr("RATE").ToString())
                    Case 1
                        CommCal = 1
                    Case 4
                        CommCal = 2
                    Case 12.5
                        CommCal = 3
                    Case Else
                        CommCal = 4
                End Select
                ChkAndAddComm(AssMastCn, 0, YearVal, Val(SrcPartDr("RATE").ToString()), ComName)
                ServiceRate = Val(SrcPartDr("RATE").ToString())
                ' Val turns a missing commodity into ComId 0. The AddPerc lookup below then yields
                ' 0 as well.
                ComId = Val(GetValue(AssMastCn, "Select ComId from Commodities where [ComPrn] = '" & ComName & "' AND [perc] = " & ServiceRate))
                SAddTx = Val(GetValue(AssMastCn, "Select AddPerc from Commodities where ComId = '" & ComId & "'"))

                Dim TotVal As Double = 0.0
                Dim TaxAmtVal As Double = 0.0
                Dim AddTaxAmt As Double = 0.0
                Dim AddTxPyn As String = "Yes"
                ' A PartType other than 2 or 3 leaves EntryType at 0 and all amounts at 0. A
                ' TYPE_P outside 1 to 3 also leaves EntryType 0.
                If PartType = 2 Then
                    EntryType = 1  'Sales
                    TotVal = Val(SrcPartDr("TOT_SALE").ToString())
                    TaxAmtVal = Val(SrcPartDr("TAX_S").ToString())
                    AddTaxAmt = Val(SrcPartDr("ADD_VAL").ToString())
                    AddTxPyn = SrcPartDr("ADD_TAX").ToString()
                ElseIf PartType = 3 Then
                    Select Case Val(SrcPartDr("TYPE_P").ToString())
                        Case 1
                            EntryType = 3 'import
                        Case 3
                            EntryType = 4 'auction
                        Case 2
                            EntryType = 2 'purchases
                    End Select
                    TotVal = Val(SrcPartDr("TOT_PUR").ToString())
                    TaxAmtVal = Val(SrcPartDr("TAX_P").ToString())
                    AddTaxAmt = Val(SrcPartDr("ADD_VALP").ToString())
                    AddTxPyn = SrcPartDr("ADD_TAXP").ToString()
                End If
                ATx = TaxAmtVal
                TTx = AddTaxAmt
                ' Only the exact text "Yes" keeps the additional tax. Otherwise both its rate and
                ' amount are zeroed, and a commodity without additional tax is registered.
                If Not AddTxPyn = "Yes" Then
                    SAddTx = 0
                    TTx = 0
                    AddCommWithoutAddTx(YearVal, AssMastCn, ComName, ServiceRate, SAddTx)
                End If
                ' With SEP_TAX "Yes" the total already includes tax, so the taxable value is
                ' backed out. For example, total 1040, tax 40 and additional tax 0 give TxVal 1000
                ' and GdsVal 1040. Otherwise tax is added on top, so 1000 becomes 1040.
                If SrcPartDr("SEP_TAX").ToString() = "Yes" Then
                    If Not IncExcVal = 1 Then
                        IncExcVal = 1
                    End If
                    GdsVal = TotVal
                    TxVal = GdsVal - (ATx + TTx)
                Else
                    TxVal = TotVal
                    GdsVal = TxVal + ATx + TTx
                End If
                ' RecId is fetched inside the statement text, just before the insert runs.
                DBQuery(AssMastCn, "Insert into perc201 (assessesid,RecId,enttype,percid,goodid,fdate,val,rate,taxamt,atax,AddTx,Tot,type) values ('" + Id.ToString() & "'," & GetNextId(AssMastCn, "perc201", "RecID") & "," & EntryType & ",'" & CommCal & "','" & ComId & "','" & FDate & "'," & TxVal & "," & ServiceRate & "," & ATx & "," & SAddTx & "," & TTx & "," & GdsVal.ToString() & ",0)", True)
            End If
        Catch ex As Exception
            ' Each message is the trimmed BName, a section code and the error text, padded to 100
            ' characters and followed by LF.
            ErrStr = ErrStr + padright(BName.ToString().Trim() & " /COMDET/021/ " & Err.Description(), 100, " "c) & LF
        End Try
        Return IncExcVal
    End Function
    ''' <summary>
    ''' Ensures a Commodities entry exists for a name, rate and additional rate, then marks the
    ''' update in a text file.
    ''' </summary>
    Sub AddCommWithoutAddTx(ByVal YearVal As Integer, ByVal AssMastCn As OleDbConnection, ByVal ComName As String, ByVal ComRate As Double, ByVal ComAddRt As Double)
        ' A zero additional rate gives a distinct name, so 4% with and without additional tax are
        ' separate entries.
        If ComAddRt = 0 Then
            ComName = ComName + "(No Additional Tax)"
        End If
        ComName = SetQuateStr(ComName)
        ' The match needs the name, the rate and the additional rate to agree. When none is found,
        ' Val yields 0.
        Dim ComId As Integer = Val(GetValue(AssMastCn, "Select Id from Commodities where ComPrn = '" + ComName + "' and [Perc] = " + ComRate.ToString() + " and addperc = " + ComAddRt.ToString()))
        If ComId = 0 Then
            ' The new row is inserted with only its id, then filled. Its ComId comes from
            ' GetRefCode for the e-VAT path, year and rates.
            ComId = GetNextId(AssMastCn, "Commodities", "id")
            DBQuery(AssMastCn, "Insert Into Commodities (Id) Values (" + ComId.ToString() + ")", True)
            Dim SComId As String = GetRefCode(TxtEVatPath.Text, YearVal, ComRate, ComAddRt, ComName.Trim)
            DBQuery(AssMastCn, "Update Commodities Set [ComId] = '" + SComId.ToString() + "',[ComPrn] = '" + ComName + "',[HsnCode] = '',[Perc] = '" + ComRate.ToString() + "',[spoptn] = 0,[addperc] = " + ComAddRt.ToString() + " where id = " + ComId.ToString(), True)
        End If
        ' Overwrites UpdtComm.txt under <e-VAT path>\data\<year>\<DestAssId>\ on every call,
        ' whether or not a commodity was added.
        My.Computer.FileSystem.WriteAllText(TxtEVatPath.Text + "\data\" + YearVal.ToString() + "\" + DestAssId.ToString() + "\UpdtComm.txt", "Update Commodity of Dealer is successfully !", False)
    End Sub
    ''' <summary>
    ''' Builds or refreshes the Part2 summary row for FDate from the four rate groups. IncExcVal is
    ''' stored as optn.
    ''' </summary>
    Public Sub ImportPart2(ByVal AssMastCn As OleDbConnection, ByVal FDate As String, ByVal TDate As String, ByVal Id As Integer, ByVal IncExcVal As Integer)
        Try
            ' Each array is used as turnover (0), tax (1), additional tax (2) and total (3).
            ' Arrays with fewer than four items end up in the outer Catch.
            Dim Gds1() As Double = GetToverDetFromComm(AssMastCn, 1, 1, FDate)
            Dim Gds2() As Double = GetToverDetFromComm(AssMastCn, 1, 2, FDate)
            Dim Gds3() As Double = GetToverDetFromComm(AssMastCn, 1, 3, FDate)
            Dim Gds4() As Double = GetToverDetFromComm(AssMastCn, 1, 4, FDate)
            ' Element-wise sums of the four groups fill the fifth, total set of columns.
            Dim GdsTot() As Double = {0, 0, 0, 0}
            GdsTot(0) = Gds1(0) + Gds2(0) + Gds3(0) + Gds4(0)
            GdsTot(1) = Gds1(1) + Gds2(1) + Gds3(1) + Gds4(1)
            GdsTot(2) = Gds1(2) + Gds2(2) + Gds3(2) + Gds4(2)
            GdsTot(3) = Gds1(3) + Gds2(3) + Gds3(3) + Gds4(3)

            Dim P1id As Integer = -1
            ' Part2 rows are found only by FromDat. Val gives 0 when none exists, and a new row is
            ' then created.
            P1id = Val(GetValue(AssMastCn, "Select p1id from Part2 where FromDat = '" & FDate & "'"))
            If P1id = 0 Then
                P1id = GetNextId(AssMastCn, "Part2", "p1id")
                DBQuery(AssMastCn, "Insert Into Part2 (assessesid,p1id,fromdat,todat) values ('" + Id.ToString() + "','" & P1id & "','" & FDate & "','" & TDate & "')", True)
            Else
                ' An existing row whose optn is 1 keeps 1. The flag can be raised here but is
                ' never lowered.
                If Val(GetValue(AssMastCn, "Select optn from Part2 where FromDat = '" & FDate & "'")) = 1 Then IncExcVal = 1
            End If
            Try
                ' The additional-tax rate columns are fixed at 0, 1, 2.5 and 0 for the four
                ' groups. The row is also marked with yn 1 and EditMode 0.
                DBQuery(AssMastCn, "Update Part2 Set [to1] = " & Gds1(0).ToString() & ",[tx1] = " & Gds1(1).ToString() & ",[tot1] = " & Gds1(3).ToString() & ",[SAddTx1] = " & Gds1(2).ToString() & ",[to2] = " & Gds2(0).ToString() & ",[tx2] = " & Gds2(1).ToString() & ",[tot2] = " & Gds2(3).ToString() & ",[SAddTx4] = " & Gds2(2).ToString() & ",[to3] = " & Gds3(0).ToString() & ",[tx3] = " & Gds3(1).ToString() & ",[tot3] = " & Gds3(3).ToString() & ",[SAddTx12] = " & Gds3(2).ToString() & ",[rateother] = 0,[to4] = " & Gds4(0).ToString() & ",[tx4] = " & Gds4(1).ToString() & ",[tot4] = " & Gds4(3).ToString() & ",[SAddTxOth] = " & Gds4(2).ToString() & ",[to5] = " & GdsTot(0).ToString() & ",[tx5] = " & GdsTot(1).ToString() & ",[tot5] = " & GdsTot(3).ToString() & ",[SAddTxTot] = " & GdsTot(2).ToString() & ",[optn] = '" & IncExcVal.ToString() & "',[yn] = 1,[EditMode] = 0,[SAddRt1] = 0,[SAddRt4] = 1,[SAddRt12] = 2.5,[SAddRtOth] = 0 where fromdat = '" + FDate + "'", True)

            Catch ex As Exception
                ' An update failure is logged with its own code, distinct from the outer lookup or
                ' insert failure.
                ErrStr = ErrStr + padright(BName.ToString().Trim() & " /UPDPART2/023/ " & Err.Description(), 100, " "c) & LF
            End Try
        Catch ex As Exception
            ErrStr = ErrStr + padright(BName.ToString().Trim() & " /COMPART2/022/ " & Err.Description(), 100, " "c) & LF
        End Try
    End Sub
#End Region
End Class
