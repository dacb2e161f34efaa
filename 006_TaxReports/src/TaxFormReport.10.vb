' Produces the printable text of the GVAT Form 101 registration application. report101 reads the
' business from row 0 of _dataSet and the owner from row 0 of _assessesDataSet. It reads the
' activity flags from _assessDataSet and walks _ownerBinding and _accountBindingSource for the
' commodity and bank tables. Turnover, act and succession details come from _dataSet6 and
' _dataSet7, and the declaration fields come from Printft1t to Printft4t. Every formatted line is
' handed to addline in form order, and putpagebreak separates four pages. The method reuses
' class-level scratch fields (bname, bname1, bname2, ostr, _rowIndex, _charIndex, _lineIndex,
' oarr) instead of locals, so their contents only matter between an assignment and the addline
' that consumes it.
Partial Public Class TaxFormReport
    ''' <summary>
    ''' Builds the whole form in one pass, top to bottom, so the order of the addline calls is the
    ''' printed order of the form; moving a block moves it on paper and may shift which page it
    ''' lands on relative to the three putpagebreak calls.
    ''' </summary>
    Public Sub report101()
        ' With Resume Next, any runtime error (a missing row, a missing column, a failed
        ' conversion) makes VB skip just the failing statement and carry on, so the form is always
        ' produced to the end instead of aborting halfway.
        On Error Resume Next
        ' The counters lines and count are reset here, before InitializeReport and the header
        ' helpers run, so each call of report101 starts from a fresh page state.
        lines = 0
        count = 1
        InitializeReport()
        ' Every data read below comes after this call; all single-record sections read row 0 of
        ' their table, so the datasets must hold the intended record at index 0 by this point.
        opncon101()
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 101", True)
        addline(padcentre("(See rule-5)", 78))
        addline(BoldOn + padcentre("APPLICATION FOR CERTIFICATE OF REGISTRATION UNDER SECTION 21 AND 22 OF THE ACT", 78) + BoldOff)
        addline(BoldOn + padcentre("(See section 21 and 22 of GVAT act, 2003)", 78) + BoldOff)
        addline("                                                        + - - - - - - - - - +")
        addline("To,                                                     |                   |")
        addline("The Commercial Tax Officer,                             |                   |")
        addline("Unit.......................                             |                   |")
        addline("...........................                             |   Affix Passport  |")
        addline("...........................                             |       size        |")
        addline("                                                        |    photograph.    |")
        addline("                                                        |                   |")
        addline("                                                        |                   |")
        addline("                                                        |                   |")
        addline("                                                        + - - - - - - - - - +")
        ' Sections are numbered by hand ("01." to "16."), so inserting a section means renumbering
        ' the later literal prefixes.
        addline("01." + BoldOn + "  NAME OF BUSINESS FOR WHICH APPLICATION IS MADE:" + BoldOff)
        addline(" ")
        ' bname is a scratch string reused for every field. Each value is fetched, then
        ' overwritten with itself wrapped in bold and underline markers after padright to a fixed
        ' width, then emitted.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn + UnderlineOn + padright(bname, 50) + UnderlineOff + BoldOff
        addline(Space(5) + bname)
        addline(" ")
        ' Items 15 to 20 of the business row fill sub-items (a) to (f) purely by column position,
        ' while (g) is read by the name "cstno"; reordering the table's columns would silently
        ' move answers between lines.
        bname = _dataSet.Tables(0).Rows(0).Item(15)
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        ' The label text is padded to the same width on every sub-item line so that the 23-wide
        ' answers start in one column.
        addline("02.  (a)  Income Tax Permanent Account Number (PAN) : " + bname)
        ' The small print is wrapped in CondenceOn/CondenceOff so the long explanation fits under
        ' the label; each condensed segment is closed on the same line.
        addline(Space(10) + CondenceOn + "of the Business for which application for registration is made" + CondenceOff)
        bname = _dataSet.Tables(0).Rows(0).Item(16)
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        addline("     (b)  Import/Export Code No.                    : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(17)
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        addline("     (c)  Central Excise Registration No.           : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(18)
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        addline("     (d)  Electrical Energy Supply Service No.      : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(19)
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        addline("     (e)  Enrolment Certificate No. under Gujarat   : " + bname)
        addline(Space(10) + "Professional Tax Act.")
        bname = _dataSet.Tables(0).Rows(0).Item(20)
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        addline("     (f)  Registration Certificate No. under Gujarat: " + bname)
        addline(Space(10) + "Professional Tax Act.")
        bname = _dataSet.Tables(0).Rows(0).Item("cstno")
        bname = BoldOn + UnderlineOn + padright(bname, 23) + UnderlineOff + BoldOff
        addline("     (g)  Registration number under Central Sales   : " + bname)
        addline(Space(10) + "Tax Act,1956, if any")
        addline(" ")
        addline("03." + BoldOn + "  NAME OF OWNER OF THE BUSINESS" + BoldOff)
        addline(" ")
        ' The owner section reads _assessesDataSet row 0 by position: column 2 is the name, 4 and
        ' 5 are date and place of birth, 3 is father/husband, 6 the status, and 7 to 19 the
        ' residential address and contacts.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn + padright(bname, 42) + UnderlineOff + BoldOff
        addline("     Shri/Smt/Kum.               : " + bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(5)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        ' Two fields share one line here. Each half is padded separately (10 and 20) so the second
        ' label lands in a fixed column whatever the first value's length.
        addline("     Date of Birth               : " + bname + "   Place  : " + bname1)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn + UnderlineOn + padright(bname, 42) + UnderlineOff + BoldOff
        addline("     Name of Father/Husband      : " + bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn + UnderlineOn + padright(bname, 42) + UnderlineOff + BoldOff
        addline("     Status of owner of Business : " + bname)
        addline(BoldOn + "     Residential address of the person Responsible for business : " + BoldOff)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(7)
        bname = BoldOn + UnderlineOn + padright(bname, 38) + UnderlineOff + BoldOff
        addline("     Room/Block/Flat No.             : " + bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(8)
        bname = BoldOn + UnderlineOn + padright(bname, 38) + UnderlineOff + BoldOff
        addline("     Municipal No & Name of building : " + bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(10)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        ' The paired address lines pad both halves to 20, keeping "Area", "Taluka", "District" and
        ' "Fax No." vertically aligned with the first-column labels above and below.
        addline("     Road/Street/Land  : " + bname + "  Area    : " + bname1)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(11)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(12)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Post Office       : " + bname + "  Taluka  : " + bname1)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(13)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Village/Town/City : " + bname + "  District: " + bname1)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(15)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        addline("     Pin Code No.      : " + bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(16)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(17)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Telephone No.     : " + bname + "  Fax No. : " + bname1)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(18)
        bname = BoldOn + UnderlineOn + padright(bname, 30) + UnderlineOff + BoldOff
        addline("     E-mail ID         : " + bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(19)
        bname = BoldOn + UnderlineOn + padright(bname, 30) + UnderlineOff + BoldOff
        addline("     Web-site          : " + bname)
        addline(" ")
        addline("04." + BoldOn + " ADDRESS OF PRINCIPAL PLACE OF BUSINESS" + BoldOff)
        addline(" ")
        ' The principal-place address repeats the owner-address layout but reads _dataSet row 0
        ' columns 1 to 13. The only width difference is the pin code, which is padded to 15 here
        ' rather than 20.
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn + UnderlineOn + padright(bname, 38) + UnderlineOff + BoldOff
        addline("     Room/Block/Flat No.             : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn + padright(bname, 38) + UnderlineOff + BoldOff
        addline("     Municipal No & Name of building : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(4)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Road/Street/Land  : " + bname + "  Area    : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(6)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Post Office       : " + bname + "  Taluka  : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(7)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(8)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Village/Town/City : " + bname + "  District: " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline("     Pin Code No.      : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(10)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(11)
        bname1 = BoldOn + UnderlineOn + padright(bname1, 20) + UnderlineOff + BoldOff
        addline("     Telephone No.     : " + bname + "  Fax No. : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(12)
        bname = BoldOn + UnderlineOn + padright(bname, 30) + UnderlineOff + BoldOff
        addline("     E-mail ID         : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(13)
        bname = BoldOn + UnderlineOn + padright(bname, 30) + UnderlineOff + BoldOff
        addline("     Web-site          : " + bname)
        ' The first forced page break closes page one after section 04; sections 05 to 13 form the
        ' second page.
        putpagebreak()
        addline(" ")
        addline("05." + BoldOn + "  STATUS OF BUSINESS" + BoldOff)
        addline("     (put X mark in the box applicable)")
        addline(" ")
        ' Column 21 holds a numeric status code, and each code from 1 to 10 marks exactly one of
        ' the ten boxes laid out two per line. Val turns a value such as "4" into 4, so only the
        ' second box on the "Private Ltd. Co." line gets " X ". A code outside 1 to 10, or text
        ' Val reads as 0, leaves every box blank.
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 1 Then
            bname = BoldOn + " X " + BoldOff
        Else
            ' An unmarked box uses three spaces, the same visible width as " X ", so the bracket
            ' columns stay aligned whichever box is ticked.
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 2 Then
            bname1 = BoldOn + " X " + BoldOff
        Else
            bname1 = Space(3)
        End If
        addline("     [" + bname + "]    Sole Proprietorship        [" + bname1 + "]    Partnership")
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 3 Then
            bname = BoldOn + " X " + BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 4 Then
            bname1 = BoldOn + " X " + BoldOff
        Else
            bname1 = Space(3)
        End If
        addline("     [" + bname + "]    Private Ltd. Co.           [" + bname1 + "]    Public Ltd. Co.")
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 5 Then
            bname = BoldOn + " X " + BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 6 Then
            bname1 = BoldOn + " X " + BoldOff
        Else
            bname1 = Space(3)
        End If
        addline("     [" + bname + "]    HUF                        [" + bname1 + "]    Local Authority")
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 7 Then
            bname = BoldOn + " X " + BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 8 Then
            bname1 = BoldOn + " X " + BoldOff
        Else
            bname1 = Space(3)
        End If
        addline("     [" + bname + "]    Corporation                [" + bname1 + "]    Co-op Society  ")
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 9 Then
            bname = BoldOn + " X " + BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 10 Then
            bname1 = BoldOn + " X " + BoldOff
        Else
            bname1 = Space(3)
        End If
        addline("     [" + bname + "]    Association                [" + bname1 + "]    Others         ")
        addline(" ")
        addline("06." + BoldOn + "  NATURE OF BUSINESS ACTIVITIES" + BoldOff)
        addline(Space(5) + "(Put \/ mark in box or boxes applicable)")
        addline(" ")
        ' The array is declared with upper bound 14 and only indices 1 to 14 are used, so each
        ' index matches the column number read from the activity row; index 0 is left unused.
        Dim bstrr(14) As String
        ' Every box is first filled with two spaces, the visible width of "\/", so unticked boxes
        ' keep the same width as ticked ones.
        For _rowIndex = 1 To 14
            bstrr(_rowIndex) = Space(2)
        Next
        ' The flags are read only when the binding source has rows. Columns 1 to 14 of row 0 each
        ' mark one activity box when their value is exactly 1; for example, a 1 in column 6 ticks
        ' "Retailer".
        If _assessBindingSource.Count > 0 Then
            For _rowIndex = 1 To 14
                If Val(_assessDataSet.Tables(0).Rows(0).Item(_rowIndex).ToString()) = 1 Then
                    bstrr(_rowIndex) = "\/"
                End If
            Next
        End If
        addline("     [" + bstrr(1) + "]    Manufacturer                 [" + bstrr(2) + "]    Reseller       ")
        addline("     [" + bstrr(3) + "]    Importer                     [" + bstrr(4) + "]    Exporter       ")
        addline("     [" + bstrr(5) + "]    Wholesaler                   [" + bstrr(6) + "]    Retailer       ")
        addline("     [" + bstrr(7) + "]    Commission Agent             [" + bstrr(8) + "]    C & F Agent    ")
        addline("     [" + bstrr(9) + "]    Stockiest                    [" + bstrr(10) + "]    Distributors   ")
        ' This details call sits between the fifth and sixth activity rows, so it is emitted in
        ' the middle of the activity grid.
        details(Space(1) + "", 33, 2, 2)
        addline("     [" + bstrr(11) + "]    Works Contractors            [" + bstrr(12) + "]    Hire Purchaser ")
        addline("     [" + bstrr(13) + "]    Leasing                      [" + bstrr(14) + "]    Hotelier       ")
        addline(" ")
        addline("07." + BoldOn + "  NAME OF COMMODITIES RELATING TO BUSINESS" + BoldOff)
        addline(" ")
        ' "-".PadRight(73, "-"c) yields a rule of 73 dashes, the sum of the row widths below: 50
        ' for the description, 11 for the HSN code and 11 for the percentage, plus the "%" sign.
        addline(Space(5) + "-".PadRight(73, "-"c))
        addline("     Commodity Description                             HSN Code     Percentage")
        addline(Space(5) + "-".PadRight(73, "-"c))
        ' MoveFirst then MoveNext keeps the binding source's position in step with _rowIndex, but
        ' the values themselves are read by index from _ownerDataSet rows. The two walks only
        ' agree while the dataset rows and the binding list share the same order.
        If _ownerBinding.Count > 0 Then
            _ownerBinding.MoveFirst()
            For _rowIndex = 0 To _ownerBinding.Count - 1
                bname = _ownerDataSet.Tables(0).Rows(_rowIndex).Item(1)
                bname = padright(bname, 50)
                ' Column 1 is the commodity description, column 3 the HSN code and column 4 the
                ' percentage. The percentage uses PadLeft so it is right-aligned against the "%"
                ' appended after it.
                bname1 = _ownerDataSet.Tables(0).Rows(_rowIndex).Item(3)
                bname1 = padright(bname1, 11)
                bname2 = _ownerDataSet.Tables(0).Rows(_rowIndex).Item(4)
                bname2 = bname2.PadLeft(11)
                addline(Space(5) + bname + bname1 + bname2 + "%")
                _ownerBinding.MoveNext()
            Next _rowIndex
        End If
        ' The loop counts down from 3 to Count + 1 and prints padding so the commodity table
        ' always takes at least three rows. With 1 commodity it runs for 3 and 2 (2 blank lines),
        ' with none for 3, 2 and 1 (3 blank lines), and with 3 or more it does not run.
        For _rowIndex = 3 To _ownerBinding.Count + 1 Step -1
            addline(" ")
        Next
        addline(Space(5) + "-".PadRight(73, "-"c))
        addline(" ")
        addline("08." + BoldOn + "  DETAILS OF PROPERTIES" + BoldOff)
        addline(" ")
        ' The property details are a single value printed on one line, bolded and padded to 72 so
        ' it fits after the five-space indent.
        bname = _dataSet7.Tables(0).Rows(0).Item("details")
        bname = BoldOn + padright(bname, 72) + BoldOff
        addline(Space(5) + bname)
        addline(" ")
        addline("09." + BoldOn + "  BANK ACCOUNT DETAILS" + BoldOff)
        addline(" ")
        ' The rule is 124 dashes in condensed print. That is the header width: 5 for "Sr. " plus a
        ' space, 30+2 for the bank name, 30+2 for the branch, 15+2 for the account number, 15+2
        ' for the account type, and 21 for the seal column.
        _lineString = Space(5) + CondenceOn + "-".PadRight(124, "-"c) + CondenceOff
        addline(_lineString)
        ostr = Space(5) + CondenceOn
        ostr = ostr + "Sr. " + Space(1)
        ostr = ostr + ("Bank Name").PadRight(30) + Space(2)
        ostr = ostr + ("Branch Address and").PadRight(30) + Space(2)
        ostr = ostr + ("Bank Account").PadRight(15) + Space(2)
        ostr = ostr + ("Type of Account").PadRight(15) + Space(2)
        ostr = ostr + ("Seal & Signature").PadLeft(21) + CondenceOff
        addline(ostr)
        ' The second header line reuses the same column widths, filling columns without a second
        ' caption line with spaces so "its Code", "Number" and "of the Banker" fall under their
        ' first-line captions.
        ostr = Space(5) + CondenceOn
        ostr = ostr + "No. " + Space(1)
        ostr = ostr + Space(30) + Space(2)
        ostr = ostr + ("its Code").PadRight(30) + Space(2)
        ostr = ostr + ("Number").PadRight(15) + Space(2)
        ostr = ostr + Space(15) + Space(2)
        ostr = ostr + ("of the Banker").PadLeft(21) + CondenceOff
        addline(ostr)
        addline(_lineString)
        ' The accounts are walked through the binding source's Position, so the row read on each
        ' pass is the one MoveNext has reached, not _rowIndex.
        If _accountBindingSource.Count > 0 Then
            Dim arr As Integer
            _accountBindingSource.MoveFirst()
            arr = 0
            For _rowIndex = 0 To _accountBindingSource.Count - 1
                ' Only accounts whose optn is "YES" or null are printed. arr counts just the
                ' printed rows, so serial numbers stay consecutive (1, 2, 3) even when rows in
                ' between are filtered out.
                If _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("optn") = "YES" Or IsDBNull(_accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("optn")) = True Then
                    arr += 1
                    ostr = Space(5) + CondenceOn
                    bname = arr
                    ' The serial is padded to 2 and followed by "." and two spaces, so the data
                    ' row's first field takes 5 characters, the same as the "Sr. " header column.
                    ostr = ostr + padright(bname, 2) + "." + Space(2)
                    bname = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("Bankname")
                    ostr = ostr + padright(bname, 30) + Space(2)
                    bname = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("branch")
                    ' The branch text is split on carriage returns into at most three lines held
                    ' in oarr(0) to oarr(2). All three are cleared first so text from the previous
                    ' account cannot carry over.
                    oarr(0) = "" : oarr(1) = "" : oarr(2) = ""
                    _lineIndex = 0
                    For _charIndex = 1 To bname.Length
                        ' On a CR the index jumps by 2, past the CR and the character after it,
                        ' and the character that follows is appended to the new line. For "A", CR,
                        ' LF, "B", the scan puts "A" in oarr(0) and "B" in oarr(1). A third break
                        ' ends the scan, so any fourth line is dropped.
                        If Mid(bname, _charIndex, 1) = vbCr Then
                            _charIndex = _charIndex + 2
                            _lineIndex = _lineIndex + 1
                            If _lineIndex = 3 Then
                                Exit For
                            Else
                                oarr(_lineIndex) = ""
                            End If
                        End If
                        oarr(_lineIndex) = oarr(_lineIndex) + Mid(bname, _charIndex, 1)
                    Next
                    ' Only the first branch line goes in the main row; the account number and type
                    ' follow it so they stay in their header columns.
                    ostr = ostr + padright(oarr(0), 30) + Space(2)
                    bname = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("Acctid")
                    ostr = ostr + padright(bname, 15) + Space(2)
                    bname = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("AcctType")
                    ostr = ostr + padright(bname, 15) + Space(2) + CondenceOff
                    addline(ostr)
                    ' The continuation lines are indented by 37 after the five-space margin. That
                    ' equals the 5-character serial column plus the 30+2 bank-name column, so the
                    ' second and third branch lines and the BSR code sit under the branch column.
                    addline(Space(5) + CondenceOn + Space(37) + padright(oarr(1), 30) + CondenceOff)
                    addline(Space(5) + CondenceOn + Space(37) + padright(oarr(2), 30) + CondenceOff)
                    bname = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("BSRcode")
                    addline(Space(5) + CondenceOn + Space(37) + "Code : " + bname + CondenceOff)
                    ' Each printed account is closed by its own rule line, so an account takes
                    ' five lines: the main row, two branch continuations, the code and the rule.
                    addline(_lineString)
                End If
                _accountBindingSource.MoveNext()
            Next _rowIndex
        End If
        ' The padding counts down from 3 the same way as for commodities but is based on the
        ' binding source's Count, not on arr. Accounts skipped by the optn filter still count
        ' toward the three-row minimum.
        For _rowIndex = 3 To _accountBindingSource.Count + 1 Step -1
            addline(" ")
        Next
        addline(_lineString)
        addline(" ")
        ostr = "10.  "
        ostr = ostr + BoldOn + "Address of additional place of business" + BoldOff
        addline(ostr)
        ostr = Space(5) + CondenceOn + "(Use Form 101A & 101B to give detais) (including those outside Gujarat)" + CondenceOff
        addline(ostr)
        addline(" ")
        addline("11.  " + BoldOn + "Details of persons Authorized under section 66A   :" + BoldOff)
        addline(Space(5) + "(Use Form 101C to give details)")
        addline(" ")
        addline("12.  " + BoldOn + "Declaration by Partners: " + BoldOff)
        addline(Space(5) + "(Use Form 101D to give details)")
        addline(" ")
        ' Section 13 reads two values from _dataSet6 row 0. Item 0 is the date the total turnover
        ' crossed the first limit and item 1 the date the taxable turnover crossed the second.
        ostr = "13.  " + CondenceOn + "(a)  Total turnover of the applicant's business has first exceeded Rs. 5,00,000 on  : " + CondenceOff
        ostr = ostr + (BoldOn + UnderlineOn + _dataSet6.Tables(0).Rows(0).Item(0) + UnderlineOff + BoldOff)
        addline(ostr)
        ostr = Space(5) + CondenceOn + "(b)  Taxable turnover of the applicant's business has first exceeded Rs. 10,000 on  : " + CondenceOff
        ostr = ostr + (BoldOn + UnderlineOn + _dataSet6.Tables(0).Rows(0).Item(1) + UnderlineOff + BoldOff)
        addline(ostr)
        addline(Space(5) + CondenceOn + Space(8) + "(Not applicable to a dealer applying under section 22 of tha Act." + CondenceOff)
        ' The second page break ends page two after section 13; sections 14 to 16 form page three.
        putpagebreak()
        addline(" ")
        ostr = "14.  I  "
        ' Item 1 of _dataSet7 holds the cause of succession as text. When it is non-empty, the
        ' successor name (item 5 of _dataSet6) and this business's name are filled in; otherwise
        ' both print as blank underlined fields of the same width.
        If _dataSet7.Tables(0).Rows(0).Item(1) <> "" Then
            bname = _dataSet6.Tables(0).Rows(0).Item(5)
        Else
            bname = ""
        End If
        bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
        ostr = ostr + bname
        ' bname1 is set to an empty string, so nothing is printed after "have succeeded on".
        bname1 = ""
        ostr = ostr + "  have succeeded on " + bname1
        addline(ostr)
        ostr = Space(5) + "in the business  of shri/Messers "
        If _dataSet7.Tables(0).Rows(0).Item(1) <> "" Then
            bname = _dataSet.Tables(0).Rows(0).Item("bname")
        Else
            bname = ""
        End If
        bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
        ostr = ostr + bname
        addline(ostr)
        addline(Space(5) + "consequent upon:")
        ostr = Space(5) + "(i)   Death of "
        ' Each of the five cause lines is always printed. The predecessor name in item 2 is
        ' appended only to the line whose label text matches item 1 exactly. A value such as
        ' "Death of" fills line (i), and a value matching none of the five labels leaves every
        ' cause line bare.
        If _dataSet7.Tables(0).Rows(0).Item(1) = "Death of" Then
            bname = _dataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
            ostr = ostr + bname
        End If
        addline(ostr)
        ostr = Space(5) + "(ii)  Partition of Hindu Undivided Family "
        If _dataSet7.Tables(0).Rows(0).Item(1) = "Partition of Hindu Undivided Family" Then
            bname = _dataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn + padright(bname, 30) + UnderlineOff + BoldOff
            ostr = ostr + bname
        End If
        addline(ostr)
        ostr = Space(5) + "(iii) Dissolution of Firm "
        If _dataSet7.Tables(0).Rows(0).Item(1) = "Dissolution of Firm" Then
            bname = _dataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
            ostr = ostr + bname
        End If
        addline(ostr)
        ostr = Space(5) + "(iv)  Transfer of business in whole or part "
        If _dataSet7.Tables(0).Rows(0).Item(1) = "Transfer of business in whole or part" Then
            bname = _dataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn + padright(bname, 30) + UnderlineOff + BoldOff
            ostr = ostr + bname
        End If
        addline(ostr)
        ostr = Space(5) + "(v)   Change of ownership : "
        If _dataSet7.Tables(0).Rows(0).Item(1) = "Change of ownership" Then
            bname = _dataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
            ostr = ostr + bname
        End If
        addline(ostr)
        addline(Space(5) + "And am / is consequently liable to pay tax and to apply for registration.")
        ostr = Space(5) + "The  said  shri / Messers  "
        ' Unlike the cause lines, the predecessor name (item 2) is printed here whatever item 1
        ' holds.
        bname = _dataSet7.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
        ostr = ostr + bname
        ostr = ostr + " was/"
        addline(ostr)
        ostr = Space(5) + "were under the "
        ' The act name comes from item 2 of _dataSet6, while the earlier registration number and
        ' its date come from items 3 and 4 of _dataSet7. The date is padded to 10 characters.
        bname = _dataSet6.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn + padright(bname, 11) + UnderlineOff + BoldOff
        ostr = ostr + bname
        ostr = ostr + " Act under registration no "
        bname = _dataSet7.Tables(0).Rows(0).Item(3)
        bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
        ostr = ostr + bname
        addline(ostr)
        ostr = Space(5) + "dated "
        bname = _dataSet7.Tables(0).Rows(0).Item(4)
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
        ostr = ostr + bname
        addline(ostr)
        addline(" ")

        ' Section 15 is fixed text with no data fields.
        addline("15.  I attach herewith the following documents duly  authenticated by a sales")
        addline(Space(5) + "tax practitioner whose name has been entered into the list as per rule59")
        addline(Space(5) + "(i)  Document regarding proof of place of business;")
        addline(Space(5) + "(ii) Proof of domicile;")
        addline(Space(5) + "(iii)Passport size photograph of applicant")
        addline(Space(5) + "(iv) The  name, designation  and  specimen  signature of  the  person /s")
        addline(Space(5) + "     authorised to sign cash memo, tax invoice, retail invoice, delivery")
        addline(Space(5) + "     challan, credit/debit note or any forms  prescribed or  appended to")
        addline(Space(5) + "     any notification.")
        addline(" ")
        addline("16.  Estimated turnover during the period commencing from date of application")
        ostr = Space(5) + "for the year  "
        ' The estimated-turnover year is appended directly from item 4 of _dataSet6 without
        ' padding or emphasis.
        ostr = ostr + _dataSet6.Tables(0).Rows(0).Item(4)
        addline(ostr)

        addline(" ")
        ' The third page break starts page four with the declaration, the acknowledgement slip and
        ' the office-use block.
        putpagebreak()
        addline(" ")
        addline(Space(28) + BoldOn + UnderlineOn + "DECLARATION" + UnderlineOff + BoldOff)
        addline(" ")
        addline(" ")
        ostr = "I "
        ' Printft3t is used twice: here as the declarant in the sentence and below as "Name of the
        ' applicant". Printft2t fills Place, Printft1t Date and Printft4t Status.
        bname = Printft3t
        bname = BoldOn + UnderlineOn + padright(bname, 37) + UnderlineOff + BoldOff
        ostr = ostr + bname
        ostr = ostr + "of the above enterprise hereby declare"

        addline(ostr)
        addline("that the above particular given  are true andcomplete. I here  by submit  the")
        addline("application  form for the issuance  Certificate of Registration under section")
        addline("21/22 of the Gujarat Value Added Tax Act 2003.")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
        ostr = "Place : " + bname
        ' Place and Date are padded to the same width of 10 so the "Signature" and "Name of the
        ' applicant" labels that follow start in one column.
        ostr = ostr + Space(3) + "Signature             : _________________________________"
        addline(ostr)
        bname = Printft1t
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
        ostr = "Date  : " + bname
        ostr = ostr + Space(3) + "Name of the applicant : "
        bname = Printft3t
        bname = BoldOn + UnderlineOn + padright(bname, 33) + UnderlineOff + BoldOff
        ostr = ostr + bname
        addline(ostr)
        ' The 21-space indent equals "Date  : " (8 characters) plus the 10-wide date plus 3
        ' spaces, so "Status" lines up under "Name of the applicant".
        ostr = Space(21) + "Status                : "
        bname = Printft4t
        bname = BoldOn + UnderlineOn + padright(bname, 33) + UnderlineOff + BoldOff
        ostr = ostr + bname
        addline(ostr)
        ' The 78-dash rule matches the padcentre width of 78 used for every centred heading,
        ' marking off the tear-off acknowledgement slip.
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(BoldOn + padcentre("ACKNOWLEDGEMENT", 78) + BoldOff)
        addline(" ")
        addline("Received the application for registration under section 21/22 of GVAT Act,2005")
        addline("From Shri/Smt/Kum ____________________________________________________________")
        addline("Inward/Receipt No ____________________    Inward/Receipt Date ________________")
        addline(" ")
        addline("Receiving Office  ____________________    ____________________________________")
        addline("                                             Signature of Receiving official  ")
        addline("-".PadRight(78, "-"c))
        addline(" ")
        ' The office-use block is fixed blank lines for the tax office to fill in by hand; no data
        ' is read after the declaration.
        addline(BoldOn + padcentre("FOR OFFICE USE ONLY", 78) + BoldOff)
        addline(" ")
        addline("Inward/Receipt No              _______________________________________________")
        addline("Date of Inward/Receipt         _______________________________________________")
        addline("Application Accepted/Rejected  _______________________________________________")
        addline("Hearing Date                   ____________ Hearing Place ____________________")
        addline("Date of Spot Visit             ____________")
        addline("Name and Designation of the officer who made spot visit                       ")
        addline("______________________________________________________________________________")
        addline("The Registration number alloted                           ____________________")
        addline(" ")
        addline("                                         Registering Authority's Code No.     ")
        addline(" ")
        addline(" ")
        addline("Processing Authority                     Registering Authority")
        addline(" ")
        addline(" ")
        addline("Signature   ___________________________  Signature   _________________________")
        addline("Name        ___________________________  Name        _________________________")
        addline("Designation ___________________________  Designation _________________________")
        addline("Date        ___________________________  Date        _________________________")
    End Sub
End Class
