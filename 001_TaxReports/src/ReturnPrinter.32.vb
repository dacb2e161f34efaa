' Prints the SALES section of a return by walking the months of a financial year and finding each
' month's record in six binding sources. Each lookup uses a "01/MM/YYYY" key on the fromdat
' column. The columns of each found record are copied into one of six groups of class-level
' fields, one unsuffixed and five suffixed 1 to 5, right-aligned to a fixed column width. All six
' groups are filled before each call to totcal. A first pass covers months 4 to 9, or, for
' quarterly returns, April, May, June, July, October and the following January. A second pass,
' only for non-quarterly returns, prints October-to-March headings and refills the same six
' groups. Check cells (0, 0) to (0, 11) of ContractGrid decide which halves are printed.
Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Returns nothing. Its effect is the lines it emits through addline and putpagebreak and the
    ''' class-level fields it fills before each totcal call. It needs row 0 of _dataSet.Tables(0)
    ''' with a "type" column, and a FinancialYear text that Val can turn into a year number.
    ''' </summary>
    Sub subret201()
        ' oldtab holds the month part and olddat the year part of the lookup key. They are rebuilt
        ' on every pass so that all six lookups for one month use the same key text.
        Dim oldtab, olddat As String
        ' Each r20x holds the row position found in one source, where -1 means no row for that
        ' month. Being Integers, they start at 0, and a lookup that is skipped because its source
        ' is empty leaves the previous value in place.
        Dim r201, r202, r203, r204, r205, r206 As Integer


        ' Under On Error Resume Next, any runtime error skips only the failing statement and
        ' execution carries on. This covers a DBNull column value that cannot be converted to
        ' String, or a row position that is out of range. The affected field then keeps whatever
        ' it held before, and the rest of the report still prints.
        On Error Resume Next

        ' The title is wrapped in the double-width on and off control strings, so the switch
        ' applies to this line only and later lines go out at normal width.
        addline(DoubleWidthOn & "SALES" & DoubleWidthOff)
        ' varblank is called once before any month group is filled for the first half. At l1 it is
        ' called again before the second half, so each half starts from the same point.
        varblank()
        ' This is the padding width for every field in monthly mode. For example, "1250.00" (7
        ' characters) padded to 15 gets 8 leading spaces. The second-pass headings below are also
        ' 15 characters wide, so they line up with this width.
        CharIndex = 15
        ' _rowIndex is a class-level member used as the loop counter, so its value after the loop
        ' stays visible to the rest of the class. In monthly mode the values 4 to 9 are used
        ' directly as month numbers; in quarterly mode 8 and 9 are remapped below.
        For _rowIndex = 4 To 9
            ' Assigning the Integer to a String gives "4" up to "9". The leading zero is added
            ' further down, before the key is built.
            oldtab = _rowIndex
            ' The year part of the key defaults to FinancialYear. Only months that fall after
            ' December are moved to the next year.
            olddat = FinancialYear
            ' The return type is read fresh on every pass from row 0 of the first table and
            ' compared exactly with "Quarterly". Any other text, including a different letter
            ' case, takes the monthly path.
            If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then
                ' Quarterly output uses the narrower width of 10. For example, "1250.00" then gets
                ' 3 leading spaces instead of 8.
                CharIndex = 10
                ' In quarterly mode the fifth column is October instead of August. It is already
                ' two digits, so the padding step leaves it as it is.
                If _rowIndex = 8 Then
                    oldtab = "10"
                ElseIf _rowIndex = 9 Then
                    ' In quarterly mode the sixth column becomes January of the following year.
                    ' Val turns the FinancialYear text into a number so that adding 1 gives the
                    ' next year, and the result is stored back as text. If FinancialYear is N, the
                    ' key becomes "01/01/" followed by N+1.
                    oldtab = "01"
                    olddat = Val(FinancialYear) + 1
                End If
            End If


            ' PadLeft adds a zero only when the month text is a single character. For example, "4"
            ' becomes "04" while "10" stays "10", so the first monthly pass looks up "01/04/"
            ' followed by FinancialYear.
            oldtab = oldtab.PadLeft(2, "0")

            ' Each source is searched only when it has rows. MoveFirst resets the current
            ' position, and BindingSource.Find then returns the list index of the first item whose
            ' fromdat equals the key, or -1 when none matches.
            If _assessBinding.Count > 0 Then
                _assessBinding.MoveFirst()
                ' The index returned by Find is used directly as a row number in
                ' _assessDataSet.Tables(0). This gives the right row only while the binding source
                ' lists that table's rows in the same order, with no sort or filter applied.
                r201 = _assessBinding.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If

            ' This source is paired with _assessesDataSet below, not with _assessDataSet, so its
            ' index is only valid for that table.
            If _natureBindingSource.Count > 0 Then
                _natureBindingSource.MoveFirst()
                r202 = _natureBindingSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            ' The index found here is used to read _ownerData.Tables(0).
            If _ownerSource.Count > 0 Then
                _ownerSource.MoveFirst()
                r203 = _ownerSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If

            ' The index found here is used to read BankDataSet.Tables(0).
            If BankBindingSource.Count > 0 Then
                BankBindingSource.MoveFirst()
                r204 = BankBindingSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            ' The index found here is used to read AccountsDataSet.Tables(0).
            If AccountsBindingSource.Count > 0 Then
                AccountsBindingSource.MoveFirst()
                r205 = AccountsBindingSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            ' The index found here is used to read ReportDataSet6.Tables(0). The key format is the
            ' same as for the other five sources, so all six must store fromdat in the same
            ' day/month/year text form.
            If ReportBinding6.Count > 0 Then
                ReportBinding6.MoveFirst()
                r206 = ReportBinding6.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If

            ' The month check applies only to non-quarterly returns. If all twelve cells are
            ' unchecked, the empty Then branch lets printing go on as if every month were wanted.
            ' If cells 0 to 5 are all unchecked but at least one of cells 6 to 11 is checked,
            ' control jumps to l1. For example, with only cell 7 checked, the first half, its
            ' totcal and its page break are all skipped.
            If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
                If ContractGrid(0, 0).Value <> True And ContractGrid(0, 1).Value <> True And ContractGrid(0, 2).Value <> True And ContractGrid(0, 3).Value <> True And ContractGrid(0, 4).Value <> True And ContractGrid(0, 5).Value <> True And _
         ContractGrid(0, 6).Value <> True And ContractGrid(0, 7).Value <> True And ContractGrid(0, 8).Value <> True And ContractGrid(0, 9).Value <> True And ContractGrid(0, 10).Value <> True And ContractGrid(0, 11).Value <> True Then
                ElseIf ContractGrid(0, 0).Value <> True And ContractGrid(0, 1).Value <> True And ContractGrid(0, 2).Value <> True And ContractGrid(0, 3).Value <> True And ContractGrid(0, 4).Value <> True And ContractGrid(0, 5).Value <> True Then
                    ' The jump happens on the first pass (_rowIndex 4), before any group has been
                    ' filled for this half. It leaves the For loop, which VB allows.
                    GoTo l1
                End If
            End If

            ' The case is chosen by _rowIndex, not by the month text. Value 4 fills the unsuffixed
            ' group, 5 fills group 1, and so on up to 9, which fills group 5. In quarterly mode
            ' only the lookup key was remapped, so Case 8 fills group 4 with October data and Case
            ' 9 fills group 5 with the next January.
            Select Case _rowIndex
                Case 4
                    ' Every read below is guarded by its own index, so a source with no row for
                    ' this month leaves its fields unassigned while the other sources still fill
                    ' theirs.
                    If r201 <> -1 Then
                        ' The first group uses names that differ from groups 1 to 5:
                        ' TurnoverExtra, cap, NetTaxText and Amount6 are used where the other
                        ' groups have TurnoverOther, CapitalAmount, NetTax and Amount.
                        ' DateOfPayment carries no suffix here. Each pair of statements converts
                        ' the column value to String, then right-aligns it to CharIndex. PadLeft
                        ' never truncates, so a value longer than the width keeps its full length
                        ' and pushes later text to the right.
                        bname = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname = bname.PadLeft(CharIndex)
                        ' The assessment row supplies s1 and s9 to s12 to the turnover fields, and
                        ' p1 and p9 to p12 to the payment fields. Within each set the columns are
                        ' read in the order 11, 10, 9, 12.
                        TurnoverPrice = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice = TurnoverPrice.PadLeft(CharIndex)
                        TurnoverQuantity = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity = TurnoverQuantity.PadLeft(CharIndex)
                        TurnoverRate = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate = TurnoverRate.PadLeft(CharIndex)
                        TurnoverExtra = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverExtra = TurnoverExtra.PadLeft(CharIndex)
                        PaymentOther = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther = PaymentOther.PadLeft(CharIndex)
                        PaymentPrice = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice = PaymentPrice.PadLeft(CharIndex)
                        PaymentQuantity = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity = PaymentQuantity.PadLeft(CharIndex)
                        PaymentRate = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate = PaymentRate.PadLeft(CharIndex)
                        PaymentSlot = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot = PaymentSlot.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' CstAmount combines tot6 and tot7 with a late-bound +. When both columns
                        ' are numeric this adds them, and the sum is turned into text on
                        ' assignment. For example, 100 and 25 give "125", which is padded to 15 as
                        ' 12 spaces followed by "125".
                        CstAmount = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount = CstAmount.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        ' Three columns from the owner row fill the capital and the two tax
                        ' fields: capgood, taxgood1 and taxgood2.
                        cap = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        cap = cap.PadLeft(CharIndex)
                        TaxRebate = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate = TaxRebate.PadLeft(CharIndex)
                        TaxUnrebated = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated = TaxUnrebated.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        ' The bank row supplies c1, c2 and c3, in that order, to the
                        ' brought-forward, credit-total and total-credit fields.
                        CreditBroughtForward = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward = CreditBroughtForward.PadLeft(CharIndex)
                        CreditTotal = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal = CreditTotal.PadLeft(CharIndex)
                        TotalCredit = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit = TotalCredit.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        ' The accounts row supplies val1 and val4 to val7. val2 and val3 are not
                        ' read by this method.
                        TaxPaid = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid = TaxPaid.PadLeft(CharIndex)
                        NetTaxText = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTaxText = NetTaxText.PadLeft(CharIndex)
                        ExemptSale = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale = ExemptSale.PadLeft(CharIndex)
                        CreditCst = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst = CreditCst.PadLeft(CharIndex)
                        CreditForm = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm = CreditForm.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        ' The payment row supplies val24 and dateofpay. The date is padded as text
                        ' like every other field, so its printed form is whatever the conversion
                        ' of the stored value to String produces.
                        Amount6 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount6 = Amount6.PadLeft(CharIndex)
                        DateOfPayment = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment = DateOfPayment.PadLeft(CharIndex)

                    End If
                ' The second month of the pass fills group 1, reading the same columns from the
                ' same six tables as Case 4.
                Case 5
                    If r201 <> -1 Then
                        bname1 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname1 = bname1.PadLeft(CharIndex)
                        TurnoverPrice1 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice1 = TurnoverPrice1.PadLeft(CharIndex)
                        TurnoverQuantity1 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity1 = TurnoverQuantity1.PadLeft(CharIndex)
                        TurnoverRate1 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate1 = TurnoverRate1.PadLeft(CharIndex)
                        TurnoverOther1 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther1 = TurnoverOther1.PadLeft(CharIndex)
                        PaymentOther1 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther1 = PaymentOther1.PadLeft(CharIndex)
                        PaymentPrice1 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice1 = PaymentPrice1.PadLeft(CharIndex)
                        PaymentQuantity1 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity1 = PaymentQuantity1.PadLeft(CharIndex)
                        PaymentRate1 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate1 = PaymentRate1.PadLeft(CharIndex)
                        PaymentSlot1 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot1 = PaymentSlot1.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as the first group, stored in group
                        ' 1.
                        CstAmount1 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount1 = CstAmount1.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount1 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount1 = CapitalAmount1.PadLeft(CharIndex)
                        TaxRebate1 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate1 = TaxRebate1.PadLeft(CharIndex)
                        TaxUnrebated1 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated1 = TaxUnrebated1.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward1 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward1 = CreditBroughtForward1.PadLeft(CharIndex)
                        CreditTotal1 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal1 = CreditTotal1.PadLeft(CharIndex)
                        TotalCredit1 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit1 = TotalCredit1.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid1 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid1 = TaxPaid1.PadLeft(CharIndex)
                        NetTax1 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax1 = NetTax1.PadLeft(CharIndex)
                        ExemptSale1 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale1 = ExemptSale1.PadLeft(CharIndex)
                        CreditCst1 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst1 = CreditCst1.PadLeft(CharIndex)
                        CreditForm1 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm1 = CreditForm1.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount1 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount1 = Amount1.PadLeft(CharIndex)
                        DateOfPayment1 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment1 = DateOfPayment1.PadLeft(CharIndex)

                    End If
                ' The third month fills group 2.
                Case 6
                    If r201 <> -1 Then
                        bname2 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname2 = bname2.PadLeft(CharIndex)
                        TurnoverPrice2 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice2 = TurnoverPrice2.PadLeft(CharIndex)
                        TurnoverQuantity2 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity2 = TurnoverQuantity2.PadLeft(CharIndex)
                        TurnoverRate2 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate2 = TurnoverRate2.PadLeft(CharIndex)
                        TurnoverOther2 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther2 = TurnoverOther2.PadLeft(CharIndex)
                        PaymentOther2 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther2 = PaymentOther2.PadLeft(CharIndex)
                        PaymentPrice2 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice2 = PaymentPrice2.PadLeft(CharIndex)
                        PaymentQuantity2 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity2 = PaymentQuantity2.PadLeft(CharIndex)
                        PaymentRate2 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate2 = PaymentRate2.PadLeft(CharIndex)
                        PaymentSlot2 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot2 = PaymentSlot2.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 2.
                        CstAmount2 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount2 = CstAmount2.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount2 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount2 = CapitalAmount2.PadLeft(CharIndex)
                        TaxRebate2 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate2 = TaxRebate2.PadLeft(CharIndex)
                        TaxUnrebated2 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated2 = TaxUnrebated2.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward2 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward2 = CreditBroughtForward2.PadLeft(CharIndex)
                        CreditTotal2 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal2 = CreditTotal2.PadLeft(CharIndex)
                        TotalCredit2 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit2 = TotalCredit2.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid2 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid2 = TaxPaid2.PadLeft(CharIndex)
                        NetTax2 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax2 = NetTax2.PadLeft(CharIndex)
                        ExemptSale2 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale2 = ExemptSale2.PadLeft(CharIndex)
                        CreditCst2 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst2 = CreditCst2.PadLeft(CharIndex)
                        CreditForm2 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm2 = CreditForm2.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount2 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount2 = Amount2.PadLeft(CharIndex)
                        DateOfPayment2 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment2 = DateOfPayment2.PadLeft(CharIndex)

                    End If
                ' The fourth month fills group 3: July in both monthly and quarterly mode.
                Case 7
                    If r201 <> -1 Then
                        bname3 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname3 = bname3.PadLeft(CharIndex)
                        TurnoverPrice3 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice3 = TurnoverPrice3.PadLeft(CharIndex)
                        TurnoverQuantity3 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity3 = TurnoverQuantity3.PadLeft(CharIndex)
                        TurnoverRate3 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate3 = TurnoverRate3.PadLeft(CharIndex)
                        TurnoverOther3 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther3 = TurnoverOther3.PadLeft(CharIndex)
                        PaymentOther3 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther3 = PaymentOther3.PadLeft(CharIndex)
                        PaymentPrice3 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice3 = PaymentPrice3.PadLeft(CharIndex)
                        PaymentQuantity3 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity3 = PaymentQuantity3.PadLeft(CharIndex)
                        PaymentRate3 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate3 = PaymentRate3.PadLeft(CharIndex)
                        PaymentSlot3 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot3 = PaymentSlot3.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 3.
                        CstAmount3 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount3 = CstAmount3.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount3 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount3 = CapitalAmount3.PadLeft(CharIndex)
                        TaxRebate3 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate3 = TaxRebate3.PadLeft(CharIndex)
                        TaxUnrebated3 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated3 = TaxUnrebated3.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward3 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward3 = CreditBroughtForward3.PadLeft(CharIndex)
                        CreditTotal3 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal3 = CreditTotal3.PadLeft(CharIndex)
                        TotalCredit3 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit3 = TotalCredit3.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid3 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid3 = TaxPaid3.PadLeft(CharIndex)
                        NetTax3 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax3 = NetTax3.PadLeft(CharIndex)
                        ExemptSale3 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale3 = ExemptSale3.PadLeft(CharIndex)
                        CreditCst3 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst3 = CreditCst3.PadLeft(CharIndex)
                        CreditForm3 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm3 = CreditForm3.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount3 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount3 = Amount3.PadLeft(CharIndex)
                        DateOfPayment3 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment3 = DateOfPayment3.PadLeft(CharIndex)
                    End If
                ' The fifth pass fills group 4. In monthly mode that is August; in quarterly mode
                ' the key was changed to "10", so this group holds October of FinancialYear.
                Case 8
                    If r201 <> -1 Then
                        bname4 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname4 = bname4.PadLeft(CharIndex)
                        TurnoverPrice4 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice4 = TurnoverPrice4.PadLeft(CharIndex)
                        TurnoverQuantity4 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity4 = TurnoverQuantity4.PadLeft(CharIndex)
                        TurnoverRate4 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate4 = TurnoverRate4.PadLeft(CharIndex)
                        TurnoverOther4 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther4 = TurnoverOther4.PadLeft(CharIndex)
                        PaymentOther4 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther4 = PaymentOther4.PadLeft(CharIndex)
                        PaymentPrice4 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice4 = PaymentPrice4.PadLeft(CharIndex)
                        PaymentQuantity4 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity4 = PaymentQuantity4.PadLeft(CharIndex)
                        PaymentRate4 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate4 = PaymentRate4.PadLeft(CharIndex)
                        PaymentSlot4 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot4 = PaymentSlot4.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 4.
                        CstAmount4 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount4 = CstAmount4.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount4 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount4 = CapitalAmount4.PadLeft(CharIndex)
                        TaxRebate4 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate4 = TaxRebate4.PadLeft(CharIndex)
                        TaxUnrebated4 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated4 = TaxUnrebated4.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward4 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward4 = CreditBroughtForward4.PadLeft(CharIndex)
                        CreditTotal4 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal4 = CreditTotal4.PadLeft(CharIndex)
                        TotalCredit4 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit4 = TotalCredit4.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid4 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid4 = TaxPaid4.PadLeft(CharIndex)
                        NetTax4 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax4 = NetTax4.PadLeft(CharIndex)
                        ExemptSale4 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale4 = ExemptSale4.PadLeft(CharIndex)
                        CreditCst4 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst4 = CreditCst4.PadLeft(CharIndex)
                        CreditForm4 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm4 = CreditForm4.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount4 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount4 = Amount4.PadLeft(CharIndex)
                        DateOfPayment4 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment4 = DateOfPayment4.PadLeft(CharIndex)

                    End If
                ' The sixth pass fills group 5. In monthly mode that is September; in quarterly
                ' mode it is January of the following year.
                Case 9
                    If r201 <> -1 Then
                        bname5 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname5 = bname5.PadLeft(CharIndex)
                        TurnoverPrice5 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice5 = TurnoverPrice5.PadLeft(CharIndex)
                        TurnoverQuantity5 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity5 = TurnoverQuantity5.PadLeft(CharIndex)
                        TurnoverRate5 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate5 = TurnoverRate5.PadLeft(CharIndex)
                        TurnoverOther5 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther5 = TurnoverOther5.PadLeft(CharIndex)
                        PaymentOther5 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther5 = PaymentOther5.PadLeft(CharIndex)
                        PaymentPrice5 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice5 = PaymentPrice5.PadLeft(CharIndex)
                        PaymentQuantity5 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity5 = PaymentQuantity5.PadLeft(CharIndex)
                        PaymentRate5 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate5 = PaymentRate5.PadLeft(CharIndex)
                        PaymentSlot5 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot5 = PaymentSlot5.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 5.
                        CstAmount5 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount5 = CstAmount5.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount5 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount5 = CapitalAmount5.PadLeft(CharIndex)
                        TaxRebate5 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate5 = TaxRebate5.PadLeft(CharIndex)
                        TaxUnrebated5 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated5 = TaxUnrebated5.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward5 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward5 = CreditBroughtForward5.PadLeft(CharIndex)
                        CreditTotal5 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal5 = CreditTotal5.PadLeft(CharIndex)
                        TotalCredit5 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit5 = TotalCredit5.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid5 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid5 = TaxPaid5.PadLeft(CharIndex)
                        NetTax5 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax5 = NetTax5.PadLeft(CharIndex)
                        ExemptSale5 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale5 = ExemptSale5.PadLeft(CharIndex)
                        CreditCst5 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst5 = CreditCst5.PadLeft(CharIndex)
                        CreditForm5 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm5 = CreditForm5.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount5 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount5 = Amount5.PadLeft(CharIndex)
                        DateOfPayment5 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment5 = DateOfPayment5.PadLeft(CharIndex)

                    End If
            End Select
        Next
        ' totcal runs only after all six groups have been assigned for this half. It must come
        ' before the second pass, because the second pass writes October to March into the same
        ' six groups and would replace these values.
        totcal()
        ' The page break separates the two halves. In quarterly mode it is the last thing printed.
        putpagebreak("")
        ' A quarterly return ends after its single block of six months, so the second pass and its
        ' headings are never reached for it.
        If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then
            Exit Sub
        End If
        ' This decides whether the second half is printed. If all twelve cells are unchecked, the
        ' empty branch falls through to l1 and all of October to March is printed. If only
        ' first-half cells (0 to 5) are checked, the method stops here. Otherwise it continues.
        ' For example, with cells 0 and 8 checked, both halves print, and the headings below keep
        ' only DECEMBER.
        If ContractGrid(0, 0).Value <> True And ContractGrid(0, 1).Value <> True And ContractGrid(0, 2).Value <> True And ContractGrid(0, 3).Value <> True And ContractGrid(0, 4).Value <> True And ContractGrid(0, 5).Value <> True And _
                     ContractGrid(0, 6).Value <> True And ContractGrid(0, 7).Value <> True And ContractGrid(0, 8).Value <> True And ContractGrid(0, 9).Value <> True And ContractGrid(0, 10).Value <> True And ContractGrid(0, 11).Value <> True Then
        ElseIf ContractGrid(0, 6).Value <> True And ContractGrid(0, 7).Value <> True And ContractGrid(0, 8).Value <> True And ContractGrid(0, 9).Value <> True And ContractGrid(0, 10).Value <> True And ContractGrid(0, 11).Value <> True Then
            Exit Sub
        End If
' l1 is reached either by falling through from above or by the jump on the first pass. In both
' cases varblank runs before any second-half group is filled.
l1:     varblank()
        ' flag is set to 1 only on the path that prints the second half. Nothing in this method
        ' reads it.
        flag = 1
        ' Each heading is exactly 15 characters: 8 spaces plus OCTOBER's 7, 7 spaces plus
        ' NOVEMBER's 8, and so on. This matches CharIndex, which is still 15 here because
        ' quarterly returns exited earlier.
        MonthColumn1 = "        OCTOBER"
        MonthColumn2 = "       NOVEMBER"
        MonthColumn3 = "       DECEMBER"
        MonthColumn4 = "        JANUARY"
        MonthColumn5 = "       FEBRUARY"
        MonthColumn6 = "          MARCH"

        ' If no cell is checked, all six headings are kept. Otherwise each second-half month whose
        ' cell (6 to 11) is unchecked gets an empty heading. An emptied heading removes its 15
        ' characters, so the headings after it each move one column to the left.
        If ContractGrid(0, 0).Value <> True And ContractGrid(0, 1).Value <> True And ContractGrid(0, 2).Value <> True And ContractGrid(0, 3).Value <> True And ContractGrid(0, 4).Value <> True And ContractGrid(0, 5).Value <> True And _
        ContractGrid(0, 6).Value <> True And ContractGrid(0, 7).Value <> True And ContractGrid(0, 8).Value <> True And ContractGrid(0, 9).Value <> True And ContractGrid(0, 10).Value <> True And ContractGrid(0, 11).Value <> True Then

        Else
            If ContractGrid(0, 6).Value <> True Then MonthColumn1 = ""
            If ContractGrid(0, 7).Value <> True Then MonthColumn2 = ""
            If ContractGrid(0, 8).Value <> True Then MonthColumn3 = ""
            If ContractGrid(0, 9).Value <> True Then MonthColumn4 = ""
            If ContractGrid(0, 10).Value <> True Then MonthColumn5 = ""
            If ContractGrid(0, 11).Value <> True Then MonthColumn6 = ""
        End If
        ' The 28-space indent plus six 15-character headings plus the 15-character TOTAL gives 28
        ' + 7 × 15 = 133 characters of visible text. That matches the dash rule below. The
        ' condensed on and off strings wrap the whole heading so only this line switches mode.
        addline("                            " & CondenceOn & MonthColumn1 & MonthColumn2 & MonthColumn3 & MonthColumn4 & MonthColumn5 & MonthColumn6 & "          TOTAL" & CondenceOff)
        ' Padding an empty string to 133 with "-" draws a rule as wide as the full heading line.
        addline("".PadRight(133, "-"))
        ' The second pass maps _rowIndex 10, 11 and 12 to October, November and December of
        ' FinancialYear. The values 13, 14 and 15 are replaced by January, February and March of
        ' the following year.
        For _rowIndex = 10 To 15
            ' The values 10 to 12 are already two digits, so no padding step is needed in this
            ' pass. Values 13 to 15 are never used as month text because they are overwritten just
            ' below.
            oldtab = _rowIndex
            olddat = FinancialYear
            ' For example, _rowIndex 14 gives the key "01/02/" followed by the number after
            ' FinancialYear. Val is needed so the year is incremented as a number rather than
            ' joined as text.
            If _rowIndex = 13 Then
                oldtab = "01"
                olddat = Val(FinancialYear) + 1
            ElseIf _rowIndex = 14 Then
                oldtab = "02"
                olddat = Val(FinancialYear) + 1
            ElseIf _rowIndex = 15 Then
                oldtab = "03"
                olddat = Val(FinancialYear) + 1
            End If

            ' These are the same six guarded lookups as in the first pass, with the same rule: the
            ' index from each Find is used directly as a row number in the paired table.
            If _assessBinding.Count > 0 Then
                _assessBinding.MoveFirst()
                r201 = _assessBinding.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            If _natureBindingSource.Count > 0 Then
                _natureBindingSource.MoveFirst()
                r202 = _natureBindingSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            If _ownerSource.Count > 0 Then
                _ownerSource.MoveFirst()
                r203 = _ownerSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            If BankBindingSource.Count > 0 Then
                BankBindingSource.MoveFirst()
                r204 = BankBindingSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            If AccountsBindingSource.Count > 0 Then
                AccountsBindingSource.MoveFirst()
                r205 = AccountsBindingSource.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If
            If ReportBinding6.Count > 0 Then
                ReportBinding6.MoveFirst()
                r206 = ReportBinding6.Find("fromdat", "01/" & oldtab & "/" & olddat)
            End If

            ' This pass chooses the case by the month text rather than by _rowIndex. "10", "11"
            ' and "12" are matched against numeric Case values through late-bound conversion of
            ' the text to a number. "01", "02" and "03" are matched as exact strings. October
            ' fills the unsuffixed group, November group 1, and so on up to March, which fills
            ' group 5.
            Select Case oldtab
                ' October fills the first group, which uses the same differently named fields as
                ' the first pass.
                Case 10

                    If r201 <> -1 Then
                        bname = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname = bname.PadLeft(CharIndex)
                        TurnoverPrice = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice = TurnoverPrice.PadLeft(CharIndex)
                        TurnoverQuantity = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity = TurnoverQuantity.PadLeft(CharIndex)
                        TurnoverRate = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate = TurnoverRate.PadLeft(CharIndex)
                        TurnoverExtra = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverExtra = TurnoverExtra.PadLeft(CharIndex)
                        PaymentOther = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther = PaymentOther.PadLeft(CharIndex)
                        PaymentPrice = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice = PaymentPrice.PadLeft(CharIndex)
                        PaymentQuantity = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity = PaymentQuantity.PadLeft(CharIndex)
                        PaymentRate = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate = PaymentRate.PadLeft(CharIndex)
                        PaymentSlot = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot = PaymentSlot.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as the first pass, stored in the
                        ' first group.
                        CstAmount = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount = CstAmount.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        cap = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        cap = cap.PadLeft(CharIndex)
                        TaxRebate = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate = TaxRebate.PadLeft(CharIndex)
                        TaxUnrebated = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated = TaxUnrebated.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward = CreditBroughtForward.PadLeft(CharIndex)
                        CreditTotal = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal = CreditTotal.PadLeft(CharIndex)
                        TotalCredit = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit = TotalCredit.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid = TaxPaid.PadLeft(CharIndex)
                        NetTaxText = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTaxText = NetTaxText.PadLeft(CharIndex)
                        ExemptSale = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale = ExemptSale.PadLeft(CharIndex)
                        CreditCst = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst = CreditCst.PadLeft(CharIndex)
                        CreditForm = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm = CreditForm.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount6 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount6 = Amount6.PadLeft(CharIndex)
                        DateOfPayment = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment = DateOfPayment.PadLeft(CharIndex)

                    End If
                ' November fills group 1.
                Case 11
                    If r201 <> -1 Then
                        bname1 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname1 = bname1.PadLeft(CharIndex)
                        TurnoverPrice1 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice1 = TurnoverPrice1.PadLeft(CharIndex)
                        TurnoverQuantity1 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity1 = TurnoverQuantity1.PadLeft(CharIndex)
                        TurnoverRate1 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate1 = TurnoverRate1.PadLeft(CharIndex)
                        TurnoverOther1 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther1 = TurnoverOther1.PadLeft(CharIndex)
                        PaymentOther1 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther1 = PaymentOther1.PadLeft(CharIndex)
                        PaymentPrice1 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice1 = PaymentPrice1.PadLeft(CharIndex)
                        PaymentQuantity1 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity1 = PaymentQuantity1.PadLeft(CharIndex)
                        PaymentRate1 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate1 = PaymentRate1.PadLeft(CharIndex)
                        PaymentSlot1 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot1 = PaymentSlot1.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 1.
                        CstAmount1 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount1 = CstAmount1.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount1 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount1 = CapitalAmount1.PadLeft(CharIndex)
                        TaxRebate1 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate1 = TaxRebate1.PadLeft(CharIndex)
                        TaxUnrebated1 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated1 = TaxUnrebated1.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward1 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward1 = CreditBroughtForward1.PadLeft(CharIndex)
                        CreditTotal1 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal1 = CreditTotal1.PadLeft(CharIndex)
                        TotalCredit1 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit1 = TotalCredit1.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid1 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid1 = TaxPaid1.PadLeft(CharIndex)
                        NetTax1 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax1 = NetTax1.PadLeft(CharIndex)
                        ExemptSale1 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale1 = ExemptSale1.PadLeft(CharIndex)
                        CreditCst1 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst1 = CreditCst1.PadLeft(CharIndex)
                        CreditForm1 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm1 = CreditForm1.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount1 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount1 = Amount1.PadLeft(CharIndex)
                        DateOfPayment1 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment1 = DateOfPayment1.PadLeft(CharIndex)

                    End If
                ' December fills group 2.
                Case 12
                    If r201 <> -1 Then
                        bname2 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname2 = bname2.PadLeft(CharIndex)
                        TurnoverPrice2 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice2 = TurnoverPrice2.PadLeft(CharIndex)
                        TurnoverQuantity2 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity2 = TurnoverQuantity2.PadLeft(CharIndex)
                        TurnoverRate2 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate2 = TurnoverRate2.PadLeft(CharIndex)
                        TurnoverOther2 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther2 = TurnoverOther2.PadLeft(CharIndex)
                        PaymentOther2 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther2 = PaymentOther2.PadLeft(CharIndex)
                        PaymentPrice2 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice2 = PaymentPrice2.PadLeft(CharIndex)
                        PaymentQuantity2 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity2 = PaymentQuantity2.PadLeft(CharIndex)
                        PaymentRate2 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate2 = PaymentRate2.PadLeft(CharIndex)
                        PaymentSlot2 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot2 = PaymentSlot2.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 2.
                        CstAmount2 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount2 = CstAmount2.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount2 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount2 = CapitalAmount2.PadLeft(CharIndex)
                        TaxRebate2 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate2 = TaxRebate2.PadLeft(CharIndex)
                        TaxUnrebated2 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated2 = TaxUnrebated2.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward2 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward2 = CreditBroughtForward2.PadLeft(CharIndex)
                        CreditTotal2 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal2 = CreditTotal2.PadLeft(CharIndex)
                        TotalCredit2 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit2 = TotalCredit2.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid2 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid2 = TaxPaid2.PadLeft(CharIndex)
                        NetTax2 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax2 = NetTax2.PadLeft(CharIndex)
                        ExemptSale2 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale2 = ExemptSale2.PadLeft(CharIndex)
                        CreditCst2 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst2 = CreditCst2.PadLeft(CharIndex)
                        CreditForm2 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm2 = CreditForm2.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount2 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount2 = Amount2.PadLeft(CharIndex)
                        DateOfPayment2 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment2 = DateOfPayment2.PadLeft(CharIndex)

                    End If
                ' January of the following year fills group 3. It is matched as the string "01",
                ' so the case text must stay exactly as oldtab is set above.
                Case "01"
                    If r201 <> -1 Then
                        bname3 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname3 = bname3.PadLeft(CharIndex)
                        TurnoverPrice3 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice3 = TurnoverPrice3.PadLeft(CharIndex)
                        TurnoverQuantity3 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity3 = TurnoverQuantity3.PadLeft(CharIndex)
                        TurnoverRate3 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate3 = TurnoverRate3.PadLeft(CharIndex)
                        TurnoverOther3 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther3 = TurnoverOther3.PadLeft(CharIndex)
                        PaymentOther3 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther3 = PaymentOther3.PadLeft(CharIndex)
                        PaymentPrice3 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice3 = PaymentPrice3.PadLeft(CharIndex)
                        PaymentQuantity3 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity3 = PaymentQuantity3.PadLeft(CharIndex)
                        PaymentRate3 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate3 = PaymentRate3.PadLeft(CharIndex)
                        PaymentSlot3 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot3 = PaymentSlot3.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 3.
                        CstAmount3 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount3 = CstAmount3.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount3 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount3 = CapitalAmount3.PadLeft(CharIndex)
                        TaxRebate3 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate3 = TaxRebate3.PadLeft(CharIndex)
                        TaxUnrebated3 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated3 = TaxUnrebated3.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward3 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward3 = CreditBroughtForward3.PadLeft(CharIndex)
                        CreditTotal3 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal3 = CreditTotal3.PadLeft(CharIndex)
                        TotalCredit3 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit3 = TotalCredit3.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid3 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid3 = TaxPaid3.PadLeft(CharIndex)
                        NetTax3 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax3 = NetTax3.PadLeft(CharIndex)
                        ExemptSale3 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale3 = ExemptSale3.PadLeft(CharIndex)
                        CreditCst3 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst3 = CreditCst3.PadLeft(CharIndex)
                        CreditForm3 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm3 = CreditForm3.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount3 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount3 = Amount3.PadLeft(CharIndex)
                        DateOfPayment3 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment3 = DateOfPayment3.PadLeft(CharIndex)
                    End If
                ' February of the following year fills group 4, also matched by exact text.
                Case "02"
                    If r201 <> -1 Then
                        bname4 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname4 = bname4.PadLeft(CharIndex)
                        TurnoverPrice4 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice4 = TurnoverPrice4.PadLeft(CharIndex)
                        TurnoverQuantity4 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity4 = TurnoverQuantity4.PadLeft(CharIndex)
                        TurnoverRate4 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate4 = TurnoverRate4.PadLeft(CharIndex)
                        TurnoverOther4 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther4 = TurnoverOther4.PadLeft(CharIndex)
                        PaymentOther4 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther4 = PaymentOther4.PadLeft(CharIndex)
                        PaymentPrice4 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice4 = PaymentPrice4.PadLeft(CharIndex)
                        PaymentQuantity4 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity4 = PaymentQuantity4.PadLeft(CharIndex)
                        PaymentRate4 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate4 = PaymentRate4.PadLeft(CharIndex)
                        PaymentSlot4 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot4 = PaymentSlot4.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 4.
                        CstAmount4 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount4 = CstAmount4.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount4 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount4 = CapitalAmount4.PadLeft(CharIndex)
                        TaxRebate4 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate4 = TaxRebate4.PadLeft(CharIndex)
                        TaxUnrebated4 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated4 = TaxUnrebated4.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward4 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward4 = CreditBroughtForward4.PadLeft(CharIndex)
                        CreditTotal4 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal4 = CreditTotal4.PadLeft(CharIndex)
                        TotalCredit4 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit4 = TotalCredit4.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid4 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid4 = TaxPaid4.PadLeft(CharIndex)
                        NetTax4 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax4 = NetTax4.PadLeft(CharIndex)
                        ExemptSale4 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale4 = ExemptSale4.PadLeft(CharIndex)
                        CreditCst4 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst4 = CreditCst4.PadLeft(CharIndex)
                        CreditForm4 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm4 = CreditForm4.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount4 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount4 = Amount4.PadLeft(CharIndex)
                        DateOfPayment4 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment4 = DateOfPayment4.PadLeft(CharIndex)

                    End If
                ' March of the following year fills group 5.
                Case "03"
                    If r201 <> -1 Then
                        bname5 = _assessDataSet.Tables(0).Rows(r201).Item("s1")
                        bname5 = bname5.PadLeft(CharIndex)
                        TurnoverPrice5 = _assessDataSet.Tables(0).Rows(r201).Item("s11")
                        TurnoverPrice5 = TurnoverPrice5.PadLeft(CharIndex)
                        TurnoverQuantity5 = _assessDataSet.Tables(0).Rows(r201).Item("s10")
                        TurnoverQuantity5 = TurnoverQuantity5.PadLeft(CharIndex)
                        TurnoverRate5 = _assessDataSet.Tables(0).Rows(r201).Item("s9")
                        TurnoverRate5 = TurnoverRate5.PadLeft(CharIndex)
                        TurnoverOther5 = _assessDataSet.Tables(0).Rows(r201).Item("s12")
                        TurnoverOther5 = TurnoverOther5.PadLeft(CharIndex)
                        PaymentOther5 = _assessDataSet.Tables(0).Rows(r201).Item("p1")
                        PaymentOther5 = PaymentOther5.PadLeft(CharIndex)
                        PaymentPrice5 = _assessDataSet.Tables(0).Rows(r201).Item("p11")
                        PaymentPrice5 = PaymentPrice5.PadLeft(CharIndex)
                        PaymentQuantity5 = _assessDataSet.Tables(0).Rows(r201).Item("p10")
                        PaymentQuantity5 = PaymentQuantity5.PadLeft(CharIndex)
                        PaymentRate5 = _assessDataSet.Tables(0).Rows(r201).Item("p9")
                        PaymentRate5 = PaymentRate5.PadLeft(CharIndex)
                        PaymentSlot5 = _assessDataSet.Tables(0).Rows(r201).Item("p12")
                        PaymentSlot5 = PaymentSlot5.PadLeft(CharIndex)

                    End If
                    If r202 <> -1 Then
                        ' The same tot6 plus tot7 combination as above, stored in group 5.
                        CstAmount5 = (_assessesDataSet.Tables(0).Rows(r202).Item("tot6") + _assessesDataSet.Tables(0).Rows(r202).Item("tot7"))
                        CstAmount5 = CstAmount5.PadLeft(CharIndex)
                    End If
                    If r203 <> -1 Then
                        CapitalAmount5 = (_ownerData.Tables(0).Rows(r203).Item("capgood"))
                        CapitalAmount5 = CapitalAmount5.PadLeft(CharIndex)
                        TaxRebate5 = (_ownerData.Tables(0).Rows(r203).Item("taxgood1"))
                        TaxRebate5 = TaxRebate5.PadLeft(CharIndex)
                        TaxUnrebated5 = (_ownerData.Tables(0).Rows(r203).Item("taxgood2"))
                        TaxUnrebated5 = TaxUnrebated5.PadLeft(CharIndex)

                    End If
                    If r204 <> -1 Then
                        CreditBroughtForward5 = BankDataSet.Tables(0).Rows(r204).Item("c1")
                        CreditBroughtForward5 = CreditBroughtForward5.PadLeft(CharIndex)
                        CreditTotal5 = BankDataSet.Tables(0).Rows(r204).Item("c2")
                        CreditTotal5 = CreditTotal5.PadLeft(CharIndex)
                        TotalCredit5 = BankDataSet.Tables(0).Rows(r204).Item("c3")
                        TotalCredit5 = TotalCredit5.PadLeft(CharIndex)
                    End If
                    If r205 <> -1 Then
                        TaxPaid5 = AccountsDataSet.Tables(0).Rows(r205).Item("val1")
                        TaxPaid5 = TaxPaid5.PadLeft(CharIndex)
                        NetTax5 = AccountsDataSet.Tables(0).Rows(r205).Item("val4")
                        NetTax5 = NetTax5.PadLeft(CharIndex)
                        ExemptSale5 = AccountsDataSet.Tables(0).Rows(r205).Item("val5")
                        ExemptSale5 = ExemptSale5.PadLeft(CharIndex)
                        CreditCst5 = AccountsDataSet.Tables(0).Rows(r205).Item("val6")
                        CreditCst5 = CreditCst5.PadLeft(CharIndex)
                        CreditForm5 = AccountsDataSet.Tables(0).Rows(r205).Item("val7")
                        CreditForm5 = CreditForm5.PadLeft(CharIndex)
                    End If
                    If r206 <> -1 Then
                        Amount5 = ReportDataSet6.Tables(0).Rows(r206).Item("val24")
                        Amount5 = Amount5.PadLeft(CharIndex)
                        DateOfPayment5 = ReportDataSet6.Tables(0).Rows(r206).Item("dateofpay")
                        DateOfPayment5 = DateOfPayment5.PadLeft(CharIndex)

                    End If
            End Select
        Next
        ' totcal runs once more after all six second-half months have been looked up. A group
        ' whose month had no row in a source keeps, for that source's fields, whatever it held
        ' when the pass began.
        totcal()


    End Sub
End Class
