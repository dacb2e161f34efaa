' Builds the totals block of a printed tax return as fixed-width text lines. Each figure is a row
' of up to six column cells followed by a row total. The single method works only on class fields:
' it pads each cell to a width chosen by the return type in the first data row, blanks columns
' whose checkbox in row 0 of ContractGrid is not ticked, and for quarterly returns shifts the
' later columns left so four remain. It then sums each row with Val, adds the printer control
' strings CondenceOn, CondenceOff, DoubleWidthOn and DoubleWidthOff, and sends every line through
' addline in print order. The cell fields must already hold their text before the call, and the
' flag field decides which half of the checkbox row applies.
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Each figure is held in six string fields: the unsuffixed one is column 0, and the fields
    ''' ending in 1 to 5 are columns 1 to 5. The method changes these fields in place and leaves
    ''' them formatted afterward, so they must be reloaded before every call. A second call on the
    ''' same values would prefix column 0 with CondenceOn again and pad already padded text. Output
    ''' leaves the method only through addline.
    ''' </summary>
    Public Sub totcal()
        ' With On Error Resume Next, any statement that throws is skipped and execution goes on
        ' with the next statement. An example is PadLeft on a field that is Nothing. The field
        ' involved keeps its previous value, and printing continues.
        On Error Resume Next
        ' CharIndex sets the width of every cell and every total: 15 characters for any type other
        ' than "Quarterly", and 10 for "Quarterly". The narrower width goes with the four-column
        ' quarterly layout built further down. Only row 0 of table 0 is read, so the dataset must
        ' hold at least one row with a "type" column. CharIndex is a class field, so its value
        ' stays set after the method returns.
        If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
            CharIndex = 15
        Else
            CharIndex = 10
        End If

        ' Column 0 is padded first and then prefixed, so CondenceOn sits in front of the padding
        ' at the start of each row's data. For example, with width 15, "1200" becomes CondenceOn
        ' followed by eleven spaces and "1200". This step runs for both return types. PadLeft
        ' never truncates, so a value longer than the width stays whole and pushes every later
        ' cell on that line to the right.
        bname = CondenceOn & bname.PadLeft(CharIndex)
        TurnoverPrice = CondenceOn & TurnoverPrice.PadLeft(CharIndex)
        TurnoverQuantity = CondenceOn & TurnoverQuantity.PadLeft(CharIndex)
        TurnoverRate = CondenceOn & TurnoverRate.PadLeft(CharIndex)
        TurnoverExtra = CondenceOn & TurnoverExtra.PadLeft(CharIndex)
        PaymentOther = CondenceOn & PaymentOther.PadLeft(CharIndex)
        PaymentPrice = CondenceOn & PaymentPrice.PadLeft(CharIndex)
        PaymentQuantity = CondenceOn & PaymentQuantity.PadLeft(CharIndex)
        PaymentRate = CondenceOn & PaymentRate.PadLeft(CharIndex)
        PaymentSlot = CondenceOn & PaymentSlot.PadLeft(CharIndex)
        _totalText = CondenceOn & _totalText.PadLeft(CharIndex)
        CstAmount = CondenceOn & CstAmount.PadLeft(CharIndex)
        cap = CondenceOn & cap.PadLeft(CharIndex)
        TaxRebate = CondenceOn & TaxRebate.PadLeft(CharIndex)
        TaxUnrebated = CondenceOn & TaxUnrebated.PadLeft(CharIndex)
        CreditBroughtForward = CondenceOn & CreditBroughtForward.PadLeft(CharIndex)
        CreditTotal = CondenceOn & CreditTotal.PadLeft(CharIndex)
        TotalCredit = CondenceOn & TotalCredit.PadLeft(CharIndex)
        TaxPaid = CondenceOn & TaxPaid.PadLeft(CharIndex)
        NetTaxText = CondenceOn & NetTaxText.PadLeft(CharIndex)
        ExemptSale = CondenceOn & ExemptSale.PadLeft(CharIndex)
        CreditCst = CondenceOn & CreditCst.PadLeft(CharIndex)
        CreditForm = CondenceOn & CreditForm.PadLeft(CharIndex)
        Amount6 = CondenceOn & Amount6.PadLeft(CharIndex)
        DateOfPayment = CondenceOn & DateOfPayment.PadLeft(CharIndex)

        ' Columns 1 and 2 are padded only for non-quarterly returns. In the quarterly layout they
        ' are later overwritten with the contents of columns 3 and 4, so their current text is
        ' never printed.
        If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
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

            ' Only column 0 receives the CondenceOn prefix. Columns 1 and 2 are plain
            ' right-aligned text that follows column 0 on the same line.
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
        End If

        ' Columns 3, 4 and 5 are padded for both types. In the non-quarterly layout they print in
        ' place. In the quarterly layout they are the sources copied into slots 1 to 3, so they
        ' must be padded before that copy.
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

        bname5 = bname5.PadLeft(CharIndex)
        TurnoverPrice5 = TurnoverPrice5.PadLeft(CharIndex)
        TurnoverQuantity5 = TurnoverQuantity5.PadLeft(CharIndex)
        TurnoverRate5 = TurnoverRate5.PadLeft(CharIndex)
        TurnoverOther5 = TurnoverOther5.PadLeft(CharIndex)
        PaymentOther5 = PaymentOther5.PadLeft(CharIndex)
        PaymentPrice5 = PaymentPrice5.PadLeft(CharIndex)
        PaymentQuantity5 = PaymentQuantity5.PadLeft(CharIndex)
        PaymentRate5 = PaymentRate5.PadLeft(CharIndex)
        PaymentSlot5 = PaymentSlot5.PadLeft(CharIndex)
        _totalText5 = _totalText5.PadLeft(CharIndex)
        CstAmount5 = CstAmount5.PadLeft(CharIndex)
        CapitalAmount5 = CapitalAmount5.PadLeft(CharIndex)
        TaxRebate5 = TaxRebate5.PadLeft(CharIndex)
        TaxUnrebated5 = TaxUnrebated5.PadLeft(CharIndex)
        CreditBroughtForward5 = CreditBroughtForward5.PadLeft(CharIndex)
        CreditTotal5 = CreditTotal5.PadLeft(CharIndex)
        TotalCredit5 = TotalCredit5.PadLeft(CharIndex)
        TaxPaid5 = TaxPaid5.PadLeft(CharIndex)
        NetTax5 = NetTax5.PadLeft(CharIndex)
        ExemptSale5 = ExemptSale5.PadLeft(CharIndex)
        CreditCst5 = CreditCst5.PadLeft(CharIndex)
        CreditForm5 = CreditForm5.PadLeft(CharIndex)
        Amount5 = Amount5.PadLeft(CharIndex)
        DateOfPayment5 = DateOfPayment5.PadLeft(CharIndex)


        ' Row 0 of ContractGrid holds twelve checkbox cells, in two sets of six, one cell per
        ' column. When none of the twelve is True, the empty Then branch leaves every column as it
        ' is, so an unticked grid prints all columns rather than none. Otherwise, each column
        ' whose box in the active set is not True is blanked to an empty string, and an empty cell
        ' later totals as 0.
        If ContractGrid(0, 0).Value <> True And ContractGrid(0, 1).Value <> True And ContractGrid(0, 2).Value <> True And ContractGrid(0, 3).Value <> True And ContractGrid(0, 4).Value <> True And ContractGrid(0, 5).Value <> True And ContractGrid(0, 6).Value <> True And ContractGrid(0, 7).Value <> True And ContractGrid(0, 8).Value <> True And ContractGrid(0, 9).Value <> True And ContractGrid(0, 10).Value <> True And ContractGrid(0, 11).Value <> True Then
        Else
            ' flag picks the set. When it equals 1, cells 6 to 11 govern columns 0 to 5; any other
            ' value uses cells 0 to 5. Because flag is reset immediately, the second set applies
            ' to one call only, and the next call uses cells 0 to 5 unless flag is set to 1 again.
            ' Example: with flag 1 and only cell 7 ticked, column 1 is kept and the other five
            ' columns are blanked.
            If flag = 1 Then
                flag = 0
                ' Cell 6 controls column 0, and blanking clears all twenty-five figures of that
                ' column, including the payment date. Blanking also drops the CondenceOn prefix
                ' added earlier, so a blanked column 0 no longer carries that control string.
                If ContractGrid(0, 6).Value <> True Then
                    bname = ""
                    TurnoverPrice = ""
                    TurnoverQuantity = ""
                    TurnoverRate = ""
                    TurnoverExtra = ""
                    PaymentOther = ""
                    PaymentPrice = ""
                    PaymentQuantity = ""
                    PaymentRate = ""
                    PaymentSlot = ""
                    _totalText = ""
                    CstAmount = ""
                    cap = ""
                    TaxRebate = ""
                    TaxUnrebated = ""
                    CreditBroughtForward = ""
                    CreditTotal = ""
                    TotalCredit = ""
                    TaxPaid = ""
                    NetTaxText = ""
                    ExemptSale = ""
                    CreditCst = ""
                    CreditForm = ""
                    Amount6 = ""
                    DateOfPayment = ""
                End If
                ' Cells 7 to 11 map in order to columns 1 to 5, the fields ending in 1 to 5.
                If ContractGrid(0, 7).Value <> True Then
                    bname1 = ""
                    TurnoverPrice1 = ""
                    TurnoverQuantity1 = ""
                    TurnoverRate1 = ""
                    TurnoverOther1 = ""
                    PaymentOther1 = ""
                    PaymentPrice1 = ""
                    PaymentQuantity1 = ""
                    PaymentRate1 = ""
                    PaymentSlot1 = ""
                    _totalText1 = ""
                    CstAmount1 = ""
                    CapitalAmount1 = ""
                    TaxRebate1 = ""
                    TaxUnrebated1 = ""
                    CreditBroughtForward1 = ""
                    CreditTotal1 = ""
                    TotalCredit1 = ""
                    TaxPaid1 = ""
                    NetTax1 = ""
                    ExemptSale1 = ""
                    CreditCst1 = ""
                    CreditForm1 = ""
                    Amount1 = ""
                    DateOfPayment1 = ""
                End If
                ' Cell 8 governs column 2. For a quarterly return this column is overwritten from
                ' column 4 afterward, so this box has no printed effect there.
                If ContractGrid(0, 8).Value <> True Then
                    bname2 = ""
                    TurnoverPrice2 = ""
                    TurnoverQuantity2 = ""
                    TurnoverRate2 = ""
                    TurnoverOther2 = ""
                    PaymentOther2 = ""
                    PaymentPrice2 = ""
                    PaymentQuantity2 = ""
                    PaymentRate2 = ""
                    PaymentSlot2 = ""
                    _totalText2 = ""
                    CstAmount2 = ""
                    CapitalAmount2 = ""
                    TaxRebate2 = ""
                    TaxUnrebated2 = ""
                    CreditBroughtForward2 = ""
                    CreditTotal2 = ""
                    TotalCredit2 = ""
                    TaxPaid2 = ""
                    NetTax2 = ""
                    ExemptSale2 = ""
                    CreditCst2 = ""
                    CreditForm2 = ""
                    Amount2 = ""
                    DateOfPayment2 = ""
                End If
                ' Cell 9 governs column 3. For a quarterly return, column 3 moves into printed
                ' slot 1, so this box is what hides that slot when flag is 1.
                If ContractGrid(0, 9).Value <> True Then
                    bname3 = ""
                    TurnoverPrice3 = ""
                    TurnoverQuantity3 = ""
                    TurnoverRate3 = ""
                    TurnoverOther3 = ""
                    PaymentOther3 = ""
                    PaymentPrice3 = ""
                    PaymentQuantity3 = ""
                    PaymentRate3 = ""
                    PaymentSlot3 = ""
                    _totalText3 = ""
                    CstAmount3 = ""
                    CapitalAmount3 = ""
                    TaxRebate3 = ""
                    TaxUnrebated3 = ""
                    CreditBroughtForward3 = ""
                    CreditTotal3 = ""
                    TotalCredit3 = ""
                    TaxPaid3 = ""
                    NetTax3 = ""
                    ExemptSale3 = ""
                    CreditCst3 = ""
                    CreditForm3 = ""
                    Amount3 = ""
                    DateOfPayment3 = ""
                End If
                ' Cell 10 governs column 4. For a quarterly return, column 4 moves into printed
                ' slot 2.
                If ContractGrid(0, 10).Value <> True Then
                    bname4 = ""
                    TurnoverPrice4 = ""
                    TurnoverQuantity4 = ""
                    TurnoverRate4 = ""
                    TurnoverOther4 = ""
                    PaymentOther4 = ""
                    PaymentPrice4 = ""
                    PaymentQuantity4 = ""
                    PaymentRate4 = ""
                    PaymentSlot4 = ""
                    _totalText4 = ""
                    CstAmount4 = ""
                    CapitalAmount4 = ""
                    TaxRebate4 = ""
                    TaxUnrebated4 = ""
                    CreditBroughtForward4 = ""
                    CreditTotal4 = ""
                    TotalCredit4 = ""
                    TaxPaid4 = ""
                    NetTax4 = ""
                    ExemptSale4 = ""
                    CreditCst4 = ""
                    CreditForm4 = ""
                    Amount4 = ""
                    DateOfPayment4 = ""
                End If
                If ContractGrid(0, 11).Value <> True Then
                    bname5 = ""
                    TurnoverPrice5 = ""
                    TurnoverQuantity5 = ""
                    TurnoverRate5 = ""
                    TurnoverOther5 = ""
                    PaymentOther5 = ""
                    PaymentPrice5 = ""
                    PaymentQuantity5 = ""
                    PaymentRate5 = ""
                    PaymentSlot5 = ""
                    _totalText5 = ""
                    CstAmount5 = ""
                    CapitalAmount5 = ""
                    TaxRebate5 = ""
                    TaxUnrebated5 = ""
                    CreditBroughtForward5 = ""
                    CreditTotal5 = ""
                    TotalCredit5 = ""
                    TaxPaid5 = ""
                    NetTax5 = ""
                    ExemptSale5 = ""
                    CreditCst5 = ""
                    CreditForm5 = ""
                    Amount5 = ""
                    DateOfPayment5 = ""
                End If
            Else
                ' This branch uses the first set with the same mapping: cell 0 for column 0
                ' through cell 5 for column 5.
                If ContractGrid(0, 0).Value <> True Then
                    bname = ""
                    TurnoverPrice = ""
                    TurnoverQuantity = ""
                    TurnoverRate = ""
                    TurnoverExtra = ""
                    PaymentOther = ""
                    PaymentPrice = ""
                    PaymentQuantity = ""
                    PaymentRate = ""
                    PaymentSlot = ""
                    _totalText = ""
                    CstAmount = ""
                    cap = ""
                    TaxRebate = ""
                    TaxUnrebated = ""
                    CreditBroughtForward = ""
                    CreditTotal = ""
                    TotalCredit = ""
                    TaxPaid = ""
                    NetTaxText = ""
                    ExemptSale = ""
                    CreditCst = ""
                    CreditForm = ""
                    Amount6 = ""
                    DateOfPayment = ""
                End If
                ' For quarterly returns, blanking columns 1 and 2 here has no visible effect,
                ' because both are overwritten from columns 3 and 4 afterward. The boxes that
                ' matter there are cells 0, 3, 4 and 5, or cells 6, 9, 10 and 11 when flag is 1.
                If ContractGrid(0, 1).Value <> True Then
                    bname1 = ""
                    TurnoverPrice1 = ""
                    TurnoverQuantity1 = ""
                    TurnoverRate1 = ""
                    TurnoverOther1 = ""
                    PaymentOther1 = ""
                    PaymentPrice1 = ""
                    PaymentQuantity1 = ""
                    PaymentRate1 = ""
                    PaymentSlot1 = ""
                    _totalText1 = ""
                    CstAmount1 = ""
                    CapitalAmount1 = ""
                    TaxRebate1 = ""
                    TaxUnrebated1 = ""
                    CreditBroughtForward1 = ""
                    CreditTotal1 = ""
                    TotalCredit1 = ""
                    TaxPaid1 = ""
                    NetTax1 = ""
                    ExemptSale1 = ""
                    CreditCst1 = ""
                    CreditForm1 = ""
                    Amount1 = ""
                    DateOfPayment1 = ""
                End If
                If ContractGrid(0, 2).Value <> True Then
                    bname2 = ""
                    TurnoverPrice2 = ""
                    TurnoverQuantity2 = ""
                    TurnoverRate2 = ""
                    TurnoverOther2 = ""
                    PaymentOther2 = ""
                    PaymentPrice2 = ""
                    PaymentQuantity2 = ""
                    PaymentRate2 = ""
                    PaymentSlot2 = ""
                    _totalText2 = ""
                    CstAmount2 = ""
                    CapitalAmount2 = ""
                    TaxRebate2 = ""
                    TaxUnrebated2 = ""
                    CreditBroughtForward2 = ""
                    CreditTotal2 = ""
                    TotalCredit2 = ""
                    TaxPaid2 = ""
                    NetTax2 = ""
                    ExemptSale2 = ""
                    CreditCst2 = ""
                    CreditForm2 = ""
                    Amount2 = ""
                    DateOfPayment2 = ""
                End If
                If ContractGrid(0, 3).Value <> True Then
                    bname3 = ""
                    TurnoverPrice3 = ""
                    TurnoverQuantity3 = ""
                    TurnoverRate3 = ""
                    TurnoverOther3 = ""
                    PaymentOther3 = ""
                    PaymentPrice3 = ""
                    PaymentQuantity3 = ""
                    PaymentRate3 = ""
                    PaymentSlot3 = ""
                    _totalText3 = ""
                    CstAmount3 = ""
                    CapitalAmount3 = ""
                    TaxRebate3 = ""
                    TaxUnrebated3 = ""
                    CreditBroughtForward3 = ""
                    CreditTotal3 = ""
                    TotalCredit3 = ""
                    TaxPaid3 = ""
                    NetTax3 = ""
                    ExemptSale3 = ""
                    CreditCst3 = ""
                    CreditForm3 = ""
                    Amount3 = ""
                    DateOfPayment3 = ""
                End If
                ' Cell 4 governs column 4, which a quarterly return prints in slot 2. Cell 5 below
                ' governs column 5, which a quarterly return prints in slot 3.
                If ContractGrid(0, 4).Value <> True Then
                    bname4 = ""
                    TurnoverPrice4 = ""
                    TurnoverQuantity4 = ""
                    TurnoverRate4 = ""
                    TurnoverOther4 = ""
                    PaymentOther4 = ""
                    PaymentPrice4 = ""
                    PaymentQuantity4 = ""
                    PaymentRate4 = ""
                    PaymentSlot4 = ""
                    _totalText4 = ""
                    CstAmount4 = ""
                    CapitalAmount4 = ""
                    TaxRebate4 = ""
                    TaxUnrebated4 = ""
                    CreditBroughtForward4 = ""
                    CreditTotal4 = ""
                    TotalCredit4 = ""
                    TaxPaid4 = ""
                    NetTax4 = ""
                    ExemptSale4 = ""
                    CreditCst4 = ""
                    CreditForm4 = ""
                    Amount4 = ""
                    DateOfPayment4 = ""
                End If
                If ContractGrid(0, 5).Value <> True Then
                    bname5 = ""
                    TurnoverPrice5 = ""
                    TurnoverQuantity5 = ""
                    TurnoverRate5 = ""
                    TurnoverOther5 = ""
                    PaymentOther5 = ""
                    PaymentPrice5 = ""
                    PaymentQuantity5 = ""
                    PaymentRate5 = ""
                    PaymentSlot5 = ""
                    _totalText5 = ""
                    CstAmount5 = ""
                    CapitalAmount5 = ""
                    TaxRebate5 = ""
                    TaxUnrebated5 = ""
                    CreditBroughtForward5 = ""
                    CreditTotal5 = ""
                    TotalCredit5 = ""
                    TaxPaid5 = ""
                    NetTax5 = ""
                    ExemptSale5 = ""
                    CreditCst5 = ""
                    CreditForm5 = ""
                    Amount5 = ""
                    DateOfPayment5 = ""
                End If
            End If
        End If

        ' For quarterly returns the six columns are reduced to four. Column 0 stays, columns 3, 4
        ' and 5 move into slots 1, 2 and 3, and slots 4 and 5 are emptied. The move runs after the
        ' blanking above, so a blank decided for column 3 travels with it into slot 1. Example:
        ' with flag 0, cell 3 unticked and some other cell ticked, slot 1 prints as ten spaces.
        If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then
            ' Column 0 already holds CondenceOn plus padding, so this re-pad changes it only when
            ' blanking set it to an empty string. In that case it becomes CharIndex spaces, which
            ' keeps the cells after it aligned.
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

            ' The order of the three copies matters. Column 3 is copied into slot 1 before slot 3
            ' is overwritten from column 5. Doing the slot-3 copy first would lose the column-3
            ' values.
            bname1 = bname3.PadLeft(CharIndex)
            TurnoverPrice1 = TurnoverPrice3.PadLeft(CharIndex)
            TurnoverQuantity1 = TurnoverQuantity3.PadLeft(CharIndex)
            TurnoverRate1 = TurnoverRate3.PadLeft(CharIndex)
            TurnoverOther1 = TurnoverOther3.PadLeft(CharIndex)
            PaymentOther1 = PaymentOther3.PadLeft(CharIndex)
            PaymentPrice1 = PaymentPrice3.PadLeft(CharIndex)
            PaymentQuantity1 = PaymentQuantity3.PadLeft(CharIndex)
            PaymentRate1 = PaymentRate3.PadLeft(CharIndex)
            PaymentSlot1 = PaymentSlot3.PadLeft(CharIndex)
            _totalText1 = _totalText3.PadLeft(CharIndex)
            CstAmount1 = CstAmount3.PadLeft(CharIndex)
            CapitalAmount1 = CapitalAmount3.PadLeft(CharIndex)
            TaxRebate1 = TaxRebate3.PadLeft(CharIndex)
            TaxUnrebated1 = TaxUnrebated3.PadLeft(CharIndex)
            CreditBroughtForward1 = CreditBroughtForward3.PadLeft(CharIndex)
            CreditTotal1 = CreditTotal3.PadLeft(CharIndex)
            TotalCredit1 = TotalCredit3.PadLeft(CharIndex)
            TaxPaid1 = TaxPaid3.PadLeft(CharIndex)
            NetTax1 = NetTax3.PadLeft(CharIndex)
            ExemptSale1 = ExemptSale3.PadLeft(CharIndex)
            CreditCst1 = CreditCst3.PadLeft(CharIndex)
            CreditForm1 = CreditForm3.PadLeft(CharIndex)
            Amount1 = Amount3.PadLeft(CharIndex)
            DateOfPayment1 = DateOfPayment3.PadLeft(CharIndex)


            ' Slot 2 takes column 4, which is read here before that column is emptied further
            ' down.
            bname2 = bname4.PadLeft(CharIndex)
            TurnoverPrice2 = TurnoverPrice4.PadLeft(CharIndex)
            TurnoverQuantity2 = TurnoverQuantity4.PadLeft(CharIndex)
            TurnoverRate2 = TurnoverRate4.PadLeft(CharIndex)
            TurnoverOther2 = TurnoverOther4.PadLeft(CharIndex)
            PaymentOther2 = PaymentOther4.PadLeft(CharIndex)
            PaymentPrice2 = PaymentPrice4.PadLeft(CharIndex)
            PaymentQuantity2 = PaymentQuantity4.PadLeft(CharIndex)
            PaymentRate2 = PaymentRate4.PadLeft(CharIndex)
            PaymentSlot2 = PaymentSlot4.PadLeft(CharIndex)
            _totalText2 = _totalText4.PadLeft(CharIndex)
            CstAmount2 = CstAmount4.PadLeft(CharIndex)
            CapitalAmount2 = CapitalAmount4.PadLeft(CharIndex)
            TaxRebate2 = TaxRebate4.PadLeft(CharIndex)
            TaxUnrebated2 = TaxUnrebated4.PadLeft(CharIndex)
            CreditBroughtForward2 = CreditBroughtForward4.PadLeft(CharIndex)
            CreditTotal2 = CreditTotal4.PadLeft(CharIndex)
            TotalCredit2 = TotalCredit4.PadLeft(CharIndex)
            TaxPaid2 = TaxPaid4.PadLeft(CharIndex)
            NetTax2 = NetTax4.PadLeft(CharIndex)
            ExemptSale2 = ExemptSale4.PadLeft(CharIndex)
            CreditCst2 = CreditCst4.PadLeft(CharIndex)
            CreditForm2 = CreditForm4.PadLeft(CharIndex)
            Amount2 = Amount4.PadLeft(CharIndex)
            DateOfPayment2 = DateOfPayment4.PadLeft(CharIndex)

            ' Slot 3 takes column 5, the last source read before columns 4 and 5 are cleared.
            bname3 = bname5.PadLeft(CharIndex)
            TurnoverPrice3 = TurnoverPrice5.PadLeft(CharIndex)
            TurnoverQuantity3 = TurnoverQuantity5.PadLeft(CharIndex)
            TurnoverRate3 = TurnoverRate5.PadLeft(CharIndex)
            TurnoverOther3 = TurnoverOther5.PadLeft(CharIndex)
            PaymentOther3 = PaymentOther5.PadLeft(CharIndex)
            PaymentPrice3 = PaymentPrice5.PadLeft(CharIndex)
            PaymentQuantity3 = PaymentQuantity5.PadLeft(CharIndex)
            PaymentRate3 = PaymentRate5.PadLeft(CharIndex)
            PaymentSlot3 = PaymentSlot5.PadLeft(CharIndex)
            _totalText3 = _totalText5.PadLeft(CharIndex)
            CstAmount3 = CstAmount5.PadLeft(CharIndex)
            CapitalAmount3 = CapitalAmount5.PadLeft(CharIndex)
            TaxRebate3 = TaxRebate5.PadLeft(CharIndex)
            TaxUnrebated3 = TaxUnrebated5.PadLeft(CharIndex)
            CreditBroughtForward3 = CreditBroughtForward5.PadLeft(CharIndex)
            CreditTotal3 = CreditTotal5.PadLeft(CharIndex)
            TotalCredit3 = TotalCredit5.PadLeft(CharIndex)
            TaxPaid3 = TaxPaid5.PadLeft(CharIndex)
            NetTax3 = NetTax5.PadLeft(CharIndex)
            ExemptSale3 = ExemptSale5.PadLeft(CharIndex)
            CreditCst3 = CreditCst5.PadLeft(CharIndex)
            CreditForm3 = CreditForm5.PadLeft(CharIndex)
            Amount3 = Amount5.PadLeft(CharIndex)
            DateOfPayment3 = DateOfPayment5.PadLeft(CharIndex)

            ' Slots 4 and 5 become empty strings. They add nothing to the printed lines and total
            ' as 0 in the sums below.
            bname4 = ""
            TurnoverPrice4 = ""
            TurnoverQuantity4 = ""
            TurnoverRate4 = ""
            TurnoverOther4 = ""
            PaymentOther4 = ""
            PaymentPrice4 = ""
            PaymentQuantity4 = ""
            PaymentRate4 = ""
            PaymentSlot4 = ""
            _totalText4 = ""
            CstAmount4 = ""
            CapitalAmount4 = ""
            TaxRebate4 = ""
            TaxUnrebated4 = ""
            CreditBroughtForward4 = ""
            CreditTotal4 = ""
            TotalCredit4 = ""
            TaxPaid4 = ""
            NetTax4 = ""
            ExemptSale4 = ""
            CreditCst4 = ""
            CreditForm4 = ""
            Amount4 = ""
            DateOfPayment4 = ""

            bname5 = ""
            TurnoverPrice5 = ""
            TurnoverQuantity5 = ""
            TurnoverRate5 = ""
            TurnoverOther5 = ""
            PaymentOther5 = ""
            PaymentPrice5 = ""
            PaymentQuantity5 = ""
            PaymentRate5 = ""
            PaymentSlot5 = ""
            _totalText5 = ""
            CstAmount5 = ""
            CapitalAmount5 = ""
            TaxRebate5 = ""
            TaxUnrebated5 = ""
            CreditBroughtForward5 = ""
            CreditTotal5 = ""
            TotalCredit5 = ""
            TaxPaid5 = ""
            NetTax5 = ""
            ExemptSale5 = ""
            CreditCst5 = ""
            CreditForm5 = ""
            Amount5 = ""
            DateOfPayment5 = ""
        End If

        ' Each row total is the sum of Val over that row's six cells. Val reads the leading number
        ' of a string and skips spaces. It returns 0 for an empty string or for text with no
        ' leading digits, so blanked or cleared columns add nothing. The Double result is
        ' converted to text on assignment. Example: cells "  100" and "  250" with four empty
        ' cells give 350, printed as "350" right-aligned in CharIndex characters.
        _totalText = Val(bname) + Val(bname1) + Val(bname2) + Val(bname3) + Val(bname4) + Val(bname5)
        _totalText = _totalText.PadLeft(CharIndex)
        ' _totalText through _totalText5 are reused as row totals. The per-column values padded or
        ' blanked for them earlier are replaced by these assignments and never reach the printed
        ' lines.
        _totalText1 = Val(TurnoverPrice) + Val(TurnoverPrice1) + Val(TurnoverPrice2) + Val(TurnoverPrice3) + Val(TurnoverPrice4) + Val(TurnoverPrice5)
        _totalText1 = _totalText1.PadLeft(CharIndex)
        _totalText2 = Val(TurnoverQuantity) + Val(TurnoverQuantity1) + Val(TurnoverQuantity2) + Val(TurnoverQuantity3) + Val(TurnoverQuantity4) + Val(TurnoverQuantity5)
        _totalText2 = _totalText2.PadLeft(CharIndex)
        _totalText3 = Val(TurnoverRate) + Val(TurnoverRate1) + Val(TurnoverRate2) + Val(TurnoverRate3) + Val(TurnoverRate4) + Val(TurnoverRate5)
        _totalText3 = _totalText3.PadLeft(CharIndex)
        ' The taxable-turnover row pairs TurnoverExtra in column 0 with TurnoverOther1 to
        ' TurnoverOther5. This sum must keep that pairing to match the cells printed under TAXABLE
        ' TURNOVER.
        _totalText4 = Val(TurnoverExtra) + Val(TurnoverOther1) + Val(TurnoverOther2) + Val(TurnoverOther3) + Val(TurnoverOther4) + Val(TurnoverOther5)
        _totalText4 = _totalText4.PadLeft(CharIndex)
        ' Totals are numbered in computation order, not by column. _totalText5 totals CST
        ' turnover, and _totalText6 to _totalText10 total the five purchase rows, from
        ' PaymentOther to PaymentSlot.
        _totalText5 = Val(CstAmount) + Val(CstAmount1) + Val(CstAmount2) + Val(CstAmount3) + Val(CstAmount4) + Val(CstAmount5)
        _totalText5 = _totalText5.PadLeft(CharIndex)

        _totalText6 = Val(PaymentOther) + Val(PaymentOther1) + Val(PaymentOther2) + Val(PaymentOther3) + Val(PaymentOther4) + Val(PaymentOther5)
        _totalText6 = _totalText6.PadLeft(CharIndex)
        _totalText7 = Val(PaymentPrice) + Val(PaymentPrice1) + Val(PaymentPrice2) + Val(PaymentPrice3) + Val(PaymentPrice4) + Val(PaymentPrice5)
        _totalText7 = _totalText7.PadLeft(CharIndex)
        _totalText8 = Val(PaymentQuantity) + Val(PaymentQuantity1) + Val(PaymentQuantity2) + Val(PaymentQuantity3) + Val(PaymentQuantity4) + Val(PaymentQuantity5)
        _totalText8 = _totalText8.PadLeft(CharIndex)
        _totalText9 = Val(PaymentRate) + Val(PaymentRate1) + Val(PaymentRate2) + Val(PaymentRate3) + Val(PaymentRate4) + Val(PaymentRate5)
        _totalText9 = _totalText9.PadLeft(CharIndex)
        _totalText10 = Val(PaymentSlot) + Val(PaymentSlot1) + Val(PaymentSlot2) + Val(PaymentSlot3) + Val(PaymentSlot4) + Val(PaymentSlot5)
        _totalText10 = _totalText10.PadLeft(CharIndex)
        ' The capital-goods row pairs cap in column 0 with CapitalAmount1 to CapitalAmount5.
        _totalText11 = Val(cap) + Val(CapitalAmount1) + Val(CapitalAmount2) + Val(CapitalAmount3) + Val(CapitalAmount4) + Val(CapitalAmount5)
        _totalText11 = _totalText11.PadLeft(CharIndex)
        ' From here on, totals go into the fields tot12 to tot22, following the print order of the
        ' tax rows below.
        tot12 = Val(TaxRebate) + Val(TaxRebate1) + Val(TaxRebate2) + Val(TaxRebate3) + Val(TaxRebate4) + Val(TaxRebate5)
        tot12 = tot12.PadLeft(CharIndex)
        tot13 = Val(TaxUnrebated) + Val(TaxUnrebated1) + Val(TaxUnrebated2) + Val(TaxUnrebated3) + Val(TaxUnrebated4) + Val(TaxUnrebated5)
        tot13 = tot13.PadLeft(CharIndex)
        tot14 = Val(TaxPaid) + Val(TaxPaid1) + Val(TaxPaid2) + Val(TaxPaid3) + Val(TaxPaid4) + Val(TaxPaid5)
        tot14 = tot14.PadLeft(CharIndex)
        tot15 = Val(CreditBroughtForward) + Val(CreditBroughtForward1) + Val(CreditBroughtForward2) + Val(CreditBroughtForward3) + Val(CreditBroughtForward4) + Val(CreditBroughtForward5)
        tot15 = tot15.PadLeft(CharIndex)
        tot16 = Val(CreditTotal) + Val(CreditTotal1) + Val(CreditTotal2) + Val(CreditTotal3) + Val(CreditTotal4) + Val(CreditTotal5)
        tot16 = tot16.PadLeft(CharIndex)
        tot17 = Val(TotalCredit) + Val(TotalCredit1) + Val(TotalCredit2) + Val(TotalCredit3) + Val(TotalCredit4) + Val(TotalCredit5)
        tot17 = tot17.PadLeft(CharIndex)
        ' The net-tax row pairs NetTaxText in column 0 with NetTax1 to NetTax5.
        tot18 = Val(NetTaxText) + Val(NetTax1) + Val(NetTax2) + Val(NetTax3) + Val(NetTax4) + Val(NetTax5)
        tot18 = tot18.PadLeft(CharIndex)
        tot19 = Val(ExemptSale) + Val(ExemptSale1) + Val(ExemptSale2) + Val(ExemptSale3) + Val(ExemptSale4) + Val(ExemptSale5)
        tot19 = tot19.PadLeft(CharIndex)
        tot20 = Val(CreditCst) + Val(CreditCst1) + Val(CreditCst2) + Val(CreditCst3) + Val(CreditCst4) + Val(CreditCst5)
        tot20 = tot20.PadLeft(CharIndex)
        tot21 = Val(CreditForm) + Val(CreditForm1) + Val(CreditForm2) + Val(CreditForm3) + Val(CreditForm4) + Val(CreditForm5)
        tot21 = tot21.PadLeft(CharIndex)
        ' The amount-paid row pairs Amount6 in column 0 with Amount1 to Amount5. Amount6 is column
        ' 0, not a seventh column. No total is computed for the payment-date row.
        tot22 = Val(Amount6) + Val(Amount1) + Val(Amount2) + Val(Amount3) + Val(Amount4) + Val(Amount5)
        tot22 = tot22.PadLeft(CharIndex)

        ' The default separator has five dash groups: one for column 0, one for each of the three
        ' further quarterly slots, and one for the total. Its groups are sized to line up under
        ' the 10-character cells.
        Dim separatorLine As String = "---------- --------- --------- --------- ---------"

        ' Non-quarterly rows print their data condensed. The wider separator, with seven groups
        ' for six columns and the total, is wrapped in CondenceOn and CondenceOff. Every total
        ' gets CondenceOff appended, so condensed mode ends after the last cell of each row.
        If _dataSet.Tables(0).Rows(0).Item("type") <> "Quarterly" Then
            separatorLine = CondenceOn & "--------------- -------------- -------------- -------------- -------------- -------------- --------------" & CondenceOff
            ' PadLeft leaves an already padded total unchanged. What this step adds is the
            ' trailing CondenceOff.
            _totalText = _totalText.PadLeft(CharIndex) & CondenceOff
            _totalText1 = _totalText1.PadLeft(CharIndex) & CondenceOff
            _totalText2 = _totalText2.PadLeft(CharIndex) & CondenceOff
            _totalText3 = _totalText3.PadLeft(CharIndex) & CondenceOff
            _totalText4 = _totalText4.PadLeft(CharIndex) & CondenceOff
            _totalText5 = _totalText5.PadLeft(CharIndex) & CondenceOff
            _totalText6 = _totalText6.PadLeft(CharIndex) & CondenceOff
            _totalText7 = _totalText7.PadLeft(CharIndex) & CondenceOff
            _totalText8 = _totalText8.PadLeft(CharIndex) & CondenceOff
            _totalText9 = _totalText9.PadLeft(CharIndex) & CondenceOff
            _totalText10 = _totalText10.PadLeft(CharIndex) & CondenceOff
            _totalText11 = _totalText11.PadLeft(CharIndex) & CondenceOff
            tot12 = tot12.PadLeft(CharIndex) & CondenceOff
            tot13 = tot13.PadLeft(CharIndex) & CondenceOff
            tot14 = tot14.PadLeft(CharIndex) & CondenceOff
            tot15 = tot15.PadLeft(CharIndex) & CondenceOff
            tot16 = tot16.PadLeft(CharIndex) & CondenceOff
            tot17 = tot17.PadLeft(CharIndex) & CondenceOff
            tot18 = tot18.PadLeft(CharIndex) & CondenceOff
            tot19 = tot19.PadLeft(CharIndex) & CondenceOff
            tot20 = tot20.PadLeft(CharIndex) & CondenceOff
            tot21 = tot21.PadLeft(CharIndex) & CondenceOff
            tot22 = tot22.PadLeft(CharIndex) & CondenceOff
            ' The date row has no total, so its last cell, DateOfPayment5, carries the CondenceOff
            ' that closes condensed mode for that line.
            DateOfPayment5 = DateOfPayment5.PadLeft(CharIndex) & CondenceOff
        End If

        ' Each data line is a 28-character label, then the cells of columns 0 to 5 joined with no
        ' separator, then the row total. No separator is needed because every cell brings its own
        ' left padding. Field names do not follow the labels: this row prints the bname fields,
        ' and the next prints the TurnoverPrice fields.
        addline("TOTAL TURNOVER            : " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & _totalText)
        addline("ADJUSTMENT                : " & TurnoverPrice & TurnoverPrice1 & TurnoverPrice2 & TurnoverPrice3 & TurnoverPrice4 & TurnoverPrice5 & _totalText1)
        addline(" ")
        ' Separator lines start with 28 spaces so the dashes begin under the first cell, past the
        ' label.
        addline("                            " & separatorLine)
        ' NET TURNOVER prints the TurnoverQuantity fields, and DEDUCTION prints the TurnoverRate
        ' fields. When changing which field feeds a row, go by the label, not the field name.
        addline("Net TURNOVER              : " & TurnoverQuantity & TurnoverQuantity1 & TurnoverQuantity2 & TurnoverQuantity3 & TurnoverQuantity4 & TurnoverQuantity5 & _totalText2)
        addline("DEDUCTION                 : " & TurnoverRate & TurnoverRate1 & TurnoverRate2 & TurnoverRate3 & TurnoverRate4 & TurnoverRate5 & _totalText3)
        addline(" ")
        addline("                            " & separatorLine)
        addline("TAXABLE TURNOVER          : " & TurnoverExtra & TurnoverOther1 & TurnoverOther2 & TurnoverOther3 & TurnoverOther4 & TurnoverOther5 & _totalText4)
        addline(" ")
        ' The CST row closes the sales part of the block, and its total comes from _totalText5.
        addline("CST TURNOVER              : " & CstAmount & CstAmount1 & CstAmount2 & CstAmount3 & CstAmount4 & CstAmount5 & _totalText5)

        addline("                            " & separatorLine)
        addline(" ")
        ' Section headings are wrapped in DoubleWidthOn and DoubleWidthOff so only the heading
        ' prints wide. Heading lines carry no cells or totals.
        addline(DoubleWidthOn & "PURCHASE" & DoubleWidthOff)
        ' The purchase rows reuse the sales labels but print the Payment fields: PaymentOther for
        ' total turnover, PaymentPrice for adjustment, PaymentQuantity for net turnover,
        ' PaymentRate for deduction and PaymentSlot for taxable turnover. Their totals are
        ' _totalText6 to _totalText10.
        addline("TOTAL TURNOVER            : " & PaymentOther & PaymentOther1 & PaymentOther2 & PaymentOther3 & PaymentOther4 & PaymentOther5 & _totalText6)
        addline("ADJUSTMENT                : " & PaymentPrice & PaymentPrice1 & PaymentPrice2 & PaymentPrice3 & PaymentPrice4 & PaymentPrice5 & _totalText7)
        addline(" ")
        addline("                            " & separatorLine)
        addline("Net TURNOVER              : " & PaymentQuantity & PaymentQuantity1 & PaymentQuantity2 & PaymentQuantity3 & PaymentQuantity4 & PaymentQuantity5 & _totalText8)
        addline("DEDUCTION                 : " & PaymentRate & PaymentRate1 & PaymentRate2 & PaymentRate3 & PaymentRate4 & PaymentRate5 & _totalText9)
        addline(" ")
        addline("                            " & separatorLine)
        addline("TAXABLE TURNOVER          : " & PaymentSlot & PaymentSlot1 & PaymentSlot2 & PaymentSlot3 & PaymentSlot4 & PaymentSlot5 & _totalText10)
        addline(" ")
        ' The capital-goods, RD and URD rows print the cap/CapitalAmount, TaxRebate and
        ' TaxUnrebated fields, with totals _totalText11, tot12 and tot13.
        addline("Capital goods             : " & cap & CapitalAmount1 & CapitalAmount2 & CapitalAmount3 & CapitalAmount4 & CapitalAmount5 & _totalText11)
        addline("Taxable goods for RD      : " & TaxRebate & TaxRebate1 & TaxRebate2 & TaxRebate3 & TaxRebate4 & TaxRebate5 & tot12)
        addline("Taxable goods for URD     : " & TaxUnrebated & TaxUnrebated1 & TaxUnrebated2 & TaxUnrebated3 & TaxUnrebated4 & TaxUnrebated5 & tot13)
        addline(" ")
        addline("                            " & separatorLine)
        addline(DoubleWidthOn & "TAX PAYABLE" & DoubleWidthOff)
        ' TOTAL TAX PAYABLE prints the TaxPaid fields. The totals in this block run from tot14 to
        ' tot22 in the same order the rows are printed.
        addline("TOTAL TAX PAYABLE         : " & TaxPaid & TaxPaid1 & TaxPaid2 & TaxPaid3 & TaxPaid4 & TaxPaid5 & tot14)
        addline("TAX CREDIT B/F            : " & CreditBroughtForward & CreditBroughtForward1 & CreditBroughtForward2 & CreditBroughtForward3 & CreditBroughtForward4 & CreditBroughtForward5 & tot15)
        addline("TAX CREDIT DURING PERIOD  : " & CreditTotal & CreditTotal1 & CreditTotal2 & CreditTotal3 & CreditTotal4 & CreditTotal5 & tot16)
        addline(" ")
        addline("                            " & separatorLine)
        addline("TOTAL CREDIT              : " & TotalCredit & TotalCredit1 & TotalCredit2 & TotalCredit3 & TotalCredit4 & TotalCredit5 & tot17)
        addline(" ")
        addline("NET TAX PAYABLE           : " & NetTaxText & NetTax1 & NetTax2 & NetTax3 & NetTax4 & NetTax5 & tot18)
        ' EXCESS OF TAX CREDIT prints the ExemptSale fields, totalled in tot19.
        addline("EXCESS OF TAX CREDIT      : " & ExemptSale & ExemptSale1 & ExemptSale2 & ExemptSale3 & ExemptSale4 & ExemptSale5 & tot19)
        addline("TAX CREDIT AGAINST CST    : " & CreditCst & CreditCst1 & CreditCst2 & CreditCst3 & CreditCst4 & CreditCst5 & tot20)
        addline("TAX CREDIT C/F            : " & CreditForm & CreditForm1 & CreditForm2 & CreditForm3 & CreditForm4 & CreditForm5 & tot21)
        addline("AMOUNT PAID               : " & Amount6 & Amount1 & Amount2 & Amount3 & Amount4 & Amount5 & tot22)
        ' The date row has no total, because dates are not summed. In the non-quarterly layout,
        ' DateOfPayment5 carries the CondenceOff that would otherwise come from a total.
        addline("DATE OF PAYMENT           : " & DateOfPayment & DateOfPayment1 & DateOfPayment2 & DateOfPayment3 & DateOfPayment4 & DateOfPayment5)
        ' A closing separator ends the block, and it is the last line this method sends to
        ' addline.
        addline("                            " & separatorLine)

    End Sub


End Class
