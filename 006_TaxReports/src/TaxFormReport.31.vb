' Builds the SALES section of the report as fixed-width printer lines, one month at a time, from
' six bound data sources, and fills six shared column slots before each call to totcal(). The
' first pass covers months 04 to 09. For a Quarterly return it covers 04 to 07, then 10, then 01
' of the following year, and it ends with totcal() and putpagebreak(). A yearly return then runs a
' second pass for October to March, with its own caption row, rule line and a second totcal().
' Each month is located by a "01/MM/year" key on the fromdat column of every binding source, and
' the position found is used as the row index into the matching dataset's first table. Cells (0,0)
' to (0,11) of GradeGrid act as month selections that decide whether each half is produced at all.
Partial Public Class TaxFormReport

   ''' <summary>
   ''' Runs both half-year passes in a single call, and the order is fixed. It prints the heading,
   ''' blanks the state, fills slots 0 to 5, calls totcal() and breaks the page. A yearly return
   ''' then blanks again, prints captions and a rule, refills the same six slots and calls totcal()
   ''' again. Because both passes write the same slot fields, anything totcal() needs from the first
   ''' half must be consumed before the second pass overwrites it.
   ''' </summary>
   Sub subret201()
        ' With this in force, a statement that raises an error is skipped and execution continues
        ' with the next line. For example, a DBNull value converted to String, or a missing
        ' column, leaves the target field holding its previous content, and the PadLeft that
        ' follows pads that old content instead.
        On Error Resume Next
        ' Printed once per call, ahead of both halves; DoubleWidthOn and DoubleWidthOff wrap only
        ' the heading text, so the rest of the line stream is unaffected.
        addline(DoubleWidthOn + "SALES" + DoubleWidthOff)
        ' Called before any slot is written. A month that is not found in a source is never
        ' assigned in the loop, so its columns keep whatever state varblank() leaves behind.
        varblank()
        ' Row positions returned by BindingSource.Find, one per source; -1 means that source has
        ' no row for the month. They are not reset between iterations, so when a source is empty
        ' and its lookup is skipped, its index keeps the previous month's value (0 on the very
        ' first month).
        Dim z1, z3, z4, z5, z7, z8 As Integer
        ' fr holds the two-digit month text and fr3 the year text; together they form the lookup
        ' key for every source in the current iteration.
        Dim fr, fr3 As String
        ' Width that every slot value is right-aligned to. It is 15 for a yearly return and is
        ' lowered to 10 inside the loop for Quarterly. PadLeft never truncates: "1250.50" (7
        ' characters) at width 15 becomes eight spaces plus the value, but an 18-character value
        ' stays 18 characters and widens its column.
        _charIndex = 15
        ' _rowIndex is both the month number used in the key and the slot selector for the Select
        ' Case below: 4 fills slot 0, 5 slot 1, and so on up to 9, which fills slot 5.
        _rowIndex = 4
        ' Exactly six iterations, one per slot, whatever the return type.
        While (_rowIndex <= 9)
            ' The Integer is converted implicitly to text, so 4 becomes "4" here and is only
            ' padded to "04" after the quarterly remapping.
            fr = _rowIndex
            ' Every month starts from the financial year text; only the January lookup in the
            ' quarterly remap moves to the following year.
            fr3 = FinancialYear
            ' Read again on each iteration from the first row of table 0. Only the exact text
            ' "Quarterly" switches to the quarterly mapping; any other value, including an empty
            ' one, follows the yearly layout.
            If _dataSet.Tables(0).Rows(0)("type") = "Quarterly" Then
                ' Narrower columns for the quarterly layout. The value is set before any PadLeft
                ' runs in this iteration, so even slot 0 is padded to 10.
                _charIndex = 10
                ' Quarterly remap: slots 0 to 3 keep months 04 to 07, _rowIndex 8 (slot 4) is
                ' keyed on month 10, and _rowIndex 9 (slot 5) on month 01 of the next year.
                If _rowIndex = 8 Then
                    fr = "10"
                ElseIf _rowIndex = 9 Then
                    fr = "01"
                    ' Val reads the leading number of FinancialYear and adds 1. The Double result
                    ' is turned back into text on assignment, and a whole number prints without
                    ' decimals, so a year text N becomes N+1 in the key.
                    fr3 = Val(FinancialYear) + 1
                End If
            End If
            ' Pads single-digit months to two characters ("4" becomes "04", "9" becomes "09") and
            ' leaves the already two-character "10" and "01" unchanged. This keeps the key in the
            ' fixed "01/MM/year" shape, e.g. "01/04/" followed by the year text for April.
            fr = fr.PadLeft(2, "0")
            ' Each lookup is guarded by Count > 0. MoveFirst resets the current position, and Find
            ' returns the list index of the first item whose fromdat matches the key string, or -1
            ' when none does.
            If _assessesBindingSource.Count > 0 Then
                _assessesBindingSource.MoveFirst()
                ' This index is later used directly in Rows(z1) of _assessesDataSet's first table.
                ' It therefore addresses the intended row only while the binding source lists that
                ' table's rows in their stored order, with no sort or filter applied.
                z1 = _assessesBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            ' Source for the cost column; its row supplies tot6 and tot7.
            If _assessBindingSource.Count > 0 Then
                _assessBindingSource.MoveFirst()
                z3 = _assessBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            ' Source whose row supplies capgood, taxgood1 and taxgood2.
            If _ownerBinding.Count > 0 Then
                _ownerBinding.MoveFirst()
                z4 = _ownerBinding.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            ' Source whose row supplies c1, c2 and c3.
            If _bankBindingSource.Count > 0 Then
                _bankBindingSource.MoveFirst()
                z5 = _bankBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            ' Source whose row supplies val1 and val4 to val7.
            If _accountBindingSource.Count > 0 Then
                _accountBindingSource.MoveFirst()
                z7 = _accountBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            ' Source whose row supplies val24 and dateofpay.
            If _bindingSource6.Count > 0 Then
                _bindingSource6.MoveFirst()
                z8 = _bindingSource6.Find("fromdat", "01/" & fr & "/" & fr3)
            End If

            ' Month selection is applied only to yearly returns; a Quarterly return always fills
            ' all six slots and never takes the jump below.
            If _dataSet.Tables(0).Rows(0)("type") <> "Quarterly" Then
                ' Cells (0,0) to (0,11) hold one flag per month, first half in 0 to 5 and second
                ' half in 6 to 11. If no cell is True, the empty branch lets every month print.
                ' Comparing with "<> True" treats an empty (Nothing) cell the same as an unticked
                ' one.
                If (GradeGrid(0, 0).Value <> True And GradeGrid(0, 1).Value <> True And GradeGrid(0, 2).Value <> True And GradeGrid(0, 3).Value <> True And GradeGrid(0, 4).Value <> True And GradeGrid(0, 5).Value <> True And GradeGrid(0, 6).Value <> True And GradeGrid(0, 7).Value <> True And GradeGrid(0, 8).Value <> True And GradeGrid(0, 9).Value <> True And GradeGrid(0, 10).Value <> True And GradeGrid(0, 11).Value <> True) Then
                ElseIf (GradeGrid(0, 0).Value <> True And GradeGrid(0, 1).Value <> True And GradeGrid(0, 2).Value <> True And GradeGrid(0, 3).Value <> True And GradeGrid(0, 4).Value <> True And GradeGrid(0, 5).Value <> True) Then
                    ' Taken when some month is selected but none of cells 0 to 5. For example,
                    ' with only cell 8 True the first test fails, the ElseIf succeeds, and control
                    ' skips the whole first pass, its totcal() and its page break. Because the
                    ' test runs on the first iteration, no first-half slot has been written yet.
                    GoTo l1
                End If
            End If
            ' Dispatches on _rowIndex. Cases 4 to 9 write the unsuffixed field set, then the sets
            ' ending in 1, 2, 3, 4 and 5. Inside each case, a source's block runs only when its
            ' index is not -1, so a month missing from one source still fills the columns fed by
            ' the others.
            Select Case _rowIndex
                ' Slot 0, which is April in both layouts. Its cost, capital and amount values go
                ' into CstNumber, cap and AmountText; the other slots use the suffixed names.
                Case 4
                    If z1 <> -1 Then
                        ' Each column value is converted to String on assignment and then
                        ' right-aligned to _charIndex. The assesses row feeds s1, s11, s10, s9 and
                        ' s12, in that order, into the name, price, quantity, rate and output
                        ' texts.
                        bname = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname = bname.PadLeft(_charIndex)
                        _taxPriceText = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText = _taxPriceText.PadLeft(_charIndex)
                        _taxQuantityText = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText = _taxQuantityText.PadLeft(_charIndex)
                        _taxRateText = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText = _taxRateText.PadLeft(_charIndex)
                        _taxOutputText = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText = _taxOutputText.PadLeft(_charIndex)

                        ' The p-columns of the same row fill the payment fields in the same column
                        ' order as the s-columns above (1, 11, 10, 9, 12).
                        _paymentOut = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut = _paymentOut.PadLeft(_charIndex)
                        _paymentPrice = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice = _paymentPrice.PadLeft(_charIndex)
                        _paymentQuantity = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity = _paymentQuantity.PadLeft(_charIndex)
                        _paymentRate = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate = _paymentRate.PadLeft(_charIndex)
                        _pageSpace = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace = _pageSpace.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' The + between the two column values is resolved at run time from their
                        ' types. With numeric columns it adds, so 100 and 50 give 150, stored as
                        ' "150" and padded to "            150" at width 15. The sum is text only
                        ' after assignment.
                        CstNumber = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        CstNumber = CstNumber.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        ' The owner row's three columns are copied without arithmetic, each padded
                        ' to the current width.
                        cap = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        cap = cap.PadLeft(_charIndex)
                        _taxReadText = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText = _taxReadText.PadLeft(_charIndex)
                        _taxUnreadText = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText = _taxUnreadText.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        ' The bank row's c1 to c3 fill the three credit fields. c2 is converted to
                        ' text by the same implicit conversion as the others.
                        _creditBillForm = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillForm = _creditBillForm.PadLeft(_charIndex)
                        _creditDate = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDate = _creditDate.PadLeft(_charIndex)
                        _totalCredit = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCredit = _totalCredit.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        ' Only val1 and val4 to val7 are read from the account row, five fields in
                        ' all; val2 and val3 are not used in this method.
                        _taxPaidText = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText = _taxPaidText.PadLeft(_charIndex)
                        _netTaxText = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText = _netTaxText.PadLeft(_charIndex)
                        _exciseText = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText = _exciseText.PadLeft(_charIndex)
                        _creditCostText = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText = _creditCostText.PadLeft(_charIndex)
                        _creditCForm = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCForm = _creditCForm.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        ' The _dataSet6 row gives the amount (val24) and the payment date
                        ' (dateofpay). A row without a date value fails the String conversion and
                        ' is skipped under Resume Next.
                        AmountText = _dataSet6.Tables(0).Rows(z8)("val24")
                        AmountText = AmountText.PadLeft(_charIndex)
                        _datePaidText = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText = _datePaidText.PadLeft(_charIndex)
                    End If


                ' Slot 1, which is May in both layouts. It uses the same column mapping as slot 0,
                ' but the cost goes to _costText1, capital to _capitalAmount1 and the amount to
                ' Rate1Amount.
                Case 5

                    If z1 <> -1 Then
                        bname1 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname1 = bname1.PadLeft(_charIndex)
                        _taxPriceText1 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText1 = _taxPriceText1.PadLeft(_charIndex)
                        _taxQuantityText1 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText1 = _taxQuantityText1.PadLeft(_charIndex)
                        _taxRateText1 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText1 = _taxRateText1.PadLeft(_charIndex)
                        _taxOutputText1 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText1 = _taxOutputText1.PadLeft(_charIndex)

                        _paymentOut1 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut1 = _paymentOut1.PadLeft(_charIndex)
                        _paymentPrice1 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice1 = _paymentPrice1.PadLeft(_charIndex)
                        _paymentQuantity1 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity1 = _paymentQuantity1.PadLeft(_charIndex)
                        _paymentRate1 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate1 = _paymentRate1.PadLeft(_charIndex)
                        _pageSpace1 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace1 = _pageSpace1.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' Same tot6 + tot7 combination as slot 0, kept in _costText1 for the
                        ' second column.
                        _costText1 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText1 = _costText1.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount1 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount1 = _capitalAmount1.PadLeft(_charIndex)
                        _taxReadText1 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText1 = _taxReadText1.PadLeft(_charIndex)
                        _taxUnreadText1 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText1 = _taxUnreadText1.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot1 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot1 = _creditBillFormSlot1.PadLeft(_charIndex)
                        _creditDateSlot1 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot1 = _creditDateSlot1.PadLeft(_charIndex)
                        _totalCreditSlot1 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot1 = _totalCreditSlot1.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText1 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText1 = _taxPaidText1.PadLeft(_charIndex)
                        _netTaxText1 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText1 = _netTaxText1.PadLeft(_charIndex)
                        _exciseText1 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText1 = _exciseText1.PadLeft(_charIndex)
                        _creditCostText1 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText1 = _creditCostText1.PadLeft(_charIndex)
                        _creditCFormSlot1 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot1 = _creditCFormSlot1.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        ' The slot 1 amount is stored in Rate1Amount, not in an _amountSlot1
                        ' field; the date still goes to the suffixed _datePaidText1.
                        Rate1Amount = _dataSet6.Tables(0).Rows(z8)("val24")
                        Rate1Amount = Rate1Amount.PadLeft(_charIndex)
                        _datePaidText1 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText1 = _datePaidText1.PadLeft(_charIndex)
                    End If

                ' Slot 2, which is June in both layouts; every field carries the suffix 2,
                ' including _amountSlot2.
                Case 6

                    If z1 <> -1 Then
                        bname2 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname2 = bname2.PadLeft(_charIndex)
                        _taxPriceText2 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText2 = _taxPriceText2.PadLeft(_charIndex)
                        _taxQuantityText2 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText2 = _taxQuantityText2.PadLeft(_charIndex)
                        _taxRateText2 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText2 = _taxRateText2.PadLeft(_charIndex)
                        _taxOutputText2 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText2 = _taxOutputText2.PadLeft(_charIndex)

                        _paymentOut2 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut2 = _paymentOut2.PadLeft(_charIndex)
                        _paymentPrice2 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice2 = _paymentPrice2.PadLeft(_charIndex)
                        _paymentQuantity2 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity2 = _paymentQuantity2.PadLeft(_charIndex)
                        _paymentRate2 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate2 = _paymentRate2.PadLeft(_charIndex)
                        _pageSpace2 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace2 = _pageSpace2.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' Cost for slot 2; tot6 and tot7 come from the row that the tot source
                        ' matched for this month, which may differ in position from z1.
                        _costText2 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText2 = _costText2.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount2 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount2 = _capitalAmount2.PadLeft(_charIndex)
                        _taxReadText2 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText2 = _taxReadText2.PadLeft(_charIndex)
                        _taxUnreadText2 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText2 = _taxUnreadText2.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot2 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot2 = _creditBillFormSlot2.PadLeft(_charIndex)
                        _creditDateSlot2 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot2 = _creditDateSlot2.PadLeft(_charIndex)
                        _totalCreditSlot2 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot2 = _totalCreditSlot2.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText2 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText2 = _taxPaidText2.PadLeft(_charIndex)
                        _netTaxText2 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText2 = _netTaxText2.PadLeft(_charIndex)
                        _exciseText2 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText2 = _exciseText2.PadLeft(_charIndex)
                        _creditCostText2 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText2 = _creditCostText2.PadLeft(_charIndex)
                        _creditCFormSlot2 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot2 = _creditCFormSlot2.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        _amountSlot2 = _dataSet6.Tables(0).Rows(z8)("val24")
                        _amountSlot2 = _amountSlot2.PadLeft(_charIndex)
                        _datePaidText2 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText2 = _datePaidText2.PadLeft(_charIndex)
                    End If

                ' Slot 3, which is July in both layouts and the last slot whose month is the same
                ' for yearly and Quarterly returns.
                Case 7

                    If z1 <> -1 Then
                        bname3 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname3 = bname3.PadLeft(_charIndex)
                        _taxPriceText3 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText3 = _taxPriceText3.PadLeft(_charIndex)
                        _taxQuantityText3 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText3 = _taxQuantityText3.PadLeft(_charIndex)
                        _taxRateText3 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText3 = _taxRateText3.PadLeft(_charIndex)
                        _taxOutputText3 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText3 = _taxOutputText3.PadLeft(_charIndex)

                        _paymentOut3 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut3 = _paymentOut3.PadLeft(_charIndex)
                        _paymentPrice3 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice3 = _paymentPrice3.PadLeft(_charIndex)
                        _paymentQuantity3 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity3 = _paymentQuantity3.PadLeft(_charIndex)
                        _paymentRate3 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate3 = _paymentRate3.PadLeft(_charIndex)
                        _pageSpace3 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace3 = _pageSpace3.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' The slot 3 cost follows the same late-bound + as the other slots.
                        _costText3 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText3 = _costText3.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount3 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount3 = _capitalAmount3.PadLeft(_charIndex)
                        _taxReadText3 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText3 = _taxReadText3.PadLeft(_charIndex)
                        _taxUnreadText3 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText3 = _taxUnreadText3.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot3 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot3 = _creditBillFormSlot3.PadLeft(_charIndex)
                        _creditDateSlot3 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot3 = _creditDateSlot3.PadLeft(_charIndex)
                        _totalCreditSlot3 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot3 = _totalCreditSlot3.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText3 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText3 = _taxPaidText3.PadLeft(_charIndex)
                        _netTaxText3 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText3 = _netTaxText3.PadLeft(_charIndex)
                        _exciseText3 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText3 = _exciseText3.PadLeft(_charIndex)
                        _creditCostText3 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText3 = _creditCostText3.PadLeft(_charIndex)
                        _creditCFormSlot3 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot3 = _creditCFormSlot3.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        _amountSlot3 = _dataSet6.Tables(0).Rows(z8)("val24")
                        _amountSlot3 = _amountSlot3.PadLeft(_charIndex)
                        _datePaidText3 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText3 = _datePaidText3.PadLeft(_charIndex)
                    End If

                ' Slot 4 is August for a yearly return but October for Quarterly, because the key
                ' was remapped before the lookups. The amount goes to Rate4Amount.
                Case 8

                    If z1 <> -1 Then
                        bname4 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname4 = bname4.PadLeft(_charIndex)
                        _taxPriceText4 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText4 = _taxPriceText4.PadLeft(_charIndex)
                        _taxQuantityText4 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText4 = _taxQuantityText4.PadLeft(_charIndex)
                        _taxRateText4 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText4 = _taxRateText4.PadLeft(_charIndex)
                        _taxOutputText4 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText4 = _taxOutputText4.PadLeft(_charIndex)

                        _paymentOut4 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut4 = _paymentOut4.PadLeft(_charIndex)
                        _paymentPrice4 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice4 = _paymentPrice4.PadLeft(_charIndex)
                        _paymentQuantity4 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity4 = _paymentQuantity4.PadLeft(_charIndex)
                        _paymentRate4 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate4 = _paymentRate4.PadLeft(_charIndex)
                        _pageSpace4 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace4 = _pageSpace4.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' For Quarterly this is October's cost, since z3 was found with the
                        ' remapped key.
                        _costText4 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText4 = _costText4.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount4 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount4 = _capitalAmount4.PadLeft(_charIndex)
                        _taxReadText4 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText4 = _taxReadText4.PadLeft(_charIndex)
                        _taxUnreadText4 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText4 = _taxUnreadText4.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot4 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot4 = _creditBillFormSlot4.PadLeft(_charIndex)
                        _creditDateSlot4 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot4 = _creditDateSlot4.PadLeft(_charIndex)
                        _totalCreditSlot4 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot4 = _totalCreditSlot4.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText4 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText4 = _taxPaidText4.PadLeft(_charIndex)
                        _netTaxText4 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText4 = _netTaxText4.PadLeft(_charIndex)
                        _exciseText4 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText4 = _exciseText4.PadLeft(_charIndex)
                        _creditCostText4 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText4 = _creditCostText4.PadLeft(_charIndex)
                        _creditCFormSlot4 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot4 = _creditCFormSlot4.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        ' Slot 4's amount is kept in Rate4Amount, the second slot besides slot 1
                        ' that uses a Rate-named field.
                        Rate4Amount = _dataSet6.Tables(0).Rows(z8)("val24")
                        Rate4Amount = Rate4Amount.PadLeft(_charIndex)
                        _datePaidText4 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText4 = _datePaidText4.PadLeft(_charIndex)
                    End If

                ' Slot 5 is September for a yearly return and January of the following year for
                ' Quarterly.
                Case 9

                    If z1 <> -1 Then
                        bname5 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname5 = bname5.PadLeft(_charIndex)
                        _taxPriceText5 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText5 = _taxPriceText5.PadLeft(_charIndex)
                        _taxQuantityText5 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText5 = _taxQuantityText5.PadLeft(_charIndex)
                        _taxRateText5 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText5 = _taxRateText5.PadLeft(_charIndex)
                        _taxOutputText5 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText5 = _taxOutputText5.PadLeft(_charIndex)

                        _paymentOut5 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut5 = _paymentOut5.PadLeft(_charIndex)
                        _paymentPrice5 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice5 = _paymentPrice5.PadLeft(_charIndex)
                        _paymentQuantity5 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity5 = _paymentQuantity5.PadLeft(_charIndex)
                        _paymentRate5 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate5 = _paymentRate5.PadLeft(_charIndex)
                        _pageSpace5 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace5 = _pageSpace5.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' Cost for the last slot of the first pass.
                        _costText5 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText5 = _costText5.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount5 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount5 = _capitalAmount5.PadLeft(_charIndex)
                        _taxReadText5 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText5 = _taxReadText5.PadLeft(_charIndex)
                        _taxUnreadText5 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText5 = _taxUnreadText5.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot5 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot5 = _creditBillFormSlot5.PadLeft(_charIndex)
                        _creditDateSlot5 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot5 = _creditDateSlot5.PadLeft(_charIndex)
                        _totalCreditSlot5 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot5 = _totalCreditSlot5.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText5 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText5 = _taxPaidText5.PadLeft(_charIndex)
                        _netTaxText5 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText5 = _netTaxText5.PadLeft(_charIndex)
                        _exciseText5 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText5 = _exciseText5.PadLeft(_charIndex)
                        _creditCostText5 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText5 = _creditCostText5.PadLeft(_charIndex)
                        _creditCFormSlot5 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot5 = _creditCFormSlot5.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        _amountSlot5 = _dataSet6.Tables(0).Rows(z8)("val24")
                        _amountSlot5 = _amountSlot5.PadLeft(_charIndex)
                        _datePaidText5 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText5 = _datePaidText5.PadLeft(_charIndex)
                    End If

            End Select
            ' Moves to the next slot. The loop stops once _rowIndex passes 9, after all six slots
            ' have been attempted.
            _rowIndex = _rowIndex + 1
        End While
        ' Called only after all six first-half slots have been written; any slot whose month was
        ' not found keeps the varblank() state.
        totcal()
        ' Ends the first-half page. This runs for both return types, before the Quarterly exit.
        putpagebreak()
        ' A Quarterly return ends after this single page, since its six slots already included
        ' October and January.
        If _dataSet.Tables(0).Rows(0)("type") = "Quarterly" Then Exit Sub
        ' Same no-selection test as inside the loop: if no month cell is True, the second half is
        ' produced unconditionally.
        If (GradeGrid(0, 0).Value <> True And GradeGrid(0, 1).Value <> True And GradeGrid(0, 2).Value <> True And GradeGrid(0, 3).Value <> True And GradeGrid(0, 4).Value <> True And GradeGrid(0, 5).Value <> True And GradeGrid(0, 6).Value <> True And GradeGrid(0, 7).Value <> True And GradeGrid(0, 8).Value <> True And GradeGrid(0, 9).Value <> True And GradeGrid(0, 10).Value <> True And GradeGrid(0, 11).Value <> True) Then
        ElseIf (GradeGrid(0, 6).Value <> True And GradeGrid(0, 7).Value <> True And GradeGrid(0, 8).Value <> True And GradeGrid(0, 9).Value <> True And GradeGrid(0, 10).Value <> True And GradeGrid(0, 11).Value <> True) Then
            ' Leaves when months are selected but none of cells 6 to 11. For example, with only
            ' cell 2 True the first half is printed above and the October to March page is
            ' skipped.
            Exit Sub
        End If
' Reached either by falling through after the yearly first half or by the jump when only
' second-half months are selected. In both cases the return is not Quarterly, so _charIndex is
' still 15.
l1:
        ' Blanks the shared state again before the same six slots are reused for October to March,
        ' so values left from April to September do not carry into months with no row.
        varblank()
        ' In this method flag is set to 1 only on this path, before the second-half captions are
        ' built.
        flag = 1
        ' Each caption is exactly 15 characters: 8 spaces plus "OCTOBER", 7 plus "NOVEMBER", 7
        ' plus "DECEMBER", 8 plus "JANUARY", 7 plus "FEBRUARY" and 10 plus "MARCH". This matches
        ' the width of 15 used to pad the values under them.
        _column1Caption = "        " + "OCTOBER"
        WordsLine2 = "       " + "NOVEMBER"
        WordsLine3 = "       " + "DECEMBER"
        WordsLine4 = "        " + "JANUARY"
        _column5Caption = "       " + "FEBRUARY"
        _column6Caption = "          " + "MARCH"
        ' With no selection, all six captions stay. Otherwise each month whose cell is not True
        ' loses its caption; cells 6 to 11 map in order to October to March, so the cell index is
        ' the slot number plus 6.
        If (GradeGrid(0, 0).Value <> True And GradeGrid(0, 1).Value <> True And GradeGrid(0, 2).Value <> True And GradeGrid(0, 3).Value <> True And GradeGrid(0, 4).Value <> True And GradeGrid(0, 5).Value <> True And GradeGrid(0, 6).Value <> True And GradeGrid(0, 7).Value <> True And GradeGrid(0, 8).Value <> True And GradeGrid(0, 9).Value <> True And GradeGrid(0, 10).Value <> True And GradeGrid(0, 11).Value <> True) Then
        Else
            ' For example, with only cells 7 and 9 True, the October, December, February and March
            ' captions are emptied and the header shows NOVEMBER and JANUARY. Only the captions
            ' are cleared; the loop below still fills all six slots.
            If GradeGrid(0, 6).Value <> True Then _column1Caption = ""
            If GradeGrid(0, 7).Value <> True Then WordsLine2 = ""
            If GradeGrid(0, 8).Value <> True Then WordsLine3 = ""
            If GradeGrid(0, 9).Value <> True Then WordsLine4 = ""
            If GradeGrid(0, 10).Value <> True Then _column5Caption = ""
            If GradeGrid(0, 11).Value <> True Then _column6Caption = ""
        End If
        ' The header has 28 spaces of indent before CondenceOn, then the six captions joined with
        ' no separator, then a 15-character TOTAL caption (10 spaces plus "TOTAL"). An emptied
        ' caption removes its 15 characters, so the following captions move left by that amount.
        addline("                            " + CondenceOn + _column1Caption + WordsLine2 + WordsLine3 + WordsLine4 + _column5Caption + _column6Caption + "          TOTAL" + CondenceOff)
        ' PadRight on a one-character string extends it to a rule of 133 dashes under the caption
        ' row.
        addline("-".PadRight(133, "-"))
        ' Second pass: _rowIndex 10 to 15 stands for October to March, mapped onto slots 0 to 5
        ' through the month text.
        _rowIndex = 10
        While (_rowIndex <= 15)

            ' 10, 11 and 12 become "10", "11" and "12" and are already two characters, so this
            ' pass needs no PadLeft.
            fr = _rowIndex
            fr3 = FinancialYear
            ' 13 to 15 are rewritten to "01", "02" and "03" with the year text advanced by one, so
            ' January to March are looked up in the following year.
            If _rowIndex = 13 Then
                fr = "01"
                fr3 = Val(FinancialYear) + 1
            ElseIf _rowIndex = 14 Then
                fr = "02"
                fr3 = Val(FinancialYear) + 1
            ElseIf _rowIndex = 15 Then
                fr = "03"
                fr3 = Val(FinancialYear) + 1
            End If
            ' The six lookups repeat unchanged from the first pass, now with the second-half key.
            ' The same Count > 0 guard means an empty source again keeps its previous index.
            If _assessesBindingSource.Count > 0 Then
                _assessesBindingSource.MoveFirst()
                z1 = _assessesBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            If _assessBindingSource.Count > 0 Then
                _assessBindingSource.MoveFirst()
                z3 = _assessBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            If _ownerBinding.Count > 0 Then
                _ownerBinding.MoveFirst()
                z4 = _ownerBinding.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            If _bankBindingSource.Count > 0 Then
                _bankBindingSource.MoveFirst()
                z5 = _bankBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            If _accountBindingSource.Count > 0 Then
                _accountBindingSource.MoveFirst()
                z7 = _accountBindingSource.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            If _bindingSource6.Count > 0 Then
                _bindingSource6.MoveFirst()
                z8 = _bindingSource6.Find("fromdat", "01/" & fr & "/" & fr3)
            End If
            ' Dispatches on the month text, not on _rowIndex. Cases 10, 11 and 12 are numbers
            ' compared with the String fr, so the text is converted and "10" matches 10. Cases
            ' "01" to "03" compare as strings. The result is October to slot 0 through March to
            ' slot 5.
            Select Case fr
                ' October fills slot 0, with the same field names and column mapping as slot 0 of
                ' the first pass.
                Case 10
                    If z1 <> -1 Then
                        bname = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname = bname.PadLeft(_charIndex)
                        _taxPriceText = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText = _taxPriceText.PadLeft(_charIndex)
                        _taxQuantityText = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText = _taxQuantityText.PadLeft(_charIndex)
                        _taxRateText = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText = _taxRateText.PadLeft(_charIndex)
                        _taxOutputText = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText = _taxOutputText.PadLeft(_charIndex)

                        _paymentOut = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut = _paymentOut.PadLeft(_charIndex)
                        _paymentPrice = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice = _paymentPrice.PadLeft(_charIndex)
                        _paymentQuantity = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity = _paymentQuantity.PadLeft(_charIndex)
                        _paymentRate = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate = _paymentRate.PadLeft(_charIndex)
                        _pageSpace = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace = _pageSpace.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' October's cost is written to CstNumber, the same field that held the
                        ' slot 0 cost in the first pass.
                        CstNumber = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        CstNumber = CstNumber.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        cap = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        cap = cap.PadLeft(_charIndex)
                        _taxReadText = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText = _taxReadText.PadLeft(_charIndex)
                        _taxUnreadText = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText = _taxUnreadText.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillForm = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillForm = _creditBillForm.PadLeft(_charIndex)
                        _creditDate = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDate = _creditDate.PadLeft(_charIndex)
                        _totalCredit = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCredit = _totalCredit.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText = _taxPaidText.PadLeft(_charIndex)
                        _netTaxText = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText = _netTaxText.PadLeft(_charIndex)
                        _exciseText = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText = _exciseText.PadLeft(_charIndex)
                        _creditCostText = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText = _creditCostText.PadLeft(_charIndex)
                        _creditCForm = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCForm = _creditCForm.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        AmountText = _dataSet6.Tables(0).Rows(z8)("val24")
                        AmountText = AmountText.PadLeft(_charIndex)
                        _datePaidText = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText = _datePaidText.PadLeft(_charIndex)
                    End If
                ' November fills slot 1, and its amount again goes to Rate1Amount.
                Case 11

                    If z1 <> -1 Then
                        bname1 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname1 = bname1.PadLeft(_charIndex)
                        _taxPriceText1 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText1 = _taxPriceText1.PadLeft(_charIndex)
                        _taxQuantityText1 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText1 = _taxQuantityText1.PadLeft(_charIndex)
                        _taxRateText1 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText1 = _taxRateText1.PadLeft(_charIndex)
                        _taxOutputText1 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText1 = _taxOutputText1.PadLeft(_charIndex)

                        _paymentOut1 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut1 = _paymentOut1.PadLeft(_charIndex)
                        _paymentPrice1 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice1 = _paymentPrice1.PadLeft(_charIndex)
                        _paymentQuantity1 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity1 = _paymentQuantity1.PadLeft(_charIndex)
                        _paymentRate1 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate1 = _paymentRate1.PadLeft(_charIndex)
                        _pageSpace1 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace1 = _pageSpace1.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' November's cost; the late-bound + and padding to 15 are the same as in
                        ' the first pass.
                        _costText1 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText1 = _costText1.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount1 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount1 = _capitalAmount1.PadLeft(_charIndex)
                        _taxReadText1 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText1 = _taxReadText1.PadLeft(_charIndex)
                        _taxUnreadText1 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText1 = _taxUnreadText1.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot1 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot1 = _creditBillFormSlot1.PadLeft(_charIndex)
                        _creditDateSlot1 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot1 = _creditDateSlot1.PadLeft(_charIndex)
                        _totalCreditSlot1 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot1 = _totalCreditSlot1.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText1 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText1 = _taxPaidText1.PadLeft(_charIndex)
                        _netTaxText1 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText1 = _netTaxText1.PadLeft(_charIndex)
                        _exciseText1 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText1 = _exciseText1.PadLeft(_charIndex)
                        _creditCostText1 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText1 = _creditCostText1.PadLeft(_charIndex)
                        _creditCFormSlot1 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot1 = _creditCFormSlot1.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        Rate1Amount = _dataSet6.Tables(0).Rows(z8)("val24")
                        Rate1Amount = Rate1Amount.PadLeft(_charIndex)
                        _datePaidText1 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText1 = _datePaidText1.PadLeft(_charIndex)
                    End If

                ' December fills slot 2, the last month keyed on the financial year itself.
                Case 12

                    If z1 <> -1 Then
                        bname2 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname2 = bname2.PadLeft(_charIndex)
                        _taxPriceText2 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText2 = _taxPriceText2.PadLeft(_charIndex)
                        _taxQuantityText2 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText2 = _taxQuantityText2.PadLeft(_charIndex)
                        _taxRateText2 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText2 = _taxRateText2.PadLeft(_charIndex)
                        _taxOutputText2 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText2 = _taxOutputText2.PadLeft(_charIndex)

                        _paymentOut2 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut2 = _paymentOut2.PadLeft(_charIndex)
                        _paymentPrice2 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice2 = _paymentPrice2.PadLeft(_charIndex)
                        _paymentQuantity2 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity2 = _paymentQuantity2.PadLeft(_charIndex)
                        _paymentRate2 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate2 = _paymentRate2.PadLeft(_charIndex)
                        _pageSpace2 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace2 = _pageSpace2.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' December's cost goes into _costText2.
                        _costText2 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText2 = _costText2.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount2 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount2 = _capitalAmount2.PadLeft(_charIndex)
                        _taxReadText2 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText2 = _taxReadText2.PadLeft(_charIndex)
                        _taxUnreadText2 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText2 = _taxUnreadText2.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot2 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot2 = _creditBillFormSlot2.PadLeft(_charIndex)
                        _creditDateSlot2 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot2 = _creditDateSlot2.PadLeft(_charIndex)
                        _totalCreditSlot2 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot2 = _totalCreditSlot2.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText2 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText2 = _taxPaidText2.PadLeft(_charIndex)
                        _netTaxText2 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText2 = _netTaxText2.PadLeft(_charIndex)
                        _exciseText2 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText2 = _exciseText2.PadLeft(_charIndex)
                        _creditCostText2 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText2 = _creditCostText2.PadLeft(_charIndex)
                        _creditCFormSlot2 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot2 = _creditCFormSlot2.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        _amountSlot2 = _dataSet6.Tables(0).Rows(z8)("val24")
                        _amountSlot2 = _amountSlot2.PadLeft(_charIndex)
                        _datePaidText2 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText2 = _datePaidText2.PadLeft(_charIndex)
                    End If

                ' January of the following year fills slot 3. This is the first of the
                ' string-matched cases, since fr was set to "01" above.
                Case "01"

                    If z1 <> -1 Then
                        bname3 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname3 = bname3.PadLeft(_charIndex)
                        _taxPriceText3 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText3 = _taxPriceText3.PadLeft(_charIndex)
                        _taxQuantityText3 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText3 = _taxQuantityText3.PadLeft(_charIndex)
                        _taxRateText3 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText3 = _taxRateText3.PadLeft(_charIndex)
                        _taxOutputText3 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText3 = _taxOutputText3.PadLeft(_charIndex)

                        _paymentOut3 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut3 = _paymentOut3.PadLeft(_charIndex)
                        _paymentPrice3 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice3 = _paymentPrice3.PadLeft(_charIndex)
                        _paymentQuantity3 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity3 = _paymentQuantity3.PadLeft(_charIndex)
                        _paymentRate3 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate3 = _paymentRate3.PadLeft(_charIndex)
                        _pageSpace3 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace3 = _pageSpace3.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' January's cost comes from the row found with the advanced year in its
                        ' key.
                        _costText3 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText3 = _costText3.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount3 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount3 = _capitalAmount3.PadLeft(_charIndex)
                        _taxReadText3 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText3 = _taxReadText3.PadLeft(_charIndex)
                        _taxUnreadText3 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText3 = _taxUnreadText3.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot3 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot3 = _creditBillFormSlot3.PadLeft(_charIndex)
                        _creditDateSlot3 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot3 = _creditDateSlot3.PadLeft(_charIndex)
                        _totalCreditSlot3 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot3 = _totalCreditSlot3.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText3 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText3 = _taxPaidText3.PadLeft(_charIndex)
                        _netTaxText3 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText3 = _netTaxText3.PadLeft(_charIndex)
                        _exciseText3 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText3 = _exciseText3.PadLeft(_charIndex)
                        _creditCostText3 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText3 = _creditCostText3.PadLeft(_charIndex)
                        _creditCFormSlot3 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot3 = _creditCFormSlot3.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        _amountSlot3 = _dataSet6.Tables(0).Rows(z8)("val24")
                        _amountSlot3 = _amountSlot3.PadLeft(_charIndex)
                        _datePaidText3 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText3 = _datePaidText3.PadLeft(_charIndex)
                    End If

                ' February of the following year fills slot 4, with its amount in Rate4Amount as
                ' in the first pass.
                Case "02"

                    If z1 <> -1 Then
                        bname4 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname4 = bname4.PadLeft(_charIndex)
                        _taxPriceText4 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText4 = _taxPriceText4.PadLeft(_charIndex)
                        _taxQuantityText4 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText4 = _taxQuantityText4.PadLeft(_charIndex)
                        _taxRateText4 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText4 = _taxRateText4.PadLeft(_charIndex)
                        _taxOutputText4 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText4 = _taxOutputText4.PadLeft(_charIndex)

                        _paymentOut4 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut4 = _paymentOut4.PadLeft(_charIndex)
                        _paymentPrice4 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice4 = _paymentPrice4.PadLeft(_charIndex)
                        _paymentQuantity4 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity4 = _paymentQuantity4.PadLeft(_charIndex)
                        _paymentRate4 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate4 = _paymentRate4.PadLeft(_charIndex)
                        _pageSpace4 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace4 = _pageSpace4.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' February's cost goes into _costText4.
                        _costText4 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText4 = _costText4.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount4 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount4 = _capitalAmount4.PadLeft(_charIndex)
                        _taxReadText4 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText4 = _taxReadText4.PadLeft(_charIndex)
                        _taxUnreadText4 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText4 = _taxUnreadText4.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot4 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot4 = _creditBillFormSlot4.PadLeft(_charIndex)
                        _creditDateSlot4 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot4 = _creditDateSlot4.PadLeft(_charIndex)
                        _totalCreditSlot4 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot4 = _totalCreditSlot4.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText4 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText4 = _taxPaidText4.PadLeft(_charIndex)
                        _netTaxText4 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText4 = _netTaxText4.PadLeft(_charIndex)
                        _exciseText4 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText4 = _exciseText4.PadLeft(_charIndex)
                        _creditCostText4 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText4 = _creditCostText4.PadLeft(_charIndex)
                        _creditCFormSlot4 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot4 = _creditCFormSlot4.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        Rate4Amount = _dataSet6.Tables(0).Rows(z8)("val24")
                        Rate4Amount = Rate4Amount.PadLeft(_charIndex)
                        _datePaidText4 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText4 = _datePaidText4.PadLeft(_charIndex)
                    End If

                ' March of the following year fills slot 5, the last column before TOTAL in the
                ' caption row.
                Case "03"

                    If z1 <> -1 Then
                        bname5 = _assessesDataSet.Tables(0).Rows(z1)("s1")
                        bname5 = bname5.PadLeft(_charIndex)
                        _taxPriceText5 = _assessesDataSet.Tables(0).Rows(z1)("s11")
                        _taxPriceText5 = _taxPriceText5.PadLeft(_charIndex)
                        _taxQuantityText5 = _assessesDataSet.Tables(0).Rows(z1)("s10")
                        _taxQuantityText5 = _taxQuantityText5.PadLeft(_charIndex)
                        _taxRateText5 = _assessesDataSet.Tables(0).Rows(z1)("s9")
                        _taxRateText5 = _taxRateText5.PadLeft(_charIndex)
                        _taxOutputText5 = _assessesDataSet.Tables(0).Rows(z1)("s12")
                        _taxOutputText5 = _taxOutputText5.PadLeft(_charIndex)

                        _paymentOut5 = _assessesDataSet.Tables(0).Rows(z1)("p1")
                        _paymentOut5 = _paymentOut5.PadLeft(_charIndex)
                        _paymentPrice5 = _assessesDataSet.Tables(0).Rows(z1)("p11")
                        _paymentPrice5 = _paymentPrice5.PadLeft(_charIndex)
                        _paymentQuantity5 = _assessesDataSet.Tables(0).Rows(z1)("p10")
                        _paymentQuantity5 = _paymentQuantity5.PadLeft(_charIndex)
                        _paymentRate5 = _assessesDataSet.Tables(0).Rows(z1)("p9")
                        _paymentRate5 = _paymentRate5.PadLeft(_charIndex)
                        _pageSpace5 = _assessesDataSet.Tables(0).Rows(z1)("p12")
                        _pageSpace5 = _pageSpace5.PadLeft(_charIndex)
                    End If
                    If z3 <> -1 Then
                        ' March's cost, the last value set before the second totcal().
                        _costText5 = _assessDataSet.Tables(0).Rows(z3)("tot6") + _assessDataSet.Tables(0).Rows(z3)("tot7")
                        _costText5 = _costText5.PadLeft(_charIndex)
                    End If
                    If z4 <> -1 Then
                        _capitalAmount5 = _ownerDataSet.Tables(0).Rows(z4)("capgood")
                        _capitalAmount5 = _capitalAmount5.PadLeft(_charIndex)
                        _taxReadText5 = _ownerDataSet.Tables(0).Rows(z4)("taxgood1")
                        _taxReadText5 = _taxReadText5.PadLeft(_charIndex)
                        _taxUnreadText5 = _ownerDataSet.Tables(0).Rows(z4)("taxgood2")
                        _taxUnreadText5 = _taxUnreadText5.PadLeft(_charIndex)
                    End If
                    If z5 <> -1 Then
                        _creditBillFormSlot5 = _bankDataSet.Tables(0).Rows(z5)("c1")
                        _creditBillFormSlot5 = _creditBillFormSlot5.PadLeft(_charIndex)
                        _creditDateSlot5 = _bankDataSet.Tables(0).Rows(z5)("c2")
                        _creditDateSlot5 = _creditDateSlot5.PadLeft(_charIndex)
                        _totalCreditSlot5 = _bankDataSet.Tables(0).Rows(z5)("c3")
                        _totalCreditSlot5 = _totalCreditSlot5.PadLeft(_charIndex)
                    End If
                    If z7 <> -1 Then
                        _taxPaidText5 = _accountDataSet.Tables(0).Rows(z7)("val1")
                        _taxPaidText5 = _taxPaidText5.PadLeft(_charIndex)
                        _netTaxText5 = _accountDataSet.Tables(0).Rows(z7)("val4")
                        _netTaxText5 = _netTaxText5.PadLeft(_charIndex)
                        _exciseText5 = _accountDataSet.Tables(0).Rows(z7)("val5")
                        _exciseText5 = _exciseText5.PadLeft(_charIndex)
                        _creditCostText5 = _accountDataSet.Tables(0).Rows(z7)("val6")
                        _creditCostText5 = _creditCostText5.PadLeft(_charIndex)
                        _creditCFormSlot5 = _accountDataSet.Tables(0).Rows(z7)("val7")
                        _creditCFormSlot5 = _creditCFormSlot5.PadLeft(_charIndex)
                    End If
                    If z8 <> -1 Then
                        _amountSlot5 = _dataSet6.Tables(0).Rows(z8)("val24")
                        _amountSlot5 = _amountSlot5.PadLeft(_charIndex)
                        _datePaidText5 = _dataSet6.Tables(0).Rows(z8)("dateofpay")
                        _datePaidText5 = _datePaidText5.PadLeft(_charIndex)
                    End If

            End Select
            ' Moves to the next month. The loop ends once _rowIndex passes 15, after all six
            ' second-half slots have been attempted.
            _rowIndex = _rowIndex + 1
        End While
        ' Second totcal(), made after all October to March slots are set. Unlike the first pass,
        ' no page break follows in this method.
        totcal()

   End Sub

End Class
