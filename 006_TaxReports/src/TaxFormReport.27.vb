' Builds the printed Form 201 return summary for one period as a series of text lines sent through
' addline, wrapping values in printer control strings for bold, underline and double width.
' GenerateReturnSummary first picks a row index in each data source by searching its "fromdat"
' column for the period key, using the monthly key when PrintfRd1c is set and the quarterly key
' when PrintfRd2c is set. It prints the dealer header, the sales turnover and the rate-wise sales
' and CST rows from the assessment tables. It then computes purchase rows for three purchase
' categories from the owner row, falling back to transaction rows when the owner has no other
' rate, and ends with the tax payable and invoice range block. The class fields _charIndex and
' _assessIndex carry scratch values from one section to the next, so the order of the sections
' matters.
Partial Public Class TaxFormReport

    Public Sub GenerateReturnSummary()
        ' Under On Error Resume Next, a statement that raises is skipped and the next one runs. A
        ' failed lookup or conversion therefore leaves its variable holding its earlier value, and
        ' every later line is still printed.
        On Error Resume Next
        ' The page and line counters are reset before InitializeReport runs, so each call starts a
        ' fresh report. opncon201 is called before any data table below is read.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        opncon201()
        addtoplines(PSTop, str, lines, pstopm)
        ' These Integer row indexes start at 0. If neither period flag is set, every table is read
        ' at its first row. A Find that matches nothing leaves -1 in the index.
        Dim assessesRow As Integer, assessRow As Integer, ownerRow As Integer, bankRow As Integer, accountRow As Integer, row6 As Integer, row7 As Integer
        ' tosN and tox1 hold the stored purchase amount for the 1%, 4%, 12.5% and other rates,
        ' taxN holds the tax on it, and totN holds the other side of that tax. That other side is
        ' the net amount when the stored amount includes tax and the gross amount when it does
        ' not.
        Dim tax1 As Double, tax2 As Double, tax3 As Double, tax4 As Double, tot1 As Double, tot2 As Double, tot3 As Double, tot4 As Double
        Dim tos1 As Double, tos2 As Double, tos3 As Double, tox1 As Double
        ' These Integer accumulators hold per-row tax in the three transaction loops, so each
        ' Double assigned to them becomes a whole number.
        Dim capitalTax As Integer, rdTax As Integer, urdTax As Integer
        ' Every On code is closed by its Off code on the same line, so the style does not carry
        ' into the lines that follow.
        addline(Space(15) & DoubleWidthOn & BoldOn & UnderlineOn & "RETURN SUMMARY - FORM 201" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        ' Monthly period: MoveFirst puts each source at its start, then Find returns the index of
        ' the row whose fromdat equals the key built by monthly(PrintfC1t), or -1 when there is
        ' none. An empty source keeps index 0.
        If PrintfRd1c = True Then
            If _assessesBindingSource.Count > 0 Then
                _assessesBindingSource.MoveFirst()
                assessesRow = _assessesBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If _assessBindingSource.Count > 0 Then
                _assessBindingSource.MoveFirst()
                assessRow = _assessBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If _ownerBinding.Count > 0 Then
                _ownerBinding.MoveFirst()
                ownerRow = _ownerBinding.Find("fromdat", monthly(PrintfC1t))
            End If
            If _bankBindingSource.Count > 0 Then
                _bankBindingSource.MoveFirst()
                bankRow = _bankBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If _accountBindingSource.Count > 0 Then
                _accountBindingSource.MoveFirst()
                accountRow = _accountBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If _bindingSource6.Count > 0 Then
                _bindingSource6.MoveFirst()
                row6 = _bindingSource6.Find("fromdat", monthly(PrintfC1t))
            End If
            If _bindingSource7.Count > 0 Then
                _bindingSource7.MoveFirst()
                row7 = _bindingSource7.Find("fromdat", monthly(PrintfC1t))
            End If
        End If
        ' The quarterly block runs after the monthly one, so when both flags are set the quarterly
        ' indexes win for these six sources. row7 keeps the monthly result because _bindingSource7
        ' is not searched here.
        If PrintfRd2c = True Then
            If _assessesBindingSource.Count > 0 Then
                _assessesBindingSource.MoveFirst()
                assessesRow = _assessesBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If _assessBindingSource.Count > 0 Then
                _assessBindingSource.MoveFirst()
                assessRow = _assessBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If _ownerBinding.Count > 0 Then
                _ownerBinding.MoveFirst()
                ownerRow = _ownerBinding.Find("fromdat", quater(PrintfC2t))
            End If
            If _bankBindingSource.Count > 0 Then
                _bankBindingSource.MoveFirst()
                bankRow = _bankBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If _accountBindingSource.Count > 0 Then
                _accountBindingSource.MoveFirst()
                accountRow = _accountBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If _bindingSource6.Count > 0 Then
                _bindingSource6.MoveFirst()
                row6 = _bindingSource6.Find("fromdat", quater(PrintfC2t))
            End If
        End If
        ' Dealer name, TIN and type are always read from the first row of _dataSet's first table,
        ' whatever period was chosen above.
        bname = _dataSet.Tables(0).Rows(0)("bname")
        bname = BoldOn & padright(bname, 50) & BoldOff
        addline("Dealer Name : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("tinno")
        bname = BoldOn & padright(bname, 15) & BoldOff
        addline("Tin No.     : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("type")
        bname = BoldOn & padright(bname, 11) & BoldOff
        ' The From and To dates come from the assessesRow chosen for the period, so the header
        ' shows the row that was actually found.
        bname1 = _assessesDataSet.Tables(0).Rows(assessesRow)("fromdat")
        bname1 = BoldOn & padright(bname1, 10) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(assessesRow)("todat")
        bname2 = BoldOn & padright(bname2, 10) & BoldOff
        addline(bname & " : From " & bname1 & " To " & bname2)
        addline(" ")
        ' bname4 first holds the bold section label, which only prefixes the first turnover line.
        ' The same variable is reused later as a number buffer.
        bname4 = BoldOn & "SALES TURNOVER              " & BoldOff

        'Return Summary 

        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("s1")
        ' PadLeft(11) right-aligns each amount in an 11-character field, so the values stack in
        ' one column after the 28-space indent and the fixed-width labels.
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(bname4 & "A. TOTAL TURNOVER                    : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("s11")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "B. ADJUSTMENT                        : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("s10")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "C. NET TURNOVER                (A+B) : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("s9")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "D. DEDUCTION                         : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("s12")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "E. NET TAXABLE TURNOVER-VAT    (C-D) : " & bname)
        ' F combines the stored tot6 and tot7 values with +. This is the same expression that
        ' fills the last column of the CST Total row below, so the two figures agree.
        bname = _assessDataSet.Tables(0).Rows(assessRow)("tot6") + _assessDataSet.Tables(0).Rows(assessRow)("tot7")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "F. CST TURNOVER                      : " & bname)
        ' In the rate-wise table each row is a 40-character label followed by values padded to 13,
        ' 12 and 13 characters. That makes 40 + 13 + 12 + 13 = 78 characters, the same width as
        ' the dashed rule.
        addline("-".PadRight(78, "-"c))
        addline("Ratewise Details                             Turnover Tax Payable        Total")
        addline("-".PadRight(78, "-"c))
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to1")
        bname = bname.PadLeft(13)
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx1")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot1")
        bname2 = bname2.PadLeft(13)
        addline("1 %                                     " & bname & bname1 & bname2)
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to2")
        bname = bname.PadLeft(13)
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx2")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot2")
        bname2 = bname2.PadLeft(13)
        addline("4 %                                     " & bname & bname1 & bname2)
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to3")
        bname = bname.PadLeft(13)
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx3")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot3")
        bname2 = bname2.PadLeft(13)
        addline("12.5 %                                  " & bname & bname1 & bname2)
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to4")
        bname = bname.PadLeft(13)
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx4")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot4")
        bname2 = bname2.PadLeft(13)
        ' Underlining the last rate row draws the line above Sales Total. That total is read from
        ' the stored to5, tx5 and tot5 values rather than added up from the four rows.
        addline("Other %                                 " & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to5")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx5")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot5")
        bname2 = BoldOn & bname2.PadLeft(13) & BoldOff
        addline(BoldOn & "Sales Total                             " & BoldOff & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to6")
        bname = bname.PadLeft(13)
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx6")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot6")
        bname2 = bname2.PadLeft(13)
        addline("C.S.T. - Against Form C/D               " & bname & bname1 & bname2)
        bname3 = _assessDataSet.Tables(0).Rows(assessRow)("to7")
        bname3 = bname3.PadLeft(13)
        bname4 = _assessDataSet.Tables(0).Rows(assessRow)("tx7")
        bname4 = bname4.PadLeft(12)
        bname5 = _assessDataSet.Tables(0).Rows(assessRow)("tot7")
        bname5 = bname5.PadLeft(13)
        addline("C.S.T. - Other                          " & UnderlineOn & bname3 & bname4 & bname5 & UnderlineOff)
        ' CST Total adds the Form C/D row and the Other row column by column instead of reading a
        ' stored total.
        bname = _assessDataSet.Tables(0).Rows(assessRow)("to6") + _assessDataSet.Tables(0).Rows(assessRow)("to7")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(assessRow)("tx6") + _assessDataSet.Tables(0).Rows(assessRow)("tx7")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(assessRow)("tot6") + _assessDataSet.Tables(0).Rows(assessRow)("tot7")
        bname2 = BoldOn & bname2.PadLeft(13) & BoldOff
        addline(BoldOn & "CST Total                               " & BoldOff & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        addline("-".PadRight(78, "-"c))
        addline(" ")
        ' The purchase turnover block mirrors the sales block, reading the p-prefixed columns of
        ' the same assessesRow.
        bname4 = BoldOn & "PURCHASE TURNOVER           " & BoldOff
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("p1")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(bname4 & "A. TOTAL TURNOVER                    : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("p11")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "B. ADJUSTMENT                        : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("p10")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "C. NET TURNOVER                (A+B) : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("p9")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "D. DEDUCTION                         : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(assessesRow)("p12")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "E. NET TAXABLE TURNOVER-VAT    (C-D) : " & bname)
        addline("-".PadRight(78, "-"c))
        addline("                                             Turnover  Tax Credit        Total")
        addline("-".PadRight(78, "-"c))
        ' When optn is 1 the stored amount includes tax: at 1%, tos1 = 101 gives tax1 = 101 -
        ' 10100/101 = 1 and tot1 = 100, and tos1 is rebuilt as 101. When optn is 0 the amount
        ' excludes tax: tos1 = 100 gives tax1 = 1 and tot1 = 101. Any other optn leaves tax1 and
        ' tot1 unchanged.
        tos1 = _ownerDataSet.Tables(0).Rows(ownerRow)("to71")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax1 = valconvert(tos1 - (100 * tos1) / 101)
            tot1 = valconvert(tos1 - tax1)
            tos1 = valconvert(tot1 + tax1)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax1 = valconvert(tos1 * 1 / 100)
            tot1 = tos1 + tax1
        End If
        tos2 = _ownerDataSet.Tables(0).Rows(ownerRow)("to74")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            ' The 4% rate follows the same pattern: an inclusive 104 splits into tax 4 and net
            ' 100, and an exclusive 100 gets tax 4 for a total of 104.
            tax2 = valconvert(tos2 - (100 * tos2) / 104)
            tot2 = valconvert(tos2 - tax2)
            tos2 = valconvert(tot2 + tax2)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax2 = valconvert(tos2 * 4 / 100)
            tot2 = tos2 + tax2
        End If
        tos3 = _ownerDataSet.Tables(0).Rows(ownerRow)("to712")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            ' At 12.5%, an inclusive 112.5 splits into tax 12.5 and net 100, and an exclusive 100
            ' gets tax 12.5 for a total of 112.5.
            tax3 = valconvert(tos3 - (100 * tos3) / 112.5)
            tot3 = valconvert(tos3 - tax3)
            tos3 = valconvert(tot3 + tax3)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax3 = valconvert(tos3 * 12.5 / 100)
            tot3 = tos3 + tax3
        End If
        ' When othrate is non-zero, _charIndex becomes 100 + othrate. For example, othrate 5 gives
        ' 105, so an inclusive 210 splits into tax 10 and net 200. _charIndex is a class field and
        ' keeps this value for the RD section.
        tox1 = _ownerDataSet.Tables(0).Rows(ownerRow)("toother7")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("othrate") <> 0 Then
            _charIndex = 100 + Val(_ownerDataSet.Tables(0).Rows(ownerRow)("othrate"))
            If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
                tax4 = valconvert(tox1 - (100 * tox1) / _charIndex)
                tot4 = valconvert(tox1 - tax4)
                tox1 = valconvert(tot4 + tax4)
            ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                tax4 = valconvert(tox1 * Val(_ownerDataSet.Tables(0).Rows(ownerRow)("othrate")) / 100)
                tot4 = tox1 + tax4
            End If
        Else
            ' With othrate 0, the tax comes from transaction rows. The loop walks
            ' TransactionSource from its first position and keeps rows with percid 2 and enttype
            ' 4. Each match applies its own rate to tox1 and adds the result to tax4, and tot4
            ' reflects the last match. With no match, tax4 stays 0.
            tax4 = 0
            capitalTax = 0
            If TransactionSource.Count > 0 Then
                TransactionSource.MoveFirst()
                For _rowIndex = 0 To TransactionSource.Count - 1
                    If TransactionData.Tables(0).Rows(TransactionSource.Position)("percid") = 2 Then
                        If TransactionData.Tables(0).Rows(TransactionSource.Position)("enttype") = 4 Then
                            _assessIndex = Val(TransactionData.Tables(0).Rows(TransactionSource.Position)("val"))
                            _charIndex = Val(TransactionData.Tables(0).Rows(TransactionSource.Position)("rate"))
                            If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
                                ' capitalTax is an Integer, so the valconvert result becomes a
                                ' whole number before it is added into tax4.
                                capitalTax = valconvert(tox1 - (100 * tox1) / (100 + _charIndex))
                                tot4 = valconvert(tox1 - capitalTax)
                                tox1 = valconvert(tot4 + capitalTax)
                            ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                                capitalTax = valconvert(tox1 * _charIndex / 100)
                                tot4 = tox1 + capitalTax
                            End If
                            tax4 = valconvert(tax4 + capitalTax)
                        End If
                    End If
                    ' MoveNext advances Position so the next pass reads the next row. The For
                    ' bound is evaluated once, so the loop runs Count times.
                    TransactionSource.MoveNext()
                Next
            End If
        End If

        ' bname4 sums the stored amounts, bname1 the taxes and bname2 the other sides. The swap
        ' prints them as net, tax, gross. With optn 0 the stored amount is the net, so it is
        ' printed first and the tax-added total last. With optn 1 the stored amount is the gross,
        ' so it is printed last.
        bname4 = valconvert(tos1 + tos2 + tos3 + tox1)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax1 + tax2 + tax3 + tax4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tot1 + tot2 + tot3 + tot4)
        bname2 = bname2.PadLeft(13)
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("Purchase of capital goods               " & bname2 & bname1 & bname)
        ' The RD row repeats the same per-rate arithmetic on the to8x columns of the owner row.
        tos1 = _ownerDataSet.Tables(0).Rows(ownerRow)("to81")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax1 = valconvert(tos1 - (100 * tos1) / 101)
            tot1 = valconvert(tos1 - tax1)
            tos1 = valconvert(tot1 + tax1)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax1 = valconvert(tos1 * 1 / 100)
            tot1 = tos1 + tax1
        End If
        tos2 = _ownerDataSet.Tables(0).Rows(ownerRow)("to84")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax2 = valconvert(tos2 - (100 * tos2) / 104)
            tot2 = valconvert(tos2 - tax2)
            tos2 = valconvert(tot2 + tax2)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax2 = valconvert(tos2 * 4 / 100)
            tot2 = tos2 + tax2
        End If
        tos3 = _ownerDataSet.Tables(0).Rows(ownerRow)("to812")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax3 = valconvert(tos3 - (100 * tos3) / 112.5)
            tot3 = valconvert(tos3 - tax3)
            tos3 = valconvert(tot3 + tax3)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax3 = valconvert(tos3 * 12.5 / 100)
            tot3 = tos3 + tax3
        End If
        tox1 = _ownerDataSet.Tables(0).Rows(ownerRow)("toother8")
        ' _charIndex is not recomputed here. When othrate is non-zero, the capital-goods block
        ' already set it to 100 + othrate, and the loops that could change it run only when
        ' othrate is 0. Moving that earlier assignment would change this divisor.
        If _ownerDataSet.Tables(0).Rows(ownerRow)("othrate") <> 0 Then
            If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
                tax4 = valconvert(tox1 - (100 * tox1) / _charIndex)
                tot4 = valconvert(tox1 - tax4)
                tox1 = valconvert(tot4 + tax4)
            ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                tax4 = valconvert(tox1 * Val(_ownerDataSet.Tables(0).Rows(ownerRow)("othrate")) / 100)
                tot4 = tox1 + tax4
            End If
        Else
            tax4 = 0
            rdTax = 0
            If TransactionSource.Count > 0 Then
                TransactionSource.MoveFirst()
                ' The RD loop uses the same percid 2 and enttype 4 filter and the same per-row
                ' accumulation into tax4 as the capital-goods loop.
                For _rowIndex = 0 To TransactionSource.Count - 1
                    If TransactionData.Tables(0).Rows(TransactionSource.Position)("percid") = 2 Then
                        If TransactionData.Tables(0).Rows(TransactionSource.Position)("enttype") = 4 Then
                            _assessIndex = Val(TransactionData.Tables(0).Rows(TransactionSource.Position)("val2"))
                            _charIndex = Val(TransactionData.Tables(0).Rows(TransactionSource.Position)("rate"))
                            If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
                                rdTax = valconvert(tox1 - (100 * tox1) / (100 + _charIndex))
                                tot4 = valconvert(tox1 - rdTax)
                                tox1 = valconvert(tot4 + rdTax)
                            ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                                rdTax = valconvert(tox1 * _charIndex / 100)
                                tot4 = tox1 + rdTax
                            End If
                            tax4 = valconvert(tax4 + rdTax)
                        End If
                    End If
                    TransactionSource.MoveNext()
                Next
            End If
        End If

        bname4 = valconvert(tos1 + tos2 + tos3 + tox1)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax1 + tax2 + tax3 + tax4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tot1 + tot2 + tot3 + tot4)
        bname2 = bname2.PadLeft(13)
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("Purchases of taxable goods for RD       " & bname2 & bname1 & bname)
        ' The URD row repeats the per-rate arithmetic on the to9x columns.
        tos1 = _ownerDataSet.Tables(0).Rows(ownerRow)("to91")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax1 = valconvert(tos1 - (100 * tos1) / 101)
            tot1 = valconvert(tos1 - tax1)
            tos1 = valconvert(tot1 + tax1)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax1 = valconvert(tos1 * 1 / 100)
            tot1 = tos1 + tax1
        End If
        tos2 = _ownerDataSet.Tables(0).Rows(ownerRow)("to94")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax2 = valconvert(tos2 - (100 * tos2) / 104)
            tot2 = valconvert(tos2 - tax2)
            tos2 = valconvert(tot2 + tax2)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax2 = valconvert(tos2 * 4 / 100)
            tot2 = tos2 + tax2
        End If
        tos3 = _ownerDataSet.Tables(0).Rows(ownerRow)("to912")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tax3 = valconvert(tos3 - (100 * tos3) / 112.5)
            tot3 = valconvert(tos3 - tax3)
            tos3 = valconvert(tot3 + tax3)
        ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            tax3 = valconvert(tos3 * 12.5 / 100)
            tot3 = tos3 + tax3
        End If
        tox1 = _ownerDataSet.Tables(0).Rows(ownerRow)("toother9")
        ' tax4 is cleared before the othrate test, so both branches start from 0.
        tax4 = 0
        If _ownerDataSet.Tables(0).Rows(ownerRow)("othrate") <> 0 Then
            _charIndex = 100 + Val(_ownerDataSet.Tables(0).Rows(ownerRow)("othrate"))
            If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
                tax4 = valconvert(tox1 - (100 * tox1) / _charIndex)
                tot4 = valconvert(tox1 - tax4)
                tox1 = valconvert(tot4 + tax4)
            ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                tax4 = valconvert(tox1 * Val(_ownerDataSet.Tables(0).Rows(ownerRow)("othrate")) / 100)
                tot4 = tox1 + tax4
            End If
        Else
            urdTax = 0
            If TransactionSource.Count > 0 Then
                TransactionSource.MoveFirst()
                For _rowIndex = 0 To TransactionSource.Count - 1
                    ' URD accumulation keeps transaction rows with percid 3 rather than 2, still
                    ' only with enttype 4.
                    If TransactionData.Tables(0).Rows(TransactionSource.Position)("percid") = 3 Then
                        If TransactionData.Tables(0).Rows(TransactionSource.Position)("enttype") = 4 Then
                            _assessIndex = Val(TransactionData.Tables(0).Rows(TransactionSource.Position)("val"))
                            _charIndex = Val(TransactionData.Tables(0).Rows(TransactionSource.Position)("rate"))
                            If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
                                urdTax = valconvert(tox1 - (100 * tox1) / (100 + _charIndex))
                                tot4 = valconvert(tox1 - urdTax)
                                tox1 = valconvert(tot4 + urdTax)
                            ElseIf _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
                                urdTax = valconvert(tox1 * _charIndex / 100)
                                tot4 = tox1 + urdTax
                            End If
                            tax4 = valconvert(tax4 + urdTax)
                        End If
                    End If
                    TransactionSource.MoveNext()
                Next
            End If
        End If

        bname4 = valconvert(tos1 + tos2 + tos3 + tox1)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax1 + tax2 + tax3 + tax4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tot1 + tot2 + tot3 + tot4)
        bname2 = bname2.PadLeft(13)
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("Purchases of taxable goods for URD      " & bname2 & bname1 & UnderlineOn & bname & UnderlineOff)
        ' The Total line prints the stored totgood value, not a sum of the three purchase rows
        ' above it.
        bname = _ownerDataSet.Tables(0).Rows(ownerRow)("totgood")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        addline(BoldOn & "Total" & BoldOff & Space(60) & bname)
        addline("-".PadRight(78, "-"c))
        addline("Ratewise Details                             Turnover         Tax        Total")
        addline("-".PadRight(78, "-"c))
        ' This table totals purchases by rate across all three categories using stored owner
        ' columns, not the figures computed above. At 1%, to71, to81 and to91 are added and tx781
        ' plus tx91 gives the tax. tot1 is then turnover minus tax when optn is 1, and turnover
        ' plus tax otherwise.
        tax1 = _ownerDataSet.Tables(0).Rows(ownerRow)("tx781") + _ownerDataSet.Tables(0).Rows(ownerRow)("tx91")
        tos1 = _ownerDataSet.Tables(0).Rows(ownerRow)("to71") + _ownerDataSet.Tables(0).Rows(ownerRow)("to81") + _ownerDataSet.Tables(0).Rows(ownerRow)("to91")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tot1 = tos1 - tax1
        Else
            tot1 = tos1 + tax1
        End If
        bname4 = valconvert(tot1)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax1)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tos1)
        bname2 = bname2.PadLeft(13)
        ' These rows print bname, bname1 and bname2 in that order, so the swap mirrors the one
        ' above. With optn 0 the output is stored turnover, tax, then tax-added total. With optn 1
        ' it is net, tax, then stored turnover. Either way the columns read net, tax, gross.
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("1 %                                     " & bname & bname1 & bname2)
        tax2 = _ownerDataSet.Tables(0).Rows(ownerRow)("tx784") + _ownerDataSet.Tables(0).Rows(ownerRow)("tx94")
        tos2 = _ownerDataSet.Tables(0).Rows(ownerRow)("to74") + _ownerDataSet.Tables(0).Rows(ownerRow)("to84") + _ownerDataSet.Tables(0).Rows(ownerRow)("to94")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tot2 = tos2 - tax2
        Else
            tot2 = tos2 + tax2
        End If
        bname4 = valconvert(tot2)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax2)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tos2)
        bname2 = bname2.PadLeft(13)
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("4 %                                     " & bname & bname1 & bname2)
        tax3 = _ownerDataSet.Tables(0).Rows(ownerRow)("tx7812") + _ownerDataSet.Tables(0).Rows(ownerRow)("tx912")
        tos3 = _ownerDataSet.Tables(0).Rows(ownerRow)("to712") + _ownerDataSet.Tables(0).Rows(ownerRow)("to812") + _ownerDataSet.Tables(0).Rows(ownerRow)("to912")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tot3 = tos3 - tax3
        Else
            tot3 = tos3 + tax3
        End If
        bname4 = valconvert(tot3)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax3)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tos3)
        bname2 = bname2.PadLeft(13)
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("12.5 %                                  " & bname & bname1 & bname2)
        ' The other-rate tax is the sum of two stored columns. _assessIndex and _charIndex hold
        ' them, replacing the values left by the earlier sections.
        _assessIndex = _ownerDataSet.Tables(0).Rows(ownerRow)("txother78")
        _charIndex = _ownerDataSet.Tables(0).Rows(ownerRow)("txother9")
        tax4 = _assessIndex + _charIndex
        tox1 = _ownerDataSet.Tables(0).Rows(ownerRow)("toother7") + _ownerDataSet.Tables(0).Rows(ownerRow)("toother8") + _ownerDataSet.Tables(0).Rows(ownerRow)("toother9")
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 1 Then
            tot4 = tox1 - tax4
        Else
            tot4 = tox1 + tax4
        End If
        bname4 = valconvert(tot4)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tax4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tox1)
        bname2 = bname2.PadLeft(13)
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("Other %                                 " & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        ' The total row adds the four rate rows column by column and applies the same column swap.
        bname4 = valconvert(tot1 + tot2 + tot3 + tot4)
        bname4 = BoldOn & bname4.PadLeft(13) & BoldOff
        bname1 = valconvert(tax1 + tax2 + tax3 + tax4)
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = valconvert(tos1 + tos2 + tos3 + tox1)
        bname2 = BoldOn & bname2.PadLeft(13) & BoldOff
        If _ownerDataSet.Tables(0).Rows(ownerRow)("optn") = 0 Then
            bname = bname2
            bname2 = bname4
        Else
            bname = bname4
        End If
        addline("Total                                   " & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        addline("-".PadRight(78, "-"c))
        addline(" ")
        'Form 201 - Tax Payable Calculation 
        bname1 = _accountDataSet.Tables(0).Rows(accountRow)("val1")
        bname1 = BoldOn & (bname1.PadLeft(13)) & BoldOff
        ' _dataSet6 is read at row6 and _dataSet7 at row7, the indexes found through
        ' _bindingSource6 and _bindingSource7. row7 is only searched for the monthly period.
        bname = _dataSet6.Tables(0).Rows(row6)("val24")
        bname = BoldOn & padright(bname, 13) & BoldOff
        addline("TOTAL TAX PAYABLE      : " & bname1 & Space(4) & "AMOUNT PAID      : " & bname)
        bname = _bankDataSet.Tables(0).Rows(bankRow)("c1")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        ' The payment date and invoice numbers use padright, so they sit left-aligned after their
        ' labels.
        bname1 = _dataSet6.Tables(0).Rows(row6)("dateofpay")
        bname1 = BoldOn & padright(bname1, 13) & BoldOff
        addline("TAX CREDIT B/F         : " & bname & Space(4) & "DATE OF PAYMENT  : " & bname1)
        bname = _bankDataSet.Tables(0).Rows(bankRow)("c2")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(row7)("taxfno")
        bname1 = BoldOn & padright(bname1, 10) & BoldOff
        addline("TAX CREDIT             : " & bname & Space(4) & "Tax Invoice No.    From : " & bname1)
        bname = _bankDataSet.Tables(0).Rows(bankRow)("c3")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname2 = _dataSet7.Tables(0).Rows(row7)("taxtno")
        bname2 = BoldOn & padright(bname2, 10) & BoldOff
        addline(BoldOn & "TOTAL CREDIT           : " & BoldOff & bname & Space(4) & "                     To : " & bname2)
        bname = _accountDataSet.Tables(0).Rows(accountRow)("val4")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(row7)("retfno")
        bname1 = BoldOn & padright(bname1, 10) & BoldOff
        addline("NET TAX PAYABLE        : " & bname & Space(4) & "Retail Invoice No. From : " & bname1)
        bname1 = _accountDataSet.Tables(0).Rows(accountRow)("val5")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _dataSet7.Tables(0).Rows(row7)("rettno")
        bname2 = BoldOn & padright(bname2, 10) & BoldOff
        addline("EXCESS OF TAX CREDIT   : " & bname1 & Space(4) & "                     To : " & bname2)
        bname1 = _accountDataSet.Tables(0).Rows(accountRow)("val6")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        addline("TAX CREDIT AGAINST CST : " & bname1)
        bname1 = _accountDataSet.Tables(0).Rows(accountRow)("val7")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        ' The return file date is printed as blanks to be filled in by hand.
        addline("TAX CREDIT C/F         : " & bname1 & Space(4) & "Return File Date  : __/__/____")
        'Ends here

    End Sub
End Class
