' Builds a printable VAT statement for one tax period by adding formatted lines through addline
' and ChkAddline. VatStatement first takes the period from whichever of PrintfRd1c, PrintfRd2c or
' PrintfRd3c is set. It then finds that period's row in several already-loaded binding sources by
' matching a date string, and it reloads table ret3B itself. It prints, in order, a header, the
' sales section, the purchase section, the tax calculation, the interest and payment lines, and
' optional OGS and challan sections that the user picks through Yes/No message boxes. Shared
' fields such as count, TotVal, TotalTax, TotAddTx, TotTover, HFlag, SHFlag and GroupKey are reset
' around the calls to the helper print routines and read after them.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Returns nothing; all output goes through addline and ChkAddline. Every figure comes from the
    ''' row found for the chosen period, so each lookup below must use the same date string as the
    ''' row it reads.
    ''' </summary>
    Public Sub VatStatement()
        ' A statement that fails is skipped and execution goes on with the next one. If a period
        ' row is missing, Find returns -1, and each read of Rows(-1) is skipped, so the variable
        ' keeps its earlier value instead of stopping the report.
        On Error Resume Next
        ' These strings hold column names built at run time, such as "to" & n, and rate labels for
        ' the rate-wise tables.
        Dim x, xx, y, z, T As String ' For Checking Rates
        ' ch1 to ch9 name nine purchase columns for one rate row: turnover, tax and additional tax
        ' for each of the three purchase groups (RD, Capital and URD).
        Dim ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9 As String
        Dim saletot(), purctot(), values1() As Double
        Dim tot1 As Double
        Dim q As Integer
        Dim Sale_row, Cst_row, Sale_purch, scform_row, ScState_row, Purch_row, PScform_row, PCst_row, PPScform_row As Integer
        Dim static_RD, static_RD_tax, static_GH As Double
        Dim taxamt As Integer
        Dim inputTaxTotal As Double
        Dim NewHead As Boolean = False
        ' PrntHeadOnTop stays True while the statement is built and is cleared at the very end.
        ' Because errors only skip statements, that last reset is still reached.
        PrntHeadOnTop = True
        ' The line counters are reset before Initialize and before the top lines are added, so
        ' this report starts its own count.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        Me.opncon201()
        addtoplines(PSTop, str, PSLines, pstopm)
        ' The old ret3B command, adapter, binding and dataset are disposed and new ones are made,
        ' so each call reloads ret3B fresh and does not reuse rows from an earlier run.
        ReportCommand13.Dispose()
        ReportAdapter13.Dispose()
        ReportBinding13.Dispose()
        ReportDataSet13.Dispose()
        Me.ReportCommand13 = New System.Data.OleDb.OleDbCommand
        Me.ReportAdapter13 = New System.Data.OleDb.OleDbDataAdapter
        Me.ReportDataSet13 = New System.Data.DataSet
        Me.ReportBinding13 = New System.Windows.Forms.BindingSource
        ReportCommand13.Connection = _connection
        ' ret3B is looked up later by its "fdate" column, not by "fromdat" like the other sources.
        ReportCommand13.CommandText = "select * from ret3B"
        ReportCommand13.ExecuteNonQuery()
        ReportAdapter13.SelectCommand = ReportCommand13
        ReportAdapter13.Fill(ReportDataSet13, "ret3B")
        ReportBinding13.DataSource = ReportDataSet13
        ' DataMember points the binding at the "ret3B" table filled above. Without it,
        ' ReportBinding13.Find would not search that table's rows.
        ReportBinding13.DataMember = "ret3B"
        ' The period number passed to retperiod depends on the period type. Monthly: Challan1Index
        ' 0 to 8 gives 4 to 12, and 9 or more gives Challan1Index - 8, so index 9 gives 1.
        ' Quarterly is Challan2Index + 21. Annual is 13 or 25.
        If PrintfRd1c = True Then
            If Challan1Index <= 8 Then
                _periodMonth = Challan1Index + 4
            Else
                _periodMonth = Challan1Index - 8
            End If
            ' BindingSource.Find returns the index of the first row whose "fromdat" equals the
            ' key, or -1 when none matches.
            q = ReportBinding7.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            _periodMonth = Challan2Index + 21
            q = ReportBinding7.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            ' For an annual return, Aselrettype picks 13 when it equals AselMon and 25 otherwise.
            ' Both cases look up the same year-end key.
            If Aselrettype = AselMon Then
                _periodMonth = 13
                ' The + binds tighter than &, so FinancialYear + 1 is worked out first and then
                ' joined after "31/03/".
                q = ReportBinding7.Find("fromdat", "31/03/" & FinancialYear + 1)
            Else
                _periodMonth = 25
                q = ReportBinding7.Find("fromdat", "31/03/" & FinancialYear + 1)
            End If
        End If
        ' Column 13 of the period row decides the return label. Any non-empty value prints
        ' "Revised", and an empty one prints "Original".
        bname2 = ReportDataSet7.Tables(0).Rows(q).Item(13)
        If bname2 <> "" Then
            bname2 = BoldOn & "Revised" & BoldOff
        Else
            bname2 = BoldOn & "Original" & BoldOff
        End If
        ' retperiod gives a two-element array; element 0 is printed as the From date and element 1
        ' as the To date, each padded to 10 and shown in bold and underline.
        marr = retperiod(_periodMonth)
        bname = marr(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = marr(1)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Tax Period      : From  " & bname & "  To  " & bname1 & "  (" & bname2 & ")")
        addline("Dealer Name     : " + BoldOn + _dataSet.Tables(0).Rows(0).Item(14) + BoldOff)
        ' The CST number part is added only when the trimmed "cstno" is not blank. Otherwise bname
        ' is empty and the registration line ends after the padding.
        bname = IIf(_dataSet.Tables(0).Rows(0).Item("cstno").ToString.Trim <> "", "CST No. : " + BoldOn + _dataSet.Tables(0).Rows(0).Item("cstno") + BoldOff, "")
        addline("Registration No.: " + BoldOn + _dataSet.Tables(0).Rows(0).Item(23) + BoldOff + Space(5) + bname)
        ' Columns 5 and 6 of the period row give the tax invoice range, and columns 7 and 8 the
        ' retail invoice range.
        bname = ReportDataSet7.Tables(0).Rows(q).Item(5)
        bname = BoldOn & padright(bname, 10) & BoldOff
        bname1 = ReportDataSet7.Tables(0).Rows(q).Item(6)
        bname1 = BoldOn & padright(bname1, 10) & BoldOff
        addline("Tax invoice     : From  " & bname & "  To  " & bname1 & "          File Number    ")
        bname = ReportDataSet7.Tables(0).Rows(q).Item(7)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = ReportDataSet7.Tables(0).Rows(q).Item(8)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("fileno")
        bname2 = BoldOn & UnderlineOn & padright(bname2, 10) & UnderlineOff & BoldOff
        addline("Retail invoice  : From  " & bname & "  To  " & bname1 & "          " & bname2)
        addline("-".PadRight(78, "-"))
        ' Space(26) puts the double-width title roughly in the middle of the 78-column rule drawn
        ' above.
        addline(Space(26) & DoubleWidthOn & BoldOn & "VAT STATEMENT" & BoldOff & DoubleWidthOff)
        addline(" ")

        ' ReDim sets every element to 0. A slot that is never assigned, such as values1(9) when
        ' there are no interstate sales, stays 0 when it is printed later.
        ReDim saletot(21)
        ReDim values1(10)
        ReDim purctot(21)

        ' Each period option finds its row in nine sources with the same key. If more than one
        ' option flag were set, the last block to run would decide the rows.
        If PrintfRd1c = True Then
            Sale_row = _assessBinding.Find("fromdat", monthly(PrintfC1t))
            Cst_row = ReportBinding8.Find("fromdat", monthly(PrintfC1t))
            Sale_purch = ReportBinding9.Find("fromdat", monthly(PrintfC1t))
            scform_row = _natureBindingSource.Find("fromdat", monthly(PrintfC1t))
            ScState_row = ReportBinding13.Find("fdate", monthly(PrintfC1t))
            Purch_row = _ownerSource.Find("fromdat", monthly(PrintfC1t))
            PScform_row = BankBindingSource.Find("fromdat", monthly(PrintfC1t))
            PCst_row = AccountsBindingSource.Find("fromdat", monthly(PrintfC1t))
            PPScform_row = ReportBinding6.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            Sale_row = _assessBinding.Find("fromdat", quater(PrintfC2t))
            Cst_row = ReportBinding8.Find("fromdat", quater(PrintfC2t))
            Sale_purch = ReportBinding9.Find("fromdat", quater(PrintfC2t))
            scform_row = _natureBindingSource.Find("fromdat", quater(PrintfC2t))
            ScState_row = ReportBinding13.Find("fdate", quater(PrintfC2t))
            Purch_row = _ownerSource.Find("fromdat", quater(PrintfC2t))
            PScform_row = BankBindingSource.Find("fromdat", quater(PrintfC2t))
            PCst_row = AccountsBindingSource.Find("fromdat", quater(PrintfC2t))
            PPScform_row = ReportBinding6.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            Sale_row = _assessBinding.Find("fromdat", "31/03/" & FinancialYear + 1)
            Cst_row = ReportBinding8.Find("fromdat", "31/03/" & FinancialYear + 1)
            Sale_purch = ReportBinding9.Find("fromdat", "31/03/" & FinancialYear + 1)
            scform_row = _natureBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            ScState_row = ReportBinding13.Find("fdate", "31/03/" & FinancialYear + 1)
            Purch_row = _ownerSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            PScform_row = BankBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            PCst_row = AccountsBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            PPScform_row = ReportBinding6.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        ' saletot indexes do not follow the column names. For example, saletot(3) is "s8",
        ' saletot(4) is "s4", and saletot(12) and saletot(13) are "s9" and "s10". The deduction
        ' lines below depend on this order.
        saletot(0) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s1")
        saletot(1) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s2")
        saletot(2) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s3")
        saletot(3) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s8")
        saletot(4) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s4")
        saletot(5) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s5")
        ' Indexes 6 to 11 come from ReportDataSet9 at Sale_purch, not from the assess row.
        saletot(6) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("s1")
        saletot(7) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("s3")
        saletot(8) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("s2")
        saletot(9) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("intstate")
        saletot(10) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("outstate")
        saletot(11) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("RRsales")
        saletot(12) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s9")
        saletot(13) = _assessDataSet.Tables(0).Rows(Sale_row).Item("s10")

        ' GroupKey from the sales "optn" column picks the turnover wording: 0 prints "(Excluding
        ' Tax)", and any other value prints "(Including Tax)".
        GroupKey = _assessesDataSet.Tables(0).Rows(scform_row).Item("optn")

        addline(Space(34) & BoldOn & UnderlineOn & "S A L E S" & UnderlineOff & BoldOff)
        '--------------------------------
        NewHead = False
        If saletot(0) <> 0 Or saletot(0) <> ("") Then
            ' The third ChkAddline argument follows the line's level: 39 for the indented
            ' deduction lines, 52 for main figures and 66 for the net result lines.
            ChkAddline(saletot(0), "TOTAL SALES TURNOVER ", 52)
            NewHead = True
        End If
        If saletot(12) <> 0 Or saletot(12) <> ("") Then
            If NewHead = False Then
                ChkAddline(saletot(0), "TOTAL SALES TURNOVER ", 52)
            End If
            ' The deduction total is negated, so a stored 1,000 prints as -1,000 under the
            ' turnover.
            ChkAddline(saletot(12) * -1, "DEDUCTION :", 52)
            ChkAddline(saletot(1), "     EXEMPTION FROM TAX U/S 5(1)", 39)
            ChkAddline(saletot(2), "     EXEMPTION FROM TAX U/S 5(2)", 39)
            ChkAddline(saletot(3), "     LABOUR,SERVICES,OTHER CHARGES", 39)
            ChkAddline(saletot(4), "     BT - GOODS MANUFACTURED", 39)
            ChkAddline(saletot(5), "     BT - OTHERS", 39)
            ChkAddline(saletot(6), "     SALES AS PER 5(2) UNDER CST", 39)
            ChkAddline(saletot(7), "     SALES AS PER 5(3) UNDER CST", 39)
            ChkAddline(saletot(8), "     EXPORT OUT OF COUNTRY", 39)
            ChkAddline(saletot(9), "     INTERSTATE SALES (OGS)", 39)
            ChkAddline(saletot(10), "     OUTSTATE SALES", 39)
            ChkAddline(saletot(11), "     R.R.SALES", 39)
        End If
        ChkAddline(saletot(13), "NET TAXABLE SALES TURNOVER FOR VAT " + IIf(GroupKey = 0, "(Excluding Tax)", "(Including Tax)"), 66)
        addline(" ")
        ' These shared totals and count are zeroed before the sales rate lines, so the TOTAL row
        ' holds only what this section adds.
        HFlag = False
        TotVal = 0
        TotalTax = 0
        TotAddTx = 0
        TotTover = 0
        count = 0

        ' When "Yn" is 1, the four NewWrtCommDet calls (rate slots 1 to 4, kind 1) print the
        ' detail. Otherwise the rate-wise summary is built straight from the sales row.
        If _assessesDataSet.Tables(0).Rows(scform_row).Item("Yn") = 1 Then
            NewWrtCommDet(1, 1)
            NewWrtCommDet(2, 1)
            NewWrtCommDet(3, 1)
            NewWrtCommDet(4, 1)
            ' The totals row is printed only if count rose above zero during the calls above. It
            ' shows TotVal, TotalTax, TotAddTx and TotTover, each padded to 11.
            If count > 0 Then
                addline("-".PadRight(78, "-"))
                bname = TotVal
                bname = bname.PadLeft(11)
                bname1 = TotalTax
                bname1 = bname1.PadLeft(11)
                bname2 = TotAddTx
                bname2 = bname2.PadLeft(11)
                bname3 = TotTover
                bname3 = bname3.PadLeft(11)

                addline("TOTAL " & Space(28) & BoldOn & bname & bname1 & bname2 & bname3 & BoldOff)
            End If
        Else
            ' Each pass builds column names from the rate slot. Pass 3 reads "to3", "Tx3", "Tot3"
            ' and "SAddTx12", and pass 4 reads "SAddTxOth".
            For _rowIndex = 1 To 4
                Select Case _rowIndex
                    Case 1
                        x = "1"
                    Case 2
                        x = "4"
                    Case 3
                        x = "12"
                    Case 4
                        x = "Oth"
                End Select
                y = "to" & _rowIndex
                T = "Tx" & _rowIndex
                z = "Tot" & _rowIndex
                xx = "SAddTx" & x
                bname = _assessesDataSet.Tables(0).Rows(scform_row).Item(y)
                ' NewPrnHead(1) is called before each rate row whose turnover is positive.
                If Val(bname) > 0 Then
                    NewPrnHead(1)
                End If
                bname = _assessesDataSet.Tables(0).Rows(scform_row).Item(y)
                bname1 = _assessesDataSet.Tables(0).Rows(scform_row).Item(T)
                bname2 = _assessesDataSet.Tables(0).Rows(scform_row).Item(xx)
                bname3 = _assessesDataSet.Tables(0).Rows(scform_row).Item(z)
                ' A rate row is printed only when its turnover column gives a positive Val. The
                ' four amounts are right-aligned in 11-character columns.
                If Val(bname) > 0 Then
                    bname = BoldOn & bname.PadLeft(11) & BoldOff
                    bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                    bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                    bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
                    ' The display label differs from the key used in the column name: "12" prints
                    ' as "12.5%" and "Oth" prints as "Other%".
                    If x = "12" Then
                        x = "12.5"
                    Else
                        If x = "Oth" Then
                            x = "Other"
                        End If
                    End If
                    addline(CStr(x & "%").PadRight(6) & Space(28) & bname & bname1 & bname2 & bname3)
                    count = count + 1
                End If
            Next
            ' The summary TOTAL row, read from the "5" columns, appears only when two or more rate
            ' rows were printed. With a single rate it would repeat that row.
            If count > 1 Then
                addline("-".PadRight(78, "-"))
                bname = _assessesDataSet.Tables(0).Rows(scform_row).Item("to5")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessesDataSet.Tables(0).Rows(scform_row).Item("tx5")
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessesDataSet.Tables(0).Rows(scform_row).Item("SAddTxTot")
                bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                bname3 = _assessesDataSet.Tables(0).Rows(scform_row).Item("tot5")
                bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
                addline("TOTAL " & Space(28) & bname & bname1 & bname2 & bname3)
            End If
        End If
        addline("-".PadRight(78, "-"))
        ' The output tax line combines "tx5" and "SAddTxTot" from the sales row. It prints
        ' whichever detail branch ran above.
        bname = _assessesDataSet.Tables(0).Rows(scform_row).Item("tx5") + _assessesDataSet.Tables(0).Rows(scform_row).Item("SAddTxTot")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        ' The label is padded to 67 so the 11-wide amount lines up with the rate columns above.
        addline(padleft("OUTPUT TAX : ", 67) & bname)
        ' purctot follows the same pattern as saletot. The mapping is not in order either:
        ' purctot(3) is "p6", purctot(4) is "p5", and 11 to 13 are "p8", "p9" and "p10".
        purctot(0) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p1")
        purctot(1) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p2")
        purctot(2) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p3")
        purctot(3) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p6")
        purctot(4) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p5")
        purctot(5) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("p1")
        purctot(6) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("p3")
        purctot(7) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("p2")
        purctot(8) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("pintstate")
        purctot(9) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("poutstate")
        purctot(10) = ReportDataSet9.Tables(0).Rows(Sale_purch).Item("RRpurch")
        purctot(11) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p8")
        purctot(12) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p9")
        purctot(13) = _assessDataSet.Tables(0).Rows(Sale_row).Item("p10")
        ' GroupKey is now taken from the purchase row, so the purchase wording and column choice
        ' follow that row's "optn", not the sales one.
        GroupKey = _ownerData.Tables(0).Rows(Purch_row).Item("optn")

        addline(" ")
        addline(Space(32) & BoldOn & UnderlineOn & "P U R C H A S E" & UnderlineOff & BoldOff)
        NewHead = False
        ' Same single-total logic as for sales: the purchase total prints once, either on its own
        ' or just before the deductions.
        If purctot(0) <> 0 Or purctot(0) <> ("") Then
            ChkAddline(purctot(0), "TOTAL PURCHASE TURNOVER ", 52)
            NewHead = True
        End If
        If purctot(12) <> 0 Or purctot(12) <> ("") Then
            If NewHead = False Then
                ChkAddline(purctot(0), "TOTAL PURCHASE TURNOVER ", 52)
            End If
            ChkAddline(purctot(12) * -1, "DEDUCTION :", 52)
            ChkAddline(purctot(1), "     EXEMPTION FROM TAX U/S 5(1)", 39)
            ChkAddline(purctot(2), "     EXEMPTION FROM TAX U/S 5(2)", 39)
            ChkAddline(purctot(3), "     PURCHASE U/S 11(5) READ 11(8)", 39)
            ChkAddline(purctot(4), "     BT - OTHERS", 39)
            ChkAddline(purctot(5), "     PURCHASE AS PER 5(2) UNDER CST", 39)
            ChkAddline(purctot(6), "     PURCHASE AS PER 5(3) UNDER CST", 39)
            ChkAddline(purctot(7), "     IMPORT PURCHASE", 39)
            ChkAddline(purctot(8), "     INTERSTATE PURCHASE", 39)
            ChkAddline(purctot(9), "     OUTSTATE PURCHASE", 39)
            ChkAddline(purctot(10), "     R.R.PURCHASE", 39)
            ChkAddline(purctot(11), "     LABOUR,SERVICE AND OTHER CHARGES", 39)
        End If
        ChkAddline(purctot(13), "NET TAXABLE PURCHASE TURNOVER FOR VAT " + IIf(GroupKey = 0, "(Excluding Tax)", "(Including Tax)"), 66)

        addline(" ")
        ' Counters and flags are reset again so purchase totals do not carry over sales amounts.
        count = 0
        TotVal = 0
        TotalTax = 0
        TotAddTx = 0
        TotTover = 0
        HFlag = False
        SHFlag = False
        ' Detail mode calls NewWrtCommDet for kinds 2, 3 and 4, each over rate slots 1 to 4.
        ' SHFlag is cleared after each group of four, before the next kind starts.
        If _ownerData.Tables(0).Rows(Purch_row).Item("yN") = 1 Then
            NewWrtCommDet(1, 2)
            NewWrtCommDet(2, 2)
            NewWrtCommDet(3, 2)
            NewWrtCommDet(4, 2)
            SHFlag = False
            NewWrtCommDet(1, 3)
            NewWrtCommDet(2, 3)
            NewWrtCommDet(3, 3)
            NewWrtCommDet(4, 3)
            SHFlag = False
            NewWrtCommDet(1, 4)
            NewWrtCommDet(2, 4)
            NewWrtCommDet(3, 4)
            NewWrtCommDet(4, 4)
            SHFlag = False
            If count > 0 Then
                addline("-".PadRight(78, "-"))
                bname = TotVal
                bname = bname.PadLeft(11)
                bname1 = TotalTax
                bname1 = bname1.PadLeft(11)
                bname2 = TotAddTx
                bname2 = bname2.PadLeft(11)
                bname3 = TotTover
                bname3 = bname3.PadLeft(11)

                addline("TOTAL " & Space(28) & BoldOn & bname & bname1 & bname2 & bname3 & BoldOff)
                ' Entry tax is shown only when "purval" is non-zero. Its "purtx" is added to
                ' TotalTax after the TOTAL row has already been printed, so the printed total
                ' leaves it out.
                If _ownerData.Tables(0).Rows(Purch_row).Item("purval") <> 0 Then
                    addline("-".PadRight(78, "-"))
                    bname1 = _ownerData.Tables(0).Rows(Purch_row).Item("purtx")
                    bname1 = BoldOn & bname1.PadLeft(33) & BoldOff
                    addline(BoldOn & "PURCHASE ON WHICH ENTRY TAX IS PAID          " & bname1 & BoldOff)
                    TotalTax = TotalTax + _ownerData.Tables(0).Rows(Purch_row).Item("purtx")
                End If
                addline("-".PadRight(78, "-"))
                ' Total input tax is the tax plus additional tax of the three groups (R, C, U)
                ' plus entry tax "purtx".
                inputTaxTotal = _ownerData.Tables(0).Rows(Purch_row).Item("RTotTx") + _ownerData.Tables(0).Rows(Purch_row).Item("RTotAddTx") + _ownerData.Tables(0).Rows(Purch_row).Item("CTotTx") + _ownerData.Tables(0).Rows(Purch_row).Item("CTotAddTx") + _ownerData.Tables(0).Rows(Purch_row).Item("UTotTx") + _ownerData.Tables(0).Rows(Purch_row).Item("UTotAddTx") + _ownerData.Tables(0).Rows(Purch_row).Item("purtx")
                ChkAddline(inputTaxTotal, "TOTAL INPUT TAX ", 66)
                addline("-".PadRight(78, "-"))
            End If
        Else
            ' In summary mode the purchase breakup table appears only when "totgood" is non-zero.
            If _ownerData.Tables(0).Rows(Purch_row).Item("totgood") <> 0 Then

                If _ownerData.Tables(0).Rows(Purch_row).Item("optn") = 0 Then
                    addline(BoldOn & "PURCHASE TURNOVER BREAKUP" & BoldOff & " (Turnover Excluding Tax)")
                Else
                    addline(BoldOn & "PURCHASE TURNOVER BREAKUP" & BoldOff & " (Turnover Including Tax)")
                End If
                addline("------------------------------------------------------------------------------")
                addline("Rate         Turnover        Tax    Turnover     Tax on    Turnover        Tax")
                addline("                   RD      on RD     Capital    Capital         URD     on URD")
                addline("                             A                      B                      C  ")
                addline("-".PadRight(78, "-"))

                ' Five passes cover the rates 1, 4 and 12, then "Other", then the group totals.
                ' The column names for the last two are fixed instead of built from xx.
                For _rowIndex = 1 To 5
                    Select Case _rowIndex
                        Case 1
                            xx = "1"
                        Case 2
                            xx = "4"
                        Case 3
                            xx = "12"
                        Case 4
                            xx = "Other"
                        Case 5
                            xx = "Total"
                    End Select
                    If _rowIndex <> 4 And _rowIndex <> 5 Then
                        ' With GroupKey 0, rate "4" reads turnover columns "to74", "to84" and
                        ' "to94". Otherwise it reads "Rtot4", "Ctot4" and "Utot4". The tax columns
                        ' are "tx784", "tx84" and "tx94" either way.
                        ch1 = IIf(GroupKey = 0, "to7" & xx, "Rtot" & xx)
                        ch2 = "tx78" & xx
                        ch3 = "RAddTx" & xx

                        ch4 = IIf(GroupKey = 0, "to8" & xx, "Ctot" & xx)
                        ch5 = "tx8" & xx
                        ch6 = "CAddTx" & xx

                        ch7 = IIf(GroupKey = 0, "to9" & xx, "Utot" & xx)
                        ch8 = "tx9" & xx
                        ch9 = "UAddTx" & xx
                    Else

                        If _rowIndex = 4 Then
                            ch1 = IIf(GroupKey = 0, "toother7", "RtotOth")
                            ch2 = "txother78"
                            ch3 = "RAddTxoth"

                            ch4 = IIf(GroupKey = 0, "toother8", "CtotOth")
                            ch5 = "tx8Oth"
                            ch6 = "CAddTxoth"

                            ch7 = IIf(GroupKey = 0, "toother9", "UtotOth")
                            ch8 = "txother9"
                            ch9 = "UAddTxoth"
                        Else
                            If _rowIndex = 5 Then
                                ch1 = IIf(GroupKey = 0, "RTotTover", "RGrdTot")
                                ch2 = "RTotTx"
                                ch3 = "RTotAddTx"

                                ch4 = IIf(GroupKey = 0, "CTotTover", "CGrdTot")
                                ch5 = "CTotTx"
                                ch6 = "CTotAddTx"

                                ch7 = IIf(GroupKey = 0, "UTotTover", "UGrdTot")
                                ch8 = "UTotTx"
                                ch9 = "UTotAddTx"
                                ' A dashed line is always added before the totals row, even when
                                ' that row is later skipped for having all turnovers zero.
                                addline("-".PadRight(78, "-"))
                            End If
                        End If
                    End If
                    bname = _ownerData.Tables(0).Rows(Purch_row).Item(ch1)
                    ' Each tax column joins plain tax and additional tax, as the footnote at the
                    ' end of the table says.
                    bname1 = _ownerData.Tables(0).Rows(Purch_row).Item(ch2) + _ownerData.Tables(0).Rows(Purch_row).Item(ch3)
                    bname2 = _ownerData.Tables(0).Rows(Purch_row).Item(ch4)
                    bname3 = _ownerData.Tables(0).Rows(Purch_row).Item(ch5) + _ownerData.Tables(0).Rows(Purch_row).Item(ch6)
                    bname4 = _ownerData.Tables(0).Rows(Purch_row).Item(ch7)
                    bname5 = _ownerData.Tables(0).Rows(Purch_row).Item(ch8) + _ownerData.Tables(0).Rows(Purch_row).Item(ch9)
                    ' A rate row is printed when any of the three turnovers is non-zero. Amounts
                    ' take 12-wide turnover and 11-wide tax columns after a 9-wide rate label.
                    If Val(bname) <> 0 Or Val(bname2) <> 0 Or Val(bname4) <> 0 Then
                        static_RD = static_RD + Val(bname)
                        static_RD_tax = static_RD_tax + Val(bname2)
                        static_GH = static_GH + Val(bname4)
                        bname = bname.PadLeft(12)
                        bname1 = bname1.PadLeft(11)
                        bname2 = bname2.PadLeft(12)
                        bname3 = bname3.PadLeft(11)
                        bname4 = bname4.PadLeft(12)
                        bname5 = bname5.PadLeft(11)
                        ' The label becomes "12.5 %" for rate 12. Other keys just get a "%" added,
                        ' so "4" prints as "4%".
                        xx = IIf(xx = "12", "12.5 %", xx & "%")

                        addline(xx.PadRight(9) & BoldOn & bname & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                    End If
                Next
                addline("-".PadRight(78, "-"))
                addline("* Tax value in purchase is including Additional tax.")
                ch1 = 0
                ch2 = 0
                ch1 = 0
                ' ch2 is reused here to hold the entry tax "purtx". The entry tax line, marked
                ' (D), is printed only when its value is positive.
                ch2 = _ownerData.Tables(0).Rows(Purch_row).Item("purtx")
                If Val(ch2) > 0 Then
                    bname = ch2
                    bname = bname.PadLeft(11)
                    bname1 = "TAX PAID UNDER THE GUJ. TAX ENTRY OF SPECIFIED GOODS(ENTRY TAX)(D)".PadRight(67)
                    addline(bname1 & BoldOn & bname & BoldOff)
                    addline("-".PadRight(78, "-"))
                End If

                ' The total input tax uses the same seven-column sum as in detail mode. Its label
                ' lists the parts A, B, C and D shown in the table and entry tax line.
                ch1 = _ownerData.Tables(0).Rows(Purch_row).Item("RTotTx") + _ownerData.Tables(0).Rows(Purch_row).Item("RTotAddTx") + _ownerData.Tables(0).Rows(Purch_row).Item("CTotTx") + _ownerData.Tables(0).Rows(Purch_row).Item("CTotAddTx") + _ownerData.Tables(0).Rows(Purch_row).Item("UTotTx") + _ownerData.Tables(0).Rows(Purch_row).Item("UTotAddTx") + _ownerData.Tables(0).Rows(Purch_row).Item("purtx")
                ChkAddline(ch1, "TOTAL INPUT TAX [Tax(A) + Tax(B) + Purchase Tax(C) + Entry Tax(D)]", 66)
                addline("-".PadRight(78, "-"))
            End If
        End If
        addline(" ")
        addline(BoldOn & padcentre("TAX CALCULATION", 78) & BoldOff)
        ' The credit brought in is "c1" plus stock credit "stkcrdt", from the bank-source row for
        ' the period.
        bname = BankDataSet.Tables(0).Rows(PScform_row).Item("c1") + BankDataSet.Tables(0).Rows(PScform_row).Item("stkcrdt")
        ' When "c2" and "c3" differ, credit exists beyond the input tax credit, so the full
        ' breakdown and the total are printed. When they are equal, only the input tax credit line
        ' appears.
        If BankDataSet.Tables(0).Rows(PScform_row).Item("c2") <> BankDataSet.Tables(0).Rows(PScform_row).Item("c3") Then
            ChkAddline(bname, "TAX CREDIT : STOCK & B/F(PREVIOUS RETURN)", 41)
            ' The stock and brought-forward split appears only when stock credit is positive.
            ' Otherwise the combined line alone stands for both.
            If BankDataSet.Tables(0).Rows(PScform_row).Item("stkcrdt") > 0 Then
                ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("stkcrdt"), "             STOCK CREDIT ", 27)
                ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c1"), "             B/F CREDIT   ", 27)
            End If
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c2"), "             INPUT TAX CREDIT", 41)
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c3"), "TOTAT TAX CREDIT", 52)
        Else
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c2"), "INPUT TAX CREDIT", 52)
        End If
        ' A purchase-side adjustment prints its amount, then the detail table from AnnxAdjTbl with
        ' kind 2, then the gross credit.
        If BankDataSet.Tables(0).Rows(PScform_row).Item("AdjAmt") <> 0 Then
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("AdjAmt"), "ADJUSTMENT OF TAX ON PURCHASE", 52)
            ' Annual periods (13 or 25) pass the year-end key to AnnxAdjTbl; every other period
            ' passes an empty string.
            AnnxAdjTbl(2, IIf(_periodMonth = 13 Or _periodMonth = 25, "31/03/" & FinancialYear + 1, ""))
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("GrsAmt"), "GROSS TAX CREDIT", 52)
        End If

        ' The reduction block sets HFlag and SHFlag and zeroes count and the totals before the two
        ' WrtPurcDet calls. The dashed line follows only if those calls raised count.
        If BankDataSet.Tables(0).Rows(PScform_row).Item("TotRed") <> 0 Then
            addline("LESS : REDUCTION IN TAX CREDIT")
            HFlag = True
            SHFlag = True
            count = 0
            TotVal = 0
            TotalTax = 0
            WrtPurcDet(0, 1, 6, 0)
            WrtPurcDet(0, 2, 6, 0)
            If count > 0 Then
                addline("-".PadRight(78, "-"))
            End If
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c4"), "       u/s 11(3)(b)(i)(other)", 41)
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c5"), "       u/s 11(3)(b)(ii)(goods mfg)", 41)
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c6"), "       u/s 11(3)(b)(ii)(fuel mfg. goods)", 41)
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("c7"), "       u/s 11(5)(mfg. goods exempted)", 41)
            ' "Other reason" is "c8" minus the OGS part. For example, c8 of 500 with OGSTAXCRDTAMT
            ' of 200 prints 300 here and 200 on the next line. Val of ToString turns a database
            ' null into 0.
            ChkAddline(Val(BankDataSet.Tables(0).Rows(PScform_row).Item("c8").ToString) - Val(BankDataSet.Tables(0).Rows(PScform_row).Item("OGSTAXCRDTAMT").ToString), "       Other reason", 41)
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("OGSTAXCRDTAMT"), "       Tax Credit Reduction(OGS Sale)", 41)
            ChkAddline(BankDataSet.Tables(0).Rows(PScform_row).Item("TotRed"), "TOTAL OF REDUCTION IN TAX CREDIT", 52)
            ' The net tax credit is padded to 11 and placed after a 66-wide label, the same column
            ' as the other net results.
            bname = BankDataSet.Tables(0).Rows(PScform_row).Item("NetCrdt")
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("NET TAX CREDIT".PadRight(66) & bname)
        End If
        addline(" ")
        ' The output side adds sales tax "val1" and URD purchase tax "URDTx" to give "TotTx".
        ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val1"), "OUTPUT TAX [SALES]", 52)
        ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("URDTx"), "PURCHASE TAX [URD]", 52)
        ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("TotTx"), "TOTAL OUTPUT TAX", 66)

        ' When the total deduction "tot18" differs from input tax credit "val3", other deductions
        ' exist, so every component is listed. Otherwise only the input tax credit is subtracted.
        If AccountsDataSet.Tables(0).Rows(PCst_row).Item("tot18") <> AccountsDataSet.Tables(0).Rows(PCst_row).Item("val3") Then
            addline("DEDUCT : ")
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("AdjAnnx"), "       ADJUSTMENT OF TAX ON SALE", 41)
            ' The sale-side adjustment table uses kind 1 with the same year-end rule as the
            ' purchase side.
            AnnxAdjTbl(1, IIf(_periodMonth = 13 Or _periodMonth = 25, "31/03/" & FinancialYear + 1, ""))
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("Remis41"), "       REMISSION U/S 41", 41)
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val182"), "       TAX DEDUCTED AT SOURCE", 41)
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val2"), "       AMOUNT  DEPOSITED u/s 22", 41)
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val3"), "       INPUT TAX CREDIT", 41)
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("tot18"), "TOTAL DEDUCTION", 52)
            addline("-".PadRight(78, "-"))
        Else
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val3"), "LESS : INPUT TAX CREDIT", 52)
        End If
        ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val4"), "NET TAX PAYABLE", 66)
        ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val5"), "EXCESS VALUE OF TAX CREDIT", 41)

        ' CST figures from ret3B are loaded only when interstate sales (saletot(9)) are positive.
        ' values1(8) sums the eight deduction columns, and values1(9) holds "cstamt".
        If saletot(9) > 0 Then
            values1(0) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("lessd")
            values1(1) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("lesse")
            values1(2) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("lessf")
            values1(3) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("deda")
            values1(4) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("dedc")
            values1(5) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("dede")
            values1(6) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("dedf")
            values1(7) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("dedb")
            tot1 = 0
            For _rowIndex = 0 To 7
                tot1 = tot1 + values1(_rowIndex)
            Next
            values1(8) = tot1
            ' GroupKey is set back to the sales "optn" here. Later code that reads GroupKey sees
            ' the sales value, not the purchase one.
            GroupKey = _assessesDataSet.Tables(0).Rows(scform_row).Item("optn")
            values1(9) = ReportDataSet13.Tables(0).Rows(ScState_row).Item("cstamt")
        End If

        ' CST payable and the credit set against it appear only when "val6" is positive.
        ' values1(9) is 0 when no interstate sales were loaded.
        If AccountsDataSet.Tables(0).Rows(PCst_row).Item("val6") > 0 Then
            ChkAddline(values1(9), "CST PAYABLE", 41)
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val6"), "TAX CREDIT ADJUSTED AGAINST CST PAYABLE", 41)
        End If
        ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("ExcsClmRef"), "CREDIT CLAIMED AS REFUND", 41)
        ' The remaining credit carried forward is shown only if some credit went to CST or to a
        ' refund claim.
        If AccountsDataSet.Tables(0).Rows(PCst_row).Item("val6") > 0 Or AccountsDataSet.Tables(0).Rows(PCst_row).Item("ExcsClmRef") > 0 Then
            ChkAddline(AccountsDataSet.Tables(0).Rows(PCst_row).Item("val7"), "REMAINING TAX CREDIT C/F", 52)
        End If
        ' The interest and penalty block runs when either is non-zero. If the earlier net tax
        ' payable "val4" was zero or negative, "val1" from ReportDataSet6 is printed as net tax
        ' payable first, left-aligned in 12.
        If ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val2") <> 0 Or ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val3") <> 0 Then
            If AccountsDataSet.Tables(0).Rows(PCst_row).Item("val4") <= 0 Then
                bname = ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val1")
                bname = BoldOn & bname.PadRight(12) & BoldOff
                addline("NET TAX PAYABLE".PadRight(41) & bname)
            End If
            ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val2"), "INTEREST", 41)
            ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val3"), "PENELTY", 41)
            ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("total"), "TOTAL TAX PAYABLE", 52)
        End If
        ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val24"), "TAX PAID", 52)
        ' Payment details follow only a non-zero "tax paid". With at most one challan row, the
        ' number and date come from the period row; with more, every challan in ChallanSource is
        ' listed.
        If ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val24") <> 0 Then
            If ChallanSource.Count <= 1 Then
                bname = ReportDataSet6.Tables(0).Rows(PPScform_row).Item("challan")
                ' A stored "0" is shown as a blank instead of a zero.
                If bname = "0" Then bname = ""
                bname1 = ReportDataSet6.Tables(0).Rows(PPScform_row).Item("dateofpay")
                If bname1 = "0" Then bname1 = ""
                bname2 = ReportDataSet6.Tables(0).Rows(PPScform_row).Item("bnkamt")
                If bname2 = "0" Then bname2 = ""
                If bname <> "" Or bname1 <> "" Then
                    addline("     Challan No. " & bname & "  Date : " & bname1)
                End If
                If bname <> "" Then
                    addline("     Bank        " & bname)
                End If
            Else
                taxamt = 0
                ' MoveFirst is needed before the loop, because rows are read at
                ' ChallanSource.Position and each pass moves one position forward.
                ChallanSource.MoveFirst()
                addline("Challan No. Date of payment         Amount   Bank Name                        ")
                addline("-".PadRight(78, "-"))
                For _rowIndex = 0 To ChallanSource.Count - 1
                    bname = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("challanno")
                    If bname = "0" Then bname = ""
                    bname = padright(bname, 12)
                    bname1 = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("date")
                    bname1 = padright(bname1, 15)
                    If bname1 = "0" Then bname1 = ""
                    bname2 = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("total")
                    ' Val turns the "total" text into a number for taxamt before it is padded for
                    ' display.
                    taxamt = taxamt + Val(bname2)
                    bname2 = bname2.PadLeft(15)
                    bname3 = "   " + ChallanData.Tables(0).Rows(ChallanSource.Position).Item("bankname")
                    If bname3 = "0" Then bname3 = ""
                    bname3 = padright(bname3, 35)
                    addline(bname & bname1 & bname2 & bname3)
                    ChallanSource.MoveNext()
                Next
                addline("-".PadRight(78, "-"))
                addline(" ")
            End If
            ' "val25" (still payable) and "val26" (refundable) are each printed only when
            ' non-zero.
            If ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val25") <> 0 Then
                ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val25"), "TAX PAYABLE", 66)
            End If
            If ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val26") <> 0 Then
                ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val26"), "AMOUNT REFUNDABLE", 66)
            End If
            If ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val26") <> 0 And AccountsDataSet.Tables(0).Rows(PCst_row).Item("val7") Then
                ' The credit carried to the next year is printed as the refundable amount "val26"
                ' plus the remaining credit "val7".
                ChkAddline(ReportDataSet6.Tables(0).Rows(PPScform_row).Item("val26") + AccountsDataSet.Tables(0).Rows(PCst_row).Item("val7"), "TOTAL CREDIT C/F TO NEXT YEAR", 66)
            End If
        End If
        addline("-".PadRight(78, "-"))
        ' The OGS reduction section is offered only when that reduction is positive. It is added
        ' only if the user answers Yes in the message box.
        If Val(BankDataSet.Tables(0).Rows(PScform_row).Item("OGSTAXCRDTAMT").ToString) > 0 Then
            If MsgBox("Would you like to print Tax Credit Reduction Calculation (Due to OGS Sale) ?", MsgBoxStyle.YesNo) = vbYes Then
                addline(" ")
                addline(Space(11) & BoldOn & "CALCULATION OF REDUCTION IN TAX CREDIT" & BoldOff)
                addline(Space(11) & "-".PadRight(56, "-"))

                ' Prn_OGSTaxCreditDet gets the open connection and two False flags, and adds its
                ' lines after the heading written here.
                Call Prn_OGSTaxCreditDet(_connection, False, False)
            End If
        End If

        ' The challan list is offered only for the annual option. A Yes lists every challan in
        ' date, number, bank and amount columns, followed by their total.
        If PrintfRd3c = True Then
            If MsgBox("Would you like to Challan Details ?", MsgBoxStyle.YesNo) = vbYes Then
                addline(BoldOn & "CHALLAN DETAILS" & BoldOff)
                addline("-".PadRight(78, "-"))
                addline("Date         Challan No.             Bank/Treasury Name            Amount(Rs.)")
                addline("-".PadRight(78, "-"))
                taxamt = 0
                ChallanSource.MoveFirst()
                ' The loop again walks ChallanSource from its first position, reading each row at
                ' the current Position.
                For _rowIndex = 0 To ChallanSource.Count - 1
                    bname1 = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("date")
                    bname1 = padright(bname1, 13)
                    bname = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("challanno")
                    If bname = "0" Then bname = ""
                    bname = padright(bname, 24)
                    bname2 = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("bankname")
                    If bname2 = "0" Then bname2 = ""
                    bname2 = padright(bname2, 28)
                    bname3 = ChallanData.Tables(0).Rows(ChallanSource.Position).Item("total")
                    ' taxamt is an Integer, so each Val result is rounded when it is stored and
                    ' the printed total is a whole number.
                    taxamt = taxamt + Val(bname3)
                    bname3 = bname3.PadLeft(13)
                    addline(bname1 & bname & bname2 & bname3)
                    ChallanSource.MoveNext()
                Next
                addline("-".PadRight(78, "-"))
                bname4 = taxamt
                ' Space(62) plus a 16-wide field ends at column 78, so the total sits under the
                ' amount column.
                addline(Space(62) & bname4.PadLeft(16))
            End If
        End If

        ' Cleared at the end so later printing does not keep this statement's header setting.
        PrntHeadOnTop = False
    End Sub

End Class
