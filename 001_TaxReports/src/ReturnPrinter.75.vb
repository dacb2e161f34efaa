Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Statement of particulars C, for dealers not covered by statements A and B. AuditMain calls it
    ''' for PFlagRep "AUDITC". The Audit rows are read by the Flg column (Audit217 uses the same
    ''' column for AUDITC), and AdtOptFlag picks the parts as in AuditA and AuditB: 0 prints all, 1
    ''' the statement and notes, 2 only the signature block.
    ''' </summary>
    Sub AuditC()
        ' A statement that fails is skipped and the next one runs, as in AuditA and AuditB.
        On Error Resume Next
        Dim hd As String
        hd = GetHeaderVal(12, _connection)
        hd = hd.Trim
        Dim a(), b(), c(), d(), e(), h(), m(), n() As Array
        Dim CondStr, Bstr1 As String
        Dim s As DateTime
        Dim t As Integer
        Dim tt, u As String
        Dim i, l0, l2, l3, l4, l5, l6, l7, ln As Integer
        Dim m0(), a0(), b0(), c0(), d0(), n0(), e0(), h0() As String
        Dim statusRemark As String

        ' a starts filling at index 2, so the first P1 row lands in a(2) and a(0) and a(1) stay
        ' Nothing. All other arrays start at index 0.
        l2 = 2
        ' The loop counts rows through ReportBinding6 but reads them from
        ' ReportDataSet6.Tables(0).Rows(i). Both index the same row only while the binding source has
        ' no Sort or Filter. The Find calls further down rely on the same alignment.
        For i = 0 To ReportBinding6.Count - 1
            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 3) = "GEN" Then
                ReDim Preserve m(l0)
                ' ReDim creates a new five-slot array on each match. Without it, every entry of m
                ' would point at one shared array and all rows would show the last row's values.
                ' The same applies to a0, b0, c0, d0, n0, e0 and h0 below.
                ReDim m0(4)
                m(l0) = m0
                m(l0)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                m(l0)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                m(l0)(2) = ReportDataSet6.Tables(0).Rows(i)("Amt3").ToString
                m(l0)(3) = ReportDataSet6.Tables(0).Rows(i)("Txt1").ToString
                m(l0)(4) = ReportDataSet6.Tables(0).Rows(i)("Dt1").ToString
                l0 += 1
            End If

            ' This is a two-character prefix test, so it also matches P16C, P17, P18, P19, P110 to
            ' P117 and the P112A to P112E rows. All of them go into a unless their Txt1 is exactly
            ' AUTO.
            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 2) = "P1" Then
                If ReportDataSet6.Tables(0).Rows(i)("Txt1") <> "AUTO" Then
                    ReDim Preserve a(l2)
                    ReDim a0(3)
                    a(l2) = a0
                    a(l2)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                    a(l2)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                    a(l2)(2) = ReportDataSet6.Tables(0).Rows(i)("Amt3").ToString
                    a(l2)(3) = ReportDataSet6.Tables(0).Rows(i)("Txt1").ToString
                    l2 += 1
                End If
            End If

            ' P2A and P2B use a three-character test, so a row flagged plain P2 lands in neither b
            ' nor c.
            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 3) = "P2A" Then
                ReDim Preserve b(l3)
                ReDim b0(2)
                b(l3) = b0
                b(l3)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                b(l3)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                l3 += 1
            End If

            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 3) = "P2B" Then
                ReDim Preserve c(l4)
                ReDim c0(2)
                c(l4) = c0
                c(l4)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                c(l4)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                l4 += 1
            End If

            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 2) = "P3" Then
                ReDim Preserve d(l5)
                ReDim d0(2)
                d(l5) = d0
                d(l5)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                d(l5)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                l5 += 1
            End If

            ' S3 rows feed n, which supplies the sales block O of Part III. P3 rows feed d, the
            ' purchase and stock part of the same page.
            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 2) = "S3" Then
                ReDim Preserve n(l7)
                ReDim n0(2)
                n(l7) = n0
                n(l7)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                n(l7)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                l7 += 1
            End If

            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 2) = "P4" Then
                ReDim Preserve e(l6)
                ReDim e0(4)
                e(l6) = e0
                e(l6)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                e(l6)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                e(l6)(2) = ReportDataSet6.Tables(0).Rows(i)("Amt3").ToString
                e(l6)(3) = ReportDataSet6.Tables(0).Rows(i)("Txt1").ToString
                e(l6)(4) = ReportDataSet6.Tables(0).Rows(i)("Dt1").ToString
                l6 += 1
            End If

            If Mid(ReportDataSet6.Tables(0).Rows(i)("Flg"), 1, 2) = "P5" Then
                ReDim Preserve h(ln)
                ReDim h0(2)
                h(ln) = h0
                h(ln)(0) = ReportDataSet6.Tables(0).Rows(i)("Amt1").ToString
                h(ln)(1) = ReportDataSet6.Tables(0).Rows(i)("Amt2").ToString
                h(ln)(2) = ReportDataSet6.Tables(0).Rows(i)("Amt3").ToString
                ln += 1
            End If

        Next

        ' The second argument equals the upper bound given to each row's inner array: 4 for m0 and
        ' e0, 3 for a0, and 2 for b0, c0, d0, n0 and h0. It must change together with the matching
        ' ReDim above.
        ConvIntoNA(m, 4)
        ConvIntoNA(a, 3)
        ConvIntoNA(b, 2)
        ConvIntoNA(c, 2)
        ConvIntoNA(d, 2)
        ConvIntoNA(n, 2)
        ConvIntoNA(e, 4)
        ConvIntoNA(h, 2)

        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then

            tt = "STATEMENT OF PARTICULARS - C"
            u = "(For dealers other than covered under statement of particulars - A & B)"
            addline(Space(25) & BoldOn & tt & BoldOff)
            addline(BoldOn & padcentre(u, 78) & BoldOff)
            addline(" ")

            ' Only the first row of assesses_master is read, for this and for every dealer detail
            ' below.
            bname = _dataSet.Tables(0).Rows(0)("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(36) & BoldOn & "PART I" & BoldOff & "               TIN : " & bname)
            addline(BoldOn & padcentre("GENERAL INFORMATION", 78) & BoldOff)
            addline(" ")

            ' FinancialYear is the starting year of the April to March period. + binds tighter than &,
            ' so Val(FinancialYear) + 1 is computed before joining. "2010" gives "2010-2011".
            bname = FinancialYear & "-" & Val(FinancialYear) + 1
            bname = UnderlineOn & bname.PadRight(12) & UnderlineOff

            ' For "2010", bname1 is "01/04/2010" and bname2 on the next line is "31/03/2011".
            bname1 = "01/04/" & FinancialYear
            bname1 = UnderlineOn & bname1.PadRight(10) & UnderlineOff

            bname2 = "31/03/" & Val(FinancialYear) + 1
            bname2 = UnderlineOn & bname2.PadRight(10) & UnderlineOff

            addline("Period under audit for the year " & bname & " (From " & bname1 & " to " & bname2 & ")")
            addline("".PadRight(78, "-"c))
            addline(" ")

            addline("1.  Name of the Dealer :")
            bname = _dataSet.Tables(0).Rows(0)("bname")
            bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
            addline("    " & bname)
            addline(" ")

            addline("2.  Address with phone, Fax, E-mail etc(of the principal place of business)")
            PrnAdtAddr()
            addline(" ")

            ' Item 3 shows NA only when no branch has an empty stateact. Otherwise it shows a blank
            ' and GetBranchState prints the list.
            bname = IIf(ReportBinding9.Count > 0, " ", "NA")

            addline("3.  Name & Address of Branch(es)/Godown(s)/and manufacturing  : " & BoldOn & bname & BoldOff)
            addline("    unit(s) (if any) within the State of Gujarat.")
            GetBranchState()
            addline(" ")

            ' Item 4 shows NA only when no branch has a non-empty stateact.
            bname = IIf(_assessBinding.Count > 0, "", "NA")

            addline("4.  Name & Address of Branch(es)/Godown(s)/and manufacturing  : " & BoldOn & bname & BoldOff)
            addline("    unit(s)(if any) outside the State of Gujarat.")
            GetBranchOState()
            addline(" ")

            bname = _dataSet.Tables(0).Rows(0)("tinno")
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("5.  (a)Registration Certificate No. under Gujarat VAT Act     : " & bname)
            bname = _dataSet.Tables(0).Rows(0)("cstno")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (b)Central Sales Tax Registration No.(CST No.)            : " & bname)
            addline(" ")
            addline("6.  Other Identification No.s         ")

            bname = _dataSet.Tables(0).Rows(0)("panno")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (a)Income Tax PAN No.                                     : " & bname)

            bname = _dataSet.Tables(0).Rows(0)("ceregno")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (b)Central Excise Registration No(if any)                 : " & bname)

            ' Find returns the index of the first row whose Flg equals P16C. The index is used
            ' straight on the table rows, so it depends on the binding source and the table staying in
            ' the same order. Each of these flags should appear only once in Audit, because later
            ' duplicates are never read.
            t = ReportBinding6.Find("Flg", "P16C")
            bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (c)Service Tax Registration No(if any)                    : " & bname)

            t = ReportBinding6.Find("Flg", "P16D")
            bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (d)SSI No(if any)                                         : " & bname)

            bname = _dataSet.Tables(0).Rows(0)("iecode")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (e)IEC Code No(if any)                                    : " & bname)

            bname = _dataSet.Tables(0).Rows(0)("eessvsno")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (f)Electrical Energy Supply Service No(if any)            : " & bname)

            bname = _dataSet.Tables(0).Rows(0)("regno")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (g)(i)Professional Tax No.Registration Certificate(if any): " & bname)
            bname = _dataSet.Tables(0).Rows(0)("enroll")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("      (ii)Professional Tax No.Enrolment Certificate           : " & bname)

            t = ReportBinding6.Find("Flg", "P16H")
            bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
            bname = IIf(bname = "", "NA", bname)
            bname = BoldOn & bname.PadRight(14) & BoldOff
            addline("    (h)Any other                                              : " & bname)
            addline(" ")

            ' Amt1 of P17 works as a switch. 0 prints the dealer's status, 1 prints the label with no
            ' value, and any other value prints nothing for item 7. P19, P110 and P113 below use the
            ' same switch.
            t = ReportBinding6.Find("Flg", "P17")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            If bname = 0 Then
                statusRemark = ""
                ' Only status code 1 is split. Characters 1 to 4 go on the first line and characters 6
                ' to the end go on the second line as the remark, and the fifth character is printed
                ' in neither. For a 20-character entry, Mid(bname, 6, 15) takes characters 6 to 20.
                bname4 = _dataSet.Tables(0).Rows(0)("status")
                bname = status((bname4))
                If bname4 = 1 Then
                    statusRemark = Mid(bname, 6, bname.Length - 5)
                    bname = Mid(bname, 1, 4)
                End If
                bname = BoldOn & bname.PadRight(14) & BoldOff
                statusRemark = BoldOn & statusRemark.PadRight(14) & BoldOff
                addline("7.  Status of the dealer [such as  proprietary/partnership/   : " & bname)
                addline("    company/others- (if any specify)                            " & statusRemark)
            ElseIf bname = 1 Then
                addline("7.  Status of the dealer [such as  proprietary/partnership/   : ")
                addline("    company/others- (if any specify)                            ")
            End If
            addline(" ")

            t = ReportBinding6.Find("Flg", "P18")
            bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
            bname = IIf(bname = "", "NA", bname)
            ' Text shorter than 15 characters, including the NA placeholder, prints on the label line.
            ' Longer text is re-read from txt1 and printed on the following lines through WrdwrpTxt.
            ' Item 11 follows the same rule.
            If bname = "NA" Or Len(bname) < 15 Then
                addline("8.  Change in the constitution during the year(if any)        : " & bname)
            Else
                addline("8.  Change in the constitution during the year(if any)        : ")
                bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
                WrdwrpTxt(bname, 4, 0)
            End If
            addline(" ")
            ' Each block decides on its own whether to start a new page. The limit varies with the
            ' size of the block that follows: 58 here, 59 before item 11 and 52 before the longer item
            ' 12.
            If countline > 58 Then putpagebreak(hd)

            t = ReportBinding6.Find("Flg", "P19")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            If bname = 0 Then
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

            t = ReportBinding6.Find("Flg", "P110")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            If bname = 0 Then
                NatureBuss("10. ")
            ElseIf bname = 1 Then
                addline("10. Nature of business (Please Specify)                       : ")
            End If
            addline(" ")
            If countline > 59 Then putpagebreak(hd)

            t = ReportBinding6.Find("Flg", "P111")
            bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
            bname = IIf(bname = "", "NA", bname)
            If bname = "NA" Or Len(bname) < 15 Then
                addline("11. Details of change in the nature of business (if any)      : " & BoldOn & bname & BoldOff)
            Else
                addline("11. Details of change in the nature of business (if any)      : ")
                bname = ReportDataSet6.Tables(0).Rows(t)("txt1")
                WrdwrpTxt(bname, 4, 0)
            End If
            addline(" ")
            If countline > 52 Then putpagebreak(hd)

            addline("12. (a) List of books of accounts maintained Computerised/    : ")
            addline("        Manual ( in case books of accounts maintained in a      ")
            addline("        computer  system,  mention  the  books of accounts")
            addline("        generated by such computer system.")
            t = ReportBinding6.Find("Flg", "P112A")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(t)("txt1"), 8, 0)
            addline(" ")

            addline("    (b) List of books of account examined                     : ")
            t = ReportBinding6.Find("Flg", "P112B")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(t)("txt1"), 8, 0)
            addline(" ")

            addline("    (c) Method of accounting followed                         : ")
            t = ReportBinding6.Find("Flg", "P112C")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(t)("txt1"), 8, 0)
            addline(" ")

            addline("    (d) Whether there has been any change in the method of    : ")
            addline("        accounting  followed  in the immediately preceding   ")
            addline("        year, if so details of deviation")
            t = ReportBinding6.Find("Flg", "P112D")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(t)("txt1"), 8, 0)
            addline(" ")

            addline("    (e) Method of valuation of stock.                         : ")
            t = ReportBinding6.Find("Flg", "P112E")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(t)("txt1"), 8, 0)
            addline(" ")
            ' Room is reserved for every bank row, so the accounts table of item 13 is not split
            ' across a page. With 50 lines used and 8 accounts, 58 is over 57 and the page breaks
            ' first.
            If countline + BankBindingSource.Count > 57 Then putpagebreak(hd)

            t = ReportBinding6.Find("Flg", "P113")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            If bname = 0 Then
                addline("13. Particulars of all Bank Accounts :-")
                addline("    --------------------------------------------------------------------------")
                addline(BoldOn & "    Name of Bank                      Branch                   Account No.    " & BoldOff)
                addline("    --------------------------------------------------------------------------")
                For i = 0 To BankBindingSource.Count - 1
                    bname = BankDataSet.Tables(0).Rows(i)("bankname")
                    ' The columns are 34 + 25 + 15 wide after a four-space indent, which adds up to
                    ' the 78-character line. Branch names are cut to 24 characters and account numbers
                    ' to 12 before padding.
                    bname = Mid(bname, 1, 35).PadRight(34)
                    bname1 = BankDataSet.Tables(0).Rows(i)("branch")
                    bname1 = Mid(bname1, 1, 24).PadRight(25)
                    bname2 = BankDataSet.Tables(0).Rows(i)("Acctid")
                    bname2 = Mid(bname2, 1, 12).PadRight(15)
                    addline("    " & BoldOn & bname & bname1 & bname2 & BoldOff)
                Next
                ' If there are no accounts, one blank line keeps the table's body visible between the
                ' rules.
                If BankBindingSource.Count = 0 Then addline(" ")
                addline("    --------------------------------------------------------------------------")
            ElseIf bname = 1 Then
                addline("13. Particulars of all Bank Accounts                          : ")
            End If
            addline(" ")

            ' Amt1 holds the number of invoices and Amt2 their total amount. Only a value equal to "0"
            ' is replaced by NA. Items 15 and 16 follow the same rule.
            t = ReportBinding6.Find("Flg", "P114")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("14. Tax Invoice for sales issued.                   Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("                                             Total Amount Rs. : " & bname)
            addline(" ")

            t = ReportBinding6.Find("Flg", "P115")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("15. Retail Invoice for sales issued.                Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("                                             Total Amount Rs. : " & bname)
            addline(" ")

            t = ReportBinding6.Find("Flg", "P116")
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt1")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("16. Total no.of invoices received for purchase      Total No. : " & bname)
            bname = ReportDataSet6.Tables(0).Rows(t)("Amt2")
            bname = IIf(bname = "0", "NA", bname)
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("                                             Total Amount Rs. : " & bname)
            addline(" ")

            addline("17. Other Information(if any)(specify)                        : ")
            t = ReportBinding6.Find("Flg", "P117")
            WrdwrpTxt(ReportDataSet6.Tables(0).Rows(t)("txt1"), 4, 0)
            addline(" ")


            'Part-II - A

            putpagebreak(hd)

            ' Each Part heading repeats the TIN from the first assesses_master row.
            bname = _dataSet.Tables(0).Rows(0)("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(35) & BoldOn & "PART II" & BoldOff & "               TIN : " & bname)

            addline(BoldOn & "A. MANUFACTURING RESULT" & BoldOff)
            addline("".PadRight(78, "-"c))
            addline(BoldOn & "A.  Stock                                                  Opening     Closing" & BoldOff)
            addline("".PadRight(78, "-"c))
            ' These are P2A rows in Id order. Index 0 is Amt1 and prints under Opening (or Purchase),
            ' and index 1 is Amt2 and prints under Closing (or Debit Note). b(0), b(5), b(6), b(13)
            ' and b(21) are never printed here, but they still take their positions.
            bname = BoldOn & b(1)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(1)(1).ToString.PadLeft(12) & BoldOff
            ' The 54-character label plus two 12-wide right-aligned figures makes 78 characters, the
            ' width of the dashed rules. For example, 1234.50 is printed with five leading spaces.
            addline("(1) Raw Materials/Work in progress/Consumables      : " & bname & bname1)
            bname = BoldOn & b(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(2)(1).ToString.PadLeft(12) & BoldOff
            addline("(2) Others (Specify)                                : " & bname & bname1)
            bname = BoldOn & b(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(3)(1).ToString.PadLeft(12) & BoldOff
            addline("(3) Total ( 1 + 2 )                                 : " & bname & bname1)
            bname = BoldOn & b(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(4)(1).ToString.PadLeft(12) & BoldOff
            addline("(4) Cost of goods in the opening stock eligible  to : " & bname & bname1)
            addline("    claim input tax credit u/s 12 ( only during  the  ")
            addline("    transition year i.e. year from sales tax to VAT)  ")
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "B.  Purchase / Receipts  of  Goods  and  Debit  Note                Debit Note" & BoldOff)
            addline(BoldOn & "    Transactions(including Purchase Returns / Receipt             transactions" & BoldOff)
            addline(BoldOn & "    Returns of Goods)                                     Purchase    /returns" & BoldOff)
            addline("".PadRight(78, "-"c))
            addline(" ")

            addline(BoldOn & "(1) Local Purchases                                   " & BoldOff)
            bname = BoldOn & b(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(7)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) From VAT registered dealers other than (b)  : " & bname & bname1)
            bname = BoldOn & b(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(8)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) From others (including unregistered dealers)  " & bname & bname1)
            bname = BoldOn & b(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(9)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total [ (a)+(b)  ]                          : " & bname & bname1)
            bname = BoldOn & b(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(10)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase (Purchase value less debit     : " & bname & bname1)
            addline("        note value)")
            bname = BoldOn & b(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(11)(1).ToString.PadLeft(12) & BoldOff
            addline("        (i  )eligible for input tax credit          : " & bname & bname1)
            bname = BoldOn & b(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(12)(1).ToString.PadLeft(12) & BoldOff
            addline("        (ii )not eligible for input tax credit      : " & bname & bname1)
            addline(" ")

            addline(BoldOn & "(2) Purchase Interstate                               " & BoldOff)
            bname = BoldOn & b(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(14)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Goods liable to Entry Tax                   : " & bname & bname1)
            bname = BoldOn & b(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(15)(1).ToString.PadLeft(12) & BoldOff
            addline("        (i  )Eligible for input tax credit          : " & bname & bname1)
            bname = BoldOn & b(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(16)(1).ToString.PadLeft(12) & BoldOff
            addline("        (ii )Not eligible for input tax credit      : " & bname & bname1)
            bname = BoldOn & b(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(17)(1).ToString.PadLeft(12) & BoldOff
            addline("        (iii)Total                                  : " & bname & bname1)
            bname = BoldOn & b(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(18)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others(specify)                             : " & bname & bname1)
            bname = BoldOn & b(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(19)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a(iii)+b)                            : " & bname & bname1)
            bname = BoldOn & b(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(20)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase (Purchase  value less  debit   : " & bname & bname1)
            addline("        note value")
            addline(" ")

            addline(BoldOn & "(3) Interstate Stock Transfer Receipt                 " & BoldOff)
            bname = BoldOn & b(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(22)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) From Head Office and Branches               : " & bname & bname1)
            bname = BoldOn & b(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(23)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) From Others                                 : " & bname & bname1)
            bname = BoldOn & b(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(24)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a + b)                               : " & bname & bname1)
            bname = BoldOn & b(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(25)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net stock transfer                          : " & bname & bname1)
            addline(" ")

            bname = BoldOn & b(26)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(26)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(4) (a) Import from outside the Country             : " & BoldOff & bname & bname1)
            bname = BoldOn & b(27)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(27)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Net Import (less return)                    : " & bname & bname1)
            addline(" ")

            bname = BoldOn & b(28)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(28)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(5) (a) Others purchase(specify)                    : " & BoldOff & bname & bname1)
            bname = BoldOn & b(29)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(29)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others purchases Net(less return)           : " & bname & bname1)
            addline(" ")

            bname = BoldOn & b(30)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(30)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(6) Total [B1(c)+B2(c)+B3(c)+B4(a)+B5(a)]           : " & BoldOff & bname & bname1)
            addline(" ")

            bname = BoldOn & b(31)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(31)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7) Total Net Purchase-B1(d)+B2(d)+B3(d)+B4(b)+B5(b): " & BoldOff & bname & bname1)
            addline("".PadRight(78, "-"c))

            bname = BoldOn & b(32)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(32)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "C.  Amount of Direct Expenses as per Trading/       : " & BoldOff & bname & bname1)
            addline(BoldOn & "    P & L Account" & BoldOff)
            bname = BoldOn & b(33)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(33)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "D.  Total (Opening Stock as per A3+B7+C             : " & BoldOff & bname & bname1)
            addline(BoldOn & "E.  Cost of Goods manufactured during the year [D(-)  " & BoldOff)
            bname = BoldOn & b(34)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & b(34)(1).ToString.PadLeft(12) & BoldOff
            addline("    closing stock as per A3)                        : " & bname & bname1)
            addline("".PadRight(78, "-"c))
            putpagebreak(hd)

            addline(BoldOn & padcentre("B. TRADING RESULTS OF MANUFACTURED GOODS", 78) & BoldOff)
            addline(" ")
            addline("".PadRight(78, "-"c))
            addline(BoldOn & "                                                           Opening     Closing" & BoldOff)
            addline("".PadRight(78, "-"c))
            ' These are P2B rows. Unlike b, printing starts at c(0). c(3), c(4), c(7) and c(15) are
            ' collected but not printed.
            bname = BoldOn & c(0)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(0)(1).ToString.PadLeft(12) & BoldOff
            addline("F.  Stock  of Finished goods (Manufactured)         : " & bname & bname1)
            bname = BoldOn & c(1)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(1)(1).ToString.PadLeft(12) & BoldOff
            addline("G.  Cost of goods manufactured during the year(same : " & bname & bname1)
            addline("    figure as per E)")
            bname = BoldOn & c(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(2)(1).ToString.PadLeft(12) & BoldOff
            addline("H.  Cost of goods meant for sale during the year    : " & bname & bname1)
            addline("    (Opening stock of finished goods as per F+G)    : ")
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "I.  Sales/Issue of finished goods and credit note                  Credit Note" & BoldOff)
            addline(BoldOn & "    Transactions(including Sales Returns / Issue                  transactions" & BoldOff)
            addline(BoldOn & "    Returns of Goods)                                        Sales    /returns" & BoldOff)
            addline("".PadRight(78, "-"c))
            addline(" ")

            addline(BoldOn & "(1) Local Sales                                       " & BoldOff)
            bname = BoldOn & c(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(5)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a)    Sales                                    : " & bname & bname1)
            bname = BoldOn & c(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(6)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b)    Net Sales                                : " & bname & bname1)
            addline(" ")

            addline(BoldOn & "(2) Sales Inter State                                 " & BoldOff)
            bname = BoldOn & c(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(8)(1).ToString.PadLeft(12) & BoldOff
            addline("    (i)    Sales against 'C' Forms                  : " & bname & bname1)
            addline("           [Except below(iii)]")
            bname = BoldOn & c(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(9)(1).ToString.PadLeft(12) & BoldOff
            addline("    (ii)   Sales against 'D' Forms                  : " & bname & bname1)
            bname = BoldOn & c(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(10)(1).ToString.PadLeft(12) & BoldOff
            addline("    (iii)  Sales in transit                         : " & bname & bname1)
            bname = BoldOn & c(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(11)(1).ToString.PadLeft(12) & BoldOff
            addline("    (iv)   Sales against Forms I,J                  : " & bname & bname1)
            bname = BoldOn & c(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(12)(1).ToString.PadLeft(12) & BoldOff
            addline("    (v)    Others (specify commodity wise,taxbale   : " & bname & bname1)
            addline("           and non taxable)")
            bname = BoldOn & c(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(13)(1).ToString.PadLeft(12) & BoldOff
            addline("    (vi)   Total [i+ii+iii+iv+v]                    : " & bname & bname1)
            bname = BoldOn & c(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(14)(1).ToString.PadLeft(12) & BoldOff
            addline("    (vii)  Total net Interstate sales               : " & bname & bname1)
            addline(" ")

            addline(BoldOn & "(3) Stock transfer/consignment out words             " & BoldOff)
            bname = BoldOn & c(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(16)(1).ToString.PadLeft(12) & BoldOff
            addline("    (i)    To Head office & Branches                : " & bname & bname1)
            bname = BoldOn & c(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(17)(1).ToString.PadLeft(12) & BoldOff
            addline("    (ii)   To Others                                : " & bname & bname1)
            bname = BoldOn & c(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(18)(1).ToString.PadLeft(12) & BoldOff
            addline("    (iii)  Total [i + ii]                           : " & bname & bname1)
            bname = BoldOn & c(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(19)(1).ToString.PadLeft(12) & BoldOff
            addline("    (iv)   Net stock transfer/consignment           : " & bname & bname1)
            addline(" ")

            addline(BoldOn & "(4) Export Transactions                 " & BoldOff)
            bname = BoldOn & c(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(20)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a)    Exports to outside the country           : " & bname & bname1)
            bname = BoldOn & c(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(21)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b)    Net Export                               : " & bname & bname1)
            addline(" ")

            addline(BoldOn & "(5) Deemed export Sales                 " & BoldOff)
            bname = BoldOn & c(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(22)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a)    Deemed Export sale(against form H)       : " & bname & bname1)
            bname = BoldOn & c(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(23)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b)    Net deemed export sale                   : " & bname & bname1)
            addline(" ")

            addline(BoldOn & "(6) Other Sales/Issues                  " & BoldOff)
            bname = BoldOn & c(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(24)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a)    Others (specify)                         : " & bname & bname1)
            bname = BoldOn & c(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(25)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b)    Net others                               : " & bname & bname1)
            addline(" ")

            bname = BoldOn & c(26)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(26)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7) Total   [1(a)+2(vi)+3(iii)+4(a)+5(a)+6(a)]      : " & BoldOff & bname & bname1)
            addline(" ")

            bname = BoldOn & c(27)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(27)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(8) Total net Sales/issues                          : " & BoldOff & bname & bname1)
            addline("    [1(b)+2(vii)+3(iv)+4(b)+5(b)+6(b)                 ")

            bname = BoldOn & c(28)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & c(28)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "J.  Gross Profit as per Trading/P & L Account       : " & BoldOff & bname & bname1)
            addline("".PadRight(78, "-"c))
            addline(" ")
            addline(" ")

            putpagebreak(hd)

            bname = _dataSet.Tables(0).Rows(0)("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(35) & BoldOn & "PART III" & BoldOff & "              TIN : " & bname)

            addline(BoldOn & padcentre("FOR TRADING ACTIVITY ONLY", 78) & BoldOff)
            addline(" ")
            addline("".PadRight(78, "-"c))
            addline(BoldOn & "                                                           Opening     Closing" & BoldOff)
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "K.  Stock                                           : " & BoldOff)
            ' These are P3 rows, printed from d(1). d(0), d(5), d(6), d(14) and d(21) are collected
            ' but not printed.
            bname = BoldOn & d(1)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(1)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Opening Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 & 12 of Guj.      ")
            addline("        VAT Act, 2003.")
            bname = BoldOn & d(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(2)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Opening Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 & 12 of     ")
            addline("        Guj. VAT Act, 2003.")
            bname = BoldOn & d(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(3)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Closing Stock of Goods eligible for input   : " & bname & bname1)
            addline("        tax credit under section 11 of Guj.           ")
            addline("        VAT Act, 2003.")
            bname = BoldOn & d(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(4)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Closing Stock of Goods not eligible for     : " & bname & bname1)
            addline("        input tax credit under section 11 of Guj.     ")
            addline("        VAT Act, 2003.")

            addline("".PadRight(78, "-"c))
            addline(BoldOn & "L.  Purchase/Receipt of Goods and Debit Note                        Debit Note" & BoldOff)
            addline(BoldOn & "    transactions(including purchase returns/receipt               transactions" & BoldOff)
            addline(BoldOn & "    returns of goods)Purchase Debit Note transactions     Purchase    /returns" & BoldOff)
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "(1) Local Purchase                                  " & BoldOff)
            bname = BoldOn & d(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(7)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) From VAT registered dealers other than b & c: " & bname & bname1)
            bname = BoldOn & d(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(8)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) From registered dealers who have issued     : " & bname & bname1)
            addline("        retail invoices.")
            bname = BoldOn & d(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(9)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) From Others(including unregistered dealers) : " & bname & bname1)
            bname = BoldOn & d(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(10)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Total [ (a)+(b)+(c) ]                       : " & bname & bname1)
            bname = BoldOn & d(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(11)(1).ToString.PadLeft(12) & BoldOff
            addline("    (e) Net purchase (Purchase value less debit     : " & bname & bname1)
            addline("        note value)")
            bname = BoldOn & d(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(12)(1).ToString.PadLeft(12) & BoldOff
            addline("        (i )eligible for input tax credit           : " & bname & bname1)
            addline("            (For details see annexure)")
            bname = BoldOn & d(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(13)(1).ToString.PadLeft(12) & BoldOff
            addline("        (ii)not eligible for input tax credit       : " & bname & bname1)
            addline(BoldOn & "(2) Purchase Interstate                               " & BoldOff)
            addline("    (a) (i  )Goods liable to Entry Tax and eligible  ")
            bname = BoldOn & d(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(15)(1).ToString.PadLeft(12) & BoldOff
            addline("             for input tax credit                   : " & bname & bname1)
            addline("        (ii )Goods liable for entry tax and not      ")
            bname = BoldOn & d(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(16)(1).ToString.PadLeft(12) & BoldOff
            addline("             eligible for input tax credit          : " & bname & bname1)
            bname = BoldOn & d(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(17)(1).ToString.PadLeft(12) & BoldOff
            addline("        (iii)Total (i+ii)                           : " & bname & bname1)
            bname = BoldOn & d(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(18)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others(specify)                             : " & bname & bname1)
            bname = BoldOn & d(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(19)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a(iii)+b)                            : " & bname & bname1)
            bname = BoldOn & d(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(20)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net purchase (Purchase value less debit not : " & bname & bname1)
            addline("        value)")

            addline(BoldOn & "(3) Interstate Stock Transfer/Consignment Receipts" & BoldOff)
            bname = BoldOn & d(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(22)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Head Office and Branches                    : " & bname & bname1)
            bname = BoldOn & d(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(23)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others                                      : " & bname & bname1)
            bname = BoldOn & d(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(24)(1).ToString.PadLeft(12) & BoldOff
            addline("    (c) Total (a + b)                               : " & bname & bname1)
            bname = BoldOn & d(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(25)(1).ToString.PadLeft(12) & BoldOff
            addline("    (d) Net stock transfer/consignment              : " & bname & bname1)

            addline(BoldOn & "(4) Imports" & BoldOff)
            bname = BoldOn & d(26)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(26)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Import from outside the Country             : " & bname & bname1)
            bname = BoldOn & d(27)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(27)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Net Import (less return)                    : " & bname & bname1)

            addline(BoldOn & "(5) Others " & BoldOff)
            bname = BoldOn & d(28)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(28)(1).ToString.PadLeft(12) & BoldOff
            addline("    (a) Others Purchase(Please specify)             : " & bname & bname1)
            bname = BoldOn & d(29)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(29)(1).ToString.PadLeft(12) & BoldOff
            addline("    (b) Others-Net (less return)                    : " & bname & bname1)

            bname = BoldOn & d(30)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(30)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(6) Total [1(d)+2(c)+3(c)+4(a)+5(a)]                : " & BoldOff & bname & bname1)

            bname = BoldOn & d(31)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(31)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7) Total Net Purchases [1(e)+2(d)+3(d)+4(b)5(b)]   : " & BoldOff & bname & bname1)
            addline("".PadRight(78, "-"c))

            bname = BoldOn & d(32)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(32)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "M.  Direct Expenses (as per Trading/P.L. Accounts)  : " & BoldOff & bname & bname1)
            bname = BoldOn & d(33)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & d(33)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "N.  Total (Opening Stock as per K+L(7)+M)           : " & BoldOff & bname & bname1)
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "O.  Sales/Issue of finished goods and credit note                  Credit Note" & BoldOff)
            addline(BoldOn & "    Transactions(including Sales,Sales Returns/                   transactions" & BoldOff)
            addline(BoldOn & "    Issue Returns of Goods)                                  Sales    /returns" & BoldOff)
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "(1)  Local Sales                                      " & BoldOff)
            ' These are S3 rows, printed from n(2). n(0), n(1), n(4) and n(12) are collected but not
            ' printed.
            bname = BoldOn & n(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(2)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales                                      : " & bname & bname1)
            bname = BoldOn & n(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(3)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Net Sales                                  : " & bname & bname1)

            addline(BoldOn & "(2)  Sales Inter State                                " & BoldOff)
            bname = BoldOn & n(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(5)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a) Sales against 'C' Forms (except c)         : " & bname & bname1)
            bname = BoldOn & n(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(6)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b) Sales against 'D' Forms                    : " & bname & bname1)
            bname = BoldOn & n(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(7)(1).ToString.PadLeft(12) & BoldOff
            addline("     (c) Sales in transit                           : " & bname & bname1)
            bname = BoldOn & n(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(8)(1).ToString.PadLeft(12) & BoldOff
            addline("     (d) Sales against I & J Forms                  : " & bname & bname1)
            bname = BoldOn & n(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(9)(1).ToString.PadLeft(12) & BoldOff
            addline("     (e) Others (specify as per annexure)           : " & bname & bname1)
            bname = BoldOn & n(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(10)(1).ToString.PadLeft(12) & BoldOff
            addline("     (f) Total [a+b+c+d+e]                          : " & bname & bname1)
            bname = BoldOn & n(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(11)(1).ToString.PadLeft(12) & BoldOff
            addline("     (g) Net interstate sales                       : " & bname & bname1)

            addline(BoldOn & "(3)  Inter state Stock transfer/consignment outward : " & BoldOff)
            bname = BoldOn & n(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(13)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)To Head office & Branches                   : " & bname & bname1)
            bname = BoldOn & n(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(14)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)To Others                                   : " & bname & bname1)
            bname = BoldOn & n(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(15)(1).ToString.PadLeft(12) & BoldOff
            addline("     (c)Total [a + b]                               : " & bname & bname1)
            bname = BoldOn & n(16)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(16)(1).ToString.PadLeft(12) & BoldOff
            addline("     (d)Net stock transfer/consignment              : " & bname & bname1)

            addline(BoldOn & "(4)  Export" & BoldOff)
            bname = BoldOn & n(17)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(17)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Export  to outside the country                " & bname & bname1)
            bname = BoldOn & n(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(18)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net Exports                                 : " & bname & bname1)

            addline(BoldOn & "(5)  Deemed Export" & BoldOff)
            bname = BoldOn & n(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(19)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Deemed Export sale against form H)            " & bname & bname1)
            bname = BoldOn & n(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(20)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net deemed export sale                      : " & bname & bname1)

            addline(BoldOn & "(6)  Other Sales  " & BoldOff)
            bname = BoldOn & n(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(21)(1).ToString.PadLeft(12) & BoldOff
            addline("     (a)Others (specify)                              " & bname & bname1)
            bname = BoldOn & n(22)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(22)(1).ToString.PadLeft(12) & BoldOff
            addline("     (b)Net others                                  : " & bname & bname1)
            bname = BoldOn & n(23)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(23)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(7)  Total Sales/Issues                             : " & BoldOff & bname & bname1)
            addline("     [1(a)+2(f)+3(c)+4(a)+5(a)+6(a)]                  ")

            bname = BoldOn & n(24)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(24)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "(8)  Net Sales/Issues                               : " & BoldOff & bname & bname1)
            addline("     [1(b)+2(g)+3(d)+4(b)+5(b)+6(b)]                  ")

            bname = BoldOn & n(25)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & n(25)(1).ToString.PadLeft(12) & BoldOff
            addline(BoldOn & "P.   Gross Profit as per Trading/P & L Account      : " & BoldOff & bname & bname1)
            addline("".PadRight(78, "-"c))
            addline(" ")
            addline(" ")

            bname = _dataSet.Tables(0).Rows(0)("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(35) & BoldOn & "PART IV" & BoldOff & "               TIN : " & bname)

            addline(BoldOn & padcentre("OTHER STATMENTS", 78) & BoldOff)

            addline(BoldOn & "1.STATEMENTS OF CAPITAL ASSETS. SALE AND PURCHASE OF FIXED ASSETS (IF ANY)" & BoldOff)
            ' Wide tables are sent between CondenceOn and CondenceOff. The normal lines are kept to 78
            ' characters, the width of padcentre(..., 78) and of the dashed rules.
            addline(CondenceOn & "----------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "SI.  Description of capital   Date of            Cost at the     Sale value   Rate of       Tax     Remark                        " & CondenceOff)
            addline(CondenceOn & "No.  goods/asset              acquisition/           time of     (if sold)        Tax                                             " & CondenceOff)
            addline(CondenceOn & "                              purchase           acquisition                                                                      " & CondenceOff)
            addline(CondenceOn & "                                                   /purchase                                                                      " & CondenceOff)
            addline(CondenceOn & "----------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & " 1            2                  3                    4             5            6           7           8                        " & CondenceOff)
            addline(CondenceOn & "----------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            For i = 0 To ReportBinding7.Count - 1
                ' Statement 1 prints only AuditComm rows with TblFlg 1, statement 3 only TblFlg 3, and
                ' statement 4 only TblFlg 4. Rows with other TblFlg values are not printed in this
                ' part.
                If ReportDataSet7.Tables(0).Rows(i)("TblFlg") = 1 Then
                    bname = ReportDataSet7.Tables(0).Rows(i)("SINo")
                    bname = bname.PadRight(5)
                    bname1 = ReportDataSet7.Tables(0).Rows(i)("GoodsDesc")
                    bname1 = bname1.PadRight(24)
                    bname2 = ReportDataSet7.Tables(0).Rows(i)("PurchDt")
                    bname2 = bname2.PadRight(15)
                    bname3 = ReportDataSet7.Tables(0).Rows(i)("Amt1")
                    bname3 = bname3.PadLeft(15)
                    bname4 = ReportDataSet7.Tables(0).Rows(i)("Amt3")
                    bname4 = bname4.PadLeft(15)
                    bname5 = ReportDataSet7.Tables(0).Rows(i)("TxRt")
                    bname5 = bname5.PadLeft(10)
                    bname6 = ReportDataSet7.Tables(0).Rows(i)("Tx")
                    bname6 = bname6.PadLeft(14)
                    bname7 = ReportDataSet7.Tables(0).Rows(i)("Remark")
                    bname7 = bname7.PadRight(30)
                    ' The row is 5 + 24 + 1 + 15 + 15 + 15 + 10 + 14 + 1 + 30 = 130 characters wide.
                    ' PadRight and PadLeft never shorten a value, so a longer description or amount
                    ' pushes every later column to the right.
                    addline(CondenceOn & bname & bname1 & " " & bname2 & bname3 & bname4 & bname5 & bname6 & " " & bname7 & CondenceOff)
                End If
            Next
            addline(CondenceOn & "----------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)

            putpagebreak(hd)

            addline(BoldOn & "2.STATEMENT OF CONSIGNMENT/BRANCH TRANSFER SALES" & BoldOff)
            addline("  " & CondenceOn & "(by the consignee where the goods are received from the consignor outside the state)" & CondenceOff)
            addline("".PadRight(78, "-"c))
            addline("SI. Particulars                                                         Amount")
            addline("No.                                                             : ")
            addline("".PadRight(78, "-"c))
            ' Statement 2 reads the first field (Amt1) of P4 rows e(1) to e(7) and does not come from
            ' AuditComm. P4 rows also feed tables 5.1 and 5.2 and section 6, so the whole P4 sequence
            ' has to stay in Id order.
            bname = BoldOn & e(1)(0).ToString.PadLeft(12) & BoldOff
            addline("1.  Opening Stock                                               : " & bname)
            bname = BoldOn & e(2)(0).ToString.PadLeft(12) & BoldOff
            addline("2.  Goods received (Consignor wise details)                     : " & bname)
            bname = BoldOn & e(3)(0).ToString.PadLeft(12) & BoldOff
            addline("3.  Sales                                                       : " & bname)
            bname = BoldOn & e(4)(0).ToString.PadLeft(12) & BoldOff
            addline("4.  Tax collected                                               : " & bname)
            bname = BoldOn & e(5)(0).ToString.PadLeft(12) & BoldOff
            addline("5.  Tax remitted                                                : " & bname)
            bname = BoldOn & e(6)(0).ToString.PadLeft(12) & BoldOff
            addline("6.  Goods returned/transferred to other branch-Consignee details: " & bname)
            bname = BoldOn & e(7)(0).ToString.PadLeft(12) & BoldOff
            addline("7.  Closing Stock                                               : " & bname)
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "3.STATEMENT OF TRANSFER OF RIGHT TO USE GOODS" & BoldOff)
            addline("".PadRight(78, "-"c))
            addline("SI. Description of goods     Lease rentals Rate of Tax         Tax         Tax")
            addline("No.                               received               collected    remitted")
            addline("".PadRight(78, "-"c))
            addline("1          2                      3             4            5            6   ")
            addline("".PadRight(78, "-"c))
            For i = 0 To ReportBinding7.Count - 1
                If ReportDataSet7.Tables(0).Rows(i)("TblFlg") = 3 Then
                    bname = ReportDataSet7.Tables(0).Rows(i)("SINo")
                    bname = bname.PadRight(4)
                    bname1 = ReportDataSet7.Tables(0).Rows(i)("GoodsDesc")
                    bname1 = bname1.PadRight(25)
                    bname2 = ReportDataSet7.Tables(0).Rows(i)("Amt1")
                    bname2 = bname2.PadLeft(13)
                    bname3 = ReportDataSet7.Tables(0).Rows(i)("Amt2")
                    bname3 = bname3.PadLeft(12)
                    bname4 = ReportDataSet7.Tables(0).Rows(i)("Amt3")
                    bname4 = bname4.PadLeft(12)
                    bname5 = ReportDataSet7.Tables(0).Rows(i)("TxRt")
                    bname5 = bname5.PadLeft(12)
                    ' The row is 4 + 25 + 13 + 12 + 12 + 12 = 78 characters, the normal line width.
                    addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                End If
            Next
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "4.STATEMENT OF INPUT TAX CREDIT ON CAPITAL GOODS(Plant & Machinery)(IF ANY)" & BoldOff)
            addline(CondenceOn & "------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "SI.  Name of the Capital Goods                  Date of                        Purchase Value(Rs.)             Input tax   Input tax" & CondenceOff)
            addline(CondenceOn & "No.  /purchased                                 Purchase           Local Inter State Import from       Total        paid   credit to" & CondenceOff)
            addline(CondenceOn & "                                                                purchase    purchase outside the                          be carried" & CondenceOff)
            addline(CondenceOn & "                                                                                         Country                          forward to" & CondenceOff)
            addline(CondenceOn & "                                                                                                                           next year" & CondenceOff)
            addline(CondenceOn & "                                                                                                                          under rule" & CondenceOff)
            addline(CondenceOn & "                                                                                                                               15(6)" & CondenceOff)
            addline(CondenceOn & "------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "1                  2                              3              4                5      6               7         8            9   " & CondenceOff)
            addline(CondenceOn & "------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            For i = 0 To ReportBinding7.Count - 1
                If ReportDataSet7.Tables(0).Rows(i)("TblFlg") = 4 Then
                    bname = ReportDataSet7.Tables(0).Rows(i)("SINo")
                    bname = bname.PadRight(5)
                    bname1 = ReportDataSet7.Tables(0).Rows(i)("GoodsDesc")
                    bname1 = bname1.PadRight(42)
                    bname3 = ReportDataSet7.Tables(0).Rows(i)("PurchDt")
                    bname3 = bname3.PadRight(12)
                    bname4 = ReportDataSet7.Tables(0).Rows(i)("Amt1")
                    bname4 = bname4.PadLeft(11)
                    bname5 = ReportDataSet7.Tables(0).Rows(i)("Amt2")
                    bname5 = bname5.PadLeft(12)
                    bname6 = ReportDataSet7.Tables(0).Rows(i)("Amt3")
                    bname6 = bname6.PadLeft(12)
                    bname7 = ReportDataSet7.Tables(0).Rows(i)("TxRt")
                    bname7 = bname7.PadLeft(12)
                    bname8 = ReportDataSet7.Tables(0).Rows(i)("Tx")
                    bname8 = bname8.PadLeft(12)
                    Bstr1 = ReportDataSet7.Tables(0).Rows(i)("Remark")
                    Bstr1 = Bstr1.PadLeft(12)
                    ' The row is 5 + 42 + 1 + 12 + 11 + 12 + 12 + 12 + 1 + 12 + 12 = 132 characters
                    ' wide when no value is longer than its field.
                    addline(CondenceOn & bname & bname1 & " " & bname3 & bname4 & bname5 & bname6 & bname7 & " " & bname8 & Bstr1 & CondenceOff)
                    ' Bstr1 is cleared after each row because it is reused as a cell in the work
                    ' contract tables.
                    Bstr1 = ""
                End If
            Next
            addline(CondenceOn & "------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)

            addline("5.1   Statement of Details of Work Contract for the dealers who have opted for")
            addline("      lumpsum u/s 14(A)")
            addline(CondenceOn & "---------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "SI. Particulars       No. of      Total      Total amount                              Receipt during the year       " & CondenceOff)
            addline(CondenceOn & "No.                contracts     amount of contract value      Total  Tax    Tax Due        Tax Remittance/deductions" & CondenceOff)
            addline(CondenceOn & "                            of contract     recieved/paid     Amount rate                by TDS Along with      Total" & CondenceOff)
            addline(CondenceOn & "                                  value   upto 31st march                                          returns           " & CondenceOff)
            addline(CondenceOn & "                                        previous year(Rs.)                                                                                " & CondenceOff)
            addline(CondenceOn & "---------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "1.  Pending        " & CondenceOff)
            addline(CondenceOn & "    Contracts as   " & CondenceOff)
            Bstr1 = ""
            ' In table 5.1 each P4 row is one column and its four fields make the four printed rows.
            ' e(n)(0) (Amt1) is "pending on 1st April", (1) (Amt2) is "new during the year", (2)
            ' (Amt3) is the total, and (3) (Txt1) is "pending on 31st March". For example, e(12)(2) is
            ' the Amt3 of the thirteenth P4 row and prints in the fourth figure column of the Total
            ' line.
            bname = e(9)(0).ToString.PadLeft(9)
            bname1 = e(10)(0).ToString.PadLeft(11)
            bname2 = e(11)(0).ToString.PadLeft(18)
            bname3 = e(12)(0).ToString.PadLeft(11)
            bname4 = e(13)(0).ToString.PadLeft(5)
            bname5 = e(14)(0).ToString.PadLeft(11)
            bname6 = e(15)(0).ToString.PadLeft(11)
            bname7 = e(16)(0).ToString.PadLeft(11)
            bname8 = e(17)(0).ToString.PadLeft(11)
            addline(CondenceOn & "    on 1st April   " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & CondenceOff)
            addline(CondenceOn & "---------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "2.  New Contract   " & CondenceOff)
            addline(CondenceOn & "    Under taken    " & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            bname = e(9)(1).ToString.PadLeft(9)
            bname1 = e(10)(1).ToString.PadLeft(11)
            bname2 = e(11)(1).ToString.PadLeft(18)
            bname3 = e(12)(1).ToString.PadLeft(11)
            bname4 = e(13)(1).ToString.PadLeft(5)
            bname5 = e(14)(1).ToString.PadLeft(11)
            bname6 = e(15)(1).ToString.PadLeft(11)
            bname7 = e(16)(1).ToString.PadLeft(11)
            bname8 = e(17)(1).ToString.PadLeft(11)
            addline(CondenceOn & "    during the year" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & CondenceOff)
            addline(CondenceOn & "---------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            bname = e(9)(2).ToString.PadLeft(9)
            bname1 = e(10)(2).ToString.PadLeft(11)
            bname2 = e(11)(2).ToString.PadLeft(18)
            bname3 = e(12)(2).ToString.PadLeft(11)
            bname4 = e(13)(2).ToString.PadLeft(5)
            bname5 = e(14)(2).ToString.PadLeft(11)
            bname6 = e(15)(2).ToString.PadLeft(11)
            bname7 = e(16)(2).ToString.PadLeft(11)
            bname8 = e(17)(2).ToString.PadLeft(11)
            addline(CondenceOn & "3.  Total( 1 + 2 ) " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & CondenceOff)
            addline(CondenceOn & "---------------------------------------------------------------------------------------------------------------------" & CondenceOff)

            addline(CondenceOn & "4.  Contracts      " & CondenceOff)
            addline(CondenceOn & "    Pending as on  " & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            bname = e(9)(3).ToString.PadLeft(9)
            bname1 = e(10)(3).ToString.PadLeft(11)
            bname2 = e(11)(3).ToString.PadLeft(18)
            bname3 = e(12)(3).ToString.PadLeft(11)
            bname4 = e(13)(3).ToString.PadLeft(5)
            bname5 = e(14)(3).ToString.PadLeft(11)
            bname6 = e(15)(3).ToString.PadLeft(11)
            bname7 = e(16)(3).ToString.PadLeft(11)
            bname8 = e(17)(3).ToString.PadLeft(11)
            addline(CondenceOn & "    31st March     " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & CondenceOff)
            addline(CondenceOn & "---------------------------------------------------------------------------------------------------------------------" & CondenceOff)

            putpagebreak(hd)

            addline("5.2   Statement of Details of Work Contract for the dealers who have not opted")
            addline("      for lumpsum.")
            addline(CondenceOn & "------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "SI. Particulars       No. of      Total      Total                              Receipts during the year                            " & CondenceOff)
            addline(CondenceOn & "No.                contracts     amount  amount of      Total  Deduction    Taxable  Tax    Tax Due        Tax Remittance/deductions" & CondenceOff)
            addline(CondenceOn & "                            of contract   contract     Amount     as per        T.O rate                by TDS Along with      Total" & CondenceOff)
            addline(CondenceOn & "                                  value      value              VAT Act.                                          returns           " & CondenceOff)
            addline(CondenceOn & "                                         recieved/                                                                                  " & CondenceOff)
            addline(CondenceOn & "                                         paid upto                                                                                  " & CondenceOff)
            addline(CondenceOn & "                                        31st march                                                                                  " & CondenceOff)
            addline(CondenceOn & "                                          previous                                                                                  " & CondenceOff)
            addline(CondenceOn & "                                         year(Rs.)                                                                                  " & CondenceOff)
            addline(CondenceOn & "------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "1.  Pending        " & CondenceOff)
            addline(CondenceOn & "    Contracts as   " & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            ' Table 5.2 uses the same layout as 5.1 over the P4 rows e(19) to e(29), eleven columns in
            ' all. The row is 19 + 9 + 11 + 11 + 11 + 11 + 11 + 5 + 11 + 11 + 11 + 11 = 132 characters
            ' wide. Padding never truncates, so a longer figure pushes every later column to the
            ' right.
            bname = e(19)(0).ToString.PadLeft(9)
            bname1 = e(20)(0).ToString.PadLeft(11)
            bname2 = e(21)(0).ToString.PadLeft(11)
            bname3 = e(22)(0).ToString.PadLeft(11)
            bname4 = e(23)(0).ToString.PadLeft(11)
            bname5 = e(24)(0).ToString.PadLeft(11)
            bname6 = e(25)(0).ToString.PadLeft(5)
            bname7 = e(26)(0).ToString.PadLeft(11)
            bname8 = e(27)(0).ToString.PadLeft(11)
            Bstr1 = e(28)(0).ToString.PadLeft(11)
            CondStr = e(29)(0).ToString.PadLeft(11)
            addline(CondenceOn & "    on 1st April   " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & Bstr1 & CondStr & CondenceOff)
            addline(CondenceOn & "-------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(CondenceOn & "2.  New Contract   " & CondenceOff)
            addline(CondenceOn & "    Under taken    " & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            bname = e(19)(1).ToString.PadLeft(9)
            bname1 = e(20)(1).ToString.PadLeft(11)
            bname2 = e(21)(1).ToString.PadLeft(11)
            bname3 = e(22)(1).ToString.PadLeft(11)
            bname4 = e(23)(1).ToString.PadLeft(11)
            bname5 = e(24)(1).ToString.PadLeft(11)
            bname6 = e(25)(1).ToString.PadLeft(5)
            bname7 = e(26)(1).ToString.PadLeft(11)
            bname8 = e(27)(1).ToString.PadLeft(11)
            Bstr1 = e(28)(1).ToString.PadLeft(11)
            CondStr = e(29)(1).ToString.PadLeft(11)
            addline(CondenceOn & "    during the year" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & Bstr1 & CondStr & CondenceOff)

            addline(CondenceOn & "-------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            bname = e(19)(2).ToString.PadLeft(9)
            bname1 = e(20)(2).ToString.PadLeft(11)
            bname2 = e(21)(2).ToString.PadLeft(11)
            bname3 = e(22)(2).ToString.PadLeft(11)
            bname4 = e(23)(2).ToString.PadLeft(11)
            bname5 = e(24)(2).ToString.PadLeft(11)
            bname6 = e(25)(2).ToString.PadLeft(5)
            bname7 = e(26)(2).ToString.PadLeft(11)
            bname8 = e(27)(2).ToString.PadLeft(11)
            Bstr1 = e(28)(2).ToString.PadLeft(11)
            CondStr = e(29)(2).ToString.PadLeft(11)
            addline(CondenceOn & "3.  Total( 1 + 2 ) " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & Bstr1 & CondStr & CondenceOff)
            addline(CondenceOn & "-------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)

            addline(CondenceOn & "4.  Contracts      " & CondenceOff)
            addline(CondenceOn & "    Pending as on  " & CondenceOff)
            Bstr1 = ""
            CondStr = ""
            bname = e(19)(3).ToString.PadLeft(9)
            bname1 = e(20)(3).ToString.PadLeft(11)
            bname2 = e(21)(3).ToString.PadLeft(11)
            bname3 = e(22)(3).ToString.PadLeft(11)
            bname4 = e(23)(3).ToString.PadLeft(11)
            bname5 = e(24)(3).ToString.PadLeft(11)
            bname6 = e(25)(3).ToString.PadLeft(5)
            bname7 = e(26)(3).ToString.PadLeft(11)
            bname8 = e(27)(3).ToString.PadLeft(11)
            Bstr1 = e(28)(3).ToString.PadLeft(11)
            CondStr = e(29)(3).ToString.PadLeft(11)
            addline(CondenceOn & "    31st March     " & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & bname8 & Bstr1 & CondStr & CondenceOff)
            addline(CondenceOn & "-------------------------------------------------------------------------------------------------------------------------------------" & CondenceOff)
            addline(" ")

            addline(BoldOn & "6. INFORMATION ABOUT VALUE ADDED TAX INCENTIVES (IF APPLICABLE)" & BoldOff)
            addline("".PadRight(78, "-"c))
            ' Rows e(31) to e(34) print their Txt1 (index 3), and only e(31) and e(32) also print a
            ' date from Dt1 (index 4). Rows e(35) to e(40) print Amt1 (index 0) instead.
            bname = BoldOn & e(31)(3).ToString.PadRight(12) & BoldOff
            addline("i.   Eligibility certificate No. and Date of its issue          : " & bname)
            ' s is set back to Nothing (year 1) first. If the next conversion fails, that statement is
            ' skipped under On Error Resume Next and Year(s) is 1, so the date prints blank instead of
            ' repeating the previous certificate's date.
            s = Nothing
            ' Keeps only the first 10 characters of the Dt1 text, for example "15/06/2012" from
            ' "15/06/2012 00:00:00". This holds the whole date only when the current culture's short
            ' date is 10 characters wide.
            bname = Mid(e(31)(4), 1, 10)
            s = bname.ToString
            bname = ""
            ' Any date whose year is 1900 or earlier, including an unconverted one, prints as an empty
            ' 12-character field.
            If Year(s) > 1900 Then bname = Format(s, "dd/MM/yyyy")
            bname = BoldOn & bname.PadRight(12) & BoldOff
            addline("                                                                : " & bname)

            bname = BoldOn & e(32)(3).ToString.PadRight(12) & BoldOff
            addline("ii.  Certificate of entitlement No. and Date of its issue       : " & bname)
            s = Nothing
            bname = Mid(e(32)(4), 1, 10)
            s = bname.ToString
            bname = ""
            If Year(s) > 1900 Then bname = Format(s, "dd/MM/yyyy")
            bname = BoldOn & bname.PadRight(12) & BoldOff
            addline("                                                                : " & bname)

            bname = BoldOn & e(33)(3).ToString.PadRight(12) & BoldOff
            addline("iii. Period of validity of the certificate of entitlement       : " & bname)

            bname = BoldOn & e(34)(3).ToString.PadRight(12) & BoldOff
            addline("iv.  Period of suspension/cancellation of certificate of        : " & bname)
            addline("     entitlement during audit period.")

            bname = BoldOn & e(35)(0).ToString.PadLeft(12) & BoldOff
            addline("v.   Ceiling,if any,subject to which the tax benefits           : " & bname)
            addline("     are granted.")

            bname = BoldOn & e(36)(0).ToString.PadLeft(12) & BoldOff
            addline("vi.  Benefit availed till the beginning of the year             : " & bname)
            bname = BoldOn & e(37)(0).ToString.PadLeft(12) & BoldOff
            addline("     (a)Benefit availed against sales during the year           : " & bname)
            bname = BoldOn & e(38)(0).ToString.PadLeft(12) & BoldOff
            addline("     (b)Benefits availed for the tax paid purchases during      : " & bname)
            addline("       the year")
            bname = BoldOn & e(39)(0).ToString.PadLeft(12) & BoldOff
            addline("vii. Total benefit availed                                      : " & bname)

            bname = BoldOn & e(40)(0).ToString.PadLeft(12) & BoldOff
            addline("viii.Balance of ceiling (if any) at the close of the year       : " & bname)
            addline("".PadRight(78, "-"c))

            putpagebreak(hd)

            bname = _dataSet.Tables(0).Rows(0)("tinno")
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline(Space(36) & BoldOn & "PART V" & BoldOff & "               TIN : " & bname)

            addline(BoldOn & padcentre("FINANCIAL RESULTS", 78) & BoldOff)
            addline(" ")
            addline(BoldOn & "1. SUMMARY RESULTS OF TAX" & BoldOff)
            addline(" ")
            addline("".PadRight(78, "-"c))
            addline(BoldOn & "SI. No. Particulars                                                     " & BoldOff)
            addline("".PadRight(78, "-"c))

            addline("1.     Tax Credits as per section 11 & 12 of                 Total         ITC")
            addline("       Gujarat VAT Act,2003                                            Claimed")
            ' These are P5 rows. Index 0 is printed under Total, index 1 under ITC Claimed, and index
            ' 2 is the purchase turnover shown before the colon. h(0), h(1), h(16), h(30), h(40) and
            ' h(46) are collected but not printed.
            bname = BoldOn & h(2)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(2)(1).ToString.PadLeft(12) & BoldOff
            addline("1.1    Input tax paid in local purchase of goods    : " & bname & bname1)
            bname = BoldOn & h(3)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(3)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(3)(2).ToString.PadLeft(12) & BoldOff
            ' On these rate lines the purchase turnover (index 2) is printed before the colon, and the
            ' tax (index 0) and ITC claimed (index 1) after it.
            addline("       1% Turnover of Purchase Rs.    " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & h(4)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(4)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(4)(2).ToString.PadLeft(12) & BoldOff
            addline("       4% Turnover of Purchase Rs.    " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & h(5)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(5)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(5)(2).ToString.PadLeft(12) & BoldOff
            addline("       12.5% Turnover of Purchase Rs. " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & h(6)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(6)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(6)(2).ToString.PadLeft(12) & BoldOff
            addline("       Other Turnover of Purchase Rs. " & bname2 & "  : " & bname & bname1)
            bname = BoldOn & h(7)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(7)(1).ToString.PadLeft(12) & BoldOff
            addline("1.2    Input tax paid on Capital goods              : " & bname & bname1)
            bname = BoldOn & h(8)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(8)(1).ToString.PadLeft(12) & BoldOff
            addline("1.3    Purchase tax paid                            : " & bname & bname1)
            bname = BoldOn & h(9)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(9)(1).ToString.PadLeft(12) & BoldOff
            addline("1.4    Entry Tax paid                               : " & bname & bname1)
            bname = BoldOn & h(10)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(10)(1).ToString.PadLeft(12) & BoldOff
            addline("1.5    Tax Amount eligible for tax credit on        : " & bname & bname1)
            addline("       opening stock under S. 12 ")
            bname = BoldOn & h(11)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(11)(1).ToString.PadLeft(12) & BoldOff
            addline("1.6    Others if any (specify)                      : " & bname & bname1)
            bname = BoldOn & h(12)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(12)(1).ToString.PadLeft(12) & BoldOff
            addline("1.7    Input tax credit brought forward (carried    : " & bname & bname1)
            addline("       forward from previous year)")
            bname = BoldOn & h(13)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(13)(1).ToString.PadLeft(12) & BoldOff
            addline("1.8    Total  (1.1 to 1.7)                          : " & bname & bname1)
            bname = BoldOn & h(14)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(14)(1).ToString.PadLeft(12) & BoldOff
            addline("1.9    Deduct input tax credit required to be       : " & bname & bname1)
            addline("       reduced as per Section 11")
            bname = BoldOn & h(15)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(15)(1).ToString.PadLeft(12) & BoldOff
            addline("1.10   Net Amount for tax credit (1.8 - 1.9)        : " & bname & bname1)


            addline(BoldOn & "2.     Output Tax                                   : " & BoldOff)
            bname = BoldOn & h(17)(0).ToString.PadLeft(12) & BoldOff
            ' Output tax lines use only index 0, the tax, and index 2, the sales turnover. Index 1 of
            ' these rows is not printed.
            addline("2.1    Tax Due/collected on sales                   : " & bname)
            bname = BoldOn & h(18)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(18)(2).ToString.PadLeft(12) & BoldOff
            addline("       1% Turnover of Sale     Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & h(19)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(19)(2).ToString.PadLeft(12) & BoldOff
            addline("       4% Turnover of Sale     Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & h(20)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(20)(2).ToString.PadLeft(12) & BoldOff
            addline("       12.5% Turnover of Sales Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & h(21)(0).ToString.PadLeft(12) & BoldOff
            bname1 = BoldOn & h(21)(2).ToString.PadLeft(12) & BoldOff
            addline("       Other Turnover of Sales Rs.    " & bname1 & "  : " & bname)
            bname = BoldOn & h(22)(0).ToString.PadLeft(12) & BoldOff
            addline("2.2    Entry Tax paid/Payable                       : " & bname)
            bname = BoldOn & h(23)(0).ToString.PadLeft(12) & BoldOff
            addline("2.3    Purchase tax paid/payable                    : " & bname)
            bname = BoldOn & h(24)(0).ToString.PadLeft(12) & BoldOff
            addline("2.4    Others if any (specify)                      : " & bname)
            bname = BoldOn & h(25)(0).ToString.PadLeft(12) & BoldOff
            addline("2.5    Total out put tax paid/payable (2.1 to 2.4)  : " & bname)
            bname = BoldOn & h(26)(0).ToString.PadLeft(12) & BoldOff
            addline("3.     Net tax payable/creditable                   : " & bname)
            addline("       (Total of output tax-Total of input tax)       ")
            bname = BoldOn & h(27)(0).ToString.PadLeft(12) & BoldOff
            addline("4.     Tax Due on interstate sales                  : " & bname)
            bname = BoldOn & h(28)(0).ToString.PadLeft(12) & BoldOff
            addline("5.     Net tax payable/Creditable                   : " & bname)
            bname = BoldOn & h(29)(0).ToString.PadLeft(12) & BoldOff
            addline("6.     Excess input tax credit carried forward      : " & bname)
            addline("".PadRight(78, "-"c))
            addline(" ")
            addline(" ")

            addline(BoldOn & "2. DETAILS OF REFUNDS" & BoldOff)
            addline("".PadRight(78, "-"c))
            addline("Sl. No.  Particulars                                                Amount Due")
            addline("".PadRight(78, "-"c))
            bname = BoldOn & h(31)(0).ToString.PadLeft(12) & BoldOff
            addline("1.       On Export                                              : " & bname)
            bname = BoldOn & h(32)(0).ToString.PadLeft(12) & BoldOff
            addline("2.       On Inter State sales                                   : " & bname)
            bname = BoldOn & h(33)(0).ToString.PadLeft(12) & BoldOff
            addline("3.       On Inter State Stock Transfer                          : " & bname)
            bname = BoldOn & h(34)(0).ToString.PadLeft(12) & BoldOff
            addline("4.       Separate Tax paid local Purchase by Incentive Unit     : " & bname)
            bname = BoldOn & h(35)(0).ToString.PadLeft(12) & BoldOff
            addline("5.       On unadjusted & Excess tax Credit not Carried forward  : " & bname)
            bname = BoldOn & h(36)(0).ToString.PadLeft(12) & BoldOff
            addline("6.       On Excess unadjusted payment of tax due to any reason  : " & bname)
            bname = BoldOn & h(37)(0).ToString.PadLeft(12) & BoldOff
            addline("7.       Total                                                  : " & bname)
            bname = BoldOn & h(38)(0).ToString.PadLeft(12) & BoldOff
            addline("8.       Refund Effected                                        : " & bname)
            bname = BoldOn & h(39)(0).ToString.PadLeft(12) & BoldOff
            addline("9.       Balance Outstanding                                    : " & bname)
            addline("".PadRight(78, "-"c))

            putpagebreak(hd)

            addline(BoldOn & "3. STATEMENT OF TAXES ETC PAID/PAYABLE/REMITTED DURING THE YEAR" & BoldOff)
            addline("".PadRight(78, "-"c))
            addline("SI. Particulars                                 Amount Amount paid/    Balance")
            addline("No.                                            payable    remitted     payable")
            addline("".PadRight(78, "-"c))
            ' Each row shows Amt1 as amount payable, Amt2 as paid/remitted and Amt3 as balance, at
            ' widths 11, 12 and 12.
            bname = BoldOn & h(41)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(41)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(41)(2).ToString.PadLeft(12) & BoldOff
            addline("1. VAT Act                               : " & bname & bname1 & bname2)
            bname = BoldOn & h(42)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(42)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(42)(2).ToString.PadLeft(12) & BoldOff
            addline("2. CST Act                               : " & bname & bname1 & bname2)
            bname = BoldOn & h(43)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(43)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(43)(2).ToString.PadLeft(12) & BoldOff
            addline("3. Entry Tax Act                         : " & bname & bname1 & bname2)
            bname = BoldOn & h(44)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(44)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(44)(2).ToString.PadLeft(12) & BoldOff
            addline("4. Others (Speicfy)                      : " & bname & bname1 & bname2)
            bname = BoldOn & h(45)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(45)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(45)(2).ToString.PadLeft(12) & BoldOff
            addline("5. Total                                 : " & bname & bname1 & bname2)
            addline("   Sub Details under VAT Act.             ")
            bname = BoldOn & h(47)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(47)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(47)(2).ToString.PadLeft(12) & BoldOff
            addline(" a)VAT                                   : " & bname & bname1 & bname2)
            bname = BoldOn & h(48)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(48)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(48)(2).ToString.PadLeft(12) & BoldOff
            addline(" b)Purchase Tax                          : " & bname & bname1 & bname2)
            bname = BoldOn & h(49)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(49)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(49)(2).ToString.PadLeft(12) & BoldOff
            addline(" c)Tax deduction at Source               : " & bname & bname1 & bname2)
            bname = BoldOn & h(50)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(50)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(50)(2).ToString.PadLeft(12) & BoldOff
            addline(" d)Amount paid for voluntary registration: " & bname & bname1 & bname2)
            bname = BoldOn & h(51)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(51)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(51)(2).ToString.PadLeft(12) & BoldOff
            addline(" e)Interest                              : " & bname & bname1 & bname2)
            bname = BoldOn & h(52)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(52)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(52)(2).ToString.PadLeft(12) & BoldOff
            addline(" f)Penalty                               : " & bname & bname1 & bname2)
            bname = BoldOn & h(53)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(53)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(53)(2).ToString.PadLeft(12) & BoldOff
            addline(" g)Others (specify)                      : " & bname & bname1 & bname2)
            bname = BoldOn & h(54)(0).ToString.PadLeft(11) & BoldOff
            bname1 = BoldOn & h(54)(1).ToString.PadLeft(12) & BoldOff
            bname2 = BoldOn & h(54)(2).ToString.PadLeft(12) & BoldOff
            addline(" h)Total                                 : " & bname & bname1 & bname2)
            addline("".PadRight(78, "-"c))

            addline(BoldOn & "Notes :" & BoldOff)
            addline("1.Separate statement of monthwise payments with details of challan is submitted")
            addline("2.Separate Quantitative particulars of principle items is submitted.")
            addline("3.Separate list of statutory forms obtained from the Commercial Tax Office with")
            addline("  serial numbers.(Form C,EI,EII,F,H,I,J and others,if any)is submitted")
            addline("4.Separate  list  of  statutory  forms  issued  by  the dealer during the year")
            addline("  (Form C,EI,EII,F,H,I,J and others, if any) is submitted")
            addline("5.Separate  list  of  statutory  forms  received  on  the sales of goods under")
            addline("  Gujarat Value Added Tax Act,2003 as well as under Central Sales Tax Act,1956")
            addline("  is submitted.")
            addline("6.Observations  about delay in filing returns,delay in payment of tax or short")
            addline("  payment of tax (if any)")
            addline(" ")
        End If

        If AdtOptFlag = 0 Or AdtOptFlag = 2 Then
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            If AdtOptFlag = 2 Then
                addline(" ")
                addline(" ")
                addline(" ")
            End If
            bname = BoldOn & UnderlineOn & Printft2t.PadRight(15) & UnderlineOff & BoldOff
            addline("Place : " & bname & " (Signature of the dealer)  (Signature of the Auditor)")
            bname = BoldOn & UnderlineOn & Printft1t.PadRight(15) & UnderlineOff & BoldOff
            t = ReportBinding6.Find("Flg", "GEN25")
            bname1 = ReportDataSet6.Tables(0).Rows(t)("txt1")
            bname1 = BoldOn & bname1.PadRight(25) & BoldOff
            addline("Date  : " & bname & "                      Name : " & bname1)
            t = ReportBinding6.Find("Flg", "GEN26")
            bname = Space(15)
            bname1 = ReportDataSet6.Tables(0).Rows(t)("txt1")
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
            ' The auditor footer stops before the covering letter to the Assessing Officer.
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
            bname = BoldOn & Printft2t.PadRight(15) & BoldOff
            bname1 = BoldOn & Mid(Printft3t, 1, 25).PadRight(25) & BoldOff
            addline("Place : " & bname & "                    Name   : " & bname1)
            addline(" ")
            bname = BoldOn & Printft1t.PadRight(15) & BoldOff
            addline("Date  : " & bname & "       Signature of Dealer : _________________________")
            bname = BoldOn & Printft4t.PadRight(25) & BoldOff
            addline("                                      Designation : " & bname)
            addline("-".PadRight(78, "-"))
        End If
        AuditFooterEnabled = False
        AdtFtrStr = ""

        ' The notes of AdtNotes2.txt follow on a new page, when the file is there.
        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then
            If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt") = True Then
                putpagebreak(hd)
                Dim sLines() As String
                sLines = System.IO.File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes2.txt")
                For _rowIndex = 0 To sLines.Length - 1
                    If sLines(_rowIndex) <> "" Then
                        If sLines(_rowIndex).Length > 78 Then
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
