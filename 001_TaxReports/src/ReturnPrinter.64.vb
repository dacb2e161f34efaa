' Prints fixed-width text for tax-return reports, all through addline. CSTAppedixDet opens the
' dealer's Access file, prints the heading and dealer details of a CST appendix, and calls
' PrintCstDetails once for each of three sections, which are Form C, Form H and branch transfer.
' PrintCstDetails reads the master and detail tables over the same open _connection, so it only
' works while CSTAppedixDet holds that connection open. The methods pass data through shared class
' fields such as bname…bname7, ostr, found and RecPrint rather than return values. DistpReg prints
' a dispatch register from a grid, SetAddress splits text into padded line arrays, and GetValue
' reads one scalar.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter


    ''' <summary>
    ''' Prints Appendix 1 (sales) or Appendix 2 (purchases): heading, dealer identity, tax period,
    ''' the three detail sections and the signed declaration. AppdxFlg chooses the text and the
    ''' entry types. Any value other than 1 picks the purchase constants in the IIf calls, but only
    ''' 1 and 2 print a description.
    ''' </summary>
    Public Sub CSTAppedixDet(ByVal AppdxFlg As Integer)

        ' Any previous connection is released before the fields are replaced with new objects. The
        ' later Close on a fresh, unopened connection has no effect.
        closeconnection()
        _connection = New OleDb.OleDbConnection
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _connection.Close()
        ' The database path is built from the data directory, the financial year and the dealer
        ' ID, so each dealer and year reads its own Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection

        _assessesCommand.CommandText = "select * from assesses_master"

        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")

        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"
        _natureBindingSource.MoveFirst()

        ' Picks the period index passed to retperiod. For the first challan, index 0 gives 4 and
        ' index 8 gives 12, while index 9 gives 1. If neither text is set, _periodMonth keeps
        ' whatever value it had before.
        If Not PrintfC1t = "" Then
            If Challan1Index <= 8 Then
                _periodMonth = Challan1Index + 4
            Else
                _periodMonth = Challan1Index - 8
            End If
        End If
        ' When both texts are set, this assignment runs last and wins. Index 0 gives 21.
        If Not PrintfC2t = "" Then
            _periodMonth = Challan2Index + 21
        End If
        ' marr holds the period's start and end text, which is printed in the heading. bdate1 and
        ' bdate2 are the same bounds as dates and are used to filter invoices.
        marr = retperiod(_periodMonth)
        bdate1 = (retmdy(marr(0)))
        bdate2 = (retmdy(marr(1)))

        MainRepHead("APPENDIX - " & AppdxFlg, True)
        addline(padcentre("[See rule 5]", 78))
        addline(" ")

        If AppdxFlg = 1 Then
            addline("List of sales of taxable goods  against  retail invoice in the cource of inter")
            addline("state trade or commerce or export or list of taxable goods dispatched  outside")
            addline("the State in the cource of branch transfer or consignment.")
        ElseIf AppdxFlg = 2 Then
            addline("List of purchases of taxable goods under the Gujarat Value Added Tax Act, 2003")
            addline("in  the  course  of inter state trade or commerce or import or list of taxable")
            addline("goods  received  from  outside  the  State in the cource of branch transfer or")
            addline("consignment.")
        End If

        addline(" ")

        ' Dealer CST number and name come from the first row of assesses_master. An empty table
        ' makes Rows(0) throw.
        bname = _assessesDataSet.Tables(0).Rows(0)("cstno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Central Registration Certificate No. : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(0)("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name of the Dealer        : " & bname)
        addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)
        addline(" ")

        If AppdxFlg = 1 Then
            addline(BoldOn & CondenceOn & "A. List showing sales of taxable goods in the course of inter-state trade or commerce against Form C." & CondenceOff & BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Retail      Date        Particulars of the dealer                            Turnover of sale of taxable goods                " & CondenceOff)
            addline(CondenceOn & "No.    invoice No.             to whom goods sold                                                                                    " & CondenceOff)
        ElseIf AppdxFlg = 2 Then
            addline(BoldOn & CondenceOn & "A. List showing purchase of taxable goods in the course of inter-state trade or commerce against Form C." & CondenceOff & BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Retail      Date        Particulars of the supplier                          Turnover of sale of taxable goods                " & CondenceOff)
            addline(CondenceOn & "No.    invoice No.                                                                                                                   " & CondenceOff)
        End If

        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                                                                                                       Value of                      " & CondenceOff)
        addline(CondenceOn & "                               Name                 State                CST No      Goods with HSN  Goods(Excl.)      Tax      Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' Column widths must fill the 133-character rule. Here 85 fixed columns plus 15+12+10+11
        ' equals 133, and both the tax and total columns are printed.
        PrintCstDetails(IIf(AppdxFlg = 1, CSALES, CPURCHASE), bdate1, bdate2, True, True, 15, 12, 10, 11)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(" ")

        If AppdxFlg = 1 Then
            addline(BoldOn & CondenceOn & "B. List showing sales of taxable goods in the course of export against Form H." & CondenceOff & BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Retail      Date        Particulars of the dealer to whom                     Turnover of sale of taxable goods               " & CondenceOff)
            addline(CondenceOn & "No.    invoice No.             goods sold                                                                                            " & CondenceOff)
        ElseIf AppdxFlg = 2 Then
            addline(BoldOn & CondenceOn & "B. List showing purchase of taxable goods in the course of export against Form H." & CondenceOff & BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Retail      Date        Particulars of the supplier                           Turnover of purchase of taxable goods           " & CondenceOff)
            addline(CondenceOn & "No.    invoice No.                                                                                                                   " & CondenceOff)
        End If

        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                               Name                 State                CST No      Goods with HSN      Value of goods         Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' The Form H section prints no tax column (TaxPad 0). Its widths add to 85+22+11+14 = 132.
        PrintCstDetails(IIf(AppdxFlg = 1, HSALES, HPURCHASE), bdate1, bdate2, False, True, 22, 11, 0, 14)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(" ")

        If AppdxFlg = 1 Then
            addline(BoldOn & CondenceOn & "C. List of taxable goods dispatched outside the State in the course of branch transfer or consignment" & CondenceOff & BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Stock       Date        Particulars of the dealer to whom                     Turnover of taxable goods dispatched            " & CondenceOff)
            addline(CondenceOn & "No.    transfer note           goods dispatched                                                                                      " & CondenceOff)
            addline(CondenceOn & "       or consignment                                                                                                                " & CondenceOff)
        ElseIf AppdxFlg = 2 Then
            addline(BoldOn & CondenceOn & "C. List of taxable goods received from outside the State in the course of branch transfer or consignment" & CondenceOff & BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Stock       Date        Particulars of the dealer from                        Turnover of taxable goods received              " & CondenceOff)
            addline(CondenceOn & "No.    transfer note           whom goods received                                                                                   " & CondenceOff)
            addline(CondenceOn & "       or consignment                                                                                                                " & CondenceOff)
        End If

        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                               Name                 State                CST No      Goods with HSN                    Total of goods" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' The branch-transfer section shows only the goods value. Tax and total are suppressed and
        ' their widths are 0, giving 85+36+12 = 133.
        PrintCstDetails(IIf(AppdxFlg = 1, BTSALES, BTPURCHASE), bdate1, bdate2, False, False, 36, 12, 0, 0)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)

        ' Printft3t is printed twice, in the declaration sentence and on the Name line. Printft2t
        ' is the place, Printft1t the date and Printft4t the status.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 42) & UnderlineOff & BoldOff
        addline("     I " & bname & " ( name of CAPITALS ), hereby")
        addline("declare that the contents of the above lists and tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")

        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")

        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = Printft3t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(10) & "Name   : " & bname1)
        bname = Printft4t
        bname = BoldOn & UnderlineOn & padright(bname, 36) & UnderlineOff & BoldOff
        addline(Space(23) & Space(10) & "Status : " & bname)

        ' The connection is closed only here, after all three PrintCstDetails calls have used it.
        _assessesCommand.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _natureBindingSource.Dispose()
        _connection.Close()


    End Sub

    ''' <summary>
    ''' Prints the invoices of entry type PrnType that fall between bdate1 and bdate2, then a totals
    ''' row. Each invoice's goods lines come from CSTDet, or from the invoice's own amounts when it
    ''' has none. TaxPrn and TotPrn choose which amount columns show. The pads set their widths and
    ''' should add up, with the fixed 85, to the caller's rule width. Both dates are ByRef but are
    ''' only read.
    ''' </summary>
    Public Sub PrintCstDetails(ByVal PrnType As Integer, ByRef bdate1 As Date, ByRef bdate2 As Date, Optional ByVal TaxPrn As Boolean = False, Optional ByVal TotPrn As Boolean = False, Optional ByVal GdsPad As Integer = 0, Optional ByVal GdsValPad As Integer = 0, Optional ByVal TaxPad As Integer = 0, Optional ByVal TotPad As Integer = 0)

        ' found and RecPrint are class fields, so they are reset here before each section.
        found = 0
        RecPrint = False

        Dim I As Integer

        Dim GdsTot As Double = 0
        Dim GdsTax As Double = 0
        Dim InvTot As Double = 0
        Dim SeqNo As Double = 0

        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        ' Ordering by InvDt, InvNo gives the printed serial numbers date order.
        cmd = New OleDbCommand("select * from CSTAPPDX WHERE EntType = ? Order By InvDt,InvNo", _connection)
        cmd.Parameters.AddWithValue("@EntType", PrnType)
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "CSTAPPDX")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAPPDX"

        For I = 0 To _bindingSource.Count - 1
            ' The stored date is formatted as dd/MM/yyyy and converted back through retmdy, so it
            ' compares on the same footing as the bounds.
            bdate = retmdy(Format(_dataSet.Tables(0).Rows(I)("InvDt"), "dd/MM/yyyy"))
            ' DateDiff with DayOfYear counts days, and the range is inclusive. An invoice dated on
            ' bdate2 gives d2 = 0 and is printed, while one a day later gives -1 and is skipped.
            Dim d1 As Integer = DateDiff(DateInterval.DayOfYear, bdate1, bdate)
            Dim d2 As Integer = DateDiff(DateInterval.DayOfYear, bdate, bdate2)
            If d1 >= 0 And d2 >= 0 Then

                ' The fixed left block is serial 7, invoice 12, date 12, party 20+1, state 20+1
                ' and CST 12, which adds up to 85 characters.
                bname = _dataSet.Tables(0).Rows(I)("InvNo")
                bname = padright(bname, 12)
                bname1 = Format(_dataSet.Tables(0).Rows(I)("InvDt"), "dd/MM/yyyy")
                bname1 = padright(bname1, 12)
                bname2 = _dataSet.Tables(0).Rows(I)("PName")
                bname2 = padright(bname2, 20) & Space(1)
                bname3 = _dataSet.Tables(0).Rows(I)("State")
                bname3 = padright(bname3, 20) & Space(1)
                bname4 = _dataSet.Tables(0).Rows(I)("CST")
                bname4 = padright(bname4, 12)

                ' SeqNo counts only invoices inside the period, so numbering stays consecutive
                ' after filtering.
                SeqNo = SeqNo + 1
                ostr = padright(SeqNo.ToString, 7) & bname & bname1 & bname2 & bname3 & bname4
                found = 0
                RecPrint = True

                _assessCommand = New OleDbCommand
                _assessAdapter = New OleDbDataAdapter
                _assessDataSet = New DataSet
                _assessBinding = New BindingSource
                ' Detail rows are linked to the invoice by MastId = the master row's ID.
                _assessCommand = New OleDbCommand("select * from CSTDet where MastId = ?", _connection)
                _assessCommand.Parameters.AddWithValue("@MastId", _dataSet.Tables(0).Rows(I)("ID"))
                _assessCommand.ExecuteNonQuery()
                _assessAdapter.SelectCommand = _assessCommand
                _assessAdapter.Fill(_assessDataSet, "CSTDet")
                _assessBinding.DataSource = _assessDataSet
                _assessBinding.DataMember = "CSTDet"

                For ColumnIndex = 0 To _assessBinding.Count - 1
                    ' Only the first goods line carries the invoice columns. Later lines replace
                    ' them with 85 spaces so the goods columns stay aligned.
                    If found > 0 Then
                        ostr = Space(85)
                    End If

                    bname4 = _assessDataSet.Tables(0).Rows(ColumnIndex)("GName")
                    bname4 = padright(bname4, GdsPad)
                    bname5 = _assessDataSet.Tables(0).Rows(ColumnIndex)("GVal")
                    ' Running totals use Val on the stored text. A value with no leading number
                    ' adds 0 instead of failing.
                    GdsTot = GdsTot + Val(bname5)
                    bname5 = padleft(bname5, GdsValPad)
                    bname6 = _assessDataSet.Tables(0).Rows(ColumnIndex)("GCST")
                    GdsTax = GdsTax + Val(bname6)
                    bname6 = padleft(bname6, TaxPad)
                    bname7 = _assessDataSet.Tables(0).Rows(ColumnIndex)("GTot")
                    InvTot = InvTot + Val(bname7)
                    bname7 = padleft(bname7, TotPad)

                    ' TaxPrn true with TotPrn false blanks the total. False/true blanks the tax,
                    ' and false/false blanks both. Only true/true prints all three amounts.
                    If TaxPrn = True And TotPrn = False Then
                        bname7 = padleft(" ", TotPad)
                    ElseIf TaxPrn = False And TotPrn = True Then
                        bname6 = padleft(" ", TaxPad)
                    ElseIf TaxPrn = False And TotPrn = False Then
                        bname6 = padleft(" ", TaxPad)
                        bname7 = padleft(" ", TotPad)
                    End If

                    ostr = ostr & bname4 & bname5 & bname6 & bname7
                    addline(CondenceOn & ostr & CondenceOff)
                    found = found + 1
                Next

                ' An invoice without detail rows still prints one line, with a blank goods name
                ' and the master's GOODSVAL, TAXVAL and TOTINVAMT, which also feed the totals.
                If found = 0 Then
                    bname4 = " "
                    bname4 = padleft(bname4, GdsPad)
                    bname5 = _dataSet.Tables(0).Rows(I)("GOODSVAL")
                    GdsTot = GdsTot + Val(bname5)
                    bname5 = padleft(bname5, GdsValPad)
                    bname6 = _dataSet.Tables(0).Rows(I)("TAXVAL")
                    GdsTax = GdsTax + Val(bname6)
                    bname6 = padleft(bname6, TaxPad)
                    bname7 = _dataSet.Tables(0).Rows(I)("TOTINVAMT")
                    InvTot = InvTot + Val(bname7)
                    bname7 = padleft(bname7, TotPad)

                    If TaxPrn = True And TotPrn = False Then
                        bname7 = padleft(" ", TotPad)
                    ElseIf TaxPrn = False And TotPrn = True Then
                        bname6 = padleft(" ", TaxPad)
                    ElseIf TaxPrn = False And TotPrn = False Then
                        bname6 = padleft(" ", TaxPad)
                        bname7 = padleft(" ", TotPad)
                    End If

                    ostr = ostr & bname4 & bname5 & bname6 & bname7
                    addline(CondenceOn & ostr & CondenceOff)

                ElseIf found > 1 Then
                    ' A subtotal line appears only when an invoice has two or more goods lines.
                    ' The party name held in bname2 is widened to 104 by padleft, followed by the
                    ' invoice's TOTINVAMT in 13 characters.
                    bname = _dataSet.Tables(0).Rows(I)("TOTINVAMT")
                    bname = padleft(bname, 13)
                    bname2 = padleft(bname2, 104)
                    addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)

                End If

            End If

        Next

        ' When no invoice fell in the period, recallflag is cleared and a message names the
        ' section. The totals row then shows only the "Total : " label with no amounts.
        If RecPrint = False Then
            recallflag = False
            Dim strbuf As String = ""
            Select Case PrnType
                Case CSALES
                    strbuf = "Sales Against Form C"
                Case HSALES
                    strbuf = "Sales Against Form H"
                Case BTSALES
                    strbuf = "Dispatched to OutSide B.T."
                Case CPURCHASE
                    strbuf = "Purchase Against Form C"
                Case HPURCHASE
                    strbuf = "Purchase Against Form H"
                Case BTPURCHASE
                    strbuf = "Recieved from OutSide B.T."
            End Select

            AddUserMsg(False, strbuf)

            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            bname = Space(85) & padright("Total : ", GdsPad)
            addline(BoldOn & CondenceOn & bname & CondenceOff & BoldOff)

        Else
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            bname = padleft(bname, 85) & padright("Total : ", GdsPad) & padleft(GdsTot.ToString, GdsValPad)
            ' IIf evaluates both branches, so the chosen value is either the numeric total or a
            ' blank that is then padded to the column width.
            bname1 = padleft(IIf(TaxPrn = True, GdsTax, " ").ToString, TaxPad)
            bname2 = padleft(IIf(TotPrn = True, InvTot, " ").ToString, TotPad)
            If TaxPrn = True And TotPrn = False Then
                bname2 = padleft(" ", TotPad)
            ElseIf TaxPrn = False And TotPrn = True Then
                bname1 = padleft(" ", TaxPad)
            ElseIf TaxPrn = False And TotPrn = False Then
                bname1 = padleft(" ", TaxPad)
                bname2 = padleft(" ", TotPad)
            End If
            addline(BoldOn & CondenceOn & bname & bname1 & bname2 & CondenceOff & BoldOff)
        End If

        ' The master objects are always disposed.
        cmd.Dispose()
        _adapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
        ' The detail objects are disposed only when the field has been assigned, which this call
        ' does only if an invoice was in range.
        If _assessCommand IsNot Nothing Then
            _assessCommand.Dispose()
            _assessAdapter.Dispose()
            _assessDataSet.Dispose()
            _assessBinding.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Splits Addr at each LF into array entries and returns the array. With OrgArr, new lines are
    ''' appended after its existing entries. Otherwise they start at index ArCnt and lower slots
    ''' stay Nothing. ReDim Preserve builds a new array, so callers must use the return value.
    ''' Example with a two-character LF: "A" &amp; LF &amp; "B", BlkLn 4 gives {"A","B","",""}.
    ''' </summary>
    Public Function SetAddress(ByVal Addr As String, ByVal BlkLn As Integer, Optional ByVal ArCnt As Integer = 0, Optional ByRef OrgArr() As String = Nothing) As String()
        Dim ln As Integer = 0
        Dim getln As Integer = 0
        Dim itm As Integer = ArCnt
        Dim retarr() As String = Nothing
        If Not IsNothing(OrgArr) Then
            retarr = OrgArr
            itm = retarr.Length
        End If
        Dim loc As Integer
        For loc = 0 To Addr.Length - 1
            ' Each pass finds the next separator from position ln. If none is found, the rest of
            ' the string becomes the last entry and the loop ends.
            getln = Addr.IndexOf(LF, ln)
            If getln = -1 Then
                ReDim Preserve retarr(itm)
                retarr(itm) = Addr.Substring(ln)
                itm = itm + 1
                Exit For
            Else
                ReDim Preserve retarr(itm)
                retarr(itm) = Addr.Substring(ln, getln - ln)
                itm = itm + 1
            End If
            ' Skips two characters past the separator, so this assumes LF is two characters long.
            ln = getln + 2
        Next
        ' An empty Addr with no OrgArr leaves the array unset, so one empty entry is returned
        ' instead of Nothing.
        If IsNothing(retarr) Then
            ReDim Preserve retarr(0)
            retarr(0) = ""
        End If
        ' Pads with empty strings up to BlkLn entries so callers can print a fixed number of
        ' lines. BlkLn 0 or less adds nothing.
        If retarr.Length < BlkLn And BlkLn > 0 Then
            For a As Integer = itm To BlkLn - 1
                ReDim Preserve retarr(a)
                retarr(a) = ""
            Next
        End If
        Return retarr
    End Function


    ''' <summary>
    ''' Prints a dispatch register from the grid, one main line per row and an optional second line
    ''' of By/To/for details. Each main line is 19+1+11+1+10+1+13+1+15+6 = 78 characters, matching
    ''' the rule width.
    ''' </summary>
    Public Sub DistpReg(ByVal DGrd As DataGridView)
        ' With On Error Resume Next, a failing statement, such as a missing grid column, is
        ' skipped and printing continues.
        On Error Resume Next

        ' Resets the page and line counters and emits the top lines before the heading, so the
        ' register starts on a fresh page layout.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, lines, pstopm)
        addline(BoldOn & padcentre("Dispatch Register", 78) & BoldOff)
        addline(" ")
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Dealer Name         Tin         Date       Dept. Name    Document       Status" & BoldOff)
        addline("-".PadRight(78, "-"))

        For i As Integer = 0 To DGrd.Rows.Count - 1
            Dim strbuf As String = ""
            bname1 = BoldOn & padright(DGrd("AssNm", i).Value.ToString, 19) & BoldOff & " " & padright(DGrd("AssTin", i).Value.ToString, 11) & " " & padright(DGrd("d", i).Value.ToString, 10) & " " & padright(DGrd("DeptName", i).Value.ToString, 13) & " " & padright(DGrd("doc", i).Value.ToString, 15) & padcentre(DGrd("s", i).Value.ToString, 6)
            strbuf = bname1
            addline(strbuf)
            ' The detail line starts with three spaces, and each segment is added only when its
            ' cell is non-blank.
            strbuf = Space(3)
            If Not DGrd("dtr", i).Value.ToString.Trim = "" Then
                strbuf = strbuf & "By " & padright(DGrd("dtr", i).Value.ToString, 21)
            End If
            If Not DGrd("dto", i).Value.ToString.Trim = "" Then
                strbuf = strbuf & " To " & padright(DGrd("dto", i).Value.ToString, 21)
            End If
            If Not DGrd("purpose", i).Value.ToString.Trim = "" Then
                strbuf = strbuf & " for " & padright(DGrd("purpose", i).Value.ToString, 21)
            End If
            ' If no segment was added, the line is only spaces and is not printed.
            If Not strbuf.Trim = "" Then
                addline(strbuf)
            End If

        Next
        addline("-".PadRight(78, "-"))
    End Sub

    ''' <summary>
    ''' Runs cmdstr on con and returns the first column of the first row as text.
    ''' </summary>
    Public Function GetValue(ByRef con As OleDb.OleDbConnection, ByVal cmdstr As String) As String

        ' The default is "0" for numeric results. It becomes "" when the first column is a string
        ' type, so an empty result set gives "0" or "".
        Dim retstr As String = "0"
        Try
            Dim cmd2 As New OleDbCommand
            cmd2 = New OleDbCommand(cmdstr, con)
            Dim datareader As OleDb.OleDbDataReader = cmd2.ExecuteReader()
            datareader.Read()
            If datareader.GetFieldType(0).ToString = "System.String" Then retstr = ""
            ' A database null converts to "" through ToString.
            If datareader.HasRows Then retstr = datareader(0).ToString
        Catch ex As Exception
            ' On any error a message box shows the error and the current default is returned, so
            ' callers receive "0" or "" rather than an exception.
            MsgBox(Err.Description, vbCritical + MsgBoxStyle.OkOnly, Err.Source)
        End Try

        Return retstr

    End Function

End Class
