Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Takes no arguments and returns nothing. Everything it prints comes from class fields and
    ''' from datasets already loaded, so ReportDataSet6, _dataSet, BankDataSet and their binding
    ''' sources must be filled before the call.
    ''' </summary>
    Sub AuditA()
        ' When a statement raises a runtime error, only that statement is skipped and execution
        ' continues with the next one, so a missing row or column does not stop the report. A
        ' variable whose assignment fails keeps the value it held before.
        On Error Resume Next
        ' This header text is passed to every putpagebreak call below. It is trimmed once here and
        ' again at each call.
        Dim pageHeader As String = GetHeaderVal(12, _connection)
        Dim rowPos As Integer
        ' Each variable is an array whose elements are String arrays, one per matching dataset
        ' row. The variables stay Nothing until their first ReDim Preserve, so a prefix with no
        ' matching rows leaves its array Nothing.
        Dim genRows(), part1Rows(), part2Rows(), salesRows(), part3Rows() As System.Array
        ' Each counter holds the next free index in its array, so after the loop it equals the
        ' number of slots in that array.
        Dim genCount, part1Count, part2Count, salesCount, part3Count As Integer
        Dim paystr As String
        Dim Txt As String
        Dim ObjName As String

        pageHeader = pageHeader.Trim
        ' Starting at 2 puts the first P1 row at index 2 of part1Rows and leaves indexes 0 and 1
        ' as Nothing. The other counters start at 0.
        part1Count = 2

        ' Collect the report rows by their flag prefix
        For _rowIndex = 0 To ReportBinding6.Count - 1
            ' The loop steps through positions of ReportBinding6 but reads rows of
            ' ReportDataSet6's first table, so both must list rows in the same order. The prefixes
            ' GEN, P1, P2, S2 and P3 never overlap, so each row lands in at most one array, and
            ' rows keep their table order within each array.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 3) = "GEN" Then
                ' ReDim Preserve grows the array by one slot for each matching row and keeps
                ' earlier entries. For example, after three GEN rows genRows has indexes 0 to 2
                ' and genCount is 3.
                ReDim Preserve genRows(genCount)
                ' Because the Dim with bounds sits inside the If, a new five-slot String array is
                ' made for each GEN row. It holds three amounts, the text and the date column, all
                ' stored as text through ToString.
                Dim genItem(4) As String
                genRows(genCount) = genItem
                genRows(genCount)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                genRows(genCount)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                genRows(genCount)(2) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                genRows(genCount)(3) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                genRows(genCount)(4) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Dt1").ToString
                genCount = genCount + 1
            End If
            ' P1 matches any flag that starts with those two characters, so rows later read by
            ' exact flag, such as P14C, P15 and P110, also fall into part1Rows.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "P1" Then
                ' Rows whose Txt1 is exactly AUTO are left out, and this filter applies only to
                ' the P1 prefix.
                If ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1") <> "AUTO" Then
                    ReDim Preserve part1Rows(part1Count)
                    Dim part1Item(3) As String
                    part1Rows(part1Count) = part1Item
                    part1Rows(part1Count)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                    part1Rows(part1Count)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                    part1Rows(part1Count)(2) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                    part1Rows(part1Count)(3) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                    part1Count = part1Count + 1
                End If
            End If
            ' P2 rows keep only Amt1 and Amt2. Part II prints these as its two value columns,
            ' reading them back by position.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "P2" Then
                ReDim Preserve part2Rows(part2Count)
                Dim part2Item(2) As String
                part2Rows(part2Count) = part2Item
                part2Rows(part2Count)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                part2Rows(part2Count)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                part2Count = part2Count + 1
            End If
            ' S2 rows feed the sales block of Part II, which reads them back at indexes 2 through
            ' 8.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "S2" Then
                ReDim Preserve salesRows(salesCount)
                Dim salesItem(2) As String
                salesRows(salesCount) = salesItem
                salesRows(salesCount)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                salesRows(salesCount)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                salesCount = salesCount + 1
            End If
            ' P3 rows keep three amounts plus Txt1. Part III prints column 3 as the turnover
            ' beside each rate line.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "P3" Then
                ReDim Preserve part3Rows(part3Count)
                Dim part3Item(3) As String
                part3Rows(part3Count) = part3Item
                part3Rows(part3Count)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                part3Rows(part3Count)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                part3Rows(part3Count)(2) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                part3Rows(part3Count)(3) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                part3Count = part3Count + 1
            End If
        Next

        ' Every collected array is passed to ConvIntoNA with a number before any printing. The
        ' values printed below are therefore whatever ConvIntoNA leaves in these arrays.
        ConvIntoNA(genRows, 4)
        ConvIntoNA(part1Rows, 3)
        ConvIntoNA(part2Rows, 2)
        ConvIntoNA(salesRows, 2)
        ConvIntoNA(part3Rows, 2)

        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then
            ObjName = "STATEMENT OF PARTICULARS - A"
            Txt = "(For Traders engaged in local sales & purchases only)"

            ' Space(25) and padcentre(Txt, 78) centre the title lines on the 78-column width that
            ' every dash rule in this report uses.
            addline(Space(25) & BoldOn & ObjName & BoldOff)
            addline(BoldOn & padcentre(Txt, 78) & BoldOff)
            ' The variables bname, bname1 and the rest are not declared in this method; they are
            ' class-level scratch holders reused for every printed value. Dealer fields always
            ' come from the first row of _dataSet's first table.
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            ' The TIN is padded to 15 before the bold codes are added, so only printable
            ' characters count toward its width. The same order of padding first, then codes, is
            ' used throughout.
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(36) & BoldOn & "PART I" & BoldOff & "               TIN : " & bname)

            addline(BoldOn & padcentre("GENERAL INFORMATION", 78) & BoldOff)
            ' Arithmetic + binds more tightly than &, so Val(FinancialYear) + 1 is worked out
            ' before joining. A year value Y therefore prints as Y-(Y+1), padded to 12 and then
            ' underlined.
            bname = FinancialYear & "-" & Val(FinancialYear) + 1
            bname = bname.PadRight(12)
            bname = UnderlineOn & bname & UnderlineOff
            ' The audit period is built as plain text, from 01/04 of the financial year to 31/03
            ' of the next year. No date value is involved.
            bname1 = "01/04/" & FinancialYear
            bname1 = bname1.PadRight(10)
            bname1 = UnderlineOn & bname1 & UnderlineOff
            bname2 = "31/03/" & Val(FinancialYear) + 1
            bname2 = bname2.PadRight(10)
            bname2 = UnderlineOn & bname2 & UnderlineOff
            addline("Period under audit for the year " & bname & " (From " & bname1 & " to " & bname2 & ")")
            ' Each dash rule is a single dash padded on the right with dashes to width 78.
            addline("-".PadRight(78, "-"))
            '1 ("Name of the dealer")
            addline(" ")
            addline("1.  Name of the Dealer :")
            ' The dealer name is padded to 50, then wrapped in double-width and bold codes, and
            ' printed on its own line under the item 1 label.
            bname = _dataSet.Tables(0).Rows(0).Item("bname")
            bname = bname.PadRight(50)
            bname = DoubleWidthOn & BoldOn & bname & BoldOff & DoubleWidthOff
            addline("    " & bname)

            addline(" ")
            addline("2.  Address with phone, Fax, E-mail etc(of the principal place of business)")
            ' PrnAdtAddr writes the item 2 address lines between the item 2 heading and item 3.
            PrnAdtAddr()
            ' Item 3 shows NA only when ReportBinding9 has no rows. Otherwise a blank is printed
            ' and GetBranchState writes what follows the label.
            bname = IIf(ReportBinding9.Count > 0, " ", "NA")
            addline("3.  Name and Address of Branch(es)/Godown(s)/and manufacturing: " & BoldOn & bname & BoldOff)
            addline("    unit(s) (if any) within the State of Gujarat.")
            GetBranchState()

            '4 ("Other Identification No.s")
            addline("4.  Other Identification No.s")
            ' Each identification number becomes NA when empty, then is padded to 14 inside bold
            ' codes, so the values line up after the colons of items 4(a) to 4(c).
            bname = _dataSet.Tables(0).Rows(0).Item("panno")
            bname = IIf(bname = "", "NA", bname)

            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (a)Income Tax PAN No.                                     : " & bname)
            bname = _dataSet.Tables(0).Rows(0).Item("regno")
            bname = IIf(bname = "", "NA", bname)

            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (b)(i)Professional Tax No.Registration Certificate(if any): " & bname)

            bname = _dataSet.Tables(0).Rows(0).Item("enroll")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("      (ii)Professional Tax No.Enrolment Certificate           : " & bname)

            rowPos = ReportBinding6.Find("Flg1", "P14C")
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (c)Any other                                              : " & bname)

            rowPos = ReportBinding6.Find("Flg1", "P15")
            ' Amt1 of the P15 row works as a switch. A value of 0 prints the dealer status, 1
            ' prints the item 5 labels with no value, and any other value prints nothing for item
            ' 5. Items 7, 8 and 10 use the same switch on their own rows.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")
            If bname = 0 Then
                paystr = ""
                ' bname4 holds the dealer's status code, which CInt turns into the index used with
                ' status.
                bname4 = _dataSet.Tables(0).Rows(0).Item("status")

                bname = status(CInt(bname4))
                ' For status code 1 the text is split over the two label lines. Characters 1 to 4
                ' go on the first line, and everything from character 6 onward goes on the second,
                ' so character 5 is dropped. A 12-character text gives 4 characters and 7
                ' characters.
                If bname4 = 1 Then
                    paystr = Mid(bname, 6, bname.Length - 5)
                    bname = Mid(bname, 1, 4)
                End If

                bname = BoldOn & bname.PadRight(14) & BoldOff
                ' For any code other than 1, paystr stays empty, so the second label line ends
                ' with bold codes around 14 spaces.
                paystr = BoldOn & paystr.PadRight(14) & BoldOff

                addline("5.  Status of the dealer [such as  proprietary/partnership/   : " & bname)
                addline("    company/others- (if any specify)                            " & paystr)
            ElseIf bname = 1 Then
                addline("5.  Status of the dealer [such as  proprietary/partnership/   : ")
                addline("    company/others- (if any specify)                            ")
            End If

            rowPos = ReportBinding6.Find("Flg1", "P16")
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            ' A value that is NA or shorter than 15 characters fits after the label. Longer text
            ' prints below the label through WrdwrpTxt. The Else branch reads txt1 again, and here
            ' that equals bname, because only empty values were replaced.
            If bname = "NA" Or Len(bname) < 15 Then
                addline("6.  Change in the constitution during the year(if any)        : " & bname)
            Else
                addline("6.  Change in the constitution during the year(if any)        : ")
                bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1")
                WrdwrpTxt(bname, 4, 0, True)
            End If
            ' Starts a new page before item 7 once more than 58 lines are counted. countline is
            ' read but never set in this method.
            If countline > 58 Then
                putpagebreak(pageHeader.Trim)
            End If
            'Code for part 1, (7)
            rowPos = ReportBinding6.Find("Flg1", "P17")
            ' Amt1 of the P17 row switches item 7 in the same way as item 5.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")
            If bname = 0 Then
                ' NA appears only when ReportBinding8 has no rows. Otherwise the value is blank
                ' and PartInfoAdt prints the details below the label.
                bname = IIf(ReportBinding8.Count = 0, "NA", "")
                addline("7.  If not proprietary,indicate name and address of Partners, : " & BoldOn & bname & BoldOff)
                addline("    Directors and share of interest of partners.")
                PartInfoAdt()
            ElseIf bname = 1 Then
                addline("7.  If not proprietary,indicate name and address of Partners, : ")
                addline("    Directors and share of interest of partners.")

            End If

            rowPos = ReportBinding6.Find("Flg1", "P18")

            ' Amt1 of the P18 row switches item 8.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")

            If bname = 0 Then
                ' NatureBuss receives the item number text and writes item 8 itself. Switch value
                ' 1 instead prints the label with NA.
                NatureBuss("8.  ")

            ElseIf bname = 1 Then
                addline("8.  Nature of business (Please Specify)                       : NA")
            End If

            ' The limit of 52 is lower than the 58 used before item 7. It leaves room for the ten
            ' fixed label lines of item 9 plus its five wrapped texts.
            If countline > 52 Then
                putpagebreak(pageHeader.Trim)
            End If

            addline("9.  (a) List of books of accounts maintained Computerised/    : ")
            addline("        Manual ( in case books of accounts maintained in a      ")
            addline("        computer  system,  mention  the  books of accounts")
            addline("        generated by such computer system.")
            rowPos = ReportBinding6.Find("Flg1", "P19A")
            ' Each sub-item's text comes from its own flag, P19A to P19E. It is wrapped with 8 as
            ' the second argument, where items 6 and 14 pass 4.
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1"), 8, 0, True)

            addline("    (b) List of books of account examined                     : ")
            rowPos = ReportBinding6.Find("Flg1", "P19B")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1"), 8, 0, True)

            addline("    (c) Method of accounting followed                         : ")
            rowPos = ReportBinding6.Find("Flg1", "P19C")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1"), 8, 0, True)

            addline("    (d) Whether there has been any change  in the method  of  : ")
            addline("        accounting followed in the immediately preceding year,  ")
            addline("        if so details of deviation")
            rowPos = ReportBinding6.Find("Flg1", "P19D")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1"), 8, 0, True)

            addline("    (e) Method of valuation of stock.                         : ")
            rowPos = ReportBinding6.Find("Flg1", "P19E")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1"), 8, 0, True)

            '10 ("Particulars of all Bank Accounts")
            If countline + BankBindingSource.Count > 57 Then
                putpagebreak(pageHeader.Trim)
            End If
            rowPos = ReportBinding6.Find("Flg1", "P110")
            ' Amt1 of the P110 row switches item 10. With a value of 1, only the heading prints
            ' and the bank table is skipped.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")
            If bname = 0 Then
                addline("10. Particulars of all Bank Accounts :-")
                addline("    --------------------------------------------------------------------------")
                addline(BoldOn & "    Name of Bank                     Branch                   Account No.    " & BoldOff)
                addline("    --------------------------------------------------------------------------")
                ' The loop reads BankDataSet rows by BankBindingSource positions, which relies on
                ' both listing rows in the same order.
                For _rowIndex = 0 To BankBindingSource.Count - 1
                    bname = BankDataSet.Tables(0).Rows(_rowIndex).Item("bankname")
                    ' The widths 32+1, 24+1 and 16, plus the four-space indent, add up to 78
                    ' columns and match the dash rules. This padright is the lowercase helper, not
                    ' String.PadRight.
                    bname = padright(bname, 32) & Space(1)
                    bname1 = BankDataSet.Tables(0).Rows(_rowIndex).Item("branch")
                    bname1 = padright(bname1, 24) & Space(1)
                    bname2 = BankDataSet.Tables(0).Rows(_rowIndex).Item("Acctid")
                    bname2 = padright(bname2, 16)
                    addline("    " & BoldOn & bname & bname1 & bname2 & BoldOff)
                Next
                ' When there are no bank rows, one blank line keeps the table body from being
                ' empty.
                If BankBindingSource.Count = 0 Then
                    addline(" ")
                End If
                addline("    --------------------------------------------------------------------------")
            ElseIf bname = 1 Then
                addline("10. Particulars of all Bank Accounts                          : ")
            End If

            '11 ("Tax Invoice for sales issued.(Pl. attach separate list for different series)")
            rowPos = ReportBinding6.Find("Flg1", "P111")
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")
            ' Only a value whose text is exactly 0 becomes NA. Any other text prints as it stands,
            ' right-aligned to 11 characters.
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("11. Tax Invoice for sales issued.(Pl. attach           Total No. : " & bname)

            ' Amt2 of the same P111 row gives the total amount and is handled the same way as the
            ' count.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)

            '12 ("Retail Invoice for sales issued.(Pl. attach separate list for different series)")
            rowPos = ReportBinding6.Find("Flg1", "P112")
            ' Item 12 repeats the item 11 handling using the P112 row.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("12. Retail Invoice for sales issued.(Pl. attach        Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)

            '13 ("Total no.of invoices received for purchases.")
            rowPos = ReportBinding6.Find("Flg1", "P113")
            ' Item 13 repeats the same handling using the P113 row.
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("13. Total no.of invoices received for purchases.       Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(rowPos).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("                                                Total Amount Rs. : " & bname)

            '14 ("Other Information(if any)(specify)")
            addline("14. Other Information(if any)(specify) : ")
            rowPos = ReportBinding6.Find("Flg1", "P114")
            ' Item 14's free text is wrapped with 4 as the second argument, as in item 6.
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1"), 4, 0, True)

            '**********************************************
            '* PART II STARTS
            '**********************************************
            putpagebreak(pageHeader.Trim)
            ' Part II always begins on a new page because of the forced break just above. Here the
            ' TIN is trimmed, not padded.
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.Trim & BoldOff
            addline(Space(35) & BoldOn & "PART II" & BoldOff & Space(19) & "TIN : " & bname)
            addline(BoldOn & padcentre("FOR TRADING ACTIVITY ONLY", 78) & BoldOff)
            addline(" ")
            addline("-".PadRight(78, "-"))
            ' The Opening and Closing headings sit above the two 12-character right-aligned
            ' columns printed for each stock line.
            addline(BoldOn & "                                                           Opening     Closing" & BoldOff)
            addline("-".PadRight(78, "-"))

            addline(BoldOn & "A.  Stock                                           : " & BoldOff)
            ' part2Rows is read by fixed position, counted among P2 rows in table order, so the P2
            ' rows must appear in the order this layout expects. Indexes 0, 5 and 6 are collected
            ' but not printed.
            bname = BoldOn & part2Rows(1)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(1)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Opening Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 & 12 of Guj.      ")
            addline("        VAT Act, 2003.")
            bname = BoldOn & part2Rows(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(2)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Opening Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 & 12 of     ")
            addline("        Guj. VAT Act, 2003.")

            bname = BoldOn & part2Rows(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(3)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Closing Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 of Guj.          ")
            addline("        VAT Act, 2003.")

            bname = BoldOn & part2Rows(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(4)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Closing Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 of Guj.     ")
            addline("        VAT Act, 2003.")

            addline("-".PadRight(78, "-"))
            addline(BoldOn & "B.  Purchase/Receipt of Goods and Debit Note                        Debit Note" & BoldOff)
            addline(BoldOn & "    transactions(including purchase returns/receipt               transactions" & BoldOff)
            addline(BoldOn & "    returns of goods)Purchase Debit Note transactions     Purchase    /returns" & BoldOff)
            addline("-".PadRight(78, "-"))

            '1	Local Purchases
            addline(BoldOn & "(1) Local Purchase                                  " & BoldOff)
            ' The purchase lines continue at index 7. Columns 0 and 1 come from Amt1 and Amt2 of
            ' each P2 row.
            bname = BoldOn & part2Rows(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(7)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) From VAT registered dealers                 : " & bname & bname1)

            bname = BoldOn & part2Rows(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(8)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) From Others(including unregistered dealers) : " & bname & bname1)

            bname = BoldOn & part2Rows(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(9)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total [ (a)+(b) ]                           : " & bname & bname1)

            bname = BoldOn & part2Rows(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(10)(1).ToString.PadLeft(12) & BoldOff

            addline("    (d) Net purchase(Purchase value less debit note : " & bname & bname1)
            addline("        value)")
            bname = BoldOn & part2Rows(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(11)(1).ToString.PadLeft(12) & BoldOff
            addline("    (e) (i )eligible for input tax credit           : " & bname & bname1)
            addline("            (For details see annexure)")
            bname = BoldOn & part2Rows(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(12)(1).ToString.PadLeft(12) & BoldOff
            addline("        (ii)not eligible for input tax credit       : " & bname & bname1)

            '2	Other Purchases
            addline(BoldOn & "(2) Others " & BoldOff)
            bname = BoldOn & part2Rows(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(13)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Others Purchase(pleas specify)              : " & bname & bname1)

            bname = BoldOn & part2Rows(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(14)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others-Net (less return)                    : " & bname & bname1)

            'Total 1(c)+2(a)
            bname = BoldOn & part2Rows(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(15)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(3) Total [1(c)+2(a)]                               : " & BoldOff & bname & bname1)

            'Net Purchases 1(d)+2(b)
            bname = BoldOn & part2Rows(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(16)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(4) Total Net Purchases [1(d)+2(b)]                 : " & BoldOff & bname & bname1)

            'Direct expenses
            bname = BoldOn & part2Rows(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(17)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "C.  Direct Expenses as per Trading/P & L Account.   : " & BoldOff & bname & bname1)

            'Opening Stock, B and C
            bname = BoldOn & part2Rows(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & part2Rows(18)(1).ToString.PadLeft(12) & BoldOff
            ' Totals such as D print exactly as stored in their P2 rows. This method adds up none
            ' of the figures it prints.
            addline(BoldOn & "D.  Total (Opening Stock as per A+B(4)+C)           : " & BoldOff & bname & bname1)

            addline("-".PadRight(78, "-"))

            addline(BoldOn & "E.  Sales/Issue of finished goods and credit note                  Credit Note" & BoldOff)
            addline(BoldOn & "    Transactions(including Sales Returns / Issue                  transactions" & BoldOff)
            addline(BoldOn & "    Returns of Goods                                         Sales    /returns" & BoldOff)

            addline("-".PadRight(78, "-"))
            addline(BoldOn & "(1)  Local Sales                                      " & BoldOff)
            ' The sales lines read salesRows from index 2 to 8, with columns 0 and 1 as the sales
            ' and credit note figures. Indexes 0 and 1 are not printed.
            bname = BoldOn & salesRows(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(2)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales                                      : " & bname & bname1)

            bname = BoldOn & salesRows(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(3)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Net Sales                                  : " & bname & bname1)

            addline(BoldOn & "(2)  Other Sales  " & BoldOff)
            bname = BoldOn & salesRows(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(4)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Others (specify)                              " & bname & bname1)

            bname = BoldOn & salesRows(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(5)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net others                                  : " & bname & bname1)

            bname = BoldOn & salesRows(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(6)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(3)  Total Sales/Issues [1(a)+2(a)]                 : " & BoldOff & bname & bname1)

            bname = BoldOn & salesRows(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(7)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(4)  Net Sales/Issues   [1(b)+2(b)]                 : " & BoldOff & bname & bname1)

            bname = BoldOn & salesRows(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & salesRows(8)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "F.   Gross Profit as per Trading/P & L Account      : " & BoldOff & bname & bname1)
            addline("-".PadRight(78, "-"))
            addline(" ")
            ' A fixed page break separates Part II from Part III, whatever countline holds.
            putpagebreak(pageHeader.Trim)

            '*****************************************************
            'NOW STARTING PART III
            '*****************************************************

            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.Trim & BoldOff
            ' Both headers place TIN at column 61. Part II uses 35 + 7 + 19, and Part III uses 35
            ' + 8 + 18, because PART III is one character longer.
            addline(Space(35) & BoldOn & "PART III" & BoldOff & Space(18) & "TIN : " & bname)
            addline(BoldOn & padcentre("FINANCIAL RESULTS", 78) & BoldOff)
            addline(" ")
            addline(BoldOn & "1. SUMMARY RESULTS OF TAX" & BoldOff)
            addline(" ")
            addline("-".PadRight(78, "-"))
            addline("SI. No. Particulars                                                     ")
            addline("-".PadRight(78, "-"))

            '1.1 Input tax paid in local purchase of goods.
            addline(BoldOn & "1.  Tax Credits as per section 11 & 12 of   :          Amount              ITC" & BoldOff)
            addline(BoldOn & "    Gujarat VAT Act,2003                             Tax   Addl.Tax    Claimed" & BoldOff)
            ' Part III uses the lowercase padleft helper at width 11 for each amount column. Its
            ' input rows start at part3Rows(2).
            bname = BoldOn & padleft(part3Rows(2)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(2)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(2)(2), 11) & BoldOff
            addline("1.1 Input tax paid in local purchase of goods" & bname & bname1 & bname2)

            '1% Tax
            bname = BoldOn & padleft(part3Rows(3)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(3)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(3)(2), 11) & BoldOff
            ' On the rate lines, column 3 (the Txt1 text) is printed left-aligned after the label
            ' as the turnover. Columns 0 to 2 follow the colon.
            bname3 = BoldOn & padright(part3Rows(3)(3), 11) & BoldOff
            addline("    1% Turnover of Purchase Rs.  " & bname3 & ":" & bname & bname1 & bname2)

            '4% Tax
            bname = BoldOn & padleft(part3Rows(4)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(4)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(4)(2), 11) & BoldOff
            bname3 = BoldOn & padright(part3Rows(4)(3), 11) & BoldOff
            addline("    4% Turnover of Purchase Rs.  " & bname3 & ":" & bname & bname1 & bname2)
            '12.5% Tax
            bname = BoldOn & padleft(part3Rows(5)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(5)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(5)(2), 11) & BoldOff
            bname3 = BoldOn & padright(part3Rows(5)(3), 11) & BoldOff
            addline("    12.5%Turnover of Purchase Rs " & bname3 & ":" & bname & bname1 & bname2)

            'Other tax
            bname = BoldOn & padleft(part3Rows(6)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(6)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(6)(2), 11) & BoldOff
            bname3 = BoldOn & padright(part3Rows(6)(3), 11) & BoldOff
            addline("   Other Turnover of Purchase Rs " & bname3 & ":" & bname & bname1 & bname2)
            '1.2 Purchase tax paid
            bname = BoldOn & padleft(part3Rows(7)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(7)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(7)(2), 11) & BoldOff
            addline("1.2 Purchase tax paid                       :" & bname & bname1 & bname2)
            '1.3 Tax amount eligible for tax credit on opening stock under S. 12
            bname = BoldOn & padleft(part3Rows(8)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(8)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(8)(2), 11) & BoldOff
            addline("1.3 Tax Amount eligible for tax credit on   :" & bname & bname1 & bname2)
            addline("    opening stock under S. 12 ")

            '1.4 Others if any (specify)
            bname = BoldOn & padleft(part3Rows(9)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(9)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(9)(2), 11) & BoldOff
            addline("1.4 Others if any (specify)                 :" & bname & bname1 & bname2)
            '1.5 Input tax credit brought forward  (carried forward from previous year)
            bname = BoldOn & padleft(part3Rows(10)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(10)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(10)(2), 11) & BoldOff
            addline("1.5 Input tax credit brought forward        :" & bname & bname1 & bname2)
            addline("    (carried forward from previous year)")
            '1.6 Total  (1.1 to1.5)
            bname = BoldOn & padleft(Val(part3Rows(11)(0).ToString), 11) & BoldOff
            bname1 = BoldOn & padleft(Val(part3Rows(11)(1).ToString), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(11)(2), 11) & BoldOff
            addline("1.6 Total  (1.1 to 1.5)                     :" & bname & bname1 & bname2)
            '1.7 Deduct input tax credit required to be reduced as per Section 11
            bname = BoldOn & padleft(part3Rows(12)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(12)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(12)(2), 11) & BoldOff
            addline("1.7 Deduct input tax credit required to be  :" & bname & bname1 & bname2)
            addline("    reduced as per Section 11")
            '1.8 Net Amount for tax credit (1.6-1.7)
            bname = BoldOn & padleft(part3Rows(13)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(13)(1), 11) & BoldOff
            bname2 = BoldOn & padleft(part3Rows(13)(2), 11) & BoldOff
            addline("1.8 Net Amount for tax credit (1.6 - 1.7)   :" & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))

            '2. Output tax
            addline(BoldOn & "2.  Output Tax                              :        Tax   Addl.Tax" & BoldOff)
            ' Output tax starts at index 15, so part3Rows(14) is not printed. Item 2.1 shows only
            ' column 0.
            bname = BoldOn & padleft(part3Rows(15)(0), 11) & BoldOff
            addline("2.1 Tax Due/collected on sales              : " & bname)
            '1% Tax Turnover
            bname = BoldOn & padleft(part3Rows(16)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(16)(1), 11) & BoldOff
            ' On the output turnover rows, column 2 is skipped and column 3 is printed as the
            ' turnover.
            bname2 = BoldOn & padright(part3Rows(16)(3), 11) & BoldOff
            addline("    1% Turnover of Sale     Rs.  " & bname2 & ":" & bname & bname1)

            '4% Tax Turnover
            bname = BoldOn & padleft(part3Rows(17)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(17)(1), 11) & BoldOff
            bname2 = BoldOn & padright(part3Rows(17)(3), 11) & BoldOff
            addline("    4% Turnover of Sale     Rs.  " & bname2 & ":" & bname & bname1)
            '12.5% Tax Turnover
            bname = BoldOn & padleft(part3Rows(18)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(18)(1), 11) & BoldOff
            bname2 = BoldOn & padright(part3Rows(18)(3), 11) & BoldOff
            addline("    12.5%Turnover of Sales  Rs.  " & bname2 & ":" & bname & bname1)
            bname = BoldOn & padleft(part3Rows(19)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(19)(1), 11) & BoldOff
            bname2 = BoldOn & padright(part3Rows(19)(3), 11) & BoldOff
            addline("    Other Turnover of Sales Rs.  " & bname2 & ":" & bname & bname1)
            '2.2 Purchase tax paid/payable
            bname = BoldOn & padleft(part3Rows(20)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(20)(1), 11) & BoldOff
            addline("2.2 Purchase tax paid/payable               :" & bname & bname1)
            '2.3 Others if any (specify)
            bname = BoldOn & padleft(part3Rows(21)(0), 11) & BoldOff
            bname1 = BoldOn & padleft(part3Rows(21)(1), 11) & BoldOff
            addline("2.3 Others if any (specify)                 :" & bname & bname1)
            '2.4 Total output tax paid/payable (2.1 to 2.3)
            bname = BoldOn & padleft(Val(part3Rows(22)(0).ToString), 11) & BoldOff
            bname1 = BoldOn & padleft(Val(part3Rows(22)(1).ToString), 11) & BoldOff
            addline("2.4 Total output tax paid/payable(2.1 to2.3):" & bname & bname1)
            '3.  Net tax payable/Creditable
            bname = BoldOn & padleft(part3Rows(23)(0), 11) & BoldOff
            addline(BoldOn & "3.  Net tax payable/creditable              :" & BoldOff & bname)
            addline("    (Total of output tax-Total of input tax) ")
            '4.  Excess input tax credit carried forward
            bname = BoldOn & padleft(part3Rows(24)(0), 11) & BoldOff
            addline("4.  Excess input tax credit carried forward :" & bname)
            addline("-".PadRight(78, "-"))

            '********************************************************************************************************************
            '* PARTICULARS OF PAYMENT OF TAX STARTS
            '********************************************************************************************************************

            addline(" ")
            addline(BoldOn & "2. STATEMENT OF TAXES ETC PAID/PAYABLE/REMITTED DUIRNG THE YEAR" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("Sl. Particulars                                 Amount Amount paid/    Balance")
            addline("No.                                            payable    remitted     payable")
            addline("-".PadRight(78, "-"))

            ' The payment statement uses String.PadLeft with widths 11, 12 and 12 instead of the
            ' padleft helper. Rows 26 to 28 give the VAT Act, others and total lines.
            bname = BoldOn & part3Rows(26)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(26)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(26)(2).ToString.PadLeft(12) & BoldOff
            addline("1. VAT Act                               : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(27)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(27)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(27)(2).ToString.PadLeft(12) & BoldOff

            addline("2. Others (Speicfy)                      : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(28)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(28)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(28)(2).ToString.PadLeft(12) & BoldOff
            addline("3. Total                                 : " & bname & bname1 & bname2)
            addline("   Sub Details under VAT Act.             ")

            ' The sub-details continue at index 30, so part3Rows(29) is not printed.
            bname = BoldOn & part3Rows(30)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(30)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(30)(2).ToString.PadLeft(12) & BoldOff
            addline(" a)VAT                                   : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(31)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(31)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(31)(2).ToString.PadLeft(12) & BoldOff
            addline(" b)Purchase Tax                          : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(32)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(32)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(32)(2).ToString.PadLeft(12) & BoldOff
            addline(" c)Amount paid for voluntary registration: " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(33)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(33)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(33)(2).ToString.PadLeft(12) & BoldOff
            addline(" d)Interest                              : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(34)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(34)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(34)(2).ToString.PadLeft(12) & BoldOff
            addline(" e)Penalty                               : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(35)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(35)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(35)(2).ToString.PadLeft(12) & BoldOff
            addline(" f)Others (specify)                      : " & bname & bname1 & bname2)

            bname = BoldOn & part3Rows(36)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & part3Rows(36)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & part3Rows(36)(2).ToString.PadLeft(12) & BoldOff
            addline(" g)Total                                 : " & bname & bname1 & bname2)

            addline("-".PadRight(78, "-"))

            ' Only flag 0 continues into the notes block, so only then is a page break needed
            ' before it.
            If AdtOptFlag = 0 Then
                putpagebreak(pageHeader.Trim)
            End If

            '********************************************************************************************************************
            '* PARTICULARS OF PAYMENT OF TAX ENDS
            '********************************************************************************************************************
        End If

        ' Flag 0 or 2 prints the notes, the signature block and the forwarding section. Flag 1
        ' skips all of this.
        If (AdtOptFlag = 0) Or (AdtOptFlag = 2) Then
            addline(BoldOn & "Notes :" & BoldOff)

            '********************************************************************************************************************
            '* NOTES BEFORE THE DEALER SIGNATURE IN AUDIT REPORT
            '********************************************************************************************************************

            addline("1. Separate  statement  of  month  wise  payments  with  details of challan is")
            addline("   submitted.")
            addline("2. Separate  list  of  statutory  forms  received  on the sales of goods under")
            addline("   Gujarat Value Added Tax Act, 2003 is submitted.")
            addline("3. Observations  about  delay  in  filing  returns, delay in payment of tax or")
            addline("   non-payment or short payment of tax (if any)")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")

            addline(" ")
            addline(" ")
            ' The value after Place is padded to 15 and underlined, so the signature captions
            ' start at the same column whatever the value's length.
            bname = BoldOn & UnderlineOn & Printft2t.PadRight(15) & UnderlineOff & BoldOff
            addline("Place : " & bname & " (Signature of the dealer)  (Signature of the Auditor)")

            'Date
            bname = BoldOn & UnderlineOn & Printft1t.PadRight(15) & UnderlineOff & BoldOff
            ' The name comes from txt1 of the row that Find locates with GEN25 in column Flg. The
            ' same row-index alignment applies.
            rowPos = ReportBinding6.Find("Flg", "GEN25")
            bname1 = ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1")
            bname1 = BoldOn & bname1.PadRight(25) & BoldOff
            addline("Date  : " & bname & "                      Name : " & bname1)
            rowPos = ReportBinding6.Find("Flg", "GEN26")
            ' bname becomes 15 spaces, so the Number field lines up under the Name field on the
            ' line above.
            bname = Space(15)
            bname1 = ReportDataSet6.Tables(0).Rows(rowPos).Item("txt1")
            bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
            addline("        " & bname & "                    Number : " & bname1)
            addline("        " & Space(15) & "   Chartered Accountant/Cost Accountant/Sales Tax -")
            addline("        " & Space(15) & "   Legal Practitioner with Enrolment/Membership No.")
            addline(" ")
            addline(" ")

            '********************************************************************************************************************
            '* PREPARE AUDIT FOOTER FOR REPORT OF AUTHORISED REPRESENTATIVE
            '********************************************************************************************************************
            addline("1.All the Columns/Rows should be filled as stipulated.If any statement/Columns")
            ' NA is shown in bold by wrapping just those characters in BoldOn and BoldOff.
            addline("  /Rows is not  applicable  put  " & BoldOn & "'NA'" & BoldOff & " (Bold  Letters)  against the  respective")
            addline("  statement/Columns/Rows.")

            addline("2.Pl attach separate list of sale and purchase of capital/fixed assets made by")
            addline("  dealer if made during audit period.")
            addline("3.Pl attach separate list mentioning  commodity wise  turnover  of  sales  and")
            addline("  purchase,tax rate and tax involved of top 10 commodities")
            addline(" ")

            ' Both footer fields are cleared here, before the forwarding section, and cleared
            ' again after this block. Neither is read within this method.
            AuditFooterEnabled = False
            AdtFtrStr = ""

            addline("-".PadRight(78, "-"))

            addline("To, ")
            addline("The Assessing Officer,_____________________ Unit ")
            addline(" ")
            addline("Audit report received above is submitted as per requirement of S.63 of Gujarat")
            addline("VAT Act, 2003.")

            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            bname = BoldOn & Printft2t.PadRight(15) & BoldOff
            ' Mid keeps at most the first 25 characters and PadRight fills shorter values, so the
            ' name always takes exactly 25 columns. A 30-character value loses its last 5
            ' characters.
            bname1 = BoldOn & Mid(Printft3t, 1, 25).PadRight(25) & BoldOff
            addline("Place : " & bname & "                    Name   : " & bname1)
            addline(" ")

            bname = BoldOn & Printft1t.PadRight(15) & BoldOff
            addline("Date  : " & bname & "       Signature of Dealer : _________________________")
            bname = BoldOn & Printft4t.PadRight(25) & BoldOff
            addline("                                      Designation : " & bname)
            addline("-".PadRight(78, "-"))

        End If

        ' This second reset runs for every AdtOptFlag value, including values that printed nothing
        ' above.
        AuditFooterEnabled = False
        AdtFtrStr = ""

        '*******************************************************************************************************************************
        'Insert Notes 2 as per M1.5.
        '*******************************************************************************************************************************
        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then
            ' The notes file lives under StrDataDir in Data, then the financial year folder, then
            ' the dealer ID folder. When the file is absent, nothing is added and no page break is
            ' made.
            If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt") Then
                putpagebreak(pageHeader.Trim)
                ' ReadAllLines loads the whole file at once, and each file line is then handled on
                ' its own.
                Dim aStr3() As String = IO.File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt")
                For _rowIndex = 0 To aStr3.Length - 1
                    If aStr3(_rowIndex) <> "" Then

                        ' Lines longer than 78 characters go to MultLnNotes. A line of exactly 78
                        ' characters still goes straight to addline.
                        If aStr3(_rowIndex).ToString.Length > 78 Then

                            MultLnNotes(aStr3(_rowIndex))
                        Else
                            addline(aStr3(_rowIndex))

                        End If
                    Else
                        ' Empty file lines are printed as a single space, the same blank-line form
                        ' used throughout this method.
                        addline(" ")
                    End If
                Next
            End If
        End If
        '*******************************************************************************************************************************
        'END OF Insert Notes 2 as per M1.5.
        '*******************************************************************************************************************************

    End Sub

End Class
