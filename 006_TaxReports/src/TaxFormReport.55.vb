Option Strict Off
Option Explicit On
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Before calling, _dataSet6, _dataSet and _bankDataSet must be loaded. The binding sources
    ''' must list rows in the same order as Tables(0), because counts and Find positions from the
    ''' binding source are used directly as row indexes into the table.
    ''' </summary>
    Sub SubAuditA()
        '*** Performa A ***
        On Error Resume Next

        ' Each array holds string rows copied from _dataSet6: mArr holds GEN rows, mArr1 P1 rows,
        ' MArr2 P2 rows, MArr3 S2 rows and mArr4 P3 rows. Each row is itself a small String array,
        ' so an entry is read as array(row)(field).
        Dim mArr() As Array, mArr1() As Array, MArr2() As Array, MArr3() As Array, mArr4() As Array
        ' m5Pos starts at 2, so the first kept P1 row lands at mArr1(2) and slots 0 and 1 stay
        ' unassigned. The other counters start at 0 by default.
        Dim currRow As Integer, m5Pos As Integer = 2
        Dim BNotEligCNCred As Integer
        ' lBs2 counts S2 rows stored in MArr3, and lBp3 counts P3 rows stored in mArr4. Each
        ' counter always equals the next free index of its array.
        Dim lBs2 As Integer, lBp3 As Integer 'LastBufferWork
        Dim Alines As Array, Alines1 As Array, Alines2 As Array
        Dim AStr As String
        ' A single pass tests each row against every prefix. A row lands in more than one array
        ' only if its code starts with more than one of the tested prefixes.
        For _rowIndex = 0 To _bindingSource6.Count - 1
            ' Only the first three characters of Flg1 are compared, so codes such as GEN25 and
            ' GEN26 all fall into this bucket.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 3) = "GEN" Then
                ' ReDim Preserve grows the array to exactly currRow + 1 slots, keeping earlier
                ' rows, so after the loop currRow equals the number of GEN rows.
                ReDim Preserve mArr(currRow)
                ' A fresh five-slot row is created on every match, so each array entry refers to
                ' its own storage instead of one shared buffer.
                Dim genRow(4) As String
                mArr(currRow) = genRow
                mArr(currRow)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                mArr(currRow)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                mArr(currRow)(2) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                mArr(currRow)(3) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                mArr(currRow)(4) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Dt1").ToString
                currRow += 1 ' Increment array pointer
            End If

            ' The two-character test also matches the per-question keys looked up later, such as
            ' P14C, P15 and P110. Rows whose Txt1 is exactly "AUTO" are left out of mArr1.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "P1" Then
                If _dataSet6.Tables(0).Rows(_rowIndex).Item("Txt1") <> "AUTO" Then
                    ' Because m5Pos starts at 2, the first kept P1 row makes the array three slots
                    ' long, indexes 0 to 2.
                    ReDim Preserve mArr1(m5Pos)
                    Dim p1Row(3) As String
                    mArr1(m5Pos) = p1Row
                    mArr1(m5Pos)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                    mArr1(m5Pos)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                    mArr1(m5Pos)(2) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                    mArr1(m5Pos)(3) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Txt1").ToString
                    m5Pos += 1
                End If
            End If
            ' The nth P2 row in table order, counted from 0, becomes MArr2(n). Part II later
            ' prints MArr2(1) to MArr2(4) and MArr2(7) to MArr2(18) on fixed lines, so the row
            ' order in the table decides which label each amount appears under.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "P2" Then
                ReDim Preserve MArr2(BNotEligCNCred)
                ' Three slots are allocated, but only fields 0 and 1 (Amt1 and Amt2) are filled
                ' for P2 rows.
                Dim p2Row(2) As String
                MArr2(BNotEligCNCred) = p2Row
                MArr2(BNotEligCNCred)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                MArr2(BNotEligCNCred)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                BNotEligCNCred = BNotEligCNCred + 1
            End If
            'For Sales
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "S2" Then
                ' S2 rows fill MArr3 by order in the same way. Part II prints MArr3(2) to MArr3(8)
                ' under the sales headings.
                ReDim Preserve MArr3(lBs2)
                Dim s2Row(2) As String
                MArr3(lBs2) = s2Row
                MArr3(lBs2)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                MArr3(lBs2)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                lBs2 = lBs2 + 1
            End If
            ' P3 rows keep three amounts. Part III prints Amt1 and Amt2 as the two right-hand
            ' columns and, on turnover and payment lines, uses Amt3 as well.
            If Mid(_dataSet6.Tables(0).Rows(_rowIndex).Item("Flg1"), 1, 2) = "P3" Then
                ReDim Preserve mArr4(lBp3)
                Dim p3Row(2) As String
                mArr4(lBp3) = p3Row
                mArr4(lBp3)(0) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt1").ToString
                mArr4(lBp3)(1) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt2").ToString
                mArr4(lBp3)(2) = _dataSet6.Tables(0).Rows(_rowIndex).Item("Amt3").ToString
                lBp3 = lBp3 + 1
            End If
        Next

        ' Each array is passed to ConvIntoNA together with the highest field index of its rows: 4
        ' for the five-field GEN rows, 3 for P1 and 2 for the three-slot P2, S2 and P3 rows. This
        ' happens before any value is printed.
        ConvIntoNA(mArr, 4)
        ConvIntoNA(mArr1, 3)
        ConvIntoNA(MArr2, 2)
        ConvIntoNA(MArr3, 2)
        ConvIntoNA(mArr4, 2)
        ' addtoplines runs before any report text is added, so its output precedes every PrnType
        ' branch below.
        addtoplines(PSTop, str, PSLines, pstopm)
        ' For FORM217 only the HeadAudit header, built from the GEN rows, is produced, and the
        ' method stops there.
        If PrnType = "FORM217" Then
            HeadAudit(mArr)
            Exit Sub
        ElseIf PrnType = "ANNEXURES" Then
            ' In ANNEXURES mode the three annexure sections print, then each line of AdtNotes3.txt
            ' is added as is. Unlike the loop at the end, there is no wrapping of long lines and
            ' no replacement of empty lines.
            AudChallDet()
            AudAnnex()
            AudCommDet()
            AStr = StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes3.txt"
            Alines = System.IO.File.ReadAllLines(AStr)
            For _rowIndex = 0 To Alines.Length - 1
                addline(Alines(_rowIndex))
            Next
            Exit Sub
        End If
        ' In every other mode the header prints first and the statement starts on a new page.
        HeadAudit(mArr)
        putpagebreak()

        Dim mName As String, m4Name As String
        mName = "STATEMENT OF PARTICULARS - A"

        Dim m3Name As String
        m3Name = "(For Traders engaged in local sales & purchases only)"

        addline(Space(25) & BoldOn & mName & BoldOff)
        ' padcentre centres the subtitle within 78 columns, the width used by every ruled line in
        ' this report.
        addline(BoldOn & padcentre(m3Name, 78) & BoldOff)

        ' The TIN is padded to 15 characters before the bold codes are added, so the padding sits
        ' inside the bold span.
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = bname.PadRight(15)
        bname = BoldOn & bname & BoldOff
        m4Name = Space(36) & BoldOn & "PART I" & BoldOff & "               TIN : " & bname
        addline(m4Name)
        addline(BoldOn & padcentre("GENERAL INFORMATION", 78) & BoldOff)

        ' The & operator binds more loosely than +, so Val(FinancialYear) + 1 is computed first.
        ' For FinancialYear Y this prints "Y-(Y+1)" with a period from 01/04/Y to 31/03/(Y+1).
        bname = FinancialYear & "-" & Val(FinancialYear) + 1
        bname = bname.PadRight(12)
        bname = UnderlineOn & bname & UnderlineOff
        bname1 = "01/04/" & FinancialYear
        bname1 = bname1.PadRight(10)
        bname1 = UnderlineOn & bname1 & UnderlineOff
        bname2 = "31/03/" & Val(FinancialYear) + 1
        bname2 = bname2.PadRight(10)
        bname2 = UnderlineOn & bname2 & UnderlineOff

        addline("Period under audit for the year " & bname & " (From " & bname1 & " to " & bname2 & ")")
        addline("-".PadRight(78, "-"))

        addline(" ")
        addline("1.  Name of the Dealer :")
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        ' The dealer name is padded to 50 characters and wrapped in both double-width and bold
        ' codes.
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
        addline("    " & bname)

        addline(" ")
        addline("2.  Address with phone, Fax, E-mail etc(of the principal place of business)")
        PrnAdtAddr()

        ' Heading 3 shows "NA" when _anx3Source has no rows. Otherwise a blank stands in, and
        ' GetBranchState prints the details below the heading.
        bname = IIf(_anx3Source.Count > 0, " ", "NA")
        addline("3.  Name and Address of Branch(es)/Godown(s)/and manufacturing: " & BoldOn & bname & BoldOff)
        addline("    unit(s) (if any) within the State of Gujarat.")
        GetBranchState()

        addline("4.  Other Identification No.s")
        ' Each identification number prints as "NA" when its field is an empty string, and is
        ' padded to 14 characters inside bold codes. The same blank-to-NA rule is used for the
        ' P14C answer below.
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
        Dim matchRow%
        ' Find returns the binding-source position of the first row whose Flg1 equals the key, and
        ' that position is used directly as a table row index. BindingSource.Find returns -1 when
        ' no row matches, in which case the row read fails and is skipped.
        matchRow = _bindingSource6.Find("Flg1", "P14C")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("txt1")
        bname = IIf(bname = "", "NA", bname)
        bname = BoldOn & bname.PadRight(14) & BoldOff
        addline("    (c)Any other                                              : " & bname)

        ' Amt1 of the P15 row acts as a switch. 0 prints the dealer's status, 1 prints the labels
        ' with no answer, and any other value prints nothing for item 5. Items 7, 8 and 10 use the
        ' same pattern with P17, P18 and P110.
        matchRow = _bindingSource6.Find("Flg1", "P15")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")
        If bname = 0 Then
            Dim z As String
            z = ""
            bname4 = _dataSet.Tables(0).Rows(0).Item("status")
            bname = status(bname4)
            ' For status code 1, the text returned by status is split across two lines. The first
            ' four characters go on the first line, and everything from the sixth character on
            ' goes on the second line. For example, "ABCD EFGH" prints "ABCD" and then "EFGH",
            ' dropping the fifth character.
            If bname4 = 1 Then
                z = Mid(bname, 6, bname.Length - 5)
                bname = Mid(bname, 1, 4)
            End If
            bname = BoldOn & bname.PadRight(14) & BoldOff
            z = BoldOn & z.PadRight(14) & BoldOff
            addline("5.  Status of the dealer [such as  proprietary/partnership/   : " & bname)
            addline("    company/others- (if any specify)                            " & z)
        ElseIf bname = 1 Then
            ' With the switch set to 1, the heading lines print with an empty answer.
            addline("5.  Status of the dealer [such as  proprietary/partnership/   : ")
            addline("    company/others- (if any specify)                            ")
        End If
        matchRow = _bindingSource6.Find("Flg1", "P16")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("txt1")
        bname = IIf(bname = "", "NA", bname)
        ' Answers that are "NA" or shorter than 15 characters fit on the label line. Longer text
        ' re-reads the raw txt1, skipping the NA substitution, and is passed to WrdwrpTxt under an
        ' empty label.
        If bname = "NA" Or (Len(bname)) < 15 Then
            addline("6.  Change in the constitution during the year(if any)        : " & bname)
        Else
            addline("6.  Change in the constitution during the year(if any)        : ")
            bname = _dataSet6.Tables(0).Rows(matchRow).Item("txt1")
            WrdwrpTxt(bname, 4, 0)
        End If
        ' A page break is forced once countline passes 58 here, and once it passes 52 before item
        ' 9, whose four fixed heading lines and wrapped answers follow.
        If countline > 58 Then
            putpagebreak()
        End If

        matchRow = _bindingSource6.Find("Flg1", "P17")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")
        If bname = 0 Then
            ' Heading 7 shows "NA" when _anxSource is empty. PartInfoAdt then prints the partner
            ' details.
            bname = IIf(_anxSource.Count = 0, "NA", "")
            addline("7.  If not proprietary,indicate name and address of Partners, : " & BoldOn & bname & BoldOff)
            addline("    Directors and share of interest of partners.")
            PartInfoAdt()
        ElseIf bname = 1 Then
            addline("7.  If not proprietary,indicate name and address of Partners, : ")
            addline("    Directors and share of interest of partners.")
        End If

        matchRow = _bindingSource6.Find("Flg1", "P18")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")
        If bname = 0 Then
            ' NatureBuss receives the item label "8.  ", which it prints along with the business
            ' details.
            NatureBuss("8.  ")
        ElseIf bname = 1 Then
            addline("8.  Nature of business (Please Specify)                       : NA")
        End If

        If countline > 52 Then
            putpagebreak()
        End If


        ' Items 9(a) to 9(e) each print fixed label lines and then the txt1 of the matching P19A
        ' to P19E row through WrdwrpTxt. CStr turns the object value into text first.
        addline("9.  (a) List of books of accounts maintained Computerised/    : ")
        addline("        Manual ( in case books of accounts maintained in a      ")
        addline("        computer  system,  mention  the  books of accounts")
        addline("        generated by such computer system.")
        matchRow = _bindingSource6.Find("Flg1", "P19A")
        WrdwrpTxt(CStr(_dataSet6.Tables(0).Rows(matchRow).Item("txt1")), 8, 0)

        addline("    (b) List of books of account examined                     : ")
        matchRow = _bindingSource6.Find("Flg1", "P19B")
        WrdwrpTxt(CStr(_dataSet6.Tables(0).Rows(matchRow).Item("txt1")), 8, 0)

        addline("    (c) Method of accounting followed                         : ")
        matchRow = _bindingSource6.Find("Flg1", "P19C")
        WrdwrpTxt(CStr(_dataSet6.Tables(0).Rows(matchRow).Item("txt1")), 8, 0)

        addline("    (d) Whether there has been any change  in the method  of  : ")
        addline("        accounting followed in the immediately preceding year,  ")
        addline("        if so details of deviation")
        matchRow = _bindingSource6.Find("Flg1", "P19D")
        WrdwrpTxt(CStr(_dataSet6.Tables(0).Rows(matchRow).Item("txt1")), 8, 0)

        addline("    (e) Method of valuation of stock.                         : ")
        matchRow = _bindingSource6.Find("Flg1", "P19E")
        WrdwrpTxt(CStr(_dataSet6.Tables(0).Rows(matchRow).Item("txt1")), 8, 0)

        ' The bank table prints one line per bank row, so the bank row count is added to countline
        ' to decide whether the whole table fits before the next page break.
        If (countline + _bankBindingSource.Count) > 57 Then
            putpagebreak()
        End If

        matchRow = _bindingSource6.Find("Flg1", "P110")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")

        If bname = 0 Then
            addline("10. Particulars of all Bank Accounts :-")
            addline("    --------------------------------------------------------------------------")
            addline(BoldOn & "    Name of Bank                      Branch                   Account No.    " & BoldOff)
            addline("    --------------------------------------------------------------------------")
            ' Each bank line uses fixed columns. The bank name is cut to 35 characters and padded
            ' to 34, the branch is cut to 24 and padded to 25, and the account id is cut to 12 and
            ' padded to 15.
            For _rowIndex = 0 To _bankBindingSource.Count - 1
                bname = _bankDataSet.Tables(0).Rows(_rowIndex).Item("bankname")
                bname = Mid(bname, 1, 35).PadRight(34)
                bname1 = _bankDataSet.Tables(0).Rows(_rowIndex).Item("branch")
                bname1 = Mid(bname1, 1, 24).PadRight(25)
                bname2 = _bankDataSet.Tables(0).Rows(_rowIndex).Item("Acctid")
                bname2 = Mid(bname2, 1, 12).PadRight(15)
                addline("    " & BoldOn & bname & bname1 & bname2 & BoldOff)
            Next
            ' When there are no bank rows, one blank line keeps the two rules apart.
            If _bankBindingSource.Count = 0 Then
                addline(" ")
            End If
            addline("    --------------------------------------------------------------------------")
        ElseIf bname = 1 Then
            addline("10. Particulars of all Bank Accounts                          : ")
        End If

        ' Items 11 to 13 read a count from Amt1 and an amount from Amt2. A value whose text is "0"
        ' prints as "NA", and each value is right-aligned in 11 columns inside bold codes.
        matchRow = _bindingSource6.Find("Flg1", "P111")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")
        bname = IIf(bname = "0", "NA", bname)
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("11. Tax Invoice for sales issued.(Pl. attach           Total No. : " & bname)

        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt2")
        bname = IIf(bname = "0", "NA", bname)
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    Separate list for different series)         Total Amount Rs. : " & bname)

        matchRow = _bindingSource6.Find("Flg1", "P112")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")
        bname = IIf(bname = "0", "NA", bname)
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("12. Retail Invoice for sales issued.(Pl. attach        Total No. : " & bname)

        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt2")
        bname = IIf(bname = "0", "NA", bname)
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    Separate list for different series)         Total Amount Rs. : " & bname)
        matchRow = _bindingSource6.Find("Flg1", "P113")
        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt1")
        bname = IIf(bname = "0", "NA", bname)
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("13. Total no.of invoices received for purchases.       Total No. : " & bname)

        bname = _dataSet6.Tables(0).Rows(matchRow).Item("Amt2")
        bname = IIf(bname = "0", "NA", bname)
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("                                                Total Amount Rs. : " & bname)
        addline("14. Other Information(if any)(specify) : ")

        matchRow = _bindingSource6.Find("Flg1", "P114")
        ' Free text for item 14 comes from the P114 row and is wrapped by WrdwrpTxt.
        WrdwrpTxt(CStr(_dataSet6.Tables(0).Rows(matchRow).Item("txt1")), 4, 0)

        ' Part II starts on a new page with the same TIN line as Part I. Each row below prints
        ' field 0 and field 1 of one MArr2 or MArr3 entry as two 12-wide right-aligned columns.
        putpagebreak()
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = bname.PadRight(15)
        bname = BoldOn & bname & BoldOff
        m4Name = Space(35) & BoldOn & "PART II" & BoldOff & "               TIN : " & bname
        addline(m4Name)
        addline(BoldOn & padcentre("FOR TRADING ACTIVITY ONLY", 78) & BoldOff)
        addline(" ")
        addline("-".PadRight(78, "-"))

        addline(BoldOn & "                                                           Opening     Closing" & BoldOff)
        addline("-".PadRight(78, "-"))


        addline(BoldOn & "A.  Stock                                           : " & BoldOff)
        ' MArr2(1) is the second P2 row in table order. Index 0 and indexes 5 and 6 are never
        ' printed in Part II.
        bname = BoldOn & MArr2(1)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(1)(1).ToString.PadLeft(12) & BoldOff
        addline("    (a) Opening Stock of Goods eligible for input   : " & bname & bname1)
        addline("        tax credit under section 11 & 12 of Guj.      ")
        addline("        VAT Act, 2003.")

        bname = BoldOn & MArr2(2)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(2)(1).ToString.PadLeft(12) & BoldOff
        addline("    (b) Opening Stock of Goods not eligible for     : " & bname & bname1)
        addline("        input tax credit under section 11 & 12 of     ")
        addline("        Guj. VAT Act, 2003.")

        bname = BoldOn & MArr2(3)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(3)(1).ToString.PadLeft(12) & BoldOff
        addline("    (c) Closing Stock of Goods eligible for input   : " & bname & bname1)
        addline("        tax credit under section 11 of Guj.          ")
        addline("        VAT Act, 2003.")

        bname = BoldOn & MArr2(4)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(4)(1).ToString.PadLeft(12) & BoldOff
        addline("    (d) Closing Stock of Goods not eligible for     : " & bname & bname1)
        addline("        input tax credit under section 11 of Guj.     ")
        addline("        VAT Act, 2003.")

        addline("-".PadRight(78, "-"))
        addline(BoldOn & "B.  Purchase/Receipt of Goods and Debit Note                        Debit Note" & BoldOff)
        addline(BoldOn & "    transactions(including purchase returns/receipt               transactions" & BoldOff)
        addline(BoldOn & "    returns of goods)Purchase Debit Note transactions     Purchase    /returns" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "(1) Local Purchase                                  " & BoldOff)

        ' Local purchase figures start at MArr2(7). For example, the eighth P2 row feeds line (a),
        ' "From VAT registered dealers".
        bname = BoldOn & MArr2(7)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(7)(1).ToString.PadLeft(12) & BoldOff
        addline("    (a) From VAT registered dealers                 : " & bname & bname1)

        bname = BoldOn & MArr2(8)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(8)(1).ToString.PadLeft(12) & BoldOff
        addline("    (b) From Others(including unregistered dealers) : " & bname & bname1)

        bname = BoldOn & MArr2(9)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(9)(1).ToString.PadLeft(12) & BoldOff
        addline("    (c) Total [ (a)+(b) ]                           : " & bname & bname1)

        bname = BoldOn & MArr2(10)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(10)(1).ToString.PadLeft(12) & BoldOff
        addline("    (d) Net purchase(Purchase value less debit note : " & bname & bname1)
        addline("        value)")

        bname = BoldOn & MArr2(11)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(11)(1).ToString.PadLeft(12) & BoldOff
        addline("    (e) (i )eligible for input tax credit           : " & bname & bname1)
        addline("            (For details see annexure)")

        bname = BoldOn & MArr2(12)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(12)(1).ToString.PadLeft(12) & BoldOff
        addline("        (ii)not eligible for input tax credit       : " & bname & bname1)

        addline(BoldOn & "(2) Others " & BoldOff)

        bname = BoldOn & MArr2(13)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(13)(1).ToString.PadLeft(12) & BoldOff
        addline("    (a) Others Purchase(pleas specify)              : " & bname & bname1)

        bname = BoldOn & MArr2(14)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(14)(1).ToString.PadLeft(12) & BoldOff
        addline("    (b) Others-Net (less return)                    : " & bname & bname1)

        bname = BoldOn & MArr2(15)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(15)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "(3) Total [1(c)+2(a)]                               : " & BoldOff & bname & bname1)

        bname = BoldOn & MArr2(16)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(16)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "(4) Total Net Purchases [1(d)+2(b)]                 : " & BoldOff & bname & bname1)

        bname = BoldOn & MArr2(17)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(17)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "C.  Direct Expenses as per Trading/P & L Account.   : " & BoldOff & bname & bname1)

        bname = BoldOn & MArr2(18)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr2(18)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "D.  Total (Opening Stock as per A+B(4)+C)           : " & BoldOff & bname & bname1)
        addline("-".PadRight(78, "-"))

        addline(BoldOn & "E.  Sales/Issue of finished goods and credit note                  Credit Note" & BoldOff)
        addline(BoldOn & "    Transactions(including Sales Returns / Issue                  transactions" & BoldOff)
        addline(BoldOn & "    Returns of Goods                                         Sales    /returns" & BoldOff)
        addline("-".PadRight(78, "-"))

        addline(BoldOn & "(1)  Local Sales                                      " & BoldOff)
        ' Sales lines read MArr3(2) to MArr3(8). MArr3(8) goes on line F, the gross profit row.
        bname = BoldOn & MArr3(2)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(2)(1).ToString.PadLeft(12) & BoldOff
        addline("     (a) Sales                                      : " & bname & bname1)

        bname = BoldOn & MArr3(3)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(3)(1).ToString.PadLeft(12) & BoldOff
        addline("     (b) Net Sales                                  : " & bname & bname1)



        addline(BoldOn & "(2)  Other Sales  " & BoldOff)

        bname = BoldOn & MArr3(4)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(4)(1).ToString.PadLeft(12) & BoldOff
        addline("     (a)Others (specify)                              " & bname & bname1)

        bname = BoldOn & MArr3(5)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(5)(1).ToString.PadLeft(12) & BoldOff
        addline("     (b)Net others                                  : " & bname & bname1)

        bname = BoldOn & MArr3(6)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(6)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "(3)  Total Sales/Issues [1(a)+2(a)]                 : " & BoldOff & bname & bname1)

        bname = BoldOn & MArr3(7)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(7)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "(4)  Net Sales/Issues   [1(b)+2(b)]                 : " & BoldOff & bname & bname1)

        bname = BoldOn & MArr3(8)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & MArr3(8)(1).ToString.PadLeft(12) & BoldOff
        addline(BoldOn & "F.   Gross Profit as per Trading/P & L Account      : " & BoldOff & bname & bname1)

        addline("-".PadRight(78, "-"))
        addline(" ")

        ' Part III also begins on a fresh page. Its figures all come from mArr4, read at fixed
        ' indexes from 2 to 36.
        putpagebreak()
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = bname.PadRight(15)
        bname = BoldOn & bname & BoldOff
        m4Name = Space(35) & BoldOn & "PART III" & BoldOff & "              TIN : " & bname
        addline(m4Name)
        addline(BoldOn & padcentre("FINANCIAL RESULTS", 78) & BoldOff)
        addline(" ")
        addline(BoldOn & "1. SUMMARY RESULTS OF TAX" & BoldOff)
        addline(" ")
        addline("-".PadRight(78, "-"))
        addline("SI. No. Particulars                                                     ")
        addline("-".PadRight(78, "-"))

        addline("1.     Tax Credits as per section 11 & 12 of                 Total         ITC")
        addline("       Gujarat VAT Act,2003                                            Claimed")
        ' On the input-tax lines, field 0 prints in the Total column and field 1 in the ITC
        ' Claimed column.
        bname = BoldOn & mArr4(2)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(2)(1).ToString.PadLeft(12) & BoldOff
        addline("1.1    Input tax paid in local purchase of goods    : " & bname & bname1)
        ' The rate lines also print field 2 (Amt3) as the purchase turnover inside the label,
        ' before the colon. For example, mArr4(3) supplies all three numbers of the 1% line.
        bname = BoldOn & mArr4(3)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(3)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(3)(2).ToString.PadLeft(12) & BoldOff
        addline("       1% Turnover of Purchase Rs.    " & bname2 & "  : " & bname & bname1)

        bname = BoldOn & mArr4(4)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(4)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(4)(2).ToString.PadLeft(12) & BoldOff
        addline("       4% Turnover of Purchase Rs.    " & bname2 & "  : " & bname & bname1)

        bname = BoldOn & mArr4(5)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(5)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(5)(2).ToString.PadLeft(12) & BoldOff
        addline("       12.5% Turnover of Purchase Rs. " & bname2 & "  : " & bname & bname1)

        bname = BoldOn & mArr4(6)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(6)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(6)(2).ToString.PadLeft(12) & BoldOff
        addline("       Other Turnover of Purchase Rs. " & bname2 & "  : " & bname & bname1)

        bname = BoldOn & mArr4(7)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(7)(1).ToString.PadLeft(12) & BoldOff
        addline("1.2    Purchase tax paid                            : " & bname & bname1)

        bname = BoldOn & mArr4(8)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(8)(1).ToString.PadLeft(12) & BoldOff
        addline("1.3    Tax Amount eligible for tax credit on        : " & bname & bname1)
        addline("       opening stock under S. 12 ")

        bname = BoldOn & mArr4(9)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(9)(1).ToString.PadLeft(12) & BoldOff
        addline("1.4    Others if any (specify)                      : " & bname & bname1)

        bname = BoldOn & mArr4(10)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(10)(1).ToString.PadLeft(12) & BoldOff
        addline("1.5    Input tax credit brought forward (carried    : " & bname & bname1)
        addline("       forward from previous year)")

        bname = BoldOn & mArr4(11)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(11)(1).ToString.PadLeft(12) & BoldOff
        addline("1.6    Total  (1.1 to 1.5)                          : " & bname & bname1)

        bname = BoldOn & mArr4(12)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(12)(1).ToString.PadLeft(12) & BoldOff
        addline("1.7    Deduct input tax credit required to be       : " & bname & bname1)
        addline("       reduced as per Section 11")

        bname = BoldOn & mArr4(13)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(13)(1).ToString.PadLeft(12) & BoldOff
        addline("1.8    Net Amount for tax credit (1.6 - 1.7)        : " & bname & bname1)
        addline("2.     Output Tax                                   : ")

        ' From index 15 on, the output-tax lines print only field 0. mArr4(14) is not printed.
        bname = BoldOn & mArr4(15)(0).ToString.PadLeft(12) & BoldOff
        addline("2.1    Tax Due/collected on sales,Turnover of sales : " & bname)
        bname = BoldOn & mArr4(16)(0).ToString.PadLeft(12) & BoldOff
        ' On the sale-rate lines, the turnover comes from field 2 and the tax from field 0.
        bname1 = BoldOn & mArr4(16)(2).ToString.PadLeft(12) & BoldOff
        addline("       1% Turnover of Sale     Rs.    " & bname1 & "  : " & bname)

        bname = BoldOn & mArr4(17)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(17)(2).ToString.PadLeft(12) & BoldOff
        addline("       4% Turnover of Sale     Rs.    " & bname1 & "  : " & bname)

        bname = BoldOn & mArr4(18)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(18)(2).ToString.PadLeft(12) & BoldOff
        addline("       12.5% Turnover of Sale  Rs.    " & bname1 & "  : " & bname)

        bname = BoldOn & mArr4(19)(0).ToString.PadLeft(12) & BoldOff
        bname1 = BoldOn & mArr4(19)(2).ToString.PadLeft(12) & BoldOff
        addline("       Other Turnover of Sale  Rs.    " & bname1 & "  : " & bname)

        bname = BoldOn & mArr4(20)(0).ToString.PadLeft(12) & BoldOff
        addline("2.2    Purchase tax paid/payable                    : " & bname)
        bname = BoldOn & mArr4(21)(0).ToString.PadLeft(12) & BoldOff
        addline("2.3    Others if any (specify)                      : " & bname)
        bname = BoldOn & mArr4(22)(0).ToString.PadLeft(12) & BoldOff
        addline("2.4    Total out put tax paid/payable (2.1 to 2.3)  : " & bname)
        bname = BoldOn & mArr4(23)(0).ToString.PadLeft(12) & BoldOff
        addline("3.     Net tax payable/creditable                   : " & bname)
        addline("       (Total of output tax-Total of input tax)       ")
        bname = BoldOn & mArr4(24)(0).ToString.PadLeft(12) & BoldOff
        addline("4.     Excess input tax credit carried forward      : " & bname)
        addline("-".PadRight(78, "-"))

        addline(" ")
        addline(BoldOn & "2. STATEMENT OF TAXES ETC PAID/PAYABLE/REMITTED DUIRNG THE YEAR" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline("Sl. Particulars                                 Amount Amount paid/    Balance")
        addline("No.                                            payable    remitted     payable")
        addline("-".PadRight(78, "-"))

        ' The payment table prints three columns from fields 0, 1 and 2. The first column is 11
        ' wide so the three fit after the 42-character label. mArr4(25) and mArr4(29) are not
        ' printed.
        bname = BoldOn & mArr4(26)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(26)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(26)(2).ToString.PadLeft(12) & BoldOff
        addline("1. VAT Act                               : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(27)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(27)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(27)(2).ToString.PadLeft(12) & BoldOff
        addline("2. Others (Speicfy)                      : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(28)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(28)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(28)(2).ToString.PadLeft(12) & BoldOff
        addline("3. Total                                 : " & bname & bname1 & bname2)
        addline("   Sub Details under VAT Act.             ")
        bname = BoldOn & mArr4(30)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(30)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(30)(2).ToString.PadLeft(12) & BoldOff
        addline(" a)VAT                                   : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(31)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(31)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(31)(2).ToString.PadLeft(12) & BoldOff
        addline(" b)Purchase Tax                          : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(32)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(32)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(32)(2).ToString.PadLeft(12) & BoldOff
        addline(" c)Amount paid for voluntary registration: " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(33)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(33)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(33)(2).ToString.PadLeft(12) & BoldOff
        addline(" d)Interest                              : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(34)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(34)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(34)(2).ToString.PadLeft(12) & BoldOff
        addline(" e)Penalty                               : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(35)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(35)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(35)(2).ToString.PadLeft(12) & BoldOff
        addline(" f)Others (specify)                      : " & bname & bname1 & bname2)
        bname = BoldOn & mArr4(36)(0).ToString.PadLeft(11) & BoldOff
        bname1 = BoldOn & mArr4(36)(1).ToString.PadLeft(12) & BoldOff
        bname2 = BoldOn & mArr4(36)(2).ToString.PadLeft(12) & BoldOff
        addline(" g)Total                                 : " & bname & bname1 & bname2)
        addline("-".PadRight(78, "-"))
        ' The notes and signature block start on their own page.
        putpagebreak()
        addline(BoldOn & "Notes :" & BoldOff)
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
        ' Printft2t supplies the place and Printft1t the date, each padded to 15 characters and
        ' shown bold and underlined.
        bname = BoldOn & UnderlineOn & Printft2t.PadRight(15) & UnderlineOff & BoldOff
        addline("Place : " & bname & " (Signature of the dealer)  (Signature of the Auditor)")
        bname = BoldOn & UnderlineOn & Printft1t.PadRight(15) & UnderlineOff & BoldOff
        ' The auditor's name comes from the txt1 of the row Find returns for GEN25 in the Flg
        ' column, padded to 25 characters.
        matchRow = _bindingSource6.Find("Flg", "GEN25")

        bname1 = _dataSet6.Tables(0).Rows(matchRow).Item("txt1")
        bname1 = BoldOn & bname1.PadRight(25) & BoldOff
        addline("Date  : " & bname & "                      Name : " & bname1)
        ' The auditor's number is read the same way from the GEN26 row, padded to 15 characters
        ' and underlined.
        matchRow = _bindingSource6.Find("Flg", "GEN26")

        bname = Space(15)
        bname1 = _dataSet6.Tables(0).Rows(matchRow).Item("txt1")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        addline("        " & bname & "                    Number : " & bname1)
        addline("        " & Space(15) & "   Chartered Accountant/Cost Accountant/Sales Tax -")
        addline("        " & Space(15) & "   Legal Practitioner with Enrolment/Membership No.")
        addline(" ")
        addline(" ")
        addline("1.All the Columns/Rows should be filled as stipulated.If any statement/Columns")
        addline("  /Rows is not  applicable  put  " & BoldOn & "'NA'" & BoldOff & " (Bold  Letters)  against the  respective")
        addline("  statement/Columns/Rows.")
        addline("2.Pl attach separate list of sale and purchase of capital/fixed assets made by")
        addline("  dealer if made during audit period.")
        addline("3.Pl attach separate list mentioning  commodity wise  turnover  of  sales  and")
        addline("  purchase,tax rate and tax involved of top 10 commodities")
        addline(" ")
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
        ' The forwarding block reuses place and date without underline. Printft3t is cut to 25
        ' characters for the name, and Printft4t is padded to 25 for the designation.
        bname = BoldOn & Printft2t.PadRight(15) & BoldOff
        bname1 = BoldOn & Mid(Printft3t, 1, 25).PadRight(25) & BoldOff
        addline("Place : " & bname & "                    Name   : " & bname1)
        addline(" ")
        bname = BoldOn & Printft1t.PadRight(15) & BoldOff
        addline("Date  : " & bname & "       Signature of Dealer : _________________________")
        bname = BoldOn & Printft4t.PadRight(25) & BoldOff
        addline("                                      Designation : " & bname)
        addline("-".PadRight(78, "-"))

        ' AdtNotes2.txt is optional. Its notes print on a new page only when the file exists under
        ' StrDataDir\Data\FinancialYear\DealerID.
        If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt") = True Then
            putpagebreak()
            AStr = StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt"
            Alines1 = System.IO.File.ReadAllLines(AStr)
            For _rowIndex = 0 To Alines1.Length - 1
                ' An empty line becomes a single space, so blank lines still occupy a line in the
                ' report.
                If Alines1(_rowIndex) <> "" Then
                    ' Lines longer than the 78-column report width go through MultLnNotes. Shorter
                    ' lines are added unchanged.
                    If Alines1(_rowIndex).ToString.Length > 78 Then
                        MultLnNotes(Alines1(_rowIndex))
                    Else
                        addline(Alines1(_rowIndex))
                    End If
                Else
                    addline(" ")
                End If
            Next
        End If
        ' Every PrnType except "WTHTANNX" appends the annexure sections after the statement, in
        ' the same order as ANNEXURES mode.
        If PrnType <> "WTHTANNX" Then
            AudChallDet()
            AudAnnex()
            AudCommDet()

            AStr = StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes3.txt"
            ' AdtNotes3.txt is read without the existence check used for AdtNotes2.txt.
            Alines2 = System.IO.File.ReadAllLines(AStr)

            ' These lines follow the same rules as the AdtNotes2 loop: blanks become a space, and
            ' lines longer than 78 characters go through MultLnNotes.
            For _rowIndex = 0 To Alines2.Length - 1
                If Alines2(_rowIndex) <> "" Then
                    If Alines2(_rowIndex).ToString.Length > 78 Then
                        MultLnNotes(Alines2(_rowIndex))
                    Else
                        addline(Alines2(_rowIndex))
                    End If
                Else
                    addline(" ")
                End If
            Next
        End If


    End Sub

End Class
