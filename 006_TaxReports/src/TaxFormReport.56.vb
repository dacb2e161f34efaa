Imports System.IO

Partial Public Class TaxFormReport
    ''' <summary>
    ''' Works on shared form state: _dataSet6 and _bindingSource6 for the audit rows, row 0 of
    ''' _dataSet for dealer details, _bankDataSet for bank accounts, and countline for page breaks.
    ''' _rowIndex is reused as the cursor for every loop and Find in this method, so its value never
    ''' carries from one block to the next.
    ''' </summary>
    Sub SubAuditB()
        ' Any runtime error skips only the failing statement, and the method carries on. For
        ' example, if a Flg2 code is missing, Find returns -1 and Rows(-1) raises. The assignment
        ' is skipped, so bname keeps the text left by the previous step, and that text is what the
        ' next addline prints.
        On Error Resume Next
        ' Counts the GEN rows collected so far, and is also the next free index in arr1. It starts
        ' at the default 0.
        Dim l1 As Integer
        ' Each variable is declared as an array of Array, so each element holds one row's String
        ' array, which gives a jagged table of records.
        Dim arr1(), arr2(), arr3(), arr4(), arr5() As Array
        Dim arr2row, arr3row As Integer
        Dim arr4row, arr5row As Integer
        ' arr2row starts at 2, so the first collected P1 row goes to arr2(2) and elements 0 and 1
        ' stay Nothing. The other three buckets fill from index 0.
        arr2row = 2
        arr3row = 0 : arr4row = 0 : arr5row = 0
        ' The loop bound comes from _bindingSource6.Count, but the rows are read directly from
        ' _dataSet6.Tables(0) with the same index. The code therefore relies on the two having the
        ' same count and order.
        For _rowIndex = 0 To _bindingSource6.Count - 1
            ' Only the first three characters of Flg2 are compared, so a code such as "GEN25"
            ' counts as GEN. Each match becomes a five-field record: Amt1, Amt2, Amt3, Txt1 and
            ' Dt1, in that order.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 3) = "GEN" Then
                ReDim Preserve arr1(l1)
                ' A Dim with a bound creates a new five-element array every time execution reaches
                ' it. Each record therefore owns its storage. A single array reused across rows
                ' would leave every arr1 entry pointing at the last row's values.
                Dim arr8(4) As String
                arr1(l1) = arr8
                arr1(l1)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                arr1(l1)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                arr1(l1)(2) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                arr1(l1)(3) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                arr1(l1)(4) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Dt1").ToString
                l1 = l1 + 1
            End If
            ' The two-character test matches every code that starts with P1, including P16A, P110
            ' and P117, which are looked up one by one later. A row whose Txt1 is exactly "AUTO"
            ' is left out of arr2; for example, "P16A" with Txt1 "AUTO" is skipped.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "P1" Then
                If Not _dataSet6.Tables(0).Rows(_rowIndex).Item("Txt1") = "AUTO" Then
                    ReDim Preserve arr2(arr2row)
                    Dim arr6(3) As String
                    arr2(arr2row) = arr6
                    arr2(arr2row)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                    arr2(arr2row)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                    arr2(arr2row)(2) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                    arr2(arr2row)(3) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                    arr2row = arr2row + 1
                End If
            End If
            ' P2 rows are appended to arr3 in table order. Each record array has three slots, but
            ' only Amt1 and Amt2 are filled. A row's position among the P2 rows decides which Part
            ' II line prints it.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "P2" Then
                ReDim Preserve arr3(arr3row)
                Dim arr7(2) As String
                arr3(arr3row) = arr7
                arr3(arr3row)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                arr3(arr3row)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                arr3row = arr3row + 1
            End If
            ' S2 rows go to arr4 in table order, with two amounts each. arr4 feeds section E of
            ' Part II.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "S2" Then
                ReDim Preserve arr4(arr4row)
                Dim arr8(2) As String
                arr4(arr4row) = arr8
                arr4(arr4row)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                arr4(arr4row)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                arr4row = arr4row + 1
            End If
            ' P3 rows go to arr5 with three amounts each. arr5 feeds all three statements of Part
            ' III.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg2"), 1, 2) = "P3" Then
                ReDim Preserve arr5(arr5row)
                Dim arr9(2) As String
                arr5(arr5row) = arr9
                arr5(arr5row)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                arr5(arr5row)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                arr5(arr5row)(2) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                arr5row = arr5row + 1
            End If
        Next
        ' Runs after collection is complete and before anything is printed, so every branch below
        ' sees the converted records. The second argument is the upper bound of that bucket's
        ' record arrays: 4 for the five-field GEN records, 3 for P1, and 2 for P2, S2 and P3.
        Call ConvIntoNA(arr1, 4)
        Call ConvIntoNA(arr2, 3)
        Call ConvIntoNA(arr3, 2)
        Call ConvIntoNA(arr4, 2)
        Call ConvIntoNA(arr5, 2)
        ' Called before the PrnType branches, so it applies to all three kinds of printout.
        addtoplines(PSTop, str, PSLines, pstopm)

        If PrnType = "FORM217" Then
            Call HeadAudit(arr1)
            Exit Sub
        End If
        ' ANNEXURES skips the statement entirely and prints only the three annexure routines and
        ' the notes file. Here the note lines are added exactly as read, with none of the width
        ' check or blank-line handling used for the notes further down.
        If PrnType = "ANNEXURES" Then
            Call AudChallDet()
            Call AudAnnex()
            Call AudCommDet()
            Dim PSLines111() As String
            ' The path is built from StrDataDir, FinancialYear and DealerID. For example, year
            ' "2008" and dealer "15" give a path ending in \Data\2008\15\AdtNotes3.txt. The file
            ' is read here without checking that it exists.
            PSLines111 = File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes3.txt")
            For _rowIndex = 0 To PSLines111.Length - 1
                addline(PSLines111(_rowIndex))
            Next

        Else
            ' The default branch prints the same header as FORM217, then starts Statement B on a
            ' new page.
            Call HeadAudit(arr1)
            Call putpagebreak()
            Dim BText, bt As String
            bt = "STATEMENT OF PARTICULARS - B"
            BText = "(For Traders holding VAT & CST registration)"
            addline(Space(25) & BoldOn & bt & BoldOff)
            addline(BoldOn & padcentre(BText, 78) & BoldOff)
            addline(" ")
            ' The TIN is padded to 15 characters inside the bold codes, so the trailing spaces
            ' keep the rest of the line in a fixed column.
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(36) & BoldOn & "PART I" & BoldOff & "               TIN : " & bname)
            addline(BoldOn & padcentre("GENERAL INFORMATION", 78) & BoldOff)
            addline(" ")
            ' The period is derived from FinancialYear. For "2008" this prints 2008-2009, from
            ' 01/04/2008 to 31/03/2009. Val reads only leading digits, so a non-numeric year gives
            ' 0, and the end year prints as "1".
            bname = FinancialYear + "-" + (Val(FinancialYear) + 1).ToString
            bname = UnderlineOn & bname.PadRight(12) & UnderlineOff
            bname1 = "01/04/" + FinancialYear
            bname1 = UnderlineOn & bname1.PadRight(10) & UnderlineOff
            bname2 = "31/03/" & (Val(FinancialYear) + 1).ToString
            bname2 = UnderlineOn & bname2.PadRight(10) & UnderlineOff
            addline("Period under audit for the year " & bname & " (From " & bname1 & " to " & bname2 & ")")
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline("1.  Name of the Dealer :")
            bname = _dataSet.Tables(0).Rows(0).Item("bname")
            bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
            addline("    " & bname)
            addline(" ")
            addline("2.  Address with phone, Fax, E-mail etc(of the principal place of business)")
            Call PrnAdtAddr()
            addline(" ")
            Dim ggg As String
            ' Prints "NA" beside item 3 only when _anx3Source has no rows; otherwise a single
            ' space is printed and GetBranchState lists the entries underneath. Item 4 does the
            ' same with _assessesBindingSource, but uses an empty string instead of a space.
            ggg = IIf(_anx3Source.Count > 0, " ", "NA")
            addline("3.  Name & Address of Branch(es)/Godown(s)/and manufacturing  : " & BoldOn & ggg & BoldOff)
            addline("    unit(s) (if any) within the State of Gujarat.")
            GetBranchState()
            addline(" ")
            ggg = IIf(_assessesBindingSource.Count > 0, "", "NA")
            addline("4.  Name & Address of Branch(es)/Godown(s)/and manufacturing  : " & BoldOn & ggg & BoldOff)
            addline("    unit(s)(if any) outside the State of Gujarat.")
            GetBranchOState()
            addline(" ")
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("5.  (a)Registration Certificate No. under Gujarat VAT Act     : " & bname)
            bname = _dataSet.Tables(0).Rows(0).Item("cstno")
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (b)Central Sales Tax Registration No.(CST No.)            : " & bname)
            addline(" ")
            addline("6.  Other Identification No.s(such as)")
            ' In items 6(a), (c), (d)(i) and (d)(ii), the row's Amt1 works as a switch. When it is
            ' 0, the matching field from the dealer master row is printed, or "NA" if that field
            ' is empty. Any other value prints a single blank. Items (b) and (e) print the row's
            ' own Txt1 instead, also turning an empty value into "NA".
            _rowIndex = _bindingSource6.Find("Flg2", "P16A")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("amt1")
            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("panno")
                bname = IIf(bname = "", "NA", bname)
                bname = BoldOn & bname.PadRight(14) & BoldOff
            Else : bname = " "
            End If
            addline("    (a)Income Tax PAN No.                                     : " & bname)

            _rowIndex = _bindingSource6.Find("Flg2", "P16B")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (b)Service Tax Registration No(if any)                    : " & bname)
            _rowIndex = _bindingSource6.Find("Flg2", "P16C")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("amt1")
            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("iecode")
                bname = IIf(bname = "", "NA", bname)
                bname = BoldOn & bname.PadRight(14) & BoldOff
            Else : bname = " "
            End If
            addline("    (c)IEC Code No(if any)                                    : " & bname)
            _rowIndex = _bindingSource6.Find("Flg2", "P16D1")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("amt1")
            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("regno")
                bname = IIf(bname = "", "NA", bname)
                bname = BoldOn & bname.PadRight(14) & BoldOff
            Else : bname = " "
            End If
            addline("    (d)(i)Professional Tax No.Registration Certificate(if any): " & bname)
            _rowIndex = _bindingSource6.Find("Flg2", "P16D2")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("amt1")
            If bname = 0 Then
                bname = _dataSet.Tables(0).Rows(0).Item("enroll")
                bname = IIf(bname = "", "NA", bname)
                bname = BoldOn & bname.PadRight(14) & BoldOff
            Else : bname = " "
            End If
            addline("      (ii)Professional Tax No.Enrolment Certificate           : " & bname)
            _rowIndex = _bindingSource6.Find("Flg2", "P16E")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (e)Any other                                              : " & bname)
            addline(" ")
            Dim stapd As String
            ' Item 7 has three outcomes, decided by the P17 row's Amt1. A value of 0 prints the
            ' status text, 1 prints both label lines with nothing filled in, and any other value
            ' leaves item 7 out of the report.
            _rowIndex = _bindingSource6.Find("Flg2", "P17")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("amt1")
            If bname = 0 Then
                stapd = ""
                bname4 = _dataSet.Tables(0).Rows(0).Item("status")
                bname = status(bname4)
                ' For status code 1, the returned text is split over two lines. Characters 1 to 4
                ' go on the label line, and characters 6 to the end go on the continuation line,
                ' so character 5 is dropped. For example, a 12-character text gives Mid(text, 6,
                ' 7), which is characters 6 to 12.
                If bname4 = 1 Then
                    stapd = Mid(bname, 6, bname.Length - 5)
                    bname = Mid(bname, 1, 4)
                End If
                bname = BoldOn & bname.PadRight(14) & BoldOff
                ' The continuation text is padded even when it is empty, so the second label line
                ' always ends with 14 bold spaces.
                stapd = BoldOn & stapd.PadRight(14) & BoldOff
                addline("7.  Status of the dealer [such as  proprietary/partnership/   : " & bname)
                addline("    company/others- (if any specify)                            " & stapd)
            Else
                If bname = 1 Then
                    addline("7.  Status of the dealer [such as  proprietary/partnership/   : ")
                    addline("    company/others- (if any specify)                            ")
                End If
            End If

            addline(" ")
            _rowIndex = _bindingSource6.Find("Flg2", "P18")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            ' "NA", or any text shorter than 15 characters, is printed after the colon on the
            ' label line. Longer text gets the label line on its own and is then passed to
            ' WrdwrpTxt with an indent argument of 4. For example, a 20-character change note
            ' takes the WrdwrpTxt path.
            If (bname = "NA") Or (Len(bname) < 15) Then
                addline("8.  Change in the constitution during the year(if any)        : " & bname)
            Else
                addline("8.  Change in the constitution during the year(if any)        : ")
                bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
                Call WrdwrpTxt(bname, 4, 0)
            End If

            addline(" ")
            ' Each block has its own countline threshold (58 here, 59 before item 11, 52 before
            ' item 12). Once the current line count is past it, the block starts on a new page
            ' instead of being split.
            If countline > 58 Then Call putpagebreak()
            _rowIndex = _bindingSource6.Find("Flg2", "P19")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1")
            ' Same switch as item 7. When Amt1 is 0, "NA" is shown only if _anxSource is empty,
            ' and PartInfoAdt then prints the partner details. When Amt1 is 1, only the two label
            ' lines are printed. Any other value leaves item 9 out.
            If bname = 0 Then
                bname = IIf(_anxSource.Count = 0, "NA", "")
                addline("9.  If not proprietary,indicate name and address of Partners, : " & BoldOn & bname & BoldOff)
                addline("    Directors and share of interest of partners.")
                addline(" ")
                Call PartInfoAdt()
            Else
                If bname = 1 Then
                    addline("9.  If not proprietary,indicate name and address of Partners, : ")
                    addline("    Directors and share of interest of partners.")
                End If
            End If

            addline(" ")
            _rowIndex = _bindingSource6.Find("Flg2", "P110")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1")
            If bname = 0 Then
                ' NatureBuss receives the item number prefix "10. " and prints item 10 itself. The
                ' else branch prints only the bare label, and only when Amt1 is 1.
                Call NatureBuss("10. ")
            Else
                If bname = 1 Then
                    addline("10. Nature of business (Please Specify)                       : ")
                End If
            End If

            addline(" ")
            If countline > 59 Then Call putpagebreak()
            _rowIndex = _bindingSource6.Find("Flg2", "P111")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            bname = IIf(bname = "", "NA", bname)
            ' Same rule as item 8: "NA" or text under 15 characters stays on the label line, this
            ' time in bold, and longer text is word-wrapped under the label.
            If bname = "NA" Or Len(bname) < 15 Then
                addline("11. Details of change in the nature of business (if any)      : " & BoldOn & bname & BoldOff)
            Else
                addline("11. Details of change in the nature of business (if any)      : ")
                bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
                Call WrdwrpTxt(bname, 4, 0)
            End If


            addline(" ")
            If countline > 52 Then Call putpagebreak()
            addline("12. (a) List of books of accounts maintained Computerised/    : ")
            addline("        Manual ( in case books of accounts maintained in a      ")
            addline("        computer  system,  mention  the  books of accounts")
            addline("        generated by such computer system.")
            ' Items 12(a) to (e) each take Txt1 from rows P112A to P112E and wrap it with an
            ' indent argument of 8 under its label. Unlike items 8 and 11, an empty value is not
            ' replaced with "NA" here.
            _rowIndex = _bindingSource6.Find("Flg2", "P112A")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            Call WrdwrpTxt(bname, 8, 0)
            addline(" ")
            addline("    (b) List of books of account examined.")
            _rowIndex = _bindingSource6.Find("Flg2", "P112B")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            Call WrdwrpTxt(bname, 8, 0)
            addline(" ")
            addline("    (c) Method of accounting followed.")
            _rowIndex = _bindingSource6.Find("Flg2", "P112C")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            Call WrdwrpTxt(bname, 8, 0)
            addline(" ")
            addline("    (d) Whether there has been any change in the method of    : ")
            addline("        accounting  followed  in the immediately preceding      ")
            addline("        year, if so details of deviation")
            _rowIndex = _bindingSource6.Find("Flg2", "P112D")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            Call WrdwrpTxt(bname, 8, 0)
            addline(" ")
            addline("    (e) Method of valuation of stock.                         : ")
            _rowIndex = _bindingSource6.Find("Flg2", "P112E")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            Call WrdwrpTxt(bname, 8, 0)
            addline(" ")
            ' The bank table header and rows need countline plus the number of bank rows to stay
            ' at or below 57. If they exceed it, the table starts on a new page.
            If countline + _bankBindingSource.Count > 57 Then Call putpagebreak()
            _rowIndex = _bindingSource6.Find("Flg2", "P113")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1")
            ' When the P113 row's Amt1 is 0, the full bank table is printed. Any other value
            ' prints only the label line, with no table.
            If bname = 0 Then
                addline("13. Particulars of all Bank Accounts :-")
                addline("    --------------------------------------------------------------------------")
                addline(BoldOn & "    Name of Bank                      Branch                   Account No.    " & BoldOff)
                addline("    --------------------------------------------------------------------------")
                ' Columns are built by truncating first and padding second. The bank name keeps up
                ' to 35 characters and is padded to 34, the branch keeps 24 padded to 25, and the
                ' account number keeps 12 padded to 15. For example, the bank name "ABC" becomes
                ' "ABC" followed by 31 spaces.
                For _rowIndex = 0 To _bankBindingSource.Count - 1
                    bname = _bankDataSet.Tables(0).Rows(_rowIndex).Item("bankname")
                    bname = Mid(bname, 1, 35)
                    bname = bname.PadRight(34)
                    bname1 = _bankDataSet.Tables(0).Rows(_rowIndex).Item("branch")
                    bname1 = Mid(bname1, 1, 24)
                    bname1 = bname1.PadRight(25)
                    bname2 = _bankDataSet.Tables(0).Rows(_rowIndex).Item("Acctid")
                    bname2 = Mid(bname2, 1, 12)
                    bname2 = bname2.PadRight(15)
                    addline("    " & BoldOn & bname & bname1 & bname2 & BoldOff)
                Next
                addline("    --------------------------------------------------------------------------")
            Else
                addline("13. Particulars of all Bank Accounts                          : ")
            End If

            addline(" ")
            ' Items 14 to 16 each print a count (Amt1) and an amount (Amt2) from their row. The
            ' exact text "0" becomes "NA". Both values are right-aligned in 11 characters; for
            ' example, 250 prints as eight spaces followed by 250.
            _rowIndex = _bindingSource6.Find("Flg2", "P114")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("14. Tax Invoice for sales issued.(Pl. attach           Total No. : " & bname)
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)
            addline(" ")
            _rowIndex = _bindingSource6.Find("Flg2", "P115")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("15. Retail Invoice for sales issued.(Pl. attach        Total No. : " & bname)
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)
            addline(" ")
            _rowIndex = _bindingSource6.Find("Flg2", "P116")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("16. Total no.of invoices received for purchase         Total No. : " & bname)
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("    Separate list for different series)         Total Amount Rs. : " & bname)
            addline(" ")
            addline("17. Other Information(if any)(specify) : ")
            _rowIndex = _bindingSource6.Find("Flg2", "P117")
            bname = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            ' Item 17 word-wraps the P117 text with an indent argument of 4, with no "NA"
            ' replacement for empty text.
            Call WrdwrpTxt(bname, 4, 0)
            addline(" ")
            Call putpagebreak()

            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(35) & BoldOn & "PART II" & BoldOff & "               TIN : " & bname)
            addline(" ")
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "                                                           Opening     Closing" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "A.  Stock                                           : " & BoldOff)
            ' Part II reads arr3 by fixed position. Positions 1 to 4 are the stock lines, and
            ' positions 0, 5, 6, 13 and 20 are never printed. Column 0 goes under Opening/Purchase
            ' and column 1 under Closing/Debit Note, each right-aligned in 12 characters. For
            ' example, the second P2 row in the table fills line A(a).
            bname = BoldOn & arr3(1)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(1)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Opening Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 & 12 of Guj.      ")
            addline("        VAT Act, 2003.")
            bname = BoldOn & arr3(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(2)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Opening Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 & 12 of     ")
            addline("        Guj. VAT Act, 2003.")
            bname = BoldOn & arr3(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(3)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Closing Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 of Guj.           ")
            addline("        VAT Act, 2003.")
            bname = BoldOn & arr3(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(4)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Closing Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 of  Guj.    ")
            addline("        VAT Act, 2003.")
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "B.  Purchase/Receipt of Goods and Debit Note                        Debit Note" & BoldOff)
            addline(BoldOn & "    transactions(including purchase returns/receipt               transactions" & BoldOff)
            addline(BoldOn & "    returns of goods)Purchase Debit Note transactions     Purchase    /returns" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "(1) Local Purchase                                  " & BoldOff)
            ' Local purchase lines take arr3 positions 7 to 12 in order: (a), (b), the (c) total,
            ' the (d) net purchase, and its (i) and (ii) split.
            bname = BoldOn & arr3(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(7)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) From VAT registered dealers                 : " & bname & bname1)
            bname = BoldOn & arr3(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(8)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) From Others(including unregistered dealers) : " & bname & bname1)
            bname = BoldOn & arr3(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(9)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total [ (a)+(b) ]                           : " & bname & bname1)
            bname = BoldOn & arr3(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(10)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase(Purchase value less debit note : " & bname & bname1)
            addline("        value)")
            bname = BoldOn & arr3(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(11)(1).ToString.PadLeft(12) & BoldOff
            addline("        (i )eligible for input tax credit           : " & bname & bname1)
            addline("            (For details see annexure)")
            bname = BoldOn & arr3(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(12)(1).ToString.PadLeft(12) & BoldOff
            addline("        (ii)not eligible for input tax credit       : " & bname & bname1)
            addline(BoldOn & "(2) Purchase Interstate                               " & BoldOff)
            addline("    (a) (i  )Goods liable to Entry Tax and eligible   ")
            ' Interstate purchase lines take arr3 positions 14 to 19. If there are not enough P2
            ' rows for a position, the lookup raises, and under Resume Next that line repeats the
            ' previous bname.
            bname = BoldOn & arr3(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(14)(1).ToString.PadLeft(12) & BoldOff
            addline("             for input tax credit                   : " & bname & bname1)
            addline("        (ii )Goods liable for entry tax and not       ")
            bname = BoldOn & arr3(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(15)(1).ToString.PadLeft(12) & BoldOff
            addline("             eligible for input tax credit (if any) : " & bname & bname1)
            bname = BoldOn & arr3(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(16)(1).ToString.PadLeft(12) & BoldOff
            addline("        (iii)Total (i+ii)                           : " & bname & bname1)
            bname = BoldOn & arr3(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(17)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others(specify)                             : " & bname & bname1)
            bname = BoldOn & arr3(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(18)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a(iii)+b)                            : " & bname & bname1)
            bname = BoldOn & arr3(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(19)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase (Purchase value less debit not : " & bname & bname1)
            addline("        value)")
            addline(BoldOn & "(3) Interstate Stock Transfer/Consignment Receipt" & BoldOff)
            ' Stock transfers use arr3 positions 21 to 24, imports 25 and 26, other purchases 27
            ' and 28, and the totals and direct expenses 29 to 32.
            bname = BoldOn & arr3(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(21)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Head Office and Branches                    : " & bname & bname1)
            bname = BoldOn & arr3(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(22)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others                                      : " & bname & bname1)
            bname = BoldOn & arr3(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(23)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a + b)                               : " & bname & bname1)
            bname = BoldOn & arr3(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(24)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net stock transfer/consignment              : " & bname & bname1)
            addline(BoldOn & "(4) Imports " & BoldOff)
            bname = BoldOn & arr3(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(25)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Import from outside the Country             : " & bname & bname1)
            bname = BoldOn & arr3(26)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(26)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Net Import (less return)                    : " & bname & bname1)
            addline(BoldOn & "(5) Others " & BoldOff)
            bname = BoldOn & arr3(27)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(27)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Others Purchase(Please specify)             : " & bname & bname1)
            bname = BoldOn & arr3(28)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(28)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others-Net (less return)                    : " & bname & bname1)
            bname = BoldOn & arr3(29)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(29)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(6) Total [1(c)+2(c)+3(c)+4(a)+5(a)]                : " & BoldOff & bname & bname1)
            bname = BoldOn & arr3(30)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(30)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7) Total Net Purchases [1(d)+2(d)+3(d)+4(b)+5(b)]  : " & BoldOff & bname & bname1)
            bname = BoldOn & arr3(31)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(31)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "C.  Direct Expenses as per Trading/P & L Account.   : " & BoldOff & bname & bname1)
            bname = BoldOn & arr3(32)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr3(32)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "D.  Total (Opening Stock as per A+B(7)+C)           : " & BoldOff & bname & bname1)
            addline("-".PadRight(78, "-"))
            ' A forced page break separates the purchase side from the sales side.
            Call putpagebreak()
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "E.  Sales/Issue of finished goods and credit note                  Credit Note" & BoldOff)
            addline(BoldOn & "    Transactions(including Sales Returns / Issue                  transactions" & BoldOff)
            addline(BoldOn & "    Returns of Goods                                         Sales    /returns" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "(1)  Local Sales                                      " & BoldOff)
            ' Section E reads arr4 by fixed position: 2 and 3 for local sales, then 5 to 11, 13 to
            ' 16 and 17 to 25. Positions 0, 1, 4 and 12 are never printed. Column 0 is Sales and
            ' column 1 is Credit Note/returns.
            bname = BoldOn & arr4(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(2)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales                                      : " & bname & bname1)
            bname = BoldOn & arr4(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(3)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Net Sales                                  : " & bname & bname1)
            addline(BoldOn & "(2)  Sales Inter State                                " & BoldOff)
            bname = BoldOn & arr4(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(5)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales against 'C' Forms (except c)         : " & bname & bname1)
            bname = BoldOn & arr4(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(6)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Sales against 'D' Forms                    : " & bname & bname1)
            bname = BoldOn & arr4(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(7)(1).ToString.PadLeft(12) & BoldOff
            addline("     (c) Sales in transit                           : " & bname & bname1)
            bname = BoldOn & arr4(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(8)(1).ToString.PadLeft(12) & BoldOff
            addline("     (d) Sales against I & J Forms                  : " & bname & bname1)
            bname = BoldOn & arr4(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(9)(1).ToString.PadLeft(12) & BoldOff
            addline("     (e) Others (specify commodity wise,taxable     : " & bname & bname1)
            addline("         and non taxable)")
            bname = BoldOn & arr4(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(10)(1).ToString.PadLeft(12) & BoldOff
            addline("     (f) Total [a+b+c+d+e]                          : " & bname & bname1)
            bname = BoldOn & arr4(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(11)(1).ToString.PadLeft(12) & BoldOff
            addline("     (g) Net interstate sales                       : " & bname & bname1)
            addline(BoldOn & "(3)  Inter state Stock transfer/consignment outward : " & BoldOff)
            bname = BoldOn & arr4(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(13)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)To Head office & Branches                   : " & bname & bname1)
            bname = BoldOn & arr4(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(14)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)To Others                                   : " & bname & bname1)
            bname = BoldOn & arr4(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(15)(1).ToString.PadLeft(12) & BoldOff
            addline("     (c)Total [a + b]                               : " & bname & bname1)
            bname = BoldOn & arr4(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(16)(1).ToString.PadLeft(12) & BoldOff
            addline("     (d)Net stock transfer/consignment              : " & bname & bname1)
            addline(BoldOn & "(4)  Export" & BoldOff)
            bname = BoldOn & arr4(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(17)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Exports to outside the country                " & bname & bname1)
            bname = BoldOn & arr4(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(18)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net Exports                                 : " & bname & bname1)
            addline(BoldOn & "(5)  Deemed Export" & BoldOff)
            bname = BoldOn & arr4(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(19)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Deemed Export sale(against form H)            " & bname & bname1)
            bname = BoldOn & arr4(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(20)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net deemed export sale                      : " & bname & bname1)
            addline(BoldOn & "(6)  Other Sales  " & BoldOff)
            bname = BoldOn & arr4(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(21)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Others (specify)                              " & bname & bname1)
            bname = BoldOn & arr4(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(22)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net others                                  : " & bname & bname1)
            bname = BoldOn & arr4(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(23)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7)  Total Sales/Issues                             : " & BoldOff & bname & bname1)
            addline("     [1(a)+2(f)+3(c)+4(a)+5(a)+6(a)]                  ")
            bname = BoldOn & arr4(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(24)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(8)  Net Sales/Issues.                              : " & BoldOff & bname & bname1)
            addline("     [1(b)+2(g)+3(d)+4(b)+5(b)+6(b)]                  ")
            bname = BoldOn & arr4(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr4(25)(1).ToString.PadLeft(12) & BoldOff
            ' Gross profit comes from arr4 position 25, the last S2 position printed in this
            ' statement.
            addline(BoldOn & "F.   Gross Profit as per Trading/P & L Account      : " & BoldOff & bname & bname1)
            addline("-".PadRight(78, "-"))
            addline(" ")
            ' Part III always starts on a new page with its own TIN heading.
            Call putpagebreak()
            bname = _dataSet.Tables(0).Rows(0).Item("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(35) & BoldOn & "PART III" & BoldOff & "              TIN : " & bname)
            addline(BoldOn & padcentre("FINANCIAL RESULTS", 78) & BoldOff)
            addline(" ")
            addline(BoldOn & "1. SUMMARY RESULTS OF TAX" & BoldOff)
            addline(" ")
            addline("-".PadRight(78, "-"))
            addline("SI. No. Particulars                                                     ")
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "1.     Tax Credits as per section 11 & 12 of                 Total         ITC" & BoldOff)
            addline(BoldOn & "       Gujarat VAT Act,2003                                            Claimed" & BoldOff)
            ' Section 1 of Part III prints arr5 column 0 as Total and column 1 as ITC Claimed. On
            ' the four rate lines, column 2 (the turnover) is placed between the label and the
            ' colon.
            bname = BoldOn & arr5(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(2)(1).ToString.PadLeft(12) & BoldOff
            addline("1.1    Input tax paid in local purchase of goods    : " & bname & bname1)
            bname = BoldOn & arr5(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(3)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(3)(2).ToString.PadLeft(12) & BoldOff
            addline("       1% Turnover of Purchase Rs.    " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & arr5(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(4)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(4)(2).ToString.PadLeft(12) & BoldOff
            addline("       4% Turnover of Purchase Rs.    " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & arr5(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(5)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(5)(2).ToString.PadLeft(12) & BoldOff
            addline("       12.5% Turnover of Purchase Rs. " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & arr5(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(6)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(6)(2).ToString.PadLeft(12) & BoldOff
            addline("       Other Turnover of Purchase Rs. " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & arr5(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(7)(1).ToString.PadLeft(12) & BoldOff
            addline("1.2    Purchase tax paid                            : " & bname & bname1)
            bname = BoldOn & arr5(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(8)(1).ToString.PadLeft(12) & BoldOff
            addline("1.3    Entry Tax paid                               : " & bname & bname1)
            bname = BoldOn & arr5(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(9)(1).ToString.PadLeft(12) & BoldOff
            addline("1.4    Tax Amount eligible for tax credit on        : " & bname & bname1)
            addline("       opening stock under S. 12)")
            bname = BoldOn & arr5(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(10)(1).ToString.PadLeft(12) & BoldOff
            addline("1.5    Others if any (specify)                      : " & bname & bname1)
            bname = BoldOn & arr5(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(11)(1).ToString.PadLeft(12) & BoldOff
            addline("1.6    Input tax credit brought forward (carried    : " & bname & bname1)
            addline("       forward from previous year)")
            bname = BoldOn & arr5(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(12)(1).ToString.PadLeft(12) & BoldOff
            addline("1.7    Total  (1.1 to 1.6)                          : " & bname & bname1)
            bname = BoldOn & arr5(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(13)(1).ToString.PadLeft(12) & BoldOff
            addline("1.8    Deduct input tax credit required to be       : " & bname & bname1)
            addline("       reduced as per Section 11")
            bname = BoldOn & arr5(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(14)(1).ToString.PadLeft(12) & BoldOff
            addline("1.9    Net Amount for tax credit (1.7 - 1.8)        : " & bname & bname1)
            addline(BoldOn & "2.     Output Tax                                   : " & BoldOff)
            ' The output tax lines print only column 0, with column 2 as the turnover on the rate
            ' lines. Column 1 of arr5 positions 16 to 28 is not printed.
            bname = BoldOn & arr5(16)(0).ToString.PadLeft(12) & BoldOff
            addline("2.1    Tax Due/collected on sales Turnover of sale  : " & bname)
            bname = BoldOn & arr5(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(17)(2).ToString.PadLeft(12) & BoldOff
            addline("       1% Turnover of Sale     Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & arr5(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(18)(2).ToString.PadLeft(12) & BoldOff
            addline("       4% Turnover of Sale     Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & arr5(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(19)(2).ToString.PadLeft(12) & BoldOff
            addline("       12.5% Turnover of Sale  Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & arr5(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & arr5(20)(2).ToString.PadLeft(12) & BoldOff
            addline("       Other Turnover of Sale  Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & arr5(21)(0).ToString.PadLeft(12) & BoldOff
            addline("2.2    Entry Tax paid/Payable                       : " & bname)
            bname = BoldOn & arr5(22)(0).ToString.PadLeft(12) & BoldOff
            addline("2.3    Purchase tax paid/payable                    : " & bname)
            bname = BoldOn & arr5(23)(0).ToString.PadLeft(12) & BoldOff
            addline("2.4    Others if any (specify)                      : " & bname)
            bname = BoldOn & arr5(24)(0).ToString.PadLeft(12) & BoldOff
            addline("2.5    Total out put tax paid/payable (2.1 to 2.4)  : " & bname)
            bname = BoldOn & arr5(25)(0).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "3.     Net tax payable/creditable                   : " & BoldOff & bname)
            addline(BoldOn & "       (Total of output tax-Total of input tax)       " & BoldOff)
            bname = BoldOn & arr5(26)(0).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "4.     Tax Due on interstate sales                  : " & BoldOff & bname)
            bname = BoldOn & arr5(27)(0).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "5.     Net tax payable/Creditable                   : " & BoldOff & bname)
            bname = BoldOn & arr5(28)(0).ToString.PadLeft(12) & BoldOff
            addline("6.     Excess input tax credit carried forward      : " & bname)
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline(BoldOn & "2. DETAILS OF REFUNDS" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("SI. No.  Particulars                                                Amount Due")
            addline("-".PadRight(78, "-"))
            ' Refund lines use arr5 positions 30 to 37, column 0 only. Position 29 is skipped.
            bname = BoldOn & arr5(30)(0).ToString.PadLeft(12) & BoldOff
            addline("1.       On Export                                              : " & bname)
            bname = BoldOn & arr5(31)(0).ToString.PadLeft(12) & BoldOff
            addline("2.       On Inter State sales                                   : " & bname)
            bname = BoldOn & arr5(32)(0).ToString.PadLeft(12) & BoldOff
            addline("3.       On Inter State Stock Transfer                          : " & bname)
            bname = BoldOn & arr5(33)(0).ToString.PadLeft(12) & BoldOff
            addline("4.       On unadjusted & Excess tax Credit not Carried forward  : " & bname)
            bname = BoldOn & arr5(34)(0).ToString.PadLeft(12) & BoldOff
            addline("5.       On Excess unadjusted payment of tax due to any reason  : " & bname)
            bname = BoldOn & arr5(35)(0).ToString.PadLeft(12) & BoldOff
            addline("6.       Total                                                  : " & bname)
            bname = BoldOn & arr5(36)(0).ToString.PadLeft(12) & BoldOff
            addline("7.       Refund Effected                                        : " & bname)
            bname = BoldOn & arr5(37)(0).ToString.PadLeft(12) & BoldOff
            addline("8.       Balance Outstanding                                    : " & bname)
            addline("-".PadRight(78, "-"))
            Call putpagebreak()
            addline(BoldOn & "3. STATEMENT OF TAXES ETC PAID/PAYABLE/REMITTED DUIRNG THE YEAR" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("SI. Particulars                                 Amount Amount paid/    Balance")
            addline("No.                                            payable    remitted     payable")
            addline("-".PadRight(78, "-"))
            ' Statement 3 uses arr5 positions 39 to 43 and 45 to 51, skipping 44. Columns 0, 1 and
            ' 2 go under Amount payable, Amount paid and Balance, padded to 11, 12 and 12
            ' characters so the three figures fit within the 78-character width.
            bname = BoldOn & arr5(39)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(39)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(39)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "1. VAT Act                               : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(40)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(40)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(40)(2).ToString.PadLeft(12) & BoldOff
            addline("2. CST Act                               : " & bname & bname1 & bname2)
            bname = BoldOn & arr5(41)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(41)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(41)(2).ToString.PadLeft(12) & BoldOff
            addline("3. Entry Tax Act                         : " & bname & bname1 & bname2)
            bname = BoldOn & arr5(42)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(42)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(42)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "4. Others (Speicfy)                      : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(43)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(43)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(43)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "5. Total                                 : " & BoldOff & bname & bname1 & bname2)
            addline(BoldOn & "   Sub Details under VAT Act.             " & BoldOff)
            bname = BoldOn & arr5(45)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(45)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(45)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " a)VAT                                   : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(46)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(46)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(46)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " b)Purchase Tax                          : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(47)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(47)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(47)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " c)Amount paid for voluntary registration" & BoldOff & ":" & bname & bname1 & bname2)
            bname = BoldOn & arr5(48)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(48)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(48)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " d)Interest                              : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(49)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(49)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(49)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " e)Penalty                               : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(50)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(50)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(50)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " f)Others (specify)                      : " & BoldOff & bname & bname1 & bname2)
            bname = BoldOn & arr5(51)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & arr5(51)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & arr5(51)(2).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & " g)Total                                 : " & BoldOff & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            ' The place (Printft2t) and the date (Printft1t) are underlined and padded to 15
            ' characters for the auditor's signature block.
            bname = BoldOn & UnderlineOn & Printft2t.PadRight(15) & UnderlineOff & BoldOff
            addline("Place : " & bname & "  (Signature of the dealer)  (Signature of the Auditor)")
            bname = BoldOn & UnderlineOn & Printft1t.PadRight(15) & UnderlineOff & BoldOff
            ' The auditor's name and number are looked up with the "Flg" column (codes GEN25 and
            ' GEN26) rather than Flg2, and their Txt1 values are padded to 25 and 15 characters.
            _rowIndex = _bindingSource6.Find("Flg", "GEN25")
            bname1 = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
            bname1 = BoldOn & bname1.PadRight(25) & BoldOff

            addline("Date  : " & bname & "                      Name : " & bname1)

            _rowIndex = _bindingSource6.Find("Flg", "GEN26")
            ' Fifteen blanks stand in for the date column, so "Number" lines up under "Name" on
            ' the line above.
            bname = Space(15)
            bname1 = _dataSet6.Tables(0).Rows(_rowIndex).Item("txt1")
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
            ' The dealer's submission block reuses the place and date values. The name (Printft3t)
            ' is cut to 25 characters before padding, so a longer name cannot push the line past
            ' its columns.
            bname = BoldOn & Printft2t.PadRight(15) & BoldOff
            bname1 = BoldOn & Mid(Printft3t, 1, 25).PadRight(25) & BoldOff
            addline("Place : " & bname & "                    Name   : " & bname1)
            addline(" ")
            bname = BoldOn & Printft1t.PadRight(15) & BoldOff
            addline("Date  : " & bname & "       Signature of Dealer : _________________________")
            bname = BoldOn & Printft4t.PadRight(25) & BoldOff
            addline("                                      Designation : " & bname)
            addline("-".PadRight(78, "-"))

            ' The AdtNotes2.txt notes are added only if the file exists, starting on a new page.
            ' Lines longer than 78 characters go to MultLnNotes, shorter ones are added as they
            ' are, and empty lines are added as a single space.
            If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt") Then
                Call putpagebreak()
                Dim PSLines5() As String
                PSLines5 = File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt")
                For _rowIndex = 0 To PSLines5.Length - 1
                    If PSLines5(_rowIndex) <> "" Then
                        If PSLines5(_rowIndex).ToString.Length > 78 Then
                            Call MultLnNotes(PSLines5(_rowIndex))
                        Else
                            addline(PSLines5(_rowIndex))
                        End If
                    Else
                        addline(" ")
                    End If
                Next
            End If

            ' WTHTANNX prints the full statement without annexures. Any other type that reaches
            ' this point gets the three annexure routines and AdtNotes3.txt. That file is
            ' processed with the same 78-character and blank-line rules as AdtNotes2.txt, but it
            ' is opened without an existence check.
            If PrnType <> "WTHTANNX" Then

                Call AudChallDet()
                Call AudAnnex()
                Call AudCommDet()
                Dim PSLines1() As String
                PSLines1 = File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes3.txt")
                For _rowIndex = 0 To PSLines1.Length - 1
                    If PSLines1(_rowIndex) <> "" Then
                        If PSLines1(_rowIndex).ToString.Length > 78 Then
                            Call MultLnNotes(PSLines1(_rowIndex))
                        Else
                            addline(PSLines1(_rowIndex))
                        End If
                    Else
                        addline(" ")
                    End If
                Next
            End If
        End If
    End Sub
End Class
