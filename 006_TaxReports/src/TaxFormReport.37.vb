' Builds the printed VAT statement for one tax period as formatted text lines, for financial years
' up to 2007; later years are handed to NewVatStatement. vatstatement first picks the period from
' the PrintfRd1c, PrintfRd2c and PrintfRd3c flags. It uses that period's start-date string to find
' the matching row in each data source it reads, including the ret3B table it loads itself. It
' then emits, in order, a header, the sales section with rate-wise detail, a CST sales section,
' purchases, and a tax calculation with payments and challans, all through addline and ChkAddline.
' Rate detail comes from WrtSaleDet and WrtPurcDet, which share the class fields count, TotVal,
' _totalTax, HFlag and SHFlag with this method. When those writers add no lines, the figures
' stored on the period rows are printed instead.
Imports System.Data.OleDb

Partial Public Class TaxFormReport

    ''' <summary>
    ''' Takes no arguments: the period flags, PrintfC1t, PrintfC2t, FinancialYear, Aselrettype and
    ''' the other data sources are all read from class state, so they must be set before the call.
    ''' </summary>
    Public Sub vatstatement()
        ' Any runtime error skips to the next statement instead of stopping the report, so a Find
        ' that returns -1 or a missing column leaves the affected variable at its previous value
        ' and the report still completes.
        On Error Resume Next
        ' Holds the eight CST deduction amounts from the ret3B row in slots 0 to 7 and their sum
        ' in slot 8.
        Dim cstDed() As Double
        ' Row positions returned by BindingSource.Find for the selected period, one per data
        ' source; Find returns -1 when no row matches.
        Dim assessesRow, cstRow, assessRow, ownerRow, bankRow, accountRow, paymentRow, anxRow, anx3Row, periodRow As Integer
        ' Set once the total turnover line has been printed, so the deduction group does not print
        ' it a second time.
        Dim totalPrinted As Boolean
        ' Sized by ReDim below; fixed slot positions are used throughout, with derived sums in
        ' sales(19) and purchase(16).
        Dim sales(), purchase() As Double
        Dim runningSum As Double
        ' Running total of challan amounts, converted to Integer after each addition.
        Dim challanTotal As Integer
        ' Per-rate figures and running column totals for the purchase breakup table.
        Dim capitalTurnover, rdTurnover, urdTurnover, capitalTotal, rdTotal, urdTotal, abTax, urdTax As Double

        ' Financial years after 2007 use a different layout, so the statement below is produced
        ' only for 2007 and earlier.
        If FinancialYear > 2007 Then
            NewVatStatement()
            Exit Sub
        End If
        ' Page and line counters start from a known state before any line is added; count is
        ' cleared again before each rate table below.
        PrntHeadOnTop = True
        PSLines = 0
        count = 1
        countline = 0
        ' InitializeReport, opncon201 and addtoplines run before any table access, since
        ' _command13 needs _connection when it executes.
        InitializeReport()
        opncon201()
        addtoplines(PSTop, str, PSLines, pstopm)
        ' The objects from an earlier run are disposed and replaced, so each call reloads ret3B
        ' rather than reusing an earlier copy.
        _command13.Dispose()
        _dataAdapter13.Dispose()
        _bindingSource13.Dispose()
        _dataSet13.Dispose()
        _command13 = New OleDbCommand
        _dataAdapter13 = New OleDbDataAdapter
        _dataSet13 = New DataSet
        _bindingSource13 = New BindingSource
        _command13.Connection = _connection
        _command13.CommandText = "select * from ret3B"
        _command13.ExecuteNonQuery()
        _dataAdapter13.SelectCommand = _command13
        _dataAdapter13.Fill(_dataSet13, "ret3B")
        ' _bindingSource13 exposes the ret3B rows so that Find can locate the period row by fdate
        ' further down.
        _bindingSource13.DataSource = _dataSet13
        _bindingSource13.DataMember = "ret3B"

        ' The three period flags are tested independently, so if more than one is set the last
        ' matching block wins. For a monthly period an index above 8 maps to the index minus 8 and
        ' any other index to the index plus 4, so index 9 gives 1 and index 3 gives 7.
        If PrintfRd1c Then
            If PeriodOneIndex > 8 Then
                _periodMonth = PeriodOneIndex - 8
            Else
                _periodMonth = PeriodOneIndex + 4
            End If
            ' Find's result is used directly as a row index into _dataSet7's first table for the
            ' header fields below.
            periodRow = _bindingSource7.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c Then
            ' Quarterly periods are offset by 21, so PeriodTwoIndex 0 gives 21.
            _periodMonth = PeriodTwoIndex + 21
            periodRow = _bindingSource7.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c Then
            ' Annual returns use 13 when Aselrettype equals AselMon and 25 otherwise; both look up
            ' the row dated 31/03 of the following year, e.g. 31/03/2007 for FinancialYear 2006.
            If Aselrettype = AselMon Then
                _periodMonth = 13
                periodRow = _bindingSource7.Find("fromdat", "31/03/" & (FinancialYear + 1))
            Else
                _periodMonth = 25
                periodRow = _bindingSource7.Find("fromdat", "31/03/" & (FinancialYear + 1))
            End If
        End If

        ' Column 13 of the period row decides the label: any non-empty value prints Revised, an
        ' empty one prints Original.
        bname2 = _dataSet7.Tables(0).Rows(periodRow)(13)
        If bname2 <> "" Then
            bname2 = BoldOn & "Revised" & BoldOff
        Else
            bname2 = BoldOn & "Original" & BoldOff
        End If
        ' retperiod maps _periodMonth to a pair whose first and second elements are printed as the
        ' From and To dates.
        marr = retperiod(_periodMonth)
        bname = marr(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = marr(1)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Tax Period      : From  " & bname & "  To  " & bname1 & "  (" & bname2 & ")")
        ' Dealer details come from the first row of _dataSet, by column positions 14 and 23 and by
        ' the cstno and fileno names.
        addline("Dealer Name     : " + BoldOn + _dataSet.Tables(0).Rows(0)(14) + BoldOff)
        addline("Registration No.: " + BoldOn + _dataSet.Tables(0).Rows(0)(23) + BoldOff + Space(5) + "CST No. : " + BoldOn + _dataSet.Tables(0).Rows(0)("cstno") + BoldOff)
        ' Columns 5 and 6 of the period row give the tax invoice range, and columns 7 and 8 the
        ' retail invoice range; each value is padded to 10 characters between the bold codes.
        bname = _dataSet7.Tables(0).Rows(periodRow)(5)
        bname = BoldOn & padright(bname, 10) & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(periodRow)(6)
        bname1 = BoldOn & padright(bname1, 10) & BoldOff
        addline("Tax invoice     : From  " & bname & "  To " & bname1 & "          File Number    ")
        bname = _dataSet7.Tables(0).Rows(periodRow)(7)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(periodRow)(8)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0)("fileno")
        bname2 = BoldOn & UnderlineOn & padright(bname2, 10) & UnderlineOff & BoldOff
        addline("Retail invoice  : From  " & bname & "  To  " & bname1 & "          " & bname2)
        ' Separator lines are 78 dashes, the same width passed to padcentre further down.
        addline("-".PadRight(78, "-"c))
        addline(Space(26) & DoubleWidthOn & BoldOn & UnderlineOn & "VAT STATEMENT" & UnderlineOff & BoldOff & DoubleWidthOff)

        ' ReDim bounds are inclusive, so sales and purchase hold 22 slots and cstDed holds 11.
        ReDim sales(21)
        ReDim cstDed(10)
        ReDim purchase(21)

        ' Every source is searched with the same period start string, so all rows read below
        ' belong to one period; ret3B is matched on fdate while the others use fromdat.
        If PrintfRd1c Then
            ' As with periodRow, each Find result is used directly as the row index into its
            ' source's first table.
            assessesRow = _assessesBindingSource.Find("fromdat", monthly(PrintfC1t))
            anxRow = _anxSource.Find("fromdat", monthly(PrintfC1t))
            anx3Row = _anx3Source.Find("fromdat", monthly(PrintfC1t))
            assessRow = _assessBindingSource.Find("fromdat", monthly(PrintfC1t))
            cstRow = _bindingSource13.Find("fdate", monthly(PrintfC1t))
            ownerRow = _ownerBinding.Find("fromdat", monthly(PrintfC1t))
            bankRow = _bankBindingSource.Find("fromdat", monthly(PrintfC1t))
            accountRow = _accountBindingSource.Find("fromdat", monthly(PrintfC1t))
            paymentRow = _bindingSource6.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c Then
            assessesRow = _assessesBindingSource.Find("fromdat", quater(PrintfC2t))
            anxRow = _anxSource.Find("fromdat", quater(PrintfC2t))
            anx3Row = _anx3Source.Find("fromdat", quater(PrintfC2t))
            assessRow = _assessBindingSource.Find("fromdat", quater(PrintfC2t))
            cstRow = _bindingSource13.Find("fdate", quater(PrintfC2t))
            ownerRow = _ownerBinding.Find("fromdat", quater(PrintfC2t))
            bankRow = _bankBindingSource.Find("fromdat", quater(PrintfC2t))
            accountRow = _accountBindingSource.Find("fromdat", quater(PrintfC2t))
            paymentRow = _bindingSource6.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c Then
            ' Annual lookups use the same 31/03 string that was built for the period row above.
            assessesRow = _assessesBindingSource.Find("fromdat", "31/03/" & (FinancialYear + 1))
            anxRow = _anxSource.Find("fromdat", "31/03/" & (FinancialYear + 1))
            anx3Row = _anx3Source.Find("fromdat", "31/03/" & (FinancialYear + 1))
            assessRow = _assessBindingSource.Find("fromdat", "31/03/" & (FinancialYear + 1))
            cstRow = _bindingSource13.Find("fdate", "31/03/" & (FinancialYear + 1))
            ownerRow = _ownerBinding.Find("fromdat", "31/03/" & (FinancialYear + 1))
            bankRow = _bankBindingSource.Find("fromdat", "31/03/" & (FinancialYear + 1))
            accountRow = _accountBindingSource.Find("fromdat", "31/03/" & (FinancialYear + 1))
            paymentRow = _bindingSource6.Find("fromdat", "31/03/" & (FinancialYear + 1))
        End If

        'SALES
        sales(0) = _assessesDataSet.Tables(0).Rows(assessesRow)("s1")
        ' Slots 1 to 6 are the adjustment items from the anx row; slot 0 is the total turnover and
        ' slot 7 the adjustment total, both from the assesses row.
        sales(1) = _anxData.Tables(0).Rows(anxRow)("d2")
        sales(2) = _anxData.Tables(0).Rows(anxRow)("i3")
        sales(3) = _anxData.Tables(0).Rows(anxRow)("d3")
        sales(4) = _anxData.Tables(0).Rows(anxRow)("d4")
        sales(5) = _anxData.Tables(0).Rows(anxRow)("i5")
        sales(6) = _anxData.Tables(0).Rows(anxRow)("d5")
        sales(7) = _assessesDataSet.Tables(0).Rows(assessesRow)("s11")
        sales(8) = _assessesDataSet.Tables(0).Rows(assessesRow)("s2")
        sales(9) = _assessesDataSet.Tables(0).Rows(assessesRow)("s42")
        sales(10) = _assessesDataSet.Tables(0).Rows(assessesRow)("s8")
        sales(11) = _assessesDataSet.Tables(0).Rows(assessesRow)("s4")
        sales(12) = _assessesDataSet.Tables(0).Rows(assessesRow)("s5")
        ' Slots 13 to 18 come from the anx3 row; together with slots 8 to 12 they make up the
        ' eleven deduction items.
        sales(13) = _anx3Data.Tables(0).Rows(anx3Row)("s1")
        sales(14) = _anx3Data.Tables(0).Rows(anx3Row)("s3")
        sales(15) = _anx3Data.Tables(0).Rows(anx3Row)("s2")
        sales(16) = _anx3Data.Tables(0).Rows(anx3Row)("intstate")
        sales(17) = _anx3Data.Tables(0).Rows(anx3Row)("outstate")
        sales(18) = _anx3Data.Tables(0).Rows(anx3Row)("RRsales")
        ' sales(19) is derived rather than read: it is the sum of slots 8 to 18. For example, s2 =
        ' 100 and s8 = 50 with every other item zero gives 150, printed as -150 under DEDUCTION.
        runningSum = 0
        For _rowIndex = 8 To 18
            runningSum += sales(_rowIndex)
        Next
        sales(19) = runningSum
        ' The net taxable turnover is read from s12, not computed from the figures above.
        sales(20) = _assessesDataSet.Tables(0).Rows(assessesRow)("s12")
        ' optn on the assess row selects how turnover is labelled: 0 means excluding tax, any
        ' other value including tax.
        OptionValue = _assessDataSet.Tables(0).Rows(assessRow)("optn")
        addline(Space(34) & BoldOn & UnderlineOn & "S A L E S" & UnderlineOff & BoldOff)
        totalPrinted = False
        ' The adjustment group is keyed on sales(7); decreasing items are passed negated so they
        ' print as negative amounts under the adjustment total.
        If sales(7) <> 0 Or sales(7) <> "" Then
            ' ChkAddline's third argument is 39 for indented items, 52 for group totals and 66 for
            ' net figures, and this method uses those values the same way throughout.
            ChkAddline(sales(0), "TOTAL SALES TURNOVER ", 52)
            totalPrinted = True
            ChkAddline(sales(7), "ADJUSTMENT :", 52)
            ChkAddline(-sales(1), "     SALES CANCELLED ", 39)
            ChkAddline(sales(2), "     ALTERATION IN SALES (INCREASE)", 39)
            ChkAddline(-sales(3), "     ALTERATION IN SALES (DECREASE)", 39)
            ChkAddline(-sales(4), "     GOODS RETURNED", 39)
            ChkAddline(sales(5), "     SALES- COMMISSION AGENT (INCREASE)", 39)
            ChkAddline(-sales(6), "     SALES- COMMISSION AGENT (DECREASE)", 39)
        End If
        ' The deduction group is keyed on sales(19); the total turnover line is printed here only
        ' when the adjustment group did not already print it.
        If sales(19) <> 0 Or sales(19) <> "" Then
            If Not totalPrinted Then
                ChkAddline(sales(0), "TOTAL SALES TURNOVER ", 52)
            End If
            ' The deduction total prints negated, while its eleven items print as positive
            ' amounts.
            ChkAddline(-sales(19), "DEDUCTION :", 52)
            ChkAddline(sales(8), "     EXEMPTION FROM TAX U/S 5(1)", 39)
            ChkAddline(sales(9), "     EXEMPTION FROM TAX U/S 5(2)", 39)
            ChkAddline(sales(10), "     LABOUR,SERVICES,OTHER CHARGES", 39)
            ChkAddline(sales(11), "     BT - GOODS MANUFACTURED", 39)
            ChkAddline(sales(12), "     BT - OTHERS", 39)
            ChkAddline(sales(13), "     SALES AS PER 5(2) UNDER CST", 39)
            ChkAddline(sales(14), "     SALES AS PER 5(3) UNDER CST", 39)
            ChkAddline(sales(15), "     EXPORT OUT OF COUNTRY", 39)
            ChkAddline(sales(16), "     INTERSTATE SALES (OGS)", 39)
            ChkAddline(sales(17), "     OUTSTATE SALES", 39)
            ChkAddline(sales(18), "     R.R.SALES", 39)
        End If
        ' The net line is printed whether or not either group above was shown.
        ChkAddline(sales(20), "NET TAXABLE SALES TURNOVER FOR VAT " + IIf(OptionValue = 0, "(Excluding Tax)", "(Including Tax)"), 66)
        addline(" ")
        ' HFlag, count, TotVal and _totalTax are shared with WrtSaleDet. They are cleared here and
        ' read after the four calls, so only those calls can raise count above zero.
        HFlag = False
        count = 0
        TotVal = 0
        _totalTax = 0
        ' The second argument steps through four rate slots for the VAT sales table; the CST table
        ' further down uses slots 5 and 6 with a third argument of 2.
        WrtSaleDet(1, 1, 1)
        WrtSaleDet(1, 2, 1)
        WrtSaleDet(1, 3, 1)
        WrtSaleDet(1, 4, 1)
        ' When detail lines exist, the total row depends on optn. For TotVal 1000 and tax 125,
        ' optn 0 prints 1000, 125, 1125; any other value prints 875, 125, 1000, treating TotVal as
        ' tax-inclusive.
        If count > 0 Then
            ' "TOTAL" plus 40 spaces fills 45 characters, and three 11-character amount fields
            ' then end at column 78.
            addline("-".PadRight(78, "-"c))
            bname = TotVal
            bname = bname.PadLeft(11)
            bname1 = _totalTax
            bname1 = bname1.PadLeft(11)
            OptionValue = _assessDataSet.Tables(0).Rows(assessRow)("optn")
            If OptionValue = 0 Then
                bname2 = TotVal + _totalTax
                bname2 = bname2.PadLeft(11)
                addline("TOTAL" & Space(40) & BoldOn & bname & bname1 & bname2 & BoldOff)
            Else
                bname2 = TotVal - _totalTax
                bname2 = bname2.PadLeft(11)
                addline("TOTAL" & Space(40) & BoldOn & bname2 & bname1 & bname & BoldOff)
            End If
        Else
            ' With no detail lines, the stored rate totals on the assess row are printed instead.
            ' Each rate whose to column is nonzero gets its own row, preceded by PrnHead(1) and
            ' counted.
            bname = _assessDataSet.Tables(0).Rows(assessRow)("to1")
            If bname <> 0 Then
                PrnHead(1)
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to1")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx1")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot1")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                ' The first three rows have fixed labels of 1%, 4% and 12.5%; only the fourth row
                ' takes its label from the data.
                addline("1%    " & Space(39) & bname & bname1 & bname2)
                count += 1
            End If
            bname = _assessDataSet.Tables(0).Rows(assessRow)("to2")
            If bname <> 0 Then
                PrnHead(1)
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to2")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx2")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot2")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                addline("4%    " & Space(39) & bname & bname1 & bname2)
                count += 1
            End If
            bname = _assessDataSet.Tables(0).Rows(assessRow)("to3")
            If bname <> 0 Then
                PrnHead(1)
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to3")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx3")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot3")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                addline("12.5% " & Space(39) & bname & bname1 & bname2)
                count += 1
            End If
            bname = _assessDataSet.Tables(0).Rows(assessRow)("to4")
            If bname <> 0 Then
                PrnHead(1)
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to4")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx4")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot4")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                bname3 = _assessDataSet.Tables(0).Rows(assessRow)("rateother")
                ' A nonzero rateother labels the fourth row with its rate plus a percent sign,
                ' padded to 6, so 5 becomes "5%    "; a zero rate falls back to Other.
                If bname3 <> 0 Then
                    bname3 = padright(Trim(bname3) & "%", 6)
                    addline(bname3 & Space(39) & bname & bname1 & bname2)
                Else
                    addline("Other " & Space(39) & bname & bname1 & bname2)
                End If
                count += 1
            End If
            ' The summary row from the to5, tx5 and tot5 columns appears only when at least two
            ' rate rows were printed.
            If count > 1 Then
                addline("-".PadRight(78, "-"c))
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to5")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx5")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot5")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                addline("TOTAL " & Space(39) & bname & bname1 & bname2)
            End If
        End If
        addline("-".PadRight(78, "-"c))

        'CST SALES
        If sales(16) <> 0 Then
            ' This CST block runs only when sales(16), the intstate amount, is nonzero; cstDed is
            ' filled from the ret3B row found by fdate.
            cstDed(0) = _dataSet13.Tables(0).Rows(cstRow)("lessd")
            cstDed(1) = _dataSet13.Tables(0).Rows(cstRow)("lesse")
            cstDed(2) = _dataSet13.Tables(0).Rows(cstRow)("lessf")
            cstDed(3) = _dataSet13.Tables(0).Rows(cstRow)("deda")
            cstDed(4) = _dataSet13.Tables(0).Rows(cstRow)("dedc")
            cstDed(5) = _dataSet13.Tables(0).Rows(cstRow)("dede")
            cstDed(6) = _dataSet13.Tables(0).Rows(cstRow)("dedf")
            cstDed(7) = _dataSet13.Tables(0).Rows(cstRow)("dedb")
            ' cstDed(8) is the sum of slots 0 to 7 and is subtracted from sales(16) for the net
            ' line. For example, 5000 less deductions of 300 and 200 gives 4500.
            runningSum = 0
            For _rowIndex = 0 To 7
                runningSum += cstDed(_rowIndex)
            Next
            cstDed(8) = runningSum
            OptionValue = _assessDataSet.Tables(0).Rows(assessRow)("optn")
            addline(" ")
            ' The deduction breakdown is printed only when the deductions add up to a nonzero
            ' amount; the net line below is printed either way.
            If cstDed(8) <> 0 Then
                ChkAddline(sales(16), "TAXABLE CST SALES TURNOVER ", 52)
                ChkAddline(-cstDed(8), "DEDUCTION :", 52)
                ChkAddline(cstDed(0), "     EXEMPTED u/s 5(2) OF GVAT 2003", 39)
                ChkAddline(cstDed(1), "     SALES-TAX IS NOT LEVIABLE u/s 9(1)", 39)
                ChkAddline(cstDed(2), "     SALES TO SEZ u/s 8(6)", 39)
                ChkAddline(cstDed(3), "     FREIGHT,DELIVERY OR INSTALLATION COST", 39)
                ChkAddline(cstDed(4), "     SALES OF WHICH NO TAX PAYABLE", 39)
                ChkAddline(cstDed(5), "     SALES MADE u/s 6(3)", 39)
                ChkAddline(cstDed(6), "     SALES OF SEZ u/s 8(6)", 39)
                ChkAddline(cstDed(7), "     GOODS RETURNED u/s 8A(1)(b)", 39)
            End If
            ChkAddline(sales(16) - cstDed(8), "NET TAXABLE SALES TURNOVER FOR CST " + IIf(OptionValue = 0, "(Excluding Tax)", "(Including Tax)"), 66)
            ' The shared counters are cleared again so that the CST totals do not carry VAT sales
            ' amounts.
            HFlag = False
            count = 0
            TotVal = 0
            _totalTax = 0
            WrtSaleDet(1, 5, 2)
            WrtSaleDet(1, 6, 2)
            ' The total row follows the same optn rule as the VAT sales table.
            If count > 0 Then
                addline("-".PadRight(78, "-"c))
                bname = TotVal
                bname = bname.PadLeft(11)
                bname1 = _totalTax
                bname1 = bname1.PadLeft(11)
                OptionValue = _assessDataSet.Tables(0).Rows(assessRow)("optn")
                If OptionValue = 0 Then
                    bname2 = TotVal + _totalTax
                    bname2 = bname2.PadLeft(11)
                    addline("TOTAL" & Space(40) & BoldOn & bname & bname1 & bname2 & BoldOff)
                Else
                    bname2 = TotVal - _totalTax
                    bname2 = bname2.PadLeft(11)
                    addline("TOTAL" & Space(40) & BoldOn & bname2 & bname1 & bname & BoldOff)
                End If
            Else
                ' CST fallback rows use to6/tx6/tot6 and to7/tx7/tot7, with ratecst1 and ratecst2
                ' supplying the rate label when nonzero.
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to6")
                If bname <> 0 Then
                    PrnHead(2)
                    bname = _assessDataSet.Tables(0).Rows(assessRow)("to6")
                    bname = BoldOn & bname.PadLeft(11) & BoldOff
                    bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx6")
                    bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                    bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot6")
                    bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                    bname3 = _assessDataSet.Tables(0).Rows(assessRow)("ratecst1")
                    If bname3 <> 0 Then
                        bname3 = padright(Trim(bname3) & "%", 6)
                        addline(bname3 & " C.S.T. - Against Form C/D             " & BoldOn & bname & bname1 & bname2 & BoldOff)
                    Else
                        addline("C.S.T. -   Against Form C/D                  " & BoldOn & bname & bname1 & bname2 & BoldOff)
                    End If
                    count += 1
                End If
                bname = _assessDataSet.Tables(0).Rows(assessRow)("to7")
                If bname <> 0 Then
                    PrnHead(2)
                    bname = _assessDataSet.Tables(0).Rows(assessRow)("to7")
                    bname = BoldOn & bname.PadLeft(11) & BoldOff
                    bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx7")
                    bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                    bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot7")
                    bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                    bname3 = _assessDataSet.Tables(0).Rows(assessRow)("ratecst2")
                    If bname3 <> 0 Then
                        bname3 = padright(Trim(bname3) & "%", 6)
                        addline(bname3 & " C.S.T. - Other                        " & BoldOn & bname & bname1 & bname2 & BoldOff)
                    Else
                        addline("C.S.T. -   Other                             " & BoldOn & bname & bname1 & bname2 & BoldOff)
                    End If
                    count += 1
                End If
                ' The CST total row is summed from the two rate rows rather than read from a
                ' stored total column.
                If count > 1 Then
                    addline("-".PadRight(78, "-"c))
                    bname = _assessDataSet.Tables(0).Rows(assessRow)("to6") + _assessDataSet.Tables(0).Rows(assessRow)("to7")
                    bname = BoldOn & bname.PadLeft(11) & BoldOff
                    bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx6") + _assessDataSet.Tables(0).Rows(assessRow)("tx7")
                    bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                    bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot6") + _assessDataSet.Tables(0).Rows(assessRow)("tot7")
                    bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                    addline("TOTAL" & Space(40) & BoldOn & bname & bname1 & bname2 & BoldOff)
                End If
            End If
            addline("-".PadRight(78, "-"c))
        End If

        'PURCHASE
        purchase(0) = _assessesDataSet.Tables(0).Rows(assessesRow)("p1")
        ' purchase(4) is the adjustment total: credit notes less debit notes less transfers. For
        ' example, i8 200, d8 50 and d9 30 give 120.
        purchase(1) = _anxData.Tables(0).Rows(anxRow)("i8")
        purchase(2) = _anxData.Tables(0).Rows(anxRow)("d8")
        purchase(3) = _anxData.Tables(0).Rows(anxRow)("d9")
        runningSum = purchase(1) - purchase(2) - purchase(3)
        purchase(4) = runningSum
        ' Slots 5 to 15 are the deduction items; purchase(16) is their sum, and purchase(17) is
        ' the net taxable figure read from p12.
        purchase(5) = _assessesDataSet.Tables(0).Rows(assessesRow)("p2")
        purchase(6) = _assessesDataSet.Tables(0).Rows(assessesRow)("p42")
        purchase(7) = _assessesDataSet.Tables(0).Rows(assessesRow)("p6")
        purchase(8) = _assessesDataSet.Tables(0).Rows(assessesRow)("p5")
        purchase(9) = _anx3Data.Tables(0).Rows(anx3Row)("p1")
        purchase(10) = _anx3Data.Tables(0).Rows(anx3Row)("p3")
        purchase(11) = _anx3Data.Tables(0).Rows(anx3Row)("p2")
        purchase(12) = _anx3Data.Tables(0).Rows(anx3Row)("pintstate")
        purchase(13) = _anx3Data.Tables(0).Rows(anx3Row)("poutstate")
        purchase(14) = _anx3Data.Tables(0).Rows(anx3Row)("RRpurch")
        purchase(15) = _assessesDataSet.Tables(0).Rows(assessesRow)("p8")
        runningSum = 0
        For _rowIndex = 5 To 15
            runningSum += purchase(_rowIndex)
        Next
        purchase(16) = runningSum
        purchase(17) = _assessesDataSet.Tables(0).Rows(assessesRow)("p12")
        ' Unlike the sales section, the purchase section takes optn from the owner row.
        OptionValue = _ownerDataSet.Tables(0).Rows(ownerRow)("optn")
        addline(" ")
        addline(Space(32) & BoldOn & UnderlineOn & "P U R C H A S E" & UnderlineOff & BoldOff)
        totalPrinted = False
        ' Debit notes and transfers are passed negated, while the adjustment total is passed as
        ' stored because it already nets them.
        If purchase(4) <> 0 Or purchase(4) <> "" Then
            ChkAddline(purchase(0), "TOTAL PURCHASE TURNOVER ", 52)
            totalPrinted = True
            ChkAddline(purchase(4), "ADJUSTMENT :", 52)
            ChkAddline(purchase(1), "     CREDIT NOTE (+)", 39)
            ChkAddline(-purchase(2), "     DEBIT NOTE (-)", 39)
            ChkAddline(-purchase(3), "     TRANSFERRED OF GOODS", 39)
        End If
        ' The deduction group mirrors the sales one: the total is printed only if the adjustment
        ' group skipped it, the deduction total is negated, and the items are positive.
        If purchase(16) <> 0 Or purchase(16) <> "" Then
            If Not totalPrinted Then
                ChkAddline(purchase(0), "TOTAL PURCHASE TURNOVER ", 52)
            End If
            ChkAddline(-purchase(16), "DEDUCTION :", 52)
            ChkAddline(purchase(5), "     EXEMPTION FROM TAX U/S 5(1)", 39)
            ChkAddline(purchase(6), "     EXEMPTION FROM TAX U/S 5(2)", 39)
            ChkAddline(purchase(7), "     PURCHASE U/S 11(5) READ 11(8)", 39)
            ChkAddline(purchase(8), "     BT - OTHERS", 39)
            ChkAddline(purchase(9), "     PURCHASE AS PER 5(2) UNDER CST", 39)
            ChkAddline(purchase(10), "     PURCHASE AS PER 5(3) UNDER CST", 39)
            ChkAddline(purchase(11), "     IMPORT PURCHASE", 39)
            ChkAddline(purchase(12), "     INTERSTATE PURCHASE", 39)
            ChkAddline(purchase(13), "     OUTSTATE PURCHASE", 39)
            ChkAddline(purchase(14), "     R.R.PURCHASE", 39)
            ChkAddline(purchase(15), "     LABOUR,SERVICE AND OTHER CHARGES", 39)
        End If
        ChkAddline(purchase(17), "NET TAXABLE PURCHASE TURNOVER FOR VAT " + IIf(OptionValue = 0, "(Excluding Tax)", "(Including Tax)"), 66)
        addline(" ")
        ' Three groups of four WrtPurcDet calls share one set of counters. SHFlag is cleared
        ' before each group but HFlag only once, so only the first group starts with HFlag False.
        count = 0
        TotVal = 0
        _totalTax = 0
        HFlag = False
        SHFlag = False
        WrtPurcDet(2, 1, 3, 7)
        WrtPurcDet(2, 2, 3, 7)
        WrtPurcDet(2, 3, 3, 7)
        WrtPurcDet(2, 4, 3, 7)
        SHFlag = False
        WrtPurcDet(2, 1, 4, 8)
        WrtPurcDet(2, 2, 4, 8)
        WrtPurcDet(2, 3, 4, 8)
        WrtPurcDet(2, 4, 4, 8)
        SHFlag = False
        WrtPurcDet(3, 1, 5, 9)
        WrtPurcDet(3, 2, 5, 9)
        WrtPurcDet(3, 3, 5, 9)
        WrtPurcDet(3, 4, 5, 9)
        ' The purchase total row always shows TotVal plus tax, without the optn branch used for
        ' sales.
        If count > 0 Then
            addline("-".PadRight(78, "-"c))
            bname = TotVal
            bname = bname.PadLeft(11)
            bname1 = _totalTax
            bname1 = bname1.PadLeft(11)
            bname2 = TotVal + _totalTax
            bname2 = bname2.PadLeft(11)
            addline("TOTAL                                        " & BoldOn & bname & bname1 & bname2 & BoldOff)
            ' A nonzero purval on the owner row adds a separate entry-tax row, and its value and
            ' tax are then added to TotVal and _totalTax.
            If _ownerDataSet.Tables(0).Rows(ownerRow)("purval") <> 0 Then
                bname = _ownerDataSet.Tables(0).Rows(ownerRow)("purval")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _ownerDataSet.Tables(0).Rows(ownerRow)("purtx")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _ownerDataSet.Tables(0).Rows(ownerRow)("purval") + _ownerDataSet.Tables(0).Rows(ownerRow)("purtx")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                addline(BoldOn & "PURCHASE ON WHICH ENTRY TAX IS PAID          " & bname & bname1 & bname2 & BoldOff)
                TotVal = TotVal + _ownerDataSet.Tables(0).Rows(ownerRow)("purval")
                _totalTax = _totalTax + _ownerDataSet.Tables(0).Rows(ownerRow)("purtx")
            End If
            addline("-".PadRight(78, "-"c))
        Else
            ' With no detail lines, a breakup table is built from the owner row when totgood or
            ' purval is nonzero; the header wording follows the owner row's optn.
            If _ownerDataSet.Tables(0).Rows(ownerRow)("totgood") <> 0 Or _ownerDataSet.Tables(0).Rows(ownerRow)("purval") <> 0 Then
                If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                    addline(BoldOn & "PURCHASE TURNOVER BREAKUP" & BoldOff & " (Turnover Excluding Tax)")
                Else
                    addline(BoldOn & "PURCHASE TURNOVER BREAKUP" & BoldOff & " (Turnover Including Tax)")
                End If
                addline("------------------------------------------------------------------------------")
                addline("Rate                      Turnover   Turnover        Tax   Turnover        Tax")
                addline("                           Capital      RD         Value      URD        Value")
                addline("                              A          B         A & B       C            C ")
                addline("-".PadRight(78, "-"c))
                ' Column totals start at zero and grow only for rate rows that are actually
                ' printed.
                capitalTotal = 0
                rdTotal = 0
                urdTotal = 0
                ' Each rate block zeroes its variables before reading. If a field read fails under
                ' On Error Resume Next, the row then shows zero rather than the previous rate's
                ' figures.
                capitalTurnover = 0
                rdTurnover = 0
                urdTurnover = 0
                abTax = 0
                urdTax = 0
                capitalTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to71")
                rdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to81")
                abTax = _ownerDataSet.Tables(0).Rows(ownerRow)("tx781")
                urdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to91")
                urdTax = _ownerDataSet.Tables(0).Rows(ownerRow)("tx91")
                ' A rate row is printed when any of its three turnover columns is nonzero; tax
                ' columns alone do not trigger it.
                If capitalTurnover <> 0 Or rdTurnover <> 0 Or urdTurnover <> 0 Then
                    bname1 = capitalTurnover
                    bname1 = bname1.PadLeft(11)
                    bname2 = rdTurnover
                    bname2 = bname2.PadLeft(11)
                    bname3 = abTax
                    bname3 = bname3.PadLeft(11)
                    bname4 = urdTurnover
                    bname4 = bname4.PadLeft(11)
                    bname5 = urdTax
                    bname5 = bname5.PadLeft(11)
                    capitalTotal += capitalTurnover
                    rdTotal += rdTurnover
                    urdTotal += urdTurnover
                    ' The 7-character rate label plus 16 spaces fills 23 characters, and five
                    ' 11-character fields then reach column 78.
                    addline("1%     " & Space(16) & BoldOn & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                End If
                capitalTurnover = 0
                rdTurnover = 0
                urdTurnover = 0
                abTax = 0
                urdTax = 0
                capitalTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to74")
                rdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to84")
                abTax = _ownerDataSet.Tables(0).Rows(ownerRow)("tx784")
                urdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to94")
                urdTax = _ownerDataSet.Tables(0).Rows(ownerRow)("tx94")
                If capitalTurnover <> 0 Or rdTurnover <> 0 Or urdTurnover <> 0 Then
                    bname1 = capitalTurnover
                    bname1 = bname1.PadLeft(11)
                    bname2 = rdTurnover
                    bname2 = bname2.PadLeft(11)
                    bname3 = abTax
                    bname3 = bname3.PadLeft(11)
                    bname4 = urdTurnover
                    bname4 = bname4.PadLeft(11)
                    bname5 = urdTax
                    bname5 = bname5.PadLeft(11)
                    capitalTotal += capitalTurnover
                    rdTotal += rdTurnover
                    urdTotal += urdTurnover
                    addline("4%     " & Space(16) & BoldOn & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                End If
                capitalTurnover = 0
                rdTurnover = 0
                urdTurnover = 0
                abTax = 0
                urdTax = 0
                capitalTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to712")
                rdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to812")
                abTax = _ownerDataSet.Tables(0).Rows(ownerRow)("tx7812")
                urdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("to912")
                urdTax = _ownerDataSet.Tables(0).Rows(ownerRow)("tx912")
                If capitalTurnover <> 0 Or rdTurnover <> 0 Or urdTurnover <> 0 Then
                    bname1 = capitalTurnover
                    bname1 = bname1.PadLeft(11)
                    bname2 = rdTurnover
                    bname2 = bname2.PadLeft(11)
                    bname3 = abTax
                    bname3 = bname3.PadLeft(11)
                    bname4 = urdTurnover
                    bname4 = bname4.PadLeft(11)
                    bname5 = urdTax
                    bname5 = bname5.PadLeft(11)
                    capitalTotal += capitalTurnover
                    rdTotal += rdTurnover
                    urdTotal += urdTurnover
                    addline("12.5%  " & Space(16) & BoldOn & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                End If
                capitalTurnover = 0
                rdTurnover = 0
                urdTurnover = 0
                abTax = 0
                urdTax = 0
                capitalTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("toother7")
                rdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("toother8")
                abTax = _ownerDataSet.Tables(0).Rows(ownerRow)("txother78")
                urdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("toother9")
                urdTax = _ownerDataSet.Tables(0).Rows(ownerRow)("txother9")
                If capitalTurnover <> 0 Or rdTurnover <> 0 Or urdTurnover <> 0 Then
                    bname1 = capitalTurnover
                    bname1 = bname1.PadLeft(11)
                    bname2 = rdTurnover
                    bname2 = bname2.PadLeft(11)
                    bname3 = abTax
                    bname3 = bname3.PadLeft(11)
                    bname4 = urdTurnover
                    bname4 = bname4.PadLeft(11)
                    bname5 = urdTax
                    bname5 = bname5.PadLeft(11)
                    capitalTotal += capitalTurnover
                    rdTotal += rdTurnover
                    urdTotal += urdTurnover
                    ' When othrate is nonzero it labels the fourth row, padded to 7 characters;
                    ' zero falls back to Other.
                    bname6 = _ownerDataSet.Tables(0).Rows(ownerRow)("othrate")
                    If bname6 <> 0 Then
                        bname6 = padright(Trim(bname6) & "%", 7)
                        addline(bname6 & Space(16) & BoldOn & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                    Else
                        addline("Other  " & Space(16) & BoldOn & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                    End If
                End If
                capitalTurnover = 0
                rdTurnover = 0
                ' The total row mixes sources: the turnover columns come from the running totals,
                ' while the tax columns come from sub1 and from sub2 less purtx. For example, sub2
                ' 500 and purtx 80 show 420 in the last column.
                capitalTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("sub1")
                rdTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("sub2") - _ownerDataSet.Tables(0).Rows(ownerRow)("purtx")
                ' The total row and its separators appear only when either tax total is nonzero,
                ' whatever the turnover totals are.
                If capitalTurnover <> 0 Or rdTurnover <> 0 Then
                    addline("-".PadRight(78, "-"c))
                    bname1 = capitalTotal
                    bname1 = bname1.PadLeft(11)
                    bname2 = rdTotal
                    bname2 = bname2.PadLeft(11)
                    bname3 = capitalTurnover
                    bname3 = bname3.PadLeft(11)
                    bname4 = urdTotal
                    bname4 = bname4.PadLeft(11)
                    bname5 = rdTurnover
                    bname5 = bname5.PadLeft(11)
                    addline("Total  " & Space(16) & BoldOn & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                    addline("-".PadRight(78, "-"c))
                End If
                capitalTurnover = 0
                abTax = 0
                ' The tax-paid purchase row appears when either purval or purtx is nonzero, placed
                ' under the last two columns.
                capitalTurnover = _ownerDataSet.Tables(0).Rows(ownerRow)("purval")
                abTax = _ownerDataSet.Tables(0).Rows(ownerRow)("purtx")
                If capitalTurnover <> 0 Or abTax <> 0 Then
                    bname4 = capitalTurnover
                    bname4 = bname4.PadLeft(11)
                    bname5 = abTax
                    bname5 = bname5.PadLeft(11)
                    addline("Purchase value on which tax paid" & Space(24) & BoldOn & bname4 & bname5 & BoldOff)
                End If
                ' gtotal is printed as stored; it is not recomputed from the rows above.
                ChkAddline(_ownerDataSet.Tables(0).Rows(ownerRow)("gtotal"), "TOTAL INPUT TAX [Tax(A & B) + Tax(C) + Purchase Tax]", 66)
            End If
        End If

        'TAX CALCULATION
        addline(" ")
        addline(BoldOn & padcentre("TAX CALCULATION", 78) & BoldOff)
        ' Brought-forward credit plus stock credit. When c2 differs from c3 the credit is broken
        ' down, with the stock and brought-forward split shown only for a positive stock credit;
        ' otherwise only c2 is printed.
        bname = _bankDataSet.Tables(0).Rows(bankRow)("c1") + _bankDataSet.Tables(0).Rows(bankRow)("stkcrdt")
        If _bankDataSet.Tables(0).Rows(bankRow)("c2") <> _bankDataSet.Tables(0).Rows(bankRow)("c3") Then
            ChkAddline(bname, "TAX CREDIT : STOCK & B/F(PREVIOUS RETURN)", 41)
            If _bankDataSet.Tables(0).Rows(bankRow)("stkcrdt") > 0 Then
                ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("stkcrdt"), "             STOCK CREDIT ", 27)
                ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c1"), "             B/F CREDIT   ", 27)
            End If
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c2"), "             INPUT TAX CREDIT", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c3"), "TOTAT TAX CREDIT", 52)
        Else
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c2"), "INPUT TAX CREDIT", 52)
        End If
        ' The reduction block appears only when its total c7 is nonzero. HFlag and SHFlag are set
        ' True here, the opposite of the purchase tables, before WrtPurcDet runs with first
        ' argument 0 and third argument 6.
        If _bankDataSet.Tables(0).Rows(bankRow)("c7") <> 0 Then
            addline("LESS : REDUCTION IN TAX CREDIT")
            HFlag = True
            SHFlag = True
            count = 0
            TotVal = 0
            _totalTax = 0
            WrtPurcDet(0, 1, 6, 0)
            WrtPurcDet(0, 2, 6, 0)
            If count > 0 Then
                addline("-".PadRight(78, "-"c))
            End If
            ' c4 to c6 are the reduction items, c7 is their stored total and c8 the resulting net
            ' credit, all printed as stored.
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c4"), "       u/s 11(3)(b)(i)(other)", 39)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c5"), "       u/s 11(3)(b)(ii)(goods mfg)", 39)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c6"), "       Other reason", 39)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c7"), "TOTAL OF REDUCTION IN TAX CREDIT", 52)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow)("c8"), "NET TAX CREDIT", 66)
        End If
        addline(" ")
        ' Output tax and its deductions come from the account row; the deduction breakdown prints
        ' only when tot18 differs from val3, and otherwise val3 alone is shown as the deduction.
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val1"), "TOTAL OUTPUT TAX PAYABLE", 52)
        If _accountDataSet.Tables(0).Rows(accountRow)("tot18") <> _accountDataSet.Tables(0).Rows(accountRow)("val3") Then
            addline("DEDUCT : ")
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val2"), "       TAX DEDUCTED AT SOURCE", 39)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val182"), "       AMOUNT  DEPOSITED u/s 22", 39)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val3"), "       INPUT TAX CREDIT", 39)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("tot18"), "TOTAL DEDUCTION", 52)
        Else
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val3"), "LESS : INPUT TAX CREDIT", 52)
        End If
        ' val4 to val7 are printed as stored, in the order net payable, excess credit, credit set
        ' against CST, and credit carried forward.
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val4"), "NET TAX PAYABLE", 66)
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val5"), "EXCESS VALUE OF TAX CREDIT", 52)
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val6"), "TAX CREDIT ADJUSTED AGAINST CST", 52)
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow)("val7"), "TAX CREDIT C/F TO NEXT PERIOD", 66)
        ' Interest and penalty lines appear when either is nonzero; the output tax from the
        ' payment row is added only when the account row's val4 is zero.
        If _dataSet6.Tables(0).Rows(paymentRow)("val2") <> 0 Or _dataSet6.Tables(0).Rows(paymentRow)("val3") <> 0 Then
            If _accountDataSet.Tables(0).Rows(accountRow)("val4") = 0 Then
                ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val1"), "OUTPUT TAX PAYABLE", 52)
            End If
            ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val2"), "INTEREST", 52)
            ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val3"), "PENELTY", 52)
            ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("total"), "TOTAL TAX PAYABLE", 52)
        End If
        ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val24"), "TAX PAID", 52)
        ' Challan details follow only when tax paid is nonzero. Because the test is Not Count > 1,
        ' zero or one rows in _challanSource both use the single challan fields on the payment
        ' row, with "0" treated as blank.
        If _dataSet6.Tables(0).Rows(paymentRow)("val24") <> 0 Then
            If Not _challanSource.Count > 1 Then
                bname = _dataSet6.Tables(0).Rows(paymentRow)("challan")
                If bname = "0" Then
                    bname = ""
                End If
                bname1 = _dataSet6.Tables(0).Rows(paymentRow)("dateofpay")
                If bname1 = "0" Then
                    bname1 = ""
                End If
                bname2 = _dataSet6.Tables(0).Rows(paymentRow)("bnkamt")
                If bname2 = "0" Then
                    bname2 = ""
                End If
                ' The challan line is skipped only when both the number and the date are blank.
                If bname <> "" Or bname1 <> "" Then
                    addline("     Challan No. " & bname & "  Date : " & bname1)
                End If
                If bname <> "" Then
                    addline("     Bank        " & bname)
                End If
            Else
                ' With several challans, each row is printed in the binding source's order;
                ' Position is used directly as the row index into _challanData's first table.
                challanTotal = 0
                _challanSource.MoveFirst()
                addline("Challan No. Date of payment         Amount   Bank Name                        ")
                addline("-".PadRight(78, "-"c))
                For _rowIndex = 0 To _challanSource.Count - 1
                    bname = _challanData.Tables(0).Rows(_challanSource.Position)("challanno")
                    If bname = "0" Then
                        bname = ""
                    End If
                    bname = padright(bname, 12)
                    bname1 = _challanData.Tables(0).Rows(_challanSource.Position)("date")
                    bname1 = padright(bname1, 15)
                    If bname1 = "0" Then
                        bname1 = ""
                    End If
                    bname2 = _challanData.Tables(0).Rows(_challanSource.Position)("total")
                    ' Val reads the leading number of the amount, and CInt rounds the running sum
                    ' to an Integer at each step using banker's rounding, so 0 + 1500.5 gives
                    ' 1500.
                    challanTotal = CInt(challanTotal + Val(bname2))
                    bname2 = bname2.PadLeft(15)
                    bname3 = "   " + _challanData.Tables(0).Rows(_challanSource.Position)("bankname")
                    If bname3 = "0" Then
                        bname3 = ""
                    End If
                    bname3 = padright(bname3, 35)
                    addline(bname & bname1 & bname2 & bname3)
                    ' MoveNext advances Position for the next pass; the loop runs Count times,
                    ' starting from MoveFirst.
                    _challanSource.MoveNext()
                Next
                addline("-".PadRight(78, "-"c))
                addline(" ")
            End If
            ' The tax payable and refundable lines print only when their amounts are nonzero.
            If _dataSet6.Tables(0).Rows(paymentRow)("val25") <> 0 Then
                ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val25"), "TAX PAYABLE", 66)
            End If
            If _dataSet6.Tables(0).Rows(paymentRow)("val26") <> 0 Then
                ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val26"), "AMOUNT REFUNDABLE", 66)
            End If
            ' The carry-forward total adds the refund val26 to the account row's val7. It prints
            ' when val26 is nonzero and val7 converts to True, e.g. 300 and 200 give 500.
            If _dataSet6.Tables(0).Rows(paymentRow)("val26") <> 0 And _accountDataSet.Tables(0).Rows(accountRow)("val7") Then
                ChkAddline(_dataSet6.Tables(0).Rows(paymentRow)("val26") + _accountDataSet.Tables(0).Rows(accountRow)("val7"), "TOTAL CREDIT C/F TO NEXT YEAR", 66)
            End If
        End If
        addline("-".PadRight(78, "-"c))
        ' Lowered at the end to pair with the True set at the start; with On Error Resume Next in
        ' effect, this line is reached even after failed reads.
        PrntHeadOnTop = False
    End Sub

End Class
