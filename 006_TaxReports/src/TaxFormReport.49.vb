' Builds a fixed-width text summary of a tax return from six bound data sets. For each period row
' it finds the record dated on that period's first day. It copies that record's figures into one
' of up to five column slots held in class fields. It then writes sales, purchase, entry-tax and
' tax-payable sections through addline. Running totals kept in fields grow on every call except
' the m1 = 21 call, which reads them back as its first column, so that call depends on earlier
' calls having filled them.
#Region " Class for Reports "

Partial Public Class TaxFormReport

    ''' <summary>
    ''' Fills and prints one block of the report for period rows m1 to m2, using column slots 0 to
    ''' 4. Several values get special handling: m1 of 4, 9, 2 or 1 fixes which row feeds which slot;
    ''' m1 = 2 with m2 = 3 adds a year-end record and derives two columns; m1 = 1 with m2 = 4 puts
    ''' the running totals in the last column; m1 = 12 is treated as 0; m1 = m2 = 21 prints a
    ''' three-column table and returns early. Every figure ends up as text padded to _charIndex
    ''' characters.
    ''' </summary>
    Sub BuildTaxReport(ByVal m1 As Integer, ByVal m2 As Integer)
        ' With this in force, a runtime error in any statement is skipped and execution continues
        ' with the next statement. Examples are a failed cast of a column value or a row index
        ' outside the table. The variable that statement would have set keeps its previous value,
        ' and the report is still printed.
        On Error Resume Next
        ' bp1 to bp6 hold the positions returned by Find for the six sources. v, c, q, f and nf
        ' hold the row numbers that feed slots 0 to 4. As procedure locals they start at 0 on
        ' every call, which matters for the mappings that leave some of them unset.
        Dim bp1, bp2, bp3, bp4, bp5, bp6, v, c, q, f, nf As Integer
        ' m is the month and r the calendar year of the date being searched for in the current
        ' pass.
        Dim m, r As String

        ' The three-column layout is used for the m1 = m2 = 21 call and every other call gets five
        ' value columns. Each value cell is ten characters wide, matching _charIndex and the
        ' ten-dash runs in the separator lines. The label cell is 21 characters, which is why the
        ' section titles are padded right to 21.
        If m1 = 21 And m2 = 21 Then
            addline("|" & BoldOn & "SALES".PadRight(21) & BoldOff & "|          |          |          |")
        Else
            ' Five value columns follow the label cell here, one per slot.
            addline("|" & BoldOn & "SALES".PadRight(21) & BoldOff & "|          |          |          |          |          |")
        End If
        ' varblank is called before the five-column layout only; the m1 = m2 = 21 call skips it
        ' and goes straight to its lookups.
        If Not (m1 = 21 And m2 = 21) Then
            varblank()
        End If
        ' Width that every cell is padded to with PadLeft. PadLeft never truncates, so a value
        ' longer than ten characters widens its cell and pushes the following pipes out of line.
        _charIndex = 10
        ' m1 = 12 becomes 0 here, before the slot mapping below is chosen, so none of the mapping
        ' lines apply. v, c, q, f and nf all stay 0 and row 0 is the one row the Select Case
        ' matches, landing in slot 0. Rows 1 to m2 are looked up but copied into no slot.
        If m1 = 12 Then : m1 = 0 : End If
        ' _rowIndex is a class field rather than a local, so its value is visible to other
        ' members; after the loop it is m2 + 1. Each pass turns the row number into a date and
        ' looks that date up in all six sources. It then copies the found records into the slot
        ' chosen by the Select Case.
        For _rowIndex = m1 To m2
            ' Each pass starts from the financial year and the row number as the month; the lines
            ' below adjust both.
            r = "" : r = FinancialYear
            m = CType(_rowIndex, String)
            ' Row 13 stands for January of the following year. Example: FinancialYear 2023 gives r
            ' = 2024 and m = 1, which pads to the search key 01/01/2024. FinancialYear has to be
            ' numeric text for the Double conversion to give a year.
            If CType(m, Double) = 13 Then
                r = (CType(FinancialYear, Double)) + 1 : m = 1
            End If
            ' Rows 1 to 3 are January to March, which fall in the calendar year after the
            ' financial year; rows 4 to 12 keep FinancialYear. Example with FinancialYear 2023:
            ' row 2 searches 01/02/2024 and row 9 searches 01/09/2023.
            If _rowIndex > 0 And _rowIndex < 4 Then
                r = (CType(FinancialYear, Double)) + 1
            End If
            ' For a Quarterly data set, rows 1 to 4 are quarters rather than months and are
            ' remapped to each quarter's first month. Rows 1, 2 and 3 become April, July and
            ' October of the financial year, and row 4 becomes January of the next year. The year
            ' is set again for rows 1 to 3 because the step above moved them into the next year.
            ' The type is read from the first row of _dataSet on every pass.
            If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then
                If _rowIndex = 1 Then
                    m = "04" : r = FinancialYear
                ElseIf _rowIndex = 2 Then
                    m = "07" : r = FinancialYear
                ElseIf _rowIndex = 3 Then
                    m = "10" : r = FinancialYear
                ElseIf _rowIndex = 4 Then
                    m = "01"
                    r = (CType(FinancialYear, Double)) + 1
                ElseIf _rowIndex = 21 Then
                    ' Row 21 of a Quarterly run skips the monthly lookup and jumps to the inn
                    ' label inside the slot-1 case, where the year-end record is fetched instead.
                    GoTo inn
                End If
            End If
            ' Pads the month to two digits so the key has the day/month/year form. For example,
            ' row 2 of a Quarterly run with FinancialYear 2023 gives 01/07/2023.
            m = m.PadLeft(2, "0")
            ' Each source is searched for the record whose fromdat equals the key; Find returns
            ' the matching position or -1, and every copy below checks for -1. When a source has
            ' no items the search is skipped and its bp value keeps what it held before, 0 on the
            ' first pass. The position is used directly as a row number of the matching data set's
            ' first table, so each binding source has to list that table's rows in the same order.
            If _assessesBindingSource.Count > 0 Then : _assessesBindingSource.MoveFirst() : bp1 = _assessesBindingSource.Find("fromdat", "01/" & m & "/" & r) : End If
            If _assessBindingSource.Count > 0 Then : _assessBindingSource.MoveFirst() : bp2 = _assessBindingSource.Find("fromdat", "01/" & m & "/" & r) : End If
            If _ownerBinding.Count > 0 Then : _ownerBinding.MoveFirst() : bp3 = _ownerBinding.Find("fromdat", "01/" & m & "/" & r) : End If
            If _bankBindingSource.Count > 0 Then : _bankBindingSource.MoveFirst() : bp4 = _bankBindingSource.Find("fromdat", "01/" & m & "/" & r) : End If
            If _accountBindingSource.Count > 0 Then : _accountBindingSource.MoveFirst() : bp5 = _accountBindingSource.Find("fromdat", "01/" & m & "/" & r) : End If
            If _bindingSource6.Count > 0 Then : _bindingSource6.MoveFirst() : bp6 = _bindingSource6.Find("fromdat", "01/" & m & "/" & r) : End If
            ' Chooses which row feeds which slot; in a single-line If every colon-separated
            ' statement belongs to the Then part. With m1 = 4, rows 4 to 8 fill slots 0 to 4. With
            ' m1 = 9, rows 9 to 13 fill them, so September lands in slot 0 and January of the next
            ' year (row 13) in slot 4.
            If m1 = 4 Then v = 4 : c = 5 : q = 6 : f = 7 : nf = 8
            If m1 = 9 Then v = 9 : c = 10 : q = 11 : f = 12 : nf = 13
            ' With m1 = 2, row 2 fills slot 0 and row 3 fills slot 1. q, f and nf are 0, which no
            ' row of this loop reaches, so slots 2 to 4 come from the year-end jump and the
            ' derivations after the loop.
            If m1 = 2 Then v = 2 : c = 3 : q = 0 : f = 0 : nf = 0
            ' With m1 = 1, rows 1 to 4 fill slots 0 to 3 and nf is left at 0, so slot 4 is not
            ' filled in the loop. When m2 = 4 it receives the running totals after the loop.
            If m1 = 1 Then v = 1 : c = 2 : q = 3 : f = 4
            ' Select Case runs the first Case whose value equals the row, so when several of v to
            ' nf share a value the earliest case wins. Each case copies the same set of columns
            ' from the six found records into its own slot's fields.
            Select Case _rowIndex
                ' Slot 0: its fields carry no numeric suffix. Its CST, capital-goods and
                ' amount-paid cells are CstNumber, cap and AmountText.
                Case v
                    ' Sales figures come from the first source: s1 prints as TOTAL TURNOVER, s11
                    ' as ADJUSTMENT, s10 as NET TURNOVER, s9 as DEDUCTION and s12 as TAXABLE
                    ' TURNOVER. Each value is padded to the column width as soon as it is read.
                    If bp1 <> -1 Then
                        bname = _assessesDataSet.Tables(0).Rows(bp1).Item("s1")
                        bname = bname.PadLeft(_charIndex)

                        _taxPriceText = _assessesDataSet.Tables(0).Rows(bp1).Item("s11")
                        _taxPriceText = _taxPriceText.PadLeft(_charIndex)

                        _taxQuantityText = _assessesDataSet.Tables(0).Rows(bp1).Item("s10")
                        _taxQuantityText = _taxQuantityText.PadLeft(_charIndex)

                        _taxRateText = _assessesDataSet.Tables(0).Rows(bp1).Item("s9")
                        _taxRateText = _taxRateText.PadLeft(_charIndex)

                        _taxOutputText = _assessesDataSet.Tables(0).Rows(bp1).Item("s12")
                        _taxOutputText = _taxOutputText.PadLeft(_charIndex)

                        ' Purchase figures come from the same record. p1, p11, p10, p9 and p12
                        ' print in the PURCHASE section as total turnover, adjustment, net
                        ' turnover, deduction and taxable turnover.
                        _paymentOut = _assessesDataSet.Tables(0).Rows(bp1).Item("p1")
                        _paymentOut = _paymentOut.PadLeft(_charIndex)

                        _paymentPrice = _assessesDataSet.Tables(0).Rows(bp1).Item("p11")
                        _paymentPrice = _paymentPrice.PadLeft(_charIndex)

                        _paymentQuantity = _assessesDataSet.Tables(0).Rows(bp1).Item("p10")
                        _paymentQuantity = _paymentQuantity.PadLeft(_charIndex)

                        _paymentRate = _assessesDataSet.Tables(0).Rows(bp1).Item("p9")
                        _paymentRate = _paymentRate.PadLeft(_charIndex)

                        _pageSpace = _assessesDataSet.Tables(0).Rows(bp1).Item("p12")
                        _pageSpace = _pageSpace.PadLeft(_charIndex)

                    End If
                    ' The second source holds the rate-wise sales. When its optn is "1" the
                    ' figures are read from the tot columns and labelled Incl.Tax; otherwise the
                    ' to columns are used and labelled Excl.Tax. Columns 1 to 4 print against the
                    ' 1 %, 4 %, 12.5 % and Other % rows.
                    If bp2 <> -1 Then
                        If _assessDataSet.Tables(0).Rows(bp2).Item("optn") = "1" Then
                            _salesInExempt = " Incl.Tax"
                            arperc1 = _assessDataSet.Tables(0).Rows(bp2).Item("tot1")
                            arperc4 = _assessDataSet.Tables(0).Rows(bp2).Item("tot2")
                            arperc125 = _assessDataSet.Tables(0).Rows(bp2).Item("tot3")
                            arpercoth = _assessDataSet.Tables(0).Rows(bp2).Item("tot4")


                            ' CST turnover is the sum of column 6, printed as against C/D, and
                            ' column 7, printed as other. The operands are Objects, so + adds them
                            ' when they hold numbers but joins them when both hold text; the
                            ' result follows the column types.
                            CstNumber = _assessDataSet.Tables(0).Rows(bp2).Item("tot6") + _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                            CstNumber = CstNumber.PadLeft(_charIndex)

                            ' The two CST parts are also kept on their own for the CST AGAINST C/D
                            ' and CST OTHER C/D rows. They are padded in the padding pass after
                            ' the loop rather than here.
                            _cessText = _assessDataSet.Tables(0).Rows(bp2).Item("tot6")
                            _cessTotalText = _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                        Else
                            ' Excl.Tax branch: same layout as above, read from the to columns
                            ' instead of the tot columns.
                            _salesInExempt = " Excl.Tax"
                            arperc1 = _assessDataSet.Tables(0).Rows(bp2).Item("to1")
                            arperc4 = _assessDataSet.Tables(0).Rows(bp2).Item("to2")
                            arperc125 = _assessDataSet.Tables(0).Rows(bp2).Item("to3")
                            arpercoth = _assessDataSet.Tables(0).Rows(bp2).Item("to4")


                            CstNumber = _assessDataSet.Tables(0).Rows(bp2).Item("to6") + _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                            CstNumber = CstNumber.PadLeft(_charIndex)

                            _cessText = _assessDataSet.Tables(0).Rows(bp2).Item("to6")
                            _cessTotalText = _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                        End If
                    End If
                    ' The third source holds rate-wise purchases spread over three columns per
                    ' rate, summed through Val. Example: to71 = 1000, to81 = 200 and to91 = 0 give
                    ' pperc1 = 1200. Val reads the leading number of the text, skipping spaces,
                    ' and gives 0 when there is none, so a blank column adds nothing.
                    If bp3 <> -1 Then

                        pperc1 = Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to71")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to81")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to91"))
                        pperc4 = Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to74")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to84")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to94"))
                        pperc125 = Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to712")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to812")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to912"))
                        ppercoth = Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother7")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother8")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother9"))
                        ' Entry-tax turnover starts as purval.
                        entx = _ownerDataSet.Tables(0).Rows(bp3).Item("purval")
                        _purchaseInExempt = " Excl.Tax"
                        ' optn 1 marks tax-inclusive purchases: the label becomes Incl.Tax and
                        ' purtx is added. For example, purval 10000 and purtx 500 give 10500
                        ' before valconvert.
                        If _ownerDataSet.Tables(0).Rows(bp3).Item("optn") = 1 Then
                            _purchaseInExempt = " Incl.Tax"
                            entx = valconvert(Val(entx) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purtx")))
                        End If

                        ' capgood, taxgood1 and taxgood2 print as Capital goods, Taxable goods -
                        ' RD and Taxable goods - URD.
                        cap = _ownerDataSet.Tables(0).Rows(bp3).Item("capgood")
                        cap = cap.PadLeft(_charIndex)

                        _taxReadText = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood1")
                        _taxReadText = _taxReadText.PadLeft(_charIndex)

                        _taxUnreadText = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood2")
                        _taxUnreadText = _taxUnreadText.PadLeft(_charIndex)
                    End If

                    ' The fourth source supplies the credit rows.
                    If bp4 <> -1 Then
                        ' TAX CREDIT B/F is c1 plus stkcrdt, added as numbers through Val. For
                        ' example, 1200 and 300 give 1500, stored as text and padded to six spaces
                        ' followed by 1500.
                        _creditBillForm = Val(_bankDataSet.Tables(0).Rows(bp4).Item("c1")) + (Val(_bankDataSet.Tables(0).Rows(bp4).Item("stkcrdt")))
                        _creditBillForm = _creditBillForm.PadLeft(_charIndex)
                        ' c2 prints as CURRENT TAX CREDIT, c7 as REDUCTION IN CREDIT and c8 as
                        ' AVAILABLE TAX CREDIT. c7 is left unpadded here and padded later with the
                        ' other slots' values.
                        _creditDate = _bankDataSet.Tables(0).Rows(bp4).Item("c2")
                        _creditDate = _creditDate.PadLeft(_charIndex)
                        _readCredit = _bankDataSet.Tables(0).Rows(bp4).Item("c7")
                        _totalCredit = _bankDataSet.Tables(0).Rows(bp4).Item("c8")
                        _totalCredit = _totalCredit.PadLeft(_charIndex)
                    End If

                    ' The fifth source supplies the payable rows: val1 is TOTAL TAX PAYABLE, val4
                    ' NET TAX PAYABLE, val5 EXCESS OF TAX CREDIT, val6 CREDIT ADJ. FOR CST and
                    ' val7 TAX CREDIT C/F.
                    If bp5 <> -1 Then
                        _taxPaidText = _accountDataSet.Tables(0).Rows(bp5).Item("val1")
                        _taxPaidText = _taxPaidText.PadLeft(_charIndex)
                        _netTaxText = _accountDataSet.Tables(0).Rows(bp5).Item("val4")
                        _netTaxText = _netTaxText.PadLeft(_charIndex)

                        _exciseText = _accountDataSet.Tables(0).Rows(bp5).Item("val5")
                        _exciseText = _exciseText.PadLeft(_charIndex)
                        _creditCostText = _accountDataSet.Tables(0).Rows(bp5).Item("val6")
                        _creditCostText = _creditCostText.PadLeft(_charIndex)
                        _creditCForm = _accountDataSet.Tables(0).Rows(bp5).Item("val7")
                        _creditCForm = _creditCForm.PadLeft(_charIndex)
                        ' val182 prints as TDS/ADJUSTMENT and, like c7, is padded later.
                        _taxDeducted = _accountDataSet.Tables(0).Rows(bp5).Item("val182")
                    End If

                    ' The sixth source supplies the payment rows: val24 is AMOUNT PAID and
                    ' dateofpay is DATE OF PAYMENT.
                    If bp6 <> -1 Then
                        AmountText = _dataSet6.Tables(0).Rows(bp6).Item("val24")
                        AmountText = AmountText.PadLeft(_charIndex)
                        _datePaidText = _dataSet6.Tables(0).Rows(bp6).Item("dateofpay")
                        _datePaidText = _datePaidText.PadLeft(_charIndex)
                        ' INTEREST & PENALTY is val2 plus val3, added as numbers through Val.
                        Intr = Val(_dataSet6.Tables(0).Rows(bp6).Item("val2")) + Val(_dataSet6.Tables(0).Rows(bp6).Item("val3"))
                        ' OUTSTAND'G/EXCESS PAID is val26 when val25 is 0, and val25 negated
                        ' otherwise. Example: val25 = 0 with val26 = 750 gives 750, and val25 =
                        ' 200 gives -200. IIf evaluates both branches before choosing, so both
                        ' columns are read either way.
                        _amountExempt = IIf(Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) = 0, Val(_dataSet6.Tables(0).Rows(bp6).Item("val26")), Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) * -1)

                    End If

                ' Slot 1, fields with suffix 1. Label 1 marks its start so the Quarterly row-21
                ' path can jump back here after switching to the year-end record and fill this
                ' slot from it.
                Case c
