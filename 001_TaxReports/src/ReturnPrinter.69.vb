Partial Public Class ReturnPrinter


    Sub AuditB()
        ' With this in force, a statement that raises a runtime error is skipped and execution
        ' resumes at the next statement, so the report keeps printing past a failed lookup or
        ' index instead of stopping.
        On Error Resume Next

        ' Each of these is an array whose elements are themselves string arrays: one inner array
        ' per matching data row, filled field by field in the loop below.
        Dim GEN(), P1(), P2(), S2(), P3() As Array
        Dim hd As String
        ' The header text returned for key 12 is passed to every putpagebreak call, so each new
        ' page starts with the same heading.
        hd = GetHeaderVal(12, _connection)

        hd = hd.Trim

        ' These counters start at zero by default and are the next free slot in GEN, P2 and S2
        ' respectively.
        Dim GCount, P2Count, S2Count As Integer
        Dim Pstart, Pend As Integer
        Dim GenRow(), P1Row(), P2Row(), S2Row(), P3Row() As String
        ' P1 fills from index 2, so slots 0 and 1 stay empty. Pend starts at zero and serves as
        ' the slot counter for P3.
        Pstart = 2
        ' _rowIndex is a class-level field, not a local, and it is reused as the loop variable of
        ' the bank table and the notes loop further down.
        For _rowIndex = 0 To ReportBinding6.Count - 1
            ' Only the first three characters of Flg2 are compared, so any code that begins with
            ' GEN is collected here, whatever follows.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 3) = "GEN" Then
                ' ReDim Preserve grows GEN by one slot while keeping the rows already stored. With
                ' GCount at 2, GEN gets indices 0 to 2 and the new row goes into slot 2.
                ReDim Preserve GEN(GCount)
                ' GenRow is re-dimensioned on every match, so each GEN slot gets its own
                ' five-element array. Reusing one array would make every slot point at the same
                ' row and show only the last values.
                ReDim GenRow(4)
                GEN(GCount) = GenRow
                ' The slots hold, in order, Amt1, Amt2, Amt3, Txt1 and Dt1 as strings.
                GEN(GCount)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                GEN(GCount)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                GEN(GCount)(2) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                GEN(GCount)(3) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                GEN(GCount)(4) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Dt1").ToString
                GCount = GCount + 1

            End If
            ' The two-character test also matches the single-answer codes read later with Find,
            ' such as P16A, P110 or P117, so those rows are gathered into P1 as well.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "P1" Then
                ' Rows whose Txt1 is exactly AUTO are left out of P1 and do not advance Pstart.
                If ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1") <> "AUTO" Then
                    ' The first qualifying row lands at P1(2). After three such rows, P1 has five
                    ' slots, with data in 2 to 4.
                    ReDim Preserve P1(Pstart)
                    ReDim P1Row(3)
                    P1(Pstart) = P1Row
                    P1(Pstart)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                    P1(Pstart)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                    P1(Pstart)(2) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                    P1(Pstart)(3) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                    Pstart = Pstart + 1
                End If

            End If
            ' P2 rows keep only Amt1 and Amt2, which Part II prints as its two amount columns.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "P2" Then
                ' Slot positions follow data order, so the second P2 row becomes P2(1), which Part
                ' II prints as the opening stock line (a).
                ReDim Preserve P2(P2Count)
                ReDim P2Row(2)
                P2(P2Count) = P2Row
                P2(P2Count)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                P2(P2Count)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                P2Count = P2Count + 1
            End If
            ' S2 rows are stored like P2 rows and feed the sales section E of Part II by position.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "S2" Then
                ReDim Preserve S2(S2Count)
                ReDim S2Row(2)
                S2(S2Count) = S2Row
                S2(S2Count)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                S2(S2Count)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                S2Count = S2Count + 1
            End If
            ' P3 rows keep Amt1, Amt2, Amt3 and Txt1. Part III prints the first three as amount
            ' columns and Txt1 as the turnover beside the rate lines.
            If Mid(ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "P3" Then
                ReDim Preserve P3(Pend)
                ReDim P3Row(3)
                P3(Pend) = P3Row
                P3(Pend)(0) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                P3(Pend)(1) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                P3(Pend)(2) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                P3(Pend)(3) = ReportDataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                Pend = Pend + 1
            End If
        Next
        ' Each collected array is passed to ConvIntoNA, together with a count, after collection is
        ' complete and before any printing, so every later read sees the result of these calls.
        ConvIntoNA(GEN, 4)
        ConvIntoNA(P1, 3)
        ConvIntoNA(P2, 2)
        ConvIntoNA(S2, 2)
        ConvIntoNA(P3, 2)
        Dim Str As String
        ' Parts I, II and III are printed when AdtOptFlag is 0 or 1. A value of 2 skips straight
        ' to the signature block.
        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then
            Str = "STATEMENT OF PARTICULARS - B"
            Dim STR1 As String = "(For Traders holding VAT & CST registration)"
            ' The title is pushed right by 25 spaces, while the subtitle is centred in the
            ' 78-column width by padcentre.
            addline(Space(25) & BoldOn & Str & BoldOff)
            addline(BoldOn & padcentre(STR1, 78) & BoldOff)
            addline(" ")
            ' The first row of _dataSet's first table holds the dealer's own fields: TIN, name,
            ' CST number, PAN and the other identifiers used below.
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            ' Padding is applied before the bold codes are added, so the control codes do not
            ' count toward the 15-character field width.
            bname = bname.PadRight(15)
            bname = BoldOn & bname & BoldOff
            addline(Space(36) & BoldOn & "PART I" & BoldOff & "               TIN : " & bname)

            addline(BoldOn & padcentre("GENERAL INFORMATION", 78) & BoldOff)
            addline(" ")
            ' Since + binds tighter than &, the year plus one is computed first. For a
            ' FinancialYear of N, the text reads N-(N+1).
            bname = FinancialYear & "-" & Val(FinancialYear) + 1
            bname = bname.PadRight(12)
            bname = UnderlineOn & bname & UnderlineOff
            ' The audit period runs from a fixed day and month in FinancialYear to a fixed day and
            ' month in the following year, each padded to 10 characters and underlined.
            bname1 = "01/04/" & FinancialYear
            bname1 = bname1.PadRight(10)
            bname1 = UnderlineOn & bname1 & UnderlineOff
            bname2 = "31/03/" & Val(FinancialYear) + 1
            bname2 = bname2.PadRight(10)
            bname2 = UnderlineOn & bname2 & UnderlineOff
            addline("Period under audit for the year " & bname & " (From " & bname1 & " to " & bname2 & ")")
            ' A string of 78 dashes is built by padding a single dash, which matches the page
            ' width used throughout.
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline("1.  Name of the Dealer :")
            bname = _dataSet.Tables(0).Rows(0).Item("bname")

            ' The dealer name is padded to 50 characters and printed bold at double width on its
            ' own indented line.
            bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
            addline("    " & bname)
            addline(" ")
            addline("2.  Address with phone, Fax, E-mail etc(of the principal place of business)")
            ' PrnAdtAddr writes the address lines for item 2 directly into the report.
            PrnAdtAddr()
            addline(" ")
            ' If ReportBinding9 has rows, the label shows a blank and GetBranchState lists them.
            ' Otherwise NA is printed beside the label.
            bname = IIf(ReportBinding9.Count > 0, " ", "NA")
            addline("3.  Name & Address of Branch(es)/Godown(s)/and manufacturing  : " & BoldOn & bname & BoldOff)
            addline("    unit(s) (if any) within the State of Gujarat.")
            GetBranchState()
            addline(" ")

            ' This works like item 3 but tests _assessBinding and uses an empty string, not a
            ' space, when rows exist.
            bname = IIf(_assessBinding.Count > 0, "", "NA")
            addline("4.  Name & Address of Branch(es)/Godown(s)/and manufacturing  : " & BoldOn & bname & BoldOff)
            addline("    unit(s)(if any) outside the State of Gujarat.")
            GetBranchOState()
            addline(" ")

            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = bname.PadRight(14)
            bname = BoldOn & bname & BoldOff
            addline("5.  (a)Registration Certificate No. under Gujarat VAT Act     : " & bname)
            ' The CST number comes from the same dealer row and is padded to the same 14-character
            ' width as the VAT number above it.
            bname = _dataSet.Tables(0).Rows(0).Item("cstno")
            bname = bname.PadRight(14)
            bname = BoldOn & bname & BoldOff
            addline("    (b)Central Sales Tax Registration No.(CST No.)            : " & bname)
            addline(" ")

            addline("6.  Other Identification No.s(such as)")
            Dim index As Integer
            ' Find returns the position of the first row whose Flg2 is P16A, and that position
            ' indexes ReportDataSet6 directly.
            index = ReportBinding6.Find("Flg2", "P16A")
            ' DataRow lookup by name matches amt1 to the Amt1 column without regard to case. The
            ' value is held as a string in bname.
            bname = ReportDataSet6.Tables(0).Rows(index).Item("amt1")

            ' With implicit conversion, the string is compared with 0 as a number. A flag of 0
            ' prints the dealer's PAN, or NA if it is empty. Any other value prints a blank.
            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("panno")
                bname = IIf(bname = "", "NA", bname)
                bname = bname.PadRight(14)
                bname = BoldOn & bname & BoldOff
            Else
                bname = " "
            End If
            addline("    (a)Income Tax PAN No.                                     : " & bname)

            ' Items P16B and P16E have no on/off flag. Their own txt1 is printed, with an empty
            ' value shown as NA.
            index = ReportBinding6.Find("Flg2", "P16B")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = bname.PadRight(14)
            bname = BoldOn & bname & BoldOff
            addline("    (b)Service Tax Registration No(if any)                    : " & bname)

            ' The IEC code follows the same flag rule as the PAN: 0 prints the dealer's iecode or
            ' NA, and anything else prints a blank.
            index = ReportBinding6.Find("Flg2", "P16C")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("amt1")

            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("iecode")
                bname = IIf(bname = "", "NA", bname)
                bname = bname.PadRight(14)
                bname = BoldOn & bname & BoldOff
            Else
                bname = " "
            End If

            addline("    (c)IEC Code No(if any)                                    : " & bname)

            ' The two professional tax numbers use the flags P16D1 and P16D2, printing regno and
            ' enroll respectively under the same 0-or-blank rule.
            index = ReportBinding6.Find("Flg2", "P16D1")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("amt1")

            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("regno")
                bname = IIf(bname = "", "NA", bname)
                bname = bname.PadRight(14)
                bname = BoldOn & bname & BoldOff
            Else
                bname = " "
            End If
            addline("    (d)(i)Professional Tax No.Registration Certificate(if any): " & bname)
            index = ReportBinding6.Find("Flg2", "P16D2")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("amt1")

            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("enroll")
                bname = IIf(bname = "", "NA", bname)
                bname = bname.PadRight(14)
                bname = BoldOn & bname & BoldOff
            Else
                bname = " "
            End If

            addline("      (ii)Professional Tax No.Enrolment Certificate           : " & bname)

            index = ReportBinding6.Find("Flg2", "P16E")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = bname.PadRight(14)
            bname = BoldOn & bname & BoldOff
            addline("    (e)Any other                                              : " & bname)
            addline(" ")
            ' Item 7 has three outcomes: flag 0 prints the dealer's status, 1 prints the labels
            ' with no value, and any other value prints nothing for this item.
            index = ReportBinding6.Find("Flg2", "P17")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("amt1")

            If bname = 0 Then
                Dim SmPart As String = ""
                ' bname4 holds the dealer's numeric status code, which is passed to status to get
                ' the text printed here.
                bname4 = _dataSet.Tables(0).Rows(0).Item("status")
                ' For status code 1 the text is split over two lines: characters 1 to 4 stay on
                ' the first line and the rest, from character 6, go to the second. For a
                ' 12-character text, 4 characters go on the first line and 7 on the second, and
                ' the fifth character is dropped.
                bname = status(bname4) : If bname4 = 1 Then SmPart = Mid(bname, 6, bname.Length - 5) : bname = Mid(bname, 1, 4)

                bname = bname.PadRight(14)
                bname = BoldOn & bname & BoldOff
                ' SmPart stays empty for other status codes, so the second line then carries only
                ' padding.
                SmPart = SmPart.PadRight(14)
                SmPart = BoldOn & SmPart & BoldOff

                addline("7.  Status of the dealer [such as  proprietary/partnership/   : " & bname)
                addline("    company/others- (if any specify)                            " & SmPart)
            ElseIf bname = 1 Then
                addline("7.  Status of the dealer [such as  proprietary/partnership/   : ")
                addline("    company/others- (if any specify)                            ")
            End If
            addline(" ")
            ' Free-text items such as item 8 print inline when short or NA. Text of 15 characters
            ' or more moves below the label and is wrapped by WrdwrpTxt.
            index = ReportBinding6.Find("Flg2", "P18")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            ' For example, a 10-character answer prints after the colon, while a 40-character
            ' answer gets its own wrapped block.
            If bname = "NA" Or Len(bname) < 15 Then
                addline("8.  Change in the constitution during the year(if any)        : " & bname)
            Else
                addline("8.  Change in the constitution during the year(if any)        : ")
                ' txt1 is read again here so WrdwrpTxt receives the stored text itself, not the
                ' NA-substituted copy.
                bname = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
                WrdwrpTxt(bname, 4, 0, True)
            End If
            addline(" ")
            ' If more than 58 lines are already used, a page break is forced so item 9's heading
            ' does not start at the foot of a page.
            If countline > 58 Then putpagebreak(hd)
            index = ReportBinding6.Find("Flg2", "P19")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt1")
            If bname = 0 Then
                ' A flag of 0 prints NA only when ReportBinding8 has no rows. Otherwise the label
                ' is left blank and PartInfoAdt prints the partner or director details.
                bname = IIf(ReportBinding8.Count = 0, "NA", "")
                addline("9.  If not proprietary,indicate name and address of Partners, : " & BoldOn & bname & BoldOff)
                addline("    Directors and share of interest of partners.")
                addline(" ")
                PartInfoAdt()
            ElseIf bname = 1 Then
                addline("9.  If not proprietary,indicate name and address of Partners, : ")
                addline("    Directors and share of interest of partners.")
            End If
            addline(" ")
            index = ReportBinding6.Find("Flg2", "P110")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt1")
            If bname = 0 Then
                ' NatureBuss prints item 10 itself and is given the item number prefix so it can
                ' begin its own line with it.
                NatureBuss("10. ")
            ElseIf bname = 1 Then
                addline("10. Nature of business (Please Specify)                       : ")
            End If
            addline(" ")
            ' The threshold here is 59, one line later than before item 9, before the free-text
            ' item 11 is printed.
            If countline > 59 Then putpagebreak(hd)
            index = ReportBinding6.Find("Flg2", "P111")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            If bname = "NA" Or Len(bname) < 15 Then
                addline("11. Details of change in the nature of business (if any)      : " & BoldOn & bname & BoldOff)
            Else

                addline("11. Details of change in the nature of business (if any)      : ")
                bname = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
                WrdwrpTxt(bname, 4, 0, True)
            End If
            addline(" ")

            ' Item 12 has four fixed label lines before its first answer, so a page break is
            ' forced earlier, once more than 52 lines are used.
            If countline > 52 Then putpagebreak(hd)
            addline("12. (a) List of books of accounts maintained Computerised/    : ")
            addline("        Manual ( in case books of accounts maintained in a      ")
            addline("        computer  system,  mention  the  books of accounts")
            addline("        generated by such computer system.")
            index = ReportBinding6.Find("Flg2", "P112A")
            ' Each of the five answers under item 12 is looked up by its own code, P112A to P112E,
            ' and wrapped by WrdwrpTxt with 8 as its second argument, one level deeper than the 4
            ' used for items 8, 11 and 17.
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(index).Item("txt1"), 8, 0, True)
            addline(" ")

            addline("    (b) List of books of account examined.")
            index = ReportBinding6.Find("Flg2", "P112B")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(index).Item("txt1"), 8, 0, True)
            addline(" ")

            addline("    (c) Method of accounting followed.")
            index = ReportBinding6.Find("Flg2", "P112C")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(index).Item("txt1"), 8, 0, True)
            addline(" ")

            addline("    (d) Whether there has been any change in the method of    : ")
            addline("        accounting  followed  in the immediately preceding      ")
            addline("        year, if so details of deviation")
            index = ReportBinding6.Find("Flg2", "P112D")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(index).Item("txt1"), 8, 0, True)
            addline(" ")

            addline("    (e) Method of valuation of stock.                         : ")
            index = ReportBinding6.Find("Flg2", "P112E")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(index).Item("txt1"), 8, 0, True)
            addline(" ")


            If countline + BankBindingSource.Count > 57 Then putpagebreak(hd)
            index = ReportBinding6.Find("Flg2", "P113")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt1")
            ' A flag of 0 prints the full table of banks from BankDataSet. Any other value prints
            ' only the item label.
            If bname = 0 Then
                addline("13. Particulars of all Bank Accounts :-")
                addline("    --------------------------------------------------------------------------")

                addline(BoldOn & "    Name of Bank                     Branch                   Account No.    " & BoldOff)
                addline("    --------------------------------------------------------------------------")
                ' _rowIndex is safe to reuse here because the collection loop above has already
                ' finished with it.
                For _rowIndex = 0 To BankBindingSource.Count - 1
                    bname = BankDataSet.Tables(0).Rows(_rowIndex).Item("bankname")
                    ' Columns are padded to 32 and 24 characters, each followed by a space, then
                    ' 16 for the account, so each table row is 4 + 33 + 25 + 16 = 78 characters
                    ' wide.
                    bname = padright(bname, 32) & Space(1)
                    bname1 = BankDataSet.Tables(0).Rows(_rowIndex).Item("branch")
                    bname1 = padright(bname1, 24) & Space(1)
                    bname2 = BankDataSet.Tables(0).Rows(_rowIndex).Item("Acctid")
                    bname2 = padright(bname2, 16)
                    addline("    " & BoldOn & bname & bname1 & bname2 & BoldOff)
                Next
                addline("    --------------------------------------------------------------------------")

            Else
                addline("13. Particulars of all Bank Accounts                          : ")
            End If
            addline(" ")
            ' Items 14 to 16 each show a count from Amt1 and a rupee total from Amt2, both
            ' right-aligned to 11 characters.
            index = ReportBinding6.Find("Flg2", "P114")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt1")
            ' Only the exact string 0 is replaced by NA. A value such as 0.00 would be printed as
            ' it stands.
            bname = IIf(bname = "0", "NA", bname)
            bname = bname.PadLeft(11)
            bname = BoldOn & bname & BoldOff

            addline("14. Tax Invoice for sales issued.(Pl. attach           Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = bname.PadLeft(11)
            bname = BoldOn & bname & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)
            addline(" ")

            index = ReportBinding6.Find("Flg2", "P115")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = bname.PadLeft(11)
            bname = BoldOn & bname & BoldOff
            addline("15. Retail Invoice for sales issued.(Pl. attach        Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = bname.PadLeft(11)
            bname = BoldOn & bname & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)
            addline(" ")

            index = ReportBinding6.Find("Flg2", "P116")
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = bname.PadLeft(11)
            bname = BoldOn & bname & BoldOff

            addline("16. Total no.of invoices received for purchase         Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(index).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = bname.PadLeft(11)
            bname = BoldOn & bname & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)
            addline(" ")

            addline("17. Other Information(if any)(specify) : ")
            index = ReportBinding6.Find("Flg2", "P117")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(index).Item("txt1"), 4, 0, True)

            addline(" ")

            ' Part II always starts on a new page, whatever the current line count.
            putpagebreak(hd)
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.Trim & BoldOff
            addline(Space(35) & BoldOn & "PART II" & BoldOff & Space(19) & "TIN : " & bname)
            addline(" ")
            addline("-".PadRight(78, "-"))

            ' Every Part II line places its two amounts after a 52-character label, each
            ' right-aligned to 12 characters, under the Opening and Closing headings.
            addline(BoldOn & "                                                           Opening     Closing" & BoldOff)

            addline("-".PadRight(78, "-"))
            addline(BoldOn & "A.  Stock                                           : " & BoldOff)

            ' P2 is read by fixed position. Here slots 1 to 4 are the four stock lines, column 0
            ' is the opening figure and column 1 is the closing figure.
            bname = BoldOn & P2(1)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(1)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Opening Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 & 12 of Guj.      ")
            addline("        VAT Act, 2003.")

            bname = BoldOn & P2(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(2)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Opening Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 & 12 of     ")
            addline("        Guj. VAT Act, 2003.")

            bname = BoldOn & P2(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(3)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Closing Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 of Guj.           ")
            addline("        VAT Act, 2003.")

            bname = BoldOn & P2(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(4)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Closing Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 of  Guj.    ")
            addline("        VAT Act, 2003.")

            addline("-".PadRight(78, "-"))
            ' The purchase section reuses the two columns as purchase value and debit note or
            ' return value, as the header lines state.
            addline(BoldOn & "B.  Purchase/Receipt of Goods and Debit Note                        Debit Note" & BoldOff)
            addline(BoldOn & "    transactions(including purchase returns/receipt               transactions" & BoldOff)
            addline(BoldOn & "    returns of goods)Purchase Debit Note transactions     Purchase    /returns" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "(1) Local Purchase                                  " & BoldOff)

            ' Local purchases take P2 slots 7 to 12. Slots 0, 5, 6 and 13 are not printed anywhere
            ' in this part.
            bname = BoldOn & P2(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(7)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) From VAT registered dealers                 : " & bname & bname1)

            bname = BoldOn & P2(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(8)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) From Others(including unregistered dealers) : " & bname & bname1)

            bname = BoldOn & P2(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(9)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total [ (a)+(b) ]                           : " & bname & bname1)

            bname = BoldOn & P2(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(10)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase(Purchase value less debit note : " & bname & bname1)
            addline("        value)")

            bname = BoldOn & P2(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(11)(1).ToString.PadLeft(12) & BoldOff
            addline("        (i )eligible for input tax credit           : " & bname & bname1)
            addline("            (For details see annexure)")
            bname = BoldOn & P2(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(12)(1).ToString.PadLeft(12) & BoldOff
            addline("        (ii)not eligible for input tax credit       : " & bname & bname1)
            ' Interstate purchases use slots 14 to 19, stock transfers 21 to 24, imports 25 and
            ' 26, and other purchases 27 and 28.
            addline(BoldOn & "(2) Purchase Interstate                               " & BoldOff)
            addline("    (a) (i  )Goods liable to Entry Tax and eligible   ")
            bname = BoldOn & P2(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(14)(1).ToString.PadLeft(12) & BoldOff
            addline("             for input tax credit                   : " & bname & bname1)
            addline("        (ii )Goods liable for entry tax and not       ")
            bname = BoldOn & P2(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(15)(1).ToString.PadLeft(12) & BoldOff
            addline("             eligible for input tax credit (if any) : " & bname & bname1)
            bname = BoldOn & P2(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(16)(1).ToString.PadLeft(12) & BoldOff
            addline("        (iii)Total (i+ii)                           : " & bname & bname1)
            bname = BoldOn & P2(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(17)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others(specify)                             : " & bname & bname1)
            bname = BoldOn & P2(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(18)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a(iii)+b)                            : " & bname & bname1)
            bname = BoldOn & P2(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(19)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase (Purchase value less debit not : " & bname & bname1)
            addline("        value)")
            addline(BoldOn & "(3) Interstate Stock Transfer/Consignment Receipt" & BoldOff)
            bname = BoldOn & P2(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(21)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Head Office and Branches                    : " & bname & bname1)
            bname = BoldOn & P2(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(22)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others                                      : " & bname & bname1)
            bname = BoldOn & P2(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(23)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a + b)                               : " & bname & bname1)
            bname = BoldOn & P2(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(24)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net stock transfer/consignment              : " & bname & bname1)
            addline(BoldOn & "(4) Imports " & BoldOff)
            bname = BoldOn & P2(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(25)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Import from outside the Country             : " & bname & bname1)
            bname = BoldOn & P2(26)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(26)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Net Import (less return)                    : " & bname & bname1)
            addline(BoldOn & "(5) Others " & BoldOff)
            bname = BoldOn & P2(27)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(27)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Others Purchase(Please specify)             : " & bname & bname1)
            bname = BoldOn & P2(28)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(28)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others-Net (less return)                    : " & bname & bname1)

            ' The grand totals, direct expenses and total D come from slots 29 to 32 as stored. No
            ' sums are computed here from the lines printed above.
            bname = BoldOn & P2(29)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(29)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(6) Total [1(c)+2(c)+3(c)+4(a)+5(a)]                : " & BoldOff & bname & bname1)
            bname = BoldOn & P2(30)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(30)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7) Total Net Purchases [1(d)+2(d)+3(d)+4(b)+5(b)]  : " & BoldOff & bname & bname1)

            'C. Direct Expenses as per Trading/P & L Account.
            bname = BoldOn & P2(31)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(31)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "C.  Direct Expenses as per Trading/P & L Account.   : " & BoldOff & bname & bname1)
            ' Total (Opening Stock as per A+B(7)+C)
            bname = BoldOn & P2(32)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P2(32)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "D.  Total (Opening Stock as per A+B(7)+C)           : " & BoldOff & bname & bname1)
            addline("-".PadRight(78, "-"))
            ' The sales section E always begins on a new page.
            putpagebreak(hd)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "E.  Sales/Issue of finished goods and credit note                  Credit Note" & BoldOff)
            addline(BoldOn & "    Transactions(including Sales Returns / Issue                  transactions" & BoldOff)
            addline(BoldOn & "    Returns of Goods                                         Sales    /returns" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "(1)  Local Sales                                      " & BoldOff)
            ' S2 is read the same way as P2. The printed slots run from 2 to 25, with column 0 as
            ' sales and column 1 as credit note or return value.
            bname = BoldOn & S2(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(2)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales                                      : " & bname & bname1)
            bname = BoldOn & S2(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(3)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Net Sales                                  : " & bname & bname1)
            addline(BoldOn & "(2)  Sales Inter State                                " & BoldOff)
            ' Interstate sales use slots 5 to 11, and slot 4 is not printed. Stock transfers start
            ' at slot 13, and slot 12 is also not printed.
            bname = BoldOn & S2(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(5)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales against 'C' Forms (except c)         : " & bname & bname1)
            bname = BoldOn & S2(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(6)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Sales against 'D' Forms                    : " & bname & bname1)
            bname = BoldOn & S2(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(7)(1).ToString.PadLeft(12) & BoldOff
            addline("     (c) Sales in transit                           : " & bname & bname1)
            bname = BoldOn & S2(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(8)(1).ToString.PadLeft(12) & BoldOff
            addline("     (d) Sales against I & J Forms                  : " & bname & bname1)
            bname = BoldOn & S2(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(9)(1).ToString.PadLeft(12) & BoldOff
            addline("     (e) Others (specify commodity wise,taxable     : " & bname & bname1)
            addline("         and non taxable)")
            bname = BoldOn & S2(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(10)(1).ToString.PadLeft(12) & BoldOff
            addline("     (f) Total [a+b+c+d+e]                          : " & bname & bname1)
            bname = BoldOn & S2(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(11)(1).ToString.PadLeft(12) & BoldOff
            addline("     (g) Net interstate sales                       : " & bname & bname1)
            addline(BoldOn & "(3)  Inter state Stock transfer/consignment outward : " & BoldOff)
            bname = BoldOn & S2(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(13)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)To Head office & Branches                   : " & bname & bname1)
            bname = BoldOn & S2(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(14)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)To Others                                   : " & bname & bname1)
            bname = BoldOn & S2(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(15)(1).ToString.PadLeft(12) & BoldOff
            addline("     (c)Total [a + b]                               : " & bname & bname1)
            bname = BoldOn & S2(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(16)(1).ToString.PadLeft(12) & BoldOff
            addline("     (d)Net stock transfer/consignment              : " & bname & bname1)
            addline(BoldOn & "(4)  Export" & BoldOff)
            bname = BoldOn & S2(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(17)(1).ToString.PadLeft(12) & BoldOff
            ' The export and deemed export lines end their labels without a colon, unlike their
            ' net lines, but keep the same column width.
            addline("     (a)Exports to outside the country                " & bname & bname1)
            bname = BoldOn & S2(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(18)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net Exports                                 : " & bname & bname1)
            addline(BoldOn & "(5)  Deemed Export" & BoldOff)
            bname = BoldOn & S2(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(19)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Deemed Export sale(against form H)            " & bname & bname1)
            bname = BoldOn & S2(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(20)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net deemed export sale                      : " & bname & bname1)
            addline(BoldOn & "(6)  Other Sales  " & BoldOff)
            bname = BoldOn & S2(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(21)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Others (specify)                              " & bname & bname1)
            bname = BoldOn & S2(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(22)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net others                                  : " & bname & bname1)

            ' Total and net sales and gross profit are printed straight from slots 23 to 25.
            bname = BoldOn & S2(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(23)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7)  Total Sales/Issues                             : " & BoldOff & bname & bname1)
            addline("     [1(a)+2(f)+3(c)+4(a)+5(a)+6(a)]                  ")
            bname = BoldOn & S2(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(24)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(8)  Net Sales/Issues.                              : " & BoldOff & bname & bname1)

            addline("     [1(b)+2(g)+3(d)+4(b)+5(b)+6(b)]                  ")
            bname = BoldOn & S2(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & S2(25)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "F.   Gross Profit as per Trading/P & L Account      : " & BoldOff & bname & bname1)

            addline("-".PadRight(78, "-"))
            addline(" ")
            ' Part III starts on a new page and repeats the trimmed TIN in its title line.
            putpagebreak(hd)
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.Trim & BoldOff
            addline(Space(35) & BoldOn & "PART III" & BoldOff & Space(18) & "TIN : " & bname)
            addline(BoldOn & padcentre("FINANCIAL RESULTS", 78) & BoldOff)
            addline(" ")
            addline(BoldOn & "1. SUMMARY RESULTS OF TAX" & BoldOff)
            addline(" ")
            addline("-".PadRight(78, "-"))

            addline("SI. No. Particulars                                                     ")
            addline("-".PadRight(78, "-"))

            ' In section 1 of Part III, P3 columns 0, 1 and 2 are printed as tax, additional tax
            ' and ITC claimed, each right-aligned to 11 characters by padleft.
            addline(BoldOn & "1.  Tax Credits as per section 11 & 12 of   :          Amount              ITC" & BoldOff)
            addline(BoldOn & "    Gujarat VAT Act,2003                             Tax   Addl.Tax    Claimed" & BoldOff)

            ' Slot 2 is the first line printed. Slots 0 and 1 of P3 are not read by this report.
            bname = BoldOn & padleft(P3(2)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(2)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(2)(2).ToString, 11) & BoldOff

            addline("1.1 Input tax paid in local purchase of goods" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(3)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(3)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(3)(2).ToString, 11) & BoldOff
            ' Column 3, the turnover, is padded on the right and placed before the colon, so the
            ' amount columns still line up after it.
            bname3 = BoldOn & padright(P3(3)(3).ToString, 11) & BoldOff
            addline("    1% Turnover of Purchase Rs.  " & bname3 & ":" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(4)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(4)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(4)(2).ToString, 11) & BoldOff
            bname3 = BoldOn & padright(P3(4)(3).ToString, 11) & BoldOff
            addline("    4% Turnover of Purchase Rs.  " & bname3 & ":" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(5)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(5)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(5)(2).ToString, 11) & BoldOff
            bname3 = BoldOn & padright(P3(5)(3).ToString, 11) & BoldOff
            addline("    12.5%Turnover of Purchase Rs " & bname3 & ":" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(6)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(6)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(6)(2).ToString, 11) & BoldOff
            bname3 = BoldOn & padright(P3(6)(3).ToString, 11) & BoldOff
            addline("   Other Turnover of Purchase Rs " & bname3 & ":" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(7)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(7)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(7)(2).ToString, 11) & BoldOff

            addline("1.2 Purchase tax paid                       :" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(8)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(8)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(8)(2).ToString, 11) & BoldOff
            addline("1.3 Entry Tax paid                          :" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(9)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(9)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(9)(2).ToString, 11) & BoldOff
            addline("1.4 Tax Amount eligible for tax credit on   :" & bname & bname1 & bname2)
            addline("    opening stock under S. 12 ")
            bname = BoldOn & padleft(P3(10)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(10)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(10)(2).ToString, 11) & BoldOff
            addline("1.5 Others if any (specify)                 :" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(11)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(11)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(11)(2).ToString, 11) & BoldOff
            addline("1.6 Input tax credit brought forward        :" & bname & bname1 & bname2)
            addline("    (carried forward from previous year)")
            bname = BoldOn & padleft(Val(P3(12)(0).ToString), 11) & BoldOff
            bname1 = BoldOn & padleft(Val(P3(12)(1).ToString), 11) & BoldOff
            bname2 = BoldOn & padleft(P3(12)(2).ToString, 11) & BoldOff
            addline("1.7 Total  (1.1 to 1.6)                     :" & bname & bname1 & bname2)
            bname = BoldOn & padleft(P3(13)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(13)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(13)(2).ToString, 11) & BoldOff
            addline("1.8 Deduct input tax credit required to be  :" & bname & bname1 & bname2)
            addline("    reduced as per Section 11")
            bname = BoldOn & padleft(P3(14)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(14)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padleft(P3(14)(2).ToString, 11) & BoldOff
            addline("1.9 Net Amount for tax credit(1.7 - 1.8)    :" & bname & bname1 & bname2)
            addline(BoldOn & "2.  Output Tax                              :        Tax   Addl.Tax" & BoldOff)

            bname = BoldOn & padleft(P3(16)(0).ToString, 11) & BoldOff
            addline("2.1 Tax Due/collected on sales              :" & bname)
            bname = BoldOn & padleft(P3(17)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(17)(1).ToString, 11) & BoldOff
            ' Here the turnover comes from column 3 while the printed amounts are columns 0 and 1.
            ' Column 2 is not shown for sales.
            bname2 = BoldOn & padright(P3(17)(3).ToString, 11) & BoldOff
            addline("    1% Turnover of Sale     Rs.  " & bname2 & ":" & bname & bname1)
            bname = BoldOn & padleft(P3(18)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(18)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padright(P3(18)(3).ToString, 11) & BoldOff
            addline("    4% Turnover of Sale     Rs.  " & bname2 & ":" & bname & bname1)
            bname = BoldOn & padleft(P3(19)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(19)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padright(P3(19)(3).ToString, 11) & BoldOff
            addline("    12.5%Turnover of Sales  Rs.  " & bname2 & ":" & bname & bname1)
            bname = BoldOn & padleft(P3(20)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(20)(1).ToString, 11) & BoldOff
            bname2 = BoldOn & padright(P3(20)(3).ToString, 11) & BoldOff
            addline("    Other Turnover of Sales Rs.  " & bname2 & ":" & bname & bname1)
            bname = BoldOn & padleft(P3(21)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(21)(1).ToString, 11) & BoldOff
            addline("2.2 Entry Tax paid/Payable                  :" & bname & bname1)
            bname = BoldOn & padleft(P3(22)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(22)(1).ToString, 11) & BoldOff
            addline("2.3 Purchase tax paid/payable               :" & bname & bname1)
            bname = BoldOn & padleft(P3(23)(0).ToString, 11) & BoldOff
            bname1 = BoldOn & padleft(P3(23)(1).ToString, 11) & BoldOff
            addline("2.4 Others if any (specify)                 :" & bname & bname1)
            bname = BoldOn & padleft(Val(P3(24)(0).ToString), 11) & BoldOff
            bname1 = BoldOn & padleft(Val(P3(24)(1).ToString), 11) & BoldOff
            addline("2.5 Total output tax paid/payable(2.1 to2.4):" & bname & bname1)
            bname = BoldOn & padleft(P3(25)(0).ToString, 11) & BoldOff
            addline(BoldOn & "3.  Net tax payable/creditable              :" & BoldOff & bname)
            addline("    (Total of output tax-Total of input tax)   ")

            bname = BoldOn & padleft(P3(26)(0).ToString, 11) & BoldOff
            addline("4.  Tax Due on interstate sales             :" & bname)
            bname = BoldOn & padleft(P3(27)(0).ToString, 11) & BoldOff
            addline(BoldOn & "5.  Net tax payable/Creditable              :" & BoldOff & bname)
            bname = BoldOn & padleft(P3(28)(0).ToString, 11) & BoldOff
            addline("6.  Excess input tax credit carried forward :" & bname)
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline(BoldOn & "2. DETAILS OF REFUNDS" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("SI. No.  Particulars                                                Amount Due")
            addline("-".PadRight(78, "-"))

            ' The refund table reads column 0 of slots 30 to 37, right-aligned to 12 characters.
            ' Slot 29 is not printed.
            bname = BoldOn & P3(30)(0).ToString.PadLeft(12) & BoldOff
            addline("1.       On Export                                              : " & bname)
            bname = BoldOn & P3(31)(0).ToString.PadLeft(12) & BoldOff
            addline("2.       On Inter State sales                                   : " & bname)
            bname = BoldOn & P3(32)(0).ToString.PadLeft(12) & BoldOff
            addline("3.       On Inter State Stock Transfer                          : " & bname)
            bname = BoldOn & P3(33)(0).ToString.PadLeft(12) & BoldOff
            addline("4.       On unadjusted & Excess tax Credit not Carried forward  : " & bname)

            bname = BoldOn & P3(34)(0).ToString.PadLeft(12) & BoldOff
            addline("5.       On Excess unadjusted payment of tax due to any reason  : " & bname)

            bname = BoldOn & P3(35)(0).ToString.PadLeft(12) & BoldOff
            addline("6.       Total                                                  : " & bname)
            bname = BoldOn & P3(36)(0).ToString.PadLeft(12) & BoldOff
            addline("7.       Refund Effected                                        : " & bname)
            bname = BoldOn & P3(37)(0).ToString.PadLeft(12) & BoldOff
            addline("8.       Balance Outstanding                                    : " & bname)
            addline("-".PadRight(78, "-"))

            ' The statement of taxes paid always starts on a fresh page.
            putpagebreak(hd)
            addline(BoldOn & "3. STATEMENT OF TAXES ETC PAID/PAYABLE/REMITTED DUIRNG THE YEAR" & BoldOff)

            addline("-".PadRight(78, "-"))
            addline("SI. Particulars                                 Amount Amount paid/    Balance")
            addline("No.                                            payable    remitted     payable")
            addline("-".PadRight(78, "-"))
            ' Each row shows payable, paid and balance from columns 0, 1 and 2. The first is
            ' padded to 11 characters and the others to 12, to fit under the three-column header.
            bname = BoldOn & P3(39)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(39)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(39)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "1. VAT Act                               : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & P3(40)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(40)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(40)(2).ToString.PadLeft(12) & BoldOff
            addline("2. CST Act                               : " & bname & bname1 & bname2)
            bname = BoldOn & P3(41)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(41)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(41)(2).ToString.PadLeft(12) & BoldOff
            addline("3. Entry Tax Act                         : " & bname & bname1 & bname2)
            bname = BoldOn & P3(42)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(42)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(42)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "4. Others (Speicfy)                      : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & P3(43)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(43)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(43)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "5. Total                                 : " & BoldOff & bname & bname1 & bname2)
            addline(BoldOn & "   Sub Details under VAT Act.             " & BoldOff)

            bname = BoldOn & P3(45)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(45)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(45)(2).ToString.PadLeft(12) & BoldOff
            addline(" a)VAT                                   : " & bname & bname1 & bname2)
            bname = BoldOn & P3(46)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(46)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(46)(2).ToString.PadLeft(12) & BoldOff
            addline(" b)Purchase Tax                          : " & bname & bname1 & bname2)
            ' Row c uses width 12 for its first column, and its label has no space after the
            ' colon, unlike its neighbours.
            bname = BoldOn & P3(47)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & P3(47)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(47)(2).ToString.PadLeft(12) & BoldOff
            addline(" c)Amount paid for voluntary registration:" & bname & bname1 & bname2)
            bname = BoldOn & P3(48)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(48)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(48)(2).ToString.PadLeft(12) & BoldOff
            addline(" d)Interest                              : " & bname & bname1 & bname2)
            bname = BoldOn & P3(49)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(49)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(49)(2).ToString.PadLeft(12) & BoldOff
            addline(" e)Penalty                               : " & bname & bname1 & bname2)
            bname = BoldOn & P3(50)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(50)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(50)(2).ToString.PadLeft(12) & BoldOff
            addline(" f)Others (specify)                      : " & bname & bname1 & bname2)
            bname = BoldOn & P3(51)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & P3(51)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & P3(51)(2).ToString.PadLeft(12) & BoldOff
            addline(" g)Total                                 : " & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))
        End If

        ' The signature and forwarding blocks print when AdtOptFlag is 0 or 2.
        If AdtOptFlag = 0 Or AdtOptFlag = 2 Then
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            ' When only this block is printed, three extra blank lines are added, which moves the
            ' signature lines further down the page.
            If AdtOptFlag = 2 Then
                addline(" ")
                addline(" ")
                addline(" ")
            End If
            ' Printft2t supplies the place and Printft1t the date, each padded to 15 characters
            ' and underlined.
            bname = BoldOn & UnderlineOn & Printft2t.PadRight(15) & UnderlineOff & BoldOff
            addline("Place : " & bname & " (Signature of the dealer)  (Signature of the Auditor)")
            bname = BoldOn & UnderlineOn & Printft1t.PadRight(15) & UnderlineOff & BoldOff
            Dim index As Integer
            ' The auditor's name and number are found with the Flg column and the codes GEN25 and
            ' GEN26, not through Flg2 or the GEN array.
            index = ReportBinding6.Find("Flg", "GEN25")

            bname1 = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
            ' The name is padded to 25 characters so the text after it lines up with the Number
            ' line below.
            bname1 = BoldOn & bname1.PadRight(25) & BoldOff
            addline("Date  : " & bname & "                      Name : " & bname1)

            index = ReportBinding6.Find("Flg", "GEN26")
            bname = Space(15)
            bname1 = ReportDataSet6.Tables(0).Rows(index).Item("txt1")
            bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
            addline("        " & bname & "                    Number : " & bname1)
            addline("        " & Space(15) & "   Chartered Accountant/Cost Accountant/Sales Tax -")
            addline("        " & Space(15) & "   Legal Practitioner with Enrolment/Membership No.")
            addline(" ")
            addline(" ")
            addline("1.All the Columns/Rows should be filled as stipulated.If any statement/Columns")
            addline("  /Rows is not  applicable  put  " & BoldOn & "'NA'" & BoldOff & " (Bold  Letters)  against the  respective")
            addline("  statement/Columns/Rows.")
            addline("2.Pl attach separate list mentioning  commodity wise  turnover  of  sales  and")
            addline("  purchase,tax rate and tax involved of top 10 commodities")

            addline(" ")
            ' The audit footer flag and its text are cleared before the forwarding note to the
            ' assessing officer is printed.
            AuditFooterEnabled = False
            AdtFtrStr = ""
            addline("-".PadRight(78, "-"))
            addline("To, ")
            addline("The Assessing Officer,_____________________ Unit ")
            addline(" ")
            addline("Audit report as received above  is  submitted as per  requirement  of S.63  of")
            addline("Gujarat VAT Act, 2003.")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")

            bname = BoldOn & Printft2t.PadRight(15) & BoldOff

            ' Only the first 25 characters of Printft3t are used as the dealer-side name, then
            ' padded back to 25 so the field keeps a fixed width.
            bname1 = BoldOn & Mid(Printft3t, 1, 25).PadRight(25) & BoldOff
            addline("Place : " & bname & "                    Name   : " & bname1)
            addline(" ")
            bname = BoldOn & Printft1t.PadRight(15) & BoldOff
            addline("Date  : " & bname & "       Signature of Dealer : _________________________")
            ' Printft4t supplies the designation shown under the dealer's signature line.
            bname = BoldOn & Printft4t.PadRight(25) & BoldOff
            addline("                                      Designation : " & bname)
            addline("-".PadRight(78, "-"))
        End If
        ' These two resets are repeated outside the block, so the footer flag and text are always
        ' cleared when the method ends, whatever AdtOptFlag holds.
        AuditFooterEnabled = False
        AdtFtrStr = ""

        ' The notes file is appended only with the statement parts, that is when AdtOptFlag is 0
        ' or 1.
        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then

            ' The notes path is built from StrDataDir, then Data, the financial year and the
            ' dealer ID, so each dealer and year has its own AdtNotes2.txt file.
            If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\" & "AdtNotes2.txt") = True Then
                ' When the file exists, the notes start on a new page. When it does not, nothing
                ' further is printed.
                putpagebreak(hd)

                Dim sLines() As String
                sLines = System.IO.File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\" & "AdtNotes2.txt")
                For _rowIndex = 0 To sLines.Length - 1
                    ' Empty lines in the file are written as a single space, the same way every
                    ' blank line in this report is printed.
                    If sLines(_rowIndex) <> "" Then
                        ' A line longer than the 78-column page goes to MultLnNotes. For example,
                        ' an 85-character line is handed off there, while a 78-character line is
                        ' added unchanged.
                        If sLines(_rowIndex).ToString.Length > 78 Then
                            MultLnNotes(sLines(_rowIndex))
                        Else
                            addline(sLines(_rowIndex))
                        End If
                    Else
                        addline(" ")
                    End If


                Next

            End If
        End If
    End Sub

End Class
