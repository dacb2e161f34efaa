' Builds printer-ready text lines for a CST appendix of inter-state sales or purchases, and for a
' dispatch register, by passing each formatted row to addline with the shared printer codes such
' as BoldOn and CondenceOn. CSTAppedixDet opens the dealer's Access database for the current
' financial year and reads the dealer header from assesses_master. It works out the tax period and
' writes the headings, then calls PrintCstDetails once for each of three sections. PrintCstDetails
' queries through the shared _connection, so it depends on CSTAppedixDet having opened it and
' closing it only afterwards. SetAddress splits a multi-line string into a fixed-length array, and
' DistpReg prints register rows taken from a DataGridView.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class TaxFormReport





    ''' <summary>
    ''' AppdxFlg 1 gives the sales appendix and 2 gives the purchase appendix. Any other value
    ''' prints no narrative and no section titles, but each IIf below still falls through to the
    ''' purchase entry types.
    ''' </summary>
    Public Sub CSTAppedixDet(ByVal AppdxFlg As Integer)

        ' Releases any earlier connection before the shared connection, command, adapter, dataset
        ' and binding-source fields are replaced with new objects.
        closeconnection()
        _connection = New System.Data.OleDb.OleDbConnection
        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessDataSet = New System.Data.DataSet
        _assessBindingSource = New System.Windows.Forms.BindingSource

        _connection.Close()

        ' Each dealer and financial year has its own Jet database file under
        ' StrDataDir\Data\<year>\<dealer>.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"

        _connection.Open()
        _assessCommand = New System.Data.OleDb.OleDbCommand()
        _assessCommand.Connection = _connection

        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"
        ' The header fields below read Rows(0) directly, so assesses_master must hold at least one
        ' row; an empty table makes that access throw.
        _assessBindingSource.MoveFirst()


        ' With PrintfC1t set, PeriodOneIndex 0 to 8 maps to 4 to 12 and 9 or more maps down by 8
        ' (9 gives 1, 11 gives 3). A non-empty PrintfC2t overrides this with PeriodTwoIndex + 21
        ' (0 gives 21). If both are empty, _periodMonth keeps its previous value.
        If PrintfC1t <> "" Then
            If PeriodOneIndex <= 8 Then
                _periodMonth = PeriodOneIndex + 4
            Else
                _periodMonth = PeriodOneIndex - 8
            End If
        End If
        If PrintfC2t <> "" Then
            _periodMonth = PeriodTwoIndex + 21
        End If
        ' retperiod returns start and end strings, which are printed as-is on the Tax Period line.
        ' retmdy turns them into the Date bounds passed to every PrintCstDetails call.
        marr = retperiod(_periodMonth)
        bdate1 = retmdy(marr(0))
        bdate2 = retmdy(marr(1))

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

        ' The CST number and dealer name come from the first master row and are padded to fixed
        ' widths of 15 and 50 inside the bold and underline codes, so the underline always spans
        ' the same length.
        bname = _assessDataSet.Tables(0).Rows(0).Item("cstno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Central Registration Certificate No. : " & bname)

        bname = _assessDataSet.Tables(0).Rows(0).Item("bname")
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

        ' These column titles are shared by sales and purchases; only the two title lines above
        ' differ between them.
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                                                                                                       Value of                      " & CondenceOff)
        addline(CondenceOn & "                               Name                 State                CST No      Goods with HSN  Goods(Excl.)      Tax      Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' Form C section with tax and total both shown. The invoice part of each row is 85
        ' characters wide, so the widths add up as 85 + 15 + 12 + 10 + 11 = 133, matching the rule
        ' lines.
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
        addline(CondenceOn & "                                                                                                               Value of              " & CondenceOff)
        addline(CondenceOn & "                               Name                 State                CST No      Goods with HSN               goods         Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' Form H section with the total shown and the tax hidden. The tax width is 0, giving 85 +
        ' 22 + 11 + 0 + 14 = 132 columns.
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
        addline(CondenceOn & "                                                                                                                          Total Value" & CondenceOff)
        addline(CondenceOn & "                               Name                 State                CST No      Goods with HSN                          of goods" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' Branch-transfer section showing only goods value. Tax and total widths are 0, giving 85
        ' + 36 + 12 = 133.
        PrintCstDetails(IIf(AppdxFlg = 1, BTSALES, BTPURCHASE), bdate1, bdate2, False, False, 36, 12, 0, 0)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)

        ' The declaration reuses the form fields: Printft3t for the signatory name, Printft2t for
        ' the place, Printft1t for the date and Printft4t for the status.
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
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
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        ' "Date  : " is 8 characters and the date is padded to 15, so 23 + 10 spaces places
        ' "Status : " directly under "Name   : ".
        addline(Space(23) & Space(10) & "Status : " & bname)

        ' The connection is closed last because all three PrintCstDetails calls above query
        ' through it.
        _assessCommand.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBindingSource.Dispose()

        _connection.Close()

    End Sub

    ''' <summary>
    ''' Lists CSTAPPDX invoices of entry type PrnType whose date falls within bdate1..bdate2, with
    ''' their CSTDet goods lines, and accumulates value, tax and total sums for a final total row.
    ''' TaxPrn and TotPrn choose which amount columns are printed, and the pad widths set the column
    ''' sizes. Requires _connection to be open.
    ''' </summary>
    Public Sub PrintCstDetails(ByVal PrnType As Integer, ByRef bdate1 As Date, ByRef bdate2 As Date, Optional ByVal TaxPrn As Boolean = False, Optional ByVal TotPrn As Boolean = False, Optional ByVal GdsPad As Integer = 0, Optional ByVal GdsValPad As Integer = 0, Optional ByVal TaxPad As Integer = 0, Optional ByVal TotPad As Integer = 0)

        Dim ctr, ctr1, n As Integer
        Dim i As Double = 0
        Dim SaleValTot As Double = 0
        Dim TaxValTot As Double = 0
        Dim NetValTot As Double = 0


        ' found counts the goods lines printed for the current invoice, and RecPrint records
        ' whether any invoice fell inside the period.
        found = 0
        RecPrint = False
        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New System.Data.DataSet
        _bindingSource = New System.Windows.Forms.BindingSource

        cmd = New System.Data.OleDb.OleDbCommand("select * from CSTAPPDX WHERE EntType = " & PrnType & " Order By InvDt", _connection)
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "CSTAPPDX")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAPPDX"
        ctr = 0
        For ctr = 0 To _bindingSource.Count - 1
            ' The invoice date goes through the same retmdy conversion as the period bounds, so
            ' the two sides of each comparison share one format.
            bdate = retmdy(Format(_dataSet.Tables(0).Rows(ctr).Item("InvDt"), "dd/MM/yyyy"))
            ' ctr1 >= 0 means the invoice is on or after bdate1, and n >= 0 means it is on or
            ' before bdate2. Both ends are inclusive: an invoice dated bdate2 gives n = 0.
            ctr1 = DateDiff(DateInterval.DayOfYear, bdate1, bdate)
            n = DateDiff(DateInterval.DayOfYear, bdate, bdate2)

            If ctr1 >= 0 And n >= 0 Then
                bname = _dataSet.Tables(0).Rows(ctr).Item("InvNo")
                bname = padright(bname, 12)
                bname1 = Format(_dataSet.Tables(0).Rows(ctr).Item("InvDt"), "dd/MM/yyyy")
                bname1 = padright(bname1, 12)
                bname2 = _dataSet.Tables(0).Rows(ctr).Item("PName")
                bname2 = padright(bname2, 20) & Space(1)
                bname3 = _dataSet.Tables(0).Rows(ctr).Item("State")
                bname3 = padright(bname3, 20) & Space(1)
                bname4 = _dataSet.Tables(0).Rows(ctr).Item("CST")
                bname4 = padright(bname4, 12)
                ' i counts only in-range invoices, so serial numbers start at 1 in each section.
                i += 1

                ' The invoice part is 7 + 12 + 12 + 21 + 21 + 12 = 85 characters, which the goods
                ' columns follow.
                ostr = padright(i.ToString, 7) & bname & bname1 & bname2 & bname3 & bname4

                found = 0
                RecPrint = True
                _assessesCommand = New System.Data.OleDb.OleDbCommand
                _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
                _assessesDataSet = New System.Data.DataSet
                _assessesBindingSource = New System.Windows.Forms.BindingSource

                ' Fetches the goods lines for this invoice using its ID as a positional OleDb
                ' parameter.
                _assessesCommand = New System.Data.OleDb.OleDbCommand("select * from CSTDet where MastId = ?", _connection)
                _assessesCommand.Parameters.AddWithValue("?", _dataSet.Tables(0).Rows(ctr).Item("ID"))
                _assessesCommand.ExecuteNonQuery()
                _assessesAdapter.SelectCommand = _assessesCommand
                _assessesAdapter.Fill(_assessesDataSet, "CSTDet")
                _assessesBindingSource.DataSource = _assessesDataSet
                _assessesBindingSource.DataMember = "CSTDet"
                For _assessIndex = 0 To _assessesBindingSource.Count - 1
                    ' From the second goods line on, the invoice columns are replaced by 85
                    ' blanks, so the extra lines align under the goods columns.
                    If found > 0 Then ostr = Space(85)
                    bname4 = _assessesDataSet.Tables(0).Rows(_assessIndex).Item("GName")
                    bname4 = padright(bname4, GdsPad)
                    bname5 = _assessesDataSet.Tables(0).Rows(_assessIndex).Item("GVal")
                    ' Val reads the leading numeric part of the text, so blank or non-numeric
                    ' amounts add 0 to the totals.
                    SaleValTot += Val(bname5)
                    bname5 = padleft(bname5, GdsValPad)
                    bname6 = _assessesDataSet.Tables(0).Rows(_assessIndex).Item("GCST")
                    TaxValTot += Val(bname6)
                    bname6 = padleft(bname6, TaxPad)
                    bname7 = _assessesDataSet.Tables(0).Rows(_assessIndex).Item("GTot")
                    NetValTot += Val(bname7)
                    bname7 = padleft(bname7, TotPad)

                    ' Blanks the total or tax column according to the flags; when both flags are
                    ' true, nothing is blanked. The running sums above include every amount
                    ' whatever is printed.
                    If TaxPrn And Not TotPrn Then
                        bname7 = padleft(" ", TotPad)
                    ElseIf Not (TaxPrn) And TotPrn Then
                        bname6 = padleft(" ", TaxPad)
                    ElseIf Not (TaxPrn) And Not (TotPrn) Then
                        bname6 = padleft(" ", TaxPad)
                        bname7 = padleft(" ", TotPad)
                    End If

                    ostr &= bname4 & bname5 & bname6 & bname7

                    addline(CondenceOn & ostr & CondenceOff)
                    found += 1

                Next

                ' An invoice with no goods lines prints one row with a blank goods name, using the
                ' amounts stored on the invoice itself.
                If found = 0 Then
                    bname4 = " "
                    bname4 = padleft(bname4, GdsPad)
                    bname5 = _dataSet.Tables(0).Rows(ctr).Item("GOODSVAL")
                    SaleValTot += Val(bname5)
                    bname5 = padleft(bname5, GdsValPad)
                    bname6 = _dataSet.Tables(0).Rows(ctr).Item("TAXVAL")
                    TaxValTot += Val(bname6)
                    bname6 = padleft(bname6, TaxPad)
                    bname7 = _dataSet.Tables(0).Rows(ctr).Item("TOTINVAMT")
                    NetValTot += Val(bname7)
                    bname7 = padleft(bname7, TotPad)
                    If TaxPrn And Not TotPrn Then
                        bname7 = padleft(" ", TotPad)
                    ElseIf Not (TaxPrn) And TotPrn Then
                        bname6 = padleft(" ", TaxPad)
                    ElseIf Not (TaxPrn) And Not (TotPrn) Then
                        bname6 = padleft(" ", TaxPad)
                        bname7 = padleft(" ", TotPad)
                    End If
                    ostr &= bname4 & bname5 & bname6 & bname7

                    addline(CondenceOn & ostr & CondenceOff)
                ElseIf found > 1 Then
                    bname = _dataSet.Tables(0).Rows(ctr).Item("TOTINVAMT")
                    bname = padleft(bname, 13)
                    bname2 = padleft(bname2, 104)
                    addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)
                End If
            End If
        Next

        ' When no invoice fell in the period, AddUserMsg(False) is written and the total row is
        ' printed with no figures.
        If Not (RecPrint) Then
            AddUserMsg(False)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            bname = Space(85) & padright("Total : ", GdsPad)
            addline(BoldOn & CondenceOn & bname & CondenceOff & BoldOff)

        Else
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            bname = padleft(bname, 85) & padright("Total : ", GdsPad) & padleft(SaleValTot.ToString, GdsValPad)
            ' IIf returns an Object, so ToString prints the accumulated Double when its flag is
            ' set and a blank otherwise, before padding to the column width.
            bname1 = padleft(IIf(TaxPrn, TaxValTot, " ").ToString(), TaxPad)
            bname2 = padleft(IIf(TotPrn, NetValTot, " ").ToString(), TotPad)

            If TaxPrn And Not TotPrn Then
                bname2 = padleft(" ", TotPad)
            ElseIf Not (TaxPrn) And TotPrn Then
                bname1 = padleft(" ", TaxPad)
            ElseIf Not (TaxPrn) And Not (TotPrn) Then
                bname1 = padleft(" ", TaxPad)
                bname2 = padleft(" ", TotPad)
            End If

            addline(BoldOn & CondenceOn & bname & bname1 & bname2 & CondenceOff & BoldOff)
        End If

        cmd.Dispose()
        _dataAdapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()

        ' The goods-line objects are created only inside the date filter, so the field can still
        ' be Nothing if no invoice has reached that point.
        If Not IsNothing(_assessesCommand) Then
            _assessesCommand.Dispose()
            _assessesAdapter.Dispose()
            _assessesDataSet.Dispose()
            _assessesBindingSource.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Splits Addr at each LineBreak and appends the pieces to OrgArr when it is given, otherwise
    ''' starts at index ArCnt. Empty strings are then added until the array reaches BlkLn entries.
    ''' </summary>
    Public Function SetAddress(ByVal Addr As String, ByVal BlkLn As Integer, Optional ByVal ArCnt As Integer = 0, Optional ByRef OrgArr() As String = Nothing) As String()


        Dim n, cnt, indx As Integer
        Dim Adr() As String
        indx = 0
        cnt = 0
        ' Without OrgArr, the first piece lands at index ArCnt, and ReDim Preserve leaves the
        ' lower slots as Nothing.
        n = ArCnt

        Adr = Nothing
        If Not IsNothing(OrgArr) Then
            Adr = OrgArr
            n = Adr.Length
        End If

        ' The loop bound only caps the number of passes; each pass takes one line and leaves at
        ' the last piece.
        For ctr As Integer = 0 To Addr.Length - 1
            cnt = Addr.IndexOf(LineBreak, indx)
            If cnt = -1 Then
                ReDim Preserve Adr(n)
                Adr(n) = Addr.Substring(indx)
                n += 1
                Exit For
            Else
                ReDim Preserve Adr(n)
                Adr(n) = Addr.Substring(indx, cnt - indx)
                n += 1
                ' The search restarts two characters past the start of the match. For example,
                ' "A", LineBreak, "B" with ArCnt 0 yields {"A", "B"}.
                indx = cnt + 2
            End If
        Next

        ' An empty Addr with no OrgArr leaves the loop without storing anything, so one empty
        ' entry is created instead.
        If IsNothing(Adr) Then
            ReDim Preserve Adr(0)
            Adr(0) = ""

        End If

        ' Fills indices n to BlkLn-1 with "". For example, two lines with BlkLn 4 add "" at
        ' indices 2 and 3, giving length 4.
        If Adr.Length < BlkLn And BlkLn > 0 Then
            For dn As Integer = n To BlkLn - 1
                ReDim Preserve Adr(dn)
                Adr(dn) = ""
            Next
        End If


        Return Adr

    End Function
    ''' <summary>
    ''' Prints one register line per grid row from the columns AssNm, AssTin, d, DeptName, doc and
    ''' s. A second line holds dtr, dto and purpose when any of them is set.
    ''' </summary>
    Public Sub DistpReg(ByVal DGrd As System.Windows.Forms.DataGridView)

        ' Any error, such as a missing column or a Nothing cell value, skips that statement and
        ' printing continues with the next one.
        On Error Resume Next

        PSLines = 0
        count = 1
        countline = 0
        Dim ostr As String
        ' Counters are reset and the report is initialised before the top lines, so the title
        ' starts a fresh page layout.
        InitializeReport()
        addtoplines(PSTop, str, lines, pstopm)
        addline(BoldOn & padcentre("Dispatch Register", 78) & BoldOff)
        addline(" ")
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Dealer Name         Tin         Date       Dept. Name    Document       Status" & BoldOff)
        addline("-".PadRight(78, "-"))

        For i As Integer = 0 To DGrd.Rows.Count - 1
            ostr = ""
            ' The widths 19 + 1 + 11 + 1 + 10 + 1 + 13 + 1 + 15 + 6 total 78, matching the rule
            ' lines.
            ostr = BoldOn & padright(DGrd("AssNm", i).Value.ToString, 19) & BoldOff & " " & padright(DGrd("AssTin", i).Value.ToString, 11) & " " & padright(DGrd("d", i).Value.ToString, 10) & " " & padright(DGrd("DeptName", i).Value.ToString, 13) & " " & padright(DGrd("doc", i).Value.ToString, 15) & padcentre(DGrd("s", i).Value.ToString, 6)
            addline(ostr)
            ostr = Space(3)
            If DGrd("dtr", i).Value.ToString.Trim <> "" Then
                ostr = ostr + "By " + padright(DGrd("dtr", i).Value.ToString, 21)

            End If
            If DGrd("dto", i).Value.ToString.Trim <> "" Then
                ostr = ostr + " To " + padright(DGrd("dto", i).Value.ToString, 21)

            End If
            If DGrd("purpose", i).Value.ToString.Trim <> "" Then
                ostr = ostr + " for " + padright(DGrd("purpose", i).Value.ToString, 21)

            End If
            ' ostr starts as three spaces that trim to empty, so the second line is printed only
            ' when dtr, dto or purpose is non-blank.
            If ostr.Trim <> "" Then
                addline(ostr)

            End If
        Next

        addline("-".PadRight(78, "-"))


    End Sub

End Class