1:
                    If bp1 <> -1 Then
                        bname1 = _assessesDataSet.Tables(0).Rows(bp1).Item("s1")
                        bname1 = bname1.PadLeft(_charIndex)

                        _taxPriceText1 = _assessesDataSet.Tables(0).Rows(bp1).Item("s11")
                        _taxPriceText1 = _taxPriceText1.PadLeft(_charIndex)

                        _taxQuantityText1 = _assessesDataSet.Tables(0).Rows(bp1).Item("s10")
                        _taxQuantityText1 = _taxQuantityText1.PadLeft(_charIndex)

                        _taxRateText1 = _assessesDataSet.Tables(0).Rows(bp1).Item("s9")
                        _taxRateText1 = _taxRateText1.PadLeft(_charIndex)

                        _taxOutputText1 = _assessesDataSet.Tables(0).Rows(bp1).Item("s12")
                        _taxOutputText1 = _taxOutputText1.PadLeft(_charIndex)

                        _paymentOut1 = _assessesDataSet.Tables(0).Rows(bp1).Item("p1")
                        _paymentOut1 = _paymentOut1.PadLeft(_charIndex)

                        _paymentPrice1 = _assessesDataSet.Tables(0).Rows(bp1).Item("p11")
                        _paymentPrice1 = _paymentPrice1.PadLeft(_charIndex)

                        _paymentQuantity1 = _assessesDataSet.Tables(0).Rows(bp1).Item("p10")
                        _paymentQuantity1 = _paymentQuantity1.PadLeft(_charIndex)

                        _paymentRate1 = _assessesDataSet.Tables(0).Rows(bp1).Item("p9")
                        _paymentRate1 = _paymentRate1.PadLeft(_charIndex)

                        _pageSpace1 = _assessesDataSet.Tables(0).Rows(bp1).Item("p12")
                        _pageSpace1 = _pageSpace1.PadLeft(_charIndex)

                    End If

                    ' Rate-wise sales and CST for slot 1, with the same optn rule choosing the tot
                    ' or to columns.
                    If bp2 <> -1 Then
                        If _assessDataSet.Tables(0).Rows(bp2).Item("optn") = "1" Then
                            _salesInExempt1 = " Incl.Tax"
                            arperc11 = _assessDataSet.Tables(0).Rows(bp2).Item("tot1")
                            arperc41 = _assessDataSet.Tables(0).Rows(bp2).Item("tot2")
                            arperc121 = _assessDataSet.Tables(0).Rows(bp2).Item("tot3")
                            arpercoth1 = _assessDataSet.Tables(0).Rows(bp2).Item("tot4")


                            _costText1 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6") + _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                            _costText1 = _costText1.PadLeft(_charIndex)

                            _cessText1 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6")
                            _cessTotalText1 = _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                        Else
                            _salesInExempt1 = " Excl.Tax"
                            arperc11 = _assessDataSet.Tables(0).Rows(bp2).Item("to1")
                            arperc41 = _assessDataSet.Tables(0).Rows(bp2).Item("to2")
                            arperc121 = _assessDataSet.Tables(0).Rows(bp2).Item("to3")
                            arpercoth1 = _assessDataSet.Tables(0).Rows(bp2).Item("to4")


                            _costText1 = _assessDataSet.Tables(0).Rows(bp2).Item("to6") + _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                            _costText1 = _costText1.PadLeft(_charIndex)

                            _cessText1 = _assessDataSet.Tables(0).Rows(bp2).Item("to6")
                            _cessTotalText1 = _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                        End If
                    End If

                    If bp3 <> -1 Then
                        ' Slots 1 to 4 pass the rate-wise purchase sums through valconvert, while
                        ' slot 0 stores the plain Val sum.
                        pperc11 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to71")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to81")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to91")))
                        pperc41 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to74")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to84")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to94")))
                        pperc121 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to712")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to812")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to912")))
                        ppercoth1 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother7")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother8")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother9")))
                        ' entx1 starts from Val of purval and, for optn 1, gets purtx added before
                        ' valconvert.
                        entx1 = Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purval"))
                        _purchaseInExempt1 = " Excl.Tax"
                        If _ownerDataSet.Tables(0).Rows(bp3).Item("optn") = 1 Then
                            _purchaseInExempt1 = " Incl.Tax"
                            entx1 = valconvert(Val(entx1) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purtx")))
                        End If

                        _capitalAmount1 = _ownerDataSet.Tables(0).Rows(bp3).Item("capgood")
                        _capitalAmount1 = _capitalAmount1.PadLeft(_charIndex)

                        _taxReadText1 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood1")
                        _taxReadText1 = _taxReadText1.PadLeft(_charIndex)

                        _taxUnreadText1 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood2")
                        _taxUnreadText1 = _taxUnreadText1.PadLeft(_charIndex)
                    End If

                    If bp4 <> -1 Then
                        ' Same credit mapping as slot 0, stored in the Slot1 fields.
                        _creditBillFormSlot1 = Val(_bankDataSet.Tables(0).Rows(bp4).Item("c1")) + (Val(_bankDataSet.Tables(0).Rows(bp4).Item("stkcrdt")))
                        _creditBillFormSlot1 = _creditBillFormSlot1.PadLeft(_charIndex)
                        _creditDateSlot1 = _bankDataSet.Tables(0).Rows(bp4).Item("c2")
                        _creditDateSlot1 = _creditDateSlot1.PadLeft(_charIndex)
                        _readCredit1 = _bankDataSet.Tables(0).Rows(bp4).Item("c7")
                        _totalCreditSlot1 = _bankDataSet.Tables(0).Rows(bp4).Item("c8")
                        _totalCreditSlot1 = _totalCreditSlot1.PadLeft(_charIndex)
                    End If

                    ' Same payable mapping as slot 0, stored in the suffix-1 and Slot1 fields.
                    If bp5 <> -1 Then
                        _taxPaidText1 = _accountDataSet.Tables(0).Rows(bp5).Item("val1")
                        _taxPaidText1 = _taxPaidText1.PadLeft(_charIndex)
                        _netTaxText1 = _accountDataSet.Tables(0).Rows(bp5).Item("val4")
                        _netTaxText1 = _netTaxText1.PadLeft(_charIndex)

                        _exciseText1 = _accountDataSet.Tables(0).Rows(bp5).Item("val5")
                        _exciseText1 = _exciseText1.PadLeft(_charIndex)
                        _creditCostText1 = _accountDataSet.Tables(0).Rows(bp5).Item("val6")
                        _creditCostText1 = _creditCostText1.PadLeft(_charIndex)
                        _creditCFormSlot1 = _accountDataSet.Tables(0).Rows(bp5).Item("val7")
                        _creditCFormSlot1 = _creditCFormSlot1.PadLeft(_charIndex)
                        _taxDeductedSlot1 = _accountDataSet.Tables(0).Rows(bp5).Item("val182")
                    End If

                    If bp6 <> -1 Then
                        ' Slot 1's amount paid is kept in Rate1Amount, not in a field with a
                        ' suffix-1 name.
                        Rate1Amount = _dataSet6.Tables(0).Rows(bp6).Item("val24")
                        Rate1Amount = Rate1Amount.PadLeft(_charIndex)
                        _datePaidText1 = _dataSet6.Tables(0).Rows(bp6).Item("dateofpay")
                        _datePaidText1 = _datePaidText1.PadLeft(_charIndex)
                        Intr1 = Val(_dataSet6.Tables(0).Rows(bp6).Item("val2")) + Val(_dataSet6.Tables(0).Rows(bp6).Item("val3"))
                        _amountExempt1 = IIf(Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) = 0, Val(_dataSet6.Tables(0).Rows(bp6).Item("val26")), Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) * -1)
                    End If
                    ' In the m1 = 2, m2 = 3 block, row 3 also fetches the year-end record after
                    ' filling slot 1. The same inner code is entered from row 21 of a Quarterly
                    ' run through the inn label, whatever m1 and m2 are.
                    If m1 = 2 And m2 = 3 Then
