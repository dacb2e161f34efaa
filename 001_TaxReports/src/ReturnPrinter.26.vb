' Builds the printed Form 201 return summary for one dealer by resetting the page counters, adding
' the header and appending formatted lines through addline. It first finds the row for the chosen
' monthly or quarterly period in each binding source by matching the fromdat column. Those row
' positions are then used to pull the dealer details, sales and purchase turnover, rate-wise tax,
' and the closing tax account with payment and invoice numbers. Purchase tax is calculated here
' from the optn flag, which decides whether stored amounts already include tax; when no other rate
' is stored, ReportBinding10 rows supply the rates. Because of On Error Resume Next, any statement
' that fails is skipped and the next one runs, so a field that cannot be read leaves its string
' variable holding its previous content.
Partial Public Class ReturnPrinter
    Sub BuildReturnSummary()
        ' Any runtime error, such as a row index out of range or a value that cannot be converted,
        ' skips only the failing statement, and printing carries on with the lines that follow.
        On Error Resume Next
        ' These counters are shared with the print helpers and are zeroed on every call, before
        ' Initialize and the header calls run.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        Call opncon201()

        ' The header lines are added before the title, so the title comes after them in the
        ' output.
        Call addtoplines(PSTop, str, lines, pstopm)


        'Text Line
        addline(Space(15) & DoubleWidthOn & BoldOn & UnderlineOn & "RETURN SUMMARY - FORM 201" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        ' In VB.NET every name in this list is an Integer starting at 0. If neither period option
        ' is set, or a source is empty, the lookups below read row 0.
        Dim assessRow, natureRow, ownerRow, bankRow, accountsRow, paymentRow, invoiceRow As Integer
        ' Monthly period: BindingSource.Find returns the index of the first row whose fromdat
        ' equals the value from monthly(PrintfC1t), or -1 when nothing matches.
        If PrintfRd1c = True Then
            If _assessBinding.Count > 0 Then
                _assessBinding.MoveFirst()
                assessRow = _assessBinding.Find("fromdat", monthly(PrintfC1t))
            End If

            If _natureBindingSource.Count > 0 Then
                _natureBindingSource.MoveFirst()
                natureRow = _natureBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If _ownerSource.Count > 0 Then
                _ownerSource.MoveFirst()
                ownerRow = _ownerSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If BankBindingSource.Count > 0 Then
                BankBindingSource.MoveFirst()
                bankRow = BankBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If AccountsBindingSource.Count > 0 Then
                AccountsBindingSource.MoveFirst()
                accountsRow = AccountsBindingSource.Find("fromdat", monthly(PrintfC1t))
            End If
            If ReportBinding6.Count > 0 Then
                ReportBinding6.MoveFirst()
                paymentRow = ReportBinding6.Find("fromdat", monthly(PrintfC1t))
            End If
            If ReportBinding7.Count > 0 Then
                ReportBinding7.MoveFirst()
                invoiceRow = ReportBinding7.Find("fromdat", monthly(PrintfC1t))
            End If

        End If
        ' Quarterly period, keyed on quater(PrintfC2t). This branch runs after the monthly one, so
        ' if both flags are set its results replace the monthly rows for the six sources it
        ' searches. ReportBinding7 is not searched here, so invoiceRow keeps its monthly result or
        ' 0.
        If PrintfRd2c = True Then
            If _assessBinding.Count > 0 Then
                _assessBinding.MoveFirst()
                assessRow = _assessBinding.Find("fromdat", quater(PrintfC2t))
            End If
            If _natureBindingSource.Count > 0 Then
                _natureBindingSource.MoveFirst()
                natureRow = _natureBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If _ownerSource.Count > 0 Then
                _ownerSource.MoveFirst()
                ownerRow = _ownerSource.Find("fromdat", quater(PrintfC2t))
            End If
            If BankBindingSource.Count > 0 Then
                BankBindingSource.MoveFirst()
                bankRow = BankBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If AccountsBindingSource.Count > 0 Then
                AccountsBindingSource.MoveFirst()
                accountsRow = AccountsBindingSource.Find("fromdat", quater(PrintfC2t))
            End If
            If ReportBinding6.Count > 0 Then
                ReportBinding6.MoveFirst()
                paymentRow = ReportBinding6.Find("fromdat", quater(PrintfC2t))
            End If
        End If

        ' The dealer name and TIN always come from the first row of _dataSet, whichever period is
        ' chosen.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & padright(bname, 50) & BoldOff
        addline("Dealer Name : " & bname)

        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & padright(bname, 15) & BoldOff
        addline("Tin No.     : " & bname)


        ' The stored type text becomes the label in front of the period, which prints as "<type> :
        ' From <fromdat> To <todat>", with the dates taken from the matched assess row.
        bname = _dataSet.Tables(0).Rows(0).Item("type")
        bname = BoldOn & padright(bname, 11) & BoldOff

        bname1 = _assessDataSet.Tables(0).Rows(assessRow).Item("fromdat")
        bname1 = BoldOn & padright(bname1, 10) & BoldOff

        bname2 = _assessDataSet.Tables(0).Rows(assessRow).Item("todat")
        bname2 = BoldOn & padright(bname2, 10) & BoldOff

        addline(bname & " : From " & bname1 & " To " & bname2)
        addline(" ")

        'Sales Turnover
        bname4 = BoldOn & "SALES TURNOVER              " & BoldOff
        ' Each amount is right-aligned to 11 characters after a 28-character indent and a
        ' 39-character label, so the values line up in one column. bname4 holds the section
        ' heading only for the first line.
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("s1")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(bname4 & "A. TOTAL TURNOVER                    : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("s11")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "B. ADJUSTMENT                        : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("s10")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "C. NET TURNOVER                (A+B) : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("s9")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "D. DEDUCTION                         : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("s12")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "E. NET TAXABLE TURNOVER-VAT    (C-D) : " & bname)
        ' The CST turnover uses the same tot6 and tot7 values that make up the last column of the
        ' CST Total row further down.
        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot6") + _assessesDataSet.Tables(0).Rows(natureRow).Item("tot7")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "F. CST TURNOVER                      : " & bname)

        'Ratewise Information
        addline("-".PadRight(78, "-"c))
        ' The column layout is a 40-character label, then turnover at 13, tax at 12 and total at
        ' 13 characters: 40+13+12+13 = 78, the width of the dash rules.
        addline("Ratewise Details                             Turnover Tax Payable        Total")
        addline("-".PadRight(78, "-"c))
        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to1")
        bname = bname.PadLeft(13)
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx1")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot1")
        bname2 = bname2.PadLeft(13)
        addline("1 %                                     " & bname & bname1 & bname2)

        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to2")
        bname = bname.PadLeft(13)
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx2")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot2")
        bname2 = bname2.PadLeft(13)
        addline("4 %                                     " & bname & bname1 & bname2)

        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to3")
        bname = bname.PadLeft(13)
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx3")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot3")
        bname2 = bname2.PadLeft(13)
        addline("12.5 %                                  " & bname & bname1 & bname2)


        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to4")
        bname = bname.PadLeft(13)
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx4")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot4")
        bname2 = bname2.PadLeft(13)
        ' Underlining the last rate row sets it off from the Sales Total line printed below it.
        addline("Other %                                 " & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)

        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to5")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx5")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot5")
        bname2 = BoldOn & bname2.PadLeft(13) & BoldOff
        addline(BoldOn & "Sales Total                             " & BoldOff & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)


        ' Rows 6 and 7 are the two CST lines. Their to, tx and tot values are added pairwise to
        ' form the CST Total row.
        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to6")
        bname = bname.PadLeft(13)
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx6")
        bname1 = bname1.PadLeft(12)
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot6")
        bname2 = bname2.PadLeft(13)
        addline("C.S.T. - Against Form C/D               " & bname & bname1 & bname2)

        ' bname3 to bname5 hold the second CST row so that bname to bname2 stay free for the
        ' totals. This overwrites the sales heading left in bname4, which is no longer needed.
        bname3 = _assessesDataSet.Tables(0).Rows(natureRow).Item("to7")
        bname3 = bname3.PadLeft(13)
        bname4 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx7")
        bname4 = bname4.PadLeft(12)
        bname5 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot7")
        bname5 = bname5.PadLeft(13)
        addline("C.S.T. - Other                          " & UnderlineOn & bname3 & bname4 & bname5 & UnderlineOff)
        bname = _assessesDataSet.Tables(0).Rows(natureRow).Item("to6") + _assessesDataSet.Tables(0).Rows(natureRow).Item("to7")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tx6") + _assessesDataSet.Tables(0).Rows(natureRow).Item("tx7")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(natureRow).Item("tot6") + _assessesDataSet.Tables(0).Rows(natureRow).Item("tot7")
        bname2 = BoldOn & bname2.PadLeft(13) & BoldOff

        addline(BoldOn & "CST Total                               " & BoldOff & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        addline("-".PadRight(78, "-"c))
        addline(" ")

        'Purchase Turnover
        bname4 = BoldOn & "PURCHASE TURNOVER           " & BoldOff
        ' The purchase block uses the same five-line layout as sales, reading the p-prefixed
        ' fields from the same assess row.
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("p1")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(bname4 & "A. TOTAL TURNOVER                    : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("p11")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "B. ADJUSTMENT                        : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("p10")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "C. NET TURNOVER                (A+B) : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("p9")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "D. DEDUCTION                         : " & bname)
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("p12")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(Space(28) & "E. NET TAXABLE TURNOVER-VAT    (C-D) : " & bname)


        addline("-".PadRight(78, "-"c))
        addline("                                             Turnover  Tax Credit        Total")
        addline("-".PadRight(78, "-"c))

        ' The r, s, t and u variables hold the 1%, 4%, 12.5% and other-rate amounts for each
        ' purchase line. tx1 to tx4 hold the tax at those rates, and tx21 to tx24 hold the other
        ' side of each amount.
        Dim r1, s1, t1, u1 As Double
        Dim r2, s2, t2, u2 As Double
        Dim r3, s3, t3, u3 As Double

        Dim tx1, tx2, tx3, tx4 As Double
        Dim tx21, tx22, tx23, tx24 As Double
        ' When optn is 1, the stored amount includes tax and the tax is taken out. For 101 at 1%:
        ' tx1 = 101 - 10100/101 = 1, tx21 = 100 (net) and r1 = 101 (gross), each passed through
        ' valconvert. If optn is neither 0 nor 1, no branch runs and the tx values keep whatever
        ' they held before.
        r1 = _ownerData.Tables(0).Rows(ownerRow).Item("to71")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx1 = valconvert(r1 - (100 * r1) / 101)
            tx21 = valconvert(r1 - tx1)
            r1 = valconvert(tx21 + tx1)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            ' When optn is 0, the stored amount excludes tax and the tax is added on. For 100 at
            ' 1%: tx1 = 1 and tx21 = 101, so here tx21 is the gross figure and r1 stays net.
            tx1 = valconvert(r1 * 1 / 100)
            tx21 = r1 + tx1
        End If
        s1 = _ownerData.Tables(0).Rows(ownerRow).Item("to74")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx2 = valconvert(s1 - (100 * s1) / 104)
            tx22 = valconvert(s1 - tx2)
            s1 = valconvert(tx22 + tx2)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx2 = valconvert(s1 * 4 / 100)
            tx22 = s1 + tx2
        End If
        t1 = _ownerData.Tables(0).Rows(ownerRow).Item("to712")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx3 = valconvert(t1 - (100 * t1) / 112.5)
            tx23 = valconvert(t1 - tx3)
            t1 = valconvert(tx23 + tx3)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx3 = valconvert(t1 * 12.5 / 100)
            tx23 = t1 + tx3
        End If
        ' The other rate uses the stored othrate when it is non-zero. In the tax-inclusive case
        ' CharIndex = 100 + othrate is the divisor; for othrate 5 and u1 = 105 this gives tx4 =
        ' 105 - 10500/105 = 5.
        u1 = _ownerData.Tables(0).Rows(ownerRow).Item("toother7")
        If _ownerData.Tables(0).Rows(ownerRow).Item("othrate") <> 0 Then
            CharIndex = 100 + Val(_ownerData.Tables(0).Rows(ownerRow).Item("othrate"))

            If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
                tx4 = valconvert(u1 - (100 * u1) / CharIndex)
                tx24 = valconvert(u1 - tx4)
                u1 = valconvert(tx24 + tx4)
            ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                tx4 = valconvert(u1 * Val(_ownerData.Tables(0).Rows(ownerRow).Item("othrate")) / 100)
                tx24 = u1 + tx4
            End If
        Else
            ' With no stored other rate, the tax is built up from every ReportBinding10 row with
            ' percid 2 and enttype 4. Each such row applies its own rate to the full toother7
            ' amount and adds its tax into tx4. tx24 ends up holding the value from the last
            ' matching row.
            tx4 = 0
            Dim txpurchrate8 As Integer = 0
            If ReportBinding10.Count > 0 Then
                ReportBinding10.MoveFirst()
                ' _rowIndex only bounds the loop. Rows are read at ReportBinding10.Position, which
                ' MoveFirst and MoveNext advance, so both calls are needed to visit each row in
                ' turn.
                For _rowIndex = 0 To ReportBinding10.Count - 1
                    If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("percid") = 2 Then
                        If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("enttype") = 4 Then
                            ColumnIndex = Val(ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val"))
                            CharIndex = Val(ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate"))
                            If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
                                txpurchrate8 = valconvert(u1 - (100 * u1) / (100 + CharIndex))
                                tx24 = valconvert(u1 - txpurchrate8)
                                u1 = valconvert(tx24 + txpurchrate8)
                            ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                                txpurchrate8 = valconvert(u1 * CharIndex / 100)
                                tx24 = u1 + txpurchrate8
                            End If
                            tx4 = valconvert(tx4 + txpurchrate8)
                        End If
                    End If
                    ReportBinding10.MoveNext()
                Next
            End If
        End If
        ' bname4 sums the stored amounts, bname1 the tax and bname2 the tx2x figures. Which of
        ' bname4 and bname2 is net and which is gross depends on optn.
        bname4 = valconvert(r1 + s1 + t1 + u1)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx1 + tx2 + tx3 + tx4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tx21 + tx22 + tx23 + tx24)
        bname2 = bname2.PadLeft(13)
        ' This swap makes the printed order turnover, tax, total always mean net, tax, gross. With
        ' optn 0, bname4 (net) moves into bname2 and the gross tx2x sum moves into bname. With
        ' optn 1, bname2 is already net and bname4 is gross.
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If


        addline("Purchase of capital goods               " & bname2 & bname1 & bname)

        ' The RD purchases line repeats the capital-goods calculation using the to8x and toother8
        ' fields, overwriting the shared tx variables.
        r2 = _ownerData.Tables(0).Rows(ownerRow).Item("to81")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx1 = valconvert(r2 - (100 * r2) / 101)
            tx21 = valconvert(r2 - tx1)
            r2 = valconvert(tx21 + tx1)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx1 = valconvert(r2 * 1 / 100)
            tx21 = r2 + tx1
        End If
        s2 = _ownerData.Tables(0).Rows(ownerRow).Item("to84")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx2 = valconvert(s2 - (100 * s2) / 104)
            tx22 = valconvert(s2 - tx2)
            s2 = valconvert(tx22 + tx2)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx2 = valconvert(s2 * 4 / 100)
            tx22 = s2 + tx2
        End If
        t2 = _ownerData.Tables(0).Rows(ownerRow).Item("to812")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx3 = valconvert(t2 - (100 * t2) / 112.5)
            tx23 = valconvert(t2 - tx3)
            t2 = valconvert(tx23 + tx3)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx3 = valconvert(t2 * 12.5 / 100)
            tx23 = t2 + tx3
        End If
        u2 = _ownerData.Tables(0).Rows(ownerRow).Item("toother8")

        ' In the tax-inclusive case this divides by CharIndex without setting it again, so it
        ' relies on CharIndex still holding 100 + othrate from the capital-goods block. Any code
        ' added between the two blocks that changes CharIndex would alter this result.
        If _ownerData.Tables(0).Rows(ownerRow).Item("othrate") <> 0 Then
            If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
                tx4 = valconvert(u2 - (100 * u2) / CharIndex)
                tx24 = valconvert(u2 - tx4)
                u2 = valconvert(tx24 + tx4)
            ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                tx4 = valconvert(u2 * Val(_ownerData.Tables(0).Rows(ownerRow).Item("othrate")) / 100)
                tx24 = u2 + tx4
            End If

        Else
            tx4 = 0
            Dim txpurchrate8 As Integer = 0
            If ReportBinding10.Count > 0 Then
                ReportBinding10.MoveFirst()
                For _rowIndex = 0 To ReportBinding10.Count - 1
                    If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("percid") = 2 Then
                        If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("enttype") = 4 Then
                            ' This loop filters on the same percid 2 and enttype 4 as the
                            ' capital-goods loop, but reads val2 into ColumnIndex; only the rate
                            ' feeds the tax calculation.
                            ColumnIndex = Val(ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2"))
                            CharIndex = Val(ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate"))
                            If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
                                txpurchrate8 = valconvert(u2 - (100 * u2) / (100 + CharIndex))
                                tx24 = valconvert(u2 - txpurchrate8)
                                u2 = valconvert(tx24 + txpurchrate8)
                            ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                                txpurchrate8 = valconvert(u2 * CharIndex / 100)
                                tx24 = u2 + txpurchrate8
                            End If
                            tx4 = valconvert(tx4 + txpurchrate8)
                        End If
                    End If
                    ReportBinding10.MoveNext()
                Next
            End If
        End If
        bname4 = valconvert(r2 + s2 + t2 + u2)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx1 + tx2 + tx3 + tx4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tx21 + tx22 + tx23 + tx24)
        bname2 = bname2.PadLeft(13)

        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If


        addline("Purchases of taxable goods for RD       " & bname2 & bname1 & bname)


        ' The URD purchases line uses the to9x and toother9 fields.
        r3 = _ownerData.Tables(0).Rows(ownerRow).Item("to91")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx1 = valconvert(r3 - (100 * r3) / 101)
            tx21 = valconvert(r3 - tx1)
            r3 = valconvert(tx21 + tx1)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx1 = valconvert(r3 * 1 / 100)
            tx21 = r3 + tx1
        End If

        s3 = _ownerData.Tables(0).Rows(ownerRow).Item("to94")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx2 = valconvert(s3 - (100 * s3) / 104)
            tx22 = valconvert(s3 - tx2)
            s3 = valconvert(tx22 + tx2)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx2 = valconvert(s3 * 4 / 100)
            tx22 = s3 + tx2
        End If
        t3 = _ownerData.Tables(0).Rows(ownerRow).Item("to912")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx3 = valconvert(t3 - (100 * t3) / 112.5)
            tx23 = valconvert(t3 - tx3)
            t3 = valconvert(tx23 + tx3)
        ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            tx3 = valconvert(t3 * 12.5 / 100)
            tx23 = t3 + tx3
        End If
        u3 = _ownerData.Tables(0).Rows(ownerRow).Item("toother9")

        ' tx4 is cleared before the branch, so the accumulation in the fallback loop starts from
        ' zero.
        tx4 = 0
        If _ownerData.Tables(0).Rows(ownerRow).Item("othrate") <> 0 Then
            CharIndex = 100 + Val(_ownerData.Tables(0).Rows(ownerRow).Item("othrate"))

            If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
                tx4 = valconvert(u3 - (100 * u3) / CharIndex)
                tx24 = valconvert(u3 - tx4)
                u3 = valconvert(tx24 + tx4)
            ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                tx4 = valconvert(u3 * Val(_ownerData.Tables(0).Rows(ownerRow).Item("othrate")) / 100)
                tx24 = u3 + tx4
            End If
        Else
            Dim txpurchrate9 As Integer = 0
            If ReportBinding10.Count > 0 Then
                ReportBinding10.MoveFirst()
                For _rowIndex = 0 To ReportBinding10.Count - 1
                    ' The URD fallback picks rate rows with percid 3 instead of 2.
                    If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("percid") = 3 Then
                        If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("enttype") = 4 Then
                            ColumnIndex = Val(ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val"))
                            CharIndex = Val(ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate"))
                            If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
                                txpurchrate9 = valconvert(u3 - (100 * u3) / (100 + CharIndex))
                                tx24 = valconvert(u3 - txpurchrate9)
                                u3 = valconvert(tx24 + txpurchrate9)
                            ElseIf _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                                txpurchrate9 = valconvert(u3 * CharIndex / 100)
                                tx24 = u3 + txpurchrate9
                            End If
                            tx4 = valconvert(tx4 + txpurchrate9)
                        End If
                    End If
                    ReportBinding10.MoveNext()
                Next
            End If
        End If
        bname4 = valconvert(r3 + s3 + t3 + u3)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx1 + tx2 + tx3 + tx4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(tx21 + tx22 + tx23 + tx24)
        bname2 = bname2.PadLeft(13)

        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If

        addline("Purchases of taxable goods for URD      " & bname2 & bname1 & UnderlineOn & bname & UnderlineOff)


        ' The Total line prints the stored totgood value at column 66 (5 characters of text plus
        ' 60 spaces), right-aligned to 13 so it ends at column 78. It is not calculated from the
        ' three lines above.
        bname = _ownerData.Tables(0).Rows(ownerRow).Item("totgood")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        addline(BoldOn & "Total" & BoldOff & Space(60) & bname)

        addline("-".PadRight(78, "-"c))
        addline("Ratewise Details                             Turnover         Tax        Total")
        addline("-".PadRight(78, "-"c))

        ' The second purchase table uses the stored tax fields instead of recalculating: tax for
        ' each rate is tx78x plus tx9x, and turnover is the sum over sections 7, 8 and 9. With
        ' optn 1 the net is turnover minus tax; otherwise the gross is turnover plus tax.
        tx1 = _ownerData.Tables(0).Rows(ownerRow).Item("tx781") + _ownerData.Tables(0).Rows(ownerRow).Item("tx91")
        r1 = _ownerData.Tables(0).Rows(ownerRow).Item("to71") + _ownerData.Tables(0).Rows(ownerRow).Item("to81") + _ownerData.Tables(0).Rows(ownerRow).Item("to91")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx21 = r1 - tx1
        Else : tx21 = r1 + tx1
        End If


        bname4 = valconvert(tx21)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx1)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(r1)
        bname2 = bname2.PadLeft(13)
        ' This table prints bname, bname1, bname2, the reverse of the lines above, so the swap is
        ' arranged to still give net, tax, gross. With optn 0, r1 (net) goes first; with optn 1,
        ' tx21 (net) goes first and r1 (gross) last.
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If


        addline("1 %                                     " & bname & bname1 & bname2)
        tx2 = _ownerData.Tables(0).Rows(ownerRow).Item("tx784") + _ownerData.Tables(0).Rows(ownerRow).Item("tx94")
        s1 = _ownerData.Tables(0).Rows(ownerRow).Item("to74") + _ownerData.Tables(0).Rows(ownerRow).Item("to84") + _ownerData.Tables(0).Rows(ownerRow).Item("to94")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx22 = s1 - tx2
        Else : tx22 = s1 + tx2
        End If


        bname4 = valconvert(tx22)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx2)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(s1)
        bname2 = bname2.PadLeft(13)

        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If

        addline("4 %                                     " & bname & bname1 & bname2)
        tx3 = _ownerData.Tables(0).Rows(ownerRow).Item("tx7812") + _ownerData.Tables(0).Rows(ownerRow).Item("tx912")
        t1 = _ownerData.Tables(0).Rows(ownerRow).Item("to712") + _ownerData.Tables(0).Rows(ownerRow).Item("to812") + _ownerData.Tables(0).Rows(ownerRow).Item("to912")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx23 = t1 - tx3
        Else : tx23 = t1 + tx3
        End If


        bname4 = valconvert(tx23)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx3)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(t1)
        bname2 = bname2.PadLeft(13)

        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If

        addline("12.5 %                                  " & bname & bname1 & bname2)
        ' ColumnIndex and CharIndex are reused here as temporaries for the two stored other-rate
        ' tax values, which are added to give tx4.
        ColumnIndex = _ownerData.Tables(0).Rows(ownerRow).Item("txother78")
        CharIndex = _ownerData.Tables(0).Rows(ownerRow).Item("txother9")
        tx4 = ColumnIndex + CharIndex

        u1 = _ownerData.Tables(0).Rows(ownerRow).Item("toother7") + _ownerData.Tables(0).Rows(ownerRow).Item("toother8") + _ownerData.Tables(0).Rows(ownerRow).Item("toother9")
        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 1 Then
            tx24 = u1 - tx4
        Else : tx24 = u1 + tx4
        End If

        bname4 = valconvert(tx24)
        bname4 = bname4.PadLeft(13)
        bname1 = valconvert(tx4)
        bname1 = bname1.PadLeft(12)
        bname2 = valconvert(u1)
        bname2 = bname2.PadLeft(13)

        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If

        addline("Other %                                 " & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)

        ' The totals add up the four rate rows already worked out above, and the same optn swap
        ' keeps the column meaning the same.
        bname4 = valconvert(tx21 + tx22 + tx23 + tx24)
        bname4 = BoldOn & bname4.PadLeft(13) & BoldOff
        bname1 = valconvert(tx1 + tx2 + tx3 + tx4)
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = valconvert(r1 + s1 + t1 + u1)
        bname2 = BoldOn & bname2.PadLeft(13) & BoldOff

        If _ownerData.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
            bname = bname2 : bname2 = bname4
        Else : bname = bname4
        End If

        addline("Total                                   " & UnderlineOn & bname & bname1 & bname2 & UnderlineOff)
        addline("-".PadRight(78, "-"c))
        addline(" ")

        ' The footer pairs two columns on each line: a 25-character label with a 13-character
        ' amount, then 4 spaces and a second label with its value. The amounts come from the
        ' accounts, payment, bank and invoice rows found at the start.
        bname1 = AccountsDataSet.Tables(0).Rows(accountsRow).Item("val1")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff

        bname = ReportDataSet6.Tables(0).Rows(paymentRow).Item("val24")
        bname = BoldOn & padright(bname, 13) & BoldOff

        addline("TOTAL TAX PAYABLE      : " & bname1 & Space(4) & "AMOUNT PAID      : " & bname)

        ' The tax credit brought forward, the credit and the total credit come from the bank row's
        ' c1, c2 and c3 fields.
        bname = BankDataSet.Tables(0).Rows(bankRow).Item("c1")
        bname = BoldOn & bname.PadLeft(13) & BoldOff

        bname1 = ReportDataSet6.Tables(0).Rows(paymentRow).Item("dateofpay")
        bname1 = BoldOn & padright(bname1, 13) & BoldOff

        addline("TAX CREDIT B/F         : " & bname & Space(4) & "DATE OF PAYMENT  : " & bname1)

        bname = BankDataSet.Tables(0).Rows(bankRow).Item("c2")
        bname = BoldOn & bname.PadLeft(13) & BoldOff

        ' The tax invoice and retail invoice number ranges come from the invoice row and fill the
        ' right-hand column of four footer lines.
        bname1 = ReportDataSet7.Tables(0).Rows(invoiceRow).Item("taxfno")
        bname1 = BoldOn & padright(bname1, 10) & BoldOff

        addline("TAX CREDIT             : " & bname & Space(4) & "Tax Invoice No.    From : " & bname1)

        bname = BankDataSet.Tables(0).Rows(bankRow).Item("c3")
        bname = BoldOn & bname.PadLeft(13) & BoldOff

        bname2 = ReportDataSet7.Tables(0).Rows(invoiceRow).Item("taxtno")
        bname2 = BoldOn & padright(bname2, 10) & BoldOff


        addline(BoldOn & "TOTAL CREDIT           : " & BoldOff & bname & Space(4) & "                     To : " & bname2)

        bname = AccountsDataSet.Tables(0).Rows(accountsRow).Item("val4")
        bname = BoldOn & bname.PadLeft(13) & BoldOff

        bname1 = ReportDataSet7.Tables(0).Rows(invoiceRow).Item("retfno")
        bname1 = BoldOn & padright(bname1, 10) & BoldOff

        addline("NET TAX PAYABLE        : " & bname & Space(4) & "Retail Invoice No. From : " & bname1)

        bname1 = AccountsDataSet.Tables(0).Rows(accountsRow).Item("val5")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff

        bname2 = ReportDataSet7.Tables(0).Rows(invoiceRow).Item("rettno")
        bname2 = BoldOn & padright(bname2, 10) & BoldOff

        addline("EXCESS OF TAX CREDIT   : " & bname1 & Space(4) & "                     To : " & bname2)

        bname1 = AccountsDataSet.Tables(0).Rows(accountsRow).Item("val6")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff

        addline("TAX CREDIT AGAINST CST : " & bname1)

        bname1 = AccountsDataSet.Tables(0).Rows(accountsRow).Item("val7")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff

        ' The return file date is printed as a blank template to be filled in by hand, not taken
        ' from data.
        addline("TAX CREDIT C/F         : " & bname1 & Space(4) & "Return File Date  : __/__/____")

    End Sub

End Class
