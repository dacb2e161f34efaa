' Builds one block of a fixed-width, bar-bordered text report of sales, CST, purchase, entry-tax
' and tax-payable figures, one value column per period. PrintTurnoverSummary turns each loop index
' into a day/month/year key and finds the matching row in six binding sources by their fromdat
' column. It copies that row's fields into one numbered set of column variables. None of these
' variables is declared in the method, so values and running totals carry from call to call:
' five-column calls add into the totals, and an m1 = 21 call prints the totals beside the year-end
' record.
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Drawing.Graphics
Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Prints one block for loop indices m1 through m2 and returns nothing; results go out through
    ''' addline and into shared variables that later calls read. m1 chooses the column layout: 4
    ''' maps indices 4–8 to columns one to five, 9 maps 9–13, 1 maps 1–4, 2 maps 2–3, and 12 is
    ''' turned into 0 below. The pair m1 = 21, m2 = 21 selects the three-column year-end comparison
    ''' instead of the five-column table.
    ''' </summary>
    Sub PrintTurnoverSummary(ByVal m1 As Integer, ByVal m2 As Integer)
        ' Both are kept as text because they are concatenated straight into the search keys;
        ' monthText first receives the loop index and is zero-padded only after every override
        ' below has run.
        Dim monthText As String, yearText As String
        ' The six row variables hold positions returned by BindingSource.Find, which is -1 when
        ' nothing matches, and each fill block tests for -1 before indexing. firstMonth to
        ' fifthMonth map a loop index to one of the five printed columns. As locals they start at
        ' 0 on every call, and a marker left at 0 matches no index the loop visits unless the loop
        ' passes through 0 itself.
        Dim turnoverRow As Integer, salesRow As Integer, purchaseRow As Integer, creditRow As Integer, taxRow As Integer, paymentRow As Integer, firstMonth As Integer, secondMonth As Integer, thirdMonth As Integer, fourthMonth As Integer, fifthMonth As Integer
        ' Any run-time error in this method skips the failing statement and carries on, so a bad
        ' cast, a missing column or a null field leaves the target variable holding whatever it
        ' held before instead of stopping the report part-way.
        On Error Resume Next
        ' The SALES heading row needs as many empty cells as the layout has value columns: three
        ' for the year-end comparison, five otherwise. Each empty cell is ten spaces wide,
        ' matching the CharIndex width used for every value, and the heading text is padded to the
        ' 21-character label column.
        If m1 = 21 And m2 = 21 Then
            addline("|" & BoldOn & "SALES".PadRight(21) & BoldOff & "|          |          |          |")
        Else
            addline("|" & BoldOn & "SALES".PadRight(21) & BoldOff & "|          |          |          |          |          |")
        End If
        ' varblank is called only for the five-column layout; the year-end block goes straight
        ' from its heading row to its figures.
        If m1 = 21 And m2 = 21 Then
        Else
            varblank()
        End If

        ' Every figure is right-aligned with PadLeft(CharIndex) so it fills a ten-character cell
        ' between the bars. PadLeft never shortens text, so a value longer than ten characters
        ' widens its own cell and pushes the rest of that printed row to the right.
        CharIndex = 10

        ' An m1 of 12 makes the loop start at 0. None of the layout branches below handles 0, so
        ' all five column markers stay 0; index 0 then matches the first case, and later indices
        ' match no case at all.
        If m1 = 12 Then
            m1 = 0
        End If
        ' _rowIndex is not a local, so its last value remains visible after the call. Each pass
        ' works out one period's key, looks up its rows, and fills at most one column; an upper
        ' bound of 13 is meaningful because index 13 is wrapped to month 1 below.
        For _rowIndex = m1 To m2
            ' The year restarts as FinancialYear on every pass so an adjustment made for one
            ' period never leaks into the next.
            yearText = "" : yearText = FinancialYear
            ' monthText receives the index as text, for example "4", and the test below compares
            ' it with a number.
            monthText = _rowIndex

            ' Index 13 stands for month 1 of the following year, which lets the m1 = 9 layout
            ' reach across the year boundary: 13 gives month "1", later padded to "01", with year
            ' FinancialYear + 1.
            If monthText = 13 Then
                yearText = FinancialYear + 1
                monthText = 1
            End If

            ' Indices 1 to 3 also belong to the next calendar year, so index 2 produces month "02"
            ' of FinancialYear + 1 while indices 4 to 12 stay in FinancialYear.
            If _rowIndex > 0 And _rowIndex < 4 Then
                yearText = FinancialYear + 1
            End If

            ' When the first row of the first table in _dataSet has type "Quarterly", indices 1–4
            ' become the starting months of the four quarters: 1 gives "04", 2 gives "07" and 3
            ' gives "10" in FinancialYear, and 4 gives "01" in the next year. This overrides the
            ' next-year adjustment above for indices 1–3. The type is read on every pass, so that
            ' table must hold at least one row.
            If _dataSet.Tables(0).Rows(0)("type") = "Quarterly" Then
                If _rowIndex = 1 Then
                    monthText = "04"
                    yearText = FinancialYear
                ElseIf _rowIndex = 2 Then
                    monthText = "07"
                    yearText = FinancialYear
                ElseIf _rowIndex = 3 Then
                    monthText = "10"
                    yearText = FinancialYear
                ElseIf _rowIndex = 4 Then
                    monthText = "01"
                    yearText = FinancialYear + 1
                ElseIf _rowIndex = 21 Then
                    ' The jump skips the monthly key, the six monthly lookups and the column
                    ' markers for this pass; everything the year-end path needs is rebuilt at abb.
                    GoTo abb
                End If
            End If

            ' Padding with "0" to two digits makes the key read as day/month/year text such as
            ' "01/04/" followed by the year; a month that is already two digits, like "10", is
            ' left unchanged.
            monthText = monthText.PadLeft(2, "0")
            ' Each source is searched the same way: skip it if it has no rows, rewind with
            ' MoveFirst, then Find the row whose fromdat equals the key. When a source is empty
            ' its index variable is not touched and keeps the value from the previous pass, or 0
            ' on the first pass. The returned index is used below as a row number in the first
            ' table of the paired data set, so the binding source has to list that table's rows in
            ' the same order.
            If _assessBinding.Count > 0 Then
                _assessBinding.MoveFirst()
                turnoverRow = _assessBinding.Find("fromdat", "01/" + monthText + "/" + yearText)
            End If
            ' This source feeds the sales block and its position is read back from
            ' _assessesDataSet; the other pairs are _assessBinding with _assessDataSet,
            ' _ownerSource with _ownerData, the Bank pair, the Accounts pair, and ReportBinding6
            ' with ReportDataSet6.
            If _natureBindingSource.Count > 0 Then
                _natureBindingSource.MoveFirst()
                salesRow = _natureBindingSource.Find("fromdat", "01/" + monthText + "/" + yearText)
            End If
            If _ownerSource.Count > 0 Then
                _ownerSource.MoveFirst()
                purchaseRow = _ownerSource.Find("fromdat", "01/" + monthText + "/" + yearText)
            End If
            If BankBindingSource.Count > 0 Then
                BankBindingSource.MoveFirst()
                creditRow = BankBindingSource.Find("fromdat", "01/" + monthText + "/" + yearText)
            End If
            If AccountsBindingSource.Count > 0 Then
                AccountsBindingSource.MoveFirst()
                taxRow = AccountsBindingSource.Find("fromdat", "01/" + monthText + "/" + yearText)
            End If
            If ReportBinding6.Count > 0 Then
                ReportBinding6.MoveFirst()
                paymentRow = ReportBinding6.Find("fromdat", "01/" + monthText + "/" + yearText)
            End If

            ' The column markers depend only on m1, so they are set identically on every pass. m1
            ' = 4 maps indices 4–8 to columns one to five, and m1 = 9 maps 9–13 the same way. m1 =
            ' 2 uses only the first two columns; its other markers are set to 0, which indices 2
            ' and 3 never equal.
            If m1 = 4 Then
                firstMonth = 4
                secondMonth = 5
                thirdMonth = 6
                fourthMonth = 7
                fifthMonth = 8
            ElseIf m1 = 9 Then
                firstMonth = 9
                secondMonth = 10
                thirdMonth = 11
                fourthMonth = 12
                fifthMonth = 13
            ElseIf m1 = 2 Then
                firstMonth = 2
                secondMonth = 3
                thirdMonth = 0
                fourthMonth = 0
                fifthMonth = 0
            End If
            ' m1 = 1 fills four columns from indices 1–4; fifthMonth is not set here and stays 0,
            ' because this layout's fifth column is filled from the running totals after the loop.
            If m1 = 1 Then
                firstMonth = 1
                secondMonth = 2
                thirdMonth = 3
                fourthMonth = 4
            End If
            ' Select Case runs the first case whose marker equals the index, so an earlier column
            ' wins if two markers coincide. The target column is fixed by variable suffix: the
            ' first case writes the unsuffixed names and the second to fifth cases write suffixes
            ' 1 to 4. A data block whose lookup returned -1 is skipped, so that part of the column
            ' keeps whatever its variables held before.
            Select Case _rowIndex
                Case firstMonth
                    ' Turnover figures come from the first table of _assessDataSet. s1, s11, s10,
                    ' s9 and s12 print in the sales total turnover, adjustment, net turnover,
                    ' deduction and taxable turnover rows, and p1, p11, p10, p9 and p12 print in
                    ' the same five rows of the purchase section. Column one keeps taxable
                    ' turnover in TurnoverExtra, whereas the other columns use TurnoverOther with
                    ' a suffix.
                    If turnoverRow <> -1 Then
                        bname = _assessDataSet.Tables(0).Rows(turnoverRow)("s1")
                        ' Padding here only aligns the stored text; the totals later re-read these
                        ' values with Val, which skips the leading spaces, so padding does not
                        ' change any sum.
                        bname = bname.PadLeft(CharIndex)
                        TurnoverPrice = _assessDataSet.Tables(0).Rows(turnoverRow)("s11")
                        TurnoverPrice = TurnoverPrice.PadLeft(CharIndex)
                        TurnoverQuantity = _assessDataSet.Tables(0).Rows(turnoverRow)("s10")
                        TurnoverQuantity = TurnoverQuantity.PadLeft(CharIndex)
                        TurnoverRate = _assessDataSet.Tables(0).Rows(turnoverRow)("s9")
                        TurnoverRate = TurnoverRate.PadLeft(CharIndex)
                        TurnoverExtra = _assessDataSet.Tables(0).Rows(turnoverRow)("s12")
                        TurnoverExtra = TurnoverExtra.PadLeft(CharIndex)
                        PaymentOther = _assessDataSet.Tables(0).Rows(turnoverRow)("p1")
                        PaymentOther = PaymentOther.PadLeft(CharIndex)
                        PaymentPrice = _assessDataSet.Tables(0).Rows(turnoverRow)("p11")
                        PaymentPrice = PaymentPrice.PadLeft(CharIndex)
                        PaymentQuantity = _assessDataSet.Tables(0).Rows(turnoverRow)("p10")
                        PaymentQuantity = PaymentQuantity.PadLeft(CharIndex)
                        PaymentRate = _assessDataSet.Tables(0).Rows(turnoverRow)("p9")
                        PaymentRate = PaymentRate.PadLeft(CharIndex)
                        PaymentSlot = _assessDataSet.Tables(0).Rows(turnoverRow)("p12")
                        PaymentSlot = PaymentSlot.PadLeft(CharIndex)
                    End If
                    ' An optn of "1" selects the tax-inclusive columns tot1–tot7 and labels the
                    ' column " Incl.Tax"; anything else selects to1–to7 and " Excl.Tax". Columns
                    ' 1–4 go to the 1 %, 4 %, 12.5 % and Other % rows; 6 and 7 go to the CST
                    ' AGAINST C/D and CST OTHER C/D rows, and CST TURNOVER is the two combined
                    ' with +, so numeric 1500 and 60 show as 1560.
                    If salesRow <> -1 Then
                        If _assessesDataSet.Tables(0).Rows(salesRow)("optn") = "1" Then
                            SalesInExempt = " Incl.Tax" : arperc1 = _assessesDataSet.Tables(0).Rows(salesRow)("tot1") : arperc4 = _assessesDataSet.Tables(0).Rows(salesRow)("tot2") : arperc125 = _assessesDataSet.Tables(0).Rows(salesRow)("tot3") : arpercoth = _assessesDataSet.Tables(0).Rows(salesRow)("tot4")
                            CstAmount = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") + _assessesDataSet.Tables(0).Rows(salesRow)("tot7") : CstAmount = CstAmount.PadLeft(CharIndex) : CstSales = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") : CstTax = _assessesDataSet.Tables(0).Rows(salesRow)("tot7")
                        Else
                            SalesInExempt = " Excl.Tax" : arperc1 = _assessesDataSet.Tables(0).Rows(salesRow)("to1") : arperc4 = _assessesDataSet.Tables(0).Rows(salesRow)("to2") : arperc125 = _assessesDataSet.Tables(0).Rows(salesRow)("to3") : arpercoth = _assessesDataSet.Tables(0).Rows(salesRow)("to4")
                            CstAmount = _assessesDataSet.Tables(0).Rows(salesRow)("to6") + _assessesDataSet.Tables(0).Rows(salesRow)("to7") : CstAmount = CstAmount.PadLeft(CharIndex) : CstSales = _assessesDataSet.Tables(0).Rows(salesRow)("to6") : CstTax = _assessesDataSet.Tables(0).Rows(salesRow)("to7")
                        End If
                    End If
                    ' Each purchase rate bucket is the sum of three columns read with Val, so a
                    ' blank field counts as 0: to71 = 100, to81 = 50 and an empty to91 give 150
                    ' for the 1 % row. The 4 %, 12.5 % and Other % rows add the to74/to84/to94,
                    ' to712/to812/to912 and toother7/8/9 triples the same way.
                    If purchaseRow <> -1 Then
                        pperc1 = Val(_ownerData.Tables(0).Rows(purchaseRow)("to71")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to81")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to91")) : pperc4 = Val(_ownerData.Tables(0).Rows(purchaseRow)("to74")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to84")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to94")) : pperc125 = Val(_ownerData.Tables(0).Rows(purchaseRow)("to712")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to812")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to912")) : ppercoth = Val(_ownerData.Tables(0).Rows(purchaseRow)("toother7")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother8")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother9"))
                        ' Entry-tax turnover starts from purval and is labelled " Excl.Tax". When
                        ' optn is 1 the purtx amount is added and the label changes, so purval
                        ' 1000 and purtx 40 give 1040 before valconvert. capgood, taxgood1 and
                        ' taxgood2 then feed the capital goods, taxable goods RD and taxable goods
                        ' URD rows.
                        entx = _ownerData.Tables(0).Rows(purchaseRow)("purval") : PurchaseInExempt = " Excl.Tax"
                        If _ownerData.Tables(0).Rows(purchaseRow)("optn") = 1 Then
                            PurchaseInExempt = " Incl.Tax" : entx = valconvert(Val(entx) + Val(_ownerData.Tables(0).Rows(purchaseRow)("purtx")))
                        End If
                        cap = _ownerData.Tables(0).Rows(purchaseRow)("capgood") : cap = cap.PadLeft(CharIndex)
                        TaxRebate = _ownerData.Tables(0).Rows(purchaseRow)("taxgood1") : TaxRebate = TaxRebate.PadLeft(CharIndex)
                        TaxUnrebated = _ownerData.Tables(0).Rows(purchaseRow)("taxgood2") : TaxUnrebated = TaxUnrebated.PadLeft(CharIndex)
                    End If
                    ' Credit brought forward combines c1 with stkcrdt, so 300 and 20 give 320. c2,
                    ' c7 and c8 feed the current credit, reduction in credit and available credit
                    ' rows; c7 is stored unpadded here and is padded together with the other
                    ' columns after the loop.
                    If creditRow <> -1 Then
                        CreditBroughtForward = Val(BankDataSet.Tables(0).Rows(creditRow)("c1")) + Val(BankDataSet.Tables(0).Rows(creditRow)("stkcrdt")) : CreditBroughtForward = CreditBroughtForward.PadLeft(CharIndex)
                        CreditTotal = BankDataSet.Tables(0).Rows(creditRow)("c2") : CreditTotal = CreditTotal.PadLeft(CharIndex) : RebateCredit = BankDataSet.Tables(0).Rows(creditRow)("c7")
                        TotalCredit = BankDataSet.Tables(0).Rows(creditRow)("c8") : TotalCredit = TotalCredit.PadLeft(CharIndex)
                    End If
                    ' Tax rows map val1 to total tax payable, val4 to net tax payable, val5 to
                    ' excess of tax credit, val6 to the credit adjusted for CST, val7 to credit
                    ' carried forward and val182 to the TDS/adjustment row. The TDS value is
                    ' stored unpadded and padded later.
                    If taxRow <> -1 Then

                        TaxPaid = AccountsDataSet.Tables(0).Rows(taxRow)("val1") : TaxPaid = TaxPaid.PadLeft(CharIndex)
                        NetTaxText = AccountsDataSet.Tables(0).Rows(taxRow)("val4") : NetTaxText = NetTaxText.PadLeft(CharIndex)
                        ExemptSale = AccountsDataSet.Tables(0).Rows(taxRow)("val5") : ExemptSale = ExemptSale.PadLeft(CharIndex)
                        CreditCst = AccountsDataSet.Tables(0).Rows(taxRow)("val6") : CreditCst = CreditCst.PadLeft(CharIndex)
                        CreditForm = AccountsDataSet.Tables(0).Rows(taxRow)("val7") : CreditForm = CreditForm.PadLeft(CharIndex)
                        TaxDeducted = AccountsDataSet.Tables(0).Rows(taxRow)("val182")
                    End If

                    ' val24 is the amount paid and dateofpay is printed as stored; interest and
                    ' penalty add val2 and val3, so 120 and 30 give 150.
                    If paymentRow <> -1 Then
                        Amount6 = ReportDataSet6.Tables(0).Rows(paymentRow)("val24") : Amount6 = Amount6.PadLeft(CharIndex)
                        DateOfPayment = ReportDataSet6.Tables(0).Rows(paymentRow)("dateofpay") : DateOfPayment = DateOfPayment.PadLeft(CharIndex)
                        Intr = Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val2")) + Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val3"))
                        ' The outstanding/excess figure uses val26 only when val25 reads as 0;
                        ' otherwise it is val25 negated. val25 = 500 shows -500 whatever val26
                        ' holds, while val25 = 0 with val26 = 200 shows 200.
                        AmountExempt = IIf(Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) = 0, Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val26")), Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) * -1)
                    End If
                ' Second column: the same six blocks as the first case, written to the suffix-1
                ' variables.
                Case secondMonth
' The ado label lets the year-end path reuse this block: after abb has located the 31/03 rows for
' index 21, control jumps here and those rows fill the suffix-1 variables, which form the middle
' column of the three-column layout.
ado:
                    If turnoverRow <> -1 Then
                        bname1 = _assessDataSet.Tables(0).Rows(turnoverRow)("s1")
                        bname1 = bname1.PadLeft(CharIndex)
                        TurnoverPrice1 = _assessDataSet.Tables(0).Rows(turnoverRow)("s11")
                        TurnoverPrice1 = TurnoverPrice1.PadLeft(CharIndex)
                        TurnoverQuantity1 = _assessDataSet.Tables(0).Rows(turnoverRow)("s10")
                        TurnoverQuantity1 = TurnoverQuantity1.PadLeft(CharIndex)
                        TurnoverRate1 = _assessDataSet.Tables(0).Rows(turnoverRow)("s9")
                        TurnoverRate1 = TurnoverRate1.PadLeft(CharIndex)
                        TurnoverOther1 = _assessDataSet.Tables(0).Rows(turnoverRow)("s12")
                        TurnoverOther1 = TurnoverOther1.PadLeft(CharIndex)
                        PaymentOther1 = _assessDataSet.Tables(0).Rows(turnoverRow)("p1")
                        PaymentOther1 = PaymentOther1.PadLeft(CharIndex)
                        PaymentPrice1 = _assessDataSet.Tables(0).Rows(turnoverRow)("p11")
                        PaymentPrice1 = PaymentPrice1.PadLeft(CharIndex)
                        PaymentQuantity1 = _assessDataSet.Tables(0).Rows(turnoverRow)("p10")
                        PaymentQuantity1 = PaymentQuantity1.PadLeft(CharIndex)
                        PaymentRate1 = _assessDataSet.Tables(0).Rows(turnoverRow)("p9")
                        PaymentRate1 = PaymentRate1.PadLeft(CharIndex)
                        PaymentSlot1 = _assessDataSet.Tables(0).Rows(turnoverRow)("p12")
                        PaymentSlot1 = PaymentSlot1.PadLeft(CharIndex)
                    End If
                    If salesRow <> -1 Then
                        If _assessesDataSet.Tables(0).Rows(salesRow)("optn") = "1" Then
                            SalesInExempt1 = " Incl.Tax" : arperc11 = _assessesDataSet.Tables(0).Rows(salesRow)("tot1") : arperc41 = _assessesDataSet.Tables(0).Rows(salesRow)("tot2") : arperc121 = _assessesDataSet.Tables(0).Rows(salesRow)("tot3") : arpercoth1 = _assessesDataSet.Tables(0).Rows(salesRow)("tot4")
                            CstAmount1 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") + _assessesDataSet.Tables(0).Rows(salesRow)("tot7") : CstAmount1 = CstAmount1.PadLeft(CharIndex) : CstSales1 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") : CstTax1 = _assessesDataSet.Tables(0).Rows(salesRow)("tot7")
                        Else
                            SalesInExempt1 = " Excl.Tax" : arperc11 = _assessesDataSet.Tables(0).Rows(salesRow)("to1") : arperc41 = _assessesDataSet.Tables(0).Rows(salesRow)("to2") : arperc121 = _assessesDataSet.Tables(0).Rows(salesRow)("to3") : arpercoth1 = _assessesDataSet.Tables(0).Rows(salesRow)("to4")
                            CstAmount1 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") + _assessesDataSet.Tables(0).Rows(salesRow)("to7") : CstAmount1 = CstAmount1.PadLeft(CharIndex) : CstSales1 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") : CstTax1 = _assessesDataSet.Tables(0).Rows(salesRow)("to7")
                        End If
                    End If
                    If purchaseRow <> -1 Then
                        ' From the second column on, each purchase bucket sum passes through
                        ' valconvert before it is stored, while the first column stores the plain
                        ' Val sums.
                        pperc11 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to71")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to81")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to91")))
                        pperc41 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to74")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to84")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to94")))
                        pperc121 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to712")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to812")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to912")))
                        ppercoth1 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("toother7")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother8")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother9")))

                        ' purval is read through Val first, so a blank purval becomes 0 before
                        ' purtx may be added.
                        entx1 = Val(_ownerData.Tables(0).Rows(purchaseRow)("purval")) : PurchaseInExempt1 = " Excl.Tax"
                        If _ownerData.Tables(0).Rows(purchaseRow)("optn") = 1 Then
                            PurchaseInExempt1 = " Incl.Tax" : entx1 = valconvert(Val(entx1) + Val(_ownerData.Tables(0).Rows(purchaseRow)("purtx")))
                        End If

                        CapitalAmount1 = _ownerData.Tables(0).Rows(purchaseRow)("capgood") : CapitalAmount1 = CapitalAmount1.PadLeft(CharIndex)
                        TaxRebate1 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood1") : TaxRebate1 = TaxRebate1.PadLeft(CharIndex)
                        TaxUnrebated1 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood2") : TaxUnrebated1 = TaxUnrebated1.PadLeft(CharIndex)
                    End If
                    If creditRow <> -1 Then
                        CreditBroughtForward1 = Val(BankDataSet.Tables(0).Rows(creditRow)("c1")) + Val(BankDataSet.Tables(0).Rows(creditRow)("stkcrdt")) : CreditBroughtForward1 = CreditBroughtForward1.PadLeft(CharIndex)
                        CreditTotal1 = BankDataSet.Tables(0).Rows(creditRow)("c2") : CreditTotal1 = CreditTotal1.PadLeft(CharIndex) : RebateCredit1 = BankDataSet.Tables(0).Rows(creditRow)("c7")
                        TotalCredit1 = BankDataSet.Tables(0).Rows(creditRow)("c8") : TotalCredit1 = TotalCredit1.PadLeft(CharIndex)
                    End If
                    If taxRow <> -1 Then

                        TaxPaid1 = AccountsDataSet.Tables(0).Rows(taxRow)("val1") : TaxPaid1 = TaxPaid1.PadLeft(CharIndex)
                        NetTax1 = AccountsDataSet.Tables(0).Rows(taxRow)("val4") : NetTax1 = NetTax1.PadLeft(CharIndex)
                        ExemptSale1 = AccountsDataSet.Tables(0).Rows(taxRow)("val5") : ExemptSale1 = ExemptSale1.PadLeft(CharIndex)
                        CreditCst1 = AccountsDataSet.Tables(0).Rows(taxRow)("val6") : CreditCst1 = CreditCst1.PadLeft(CharIndex)
                        CreditForm1 = AccountsDataSet.Tables(0).Rows(taxRow)("val7") : CreditForm1 = CreditForm1.PadLeft(CharIndex)
                        TaxDeducted1 = AccountsDataSet.Tables(0).Rows(taxRow)("val182")
                    End If
                    If paymentRow <> -1 Then
                        Amount1 = ReportDataSet6.Tables(0).Rows(paymentRow)("val24") : Amount1 = Amount1.PadLeft(CharIndex)
                        DateOfPayment1 = ReportDataSet6.Tables(0).Rows(paymentRow)("dateofpay") : DateOfPayment1 = DateOfPayment1.PadLeft(CharIndex)
                        Intr1 = Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val2")) + Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val3"))
                        AmountExempt1 = IIf(Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) = 0, Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val26")), Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) * -1)
                    End If

                    ' When the block covers only indices 2 and 3, filling the index-3 column is
                    ' followed directly by the year-end lookup: execution falls into abb on that
                    ' pass, finds the 31/03 rows and jumps to adq so those rows fill the fourth
                    ' column.
                    If m1 = 2 And m2 = 3 Then
' abb is reached in two ways: by the jump for quarterly index 21 and by falling in from the test
' above. It replaces all six row positions with the rows keyed on 31 March of the next year.
abb:
                        ' The year is set to FinancialYear + 1 on every arrival, giving a key of
                        ' "31/03/" followed by that year; a source with no rows again keeps its
                        ' old position.
                        yearText = FinancialYear + 1
                        If _assessBinding.Count > 0 Then
                            _assessBinding.MoveFirst()
                            turnoverRow = _assessBinding.Find("fromdat", "31/03/" + yearText)
                        End If
                        If _natureBindingSource.Count > 0 Then
                            _natureBindingSource.MoveFirst()
                            salesRow = _natureBindingSource.Find("fromdat", "31/03/" + yearText)
                        End If
                        If _ownerSource.Count > 0 Then
                            _ownerSource.MoveFirst()
                            purchaseRow = _ownerSource.Find("fromdat", "31/03/" + yearText)
                        End If
                        If BankBindingSource.Count > 0 Then
                            BankBindingSource.MoveFirst()
                            creditRow = BankBindingSource.Find("fromdat", "31/03/" + yearText)
                        End If
                        If AccountsBindingSource.Count > 0 Then
                            AccountsBindingSource.MoveFirst()
                            taxRow = AccountsBindingSource.Find("fromdat", "31/03/" + yearText)
                        End If
                        If ReportBinding6.Count > 0 Then
                            ReportBinding6.MoveFirst()
                            paymentRow = ReportBinding6.Find("fromdat", "31/03/" + yearText)
                        End If

                        ' Routing after the year-end lookup: the quarterly year-end pass, with m2
                        ' and the index both 21, goes back to ado and fills the middle column of
                        ' the three-column layout. Any other arrival, such as the m1 = 2, m2 = 3
                        ' block, goes to adq and fills the fourth column. After ado the test m1 =
                        ' 2 And m2 = 3 is false whenever m2 is 21, so control leaves the case
                        ' instead of cycling between the labels.
                        If m2 = 21 And _rowIndex = 21 Then
                            GoTo ado
                        End If
                        GoTo adq
                    End If
                ' Third column, suffix 2. For m1 = 2 no index reaches this case; that layout
                ' derives the third column after the loop.
                Case thirdMonth
                    If turnoverRow <> -1 Then
                        bname2 = _assessDataSet.Tables(0).Rows(turnoverRow)("s1")
                        bname2 = bname2.PadLeft(CharIndex)
                        TurnoverPrice2 = _assessDataSet.Tables(0).Rows(turnoverRow)("s11")
                        TurnoverPrice2 = TurnoverPrice2.PadLeft(CharIndex)
                        TurnoverQuantity2 = _assessDataSet.Tables(0).Rows(turnoverRow)("s10")
                        TurnoverQuantity2 = TurnoverQuantity2.PadLeft(CharIndex)
                        TurnoverRate2 = _assessDataSet.Tables(0).Rows(turnoverRow)("s9")
                        TurnoverRate2 = TurnoverRate2.PadLeft(CharIndex)
                        TurnoverOther2 = _assessDataSet.Tables(0).Rows(turnoverRow)("s12")
                        TurnoverOther2 = TurnoverOther2.PadLeft(CharIndex)
                        PaymentOther2 = _assessDataSet.Tables(0).Rows(turnoverRow)("p1")
                        PaymentOther2 = PaymentOther2.PadLeft(CharIndex)
                        PaymentPrice2 = _assessDataSet.Tables(0).Rows(turnoverRow)("p11")
                        PaymentPrice2 = PaymentPrice2.PadLeft(CharIndex)
                        PaymentQuantity2 = _assessDataSet.Tables(0).Rows(turnoverRow)("p10")
                        PaymentQuantity2 = PaymentQuantity2.PadLeft(CharIndex)
                        PaymentRate2 = _assessDataSet.Tables(0).Rows(turnoverRow)("p9")
                        PaymentRate2 = PaymentRate2.PadLeft(CharIndex)
                        PaymentSlot2 = _assessDataSet.Tables(0).Rows(turnoverRow)("p12")
                        PaymentSlot2 = PaymentSlot2.PadLeft(CharIndex)
                    End If
                    If salesRow <> -1 Then
                        If _assessesDataSet.Tables(0).Rows(salesRow)("optn") = "1" Then
                            SalesInExempt2 = " Incl.Tax" : arperc12 = _assessesDataSet.Tables(0).Rows(salesRow)("tot1") : arperc42 = _assessesDataSet.Tables(0).Rows(salesRow)("tot2") : arperc122 = _assessesDataSet.Tables(0).Rows(salesRow)("tot3") : arpercoth2 = _assessesDataSet.Tables(0).Rows(salesRow)("tot4")
                            CstAmount2 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") + _assessesDataSet.Tables(0).Rows(salesRow)("tot7") : CstAmount2 = CstAmount2.PadLeft(CharIndex) : CstSales2 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") : CstTax2 = _assessesDataSet.Tables(0).Rows(salesRow)("tot7")
                        Else
                            SalesInExempt2 = " Excl.Tax" : arperc12 = _assessesDataSet.Tables(0).Rows(salesRow)("to1") : arperc42 = _assessesDataSet.Tables(0).Rows(salesRow)("to2") : arperc122 = _assessesDataSet.Tables(0).Rows(salesRow)("to3") : arpercoth2 = _assessesDataSet.Tables(0).Rows(salesRow)("to4")
                            CstAmount2 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") + _assessesDataSet.Tables(0).Rows(salesRow)("to7") : CstAmount2 = CstAmount2.PadLeft(CharIndex) : CstSales2 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") : CstTax2 = _assessesDataSet.Tables(0).Rows(salesRow)("to7")
                        End If
                    End If
                    If purchaseRow <> -1 Then
                        pperc12 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to71")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to81")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to91")))
                        pperc42 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to74")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to84")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to94")))
                        pperc122 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to712")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to812")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to912")))
                        ppercoth2 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("toother7")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother8")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother9")))

                        ' In the third to fifth columns purval is passed through valconvert as
                        ' well, and the result is read with Val again before purtx is added.
                        entx2 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("purval"))) : PurchaseInExempt2 = " Excl.Tax"
                        If _ownerData.Tables(0).Rows(purchaseRow)("optn") = 1 Then
                            PurchaseInExempt2 = " Incl.Tax" : entx2 = valconvert(Val(entx2) + Val(_ownerData.Tables(0).Rows(purchaseRow)("purtx")))
                        End If

                        CapitalAmount2 = _ownerData.Tables(0).Rows(purchaseRow)("capgood") : CapitalAmount2 = CapitalAmount2.PadLeft(CharIndex)

                        TaxRebate2 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood1") : TaxRebate2 = TaxRebate2.PadLeft(CharIndex)
                        TaxUnrebated2 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood2") : TaxUnrebated2 = TaxUnrebated2.PadLeft(CharIndex)
                    End If

                    If creditRow <> -1 Then
                        CreditBroughtForward2 = Val(BankDataSet.Tables(0).Rows(creditRow)("c1")) + Val(BankDataSet.Tables(0).Rows(creditRow)("stkcrdt")) : CreditBroughtForward2 = CreditBroughtForward2.PadLeft(CharIndex)
                        CreditTotal2 = BankDataSet.Tables(0).Rows(creditRow)("c2") : CreditTotal2 = CreditTotal2.PadLeft(CharIndex) : RebateCredit2 = BankDataSet.Tables(0).Rows(creditRow)("c7")
                        TotalCredit2 = BankDataSet.Tables(0).Rows(creditRow)("c8") : TotalCredit2 = TotalCredit2.PadLeft(CharIndex)
                    End If
                    If taxRow <> -1 Then

                        TaxPaid2 = AccountsDataSet.Tables(0).Rows(taxRow)("val1") : TaxPaid2 = TaxPaid2.PadLeft(CharIndex)
                        NetTax2 = AccountsDataSet.Tables(0).Rows(taxRow)("val4") : NetTax2 = NetTax2.PadLeft(CharIndex)
                        ExemptSale2 = AccountsDataSet.Tables(0).Rows(taxRow)("val5") : ExemptSale2 = ExemptSale2.PadLeft(CharIndex)
                        CreditCst2 = AccountsDataSet.Tables(0).Rows(taxRow)("val6") : CreditCst2 = CreditCst2.PadLeft(CharIndex)
                        CreditForm2 = AccountsDataSet.Tables(0).Rows(taxRow)("val7") : CreditForm2 = CreditForm2.PadLeft(CharIndex)
                        TaxDeducted2 = AccountsDataSet.Tables(0).Rows(taxRow)("val182")
                    End If

                    If paymentRow <> -1 Then
                        Amount2 = ReportDataSet6.Tables(0).Rows(paymentRow)("val24") : Amount2 = Amount2.PadLeft(CharIndex)
                        DateOfPayment2 = ReportDataSet6.Tables(0).Rows(paymentRow)("dateofpay") : DateOfPayment2 = DateOfPayment2.PadLeft(CharIndex)
                        Intr2 = Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val2")) + Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val3"))
                        AmountExempt2 = IIf(Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) = 0, Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val26")), Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) * -1)
                    End If

                ' Fourth column, suffix 3.
                Case fourthMonth
' adq is the target of the jump from the year-end lookup, so for m1 = 2, m2 = 3 this column shows
' the 31/03 rows rather than a month.
adq:
                    If turnoverRow <> -1 Then
                        bname3 = _assessDataSet.Tables(0).Rows(turnoverRow)("s1")
                        bname3 = bname3.PadLeft(CharIndex)
                        TurnoverPrice3 = _assessDataSet.Tables(0).Rows(turnoverRow)("s11")
                        TurnoverPrice3 = TurnoverPrice3.PadLeft(CharIndex)
                        TurnoverQuantity3 = _assessDataSet.Tables(0).Rows(turnoverRow)("s10")
                        TurnoverQuantity3 = TurnoverQuantity3.PadLeft(CharIndex)
                        TurnoverRate3 = _assessDataSet.Tables(0).Rows(turnoverRow)("s9")
                        TurnoverRate3 = TurnoverRate3.PadLeft(CharIndex)
                        TurnoverOther3 = _assessDataSet.Tables(0).Rows(turnoverRow)("s12")
                        TurnoverOther3 = TurnoverOther3.PadLeft(CharIndex)
                        PaymentOther3 = _assessDataSet.Tables(0).Rows(turnoverRow)("p1")
                        PaymentOther3 = PaymentOther3.PadLeft(CharIndex)
                        PaymentPrice3 = _assessDataSet.Tables(0).Rows(turnoverRow)("p11")
                        PaymentPrice3 = PaymentPrice3.PadLeft(CharIndex)
                        PaymentQuantity3 = _assessDataSet.Tables(0).Rows(turnoverRow)("p10")
                        PaymentQuantity3 = PaymentQuantity3.PadLeft(CharIndex)
                        PaymentRate3 = _assessDataSet.Tables(0).Rows(turnoverRow)("p9")
                        PaymentRate3 = PaymentRate3.PadLeft(CharIndex)
                        PaymentSlot3 = _assessDataSet.Tables(0).Rows(turnoverRow)("p12")
                        PaymentSlot3 = PaymentSlot3.PadLeft(CharIndex)
                    End If
                    If salesRow <> -1 Then
                        If _assessesDataSet.Tables(0).Rows(salesRow)("optn") = "1" Then
                            SalesInExempt3 = " Incl.Tax" : arperc13 = _assessesDataSet.Tables(0).Rows(salesRow)("tot1") : arperc43 = _assessesDataSet.Tables(0).Rows(salesRow)("tot2") : arperc123 = _assessesDataSet.Tables(0).Rows(salesRow)("tot3") : arpercoth3 = _assessesDataSet.Tables(0).Rows(salesRow)("tot4")
                            CstAmount3 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") + _assessesDataSet.Tables(0).Rows(salesRow)("tot7") : CstAmount3 = CstAmount3.PadLeft(CharIndex) : CstSales3 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") : CstTax3 = _assessesDataSet.Tables(0).Rows(salesRow)("tot7")
                        Else
                            SalesInExempt3 = " Excl.Tax" : arperc13 = _assessesDataSet.Tables(0).Rows(salesRow)("to1") : arperc43 = _assessesDataSet.Tables(0).Rows(salesRow)("to2") : arperc123 = _assessesDataSet.Tables(0).Rows(salesRow)("to3") : arpercoth3 = _assessesDataSet.Tables(0).Rows(salesRow)("to4")
                            CstAmount3 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") + _assessesDataSet.Tables(0).Rows(salesRow)("to7") : CstAmount3 = CstAmount3.PadLeft(CharIndex) : CstSales3 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") : CstTax3 = _assessesDataSet.Tables(0).Rows(salesRow)("to7")
                        End If
                    End If
                    If purchaseRow <> -1 Then
                        pperc13 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to71")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to81")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to91")))
                        pperc43 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to74")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to84")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to94")))
                        pperc123 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to712")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to812")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to912")))
                        ppercoth3 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("toother7")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother8")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother9")))

                        entx3 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("purval"))) : PurchaseInExempt3 = " Excl.Tax"
                        If _ownerData.Tables(0).Rows(purchaseRow)("optn") = 1 Then
                            PurchaseInExempt3 = " Incl.Tax" : entx3 = valconvert(Val(entx3) + Val(_ownerData.Tables(0).Rows(purchaseRow)("purtx")))
                        End If
                        CapitalAmount3 = _ownerData.Tables(0).Rows(purchaseRow)("capgood") : CapitalAmount3 = CapitalAmount3.PadLeft(CharIndex)
                        TaxRebate3 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood1") : TaxRebate3 = TaxRebate3.PadLeft(CharIndex)
                        TaxUnrebated3 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood2") : TaxUnrebated3 = TaxUnrebated3.PadLeft(CharIndex)
                    End If
                    If creditRow <> -1 Then
                        CreditBroughtForward3 = Val(BankDataSet.Tables(0).Rows(creditRow)("c1")) + Val(BankDataSet.Tables(0).Rows(creditRow)("stkcrdt")) : CreditBroughtForward3 = CreditBroughtForward3.PadLeft(CharIndex)
                        CreditTotal3 = BankDataSet.Tables(0).Rows(creditRow)("c2") : CreditTotal3 = CreditTotal3.PadLeft(CharIndex) : RebateCredit3 = BankDataSet.Tables(0).Rows(creditRow)("c7")
                        TotalCredit3 = BankDataSet.Tables(0).Rows(creditRow)("c8") : TotalCredit3 = TotalCredit3.PadLeft(CharIndex)
                    End If
                    If taxRow <> -1 Then
                        TaxPaid3 = AccountsDataSet.Tables(0).Rows(taxRow)("val1") : TaxPaid3 = TaxPaid3.PadLeft(CharIndex)
                        NetTax3 = AccountsDataSet.Tables(0).Rows(taxRow)("val4") : NetTax3 = NetTax3.PadLeft(CharIndex)
                        ExemptSale3 = AccountsDataSet.Tables(0).Rows(taxRow)("val5") : ExemptSale3 = ExemptSale3.PadLeft(CharIndex)
                        CreditCst3 = AccountsDataSet.Tables(0).Rows(taxRow)("val6") : CreditCst3 = CreditCst3.PadLeft(CharIndex)
                        CreditForm3 = AccountsDataSet.Tables(0).Rows(taxRow)("val7") : CreditForm3 = CreditForm3.PadLeft(CharIndex)
                        TaxDeducted3 = AccountsDataSet.Tables(0).Rows(taxRow)("val182")
                    End If
                    If paymentRow <> -1 Then
                        Amount3 = ReportDataSet6.Tables(0).Rows(paymentRow)("val24") : Amount3 = Amount3.PadLeft(CharIndex)
                        DateOfPayment3 = ReportDataSet6.Tables(0).Rows(paymentRow)("dateofpay") : DateOfPayment3 = DateOfPayment3.PadLeft(CharIndex)
                        Intr3 = Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val2")) + Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val3"))
                        AmountExempt3 = IIf(Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) = 0, Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val26")), Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) * -1)
                    End If

                ' Fifth column, suffix 4, reached only when m1 is 4 or 9, through indices 8 and
                ' 13. The m1 = 2 and m1 = 1 layouts fill this column after the loop instead.
                Case fifthMonth
                    If turnoverRow <> -1 Then
                        bname4 = _assessDataSet.Tables(0).Rows(turnoverRow)("s1")
                        bname4 = bname4.PadLeft(CharIndex)
                        TurnoverPrice4 = _assessDataSet.Tables(0).Rows(turnoverRow)("s11")
                        TurnoverPrice4 = TurnoverPrice4.PadLeft(CharIndex)
                        TurnoverQuantity4 = _assessDataSet.Tables(0).Rows(turnoverRow)("s10")
                        TurnoverQuantity4 = TurnoverQuantity4.PadLeft(CharIndex)
                        TurnoverRate4 = _assessDataSet.Tables(0).Rows(turnoverRow)("s9")
                        TurnoverRate4 = TurnoverRate4.PadLeft(CharIndex)
                        TurnoverOther4 = _assessDataSet.Tables(0).Rows(turnoverRow)("s12")
                        TurnoverOther4 = TurnoverOther4.PadLeft(CharIndex)
                        PaymentOther4 = _assessDataSet.Tables(0).Rows(turnoverRow)("p1")
                        PaymentOther4 = PaymentOther4.PadLeft(CharIndex)
                        PaymentPrice4 = _assessDataSet.Tables(0).Rows(turnoverRow)("p11")
                        PaymentPrice4 = PaymentPrice4.PadLeft(CharIndex)
                        PaymentQuantity4 = _assessDataSet.Tables(0).Rows(turnoverRow)("p10")
                        PaymentQuantity4 = PaymentQuantity4.PadLeft(CharIndex)
                        PaymentRate4 = _assessDataSet.Tables(0).Rows(turnoverRow)("p9")
                        PaymentRate4 = PaymentRate4.PadLeft(CharIndex)
                        PaymentSlot4 = _assessDataSet.Tables(0).Rows(turnoverRow)("p12")
                        PaymentSlot4 = PaymentSlot4.PadLeft(CharIndex)
                    End If
                    If salesRow <> -1 Then
                        If _assessesDataSet.Tables(0).Rows(salesRow)("optn") = "1" Then
                            SalesInExempt4 = " Incl.Tax" : arperc14 = _assessesDataSet.Tables(0).Rows(salesRow)("tot1") : arperc44 = _assessesDataSet.Tables(0).Rows(salesRow)("tot2") : arperc124 = _assessesDataSet.Tables(0).Rows(salesRow)("tot3") : arpercoth4 = _assessesDataSet.Tables(0).Rows(salesRow)("tot4")
                            CstAmount4 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") + _assessesDataSet.Tables(0).Rows(salesRow)("tot7") : CstAmount4 = CstAmount4.PadLeft(CharIndex) : CstSales4 = _assessesDataSet.Tables(0).Rows(salesRow)("tot6") : CstTax4 = _assessesDataSet.Tables(0).Rows(salesRow)("tot7")
                        Else
                            SalesInExempt4 = " Excl.Tax" : arperc14 = _assessesDataSet.Tables(0).Rows(salesRow)("to1") : arperc44 = _assessesDataSet.Tables(0).Rows(salesRow)("to2") : arperc124 = _assessesDataSet.Tables(0).Rows(salesRow)("to3") : arpercoth4 = _assessesDataSet.Tables(0).Rows(salesRow)("to4")
                            CstAmount4 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") + _assessesDataSet.Tables(0).Rows(salesRow)("to7") : CstAmount4 = CstAmount4.PadLeft(CharIndex) : CstSales4 = _assessesDataSet.Tables(0).Rows(salesRow)("to6") : CstTax4 = _assessesDataSet.Tables(0).Rows(salesRow)("to7")
                        End If
                    End If
                    If purchaseRow <> -1 Then
                        pperc14 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to71")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to81")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to91")))
                        pperc44 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to74")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to84")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to94")))
                        pperc124 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("to712")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to812")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("to912")))
                        ppercoth4 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("toother7")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother8")) + Val(_ownerData.Tables(0).Rows(purchaseRow)("toother9")))

                        entx4 = valconvert(Val(_ownerData.Tables(0).Rows(purchaseRow)("purval"))) : PurchaseInExempt4 = " Excl.Tax"
                        If _ownerData.Tables(0).Rows(purchaseRow)("optn") = 1 Then
                            PurchaseInExempt4 = " Incl.Tax" : entx4 = valconvert(Val(entx4) + Val(_ownerData.Tables(0).Rows(purchaseRow)("purtx")))
                        End If
                        CapitalAmount4 = _ownerData.Tables(0).Rows(purchaseRow)("capgood") : CapitalAmount4 = CapitalAmount4.PadLeft(CharIndex)
                        TaxRebate4 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood1") : TaxRebate4 = TaxRebate4.PadLeft(CharIndex)
                        TaxUnrebated4 = _ownerData.Tables(0).Rows(purchaseRow)("taxgood2") : TaxUnrebated4 = TaxUnrebated4.PadLeft(CharIndex)
                    End If
                    If creditRow <> -1 Then
                        CreditBroughtForward4 = Val(BankDataSet.Tables(0).Rows(creditRow)("c1")) + Val(BankDataSet.Tables(0).Rows(creditRow)("stkcrdt")) : CreditBroughtForward4 = CreditBroughtForward4.PadLeft(CharIndex)
                        CreditTotal4 = BankDataSet.Tables(0).Rows(creditRow)("c2") : CreditTotal4 = CreditTotal4.PadLeft(CharIndex) : RebateCredit4 = BankDataSet.Tables(0).Rows(creditRow)("c7")
                        TotalCredit4 = BankDataSet.Tables(0).Rows(creditRow)("c8") : TotalCredit4 = TotalCredit4.PadLeft(CharIndex)
                    End If
                    If taxRow <> -1 Then
                        TaxPaid4 = AccountsDataSet.Tables(0).Rows(taxRow)("val1") : TaxPaid4 = TaxPaid4.PadLeft(CharIndex)
                        NetTax4 = AccountsDataSet.Tables(0).Rows(taxRow)("val4") : NetTax4 = NetTax4.PadLeft(CharIndex)
                        ExemptSale4 = AccountsDataSet.Tables(0).Rows(taxRow)("val5") : ExemptSale4 = ExemptSale4.PadLeft(CharIndex)
                        CreditCst4 = AccountsDataSet.Tables(0).Rows(taxRow)("val6") : CreditCst4 = CreditCst4.PadLeft(CharIndex)
                        CreditForm4 = AccountsDataSet.Tables(0).Rows(taxRow)("val7") : CreditForm4 = CreditForm4.PadLeft(CharIndex)
                        TaxDeducted4 = AccountsDataSet.Tables(0).Rows(taxRow)("val182")
                    End If
                    If paymentRow <> -1 Then
                        Amount4 = ReportDataSet6.Tables(0).Rows(paymentRow)("val24") : Amount4 = Amount4.PadLeft(CharIndex)
                        DateOfPayment4 = ReportDataSet6.Tables(0).Rows(paymentRow)("dateofpay") : DateOfPayment4 = DateOfPayment4.PadLeft(CharIndex)
                        Intr4 = Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val2")) + Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val3"))
                        AmountExempt4 = IIf(Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) = 0, Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val26")), Val(ReportDataSet6.Tables(0).Rows(paymentRow)("val25")) * -1)
                    End If
            End Select
        Next
        ' Year-end layout: column one takes the running totals built by earlier five-column calls,
        ' column two already holds the 31/03 record filled through ado, and column three becomes
        ' record minus totals. Only the figures listed here are replaced; the credit brought
        ' forward, current and available credit, net tax, excess credit, CST adjustment,
        ' carried-forward credit, payment date and outstanding rows keep whatever the column-one
        ' and column-three variables already held. This branch adds nothing to the totals.
        If m1 = 21 Then
            bname = _totalText : TurnoverPrice = _totalText1 : TurnoverQuantity = _totalText2 : TurnoverRate = _totalText3 : TurnoverExtra = _totalText4
            arperc1 = tot23 : arperc4 = tot24 : arperc125 = tot25 : arpercoth = tot26
            CstAmount = _totalText5 : CstSales = tot31 : CstTax = tot32
            PaymentOther = _totalText6 : PaymentPrice = _totalText7 : PaymentQuantity = _totalText8 : PaymentRate = _totalText9 : PaymentSlot = _totalText10
            pperc1 = tot27 : pperc4 = tot28 : pperc125 = tot29 : ppercoth = tot30
            cap = _totalText11
            TaxRebate = tot12
            TaxUnrebated = tot13
            entx = tot33
            TaxPaid = tot14
            Amount6 = tot22
            RebateCredit = tot34
            TaxDeducted = tot35
            Intr = tot36

            ' Differences read both sides with Val, which skips the leading pad spaces: a year-end
            ' total turnover of "      1200" against a running total of "      1000" gives 200 in
            ' column three. A negative result means the running totals exceed the year-end record.
            bname2 = Val(bname1) - Val(bname)
            TurnoverPrice2 = Val(TurnoverPrice1) - Val(TurnoverPrice)
            TurnoverQuantity2 = Val(TurnoverQuantity1) - Val(TurnoverQuantity)
            TurnoverRate2 = Val(TurnoverRate1) - Val(TurnoverRate)
            TurnoverOther2 = Val(TurnoverOther1) - Val(TurnoverExtra)

            arperc12 = Val(arperc11) - Val(arperc1)
            arperc42 = Val(arperc41) - Val(arperc4)
            arperc122 = Val(arperc121) - Val(arperc125)
            arpercoth2 = Val(arpercoth1) - Val(arpercoth)

            ' CST turnover and both CST splits are compared the same way, followed by the five
            ' purchase turnover rows.
            CstAmount2 = Val(CstAmount1) - Val(CstAmount)
            CstSales2 = Val(CstSales1) - Val(CstSales)
            CstTax2 = Val(CstTax1) - Val(CstTax)
            PaymentOther2 = Val(PaymentOther1) - Val(PaymentOther)
            PaymentPrice2 = Val(PaymentPrice1) - Val(PaymentPrice)
            PaymentQuantity2 = Val(PaymentQuantity1) - Val(PaymentQuantity)
            PaymentRate2 = Val(PaymentRate1) - Val(PaymentRate)
            PaymentSlot2 = Val(PaymentSlot1) - Val(PaymentSlot)
            ' Purchase rate buckets, capital goods and the RD and URD rows follow; column one's
            ' capital goods value lives in cap, so cap rather than a CapitalAmount name appears on
            ' the right.
            pperc12 = Val(pperc11) - Val(pperc1)
            pperc42 = Val(pperc41) - Val(pperc4)
            pperc122 = Val(pperc121) - Val(pperc125)
            ppercoth2 = Val(ppercoth1) - Val(ppercoth)
            CapitalAmount2 = Val(CapitalAmount1) - Val(cap)
            TaxRebate2 = Val(TaxRebate1) - Val(TaxRebate)
            TaxUnrebated2 = Val(TaxUnrebated1) - Val(TaxUnrebated)

            ' Entry tax, total tax payable, amount paid, reduction in credit, TDS and interest
            ' close the list. Column one's amount paid is held in Amount6, so it is paired with
            ' Amount1 rather than a same-numbered name.
            entx2 = Val(entx1) - Val(entx)
            TaxPaid2 = Val(TaxPaid1) - Val(TaxPaid)
            Amount2 = Val(Amount1) - Val(Amount6)
            RebateCredit2 = Val(RebateCredit1) - Val(RebateCredit)
            TaxDeducted2 = Val(TaxDeducted1) - Val(TaxDeducted)
            Intr2 = Val(Intr1) - Val(Intr)

        Else
            ' Five-column calls add every column's current value into the running totals, so a
            ' sequence of blocks builds the figures the year-end call prints. Each term is read
            ' with Val, so padding and blanks are harmless: a previous total of 500 with columns
            ' 100, 200, 0, 0 and 0 becomes 800. The sum includes columns this call did not fill,
            ' taking whatever those variables still hold from earlier calls.
            _totalText = _totalText + (Val(bname) + Val(bname1) + Val(bname2) + Val(bname3) + Val(bname4)) : _totalText = _totalText.PadLeft(CharIndex)
            _totalText1 = _totalText1 + (Val(TurnoverPrice) + Val(TurnoverPrice1) + Val(TurnoverPrice2) + Val(TurnoverPrice3) + Val(TurnoverPrice4)) : _totalText1 = _totalText1.PadLeft(CharIndex)
            _totalText2 = _totalText2 + (Val(TurnoverQuantity) + Val(TurnoverQuantity1) + Val(TurnoverQuantity2) + Val(TurnoverQuantity3) + Val(TurnoverQuantity4)) : _totalText2 = _totalText2.PadLeft(CharIndex)
            _totalText3 = _totalText3 + (Val(TurnoverRate) + Val(TurnoverRate1) + Val(TurnoverRate2) + Val(TurnoverRate3) + Val(TurnoverRate4)) : _totalText3 = _totalText3.PadLeft(CharIndex)
            _totalText4 = _totalText4 + (Val(TurnoverExtra) + Val(TurnoverOther1) + Val(TurnoverOther2) + Val(TurnoverOther3) + Val(TurnoverOther4)) : _totalText4 = _totalText4.PadLeft(CharIndex)
            _totalText5 = _totalText5 + (Val(CstAmount) + Val(CstAmount1) + Val(CstAmount2) + Val(CstAmount3) + Val(CstAmount4)) : _totalText5 = _totalText5.PadLeft(CharIndex)
            _totalText6 = _totalText6 + (Val(PaymentOther) + Val(PaymentOther1) + Val(PaymentOther2) + Val(PaymentOther3) + Val(PaymentOther4)) : _totalText6 = _totalText6.PadLeft(CharIndex)
            _totalText7 = _totalText7 + (Val(PaymentPrice) + Val(PaymentPrice1) + Val(PaymentPrice2) + Val(PaymentPrice3) + Val(PaymentPrice4)) : _totalText7 = _totalText7.PadLeft(CharIndex)
            _totalText8 = _totalText8 + (Val(PaymentQuantity) + Val(PaymentQuantity1) + Val(PaymentQuantity2) + Val(PaymentQuantity3) + Val(PaymentQuantity4)) : _totalText8 = _totalText8.PadLeft(CharIndex)
            _totalText9 = _totalText9 + (Val(PaymentRate) + Val(PaymentRate1) + Val(PaymentRate2) + Val(PaymentRate3) + Val(PaymentRate4)) : _totalText9 = _totalText9.PadLeft(CharIndex)
            _totalText10 = _totalText10 + (Val(PaymentSlot) + Val(PaymentSlot1) + Val(PaymentSlot2) + Val(PaymentSlot3) + Val(PaymentSlot4)) : _totalText10 = _totalText10.PadLeft(CharIndex)
            _totalText11 = _totalText11 + (Val(cap) + Val(CapitalAmount1) + Val(CapitalAmount2) + Val(CapitalAmount3) + Val(CapitalAmount4)) : _totalText11 = _totalText11.PadLeft(CharIndex)
            ' tot12 to tot37 follow the same pattern: 12–14 for RD, URD and tax payable, 15–21 for
            ' the credit and net-tax rows, 22 for amount paid, 23–26 and 27–30 for the sales and
            ' purchase rate buckets, 31–32 for the CST splits, 33 for entry tax, 34 for reduction
            ' in credit, 35 for TDS, 36 for interest and 37 for the outstanding figure.
            tot12 = tot12 + (Val(TaxRebate) + Val(TaxRebate1) + Val(TaxRebate2) + Val(TaxRebate3) + Val(TaxRebate4)) : tot12 = tot12.PadLeft(CharIndex)
            tot13 = tot13 + (Val(TaxUnrebated) + Val(TaxUnrebated1) + Val(TaxUnrebated2) + Val(TaxUnrebated3) + Val(TaxUnrebated4)) : tot13 = tot13.PadLeft(CharIndex)
            tot14 = tot14 + (Val(TaxPaid) + Val(TaxPaid1) + Val(TaxPaid2) + Val(TaxPaid3) + Val(TaxPaid4)) : tot14 = tot14.PadLeft(CharIndex)
            tot15 = tot15 + (Val(CreditBroughtForward) + Val(CreditBroughtForward1) + Val(CreditBroughtForward2) + Val(CreditBroughtForward3) + Val(CreditBroughtForward4)) : tot15 = tot15.PadLeft(CharIndex)
            tot16 = tot16 + (Val(CreditTotal) + Val(CreditTotal1) + Val(CreditTotal2) + Val(CreditTotal3) + Val(CreditTotal4)) : tot16 = tot16.PadLeft(CharIndex)
            tot17 = tot17 + (Val(TotalCredit) + Val(TotalCredit1) + Val(TotalCredit2) + Val(TotalCredit3) + Val(TotalCredit4)) : tot17 = tot17.PadLeft(CharIndex)
            tot18 = tot18 + (Val(NetTaxText) + Val(NetTax1) + Val(NetTax2) + Val(NetTax3) + Val(NetTax4)) : tot18 = tot18.PadLeft(CharIndex)
            tot19 = tot19 + (Val(ExemptSale) + Val(ExemptSale1) + Val(ExemptSale2) + Val(ExemptSale3) + Val(ExemptSale4)) : tot19 = tot19.PadLeft(CharIndex)
            tot20 = tot20 + (Val(CreditCst) + Val(CreditCst1) + Val(CreditCst2) + Val(CreditCst3) + Val(CreditCst4)) : tot20 = tot20.PadLeft(CharIndex)
            tot21 = tot21 + (Val(CreditForm) + Val(CreditForm1) + Val(CreditForm2) + Val(CreditForm3) + Val(CreditForm4)) : tot21 = tot21.PadLeft(CharIndex)
            tot22 = tot22 + (Val(Amount6) + Val(Amount1) + Val(Amount2) + Val(Amount3) + Val(Amount4)) : tot22 = tot22.PadLeft(CharIndex)
            tot23 = tot23 + (Val(arperc1) + Val(arperc11) + Val(arperc12) + Val(arperc13) + Val(arperc14)) : tot23 = tot23.PadLeft(CharIndex)
            tot24 = tot24 + (Val(arperc4) + Val(arperc41) + Val(arperc42) + Val(arperc43) + Val(arperc44)) : tot24 = tot24.PadLeft(CharIndex)
            tot25 = tot25 + (Val(arperc125) + Val(arperc121) + Val(arperc122) + Val(arperc123) + Val(arperc124)) : tot25 = tot25.PadLeft(CharIndex)
            tot26 = tot26 + (Val(arpercoth) + Val(arpercoth1) + Val(arpercoth2) + Val(arpercoth3) + Val(arpercoth4)) : tot26 = tot26.PadLeft(CharIndex)
            tot27 = tot27 + (Val(pperc1) + Val(pperc11) + Val(pperc12) + Val(pperc13) + Val(pperc14)) : tot27 = tot27.PadLeft(CharIndex)
            tot28 = tot28 + (Val(pperc4) + Val(pperc41) + Val(pperc42) + Val(pperc43) + Val(pperc44)) : tot28 = tot28.PadLeft(CharIndex)
            tot29 = tot29 + (Val(pperc125) + Val(pperc121) + Val(pperc122) + Val(pperc123) + Val(pperc124)) : tot29 = tot29.PadLeft(CharIndex)
            tot30 = tot30 + (Val(ppercoth) + Val(ppercoth1) + Val(ppercoth2) + Val(ppercoth3) + Val(ppercoth4)) : tot30 = tot30.PadLeft(CharIndex)
            tot31 = tot31 + (Val(CstSales) + Val(CstSales1) + Val(CstSales2) + Val(CstSales3) + Val(CstSales4)) : tot31 = tot31.PadLeft(CharIndex)
            tot32 = tot32 + (Val(CstTax) + Val(CstTax1) + Val(CstTax2) + Val(CstTax3) + Val(CstTax4)) : tot32 = tot32.PadLeft(CharIndex)
            tot33 = tot33 + (Val(entx) + Val(entx1) + Val(entx2) + Val(entx3) + Val(entx4)) : tot33 = tot33.PadLeft(CharIndex)
            tot34 = tot34 + (Val(RebateCredit) + Val(RebateCredit1) + Val(RebateCredit2) + Val(RebateCredit3) + Val(RebateCredit4)) : tot34 = tot34.PadLeft(CharIndex)
            tot35 = tot35 + (Val(TaxDeducted) + Val(TaxDeducted1) + Val(TaxDeducted2) + Val(TaxDeducted3) + Val(TaxDeducted4)) : tot35 = tot35.PadLeft(CharIndex)
            tot36 = tot36 + (Val(Intr) + Val(Intr1) + Val(Intr2) + Val(Intr3) + Val(Intr4)) : tot36 = tot36.PadLeft(CharIndex)
            tot37 = tot37 + (Val(AmountExempt) + Val(AmountExempt1) + Val(AmountExempt2) + Val(AmountExempt3) + Val(AmountExempt4)) : tot37 = tot37.PadLeft(CharIndex)
        End If

        ' Values assigned from numbers or raw fields above are unpadded, so the first three
        ' columns are padded again here for both layouts; padding text that is already ten
        ' characters wide leaves it unchanged.
        bname = bname.PadLeft(CharIndex)
        TurnoverPrice = TurnoverPrice.PadLeft(CharIndex)
        TurnoverQuantity = TurnoverQuantity.PadLeft(CharIndex)
        TurnoverRate = TurnoverRate.PadLeft(CharIndex)
        TurnoverExtra = TurnoverExtra.PadLeft(CharIndex)
        PaymentOther = PaymentOther.PadLeft(CharIndex)
        PaymentPrice = PaymentPrice.PadLeft(CharIndex)
        PaymentQuantity = PaymentQuantity.PadLeft(CharIndex)
        PaymentRate = PaymentRate.PadLeft(CharIndex)
        PaymentSlot = PaymentSlot.PadLeft(CharIndex)
        _totalText = _totalText.PadLeft(CharIndex)
        CstAmount = CstAmount.PadLeft(CharIndex)
        cap = cap.PadLeft(CharIndex)
        TaxRebate = TaxRebate.PadLeft(CharIndex)
        TaxUnrebated = TaxUnrebated.PadLeft(CharIndex)
        CreditBroughtForward = CreditBroughtForward.PadLeft(CharIndex)
        CreditTotal = CreditTotal.PadLeft(CharIndex)
        TotalCredit = TotalCredit.PadLeft(CharIndex)
        TaxPaid = TaxPaid.PadLeft(CharIndex)
        NetTaxText = NetTaxText.PadLeft(CharIndex)
        ExemptSale = ExemptSale.PadLeft(CharIndex)
        CreditCst = CreditCst.PadLeft(CharIndex)
        CreditForm = CreditForm.PadLeft(CharIndex)
        Amount6 = Amount6.PadLeft(CharIndex)
        DateOfPayment = DateOfPayment.PadLeft(CharIndex)
        arperc1 = arperc1.PadLeft(CharIndex)
        arperc4 = arperc4.PadLeft(CharIndex)
        arperc125 = arperc125.PadLeft(CharIndex)
        arpercoth = arpercoth.PadLeft(CharIndex)
        pperc1 = pperc1.PadLeft(CharIndex)
        pperc4 = pperc4.PadLeft(CharIndex)
        pperc125 = pperc125.PadLeft(CharIndex)
        ppercoth = ppercoth.PadLeft(CharIndex)
        CstSales = CstSales.PadLeft(CharIndex)
        CstTax = CstTax.PadLeft(CharIndex)
        entx = entx.PadLeft(CharIndex)

        bname1 = bname1.PadLeft(CharIndex)
        TurnoverPrice1 = TurnoverPrice1.PadLeft(CharIndex)
        TurnoverQuantity1 = TurnoverQuantity1.PadLeft(CharIndex)
        TurnoverRate1 = TurnoverRate1.PadLeft(CharIndex)
        TurnoverOther1 = TurnoverOther1.PadLeft(CharIndex)
        PaymentOther1 = PaymentOther1.PadLeft(CharIndex)
        PaymentPrice1 = PaymentPrice1.PadLeft(CharIndex)
        PaymentQuantity1 = PaymentQuantity1.PadLeft(CharIndex)
        PaymentRate1 = PaymentRate1.PadLeft(CharIndex)
        PaymentSlot1 = PaymentSlot1.PadLeft(CharIndex)
        _totalText1 = _totalText1.PadLeft(CharIndex)
        CstAmount1 = CstAmount1.PadLeft(CharIndex)
        CapitalAmount1 = CapitalAmount1.PadLeft(CharIndex)
        TaxRebate1 = TaxRebate1.PadLeft(CharIndex)
        TaxUnrebated1 = TaxUnrebated1.PadLeft(CharIndex)
        CreditBroughtForward1 = CreditBroughtForward1.PadLeft(CharIndex)
        CreditTotal1 = CreditTotal1.PadLeft(CharIndex)
        TotalCredit1 = TotalCredit1.PadLeft(CharIndex)
        TaxPaid1 = TaxPaid1.PadLeft(CharIndex)
        NetTax1 = NetTax1.PadLeft(CharIndex)
        ExemptSale1 = ExemptSale1.PadLeft(CharIndex)
        CreditCst1 = CreditCst1.PadLeft(CharIndex)
        CreditForm1 = CreditForm1.PadLeft(CharIndex)
        Amount1 = Amount1.PadLeft(CharIndex)
        DateOfPayment1 = DateOfPayment1.PadLeft(CharIndex)
        arperc11 = arperc11.PadLeft(CharIndex)
        arperc41 = arperc41.PadLeft(CharIndex)
        arperc121 = arperc121.PadLeft(CharIndex)
        arpercoth1 = arpercoth1.PadLeft(CharIndex)
        pperc11 = pperc11.PadLeft(CharIndex)
        pperc41 = pperc41.PadLeft(CharIndex)
        pperc121 = pperc121.PadLeft(CharIndex)
        ppercoth1 = ppercoth1.PadLeft(CharIndex)
        CstSales1 = CstSales1.PadLeft(CharIndex)
        CstTax1 = CstTax1.PadLeft(CharIndex)
        entx1 = entx1.PadLeft(CharIndex)

        bname2 = bname2.PadLeft(CharIndex)
        TurnoverPrice2 = TurnoverPrice2.PadLeft(CharIndex)
        TurnoverQuantity2 = TurnoverQuantity2.PadLeft(CharIndex)
        TurnoverRate2 = TurnoverRate2.PadLeft(CharIndex)
        TurnoverOther2 = TurnoverOther2.PadLeft(CharIndex)
        PaymentOther2 = PaymentOther2.PadLeft(CharIndex)
        PaymentPrice2 = PaymentPrice2.PadLeft(CharIndex)
        PaymentQuantity2 = PaymentQuantity2.PadLeft(CharIndex)
        PaymentRate2 = PaymentRate2.PadLeft(CharIndex)
        PaymentSlot2 = PaymentSlot2.PadLeft(CharIndex)
        _totalText2 = _totalText2.PadLeft(CharIndex)
        CstAmount2 = CstAmount2.PadLeft(CharIndex)
        CapitalAmount2 = CapitalAmount2.PadLeft(CharIndex)
        TaxRebate2 = TaxRebate2.PadLeft(CharIndex)
        TaxUnrebated2 = TaxUnrebated2.PadLeft(CharIndex)
        CreditBroughtForward2 = CreditBroughtForward2.PadLeft(CharIndex)
        CreditTotal2 = CreditTotal2.PadLeft(CharIndex)
        TotalCredit2 = TotalCredit2.PadLeft(CharIndex)
        TaxPaid2 = TaxPaid2.PadLeft(CharIndex)
        NetTax2 = NetTax2.PadLeft(CharIndex)
        ExemptSale2 = ExemptSale2.PadLeft(CharIndex)
        CreditCst2 = CreditCst2.PadLeft(CharIndex)
        CreditForm2 = CreditForm2.PadLeft(CharIndex)
        Amount2 = Amount2.PadLeft(CharIndex)
        DateOfPayment2 = DateOfPayment2.PadLeft(CharIndex)
        arperc12 = arperc12.PadLeft(CharIndex)
        arperc42 = arperc42.PadLeft(CharIndex)
        arperc122 = arperc122.PadLeft(CharIndex)
        arpercoth2 = arpercoth2.PadLeft(CharIndex)
        pperc12 = pperc12.PadLeft(CharIndex)
        pperc42 = pperc42.PadLeft(CharIndex)
        pperc122 = pperc122.PadLeft(CharIndex)
        ppercoth2 = ppercoth2.PadLeft(CharIndex)
        CstSales2 = CstSales2.PadLeft(CharIndex)
        CstTax2 = CstTax2.PadLeft(CharIndex)
        entx2 = entx2.PadLeft(CharIndex)

        ' The reduction-in-credit, TDS, interest, outstanding and Incl./Excl. label rows are
        ' padded for all five columns at once, including columns the year-end layout does not
        ' print.
        RebateCredit = RebateCredit.PadLeft(CharIndex)
        RebateCredit1 = RebateCredit1.PadLeft(CharIndex)
        RebateCredit2 = RebateCredit2.PadLeft(CharIndex)
        RebateCredit3 = RebateCredit3.PadLeft(CharIndex)
        RebateCredit4 = RebateCredit4.PadLeft(CharIndex)
        TaxDeducted = TaxDeducted.PadLeft(CharIndex)
        TaxDeducted1 = TaxDeducted1.PadLeft(CharIndex)
        TaxDeducted2 = TaxDeducted2.PadLeft(CharIndex)
        TaxDeducted3 = TaxDeducted3.PadLeft(CharIndex)
        TaxDeducted4 = TaxDeducted4.PadLeft(CharIndex)
        Intr = Intr.PadLeft(CharIndex)
        Intr1 = Intr1.PadLeft(CharIndex)
        Intr2 = Intr2.PadLeft(CharIndex)
        Intr3 = Intr3.PadLeft(CharIndex)
        Intr4 = Intr4.PadLeft(CharIndex)
        AmountExempt = AmountExempt.PadLeft(CharIndex)
        AmountExempt1 = AmountExempt1.PadLeft(CharIndex)
        AmountExempt2 = AmountExempt2.PadLeft(CharIndex)
        AmountExempt3 = AmountExempt3.PadLeft(CharIndex)
        AmountExempt4 = AmountExempt4.PadLeft(CharIndex)
        SalesInExempt = SalesInExempt.PadLeft(CharIndex)
        SalesInExempt1 = SalesInExempt1.PadLeft(CharIndex)
        SalesInExempt2 = SalesInExempt2.PadLeft(CharIndex)
        SalesInExempt3 = SalesInExempt3.PadLeft(CharIndex)
        SalesInExempt4 = SalesInExempt4.PadLeft(CharIndex)
        PurchaseInExempt = PurchaseInExempt.PadLeft(CharIndex)
        PurchaseInExempt1 = PurchaseInExempt1.PadLeft(CharIndex)
        PurchaseInExempt2 = PurchaseInExempt2.PadLeft(CharIndex)
        PurchaseInExempt3 = PurchaseInExempt3.PadLeft(CharIndex)
        PurchaseInExempt4 = PurchaseInExempt4.PadLeft(CharIndex)

        ' Year-end output: each row prints its label, the running total, the year-end record and
        ' their difference, in the same row order as the five-column table below.
        If m1 = 21 Then
            addline("|TOTAL TURNOVER       |" & bname & "|" & bname1 & "|" & bname2 & "|")
            addline("|ADJUSTMENT           |" & TurnoverPrice & "|" & TurnoverPrice1 & "|" & TurnoverPrice2 & "|")
            addline("|                     +----------+----------+----------+")
            addline("|NET TURNOVER         |" & TurnoverQuantity & "|" & TurnoverQuantity1 & "|" & TurnoverQuantity2 & "|")
            addline("|DEDUCTION            |" & TurnoverRate & "|" & TurnoverRate1 & "|" & TurnoverRate2 & "|")
            addline("|TAXABLE TURNOVER     |" & TurnoverExtra & "|" & TurnoverOther1 & "|" & TurnoverOther2 & "|")
            ' The % Wise Details row prints the Incl.Tax or Excl.Tax label chosen from optn,
            ' right-aligned in each cell.
            addline("|   % Wise Details    |" & SalesInExempt & "|" & SalesInExempt1 & "|" & SalesInExempt2 & "|")
            addline("|      1 %            |" & arperc1 & "|" & arperc11 & "|" & arperc12 & "|")
            addline("|      4 %            |" & arperc4 & "|" & arperc41 & "|" & arperc42 & "|")
            addline("|      12.5 %         |" & arperc125 & "|" & arperc121 & "|" & arperc122 & "|")
            addline("|      Other %        |" & arpercoth & "|" & arpercoth1 & "|" & arpercoth2 & "|")
            addline("|---------------------+----------+----------+----------+")
            ' The bold CST TURNOVER label is padded with spaces to the full 21-character label
            ' width inside the bold markers so the bar after it lines up.
            addline("|" & BoldOn & "CST TURNOVER         " & BoldOff & "|" & CstAmount & "|" & CstAmount1 & "|" & CstAmount2 & "|")
            addline("|    CST AGAINST C/D  |" & CstSales & "|" & CstSales1 & "|" & CstSales2 & "|")
            addline("|    CST OTHER   C/D  |" & CstTax & "|" & CstTax1 & "|" & CstTax2 & "|")
            addline("|---------------------+----------+----------+----------+")
            ' The purchase section reuses the sales row labels; its values come from the
            ' p-prefixed turnover columns and the purchase rate buckets.
            addline("|" & BoldOn & "PURCHASE".PadRight(21) & BoldOff & "|          |          |          |")
            addline("|TOTAL TURNOVER       |" & PaymentOther & "|" & PaymentOther1 & "|" & PaymentOther2 & "|")
            addline("|ADJUSTMENT           |" & PaymentPrice & "|" & PaymentPrice1 & "|" & PaymentPrice2 & "|")
            addline("|                     |----------+----------+----------+")
            addline("|NET TURNOVER         |" & PaymentQuantity & "|" & PaymentQuantity1 & "|" & PaymentQuantity2 & "|")
            addline("|DEDUCTION            |" & PaymentRate & "|" & PaymentRate1 & "|" & PaymentRate2 & "|")
            addline("|TAXABLE TURNOVER     |" & PaymentSlot & "|" & PaymentSlot1 & "|" & PaymentSlot2 & "|")
            addline("|   % Wise Details    |" & PurchaseInExempt & "|" & PurchaseInExempt1 & "|" & PurchaseInExempt2 & "|")
            addline("|      1 %            |" & pperc1 & "|" & pperc11 & "|" & pperc12 & "|")
            addline("|      4 %            |" & pperc4 & "|" & pperc41 & "|" & pperc42 & "|")
            addline("|      12.5 %         |" & pperc125 & "|" & pperc121 & "|" & pperc122 & "|")
            addline("|      Other %        |" & ppercoth & "|" & ppercoth1 & "|" & ppercoth2 & "|")
            addline("|                     +----------+----------+----------+")
            addline("|Capital goods        |" & cap & "|" & CapitalAmount1 & "|" & CapitalAmount2 & "|")
            addline("|Taxable goods - RD   |" & TaxRebate & "|" & TaxRebate1 & "|" & TaxRebate2 & "|")
            addline("|Taxable goods - URD  |" & TaxUnrebated & "|" & TaxUnrebated1 & "|" & TaxUnrebated2 & "|")
            addline("|---------------------+----------+----------+----------+")
            ' Entry-tax row: purval, plus purtx when optn is 1, for each column.
            addline("|" & BoldOn & "ENTRY TAX TURONVER   " & BoldOff & "|" & entx & "|" & entx1 & "|" & entx2 & "|")
            addline("|---------------------+----------+----------+----------+")
            ' Tax section: credit rows run from brought forward through available credit, followed
            ' by TDS, net tax payable and the carry-forward and payment rows.
            addline("|" & BoldOn & "TAX PAYABLE".PadRight(21) & BoldOff & "|          |          |          |")
            addline("|TOTAL TAX PAYABLE    |" & TaxPaid & "|" & TaxPaid1 & "|" & TaxPaid2 & "|")
            addline("|TAX CREDIT B/F       |" & CreditBroughtForward & "|" & CreditBroughtForward1 & "|" & CreditBroughtForward2 & "|")
            addline("|CURRENT TAX CREDIT   |" & CreditTotal & "|" & CreditTotal1 & "|" & CreditTotal2 & "|")
            addline("|REDUCTION IN CREDIT  |" & RebateCredit & "|" & RebateCredit1 & "|" & RebateCredit2 & "|")
            addline("|                     +----------+----------+----------+")
            addline("|AVAILABLE TAX CREDIT |" & BoldOff & TotalCredit & "|" & TotalCredit1 & "|" & TotalCredit2 & "|")
            addline("|TDS/ADJUSTMENT u/s 22|" & TaxDeducted & "|" & TaxDeducted1 & "|" & TaxDeducted2 & "|")
            addline("|                     +----------+----------+----------+")
            ' Only the words are emphasised; the six spaces after BoldOff complete the
            ' 21-character label width.
            addline("|" & BoldOn & "NET TAX PAYABLE" & BoldOff & "      |" & NetTaxText & "|" & NetTax1 & "|" & NetTax2 & "|")
            addline("|EXCESS OF TAX CREDIT |" & ExemptSale & "|" & ExemptSale1 & "|" & ExemptSale2 & "|")
            addline("|CREDIT ADJ. FOR CST  |" & CreditCst & "|" & CreditCst1 & "|" & CreditCst2 & "|")
            addline("|TAX CREDIT C/F       |" & CreditForm & "|" & CreditForm1 & "|" & CreditForm2 & "|")
            addline("|INTEREST & PENALTY   |" & Intr & "|" & Intr1 & "|" & Intr2 & "|")
            addline("|AMOUNT PAID          |" & Amount6 & "|" & Amount1 & "|" & Amount2 & "|")
            ' The 22-character label takes the place of the label cell's closing bar, so the value
            ' cells stay aligned with the rows above.
            addline("|OUTSTAND'G/EXCESS PAID" & AmountExempt & "|" & AmountExempt1 & "|" & AmountExempt2 & "|")
            addline("|DATE OF PAYMENT      |" & DateOfPayment & "|" & DateOfPayment1 & "|" & DateOfPayment2 & "|")
            addline("+---------------------+----------+----------+----------+")

        Else
            ' Five-column layout only: the fourth column is padded here because the three-column
            ' layout never prints it.
            bname3 = bname3.PadLeft(CharIndex)
            TurnoverPrice3 = TurnoverPrice3.PadLeft(CharIndex)
            TurnoverQuantity3 = TurnoverQuantity3.PadLeft(CharIndex)
            TurnoverRate3 = TurnoverRate3.PadLeft(CharIndex)
            TurnoverOther3 = TurnoverOther3.PadLeft(CharIndex)
            PaymentOther3 = PaymentOther3.PadLeft(CharIndex)
            PaymentPrice3 = PaymentPrice3.PadLeft(CharIndex)
            PaymentQuantity3 = PaymentQuantity3.PadLeft(CharIndex)
            PaymentRate3 = PaymentRate3.PadLeft(CharIndex)
            PaymentSlot3 = PaymentSlot3.PadLeft(CharIndex)
            _totalText3 = _totalText3.PadLeft(CharIndex)
            CstAmount3 = CstAmount3.PadLeft(CharIndex)
            CapitalAmount3 = CapitalAmount3.PadLeft(CharIndex)
            TaxRebate3 = TaxRebate3.PadLeft(CharIndex)
            TaxUnrebated3 = TaxUnrebated3.PadLeft(CharIndex)
            CreditBroughtForward3 = CreditBroughtForward3.PadLeft(CharIndex)
            CreditTotal3 = CreditTotal3.PadLeft(CharIndex)
            TotalCredit3 = TotalCredit3.PadLeft(CharIndex)
            TaxPaid3 = TaxPaid3.PadLeft(CharIndex)
            NetTax3 = NetTax3.PadLeft(CharIndex)
            ExemptSale3 = ExemptSale3.PadLeft(CharIndex)
            CreditCst3 = CreditCst3.PadLeft(CharIndex)
            CreditForm3 = CreditForm3.PadLeft(CharIndex)
            Amount3 = Amount3.PadLeft(CharIndex)
            DateOfPayment3 = DateOfPayment3.PadLeft(CharIndex)
            arperc13 = arperc13.PadLeft(CharIndex)
            arperc43 = arperc43.PadLeft(CharIndex)
            arperc123 = arperc123.PadLeft(CharIndex)
            arpercoth3 = arpercoth3.PadLeft(CharIndex)
            pperc13 = pperc13.PadLeft(CharIndex)
            pperc43 = pperc43.PadLeft(CharIndex)
            pperc123 = pperc123.PadLeft(CharIndex)
            ppercoth3 = ppercoth3.PadLeft(CharIndex)
            CstSales3 = CstSales3.PadLeft(CharIndex)
            CstTax3 = CstTax3.PadLeft(CharIndex)
            entx3 = entx3.PadLeft(CharIndex)
            ' For the m1 = 2, m2 = 3 block the third column is the running total minus the fourth
            ' column, which holds the 31/03 record, and the fifth is the fourth minus the third.
            ' With a running turnover total of 11000 and a year-end record of 10000, column three
            ' shows 1000 and column five 9000. The running totals used here already include this
            ' call's additions.
            If m1 = 2 And m2 = 3 Then
                bname2 = _totalText - bname3
                TurnoverPrice2 = Val(_totalText1) - Val(TurnoverPrice3)
                TurnoverQuantity2 = Val(_totalText2) - Val(TurnoverQuantity3)
                TurnoverRate2 = Val(_totalText3) - Val(TurnoverRate3)
                TurnoverOther2 = Val(_totalText4) - Val(TurnoverOther3)

                arperc12 = Val(tot23) - Val(arperc13)
                arperc42 = Val(tot24) - Val(arperc43)
                arperc122 = Val(tot25) - Val(arperc123)
                arpercoth2 = Val(tot26) - Val(arpercoth3)

                CstAmount2 = Val(_totalText5) - Val(CstAmount3)
                CstSales2 = Val(tot31) - Val(CstSales3)
                CstTax2 = Val(tot32) - Val(CstTax3)
                PaymentOther2 = Val(_totalText6) - Val(PaymentOther3)
                PaymentPrice2 = Val(_totalText7) - Val(PaymentPrice3)
                PaymentQuantity2 = Val(_totalText8) - Val(PaymentQuantity3)
                PaymentRate2 = Val(_totalText9) - Val(PaymentRate3)
                PaymentSlot2 = Val(_totalText10) - Val(PaymentSlot3)
                pperc12 = Val(tot27) - Val(pperc13)
                pperc42 = Val(tot28) - pperc43
                pperc122 = Val(tot29) - Val(pperc123)
                ppercoth2 = Val(tot30) - Val(ppercoth3)
                CapitalAmount2 = Val(_totalText11) - Val(CapitalAmount3)
                TaxRebate2 = Val(tot12) - Val(TaxRebate3)
                TaxUnrebated2 = Val(tot13) - Val(TaxUnrebated3)

                entx2 = Val(tot33) - Val(entx3)
                TaxPaid2 = Val(tot14) - Val(TaxPaid3)
                Amount2 = Val(tot22) - Val(Amount3)
                RebateCredit2 = Val(tot34) - Val(RebateCredit3)
                TaxDeducted2 = Val(tot35) - Val(TaxDeducted3)
                Intr2 = Val(tot36) - Val(Intr3)
                ' The freshly computed differences are unpadded numbers, so the third column is
                ' padded before it is printed or re-read for the fifth column.
                bname2 = bname2.PadLeft(CharIndex)
                TurnoverPrice2 = TurnoverPrice2.PadLeft(CharIndex)
                TurnoverQuantity2 = TurnoverQuantity2.PadLeft(CharIndex)
                TurnoverRate2 = TurnoverRate2.PadLeft(CharIndex)
                TurnoverOther2 = TurnoverOther2.PadLeft(CharIndex)
                PaymentOther2 = PaymentOther2.PadLeft(CharIndex)
                PaymentPrice2 = PaymentPrice2.PadLeft(CharIndex)
                PaymentQuantity2 = PaymentQuantity2.PadLeft(CharIndex)
                PaymentRate2 = PaymentRate2.PadLeft(CharIndex)
                PaymentSlot2 = PaymentSlot2.PadLeft(CharIndex)
                _totalText2 = _totalText2.PadLeft(CharIndex)
                CstAmount2 = CstAmount2.PadLeft(CharIndex)
                CapitalAmount2 = CapitalAmount2.PadLeft(CharIndex)
                TaxRebate2 = TaxRebate2.PadLeft(CharIndex)
                TaxUnrebated2 = TaxUnrebated2.PadLeft(CharIndex)
                CreditBroughtForward2 = CreditBroughtForward2.PadLeft(CharIndex)
                CreditTotal2 = CreditTotal2.PadLeft(CharIndex)
                TotalCredit2 = TotalCredit2.PadLeft(CharIndex)
                TaxPaid2 = TaxPaid2.PadLeft(CharIndex)
                NetTax2 = NetTax2.PadLeft(CharIndex)
                ExemptSale2 = ExemptSale2.PadLeft(CharIndex)
                CreditCst2 = CreditCst2.PadLeft(CharIndex)
                CreditForm2 = CreditForm2.PadLeft(CharIndex)
                Amount2 = Amount2.PadLeft(CharIndex)
                DateOfPayment2 = DateOfPayment2.PadLeft(CharIndex)
                arperc12 = arperc12.PadLeft(CharIndex)
                arperc42 = arperc42.PadLeft(CharIndex)
                arperc122 = arperc122.PadLeft(CharIndex)
                arpercoth2 = arpercoth2.PadLeft(CharIndex)
                pperc12 = pperc12.PadLeft(CharIndex)
                pperc42 = pperc42.PadLeft(CharIndex)
                pperc122 = pperc122.PadLeft(CharIndex)
                ppercoth2 = ppercoth2.PadLeft(CharIndex)
                CstSales2 = CstSales2.PadLeft(CharIndex)
                CstTax2 = CstTax2.PadLeft(CharIndex)
                entx2 = entx2.PadLeft(CharIndex)

                ' Several tax and credit cells are padded a second time; padding a value that is
                ' already ten characters wide has no effect.
                TaxPaid2 = TaxPaid2.PadLeft(CharIndex)
                CreditBroughtForward2 = CreditBroughtForward2.PadLeft(CharIndex)
                CreditTotal2 = CreditTotal2.PadLeft(CharIndex)
                TotalCredit2 = TotalCredit2.PadLeft(CharIndex)
                NetTax2 = NetTax2.PadLeft(CharIndex)
                ExemptSale2 = ExemptSale2.PadLeft(CharIndex)
                CreditCst2 = CreditCst2.PadLeft(CharIndex)
                CreditForm2 = CreditForm2.PadLeft(CharIndex)
                Amount2 = Amount2.PadLeft(CharIndex)

                RebateCredit2.PadLeft(CharIndex)
                TaxDeducted2.PadLeft(CharIndex)
                Intr2.PadLeft(CharIndex)
                AmountExempt2.PadLeft(CharIndex)
                ' Column five is derived from the padded third and fourth columns; Val skips the
                ' padding, so the subtraction sees the plain numbers.
                bname4 = Val(bname3) - Val(bname2)
                TurnoverPrice4 = Val(TurnoverPrice3) - Val(TurnoverPrice2)
                TurnoverQuantity4 = Val(TurnoverQuantity3) - Val(TurnoverQuantity2)
                TurnoverRate4 = Val(TurnoverRate3) - Val(TurnoverRate2)
                TurnoverOther4 = Val(TurnoverOther3) - Val(TurnoverOther2)

                arperc14 = Val(arperc13) - Val(arperc12)
                arperc44 = Val(arperc43) - Val(arperc42)
                arperc124 = Val(arperc123) - Val(arperc122)
                arpercoth4 = Val(arpercoth3) - Val(arpercoth2)

                CstAmount4 = Val(CstAmount3) - Val(CstAmount2)
                CstSales4 = Val(CstSales3) - Val(CstSales2)
                CstTax4 = Val(CstTax3) - Val(CstTax2)
                PaymentOther4 = Val(PaymentOther3) - Val(PaymentOther2)
                PaymentPrice4 = Val(PaymentPrice3) - Val(PaymentPrice2)
                PaymentQuantity4 = Val(PaymentQuantity3) - Val(PaymentQuantity2)
                PaymentRate4 = Val(PaymentRate3) - Val(PaymentRate2)
                PaymentSlot4 = Val(PaymentSlot3) - Val(PaymentSlot2)
                pperc14 = Val(pperc13) - Val(pperc12)
                pperc44 = Val(pperc43) - Val(pperc42)
                pperc124 = Val(pperc123) - Val(pperc122)
                ppercoth4 = Val(ppercoth3) - Val(ppercoth2)
                CapitalAmount4 = Val(CapitalAmount3) - Val(CapitalAmount2)
                TaxRebate4 = Val(TaxRebate3) - Val(TaxRebate2)
                TaxUnrebated4 = Val(TaxUnrebated3) - Val(TaxUnrebated2)

                entx4 = Val(entx3) - Val(entx2)
                TaxPaid4 = Val(TaxPaid3) - Val(TaxPaid2)
                Amount4 = Val(Amount3) - Val(Amount2)
                RebateCredit4 = Val(RebateCredit3) - Val(RebateCredit2)
                TaxDeducted4 = Val(TaxDeducted3) - Val(TaxDeducted2)
                Intr4 = Val(Intr3) - Val(Intr2)
            End If

            ' For the block covering indices 1–4 the fifth column shows the running totals as
            ' updated above.
            If m1 = 1 And m2 = 4 Then
                bname4 = _totalText : TurnoverPrice4 = _totalText1 : TurnoverQuantity4 = _totalText2 : TurnoverRate4 = _totalText3 : TurnoverOther4 = _totalText4
                arperc14 = tot23 : arperc44 = tot24 : arperc124 = tot25 : arpercoth4 = tot26
                CstAmount4 = _totalText5 : CstSales4 = tot31 : CstTax4 = tot32
                PaymentOther4 = _totalText6 : PaymentPrice4 = _totalText7 : PaymentQuantity4 = _totalText8 : PaymentRate4 = _totalText9 : PaymentSlot4 = _totalText10
                pperc14 = tot27 : pperc44 = tot28 : pperc124 = tot29 : ppercoth4 = tot30
                CapitalAmount4 = _totalText11
                TaxRebate4 = tot12
                TaxUnrebated4 = tot13
                entx4 = tot33
                TaxPaid4 = tot14
                Amount4 = tot22
                RebateCredit4 = tot34
                TaxDeducted4 = tot35
                Intr4 = tot36
            End If

            ' All five columns of these rows are padded again because the derivations above may
            ' have replaced suffix-2 and suffix-4 values with plain numbers.
            RebateCredit = RebateCredit.PadLeft(CharIndex)
            RebateCredit1 = RebateCredit1.PadLeft(CharIndex)
            RebateCredit2 = RebateCredit2.PadLeft(CharIndex)
            RebateCredit3 = RebateCredit3.PadLeft(CharIndex)
            RebateCredit4 = RebateCredit4.PadLeft(CharIndex)
            TaxDeducted = TaxDeducted.PadLeft(CharIndex)
            TaxDeducted1 = TaxDeducted1.PadLeft(CharIndex)
            TaxDeducted2 = TaxDeducted2.PadLeft(CharIndex)
            TaxDeducted3 = TaxDeducted3.PadLeft(CharIndex)
            TaxDeducted4 = TaxDeducted4.PadLeft(CharIndex)
            Intr = Intr.PadLeft(CharIndex)
            Intr1 = Intr1.PadLeft(CharIndex)
            Intr2 = Intr2.PadLeft(CharIndex)
            Intr3 = Intr3.PadLeft(CharIndex)
            Intr4 = Intr4.PadLeft(CharIndex)
            AmountExempt = AmountExempt.PadLeft(CharIndex)
            AmountExempt1 = AmountExempt1.PadLeft(CharIndex)
            AmountExempt2 = AmountExempt2.PadLeft(CharIndex)
            AmountExempt3 = AmountExempt3.PadLeft(CharIndex)
            AmountExempt4 = AmountExempt4.PadLeft(CharIndex)

            ' Fifth-column padding comes last because both the m1 = 2 and m1 = 1 derivations may
            ' have just written these variables.
            bname4 = bname4.PadLeft(CharIndex)
            TurnoverPrice4 = TurnoverPrice4.PadLeft(CharIndex)
            TurnoverQuantity4 = TurnoverQuantity4.PadLeft(CharIndex)
            TurnoverRate4 = TurnoverRate4.PadLeft(CharIndex)
            TurnoverOther4 = TurnoverOther4.PadLeft(CharIndex)
            PaymentOther4 = PaymentOther4.PadLeft(CharIndex)
            PaymentPrice4 = PaymentPrice4.PadLeft(CharIndex)
            PaymentQuantity4 = PaymentQuantity4.PadLeft(CharIndex)
            PaymentRate4 = PaymentRate4.PadLeft(CharIndex)
            PaymentSlot4 = PaymentSlot4.PadLeft(CharIndex)
            _totalText4 = _totalText4.PadLeft(CharIndex)
            CstAmount4 = CstAmount4.PadLeft(CharIndex)
            CapitalAmount4 = CapitalAmount4.PadLeft(CharIndex)
            TaxRebate4 = TaxRebate4.PadLeft(CharIndex)
            TaxUnrebated4 = TaxUnrebated4.PadLeft(CharIndex)
            CreditBroughtForward4 = CreditBroughtForward4.PadLeft(CharIndex)
            CreditTotal4 = CreditTotal4.PadLeft(CharIndex)
            TotalCredit4 = TotalCredit4.PadLeft(CharIndex)
            TaxPaid4 = TaxPaid4.PadLeft(CharIndex)
            NetTax4 = NetTax4.PadLeft(CharIndex)
            ExemptSale4 = ExemptSale4.PadLeft(CharIndex)
            CreditCst4 = CreditCst4.PadLeft(CharIndex)
            CreditForm4 = CreditForm4.PadLeft(CharIndex)
            Amount4 = Amount4.PadLeft(CharIndex)
            DateOfPayment4 = DateOfPayment4.PadLeft(CharIndex)
            arperc14 = arperc14.PadLeft(CharIndex)
            arperc44 = arperc44.PadLeft(CharIndex)
            arperc124 = arperc124.PadLeft(CharIndex)
            arpercoth4 = arpercoth4.PadLeft(CharIndex)
            pperc14 = pperc14.PadLeft(CharIndex)
            pperc44 = pperc44.PadLeft(CharIndex)
            pperc124 = pperc124.PadLeft(CharIndex)
            ppercoth4 = ppercoth4.PadLeft(CharIndex)
            CstSales4 = CstSales4.PadLeft(CharIndex)
            CstTax4 = CstTax4.PadLeft(CharIndex)
            entx4 = entx4.PadLeft(CharIndex)
            TaxPaid4 = TaxPaid4.PadLeft(CharIndex)
            CreditBroughtForward4 = CreditBroughtForward4.PadLeft(CharIndex)
            CreditTotal4 = CreditTotal4.PadLeft(CharIndex)
            TotalCredit4 = TotalCredit4.PadLeft(CharIndex)
            NetTax4 = NetTax4.PadLeft(CharIndex)
            ExemptSale4 = ExemptSale4.PadLeft(CharIndex)
            CreditCst4 = CreditCst4.PadLeft(CharIndex)
            CreditForm4 = CreditForm4.PadLeft(CharIndex)
            Amount4 = Amount4.PadLeft(CharIndex)

            ' Five-column output: each row is a label followed by one ten-character cell per
            ' column, in the order the columns were filled.
            addline("|TOTAL TURNOVER       |" & bname & "|" & bname1 & "|" & bname2 & "|" & bname3 & "|" & bname4 & "|")
            addline("|ADJUSTMENT           |" & TurnoverPrice & "|" & TurnoverPrice1 & "|" & TurnoverPrice2 & "|" & TurnoverPrice3 & "|" & TurnoverPrice4 & "|")
            addline("|                     +----------+----------+----------+----------+----------+")
            addline("|NET TURNOVER         |" & TurnoverQuantity & "|" & TurnoverQuantity1 & "|" & TurnoverQuantity2 & "|" & TurnoverQuantity3 & "|" & TurnoverQuantity4 & "|")
            addline("|DEDUCTION            |" & TurnoverRate & "|" & TurnoverRate1 & "|" & TurnoverRate2 & "|" & TurnoverRate3 & "|" & TurnoverRate4 & "|")
            addline("|TAXABLE TURNOVER     |" & TurnoverExtra & "|" & TurnoverOther1 & "|" & TurnoverOther2 & "|" & TurnoverOther3 & "|" & TurnoverOther4 & "|")
            addline("|   % Wise Details    |" & SalesInExempt & "|" & SalesInExempt1 & "|" & SalesInExempt2 & "|" & SalesInExempt3 & "|" & SalesInExempt4 & "|")
            addline("|      1 %            |" & arperc1 & "|" & arperc11 & "|" & arperc12 & "|" & arperc13 & "|" & arperc14 & "|")
            addline("|      4 %            |" & arperc4 & "|" & arperc41 & "|" & arperc42 & "|" & arperc43 & "|" & arperc44 & "|")
            addline("|      12.5 %         |" & arperc125 & "|" & arperc121 & "|" & arperc122 & "|" & arperc123 & "|" & arperc124 & "|")
            addline("|      Other %        |" & arpercoth & "|" & arpercoth1 & "|" & arpercoth2 & "|" & arpercoth3 & "|" & arpercoth4 & "|")
            addline("|---------------------+----------+----------+----------+----------+----------+")
            addline("|" & BoldOn & "CST TURNOVER         " & BoldOff & "|" & CstAmount & "|" & CstAmount1 & "|" & CstAmount2 & "|" & CstAmount3 & "|" & CstAmount4 & "|")
            addline("|    CST AGAINST C/D  |" & CstSales & "|" & CstSales1 & "|" & CstSales2 & "|" & CstSales3 & "|" & CstSales4 & "|")
            addline("|    CST OTHER   C/D  |" & CstTax & "|" & CstTax1 & "|" & CstTax2 & "|" & CstTax3 & "|" & CstTax4 & "|")
            addline("|---------------------+----------+----------+----------+----------+----------+")
            ' The PURCHASE heading row carries five empty ten-space cells to keep the border grid
            ' intact.
            addline("|" & BoldOn & "PURCHASE".PadRight(21) & BoldOff & "|          |          |          |          |          |")
            addline("|TOTAL TURNOVER       |" & PaymentOther & "|" & PaymentOther1 & "|" & PaymentOther2 & "|" & PaymentOther3 & "|" & PaymentOther4 & "|")
            addline("|ADJUSTMENT           |" & PaymentPrice & "|" & PaymentPrice1 & "|" & PaymentPrice2 & "|" & PaymentPrice3 & "|" & PaymentPrice4 & "|")
            addline("|                     |----------+----------+----------+----------+----------+")
            addline("|NET TURNOVER         |" & PaymentQuantity & "|" & PaymentQuantity1 & "|" & PaymentQuantity2 & "|" & PaymentQuantity3 & "|" & PaymentQuantity4 & "|")
            addline("|DEDUCTION            |" & PaymentRate & "|" & PaymentRate1 & "|" & PaymentRate2 & "|" & PaymentRate3 & "|" & PaymentRate4 & "|")
            addline("|TAXABLE TURNOVER     |" & PaymentSlot & "|" & PaymentSlot1 & "|" & PaymentSlot2 & "|" & PaymentSlot3 & "|" & PaymentSlot4 & "|")
            addline("|   % Wise Details    |" & PurchaseInExempt & "|" & PurchaseInExempt1 & "|" & PurchaseInExempt2 & "|" & PurchaseInExempt3 & "|" & PurchaseInExempt4 & "|")
            addline("|      1 %            |" & pperc1 & "|" & pperc11 & "|" & pperc12 & "|" & pperc13 & "|" & pperc14 & "|")
            addline("|      4 %            |" & pperc4 & "|" & pperc41 & "|" & pperc42 & "|" & pperc43 & "|" & pperc44 & "|")
            addline("|      12.5 %         |" & pperc125 & "|" & pperc121 & "|" & pperc122 & "|" & pperc123 & "|" & pperc124 & "|")
            addline("|      Other %        |" & ppercoth & "|" & ppercoth1 & "|" & ppercoth2 & "|" & ppercoth3 & "|" & ppercoth4 & "|")
            addline("|                     +----------+----------+----------+----------+----------+")
            addline("|Capital goods        |" & cap & "|" & CapitalAmount1 & "|" & CapitalAmount2 & "|" & CapitalAmount3 & "|" & CapitalAmount4 & "|")
            addline("|Taxable goods - RD   |" & TaxRebate & "|" & TaxRebate1 & "|" & TaxRebate2 & "|" & TaxRebate3 & "|" & TaxRebate4 & "|")
            addline("|Taxable goods - URD  |" & TaxUnrebated & "|" & TaxUnrebated1 & "|" & TaxUnrebated2 & "|" & TaxUnrebated3 & "|" & TaxUnrebated4 & "|")
            addline("|---------------------+----------+----------+----------+----------+----------+")
            addline("|" & BoldOn & "ENTRY TAX TURONVER   " & BoldOff & "|" & entx & "|" & entx1 & "|" & entx2 & "|" & entx3 & "|" & entx4 & "|")
            addline("|---------------------+----------+----------+----------+----------+----------+")
            ' The TAX PAYABLE heading is padded to the 21-character label width so its bars line
            ' up with the value rows beneath it.
            addline("|" & BoldOn & "TAX PAYABLE".PadRight(21) & BoldOff & "|          |          |          |          |          |")
            addline("|TOTAL TAX PAYABLE    |" & TaxPaid & "|" & TaxPaid1 & "|" & TaxPaid2 & "|" & TaxPaid3 & "|" & TaxPaid4 & "|")
            addline("|TAX CREDIT B/F       |" & CreditBroughtForward & "|" & CreditBroughtForward1 & "|" & CreditBroughtForward2 & "|" & CreditBroughtForward3 & "|" & CreditBroughtForward4 & "|")
            addline("|CURRENT TAX CREDIT   |" & CreditTotal & "|" & CreditTotal1 & "|" & CreditTotal2 & "|" & CreditTotal3 & "|" & CreditTotal4 & "|")
            addline("|REDUCTION IN CREDIT  |" & RebateCredit & "|" & RebateCredit1 & "|" & RebateCredit2 & "|" & RebateCredit3 & "|" & RebateCredit4 & "|")
            addline("|                     +----------+----------+----------+----------+----------+")
            addline("|AVAILABLE TAX CREDIT |" & BoldOff & TotalCredit & "|" & TotalCredit1 & "|" & TotalCredit2 & "|" & TotalCredit3 & "|" & TotalCredit4 & "|")
            addline("|TDS/ADJUSTMENT U/S 22|" & TaxDeducted & "|" & TaxDeducted1 & "|" & TaxDeducted2 & "|" & TaxDeducted3 & "|" & TaxDeducted4 & "|")
            addline("|                     +----------+----------+----------+----------+----------+")
            addline("|" & BoldOn & "NET TAX PAYABLE" & BoldOff & "      |" & NetTaxText & "|" & NetTax1 & "|" & NetTax2 & "|" & NetTax3 & "|" & NetTax4 & "|")
            addline("|EXCESS OF TAX CREDIT |" & ExemptSale & "|" & ExemptSale1 & "|" & ExemptSale2 & "|" & ExemptSale3 & "|" & ExemptSale4 & "|")
            addline("|CREDIT ADJ. FOR CST  |" & CreditCst & "|" & CreditCst1 & "|" & CreditCst2 & "|" & CreditCst3 & "|" & CreditCst4 & "|")
            addline("|TAX CREDIT C/F       |" & CreditForm & "|" & CreditForm1 & "|" & CreditForm2 & "|" & CreditForm3 & "|" & CreditForm4 & "|")
            addline("|INTEREST & PENALTY   |" & Intr & "|" & Intr1 & "|" & Intr2 & "|" & Intr3 & "|" & Intr4 & "|")
            addline("|AMOUNT PAID          |" & Amount6 & "|" & Amount1 & "|" & Amount2 & "|" & Amount3 & "|" & Amount4 & "|")
            addline("|OUTSTAND'G/EXCESS PAID" & AmountExempt & "|" & AmountExempt1 & "|" & AmountExempt2 & "|" & AmountExempt3 & "|" & AmountExempt4 & "|")
            addline("|DATE OF PAYMENT      |" & DateOfPayment & "|" & DateOfPayment1 & "|" & DateOfPayment2 & "|" & DateOfPayment3 & "|" & DateOfPayment4 & "|")
            ' The closing border puts a plus sign under each cell's separating bar.
            addline("+---------------------+----------+----------+----------+----------+----------+")
        End If

    End Sub
End Class