' The year-end key is 31 March of the year after FinancialYear, for example 31/03/2024 when
' FinancialYear is 2023.
inn:
                        r = (CType(FinancialYear, Double)) + 1

                        ' All six positions are replaced by the year-end record's positions, with
                        ' the same empty-source rule as the monthly lookup.
                        If _assessesBindingSource.Count > 0 Then : _assessesBindingSource.MoveFirst() : bp1 = _assessesBindingSource.Find("fromdat", "31/03/" & r) : End If
                        If _assessBindingSource.Count > 0 Then : _assessBindingSource.MoveFirst() : bp2 = _assessBindingSource.Find("fromdat", "31/03/" & r) : End If
                        If _ownerBinding.Count > 0 Then : _ownerBinding.MoveFirst() : bp3 = _ownerBinding.Find("fromdat", "31/03/" & r) : End If
                        If _bankBindingSource.Count > 0 Then : _bankBindingSource.MoveFirst() : bp4 = _bankBindingSource.Find("fromdat", "31/03/" & r) : End If
                        If _accountBindingSource.Count > 0 Then : _accountBindingSource.MoveFirst() : bp5 = _accountBindingSource.Find("fromdat", "31/03/" & r) : End If
                        If _bindingSource6.Count > 0 Then : _bindingSource6.MoveFirst() : bp6 = _bindingSource6.Find("fromdat", "31/03/" & r) : End If
                        ' Row 21 with m2 = 21 jumps back to label 1 and copies the year-end record
                        ' into slot 1. Otherwise, as in the m1 = 2, m2 = 3 case, the code jumps to
                        ' label 2 and copies it into slot 3. Either jump leaves the Select Case at
                        ' the end of the target case, and the loop carries on.
                        If m2 = 21 And _rowIndex = 21 Then
                            GoTo 1
                        Else
                            GoTo 2
                        End If
                    End If

                ' Slot 2, fields with suffix 2. In the m1 = 2, m2 = 3 and m1 = 21 calls most of
                ' this slot is overwritten after the loop by derived differences.
                Case q

                    If bp1 <> -1 Then
                        bname2 = _assessesDataSet.Tables(0).Rows(bp1).Item("s1")
                        bname2 = bname2.PadLeft(_charIndex)

                        _taxPriceText2 = _assessesDataSet.Tables(0).Rows(bp1).Item("s11")
                        _taxPriceText2 = _taxPriceText2.PadLeft(_charIndex)

                        _taxQuantityText2 = _assessesDataSet.Tables(0).Rows(bp1).Item("s10")
                        _taxQuantityText2 = _taxQuantityText2.PadLeft(_charIndex)

                        _taxRateText2 = _assessesDataSet.Tables(0).Rows(bp1).Item("s9")
                        _taxRateText2 = _taxRateText2.PadLeft(_charIndex)

                        _taxOutputText2 = _assessesDataSet.Tables(0).Rows(bp1).Item("s12")
                        _taxOutputText2 = _taxOutputText2.PadLeft(_charIndex)

                        _paymentOut2 = _assessesDataSet.Tables(0).Rows(bp1).Item("p1")
                        _paymentOut2 = _paymentOut2.PadLeft(_charIndex)

                        _paymentPrice2 = _assessesDataSet.Tables(0).Rows(bp1).Item("p11")
                        _paymentPrice2 = _paymentPrice2.PadLeft(_charIndex)

                        _paymentQuantity2 = _assessesDataSet.Tables(0).Rows(bp1).Item("p10")
                        _paymentQuantity2 = _paymentQuantity2.PadLeft(_charIndex)

                        _paymentRate2 = _assessesDataSet.Tables(0).Rows(bp1).Item("p9")
                        _paymentRate2 = _paymentRate2.PadLeft(_charIndex)

                        _pageSpace2 = _assessesDataSet.Tables(0).Rows(bp1).Item("p12")
                        _pageSpace2 = _pageSpace2.PadLeft(_charIndex)

                    End If

                    ' Rate-wise sales and CST for slot 2, from the tot or to columns by optn.
                    If bp2 <> -1 Then
                        If _assessDataSet.Tables(0).Rows(bp2).Item("optn") = "1" Then
                            _salesInExempt2 = " Incl.Tax"
                            arperc12 = _assessDataSet.Tables(0).Rows(bp2).Item("tot1")
                            arperc42 = _assessDataSet.Tables(0).Rows(bp2).Item("tot2")
                            arperc122 = _assessDataSet.Tables(0).Rows(bp2).Item("tot3")
                            arpercoth2 = _assessDataSet.Tables(0).Rows(bp2).Item("tot4")


                            _costText2 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6") + _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                            _costText2 = _costText2.PadLeft(_charIndex)

                            _cessText2 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6")
                            _cessTotalText2 = _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                        Else
                            _salesInExempt2 = " Excl.Tax"
                            arperc12 = _assessDataSet.Tables(0).Rows(bp2).Item("to1")
                            arperc42 = _assessDataSet.Tables(0).Rows(bp2).Item("to2")
                            arperc122 = _assessDataSet.Tables(0).Rows(bp2).Item("to3")
                            arpercoth2 = _assessDataSet.Tables(0).Rows(bp2).Item("to4")


                            _costText2 = _assessDataSet.Tables(0).Rows(bp2).Item("to6") + _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                            _costText2 = _costText2.PadLeft(_charIndex)

                            _cessText2 = _assessDataSet.Tables(0).Rows(bp2).Item("to6")
                            _cessTotalText2 = _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                        End If
                    End If

                    ' Slot 2 rate-wise purchases, each three-column sum passed through valconvert.
                    If bp3 <> -1 Then
                        pperc12 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to71")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to81")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to91")))
                        pperc42 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to74")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to84")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to94")))
                        pperc122 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to712")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to812")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to912")))
                        ppercoth2 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother7")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother8")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother9")))
                        ' entx2 goes through valconvert before the optional purtx is added, and
                        ' again after.
                        entx2 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purval")))
                        _purchaseInExempt2 = " Excl.Tax"
                        If _ownerDataSet.Tables(0).Rows(bp3).Item("optn") = 1 Then
                            _purchaseInExempt2 = " Incl.Tax"
                            entx2 = valconvert(Val(entx2) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purtx")))
                        End If

                        _capitalAmount2 = _ownerDataSet.Tables(0).Rows(bp3).Item("capgood")
                        _capitalAmount2 = _capitalAmount2.PadLeft(_charIndex)

                        _taxReadText2 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood1")
                        _taxReadText2 = _taxReadText2.PadLeft(_charIndex)

                        _taxUnreadText2 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood2")
                        _taxUnreadText2 = _taxUnreadText2.PadLeft(_charIndex)
                    End If

                    ' Credit rows for slot 2, stored in the Slot2 fields.
                    If bp4 <> -1 Then
                        _creditBillFormSlot2 = Val(_bankDataSet.Tables(0).Rows(bp4).Item("c1")) + (Val(_bankDataSet.Tables(0).Rows(bp4).Item("stkcrdt")))
                        _creditBillFormSlot2 = _creditBillFormSlot2.PadLeft(_charIndex)
                        _creditDateSlot2 = _bankDataSet.Tables(0).Rows(bp4).Item("c2")
                        _creditDateSlot2 = _creditDateSlot2.PadLeft(_charIndex)
                        _readCredit2 = _bankDataSet.Tables(0).Rows(bp4).Item("c7")
                        _totalCreditSlot2 = _bankDataSet.Tables(0).Rows(bp4).Item("c8")
                        _totalCreditSlot2 = _totalCreditSlot2.PadLeft(_charIndex)
                    End If

                    If bp5 <> -1 Then
                        _taxPaidText2 = _accountDataSet.Tables(0).Rows(bp5).Item("val1")
                        _taxPaidText2 = _taxPaidText2.PadLeft(_charIndex)
                        _netTaxText2 = _accountDataSet.Tables(0).Rows(bp5).Item("val4")
                        _netTaxText2 = _netTaxText2.PadLeft(_charIndex)

                        _exciseText2 = _accountDataSet.Tables(0).Rows(bp5).Item("val5")
                        _exciseText2 = _exciseText2.PadLeft(_charIndex)
                        _creditCostText2 = _accountDataSet.Tables(0).Rows(bp5).Item("val6")
                        _creditCostText2 = _creditCostText2.PadLeft(_charIndex)
                        _creditCFormSlot2 = _accountDataSet.Tables(0).Rows(bp5).Item("val7")
                        _creditCFormSlot2 = _creditCFormSlot2.PadLeft(_charIndex)
                        _taxDeductedSlot2 = _accountDataSet.Tables(0).Rows(bp5).Item("val182")
                    End If

                    If bp6 <> -1 Then
                        ' Slot 2's amount paid is _amountSlot2.
                        _amountSlot2 = _dataSet6.Tables(0).Rows(bp6).Item("val24")
                        _amountSlot2 = _amountSlot2.PadLeft(_charIndex)
                        _datePaidText2 = _dataSet6.Tables(0).Rows(bp6).Item("dateofpay")
                        _datePaidText2 = _datePaidText2.PadLeft(_charIndex)
                        Intr2 = Val(_dataSet6.Tables(0).Rows(bp6).Item("val2")) + Val(_dataSet6.Tables(0).Rows(bp6).Item("val3"))
                        _amountExempt2 = IIf(Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) = 0, Val(_dataSet6.Tables(0).Rows(bp6).Item("val26")), Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) * -1)
                    End If
                ' Slot 3, fields with suffix 3. Label 2 marks its start so the year-end jump in
                ' the m1 = 2, m2 = 3 block can fill this slot from the 31 March record.
                Case f
