' Builds the closing summary block of a tax form printout. Six parallel columns of text values per
' row (an unsuffixed set, then sets numbered 1 to 5) are padded to a fixed width and some are
' blanked according to check cells in GradeGrid. For a quarterly report the columns are then
' shifted left so only four remain. Each row's column values are summed with Val into a
' right-aligned total column, and addline emits labelled rows for the sales, purchase and
' tax-payable figures, separated by dashed rules. The method rewrites shared fields of the partial
' class in place, so those fields must already hold their per-period text before it runs, and a
' second call would pad and prefix them again.
Imports System.Data.OleDb
Imports System.Math

Partial Public Class TaxFormReport

    ''' <summary>
    ''' Reads the "type" field of the first row of the first table in _dataSet to choose between a
    ''' six-column layout with 15-character columns and a four-column quarterly layout with
    ''' 10-character columns. It then builds every summary row from the class's column fields. flag
    ''' is consumed here: when it is 1, it selects which half of the GradeGrid cells controls
    ''' blanking, and it is reset to 0.
    ''' </summary>
    Public Sub totcal()
        ' Any statement that raises an error is skipped and execution continues. This covers an
        ' empty table, a missing "type" column, or a GradeGrid cell that cannot be compared with
        ' True. An assignment whose right side fails leaves its field unchanged, so a failure
        ' shows up as stale or unpadded text in the printout rather than as an exception.
        On Error Resume Next
        ' Only a "type" equal to "Quarterly" selects the narrow layout; any other value, including
        ' an empty one, takes the wide branch. The same test is repeated four times in this
        ' method, so all four must stay in agreement if the condition changes.
        If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
            ' With 15 characters per column, the wide rule built further down has seven
            ' 15-character groups: six data columns plus the total.
            _charIndex = 15
        Else
            ' With 10 characters per column, the quarterly rule has five 10-character groups: four
            ' data columns plus the total.
            _charIndex = 10
        End If

        ' Column-0 values are padded first and then prefixed with CondenceOn, so the prefix sits
        ' outside the counted width. For example, "1200" at width 15 becomes CondenceOn, 11 spaces
        ' and "1200". Because column 0 opens every printed row, this prefix starts each line in
        ' both layouts.
        bname = CondenceOn & bname.PadLeft(_charIndex)
        ' These four fields are the column-0 values of the remaining sales rows: adjustment, net
        ' turnover, deduction and taxable turnover.
        _taxPriceText = CondenceOn & _taxPriceText.PadLeft(_charIndex)
        _taxQuantityText = CondenceOn & _taxQuantityText.PadLeft(_charIndex)
        _taxRateText = CondenceOn & _taxRateText.PadLeft(_charIndex)
        _taxOutputText = CondenceOn & _taxOutputText.PadLeft(_charIndex)

        ' These are the column-0 values of the purchase rows. They get the same prefix so each
        ' purchase line also starts with CondenceOn.
        _paymentOut = CondenceOn & _paymentOut.PadLeft(_charIndex)
        _paymentPrice = CondenceOn & _paymentPrice.PadLeft(_charIndex)
        _paymentQuantity = CondenceOn & _paymentQuantity.PadLeft(_charIndex)
        _paymentRate = CondenceOn & _paymentRate.PadLeft(_charIndex)
        _pageSpace = CondenceOn & _pageSpace.PadLeft(_charIndex)

        _totalText = CondenceOn & _totalText.PadLeft(_charIndex)
        ' CstNumber and cap are the column-0 entries of the CST turnover and capital goods rows.
        ' Their counterparts in sets 1 to 5 are the _costText and _capitalAmount fields.
        CstNumber = CondenceOn & CstNumber.PadLeft(_charIndex)
        cap = CondenceOn & cap.PadLeft(_charIndex)
        _taxReadText = CondenceOn & _taxReadText.PadLeft(_charIndex)
        _taxUnreadText = CondenceOn & _taxUnreadText.PadLeft(_charIndex)

        ' These are the column-0 values of the tax-credit rows. Their counterparts in the numbered
        ' sets carry a "Slot" suffix, so renaming must keep each row's six fields paired.
        _creditBillForm = CondenceOn & _creditBillForm.PadLeft(_charIndex)
        _creditDate = CondenceOn & _creditDate.PadLeft(_charIndex)
        _totalCredit = CondenceOn & _totalCredit.PadLeft(_charIndex)

        _taxPaidText = CondenceOn & _taxPaidText.PadLeft(_charIndex)

        _netTaxText = CondenceOn & _netTaxText.PadLeft(_charIndex)
        _exciseText = CondenceOn & _exciseText.PadLeft(_charIndex)
        _creditCostText = CondenceOn & _creditCostText.PadLeft(_charIndex)
        _creditCForm = CondenceOn & _creditCForm.PadLeft(_charIndex)

        ' AmountText is column 0 of the amount-paid row. Its numbered partners are Rate1Amount,
        ' _amountSlot2, _amountSlot3, Rate4Amount and _amountSlot5, which is an irregular naming
        ' to watch when editing that row.
        AmountText = CondenceOn & AmountText.PadLeft(_charIndex)
        _datePaidText = CondenceOn & _datePaidText.PadLeft(_charIndex)

        ' Sets 1 and 2 are padded only in the wide layout. In the quarterly layout they are
        ' overwritten later by copies of sets 3 and 4, which are padded at that point.
        If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
            bname1 = bname1.PadLeft(_charIndex)
            _taxPriceText1 = _taxPriceText1.PadLeft(_charIndex)
            _taxQuantityText1 = _taxQuantityText1.PadLeft(_charIndex)
            _taxRateText1 = _taxRateText1.PadLeft(_charIndex)
            _taxOutputText1 = _taxOutputText1.PadLeft(_charIndex)
            _paymentOut1 = _paymentOut1.PadLeft(_charIndex)
            _paymentPrice1 = _paymentPrice1.PadLeft(_charIndex)
            _paymentQuantity1 = _paymentQuantity1.PadLeft(_charIndex)
            _paymentRate1 = _paymentRate1.PadLeft(_charIndex)
            _pageSpace1 = _pageSpace1.PadLeft(_charIndex)
            _totalText1 = _totalText1.PadLeft(_charIndex)
            _costText1 = _costText1.PadLeft(_charIndex)
            _capitalAmount1 = _capitalAmount1.PadLeft(_charIndex)
            _taxReadText1 = _taxReadText1.PadLeft(_charIndex)
            _taxUnreadText1 = _taxUnreadText1.PadLeft(_charIndex)
            _creditBillFormSlot1 = _creditBillFormSlot1.PadLeft(_charIndex)
            _creditDateSlot1 = _creditDateSlot1.PadLeft(_charIndex)
            _totalCreditSlot1 = _totalCreditSlot1.PadLeft(_charIndex)
            _taxPaidText1 = _taxPaidText1.PadLeft(_charIndex)
            _netTaxText1 = _netTaxText1.PadLeft(_charIndex)
            _exciseText1 = _exciseText1.PadLeft(_charIndex)
            _creditCostText1 = _creditCostText1.PadLeft(_charIndex)
            _creditCFormSlot1 = _creditCFormSlot1.PadLeft(_charIndex)
            Rate1Amount = Rate1Amount.PadLeft(_charIndex)
            _datePaidText1 = _datePaidText1.PadLeft(_charIndex)

            bname2 = bname2.PadLeft(_charIndex)
            _taxPriceText2 = _taxPriceText2.PadLeft(_charIndex)
            _taxQuantityText2 = _taxQuantityText2.PadLeft(_charIndex)
            _taxRateText2 = _taxRateText2.PadLeft(_charIndex)
            _taxOutputText2 = _taxOutputText2.PadLeft(_charIndex)
            _paymentOut2 = _paymentOut2.PadLeft(_charIndex)
            _paymentPrice2 = _paymentPrice2.PadLeft(_charIndex)
            _paymentQuantity2 = _paymentQuantity2.PadLeft(_charIndex)
            _paymentRate2 = _paymentRate2.PadLeft(_charIndex)
            _pageSpace2 = _pageSpace2.PadLeft(_charIndex)
            _totalText2 = _totalText2.PadLeft(_charIndex)
            _costText2 = _costText2.PadLeft(_charIndex)
            _capitalAmount2 = _capitalAmount2.PadLeft(_charIndex)
            _taxReadText2 = _taxReadText2.PadLeft(_charIndex)
            _taxUnreadText2 = _taxUnreadText2.PadLeft(_charIndex)
            _creditBillFormSlot2 = _creditBillFormSlot2.PadLeft(_charIndex)
            _creditDateSlot2 = _creditDateSlot2.PadLeft(_charIndex)
            _totalCreditSlot2 = _totalCreditSlot2.PadLeft(_charIndex)
            _taxPaidText2 = _taxPaidText2.PadLeft(_charIndex)
            _netTaxText2 = _netTaxText2.PadLeft(_charIndex)
            _exciseText2 = _exciseText2.PadLeft(_charIndex)
            _creditCostText2 = _creditCostText2.PadLeft(_charIndex)
            _creditCFormSlot2 = _creditCFormSlot2.PadLeft(_charIndex)
            _amountSlot2 = _amountSlot2.PadLeft(_charIndex)
            _datePaidText2 = _datePaidText2.PadLeft(_charIndex)
        End If


        ' Sets 3, 4 and 5 are padded in both layouts, because in the quarterly layout they are the
        ' source of the left shift. PadLeft never truncates, so a value longer than the width is
        ' kept whole and pushes the following columns to the right.
        bname3 = bname3.PadLeft(_charIndex)
        _taxPriceText3 = _taxPriceText3.PadLeft(_charIndex)
        _taxQuantityText3 = _taxQuantityText3.PadLeft(_charIndex)
        _taxRateText3 = _taxRateText3.PadLeft(_charIndex)
        _taxOutputText3 = _taxOutputText3.PadLeft(_charIndex)
        _paymentOut3 = _paymentOut3.PadLeft(_charIndex)
        _paymentPrice3 = _paymentPrice3.PadLeft(_charIndex)
        _paymentQuantity3 = _paymentQuantity3.PadLeft(_charIndex)
        _paymentRate3 = _paymentRate3.PadLeft(_charIndex)
        _pageSpace3 = _pageSpace3.PadLeft(_charIndex)
        _totalText3 = _totalText3.PadLeft(_charIndex)
        _costText3 = _costText3.PadLeft(_charIndex)
        _capitalAmount3 = _capitalAmount3.PadLeft(_charIndex)
        _taxReadText3 = _taxReadText3.PadLeft(_charIndex)
        _taxUnreadText3 = _taxUnreadText3.PadLeft(_charIndex)
        _creditBillFormSlot3 = _creditBillFormSlot3.PadLeft(_charIndex)
        _creditDateSlot3 = _creditDateSlot3.PadLeft(_charIndex)
        _totalCreditSlot3 = _totalCreditSlot3.PadLeft(_charIndex)
        _taxPaidText3 = _taxPaidText3.PadLeft(_charIndex)
        _netTaxText3 = _netTaxText3.PadLeft(_charIndex)
        _exciseText3 = _exciseText3.PadLeft(_charIndex)
        _creditCostText3 = _creditCostText3.PadLeft(_charIndex)
        _creditCFormSlot3 = _creditCFormSlot3.PadLeft(_charIndex)
        _amountSlot3 = _amountSlot3.PadLeft(_charIndex)
        _datePaidText3 = _datePaidText3.PadLeft(_charIndex)

        bname4 = bname4.PadLeft(_charIndex)
        _taxPriceText4 = _taxPriceText4.PadLeft(_charIndex)
        _taxQuantityText4 = _taxQuantityText4.PadLeft(_charIndex)
        _taxRateText4 = _taxRateText4.PadLeft(_charIndex)
        _taxOutputText4 = _taxOutputText4.PadLeft(_charIndex)
        _paymentOut4 = _paymentOut4.PadLeft(_charIndex)
        _paymentPrice4 = _paymentPrice4.PadLeft(_charIndex)
        _paymentQuantity4 = _paymentQuantity4.PadLeft(_charIndex)
        _paymentRate4 = _paymentRate4.PadLeft(_charIndex)
        _pageSpace4 = _pageSpace4.PadLeft(_charIndex)
        _totalText4 = _totalText4.PadLeft(_charIndex)
        _costText4 = _costText4.PadLeft(_charIndex)
        _capitalAmount4 = _capitalAmount4.PadLeft(_charIndex)
        _taxReadText4 = _taxReadText4.PadLeft(_charIndex)
        _taxUnreadText4 = _taxUnreadText4.PadLeft(_charIndex)
        _creditBillFormSlot4 = _creditBillFormSlot4.PadLeft(_charIndex)
        _creditDateSlot4 = _creditDateSlot4.PadLeft(_charIndex)
        _totalCreditSlot4 = _totalCreditSlot4.PadLeft(_charIndex)
        _taxPaidText4 = _taxPaidText4.PadLeft(_charIndex)
        _netTaxText4 = _netTaxText4.PadLeft(_charIndex)
        _exciseText4 = _exciseText4.PadLeft(_charIndex)
        _creditCostText4 = _creditCostText4.PadLeft(_charIndex)
        _creditCFormSlot4 = _creditCFormSlot4.PadLeft(_charIndex)
        Rate4Amount = Rate4Amount.PadLeft(_charIndex)
        _datePaidText4 = _datePaidText4.PadLeft(_charIndex)

        bname5 = bname5.PadLeft(_charIndex)
        _taxPriceText5 = _taxPriceText5.PadLeft(_charIndex)
        _taxQuantityText5 = _taxQuantityText5.PadLeft(_charIndex)
        _taxRateText5 = _taxRateText5.PadLeft(_charIndex)
        _taxOutputText5 = _taxOutputText5.PadLeft(_charIndex)
        _paymentOut5 = _paymentOut5.PadLeft(_charIndex)
        _paymentPrice5 = _paymentPrice5.PadLeft(_charIndex)
        _paymentQuantity5 = _paymentQuantity5.PadLeft(_charIndex)
        _paymentRate5 = _paymentRate5.PadLeft(_charIndex)
        _pageSpace5 = _pageSpace5.PadLeft(_charIndex)
        _totalText5 = _totalText5.PadLeft(_charIndex)
        _costText5 = _costText5.PadLeft(_charIndex)
        _capitalAmount5 = _capitalAmount5.PadLeft(_charIndex)
        _taxReadText5 = _taxReadText5.PadLeft(_charIndex)
        _taxUnreadText5 = _taxUnreadText5.PadLeft(_charIndex)
        _creditBillFormSlot5 = _creditBillFormSlot5.PadLeft(_charIndex)
        _creditDateSlot5 = _creditDateSlot5.PadLeft(_charIndex)
        _totalCreditSlot5 = _totalCreditSlot5.PadLeft(_charIndex)

        _taxPaidText5 = _taxPaidText5.PadLeft(_charIndex)
        _netTaxText5 = _netTaxText5.PadLeft(_charIndex)
        _exciseText5 = _exciseText5.PadLeft(_charIndex)
        _creditCostText5 = _creditCostText5.PadLeft(_charIndex)
        _creditCFormSlot5 = _creditCFormSlot5.PadLeft(_charIndex)

        _amountSlot5 = _amountSlot5.PadLeft(_charIndex)
        _datePaidText5 = _datePaidText5.PadLeft(_charIndex)


        ' If none of the GradeGrid cells addressed Item(0, 0) through Item(0, 11) holds True, the
        ' empty Then branch leaves all six columns as they are. The Else branch runs as soon as
        ' any one of the twelve is True.
        If GradeGrid.Item(0, 0).Value <> True And GradeGrid.Item(0, 1).Value <> True And GradeGrid.Item(0, 2).Value <> True And GradeGrid.Item(0, 3).Value <> True And GradeGrid.Item(0, 4).Value <> True And GradeGrid.Item(0, 5).Value <> True And GradeGrid.Item(0, 6).Value <> True And GradeGrid.Item(0, 7).Value <> True And GradeGrid.Item(0, 8).Value <> True And GradeGrid.Item(0, 9).Value <> True And GradeGrid.Item(0, 10).Value <> True And GradeGrid.Item(0, 11).Value <> True Then
        Else
            ' A flag of 1 makes cells (0, 6) to (0, 11) decide which columns stay. The flag is
            ' then cleared, so a later call uses cells (0, 0) to (0, 5) unless something sets flag
            ' to 1 again.
            If flag = 1 Then
                flag = 0

                ' Cell (0, 6) governs the column-0 set. When the cell does not hold True, every
                ' column-0 field is emptied, which also removes the CondenceOn prefix added above.
                If GradeGrid.Item(0, 6).Value <> True Then
                    ' An emptied field reads as 0 in the totals below. In the wide layout it is
                    ' not padded again, so it takes no width and the columns after it move left on
                    ' the line. In the quarterly layout, column 0 is padded again and becomes
                    ' blank space instead.
                    bname = ""
                    _taxPriceText = ""
                    _taxQuantityText = ""
                    _taxRateText = ""
                    _taxOutputText = ""

                    _paymentOut = ""
                    _paymentPrice = ""
                    _paymentQuantity = ""
                    _paymentRate = ""
                    _pageSpace = ""

                    _totalText = ""
                    CstNumber = ""
                    cap = ""
                    _taxReadText = ""
                    _taxUnreadText = ""
                    _creditBillForm = ""
                    _creditDate = ""
                    _totalCredit = ""
                    _taxPaidText = ""
                    _netTaxText = ""
                    _exciseText = ""
                    _creditCostText = ""
                    _creditCForm = ""
                    AmountText = ""
                    _datePaidText = ""
                End If
                ' Cells (0, 7) to (0, 11) map in order to sets 1 to 5. Each block empties every
                ' field of its set, including the date and amount fields, so the whole column
                ' vanishes together.
                If GradeGrid.Item(0, 7).Value <> True Then
                    bname1 = ""
                    _taxPriceText1 = ""
                    _taxQuantityText1 = ""
                    _taxRateText1 = ""
                    _taxOutputText1 = ""
                    _paymentOut1 = ""
                    _paymentPrice1 = ""
                    _paymentQuantity1 = ""
                    _paymentRate1 = ""
                    _pageSpace1 = ""

                    _totalText1 = ""
                    _costText1 = ""
                    _capitalAmount1 = ""
                    _taxReadText1 = ""
                    _taxUnreadText1 = ""
                    _creditBillFormSlot1 = ""
                    _creditDateSlot1 = ""
                    _totalCreditSlot1 = ""
                    _taxPaidText1 = ""
                    _netTaxText1 = ""
                    _exciseText1 = ""
                    _creditCostText1 = ""
                    _creditCFormSlot1 = ""
                    Rate1Amount = ""

                    _datePaidText1 = ""
                End If
                ' Cell (0, 8) controls set 2. In the quarterly layout, clearing set 2 has no
                ' visible effect because set 2 is refilled from set 4 later.
                If GradeGrid.Item(0, 8).Value <> True Then
                    bname2 = ""
                    _taxPriceText2 = ""
                    _taxQuantityText2 = ""
                    _taxRateText2 = ""
                    _taxOutputText2 = ""

                    _paymentOut2 = ""
                    _paymentPrice2 = ""
                    _paymentQuantity2 = ""
                    _paymentRate2 = ""
                    _pageSpace2 = ""
                    _totalText2 = ""
                    _costText2 = ""
                    _capitalAmount2 = ""
                    _taxReadText2 = ""
                    _taxUnreadText2 = ""
                    _creditBillFormSlot2 = ""
                    _creditDateSlot2 = ""
                    _totalCreditSlot2 = ""
                    _taxPaidText2 = ""
                    _netTaxText2 = ""
                    _exciseText2 = ""
                    _creditCostText2 = ""
                    _creditCFormSlot2 = ""
                    _amountSlot2 = ""

                    _datePaidText2 = ""
                End If
                ' Cell (0, 9) controls set 3. In the quarterly layout, set 3's contents end up in
                ' the second printed column after the shift.
                If GradeGrid.Item(0, 9).Value <> True Then
                    bname3 = ""
                    _taxPriceText3 = ""
                    _taxQuantityText3 = ""
                    _taxRateText3 = ""
                    _taxOutputText3 = ""

                    _paymentOut3 = ""
                    _paymentPrice3 = ""
                    _paymentQuantity3 = ""
                    _paymentRate3 = ""
                    _pageSpace3 = ""

                    _totalText3 = ""
                    _costText3 = ""
                    _capitalAmount3 = ""
                    _taxReadText3 = ""
                    _taxUnreadText3 = ""
                    _creditBillFormSlot3 = ""
                    _creditDateSlot3 = ""
                    _totalCreditSlot3 = ""
                    _taxPaidText3 = ""
                    _netTaxText3 = ""
                    _exciseText3 = ""
                    _creditCostText3 = ""
                    _creditCFormSlot3 = ""
                    _amountSlot3 = ""

                    _datePaidText3 = ""
                End If
                ' Cell (0, 10) controls set 4, which the quarterly shift moves into set 2.
                If GradeGrid.Item(0, 10).Value <> True Then
                    bname4 = ""
                    _taxPriceText4 = ""
                    _taxQuantityText4 = ""
                    _taxRateText4 = ""
                    _taxOutputText4 = ""

                    _paymentOut4 = ""
                    _paymentPrice4 = ""
                    _paymentQuantity4 = ""
                    _paymentRate4 = ""
                    _pageSpace4 = ""
                    _totalText4 = ""
                    _costText4 = ""
                    _capitalAmount4 = ""
                    _taxReadText4 = ""
                    _taxUnreadText4 = ""
                    _creditBillFormSlot4 = ""
                    _creditDateSlot4 = ""
                    _totalCreditSlot4 = ""
                    _taxPaidText4 = ""
                    _netTaxText4 = ""
                    _exciseText4 = ""
                    _creditCostText4 = ""
                    _creditCFormSlot4 = ""
                    Rate4Amount = ""

                    _datePaidText4 = ""
                End If
                ' Cell (0, 11) controls set 5, which the quarterly shift moves into set 3.
                If GradeGrid.Item(0, 11).Value <> True Then
                    bname5 = ""
                    _taxPriceText5 = ""
                    _taxQuantityText5 = ""
                    _taxRateText5 = ""
                    _taxOutputText5 = ""

                    _paymentOut5 = ""
                    _paymentPrice5 = ""
                    _paymentQuantity5 = ""
                    _paymentRate5 = ""
                    _pageSpace5 = ""

                    _totalText5 = ""
                    _costText5 = ""
                    _capitalAmount5 = ""
                    _taxReadText5 = ""
                    _taxUnreadText5 = ""
                    _creditBillFormSlot5 = ""
                    _creditDateSlot5 = ""
                    _totalCreditSlot5 = ""
                    _taxPaidText5 = ""
                    _netTaxText5 = ""
                    _exciseText5 = ""
                    _creditCostText5 = ""
                    _creditCFormSlot5 = ""
                    _amountSlot5 = ""

                    _datePaidText5 = ""
                Else

                End If
            Else

                ' When flag is not 1, cells (0, 0) to (0, 5) control, in the same order, column 0
                ' and sets 1 to 5. For example, with only (0, 0) and (0, 3) True, column 0 and set
                ' 3 survive and the other four sets are emptied.
                If GradeGrid.Item(0, 0).Value <> True Then
                    bname = ""
                    _taxPriceText = ""
                    _taxQuantityText = ""
                    _taxRateText = ""
                    _taxOutputText = ""

                    _paymentOut = ""
                    _paymentPrice = ""
                    _paymentQuantity = ""
                    _paymentRate = ""
                    _pageSpace = ""

                    _totalText = ""
                    CstNumber = ""
                    cap = ""
                    _taxReadText = ""
                    _taxUnreadText = ""
                    _creditBillForm = ""
                    _creditDate = ""
                    _totalCredit = ""
                    _taxPaidText = ""
                    _netTaxText = ""
                    _exciseText = ""
                    _creditCostText = ""
                    _creditCForm = ""
                    AmountText = ""
                    _datePaidText = ""
                End If
                ' Cell (0, 1) controls set 1.
                If GradeGrid.Item(0, 1).Value <> True Then
                    bname1 = ""
                    _taxPriceText1 = ""
                    _taxQuantityText1 = ""
                    _taxRateText1 = ""
                    _taxOutputText1 = ""
                    _paymentOut1 = ""
                    _paymentPrice1 = ""
                    _paymentQuantity1 = ""
                    _paymentRate1 = ""
                    _pageSpace1 = ""

                    _totalText1 = ""
                    _costText1 = ""
                    _capitalAmount1 = ""
                    _taxReadText1 = ""
                    _taxUnreadText1 = ""
                    _creditBillFormSlot1 = ""
                    _creditDateSlot1 = ""
                    _totalCreditSlot1 = ""
                    _taxPaidText1 = ""
                    _netTaxText1 = ""
                    _exciseText1 = ""
                    _creditCostText1 = ""
                    _creditCFormSlot1 = ""
                    Rate1Amount = ""

                    _datePaidText1 = ""
                End If
                ' Cell (0, 2) controls set 2.
                If GradeGrid.Item(0, 2).Value <> True Then
                    bname2 = ""
                    _taxPriceText2 = ""
                    _taxQuantityText2 = ""
                    _taxRateText2 = ""
                    _taxOutputText2 = ""

                    _paymentOut2 = ""
                    _paymentPrice2 = ""
                    _paymentQuantity2 = ""
                    _paymentRate2 = ""
                    _pageSpace2 = ""
                    _totalText2 = ""
                    _costText2 = ""
                    _capitalAmount2 = ""
                    _taxReadText2 = ""
                    _taxUnreadText2 = ""
                    _creditBillFormSlot2 = ""
                    _creditDateSlot2 = ""
                    _totalCreditSlot2 = ""
                    _taxPaidText2 = ""
                    _netTaxText2 = ""
                    _exciseText2 = ""
                    _creditCostText2 = ""
                    _creditCFormSlot2 = ""
                    _amountSlot2 = ""

                    _datePaidText2 = ""
                End If
                ' Cell (0, 3) controls set 3.
                If GradeGrid.Item(0, 3).Value <> True Then
                    bname3 = ""
                    _taxPriceText3 = ""
                    _taxQuantityText3 = ""
                    _taxRateText3 = ""
                    _taxOutputText3 = ""

                    _paymentOut3 = ""
                    _paymentPrice3 = ""
                    _paymentQuantity3 = ""
                    _paymentRate3 = ""
                    _pageSpace3 = ""

                    _totalText3 = ""
                    _costText3 = ""
                    _capitalAmount3 = ""
                    _taxReadText3 = ""
                    _taxUnreadText3 = ""
                    _creditBillFormSlot3 = ""
                    _creditDateSlot3 = ""
                    _totalCreditSlot3 = ""
                    _taxPaidText3 = ""
                    _netTaxText3 = ""
                    _exciseText3 = ""
                    _creditCostText3 = ""
                    _creditCFormSlot3 = ""
                    _amountSlot3 = ""

                    _datePaidText3 = ""
                End If
                ' Cell (0, 4) controls set 4.
                If GradeGrid.Item(0, 4).Value <> True Then
                    bname4 = ""
                    _taxPriceText4 = ""
                    _taxQuantityText4 = ""
                    _taxRateText4 = ""
                    _taxOutputText4 = ""

                    _paymentOut4 = ""
                    _paymentPrice4 = ""
                    _paymentQuantity4 = ""
                    _paymentRate4 = ""
                    _pageSpace4 = ""
                    _totalText4 = ""
                    _costText4 = ""
                    _capitalAmount4 = ""
                    _taxReadText4 = ""
                    _taxUnreadText4 = ""
                    _creditBillFormSlot4 = ""
                    _creditDateSlot4 = ""
                    _totalCreditSlot4 = ""
                    _taxPaidText4 = ""
                    _netTaxText4 = ""
                    _exciseText4 = ""
                    _creditCostText4 = ""
                    _creditCFormSlot4 = ""
                    Rate4Amount = ""

                    _datePaidText4 = ""
                End If
                ' Cell (0, 5) controls set 5.
                If GradeGrid.Item(0, 5).Value <> True Then
                    bname5 = ""
                    _taxPriceText5 = ""
                    _taxQuantityText5 = ""
                    _taxRateText5 = ""
                    _taxOutputText5 = ""

                    _paymentOut5 = ""
                    _paymentPrice5 = ""
                    _paymentQuantity5 = ""
                    _paymentRate5 = ""
                    _pageSpace5 = ""

                    _totalText5 = ""
                    _costText5 = ""
                    _capitalAmount5 = ""
                    _taxReadText5 = ""
                    _taxUnreadText5 = ""
                    _creditBillFormSlot5 = ""
                    _creditDateSlot5 = ""
                    _totalCreditSlot5 = ""
                    _taxPaidText5 = ""
                    _netTaxText5 = ""
                    _exciseText5 = ""
                    _creditCostText5 = ""
                    _creditCFormSlot5 = ""
                    _amountSlot5 = ""

                    _datePaidText5 = ""

                End If
            End If
        End If


        ' The quarterly layout keeps column 0 and moves sets 3, 4 and 5 into slots 1, 2 and 3,
        ' then empties slots 4 and 5. The printed quarterly rows therefore hold four data columns
        ' followed by the total. This runs after blanking, so a column cleared above travels
        ' through the shift as an empty value.
        If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then

            ' A non-empty column-0 value already exceeds the width because of its CondenceOn
            ' prefix, so this padding leaves it unchanged. A column 0 emptied by the GradeGrid
            ' step becomes 10 spaces and keeps its position in the line.
            bname = bname.PadLeft(_charIndex)
            _taxPriceText = _taxPriceText.PadLeft(_charIndex)
            _taxQuantityText = _taxQuantityText.PadLeft(_charIndex)
            _taxRateText = _taxRateText.PadLeft(_charIndex)
            _taxOutputText = _taxOutputText.PadLeft(_charIndex)
            _paymentOut = _paymentOut.PadLeft(_charIndex)
            _paymentPrice = _paymentPrice.PadLeft(_charIndex)
            _paymentQuantity = _paymentQuantity.PadLeft(_charIndex)
            _paymentRate = _paymentRate.PadLeft(_charIndex)
            _pageSpace = _pageSpace.PadLeft(_charIndex)
            _totalText = _totalText.PadLeft(_charIndex)
            CstNumber = CstNumber.PadLeft(_charIndex)
            cap = cap.PadLeft(_charIndex)
            _taxReadText = _taxReadText.PadLeft(_charIndex)
            _taxUnreadText = _taxUnreadText.PadLeft(_charIndex)
            _creditBillForm = _creditBillForm.PadLeft(_charIndex)
            _creditDate = _creditDate.PadLeft(_charIndex)
            _totalCredit = _totalCredit.PadLeft(_charIndex)
            _taxPaidText = _taxPaidText.PadLeft(_charIndex)
            _netTaxText = _netTaxText.PadLeft(_charIndex)
            _exciseText = _exciseText.PadLeft(_charIndex)
            _creditCostText = _creditCostText.PadLeft(_charIndex)
            _creditCForm = _creditCForm.PadLeft(_charIndex)
            AmountText = AmountText.PadLeft(_charIndex)
            _datePaidText = _datePaidText.PadLeft(_charIndex)

            ' Set 1 takes set 3's values. This block must run before set 3 is overwritten from set
            ' 5 below; if the order were reversed, set 1 would receive set 5's values.
            bname1 = bname3.PadLeft(_charIndex)
            _taxPriceText1 = _taxPriceText3.PadLeft(_charIndex)
            _taxQuantityText1 = _taxQuantityText3.PadLeft(_charIndex)
            _taxRateText1 = _taxRateText3.PadLeft(_charIndex)
            _taxOutputText1 = _taxOutputText3.PadLeft(_charIndex)
            _paymentOut1 = _paymentOut3.PadLeft(_charIndex)
            _paymentPrice1 = _paymentPrice3.PadLeft(_charIndex)
            _paymentQuantity1 = _paymentQuantity3.PadLeft(_charIndex)
            _paymentRate1 = _paymentRate3.PadLeft(_charIndex)
            _pageSpace1 = _pageSpace3.PadLeft(_charIndex)
            _totalText1 = _totalText3.PadLeft(_charIndex)
            _costText1 = _costText3.PadLeft(_charIndex)
            _capitalAmount1 = _capitalAmount3.PadLeft(_charIndex)
            _taxReadText1 = _taxReadText3.PadLeft(_charIndex)
            _taxUnreadText1 = _taxUnreadText3.PadLeft(_charIndex)
            _creditBillFormSlot1 = _creditBillFormSlot3.PadLeft(_charIndex)
            _creditDateSlot1 = _creditDateSlot3.PadLeft(_charIndex)
            _totalCreditSlot1 = _totalCreditSlot3.PadLeft(_charIndex)
            _taxPaidText1 = _taxPaidText3.PadLeft(_charIndex)
            _netTaxText1 = _netTaxText3.PadLeft(_charIndex)
            _exciseText1 = _exciseText3.PadLeft(_charIndex)
            _creditCostText1 = _creditCostText3.PadLeft(_charIndex)
            _creditCFormSlot1 = _creditCFormSlot3.PadLeft(_charIndex)
            ' The amount field breaks the naming pattern: Rate1Amount receives _amountSlot3.
            Rate1Amount = _amountSlot3.PadLeft(_charIndex)
            _datePaidText1 = _datePaidText3.PadLeft(_charIndex)

            ' Set 2 takes set 4's values. Set 4 is read here before being emptied further down.
            bname2 = bname4.PadLeft(_charIndex)
            _taxPriceText2 = _taxPriceText4.PadLeft(_charIndex)
            _taxQuantityText2 = _taxQuantityText4.PadLeft(_charIndex)
            _taxRateText2 = _taxRateText4.PadLeft(_charIndex)
            _taxOutputText2 = _taxOutputText4.PadLeft(_charIndex)
            _paymentOut2 = _paymentOut4.PadLeft(_charIndex)
            _paymentPrice2 = _paymentPrice4.PadLeft(_charIndex)
            _paymentQuantity2 = _paymentQuantity4.PadLeft(_charIndex)
            _paymentRate2 = _paymentRate4.PadLeft(_charIndex)
            _pageSpace2 = _pageSpace4.PadLeft(_charIndex)
            _totalText2 = _totalText4.PadLeft(_charIndex)
            _costText2 = _costText4.PadLeft(_charIndex)
            _capitalAmount2 = _capitalAmount4.PadLeft(_charIndex)
            _taxReadText2 = _taxReadText4.PadLeft(_charIndex)
            _taxUnreadText2 = _taxUnreadText4.PadLeft(_charIndex)
            _creditBillFormSlot2 = _creditBillFormSlot4.PadLeft(_charIndex)
            _creditDateSlot2 = _creditDateSlot4.PadLeft(_charIndex)
            _totalCreditSlot2 = _totalCreditSlot4.PadLeft(_charIndex)
            _taxPaidText2 = _taxPaidText4.PadLeft(_charIndex)
            _netTaxText2 = _netTaxText4.PadLeft(_charIndex)
            _exciseText2 = _exciseText4.PadLeft(_charIndex)
            _creditCostText2 = _creditCostText4.PadLeft(_charIndex)
            _creditCFormSlot2 = _creditCFormSlot4.PadLeft(_charIndex)
            ' _amountSlot2 receives Rate4Amount, which is the amount field of set 4.
            _amountSlot2 = Rate4Amount.PadLeft(_charIndex)
            _datePaidText2 = _datePaidText4.PadLeft(_charIndex)

            ' Set 3 takes set 5's values last. Set 3's own values were already copied into set 1
            ' above.
            bname3 = bname5.PadLeft(_charIndex)
            _taxPriceText3 = _taxPriceText5.PadLeft(_charIndex)
            _taxQuantityText3 = _taxQuantityText5.PadLeft(_charIndex)
            _taxRateText3 = _taxRateText5.PadLeft(_charIndex)
            _taxOutputText3 = _taxOutputText5.PadLeft(_charIndex)
            _paymentOut3 = _paymentOut5.PadLeft(_charIndex)
            _paymentPrice3 = _paymentPrice5.PadLeft(_charIndex)
            _paymentQuantity3 = _paymentQuantity5.PadLeft(_charIndex)
            _paymentRate3 = _paymentRate5.PadLeft(_charIndex)
            _pageSpace3 = _pageSpace5.PadLeft(_charIndex)
            _totalText3 = _totalText5.PadLeft(_charIndex)
            _costText3 = _costText5.PadLeft(_charIndex)
            _capitalAmount3 = _capitalAmount5.PadLeft(_charIndex)
            _taxReadText3 = _taxReadText5.PadLeft(_charIndex)
            _taxUnreadText3 = _taxUnreadText5.PadLeft(_charIndex)
            _creditBillFormSlot3 = _creditBillFormSlot5.PadLeft(_charIndex)
            _creditDateSlot3 = _creditDateSlot5.PadLeft(_charIndex)
            _totalCreditSlot3 = _totalCreditSlot5.PadLeft(_charIndex)
            _taxPaidText3 = _taxPaidText5.PadLeft(_charIndex)
            _netTaxText3 = _netTaxText5.PadLeft(_charIndex)
            _exciseText3 = _exciseText5.PadLeft(_charIndex)
            _creditCostText3 = _creditCostText5.PadLeft(_charIndex)
            _creditCFormSlot3 = _creditCFormSlot5.PadLeft(_charIndex)
            _amountSlot3 = _amountSlot5.PadLeft(_charIndex)
            _datePaidText3 = _datePaidText5.PadLeft(_charIndex)

            ' Slots 4 and 5 are emptied rather than padded. They add no width to the quarterly
            ' lines and count as 0 in the totals, which matches the five-group quarterly rule.
            bname4 = ""
            _taxPriceText4 = ""
            _taxQuantityText4 = ""
            _taxRateText4 = ""
            _taxOutputText4 = ""
            _paymentOut4 = ""
            _paymentPrice4 = ""
            _paymentQuantity4 = ""
            _paymentRate4 = ""
            _pageSpace4 = ""
            _totalText4 = ""
            _costText4 = ""
            _capitalAmount4 = ""
            _taxReadText4 = ""
            _taxUnreadText4 = ""
            _creditBillFormSlot4 = ""
            _creditDateSlot4 = ""
            _totalCreditSlot4 = ""
            _taxPaidText4 = ""
            _netTaxText4 = ""
            _exciseText4 = ""
            _creditCostText4 = ""
            _creditCFormSlot4 = ""
            Rate4Amount = ""

            _datePaidText4 = ""

            bname5 = ""
            _taxPriceText5 = ""
            _taxQuantityText5 = ""
            _taxRateText5 = ""
            _taxOutputText5 = ""
            _paymentOut5 = ""
            _paymentPrice5 = ""
            _paymentQuantity5 = ""
            _paymentRate5 = ""
            _pageSpace5 = ""

            _totalText5 = ""
            _costText5 = ""
            _capitalAmount5 = ""
            _taxReadText5 = ""
            _taxUnreadText5 = ""
            _creditBillFormSlot5 = ""
            _creditDateSlot5 = ""
            _totalCreditSlot5 = ""
            _taxPaidText5 = ""
            _netTaxText5 = ""
            _exciseText5 = ""
            _creditCostText5 = ""
            _creditCFormSlot5 = ""
            _amountSlot5 = ""

            _datePaidText5 = ""
        End If


        ' Each total is the sum over the six columns of Val of the field. Val reads the leading
        ' number and skips spaces, and an empty field gives 0. The Double result is stored back as
        ' text. For example, "  1200", "   300.5" and four empty fields sum to 1500.5, which
        ' becomes "1500.5" padded to 15 characters.
        _totalText = Val(bname) + Val(bname1) + Val(bname2) + Val(bname3) + Val(bname4) + Val(bname5)
        _totalText = _totalText.PadLeft(_charIndex)
        ' _totalText1 to _totalText4 are the totals of the remaining sales rows, in the same row
        ' order as the printed lines.
        _totalText1 = Val(_taxPriceText) + Val(_taxPriceText1) + Val(_taxPriceText2) + Val(_taxPriceText3) + Val(_taxPriceText4) + Val(_taxPriceText5)
        _totalText1 = _totalText1.PadLeft(_charIndex)
        _totalText2 = Val(_taxQuantityText) + Val(_taxQuantityText1) + Val(_taxQuantityText2) + Val(_taxQuantityText3) + Val(_taxQuantityText4) + Val(_taxQuantityText5)
        _totalText2 = _totalText2.PadLeft(_charIndex)
        _totalText3 = Val(_taxRateText) + Val(_taxRateText1) + Val(_taxRateText2) + Val(_taxRateText3) + Val(_taxRateText4) + Val(_taxRateText5)
        _totalText3 = _totalText3.PadLeft(_charIndex)
        _totalText4 = Val(_taxOutputText) + Val(_taxOutputText1) + Val(_taxOutputText2) + Val(_taxOutputText3) + Val(_taxOutputText4) + Val(_taxOutputText5)
        _totalText4 = _totalText4.PadLeft(_charIndex)
        ' The CST total pairs CstNumber with _costText1 to _costText5, matching the fields printed
        ' on the CST TURNOVER line.
        _totalText5 = Val(CstNumber) + Val(_costText1) + Val(_costText2) + Val(_costText3) + Val(_costText4) + Val(_costText5)
        _totalText5 = _totalText5.PadLeft(_charIndex)


        ' _totalText6 to _totalText10 hold the totals of the five purchase rows, in printed order.
        _totalText6 = Val(_paymentOut) + Val(_paymentOut1) + Val(_paymentOut2) + Val(_paymentOut3) + Val(_paymentOut4) + Val(_paymentOut5)
        _totalText6 = _totalText6.PadLeft(_charIndex)
        _totalText7 = Val(_paymentPrice) + Val(_paymentPrice1) + Val(_paymentPrice2) + Val(_paymentPrice3) + Val(_paymentPrice4) + Val(_paymentPrice5)
        _totalText7 = _totalText7.PadLeft(_charIndex)
        _totalText8 = Val(_paymentQuantity) + Val(_paymentQuantity1) + Val(_paymentQuantity2) + Val(_paymentQuantity3) + Val(_paymentQuantity4) + Val(_paymentQuantity5)
        _totalText8 = _totalText8.PadLeft(_charIndex)
        _totalText9 = Val(_paymentRate) + Val(_paymentRate1) + Val(_paymentRate2) + Val(_paymentRate3) + Val(_paymentRate4) + Val(_paymentRate5)
        _totalText9 = _totalText9.PadLeft(_charIndex)
        _totalText10 = Val(_pageSpace) + Val(_pageSpace1) + Val(_pageSpace2) + Val(_pageSpace3) + Val(_pageSpace4) + Val(_pageSpace5)
        _totalText10 = _totalText10.PadLeft(_charIndex)



        ' The capital goods total pairs cap with _capitalAmount1 to _capitalAmount5.
        _totalText11 = Val(cap) + Val(_capitalAmount1) + Val(_capitalAmount2) + Val(_capitalAmount3) + Val(_capitalAmount4) + Val(_capitalAmount5)
        _totalText11 = _totalText11.PadLeft(_charIndex)
        ' SummaryValue12 onward continue the totals for the goods and tax rows. Each one sums
        ' exactly the six fields printed on its line.
        SummaryValue12 = Val(_taxReadText) + Val(_taxReadText1) + Val(_taxReadText2) + Val(_taxReadText3) + Val(_taxReadText4) + Val(_taxReadText5)
        SummaryValue12 = SummaryValue12.PadLeft(_charIndex)
        SummaryValue13 = Val(_taxUnreadText) + Val(_taxUnreadText1) + Val(_taxUnreadText2) + Val(_taxUnreadText3) + Val(_taxUnreadText4) + Val(_taxUnreadText5)
        SummaryValue13 = SummaryValue13.PadLeft(_charIndex)
        SummaryValue14 = Val(_taxPaidText) + Val(_taxPaidText1) + Val(_taxPaidText2) + Val(_taxPaidText3) + Val(_taxPaidText4) + Val(_taxPaidText5)
        SummaryValue14 = SummaryValue14.PadLeft(_charIndex)
        SummaryValue15 = Val(_creditBillForm) + Val(_creditBillFormSlot1) + Val(_creditBillFormSlot2) + Val(_creditBillFormSlot3) + Val(_creditBillFormSlot4) + Val(_creditBillFormSlot5)
        SummaryValue15 = SummaryValue15.PadLeft(_charIndex)
        SummaryValue16 = Val(_creditDate) + Val(_creditDateSlot1) + Val(_creditDateSlot2) + Val(_creditDateSlot3) + Val(_creditDateSlot4) + Val(_creditDateSlot5)
        SummaryValue16 = SummaryValue16.PadLeft(_charIndex)
        SummaryValue17 = Val(_totalCredit) + Val(_totalCreditSlot1) + Val(_totalCreditSlot2) + Val(_totalCreditSlot3) + Val(_totalCreditSlot4) + Val(_totalCreditSlot5)
        SummaryValue17 = SummaryValue17.PadLeft(_charIndex)
        SummaryValue18 = Val(_netTaxText) + Val(_netTaxText1) + Val(_netTaxText2) + Val(_netTaxText3) + Val(_netTaxText4) + Val(_netTaxText5)
        SummaryValue18 = SummaryValue18.PadLeft(_charIndex)
        SummaryValue19 = Val(_exciseText) + Val(_exciseText1) + Val(_exciseText2) + Val(_exciseText3) + Val(_exciseText4) + Val(_exciseText5)
        SummaryValue19 = SummaryValue19.PadLeft(_charIndex)
        SummaryValue20 = Val(_creditCostText) + Val(_creditCostText1) + Val(_creditCostText2) + Val(_creditCostText3) + Val(_creditCostText4) + Val(_creditCostText5)
        SummaryValue20 = SummaryValue20.PadLeft(_charIndex)

        SummaryValue21 = Val(_creditCForm) + Val(_creditCFormSlot1) + Val(_creditCFormSlot2) + Val(_creditCFormSlot3) + Val(_creditCFormSlot4) + Val(_creditCFormSlot5)
        SummaryValue21 = SummaryValue21.PadLeft(_charIndex)
        ' The amount-paid total sums the irregularly named amount fields, in the same order as the
        ' AMOUNT PAID line.
        SummaryValue22 = Val(AmountText) + Val(Rate1Amount) + Val(_amountSlot2) + Val(_amountSlot3) + Val(Rate4Amount) + Val(_amountSlot5)
        SummaryValue22 = SummaryValue22.PadLeft(_charIndex)

        ' This is the quarterly rule: a 10-dash group followed by four groups of a space and 9
        ' dashes. That gives five 10-character columns, lining up with four data columns and the
        ' total.
        Dim str As String = "---------- --------- --------- --------- ---------"

        ' In the wide layout, CondenceOff is appended to the last field of each line, closing the
        ' mode that the column-0 CondenceOn prefix opened.
        If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
            ' The wide rule is 15 dashes followed by six groups of a space and 14 dashes. That
            ' gives seven 15-character columns, and it is itself wrapped in CondenceOn and
            ' CondenceOff.
            str = CondenceOn & "--------------- -------------- -------------- -------------- -------------- -------------- --------------" & CondenceOff
            ' Padding again here changes nothing, because each total was already padded. Only the
            ' appended CondenceOff matters.
            _totalText = _totalText.PadLeft(_charIndex) & CondenceOff
            _totalText1 = _totalText1.PadLeft(_charIndex) & CondenceOff
            _totalText2 = _totalText2.PadLeft(_charIndex) & CondenceOff
            _totalText3 = _totalText3.PadLeft(_charIndex) & CondenceOff
            _totalText4 = _totalText4.PadLeft(_charIndex) & CondenceOff
            _totalText5 = _totalText5.PadLeft(_charIndex) & CondenceOff
            _totalText6 = _totalText6.PadLeft(_charIndex) & CondenceOff
            _totalText7 = _totalText7.PadLeft(_charIndex) & CondenceOff
            _totalText8 = _totalText8.PadLeft(_charIndex) & CondenceOff
            _totalText9 = _totalText9.PadLeft(_charIndex) & CondenceOff
            _totalText10 = _totalText10.PadLeft(_charIndex) & CondenceOff
            _totalText11 = _totalText11.PadLeft(_charIndex) & CondenceOff
            SummaryValue12 = SummaryValue12.PadLeft(_charIndex) & CondenceOff
            SummaryValue13 = SummaryValue13.PadLeft(_charIndex) & CondenceOff
            SummaryValue14 = SummaryValue14.PadLeft(_charIndex) & CondenceOff
            SummaryValue15 = SummaryValue15.PadLeft(_charIndex) & CondenceOff
            SummaryValue16 = SummaryValue16.PadLeft(_charIndex) & CondenceOff
            SummaryValue17 = SummaryValue17.PadLeft(_charIndex) & CondenceOff
            SummaryValue18 = SummaryValue18.PadLeft(_charIndex) & CondenceOff
            SummaryValue19 = SummaryValue19.PadLeft(_charIndex) & CondenceOff
            SummaryValue20 = SummaryValue20.PadLeft(_charIndex) & CondenceOff
            SummaryValue21 = SummaryValue21.PadLeft(_charIndex) & CondenceOff
            SummaryValue22 = SummaryValue22.PadLeft(_charIndex) & CondenceOff
            ' The date row has no total, so its last field, _datePaidText5, carries the
            ' CondenceOff instead.
            _datePaidText5 = _datePaidText5.PadLeft(_charIndex) & CondenceOff
        End If

        ' Every row is a 28-character label, then the six column fields in order, then the row
        ' total. In the quarterly layout, fields 4 and 5 are empty and add nothing to the line.
        addline("TOTAL TURNOVER            : " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & _totalText)
        ' The order of the addline calls is the printed order; moving a call moves its row on the
        ' page.
        addline("ADJUSTMENT                : " & _taxPriceText & _taxPriceText1 & _taxPriceText2 & _taxPriceText3 & _taxPriceText4 & _taxPriceText5 & _totalText1)

        addline(" ")
        ' The blank prefix indents the rule past the label area so the dashes sit under the value
        ' columns.
        addline("                            " & str)
        addline("Net TURNOVER              : " & _taxQuantityText & _taxQuantityText1 & _taxQuantityText2 & _taxQuantityText3 & _taxQuantityText4 & _taxQuantityText5 & _totalText2)
        addline("DEDUCTION                 : " & _taxRateText & _taxRateText1 & _taxRateText2 & _taxRateText3 & _taxRateText4 & _taxRateText5 & _totalText3)

        addline(" ")
        addline("                            " & str)
        ' Taxable turnover closes the sales figures. The CST row below shares the same column
        ' layout.
        addline("TAXABLE TURNOVER          : " & _taxOutputText & _taxOutputText1 & _taxOutputText2 & _taxOutputText3 & _taxOutputText4 & _taxOutputText5 & _totalText4)
        addline(" ")
        ' The CST row starts with CstNumber rather than a text field named like the other rows,
        ' and its total is _totalText5.
        addline("CST TURNOVER              : " & CstNumber & _costText1 & _costText2 & _costText3 & _costText4 & _costText5 & _totalText5)


        addline("                            " & str)
        addline(" ")
        ' The purchase section opens with a heading wrapped in DoubleWidthOn and DoubleWidthOff.
        ' The rows below reuse the same label width and column order as the sales section.
        addline(DoubleWidthOn & "PURCHASE" & DoubleWidthOff)

        ' The purchase rows use the _payment fields and _pageSpace, with totals _totalText6 to
        ' _totalText10.
        addline("TOTAL TURNOVER            : " & _paymentOut & _paymentOut1 & _paymentOut2 & _paymentOut3 & _paymentOut4 & _paymentOut5 & _totalText6)
        addline("ADJUSTMENT                : " & _paymentPrice & _paymentPrice1 & _paymentPrice2 & _paymentPrice3 & _paymentPrice4 & _paymentPrice5 & _totalText7)

        addline(" ")
        addline("                            " & str)
        addline("Net TURNOVER              : " & _paymentQuantity & _paymentQuantity1 & _paymentQuantity2 & _paymentQuantity3 & _paymentQuantity4 & _paymentQuantity5 & _totalText8)
        addline("DEDUCTION                 : " & _paymentRate & _paymentRate1 & _paymentRate2 & _paymentRate3 & _paymentRate4 & _paymentRate5 & _totalText9)

        addline(" ")
        addline("                            " & str)
        addline("TAXABLE TURNOVER          : " & _pageSpace & _pageSpace1 & _pageSpace2 & _pageSpace3 & _pageSpace4 & _pageSpace5 & _totalText10)
        addline(" ")
        ' These three rows extend the purchase figures. The capital goods row pairs cap with the
        ' _capitalAmount fields, and the RD and URD rows use the _taxReadText and _taxUnreadText
        ' sets.
        addline("Capital goods             : " & cap & _capitalAmount1 & _capitalAmount2 & _capitalAmount3 & _capitalAmount4 & _capitalAmount5 & _totalText11)
        addline("Taxable goods for RD      : " & _taxReadText & _taxReadText1 & _taxReadText2 & _taxReadText3 & _taxReadText4 & _taxReadText5 & SummaryValue12)
        addline("Taxable goods for URD     : " & _taxUnreadText & _taxUnreadText1 & _taxUnreadText2 & _taxUnreadText3 & _taxUnreadText4 & _taxUnreadText5 & SummaryValue13)

        addline(" ")
        addline("                            " & str)
        ' The tax-payable section gets its own double-width heading after a rule.
        addline(DoubleWidthOn & "TAX PAYABLE" & DoubleWidthOff)
        addline("TOTAL TAX PAYABLE         : " & _taxPaidText & _taxPaidText1 & _taxPaidText2 & _taxPaidText3 & _taxPaidText4 & _taxPaidText5 & SummaryValue14)
        ' The credit brought-forward and during-period rows use the _creditBillForm and
        ' _creditDate sets. Their totals are SummaryValue15 and SummaryValue16.
        addline("TAX CREDIT B/F            : " & _creditBillForm & _creditBillFormSlot1 & _creditBillFormSlot2 & _creditBillFormSlot3 & _creditBillFormSlot4 & _creditBillFormSlot5 & SummaryValue15)
        addline("TAX CREDIT DURING PERIOD  : " & _creditDate & _creditDateSlot1 & _creditDateSlot2 & _creditDateSlot3 & _creditDateSlot4 & _creditDateSlot5 & SummaryValue16)

        addline(" ")
        addline("                            " & str)
        ' The total credit row is set off by a rule above it and is summed into SummaryValue17.
        addline("TOTAL CREDIT              : " & _totalCredit & _totalCreditSlot1 & _totalCreditSlot2 & _totalCreditSlot3 & _totalCreditSlot4 & _totalCreditSlot5 & SummaryValue17)

        addline(" ")
        ' These four rows print net tax, excess credit, credit against CST and credit carried
        ' forward, each with its own SummaryValue total.
        addline("NET TAX PAYABLE           : " & _netTaxText & _netTaxText1 & _netTaxText2 & _netTaxText3 & _netTaxText4 & _netTaxText5 & SummaryValue18)
        addline("EXCESS OF TAX CREDIT      : " & _exciseText & _exciseText1 & _exciseText2 & _exciseText3 & _exciseText4 & _exciseText5 & SummaryValue19)
        addline("TAX CREDIT AGAINST CST    : " & _creditCostText & _creditCostText1 & _creditCostText2 & _creditCostText3 & _creditCostText4 & _creditCostText5 & SummaryValue20)
        addline("TAX CREDIT C/F            : " & _creditCForm & _creditCFormSlot1 & _creditCFormSlot2 & _creditCFormSlot3 & _creditCFormSlot4 & _creditCFormSlot5 & SummaryValue21)
        ' The amount row prints the mixed-name amount fields in slot order, followed by
        ' SummaryValue22.
        addline("AMOUNT PAID               : " & AmountText & Rate1Amount & _amountSlot2 & _amountSlot3 & Rate4Amount & _amountSlot5 & SummaryValue22)
        ' The date row prints only the six date fields and has no total column, since dates are
        ' not summed.
        addline("DATE OF PAYMENT           : " & _datePaidText & _datePaidText1 & _datePaidText2 & _datePaidText3 & _datePaidText4 & _datePaidText5)
        ' A final rule closes the summary block, using the same rule text as the other separators.
        addline("                            " & str)

    End Sub
End Class