2:
                    If bp1 <> -1 Then
                        bname3 = _assessesDataSet.Tables(0).Rows(bp1).Item("s1")
                        bname3 = bname3.PadLeft(_charIndex)

                        _taxPriceText3 = _assessesDataSet.Tables(0).Rows(bp1).Item("s11")
                        _taxPriceText3 = _taxPriceText3.PadLeft(_charIndex)

                        _taxQuantityText3 = _assessesDataSet.Tables(0).Rows(bp1).Item("s10")
                        _taxQuantityText3 = _taxQuantityText3.PadLeft(_charIndex)

                        _taxRateText3 = _assessesDataSet.Tables(0).Rows(bp1).Item("s9")
                        _taxRateText3 = _taxRateText3.PadLeft(_charIndex)

                        _taxOutputText3 = _assessesDataSet.Tables(0).Rows(bp1).Item("s12")
                        _taxOutputText3 = _taxOutputText3.PadLeft(_charIndex)

                        _paymentOut3 = _assessesDataSet.Tables(0).Rows(bp1).Item("p1")
                        _paymentOut3 = _paymentOut3.PadLeft(_charIndex)

                        _paymentPrice3 = _assessesDataSet.Tables(0).Rows(bp1).Item("p11")
                        _paymentPrice3 = _paymentPrice3.PadLeft(_charIndex)

                        _paymentQuantity3 = _assessesDataSet.Tables(0).Rows(bp1).Item("p10")
                        _paymentQuantity3 = _paymentQuantity3.PadLeft(_charIndex)

                        _paymentRate3 = _assessesDataSet.Tables(0).Rows(bp1).Item("p9")
                        _paymentRate3 = _paymentRate3.PadLeft(_charIndex)

                        _pageSpace3 = _assessesDataSet.Tables(0).Rows(bp1).Item("p12")
                        _pageSpace3 = _pageSpace3.PadLeft(_charIndex)

                    End If

                    ' Rate-wise sales and CST for slot 3, same optn rule.
                    If bp2 <> -1 Then
                        If _assessDataSet.Tables(0).Rows(bp2).Item("optn") = "1" Then
                            _salesInExempt3 = " Incl.Tax"
                            arperc13 = _assessDataSet.Tables(0).Rows(bp2).Item("tot1")
                            arperc43 = _assessDataSet.Tables(0).Rows(bp2).Item("tot2")
                            arperc123 = _assessDataSet.Tables(0).Rows(bp2).Item("tot3")
                            arpercoth3 = _assessDataSet.Tables(0).Rows(bp2).Item("tot4")


                            _costText3 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6") + _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                            _costText3 = _costText3.PadLeft(_charIndex)

                            _cessText3 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6")
                            _cessTotalText3 = _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                        Else
                            _salesInExempt3 = " Excl.Tax"
                            arperc13 = _assessDataSet.Tables(0).Rows(bp2).Item("to1")
                            arperc43 = _assessDataSet.Tables(0).Rows(bp2).Item("to2")
                            arperc123 = _assessDataSet.Tables(0).Rows(bp2).Item("to3")
                            arpercoth3 = _assessDataSet.Tables(0).Rows(bp2).Item("to4")


                            _costText3 = _assessDataSet.Tables(0).Rows(bp2).Item("to6") + _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                            _costText3 = _costText3.PadLeft(_charIndex)


                            _cessText3 = _assessDataSet.Tables(0).Rows(bp2).Item("to6")
                            _cessTotalText3 = _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                        End If
                    End If

                    ' Slot 3 rate-wise purchases and entry tax, with the same Incl.Tax handling as
                    ' slot 2.
                    If bp3 <> -1 Then
                        pperc13 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to71")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to81")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to91")))
                        pperc43 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to74")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to84")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to94")))
                        pperc123 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to712")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to812")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to912")))
                        ppercoth3 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother7")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother8")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother9")))
                        entx3 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purval")))
                        _purchaseInExempt3 = " Excl.Tax"
                        If _ownerDataSet.Tables(0).Rows(bp3).Item("optn") = 1 Then
                            _purchaseInExempt3 = " Incl.Tax"
                            entx3 = valconvert(Val(entx3) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purtx")))
                        End If

                        _capitalAmount3 = _ownerDataSet.Tables(0).Rows(bp3).Item("capgood")
                        _capitalAmount3 = _capitalAmount3.PadLeft(_charIndex)

                        _taxReadText3 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood1")
                        _taxReadText3 = _taxReadText3.PadLeft(_charIndex)

                        _taxUnreadText3 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood2")
                        _taxUnreadText3 = _taxUnreadText3.PadLeft(_charIndex)
                    End If

                    ' Credit rows for slot 3, stored in the Slot3 fields.
                    If bp4 <> -1 Then
                        _creditBillFormSlot3 = Val(_bankDataSet.Tables(0).Rows(bp4).Item("c1")) + (Val(_bankDataSet.Tables(0).Rows(bp4).Item("stkcrdt")))
                        _creditBillFormSlot3 = _creditBillFormSlot3.PadLeft(_charIndex)
                        _creditDateSlot3 = _bankDataSet.Tables(0).Rows(bp4).Item("c2")
                        _creditDateSlot3 = _creditDateSlot3.PadLeft(_charIndex)
                        _readCredit3 = _bankDataSet.Tables(0).Rows(bp4).Item("c7")
                        _totalCreditSlot3 = _bankDataSet.Tables(0).Rows(bp4).Item("c8")
                        _totalCreditSlot3 = _totalCreditSlot3.PadLeft(_charIndex)
                    End If

                    If bp5 <> -1 Then
                        _taxPaidText3 = _accountDataSet.Tables(0).Rows(bp5).Item("val1")
                        _taxPaidText3 = _taxPaidText3.PadLeft(_charIndex)
                        _netTaxText3 = _accountDataSet.Tables(0).Rows(bp5).Item("val4")
                        _netTaxText3 = _netTaxText3.PadLeft(_charIndex)

                        _exciseText3 = _accountDataSet.Tables(0).Rows(bp5).Item("val5")
                        _exciseText3 = _exciseText3.PadLeft(_charIndex)
                        _creditCostText3 = _accountDataSet.Tables(0).Rows(bp5).Item("val6")
                        _creditCostText3 = _creditCostText3.PadLeft(_charIndex)
                        _creditCFormSlot3 = _accountDataSet.Tables(0).Rows(bp5).Item("val7")
                        _creditCFormSlot3 = _creditCFormSlot3.PadLeft(_charIndex)
                        _taxDeductedSlot3 = _accountDataSet.Tables(0).Rows(bp5).Item("val182")
                    End If

                    If bp6 <> -1 Then
                        ' Slot 3's amount paid is _amountSlot3.
                        _amountSlot3 = _dataSet6.Tables(0).Rows(bp6).Item("val24")
                        _amountSlot3 = _amountSlot3.PadLeft(_charIndex)
                        _datePaidText3 = _dataSet6.Tables(0).Rows(bp6).Item("dateofpay")
                        _datePaidText3 = _datePaidText3.PadLeft(_charIndex)
                        Intr3 = Val(_dataSet6.Tables(0).Rows(bp6).Item("val2")) + Val(_dataSet6.Tables(0).Rows(bp6).Item("val3"))
                        _amountExempt3 = IIf(Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) = 0, Val(_dataSet6.Tables(0).Rows(bp6).Item("val26")), Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) * -1)
                    End If
                ' Slot 4, fields with suffix 4. In the m1 = 2, m2 = 3 and m1 = 1, m2 = 4 calls
                ' this slot is replaced after the loop.
                Case nf

                    If bp1 <> -1 Then
                        bname4 = _assessesDataSet.Tables(0).Rows(bp1).Item("s1")
                        bname4 = bname4.PadLeft(_charIndex)

                        _taxPriceText4 = _assessesDataSet.Tables(0).Rows(bp1).Item("s11")
                        _taxPriceText4 = _taxPriceText4.PadLeft(_charIndex)

                        _taxQuantityText4 = _assessesDataSet.Tables(0).Rows(bp1).Item("s10")
                        _taxQuantityText4 = _taxQuantityText4.PadLeft(_charIndex)

                        _taxRateText4 = _assessesDataSet.Tables(0).Rows(bp1).Item("s9")
                        _taxRateText4 = _taxRateText4.PadLeft(_charIndex)

                        _taxOutputText4 = _assessesDataSet.Tables(0).Rows(bp1).Item("s12")
                        _taxOutputText4 = _taxOutputText4.PadLeft(_charIndex)

                        _paymentOut4 = _assessesDataSet.Tables(0).Rows(bp1).Item("p1")
                        _paymentOut4 = _paymentOut4.PadLeft(_charIndex)

                        _paymentPrice4 = _assessesDataSet.Tables(0).Rows(bp1).Item("p11")
                        _paymentPrice4 = _paymentPrice4.PadLeft(_charIndex)

                        _paymentQuantity4 = _assessesDataSet.Tables(0).Rows(bp1).Item("p10")
                        _paymentQuantity4 = _paymentQuantity4.PadLeft(_charIndex)

                        _paymentRate4 = _assessesDataSet.Tables(0).Rows(bp1).Item("p9")
                        _paymentRate4 = _paymentRate4.PadLeft(_charIndex)

                        _pageSpace4 = _assessesDataSet.Tables(0).Rows(bp1).Item("p12")
                        _pageSpace4 = _pageSpace4.PadLeft(_charIndex)

                    End If

                    ' Rate-wise sales and CST for slot 4, same optn rule.
                    If bp2 <> -1 Then
                        If _assessDataSet.Tables(0).Rows(bp2).Item("optn") = "1" Then
                            _salesInExempt4 = " Incl.Tax"
                            arperc14 = _assessDataSet.Tables(0).Rows(bp2).Item("tot1")
                            arperc44 = _assessDataSet.Tables(0).Rows(bp2).Item("tot2")
                            arperc124 = _assessDataSet.Tables(0).Rows(bp2).Item("tot3")
                            arpercoth4 = _assessDataSet.Tables(0).Rows(bp2).Item("tot4")

                            _costText4 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6") + _assessDataSet.Tables(0).Rows(bp2).Item("tot7")
                            _costText4 = _costText4.PadLeft(_charIndex)

                            _cessText4 = _assessDataSet.Tables(0).Rows(bp2).Item("tot6")
                            _cessTotalText4 = _assessDataSet.Tables(0).Rows(bp2).Item("tot7")

                        Else
                            _salesInExempt4 = " Excl.Tax"
                            arperc14 = _assessDataSet.Tables(0).Rows(bp2).Item("to1")
                            arperc44 = _assessDataSet.Tables(0).Rows(bp2).Item("to2")
                            arperc124 = _assessDataSet.Tables(0).Rows(bp2).Item("to3")
                            arpercoth4 = _assessDataSet.Tables(0).Rows(bp2).Item("to4")


                            _costText4 = _assessDataSet.Tables(0).Rows(bp2).Item("to6") + _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                            _costText4 = _costText4.PadLeft(_charIndex)

                            _cessText4 = _assessDataSet.Tables(0).Rows(bp2).Item("to6")
                            _cessTotalText4 = _assessDataSet.Tables(0).Rows(bp2).Item("to7")
                        End If
                    End If

                    ' Slot 4 rate-wise purchases and entry tax.
                    If bp3 <> -1 Then
                        pperc14 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to71")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to81")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to91")))
                        pperc44 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to74")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to84")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to94")))
                        pperc124 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to712")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to812")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("to912")))
                        ppercoth4 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother7")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother8")) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("toother9")))
                        entx4 = valconvert(Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purval")))
                        _purchaseInExempt4 = " Excl.Tax"
                        If _ownerDataSet.Tables(0).Rows(bp3).Item("optn") = 1 Then
                            _purchaseInExempt4 = " Incl.Tax"
                            entx4 = valconvert(Val(entx4) + Val(_ownerDataSet.Tables(0).Rows(bp3).Item("purtx")))
                        End If

                        _capitalAmount4 = _ownerDataSet.Tables(0).Rows(bp3).Item("capgood")
                        _capitalAmount4 = _capitalAmount4.PadLeft(_charIndex)

                        _taxReadText4 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood1")
                        _taxReadText4 = _taxReadText4.PadLeft(_charIndex)

                        _taxUnreadText4 = _ownerDataSet.Tables(0).Rows(bp3).Item("taxgood2")
                        _taxUnreadText4 = _taxUnreadText4.PadLeft(_charIndex)
                    End If

                    ' Credit rows for slot 4, stored in the Slot4 fields.
                    If bp4 <> -1 Then
                        _creditBillFormSlot4 = Val(_bankDataSet.Tables(0).Rows(bp4).Item("c1")) + (Val(_bankDataSet.Tables(0).Rows(bp4).Item("stkcrdt")))
                        _creditBillFormSlot4 = _creditBillFormSlot4.PadLeft(_charIndex)
                        _creditDateSlot4 = _bankDataSet.Tables(0).Rows(bp4).Item("c2")
                        _creditDateSlot4 = _creditDateSlot4.PadLeft(_charIndex)
                        _readCredit4 = _bankDataSet.Tables(0).Rows(bp4).Item("c7")
                        _totalCreditSlot4 = _bankDataSet.Tables(0).Rows(bp4).Item("c8")
                        _totalCreditSlot4 = _totalCreditSlot4.PadLeft(_charIndex)
                    End If

                    If bp5 <> -1 Then
                        _taxPaidText4 = _accountDataSet.Tables(0).Rows(bp5).Item("val1")
                        _taxPaidText4 = _taxPaidText4.PadLeft(_charIndex)
                        _netTaxText4 = _accountDataSet.Tables(0).Rows(bp5).Item("val4")
                        _netTaxText4 = _netTaxText4.PadLeft(_charIndex)

                        _exciseText4 = _accountDataSet.Tables(0).Rows(bp5).Item("val5")
                        _exciseText4 = _exciseText4.PadLeft(_charIndex)
                        _creditCostText4 = _accountDataSet.Tables(0).Rows(bp5).Item("val6")
                        _creditCostText4 = _creditCostText4.PadLeft(_charIndex)
                        _creditCFormSlot4 = _accountDataSet.Tables(0).Rows(bp5).Item("val7")
                        _creditCFormSlot4 = _creditCFormSlot4.PadLeft(_charIndex)
                        _taxDeductedSlot4 = _accountDataSet.Tables(0).Rows(bp5).Item("val182")
                    End If

                    If bp6 <> -1 Then
                        ' Slot 4's amount paid is kept in Rate4Amount.
                        Rate4Amount = _dataSet6.Tables(0).Rows(bp6).Item("val24")
                        Rate4Amount = Rate4Amount.PadLeft(_charIndex)

                        _datePaidText4 = _dataSet6.Tables(0).Rows(bp6).Item("dateofpay")
                        _datePaidText4 = _datePaidText4.PadLeft(_charIndex)
                        Intr4 = Val(_dataSet6.Tables(0).Rows(bp6).Item("val2")) + Val(_dataSet6.Tables(0).Rows(bp6).Item("val3"))
                        _amountExempt4 = IIf(Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) = 0, Val(_dataSet6.Tables(0).Rows(bp6).Item("val26")), Val(_dataSet6.Tables(0).Rows(bp6).Item("val25")) * -1)
                    End If

            End Select
        Next
        ' The m1 = 21 call fills slot 0 from the running totals that earlier calls accumulated.
        ' Slot 1 keeps the year-end record as read, and slot 2 is computed as slot 1 minus slot 0.
        ' Some rows are not set from totals here: credit B/F, current and available credit, net
        ' tax, excess credit, CST adjustment, C/F, payment date and outstanding. For those rows
        ' slot 0 keeps whatever the fields already held.
        If m1 = 21 Then
            bname = _totalText
            _taxPriceText = _totalText1
            _taxQuantityText = _totalText2
            _taxRateText = _totalText3
            _taxOutputText = _totalText4

            ' Rate-wise sales totals come from SummaryValue23 to 26, and the CST totals from
            ' _totalText5, SummaryValue31 and SummaryValue32.
            arperc1 = SummaryValue23
            arperc4 = SummaryValue24
            arperc125 = SummaryValue25
            arpercoth = SummaryValue26
            CstNumber = _totalText5
            _cessText = SummaryValue31
            _cessTotalText = SummaryValue32


            ' Purchase turnover rows come from _totalText6 to _totalText10.
            _paymentOut = _totalText6
            _paymentPrice = _totalText7
            _paymentQuantity = _totalText8
            _paymentRate = _totalText9
            _pageSpace = _totalText10

            ' Rate-wise purchase totals come from SummaryValue27 to 30.
            pperc1 = SummaryValue27
            pperc4 = SummaryValue28
            pperc125 = SummaryValue29
            ppercoth = SummaryValue30

            ' Capital goods, RD, URD and entry-tax totals come from _totalText11 and
            ' SummaryValue12, 13 and 33.
            cap = _totalText11
            _taxReadText = SummaryValue12
            _taxUnreadText = SummaryValue13
            entx = SummaryValue33

            _taxPaidText = SummaryValue14
            AmountText = SummaryValue22

            ' Reduction in credit, TDS and interest totals come from SummaryValue34 to 36.
            _readCredit = SummaryValue34
            _taxDeducted = SummaryValue35
            Intr = SummaryValue36

            ' Slot 2 becomes the year-end figure minus the accumulated total, computed through Val
            ' so padded text reads as a number. Example: a year-end total turnover of 96000 and an
            ' accumulated 90000 give 6000. A negative result means the accumulated periods exceed
            ' the year-end record.
            bname2 = Val(bname1) - Val(bname)
            _taxPriceText2 = Val(_taxPriceText1) - Val(_taxPriceText)
            _taxQuantityText2 = Val(_taxQuantityText1) - Val(_taxQuantityText)
            _taxRateText2 = Val(_taxRateText1) - Val(_taxRateText)
            _taxOutputText2 = Val(_taxOutputText1) - Val(_taxOutputText)


            arperc12 = Val(arperc11) - Val(arperc1)
            arperc42 = Val(arperc41) - Val(arperc4)
            arperc122 = Val(arperc121) - Val(arperc125)
            arpercoth2 = Val(arpercoth1) - Val(arpercoth)

            ' CST and its two parts are differenced the same way, slot 1 minus slot 0.
            _costText2 = Val(_costText1) - Val(CstNumber)
            _cessText2 = Val(_cessText1) - Val(_cessText)
            _cessTotalText2 = Val(_cessTotalText1) - Val(_cessTotalText)

            ' Purchase turnover rows are differenced the same way.
            _paymentOut2 = Val(_paymentOut1) - Val(_paymentOut)
            _paymentPrice2 = Val(_paymentPrice1) - Val(_paymentPrice)
            _paymentQuantity2 = Val(_paymentQuantity1) - Val(_paymentQuantity)
            _paymentRate2 = Val(_paymentRate1) - Val(_paymentRate)
            _pageSpace2 = Val(_pageSpace1) - Val(_pageSpace)

            pperc12 = Val(pperc11) - Val(pperc1)
            pperc42 = Val(pperc41) - Val(pperc4)
            pperc122 = Val(pperc121) - Val(pperc125)
            ppercoth2 = Val(ppercoth1) - Val(ppercoth)

            ' Goods, entry tax, tax paid and amount paid follow the same rule. Slot 1's amount is
            ' Rate1Amount and slot 2's is _amountSlot2.
            _capitalAmount2 = Val(_capitalAmount1) - Val(cap)
            _taxReadText2 = Val(_taxReadText1) - Val(_taxReadText)
            _taxUnreadText2 = Val(_taxUnreadText1) - Val(_taxUnreadText)
            entx2 = Val(entx1) - Val(entx)
            _taxPaidText2 = Val(_taxPaidText1) - Val(_taxPaidText)
            _amountSlot2 = Val(Rate1Amount) - Val(AmountText)
            _readCredit2 = Val(_readCredit1) - Val(_readCredit)
            _taxDeductedSlot2 = Val(_taxDeductedSlot1) - Val(_taxDeducted)
            Intr2 = Val(Intr1) - Val(Intr)
        Else
            ' Every other call adds this call's five slots to the stored totals, so the totals
            ' grow across calls until the m1 = 21 call reads them. Example: a stored 50000 plus
            ' slots of 10000, 12000, 0, 0 and 8000 gives 80000. Slots this call did not fill
            ' contribute whatever they held when the loop ended. The stored text is added as a
            ' number because the other operand is a Double.
            _totalText = _totalText + (Val(bname) + Val(bname1) + Val(bname2) + Val(bname3) + Val(bname4))
            _totalText = _totalText.PadLeft(_charIndex)

            _totalText1 = _totalText1 + (Val(_taxPriceText) + Val(_taxPriceText1) + Val(_taxPriceText2) + Val(_taxPriceText3) + Val(_taxPriceText4))
            _totalText1 = _totalText1.PadLeft(_charIndex)

            _totalText2 = _totalText2 + (Val(_taxQuantityText) + Val(_taxQuantityText1) + Val(_taxQuantityText2) + Val(_taxQuantityText3) + Val(_taxQuantityText4))
            _totalText2 = _totalText2.PadLeft(_charIndex)

            _totalText3 = _totalText3 + (Val(_taxRateText) + Val(_taxRateText1) + Val(_taxRateText2) + Val(_taxRateText3) + Val(_taxRateText4))
            _totalText3 = _totalText3.PadLeft(_charIndex)

            _totalText4 = _totalText4 + (Val(_taxOutputText) + Val(_taxOutputText1) + Val(_taxOutputText2) + Val(_taxOutputText3) + Val(_taxOutputText4))
            _totalText4 = _totalText4.PadLeft(_charIndex)

            ' The CST total sums CstNumber from slot 0 with _costText1 to _costText4.
            _totalText5 = _totalText5 + (Val(CstNumber) + Val(_costText1) + Val(_costText2) + Val(_costText3) + Val(_costText4))
            _totalText5 = _totalText5.PadLeft(_charIndex)

            _totalText6 = _totalText6 + (Val(_paymentOut) + Val(_paymentOut1) + Val(_paymentOut2) + Val(_paymentOut3) + Val(_paymentOut4))
            _totalText6 = _totalText6.PadLeft(_charIndex)

            _totalText7 = _totalText7 + (Val(_paymentPrice) + Val(_paymentPrice1) + Val(_paymentPrice2) + Val(_paymentPrice3) + Val(_paymentPrice4))
            _totalText7 = _totalText7.PadLeft(_charIndex)

            _totalText8 = _totalText8 + (Val(_paymentQuantity) + Val(_paymentQuantity1) + Val(_paymentQuantity2) + Val(_paymentQuantity3) + Val(_paymentQuantity4))
            _totalText8 = _totalText8.PadLeft(_charIndex)

            _totalText9 = _totalText9 + (Val(_paymentRate) + Val(_paymentRate1) + Val(_paymentRate2) + Val(_paymentRate3) + Val(_paymentRate4))
            _totalText9 = _totalText9.PadLeft(_charIndex)

            _totalText10 = _totalText10 + (Val(_pageSpace) + Val(_pageSpace1) + Val(_pageSpace2) + Val(_pageSpace3) + Val(_pageSpace4))
            _totalText10 = _totalText10.PadLeft(_charIndex)

            ' _totalText11 collects capital goods from cap and _capitalAmount1 to 4.
            ' SummaryValue12 to 14 collect the RD goods, URD goods and total tax payable rows.
            _totalText11 = _totalText11 + (Val(cap) + Val(_capitalAmount1) + Val(_capitalAmount2) + Val(_capitalAmount3) + Val(_capitalAmount4))
            _totalText11 = _totalText11.PadLeft(_charIndex)

            SummaryValue12 = SummaryValue12 + (Val(_taxReadText) + Val(_taxReadText1) + Val(_taxReadText2) + Val(_taxReadText3) + Val(_taxReadText4))
            SummaryValue12 = SummaryValue12.PadLeft(_charIndex)

            SummaryValue13 = SummaryValue13 + (Val(_taxUnreadText) + Val(_taxUnreadText1) + Val(_taxUnreadText2) + Val(_taxUnreadText3) + Val(_taxUnreadText4))
            SummaryValue13 = SummaryValue13.PadLeft(_charIndex)

            SummaryValue14 = SummaryValue14 + (Val(_taxPaidText) + Val(_taxPaidText1) + Val(_taxPaidText2) + Val(_taxPaidText3) + Val(_taxPaidText4))
            SummaryValue14 = SummaryValue14.PadLeft(_charIndex)

            ' SummaryValue15 to 17 collect credit B/F, current credit and available credit.
            ' SummaryValue18 to 21 collect net tax, excess credit, CST adjustment and C/F.
            SummaryValue15 = SummaryValue15 + (Val(_creditBillForm) + Val(_creditBillFormSlot1) + Val(_creditBillFormSlot2) + Val(_creditBillFormSlot3) + Val(_creditBillFormSlot4))
            SummaryValue15 = SummaryValue15.PadLeft(_charIndex)

            SummaryValue16 = SummaryValue16 + (Val(_creditDate) + Val(_creditDateSlot1) + Val(_creditDateSlot2) + Val(_creditDateSlot3) + Val(_creditDateSlot4))
            SummaryValue16 = SummaryValue16.PadLeft(_charIndex)

            SummaryValue17 = SummaryValue17 + (Val(_totalCredit) + Val(_totalCreditSlot1) + Val(_totalCreditSlot2) + Val(_totalCreditSlot3) + Val(_totalCreditSlot4))
            SummaryValue17 = SummaryValue17.PadLeft(_charIndex)

            SummaryValue18 = SummaryValue18 + (Val(_netTaxText) + Val(_netTaxText1) + Val(_netTaxText2) + Val(_netTaxText3) + Val(_netTaxText4))
            SummaryValue18 = SummaryValue18.PadLeft(_charIndex)

            SummaryValue19 = SummaryValue19 + (Val(_exciseText) + Val(_exciseText1) + Val(_exciseText2) + Val(_exciseText3) + Val(_exciseText4))
            SummaryValue19 = SummaryValue19.PadLeft(_charIndex)

            SummaryValue20 = SummaryValue20 + (Val(_creditCostText) + Val(_creditCostText1) + Val(_creditCostText2) + Val(_creditCostText3) + Val(_creditCostText4))
            SummaryValue20 = SummaryValue20.PadLeft(_charIndex)

            SummaryValue21 = SummaryValue21 + (Val(_creditCForm) + Val(_creditCFormSlot1) + Val(_creditCFormSlot2) + Val(_creditCFormSlot3) + Val(_creditCFormSlot4))
            SummaryValue21 = SummaryValue21.PadLeft(_charIndex)

            ' SummaryValue22 collects amount paid across AmountText, Rate1Amount, _amountSlot2,
            ' _amountSlot3 and Rate4Amount.
            SummaryValue22 = SummaryValue22 + (Val(AmountText) + Val(Rate1Amount) + Val(_amountSlot2) + Val(_amountSlot3) + Val(Rate4Amount))
            SummaryValue22 = SummaryValue22.PadLeft(_charIndex)

            ' SummaryValue23 to 26 collect the rate-wise sales rows and SummaryValue27 to 30 the
            ' rate-wise purchase rows, in the 1 %, 4 %, 12.5 %, other order.
            SummaryValue23 = SummaryValue23 + (Val(arperc1) + Val(arperc11) + Val(arperc12) + Val(arperc13) + Val(arperc14))
            SummaryValue23 = SummaryValue23.PadLeft(_charIndex)

            SummaryValue24 = SummaryValue24 + (Val(arperc4) + Val(arperc41) + Val(arperc42) + Val(arperc43) + Val(arperc44))
            SummaryValue24 = SummaryValue24.PadLeft(_charIndex)

            SummaryValue25 = SummaryValue25 + (Val(arperc125) + Val(arperc121) + Val(arperc122) + Val(arperc123) + Val(arperc124))
            SummaryValue25 = SummaryValue25.PadLeft(_charIndex)

            SummaryValue26 = SummaryValue26 + (Val(arpercoth) + Val(arpercoth1) + Val(arpercoth2) + Val(arpercoth3) + Val(arpercoth4))
            SummaryValue26 = SummaryValue26.PadLeft(_charIndex)


            SummaryValue27 = SummaryValue27 + (Val(pperc1) + Val(pperc11) + Val(pperc12) + Val(pperc13) + Val(pperc14))
            SummaryValue27 = SummaryValue27.PadLeft(_charIndex)

            SummaryValue28 = SummaryValue28 + (Val(pperc4) + Val(pperc41) + Val(pperc42) + Val(pperc43) + Val(pperc44))
            SummaryValue28 = SummaryValue28.PadLeft(_charIndex)

            SummaryValue29 = SummaryValue29 + (Val(pperc125) + Val(pperc121) + Val(pperc122) + Val(pperc123) + Val(pperc124))
            SummaryValue29 = SummaryValue29.PadLeft(_charIndex)

            SummaryValue30 = SummaryValue30 + (Val(ppercoth) + Val(ppercoth1) + Val(ppercoth2) + Val(ppercoth3) + Val(ppercoth4))
            SummaryValue30 = SummaryValue30.PadLeft(_charIndex)

            ' SummaryValue31 to 36 collect CST against C/D, CST other, entry tax, reduction in
            ' credit, TDS and interest. SummaryValue37 collects the outstanding or excess figure.
            SummaryValue31 = SummaryValue31 + (Val(_cessText) + Val(_cessText1) + Val(_cessText2) + Val(_cessText3) + Val(_cessText4))
            SummaryValue31 = SummaryValue31.PadLeft(_charIndex)

            SummaryValue32 = SummaryValue32 + (Val(_cessTotalText) + Val(_cessTotalText1) + Val(_cessTotalText2) + Val(_cessTotalText3) + Val(_cessTotalText4))
            SummaryValue32 = SummaryValue32.PadLeft(_charIndex)

            SummaryValue33 = SummaryValue33 + (Val(entx) + Val(entx1) + Val(entx2) + Val(entx3) + Val(entx4))
            SummaryValue33 = SummaryValue33.PadLeft(_charIndex)

            SummaryValue34 = SummaryValue34 + (Val(_readCredit) + Val(_readCredit1) + Val(_readCredit2) + Val(_readCredit3) + Val(_readCredit4))
            SummaryValue34 = SummaryValue34.PadLeft(_charIndex)

            SummaryValue35 = SummaryValue35 + (Val(_taxDeducted) + Val(_taxDeductedSlot1) + Val(_taxDeductedSlot2) + Val(_taxDeductedSlot3) + Val(_taxDeductedSlot4))
            SummaryValue35 = SummaryValue35.PadLeft(_charIndex)

            SummaryValue36 = SummaryValue36 + (Val(Intr) + Val(Intr1) + Val(Intr2) + Val(Intr3) + Val(Intr4))
            SummaryValue36 = SummaryValue36.PadLeft(_charIndex)

            SummaryValue37 = SummaryValue37 + (Val(_amountExempt) + Val(_amountExempt1) + Val(_amountExempt2) + Val(_amountExempt3) + Val(_amountExempt4))
            SummaryValue37 = SummaryValue37.PadLeft(_charIndex)

        End If

        ' Padding pass for slots 0 to 2 and their labels. Values assigned from numbers in the 21
        ' branch stay unpadded until here. PadLeft returns text that is already ten characters
        ' unchanged, so padding a value twice gives the same result.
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

        ' The stored totals are padded too, keeping them as ten-character text between calls.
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

        arperc1 = arperc1.PadLeft(_charIndex)
        arperc4 = arperc4.PadLeft(_charIndex)
        arperc125 = arperc125.PadLeft(_charIndex)
        arpercoth = arpercoth.PadLeft(_charIndex)

        pperc1 = pperc1.PadLeft(_charIndex)
        pperc4 = pperc4.PadLeft(_charIndex)
        pperc125 = pperc125.PadLeft(_charIndex)
        ppercoth = ppercoth.PadLeft(_charIndex)

        _cessText = _cessText.PadLeft(_charIndex)
        _cessTotalText = _cessTotalText.PadLeft(_charIndex)
        entx = entx.PadLeft(_charIndex)

        ' Slot 1 padding.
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

        arperc11 = arperc11.PadLeft(_charIndex)
        arperc41 = arperc41.PadLeft(_charIndex)
        arperc121 = arperc121.PadLeft(_charIndex)
        arpercoth1 = arpercoth1.PadLeft(_charIndex)

        pperc11 = pperc11.PadLeft(_charIndex)
        pperc41 = pperc41.PadLeft(_charIndex)
        pperc121 = pperc121.PadLeft(_charIndex)
        ppercoth1 = ppercoth1.PadLeft(_charIndex)

        _cessText1 = _cessText1.PadLeft(_charIndex)
        _cessTotalText1 = _cessTotalText1.PadLeft(_charIndex)
        entx1 = entx1.PadLeft(_charIndex)


        ' Slot 2 padding. In the 21 call these turn the computed differences into ten-character
        ' cells.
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

        arperc12 = arperc12.PadLeft(_charIndex)
        arperc42 = arperc42.PadLeft(_charIndex)
        arperc122 = arperc122.PadLeft(_charIndex)
        arpercoth2 = arpercoth2.PadLeft(_charIndex)

        pperc12 = pperc12.PadLeft(_charIndex)
        pperc42 = pperc42.PadLeft(_charIndex)
        pperc122 = pperc122.PadLeft(_charIndex)
        ppercoth2 = ppercoth2.PadLeft(_charIndex)

        _cessText2 = _cessText2.PadLeft(_charIndex)
        _cessTotalText2 = _cessTotalText2.PadLeft(_charIndex)
        entx2 = entx2.PadLeft(_charIndex)
        ' Reduction in credit, TDS and interest were not padded when read, so all five slots of
        ' each are padded here, as are the outstanding figures.
        _readCredit = _readCredit.PadLeft(_charIndex)
        _readCredit1 = _readCredit1.PadLeft(_charIndex)
        _readCredit2 = _readCredit2.PadLeft(_charIndex)
        _readCredit3 = _readCredit3.PadLeft(_charIndex)
        _readCredit4 = _readCredit4.PadLeft(_charIndex)
        _taxDeducted = _taxDeducted.PadLeft(_charIndex)
        _taxDeductedSlot1 = _taxDeductedSlot1.PadLeft(_charIndex)
        _taxDeductedSlot2 = _taxDeductedSlot2.PadLeft(_charIndex)
        _taxDeductedSlot3 = _taxDeductedSlot3.PadLeft(_charIndex)
        _taxDeductedSlot4 = _taxDeductedSlot4.PadLeft(_charIndex)

        Intr = Intr.PadLeft(_charIndex)
        Intr1 = Intr1.PadLeft(_charIndex)
        Intr2 = Intr2.PadLeft(_charIndex)
        Intr3 = Intr3.PadLeft(_charIndex)
        Intr4 = Intr4.PadLeft(_charIndex)

        _amountExempt = _amountExempt.PadLeft(_charIndex)
        _amountExempt1 = _amountExempt1.PadLeft(_charIndex)
        _amountExempt2 = _amountExempt2.PadLeft(_charIndex)
        _amountExempt3 = _amountExempt3.PadLeft(_charIndex)
        _amountExempt4 = _amountExempt4.PadLeft(_charIndex)

        ' The Incl.Tax and Excl.Tax labels are nine characters with their leading space and gain
        ' one more here. A slot whose record was not found keeps its previous label.
        _salesInExempt = _salesInExempt.PadLeft(_charIndex)
        _salesInExempt1 = _salesInExempt1.PadLeft(_charIndex)
        _salesInExempt2 = _salesInExempt2.PadLeft(_charIndex)
        _salesInExempt3 = _salesInExempt3.PadLeft(_charIndex)
        _salesInExempt4 = _salesInExempt4.PadLeft(_charIndex)

        _purchaseInExempt = _purchaseInExempt.PadLeft(_charIndex)
        _purchaseInExempt1 = _purchaseInExempt1.PadLeft(_charIndex)
        _purchaseInExempt2 = _purchaseInExempt2.PadLeft(_charIndex)
        _purchaseInExempt3 = _purchaseInExempt3.PadLeft(_charIndex)
        _purchaseInExempt4 = _purchaseInExempt4.PadLeft(_charIndex)

        ' Three-column table for the m1 = 21 call: accumulated totals, the year-end record, and
        ' their difference.
        If m1 = 21 Then
            addline("|TOTAL TURNOVER       |" & bname & "|" & bname1 & "|" & bname2 & "|")
            addline("|ADJUSTMENT           |" & _taxPriceText & "|" & _taxPriceText1 & "|" & _taxPriceText2 & "|")
            addline("|                     +----------+----------+----------+")
            addline("|NET TURNOVER         |" & _taxQuantityText & "|" & _taxQuantityText1 & "|" & _taxQuantityText2 & "|")
            addline("|DEDUCTION            |" & _taxRateText & "|" & _taxRateText1 & "|" & _taxRateText2 & "|")
            addline("|TAXABLE TURNOVER     |" & _taxOutputText & "|" & _taxOutputText1 & "|" & _taxOutputText2 & "|")
            ' The % Wise Details row shows each column's Incl.Tax or Excl.Tax label above its rate
            ' rows.
            addline("|   % Wise Details    |" & _salesInExempt & "|" & _salesInExempt1 & "|" & _salesInExempt2 & "|")
            addline("|      1 %            |" & arperc1 & "|" & arperc11 & "|" & arperc12 & "|")
            addline("|      4 %            |" & arperc4 & "|" & arperc41 & "|" & arperc42 & "|")
            addline("|      12.5 %         |" & arperc125 & "|" & arperc121 & "|" & arperc122 & "|")
            addline("|      Other %        |" & arpercoth & "|" & arpercoth1 & "|" & arpercoth2 & "|")
            addline("|---------------------+----------+----------+----------+")
            ' CST TURNOVER is the sum row and the two lines under it are its parts.
            addline("|" & BoldOn & "CST TURNOVER         " & BoldOff & "|" & CstNumber & "|" & _costText1 & "|" & _costText2 & "|")
            addline("|    CST AGAINST C/D  |" & _cessText & "|" & _cessText1 & "|" & _cessText2 & "|")
            addline("|    CST OTHER   C/D  |" & _cessTotalText & "|" & _cessTotalText1 & "|" & _cessTotalText2 & "|")
            addline("|---------------------+----------+----------+----------+")

            ' The purchase section repeats the sales layout with the p columns, followed by
            ' rate-wise purchases and the goods rows.
            addline("|" & BoldOn & "PURCHASE".PadRight(21) & BoldOff & "|          |          |          |")

            addline("|TOTAL TURNOVER       |" & _paymentOut & "|" & _paymentOut1 & "|" & _paymentOut2 & "|")
            addline("|ADJUSTMENT           |" & _paymentPrice & "|" & _paymentPrice1 & "|" & _paymentPrice2 & "|")
            addline("|                     |----------+----------+----------+")
            addline("|NET TURNOVER         |" & _paymentQuantity & "|" & _paymentQuantity1 & "|" & _paymentQuantity2 & "|")
            addline("|DEDUCTION            |" & _paymentRate & "|" & _paymentRate1 & "|" & _paymentRate2 & "|")
            addline("|TAXABLE TURNOVER     |" & _pageSpace & "|" & _pageSpace1 & "|" & _pageSpace2 & "|")
            addline("|   % Wise Details    |" & _purchaseInExempt & "|" & _purchaseInExempt1 & "|" & _purchaseInExempt2 & "|")
            addline("|      1 %            |" & pperc1 & "|" & pperc11 & "|" & pperc12 & "|")
            addline("|      4 %            |" & pperc4 & "|" & pperc41 & "|" & pperc42 & "|")
            addline("|      12.5 %         |" & pperc125 & "|" & pperc121 & "|" & pperc122 & "|")
            addline("|      Other %        |" & ppercoth & "|" & ppercoth1 & "|" & ppercoth2 & "|")
            addline("|                     +----------+----------+----------+")

            addline("|Capital goods        |" & cap & "|" & _capitalAmount1 & "|" & _capitalAmount2 & "|")
            addline("|Taxable goods - RD   |" & _taxReadText & "|" & _taxReadText1 & "|" & _taxReadText2 & "|")
            addline("|Taxable goods - URD  |" & _taxUnreadText & "|" & _taxUnreadText1 & "|" & _taxUnreadText2 & "|")
            addline("|---------------------+----------+----------+----------+")
            ' Entry-tax turnover: purval, plus purtx when the purchase optn is 1.
            addline("|" & BoldOn & "ENTRY TAX TURONVER   " & BoldOff & "|" & entx & "|" & entx1 & "|" & entx2 & "|")


            addline("|---------------------+----------+----------+----------+")
            addline("|" & BoldOn & "TAX PAYABLE".PadRight(21) & BoldOff & "|          |          |          |")


            ' Tax payable block, built from the credit, payable and payment sources.
            addline("|TOTAL TAX PAYABLE    |" & _taxPaidText & "|" & _taxPaidText1 & "|" & _taxPaidText2 & "|")
            addline("|TAX CREDIT B/F       |" & _creditBillForm & "|" & _creditBillFormSlot1 & "|" & _creditBillFormSlot2 & "|")
            addline("|CURRENT TAX CREDIT   |" & _creditDate & "|" & _creditDateSlot1 & "|" & _creditDateSlot2 & "|")
            addline("|REDUCTION IN CREDIT  |" & _readCredit & "|" & _readCredit1 & "|" & _readCredit2 & "|")
            addline("|                     +----------+----------+----------+")
            addline("|AVAILABLE TAX CREDIT |" & BoldOff & _totalCredit & "|" & _totalCreditSlot1 & "|" & _totalCreditSlot2 & "|")
            addline("|TDS/ADJUSTMENT u/s 22|" & _taxDeducted & "|" & _taxDeductedSlot1 & "|" & _taxDeductedSlot2 & "|")

            addline("|                     +----------+----------+----------+")
            ' NET TAX PAYABLE is 15 characters plus six spaces, keeping the bold label at the
            ' 21-character cell width.
            addline("|" & BoldOn & "NET TAX PAYABLE" & BoldOff & "      |" & _netTaxText & "|" & _netTaxText1 & "|" & _netTaxText2 & "|")
            addline("|EXCESS OF TAX CREDIT |" & _exciseText & "|" & _exciseText1 & "|" & _exciseText2 & "|")
            addline("|CREDIT ADJ. FOR CST  |" & _creditCostText & "|" & _creditCostText1 & "|" & _creditCostText2 & "|")
            addline("|TAX CREDIT C/F       |" & _creditCForm & "|" & _creditCFormSlot1 & "|" & _creditCFormSlot2 & "|")
            addline("|INTEREST & PENALTY   |" & Intr & "|" & Intr1 & "|" & Intr2 & "|")
            addline("|AMOUNT PAID          |" & AmountText & "|" & Rate1Amount & "|" & _amountSlot2 & "|")
            ' The label is 22 characters and fills the label cell plus the place of its closing
            ' pipe, so this row has no separator before its first value.
            addline("|OUTSTAND'G/EXCESS PAID" & _amountExempt & "|" & _amountExempt1 & "|" & _amountExempt2 & "|")
            addline("|DATE OF PAYMENT      |" & _datePaidText & "|" & _datePaidText1 & "|" & _datePaidText2 & "|")
            addline("+---------------------+----------+----------+----------+")
            ' Returning here stops the five-column table below from also printing after the
            ' three-column one.
            Exit Sub
        Else
            ' Slot 3 is padded only on the five-column path, since the three-column table never
            ' shows it.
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

            arperc13 = arperc13.PadLeft(_charIndex)
            arperc43 = arperc43.PadLeft(_charIndex)
            arperc123 = arperc123.PadLeft(_charIndex)
            arpercoth3 = arpercoth3.PadLeft(_charIndex)

            pperc13 = pperc13.PadLeft(_charIndex)
            pperc43 = pperc43.PadLeft(_charIndex)
            pperc123 = pperc123.PadLeft(_charIndex)
            ppercoth3 = ppercoth3.PadLeft(_charIndex)

            _cessText3 = _cessText3.PadLeft(_charIndex)
            _cessTotalText3 = _cessTotalText3.PadLeft(_charIndex)
            entx3 = entx3.PadLeft(_charIndex)
        End If
        ' For the m1 = 2, m2 = 3 call, slot 2 becomes the running total, which already includes
        ' this call, minus the year-end record in slot 3. Example: a total of 100000 and a
        ' year-end 96000 give 4000. Slot 4 below then becomes slot 3 minus slot 2, here 96000 -
        ' 4000 = 92000. Total turnover is subtracted straight from the text fields, which VB
        ' converts to numbers.
        If m1 = 2 And m2 = 3 Then
            bname2 = _totalText - bname3
            _taxPriceText2 = Val(_totalText1) - Val(_taxPriceText3)
            _taxQuantityText2 = Val(_totalText2) - Val(_taxQuantityText3)
            _taxRateText2 = Val(_totalText3) - Val(_taxRateText3)
            _taxOutputText2 = Val(_totalText4) - Val(_taxOutputText3)

            ' The rate-wise sales rows use their SummaryValue totals in the same way.
            arperc12 = Val(SummaryValue23) - Val(arperc13)
            arperc42 = Val(SummaryValue24) - Val(arperc43)
            arperc122 = Val(SummaryValue25) - Val(arperc123)
            arpercoth2 = Val(SummaryValue26) - Val(arpercoth3)

            ' CST and its two parts use _totalText5, SummaryValue31 and SummaryValue32.
            _costText2 = Val(_totalText5) - Val(_costText3)
            _cessText2 = Val(SummaryValue31) - Val(_cessText3)
            _cessTotalText2 = Val(SummaryValue32) - Val(_cessTotalText3)

            ' The purchase turnover rows use _totalText6 to _totalText10.
            _paymentOut2 = Val(_totalText6) - Val(_paymentOut3)
            _paymentPrice2 = Val(_totalText7) - Val(_paymentPrice3)
            _paymentQuantity2 = Val(_totalText8) - Val(_paymentQuantity3)
            _paymentRate2 = Val(_totalText9) - Val(_paymentRate3)
            _pageSpace2 = Val(_totalText10) - Val(_pageSpace3)

            ' The rate-wise purchase rows use SummaryValue27 to 30.
            pperc12 = Val(SummaryValue27) - Val(pperc13)
            pperc42 = Val(SummaryValue28) - pperc43
            pperc122 = Val(SummaryValue29) - Val(pperc123)
            ppercoth2 = Val(SummaryValue30) - Val(ppercoth3)

            ' Goods, entry tax, tax paid, amount paid, reduction in credit, TDS and interest use
            ' their matching totals.
            _capitalAmount2 = Val(_totalText11) - Val(_capitalAmount3)
            _taxReadText2 = Val(SummaryValue12) - Val(_taxReadText3)
            _taxUnreadText2 = Val(SummaryValue13) - Val(_taxUnreadText3)
            entx2 = Val(SummaryValue33) - Val(entx3)
            _taxPaidText2 = Val(SummaryValue14) - Val(_taxPaidText3)
            _amountSlot2 = Val(SummaryValue22) - Val(_amountSlot3)
            _readCredit2 = Val(SummaryValue34) - Val(_readCredit3)
            _taxDeductedSlot2 = Val(SummaryValue35) - Val(_taxDeductedSlot3)
            Intr2 = Val(SummaryValue36) - Val(Intr3)

            ' The derived slot-2 values are padded before slot 4 is computed from them.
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

            arperc12 = arperc12.PadLeft(_charIndex)
            arperc42 = arperc42.PadLeft(_charIndex)
            arperc122 = arperc122.PadLeft(_charIndex)
            arpercoth2 = arpercoth2.PadLeft(_charIndex)

            pperc12 = pperc12.PadLeft(_charIndex)
            pperc42 = pperc42.PadLeft(_charIndex)
            pperc122 = pperc122.PadLeft(_charIndex)
            ppercoth2 = ppercoth2.PadLeft(_charIndex)

            _cessText2 = _cessText2.PadLeft(_charIndex)
            _cessTotalText2 = _cessTotalText2.PadLeft(_charIndex)
            entx2 = entx2.PadLeft(_charIndex)

            _taxPaidText2 = _taxPaidText2.PadLeft(_charIndex)
            _creditBillFormSlot2 = _creditBillFormSlot2.PadLeft(_charIndex)
            _creditDateSlot2 = _creditDateSlot2.PadLeft(_charIndex)
            _totalCreditSlot2 = _totalCreditSlot2.PadLeft(_charIndex)
            _netTaxText2 = _netTaxText2.PadLeft(_charIndex)
            _exciseText2 = _exciseText2.PadLeft(_charIndex)
            _creditCostText2 = _creditCostText2.PadLeft(_charIndex)
            _creditCFormSlot2 = _creditCFormSlot2.PadLeft(_charIndex)
            _amountSlot2 = _amountSlot2.PadLeft(_charIndex)
            _readCredit2.PadLeft(_charIndex)
            _taxDeductedSlot2.PadLeft(_charIndex)
            Intr2.PadLeft(_charIndex)
            _amountExempt2.PadLeft(_charIndex)

            ' Slot 4 is slot 3 minus the freshly derived slot 2, so this block has to come after
            ' the slot-2 derivation above.
            bname4 = Val(bname3) - Val(bname2)
            _taxPriceText4 = Val(_taxPriceText3) - Val(_taxPriceText2)
            _taxQuantityText4 = Val(_taxQuantityText3) - Val(_taxQuantityText2)
            _taxRateText4 = Val(_taxRateText3) - Val(_taxRateText2)
            _taxOutputText4 = Val(_taxOutputText3) - Val(_taxOutputText2)

            arperc14 = Val(arperc13) - Val(arperc12)
            arperc44 = Val(arperc43) - Val(arperc42)
            arperc124 = Val(arperc123) - Val(arperc122)
            arpercoth4 = Val(arpercoth3) - Val(arpercoth2)

            _costText4 = Val(_costText3) - Val(_costText2)
            _cessText4 = Val(_cessText3) - Val(_cessText2)
            _cessTotalText4 = Val(_cessTotalText3) - Val(_cessTotalText2)

            ' Purchase turnover rows for slot 4, slot 3 minus slot 2.
            _paymentOut4 = Val(_paymentOut3) - Val(_paymentOut2)
            _paymentPrice4 = Val(_paymentPrice3) - Val(_paymentPrice2)
            _paymentQuantity4 = Val(_paymentQuantity3) - Val(_paymentQuantity2)
            _paymentRate4 = Val(_paymentRate3) - Val(_paymentRate2)
            _pageSpace4 = Val(_pageSpace3) - Val(_pageSpace2)

            pperc14 = Val(pperc13) - Val(pperc12)
            pperc44 = Val(pperc43) - Val(pperc42)
            pperc124 = Val(pperc123) - Val(pperc122)
            ppercoth4 = Val(ppercoth3) - Val(ppercoth2)

            ' Goods, entry tax, tax paid, amount paid, reduction in credit, TDS and interest for
            ' slot 4, each slot 3 minus slot 2.
            _capitalAmount4 = Val(_capitalAmount3) - Val(_capitalAmount2)
            _taxReadText4 = Val(_taxReadText3) - Val(_taxReadText2)
            _taxUnreadText4 = Val(_taxUnreadText3) - Val(_taxUnreadText2)
            entx4 = Val(entx3) - Val(entx2)
            _taxPaidText4 = Val(_taxPaidText3) - Val(_taxPaidText2)
            Rate4Amount = Val(_amountSlot3) - Val(_amountSlot2)
            _readCredit4 = Val(_readCredit3) - Val(_readCredit2)
            _taxDeductedSlot4 = Val(_taxDeductedSlot3) - Val(_taxDeductedSlot2)
            Intr4 = Val(Intr3) - Val(Intr2)

        End If

        ' For m1 = 1, m2 = 4, the Quarterly year, slot 4 shows the running totals just updated,
        ' beside the four quarters in slots 0 to 3. Example: with a stored total of 0, slot 4
        ' blank beforehand and quarters of 20000, 25000, 22000 and 30000, the column shows 97000.
        If m1 = 1 And m2 = 4 Then
            bname4 = _totalText
            _taxPriceText4 = _totalText1
            _taxQuantityText4 = _totalText2
            _taxRateText4 = _totalText3
            _taxOutputText4 = _totalText4

            arperc14 = SummaryValue23
            arperc44 = SummaryValue24
            arperc124 = SummaryValue25
            arpercoth4 = SummaryValue26
            _costText4 = _totalText5
            _cessText4 = SummaryValue31
            _cessTotalText4 = SummaryValue32

            _paymentOut4 = _totalText6
            _paymentPrice4 = _totalText7
            _paymentQuantity4 = _totalText8
            _paymentRate4 = _totalText9
            _pageSpace4 = _totalText10

            pperc14 = SummaryValue27
            pperc44 = SummaryValue28
            pperc124 = SummaryValue29
            ppercoth4 = SummaryValue30

            _capitalAmount4 = _totalText11
            _taxReadText4 = SummaryValue12
            _taxUnreadText4 = SummaryValue13
            entx4 = SummaryValue33

            _taxPaidText4 = SummaryValue14
            Rate4Amount = SummaryValue22

            _readCredit4 = SummaryValue34
            _taxDeductedSlot4 = SummaryValue35
            Intr4 = SummaryValue36
        End If

        ' Final padding for reduction in credit, TDS, interest and the outstanding figures of
        ' every slot, since the branches above may have replaced them with numbers.
        _readCredit = _readCredit.PadLeft(_charIndex)
        _readCredit1 = _readCredit1.PadLeft(_charIndex)
        _readCredit2 = _readCredit2.PadLeft(_charIndex)
        _readCredit3 = _readCredit3.PadLeft(_charIndex)
        _readCredit4 = _readCredit4.PadLeft(_charIndex)
        _taxDeducted = _taxDeducted.PadLeft(_charIndex)
        _taxDeductedSlot1 = _taxDeductedSlot1.PadLeft(_charIndex)
        _taxDeductedSlot2 = _taxDeductedSlot2.PadLeft(_charIndex)
        _taxDeductedSlot3 = _taxDeductedSlot3.PadLeft(_charIndex)
        _taxDeductedSlot4 = _taxDeductedSlot4.PadLeft(_charIndex)

        Intr = Intr.PadLeft(_charIndex)
        Intr1 = Intr1.PadLeft(_charIndex)
        Intr2 = Intr2.PadLeft(_charIndex)
        Intr3 = Intr3.PadLeft(_charIndex)
        Intr4 = Intr4.PadLeft(_charIndex)

        _amountExempt = _amountExempt.PadLeft(_charIndex)
        _amountExempt1 = _amountExempt1.PadLeft(_charIndex)
        _amountExempt2 = _amountExempt2.PadLeft(_charIndex)
        _amountExempt3 = _amountExempt3.PadLeft(_charIndex)
        _amountExempt4 = _amountExempt4.PadLeft(_charIndex)

        ' Slot 4 padding; the slot may now hold derived differences or totals.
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

        arperc14 = arperc14.PadLeft(_charIndex)
        arperc44 = arperc44.PadLeft(_charIndex)
        arperc124 = arperc124.PadLeft(_charIndex)
        arpercoth4 = arpercoth4.PadLeft(_charIndex)

        pperc14 = pperc14.PadLeft(_charIndex)
        pperc44 = pperc44.PadLeft(_charIndex)
        pperc124 = pperc124.PadLeft(_charIndex)
        ppercoth4 = ppercoth4.PadLeft(_charIndex)

        _cessText4 = _cessText4.PadLeft(_charIndex)
        _cessTotalText4 = _cessTotalText4.PadLeft(_charIndex)
        entx4 = entx4.PadLeft(_charIndex)

        _taxPaidText4 = _taxPaidText4.PadLeft(_charIndex)
        _creditBillFormSlot4 = _creditBillFormSlot4.PadLeft(_charIndex)
        _creditDateSlot4 = _creditDateSlot4.PadLeft(_charIndex)
        _totalCreditSlot4 = _totalCreditSlot4.PadLeft(_charIndex)
        _netTaxText4 = _netTaxText4.PadLeft(_charIndex)
        _exciseText4 = _exciseText4.PadLeft(_charIndex)
        _creditCostText4 = _creditCostText4.PadLeft(_charIndex)
        _creditCFormSlot4 = _creditCFormSlot4.PadLeft(_charIndex)
        Rate4Amount = Rate4Amount.PadLeft(_charIndex)

        ' Five-column table: each row joins its label with slots 0 to 4, each cell ten characters
        ' between pipes.
        addline("|TOTAL TURNOVER       |" & bname & "|" & bname1 & "|" & bname2 & "|" & bname3 & "|" & bname4 & "|")
        addline("|ADJUSTMENT           |" & _taxPriceText & "|" & _taxPriceText1 & "|" & _taxPriceText2 & "|" & _taxPriceText3 & "|" & _taxPriceText4 & "|")
        addline("|                     +----------+----------+----------+----------+----------+")
        addline("|NET TURNOVER         |" & _taxQuantityText & "|" & _taxQuantityText1 & "|" & _taxQuantityText2 & "|" & _taxQuantityText3 & "|" & _taxQuantityText4 & "|")
        addline("|DEDUCTION            |" & _taxRateText & "|" & _taxRateText1 & "|" & _taxRateText2 & "|" & _taxRateText3 & "|" & _taxRateText4 & "|")
        addline("|TAXABLE TURNOVER     |" & _taxOutputText & "|" & _taxOutputText1 & "|" & _taxOutputText2 & "|" & _taxOutputText3 & "|" & _taxOutputText4 & "|")
        ' Each column's Incl.Tax or Excl.Tax label heads its rate-wise sales rows.
        addline("|   % Wise Details    |" & _salesInExempt & "|" & _salesInExempt1 & "|" & _salesInExempt2 & "|" & _salesInExempt3 & "|" & _salesInExempt4 & "|")
        addline("|      1 %            |" & arperc1 & "|" & arperc11 & "|" & arperc12 & "|" & arperc13 & "|" & arperc14 & "|")
        addline("|      4 %            |" & arperc4 & "|" & arperc41 & "|" & arperc42 & "|" & arperc43 & "|" & arperc44 & "|")
        addline("|      12.5 %         |" & arperc125 & "|" & arperc121 & "|" & arperc122 & "|" & arperc123 & "|" & arperc124 & "|")
        addline("|      Other %        |" & arpercoth & "|" & arpercoth1 & "|" & arpercoth2 & "|" & arpercoth3 & "|" & arpercoth4 & "|")

        addline("|---------------------+----------+----------+----------+----------+----------+")
        ' CST TURNOVER with its against-C/D and other parts for all five slots.
        addline("|" & BoldOn & "CST TURNOVER         " & BoldOff & "|" & CstNumber & "|" & _costText1 & "|" & _costText2 & "|" & _costText3 & "|" & _costText4 & "|")
        addline("|    CST AGAINST C/D  |" & _cessText & "|" & _cessText1 & "|" & _cessText2 & "|" & _cessText3 & "|" & _cessText4 & "|")
        addline("|    CST OTHER   C/D  |" & _cessTotalText & "|" & _cessTotalText1 & "|" & _cessTotalText2 & "|" & _cessTotalText3 & "|" & _cessTotalText4 & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")

        ' Purchase section, same row order as the three-column table.
        addline("|" & BoldOn & "PURCHASE".PadRight(21) & BoldOff & "|          |          |          |          |          |")

        addline("|TOTAL TURNOVER       |" & _paymentOut & "|" & _paymentOut1 & "|" & _paymentOut2 & "|" & _paymentOut3 & "|" & _paymentOut4 & "|")
        addline("|ADJUSTMENT           |" & _paymentPrice & "|" & _paymentPrice1 & "|" & _paymentPrice2 & "|" & _paymentPrice3 & "|" & _paymentPrice4 & "|")
        addline("|                     |----------+----------+----------+----------+----------+")

        addline("|NET TURNOVER         |" & _paymentQuantity & "|" & _paymentQuantity1 & "|" & _paymentQuantity2 & "|" & _paymentQuantity3 & "|" & _paymentQuantity4 & "|")
        addline("|DEDUCTION            |" & _paymentRate & "|" & _paymentRate1 & "|" & _paymentRate2 & "|" & _paymentRate3 & "|" & _paymentRate4 & "|")
        addline("|TAXABLE TURNOVER     |" & _pageSpace & "|" & _pageSpace1 & "|" & _pageSpace2 & "|" & _pageSpace3 & "|" & _pageSpace4 & "|")
        addline("|   % Wise Details    |" & _purchaseInExempt & "|" & _purchaseInExempt1 & "|" & _purchaseInExempt2 & "|" & _purchaseInExempt3 & "|" & _purchaseInExempt4 & "|")
        addline("|      1 %            |" & pperc1 & "|" & pperc11 & "|" & pperc12 & "|" & pperc13 & "|" & pperc14 & "|")
        addline("|      4 %            |" & pperc4 & "|" & pperc41 & "|" & pperc42 & "|" & pperc43 & "|" & pperc44 & "|")
        addline("|      12.5 %         |" & pperc125 & "|" & pperc121 & "|" & pperc122 & "|" & pperc123 & "|" & pperc124 & "|")
        addline("|      Other %        |" & ppercoth & "|" & ppercoth1 & "|" & ppercoth2 & "|" & ppercoth3 & "|" & ppercoth4 & "|")
        addline("|                     +----------+----------+----------+----------+----------+")
        ' Capital goods and the RD and URD taxable goods rows.
        addline("|Capital goods        |" & cap & "|" & _capitalAmount1 & "|" & _capitalAmount2 & "|" & _capitalAmount3 & "|" & _capitalAmount4 & "|")
        addline("|Taxable goods - RD   |" & _taxReadText & "|" & _taxReadText1 & "|" & _taxReadText2 & "|" & _taxReadText3 & "|" & _taxReadText4 & "|")
        addline("|Taxable goods - URD  |" & _taxUnreadText & "|" & _taxUnreadText1 & "|" & _taxUnreadText2 & "|" & _taxUnreadText3 & "|" & _taxUnreadText4 & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|" & BoldOn & "ENTRY TAX TURONVER   " & BoldOff & "|" & entx & "|" & entx1 & "|" & entx2 & "|" & entx3 & "|" & entx4 & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")

        ' Tax payable block for all five slots.
        addline("|" & BoldOn & "TAX PAYABLE".PadRight(21) & BoldOff & "|          |          |          |          |          |")


        addline("|TOTAL TAX PAYABLE    |" & _taxPaidText & "|" & _taxPaidText1 & "|" & _taxPaidText2 & "|" & _taxPaidText3 & "|" & _taxPaidText4 & "|")
        addline("|TAX CREDIT B/F       |" & _creditBillForm & "|" & _creditBillFormSlot1 & "|" & _creditBillFormSlot2 & "|" & _creditBillFormSlot3 & "|" & _creditBillFormSlot4 & "|")
        addline("|CURRENT TAX CREDIT   |" & _creditDate & "|" & _creditDateSlot1 & "|" & _creditDateSlot2 & "|" & _creditDateSlot3 & "|" & _creditDateSlot4 & "|")
        addline("|REDUCTION IN CREDIT  |" & _readCredit & "|" & _readCredit1 & "|" & _readCredit2 & "|" & _readCredit3 & "|" & _readCredit4 & "|")
        addline("|                     +----------+----------+----------+----------+----------+")

        ' AVAILABLE TAX CREDIT shows c8 for each slot.
        addline("|AVAILABLE TAX CREDIT |" & BoldOff & _totalCredit & "|" & _totalCreditSlot1 & "|" & _totalCreditSlot2 & "|" & _totalCreditSlot3 & "|" & _totalCreditSlot4 & "|")
        addline("|TDS/ADJUSTMENT U/S 22|" & _taxDeducted & "|" & _taxDeductedSlot1 & "|" & _taxDeductedSlot2 & "|" & _taxDeductedSlot3 & "|" & _taxDeductedSlot4 & "|")
        addline("|                     +----------+----------+----------+----------+----------+")
        addline("|" & BoldOn & "NET TAX PAYABLE" & BoldOff & "      |" & _netTaxText & "|" & _netTaxText1 & "|" & _netTaxText2 & "|" & _netTaxText3 & "|" & _netTaxText4 & "|")
        addline("|EXCESS OF TAX CREDIT |" & _exciseText & "|" & _exciseText1 & "|" & _exciseText2 & "|" & _exciseText3 & "|" & _exciseText4 & "|")
        addline("|CREDIT ADJ. FOR CST  |" & _creditCostText & "|" & _creditCostText1 & "|" & _creditCostText2 & "|" & _creditCostText3 & "|" & _creditCostText4 & "|")
        addline("|TAX CREDIT C/F       |" & _creditCForm & "|" & _creditCFormSlot1 & "|" & _creditCFormSlot2 & "|" & _creditCFormSlot3 & "|" & _creditCFormSlot4 & "|")
        addline("|INTEREST & PENALTY   |" & Intr & "|" & Intr1 & "|" & Intr2 & "|" & Intr3 & "|" & Intr4 & "|")
        ' AMOUNT PAID draws on AmountText, Rate1Amount, _amountSlot2, _amountSlot3 and Rate4Amount
        ' for slots 0 to 4.
        addline("|AMOUNT PAID          |" & AmountText & "|" & Rate1Amount & "|" & _amountSlot2 & "|" & _amountSlot3 & "|" & Rate4Amount & "|")
        addline("|OUTSTAND'G/EXCESS PAID" & _amountExempt & "|" & _amountExempt1 & "|" & _amountExempt2 & "|" & _amountExempt3 & "|" & _amountExempt4 & "|")
        addline("|DATE OF PAYMENT      |" & _datePaidText & "|" & _datePaidText1 & "|" & _datePaidText2 & "|" & _datePaidText3 & "|" & _datePaidText4 & "|")
        ' Closing border of the five-column table.
        addline("+---------------------+----------+----------+----------+----------+----------+")

    End Sub

End Class

#End Region
