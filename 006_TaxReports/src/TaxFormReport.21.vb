Partial Public Class TaxFormReport

    Public Sub report201()
        ' With On Error Resume Next, no runtime error reaches the caller. A statement that raises,
        ' such as a row read after Find returned -1, is skipped and the procedure carries on with
        ' the next one.
        On Error Resume Next
        ' The year test is strict, so FinancialYear 2007 still prints the layout below and only
        ' 2008 and later go to NewReport201.
        If FinancialYear > 2007 Then
            NewReport201()
        Else
            ' These report counters are reset before InitializeReport and the top lines are added,
            ' so every run starts from the same state.
            PSLines = 0
            count = 1
            countline = 0
            InitializeReport()
            opncon201()
            addtoplines(PSTop, str, PSLines, pstopm)
            ' val1 receives BindingSource.Find results for the breakup sections. val3 is a 0/1
            ' flag set while scanning transaction rows.
            Dim val1, val3 As Integer
            ' PFlagRep chooses between the two headings. Any value other than "Form205" gets the
            ' Form 201 heading.
            If PFlagRep = "Form205" Then
                addline(DoubleWidthOn & Space(15) & BoldOn & UnderlineOn & "FORM 205" & UnderlineOff & BoldOff & DoubleWidthOff)
                addline(padcentre("[See sub-rule(2) of rule 20]", 78))
                ostr = "(SELF ASSESSMENT UNDER SECTION 33 OF THE GUJARAT VALUE ADDED TAX ACT, 2003)"
                addline(BoldOn & padcentre(ostr, 78) & BoldOff)
                ' The year range is printed as the start year and the start year plus one. For
                ' example, FinancialYear 2006 gives "FOR THE YEAR 2006 TO 2007" with both years
                ' underlined.
                ostr = "FOR THE YEAR " & UnderlineOn & FinancialYear & UnderlineOff & " TO " & UnderlineOn & FinancialYear + 1 & UnderlineOff
                addline(BoldOn & padcentre(ostr, 78) & BoldOff)
            Else
                addline(DoubleWidthOn & Space(15) & BoldOn & UnderlineOn & "FORM 201" & UnderlineOff & BoldOff & DoubleWidthOff)
                addline(padcentre("[See rule 18 and sub-rule(2) of rule 19]", 78))
                ostr = "MONTHLY/QUARTERLY RETURN UNDER THE GUJARAT VALUE ADDED TAX ACT, 2003"
                addline(BoldOn & padcentre(ostr, 78) & BoldOff)
            End If
            ' The three period flags are tested one after another, not as an If/ElseIf chain. If
            ' more than one were True, the last block to run would set _periodMonth and
            ' genfindrec.
            If PrintfRd1c = True Then
                ' Maps the monthly index to the number passed to retperiod. Index 0 gives 4 and
                ' index 8 gives 12, while index 9 gives 1 and index 11 gives 3.
                If PeriodOneIndex <= 8 Then
                    _periodMonth = PeriodOneIndex + 4
                Else
                    _periodMonth = PeriodOneIndex - 8
                End If
                ' The position returned by Find is used directly as a row index into
                ' _dataSet7.Tables(0), so the binding source's order must match the table's row
                ' order. Find returns -1 when no row has this fromdat.
                genfindrec = _bindingSource7.Find("fromdat", monthly(PrintfC1t))
            End If
            If PrintfRd2c = True Then
                ' Quarterly periods are offset by 21, so PeriodTwoIndex 0 gives 21 and 3 gives 24.
                ' This keeps them apart from the monthly codes 1 to 12 and the annual codes 13 and
                ' 25.
                _periodMonth = PeriodTwoIndex + 21
                genfindrec = _bindingSource7.Find("fromdat", quater(PrintfC2t))
            End If
            If PrintfRd3c = True Then
                ' Both annual branches look up the same year-end key, "31/03/" followed by
                ' FinancialYear + 1, for example "31/03/2007" for 2006. They differ only in the
                ' period code passed to retperiod: 13 for a monthly return type and 25 otherwise.
                If Aselrettype = AselMon Then
                    _periodMonth = 13
                    genfindrec = _bindingSource7.Find("fromdat", "31/03/" & FinancialYear + 1)
                Else
                    _periodMonth = 25
                    genfindrec = _bindingSource7.Find("fromdat", "31/03/" & FinancialYear + 1)
                End If
            End If

            ' Column 13 of the general row decides the return kind. Any non-empty value prints
            ' "Revised" and an empty one prints "Original". The same column is printed as the
            ' acknowledgement number below.
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(13)

            If bname <> "" Then
                bname = BoldOn & "Revised" & BoldOff
            Else
                bname = BoldOn & "Original" & BoldOff
            End If
            addline(Space(38) & "Original/Revised        :" & bname)
            addline(Space(38) & "If revised,")
            ' The original return date from column 12 is printed only for a revised return.
            ' Otherwise a blank field of the same padded width is underlined.
            If _dataSet7.Tables(0).Rows(genfindrec).Item(13) <> "" Then
                bname = _dataSet7.Tables(0).Rows(genfindrec).Item(12)
            Else
                bname = ""
            End If
            ' padright brings the value to 10 characters before the bold and underline codes are
            ' wrapped around it, so the visible field width stays fixed whatever the data length.
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            ostr = Space(38) & "Date of original return :" & bname
            addline(ostr)
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(13)
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            ostr = Space(38) & "Acknowledgement No.     :" & bname
            addline(ostr)
            addline(Space(38) & "(Attach a note explaining the revisions)")
            ' The extra blank line before the commodities is left out for Form 205.
            If PFlagRep <> "Form205" Then
                addline(" ")
            End If
            addline("Description of top 3 commodities dealt in during the tax period.")
            ' Columns 9, 10 and 11 of the general row hold the three commodities. Each is padded
            ' to 40 characters and printed as a numbered underlined line.
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(9)
            bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
            addline("1. " & bname)
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(10)
            bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
            addline("2. " & bname)
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(11)
            bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
            addline("3. " & bname)
            addline(" ")

            ' retperiod receives the period code chosen above. Element 0 of its result is printed
            ' as the From date and element 1 as the To date.
            marr = retperiod(_periodMonth)
            bname = marr(0)
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            bname1 = marr(1)
            bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
            addline("Tax Period       : From " & bname & " To " & bname1)
            addline("Registration No. : ")
            ' Dealer master details all come from row 0 of _dataSet, read by column position.
            ' Column 23 is printed double width as the registration number, and columns 19 and 20
            ' as the two certificate numbers.
            bname = _dataSet.Tables(0).Rows(0).Item(23)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(DoubleWidthOn & bname & DoubleWidthOff)
            bname = _dataSet.Tables(0).Rows(0).Item(19)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(CondenceOn & "Enrolment Certificate No.under the GST on Professions,Trades,Callings & Employments Act,1976   : " & CondenceOff & bname)
            bname = _dataSet.Tables(0).Rows(0).Item(20)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(CondenceOn & "Registration Certificate No.under the GST on Professions,Trades,Callings & Employments,Act,1976: " & CondenceOff & bname)

            ' Both name halves are cleared first, so a short name leaves _nameText2 empty and the
            ' second double-width line is skipped.
            _nameText1 = "" : _nameText2 = ""

            addline("Name of the Registered Dealer   : ")
            bname = _dataSet.Tables(0).Rows(0).Item(14)

            ' Names over 39 characters are split at the last space within the first 39. For
            ' example, with a 50-character name and a space at position 30, line one gets
            ' characters 1 to 29. Line two gets characters 31 to 39 followed by characters 40 to
            ' 50.
            If bname.Length > 39 Then
                _nameText1 = Mid(bname, 1, 39)
                ' Scans backwards from position 39 for a space. Exit For leaves _rowIndex on the
                ' space's position, which the split below relies on.
                For _rowIndex = 39 To 0 Step -1
                    If Mid(_nameText1, _rowIndex, 1) = " " Then Exit For
                Next
                ' When no space is found in the first 39 characters, no break point is used. The
                ' first 39 characters stay on line one and the rest of the name goes on line two.
                If _rowIndex > 0 Then
                    _nameText2 = Mid(_nameText1, _rowIndex + 1, 39 - _rowIndex) : _nameText1 = Mid(_nameText1, 1, _rowIndex - 1)
                End If
                ' The characters after position 39 are appended to the second line, whether or not
                ' a space split moved part of the first 39 characters there.
                _nameText2 = _nameText2 & Mid(bname, 40, bname.Length - 39)
            Else
                _nameText1 = Mid(bname, 1, bname.Length)
            End If

            addline(DoubleWidthOn & BoldOn & _nameText1 & BoldOff & DoubleWidthOff)
            If _nameText2 <> "" Then addline(DoubleWidthOn & BoldOn & _nameText2 & BoldOff & DoubleWidthOff)
            addline("Address                         : ")
            ' Address fields come from columns 1 to 9 of the dealer row. The first two are padded
            ' to 41 characters on their own lines, and the rest are padded to 20 and printed two
            ' to a line.
            ostr = Space(4) & "Room/Block/Flat No.             : "
            bname = _dataSet.Tables(0).Rows(0).Item(1)
            bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff
            ostr = ostr & bname
            addline(ostr)
            ostr = Space(4) & "Municipal No & Name of building : "
            bname = _dataSet.Tables(0).Rows(0).Item(2)
            bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff
            ostr = ostr & bname
            addline(ostr)
            ostr = Space(4) & "Road/Street/Land : "
            bname = _dataSet.Tables(0).Rows(0).Item(3)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            ostr = ostr & Space(4) & "Area      : "
            bname = _dataSet.Tables(0).Rows(0).Item(4)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            addline(ostr)
            ostr = Space(4) & "Post Office      : "
            bname = _dataSet.Tables(0).Rows(0).Item(5)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            ostr = ostr & Space(4) & "Taluka    : "
            bname = _dataSet.Tables(0).Rows(0).Item(6)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            addline(ostr)
            ostr = Space(4) & "Village/Town/City: "
            bname = _dataSet.Tables(0).Rows(0).Item(7)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            ostr = ostr & Space(4) & "District  : "
            bname = _dataSet.Tables(0).Rows(0).Item(8)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            addline(ostr)
            ostr = Space(4) & "Pin Code No.     : "
            bname = _dataSet.Tables(0).Rows(0).Item(9)
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ostr = ostr & bname
            addline(ostr)
            addline(" ")
            ' Columns 16, 17, 15 and 18 are printed in that order as import/export code, excise
            ' number, PAN and electricity service number, each padded to 15.
            bname = _dataSet.Tables(0).Rows(0).Item(16)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Import/Export Code(If any)           : " & bname)
            bname = _dataSet.Tables(0).Rows(0).Item(17)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Central Excise Registration No.      : " & bname)
            bname = _dataSet.Tables(0).Rows(0).Item(15)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("PAN                                  : " & bname)
            bname = _dataSet.Tables(0).Rows(0).Item(18)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Electrical Energy Supply Service No. : " & bname)

            ' Columns 5 and 6 of the general row hold the tax invoice number range, and columns 7
            ' and 8 the retail invoice range. Each is padded to 10.
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(5)
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            bname1 = _dataSet7.Tables(0).Rows(genfindrec).Item(6)
            bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
            addline("Tax invoice issued in the period     : From No. " & bname & " To No. " & bname1)

            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(7)
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            bname1 = _dataSet7.Tables(0).Rows(genfindrec).Item(8)
            bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
            addline("Retail invoice issued in the period  : From No. " & bname & " To No. " & bname1)

            ' findrec is found again in each part's own binding source with the same period key,
            ' because each part reads a different DataSet whose rows may be in a different order.
            If PrintfRd1c = True Then findrec = _assessesBindingSource.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _assessesBindingSource.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _assessesBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(Space(36) & BoldOn & UnderlineOn & "PART I" & UnderlineOff & BoldOff)
            addline(BoldOn & padcentre("TURNOVER OF SALES AND PURCHASES" & BoldOff, 78))
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "Description".PadRight(50) & "         Sales     Purchases" & BoldOff)
            addline("-".PadRight(78, "-"))

            ' Sales values are read from the s-prefixed columns and purchase values from the
            ' matching p-prefixed columns of the same row. PadLeft right-aligns them before the
            ' bold codes are added.
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s1")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p1")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("01.  Total Turnover.                             :" & bname & bname1)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s11")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p11")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("02.  Adjustment as per item 29 of Annexure I and :" & bname & bname1)
            addline("     32 of Annexure II")


            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s10")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p10")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("03.  Net Turnover                                :" & bname & bname1)

            addline("04.  " & BoldOn & "Deduct :                    " & BoldOff)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s2")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p2")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("04.1 Exempted from tax under section 5(1)        :" & bname & bname1)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s42")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p42")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("04.2 Exempted from tax under section 5(2)        :" & bname & bname1)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s3")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p3")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("04.3 Branch transfer or consignment to and from  :")
            addline("     outside the state.")
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s4")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p4")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
            ' Line (a) prints only the sales amount. Line (b) below prints both columns.
            addline("     (a) of the goods manufactured               :" & bname)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s5")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p5")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
            addline("     (b) other than (a) above                    :" & bname & bname1)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s6")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p6")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            ' Item 04.4 leaves the sales column blank with 14 spaces and prints only the purchase
            ' value, so that value still lines up under Purchases.
            addline("04.4 Purchases not qualifying for tax credit as  :" & Space(14) & bname1)
            addline("     per section 11(8) read with section 11(5)")

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s7")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p7")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("04.5 Reduction as per item 37 of Annexure III    :" & bname & bname1)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s8")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p8")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            addline("04.6 Charges towards labour, service and other   :" & bname & bname1)
            addline("     " & CondenceOn & "charges referred to in sub-clause(c) of clause(30) of section 2" & CondenceOff)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s9")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p9")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

            ' The total row wraps the whole line, label included, in bold.
            addline(BoldOn & "Total of (04.1) to (04.6)                        :" & bname & bname1 & BoldOff)

            addline("-".PadRight(78, "-"))
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s12")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p12")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
            addline("05.  Net taxable Turnover (03-04)                :" & bname & bname1)
            addline("-".PadRight(78, "-"))
            ' Each main part is separated by putpagebreak, except that Parts IV to VI run on
            ' together.
            putpagebreak()
            If PrintfRd1c = True Then findrec = _assessBindingSource.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _assessBindingSource.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _assessBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(Space(35) & BoldOn & UnderlineOn & "PART II" & UnderlineOff & BoldOff)
            addline(BoldOn & padcentre("OUTPUT TAX" & BoldOff, 78))
            addline("-".PadRight(78, "-"))
            ' Part II rows use a 6-character rate label and 36 spaces in place of commodity and
            ' HSN code, then three 12-character amounts: 6 + 36 + 36 = 78.
            addline("Rate  Commodity                 HSN Code      Turnover         Tax       Total")
            addline("of                                           excluding     payable    turnover")
            addline("Tax                                                tax                  in Tax")
            addline("-".PadRight(78, "-"))
            ' The numbered columns pair up by rate row. to, tx and tot with suffixes 1 to 4 are
            ' the four rate lines, 5 is the VAT total, 6 and 7 are the CST lines, and 8 is the
            ' grand total.
            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to1")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx1")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot1")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("1 %   " & Space(26) & Space(10) & bname & bname1 & bname2)

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to2")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx2")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot2")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("4 %   " & Space(26) & Space(10) & bname & bname1 & bname2)

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to3")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx3")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot3")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("12.5 %" & Space(26) & Space(10) & bname & bname1 & bname2)

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to4")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx4")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot4")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("Other " & Space(26) & Space(10) & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to5")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx5")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot5")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("06.  Total                               :" & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to6")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx6")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot6")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("C.S.T. (i) Against Form C/D              :" & bname & bname1 & bname2)

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to7")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx7")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot7")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("       (ii)Other than (i) above          :" & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))

            bname = _assessDataSet.Tables(0).Rows(findrec).Item("to8")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx8")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tot8")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("Grand Total                              :" & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))
            ' Part III reads the owner data set, again repositioned on the period key.
            If PrintfRd1c = True Then findrec = _ownerBinding.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _ownerBinding.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _ownerBinding.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(" ")
            addline(Space(35) & BoldOn & UnderlineOn & "PART III" & UnderlineOff & BoldOff)
            addline(BoldOn & padcentre("INPUT TAX" & BoldOff, 78))
            addline("-".PadRight(78, "-"))
            ' Part III amounts are 15 characters wide after a 63-character description, ending at
            ' column 78.
            addline(BoldOn & "Description".PadRight(63) & " Value of goods" & BoldOff)
            addline("-".PadRight(78, "-"))
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("capgood")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            addline("07.  Purchases of capital goods from registered dealers       :" & bname)
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("taxgood1")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            addline("08.  Purchases of taxable goods other than capital goods from :" & bname)
            addline("     registered dealers")
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("taxgood2")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            addline("09.  Purchase of taxable goods from a person other than       :" & bname)
            addline("     registered dealer")
            addline("-".PadRight(78, "-"))
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("totgood")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            addline("                                                        Total :" & bname)
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline(BoldOn & "Calculation of Input Tax" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("Rate   Commodity                HSN Code      Turnover        Tax" & CondenceOn & "         Tax paid in" & CondenceOff)
            addline("of                                                  of    charged" & CondenceOn & "   respect of item 9" & CondenceOff)
            addline("tax                                           Purchase         in" & CondenceOn & "   or tax paid under" & CondenceOff)
            ' The optn column switches the turnover heading. A value of 0 prints "(Excluding Tax)"
            ' and any other value prints "(Including Tax)".
            If _ownerDataSet.Tables(0).Rows(findrec).Item("optn") = 0 Then bname = "(Excluding Tax)" Else bname = "(Including Tax)"
            addline("                                        " & bname & "   respect" & CondenceOn & "  the Gujarat tax on" & CondenceOff)
            addline("                                                          of item" & CondenceOn & "  Entry of specified" & CondenceOff)
            addline("                                                            7 & 8" & CondenceOn & "    Goods into Local" & CondenceOff)
            addline("                                                                 " & CondenceOn & "       Area Act,2001" & CondenceOff)
            addline("                                                                 " & CondenceOn & "   (Guj. 22 of 2001)" & CondenceOff)
            addline("1.     2.                       3.                  4.          5.          6.")
            addline("-".PadRight(78, "-"))
            ' The purchase turnover for each rate joins the item 7, 8 and 9 turnover fields with
            ' +, which sums them when the columns are numeric. The tax columns then show the
            ' combined 7-and-8 tax and the separate item 9 tax.
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("to71") + _ownerDataSet.Tables(0).Rows(findrec).Item("to81") + _ownerDataSet.Tables(0).Rows(findrec).Item("to91")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx781")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx91")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            ' Row layout is 6 + 7 + 26 = 39 spaces of label, then a 15-character turnover and two
            ' 12-character tax amounts, giving 78 characters.
            addline("1%    " & Space(7) & Space(26) & bname & bname1 & bname2)
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("to74") + _ownerDataSet.Tables(0).Rows(findrec).Item("to84") + _ownerDataSet.Tables(0).Rows(findrec).Item("to94")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx784")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx94")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("4%    " & Space(7) & Space(26) & bname & bname1 & bname2)

            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("to712") + _ownerDataSet.Tables(0).Rows(findrec).Item("to812") + _ownerDataSet.Tables(0).Rows(findrec).Item("to912")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx7812")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx912")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("12.5% " & Space(7) & Space(26) & bname & bname1 & bname2)

            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("toother7") + _ownerDataSet.Tables(0).Rows(findrec).Item("toother8") + _ownerDataSet.Tables(0).Rows(findrec).Item("toother9")
            bname = BoldOn & bname.PadLeft(15) & BoldOff
            bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("txother78")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("txother9")
            bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
            addline("Other " & Space(7) & Space(26) & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"))
            addline("Purchase value on which tax paid")
            ' The entry-tax row prints the purchase value and its tax 12 spaces apart, so the tax
            ' lands in the item 9 tax column.
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("purval")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("purtx")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("under the Gujarat Tax on Entry of      Rs." & bname & Space(12) & bname1)
            addline("Specified Goods into Local  Areas")
            addline("Act, 2001 (Guj. 22 of 2001)")
            addline("-".PadRight(78, "-"))
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("sub1")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("sub2")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("Sub-Total                                             " & bname & bname1)
            addline("-".PadRight(78, "-"))
            bname = _ownerDataSet.Tables(0).Rows(findrec).Item("gtotal")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            ' The Part III total is printed only in the last column, with 12 spaces standing in
            ' for the first tax column.
            addline("10.  Total (Column 5 + Column6)                       " & Space(12) & bname)
            addline("-".PadRight(78, "-"))
            putpagebreak()

            If PrintfRd1c = True Then findrec = _bankBindingSource.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _bankBindingSource.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _bankBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(Space(35) & BoldOn & UnderlineOn & "PART IV" & UnderlineOff & BoldOff)
            addline(BoldOn & padcentre("TAX CREDIT" & BoldOff, 78))
            addline("-".PadRight(78, "-"))
            ' For the annual return the tax credit heading fits on one line. Other periods split
            ' it over two lines with the word "Credit" below.
            If PrintfRd3c = False Then
                addline(BoldOn & "Description".PadRight(62) & "  Admissible Tax" & BoldOff)
                addline(Space(62) & BoldOn & "          Credit" & BoldOff)
            Else
                addline(BoldOn & "Description".PadRight(55) & "  Admissible Tax Credit" & BoldOff)
            End If

            addline("-".PadRight(78, "-"))

            ' Item 11 adds the stkcrdt column to c1, using + on the two field values, so the
            ' brought-forward credit includes both.
            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c1") + _bankDataSet.Tables(0).Rows(findrec).Item("stkcrdt")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("11.  Tax Credit brought forward from previous tax period        " & bname)

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c2")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("12.  Tax Credit as per 10                                       " & bname)

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c3")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("13.  Total ( 11 + 12 )                                          " & bname)

            addline("14.  Reduction in tax credit                                    ")

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c4")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     14.1 Under section 11(3)(b)(i) (other than 14.2 below)     " & bname)

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c5")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     14.2 Under section 11(3)(b)(ii)(of the goods manufactured) " & bname)

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c6")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     14.3 Other reason                                          " & bname)

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c7")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("15. TOTAL : [14.1 + 14.2 + 14.3]                                " & bname)

            bname = _bankDataSet.Tables(0).Rows(findrec).Item("c8")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("16. Net tax credit admissible (13 - 14)                         " & bname)

            addline("-".PadRight(78, "-"))
            ' The blank line after each of Parts IV and V appears only for monthly and quarterly
            ' periods.
            If PrintfRd3c = False Then
                addline(" ")
            End If
            If PrintfRd1c = True Then findrec = _accountBindingSource.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _accountBindingSource.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _accountBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(Space(35) & BoldOn & UnderlineOn & "PART V" & UnderlineOff & BoldOff)
            addline(BoldOn & padcentre("NET TAX PAYABLE" & BoldOff, 78))
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "Description".PadRight(62) & "          Rupees" & BoldOff)
            addline("-".PadRight(78, "-"))

            ' Part V values come from the account data set. Columns val1 to val7 plus val182 and
            ' tot18 fill items 17 to 22 in that order.
            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val1")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("17.  The amount of tax payable as per 06                        " & bname)

            addline("18.  LESS :                                                     ")

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val2")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     18.1 Credit u/s. 59B(9) of the amount of tax deducted at   " & bname)
            addline("          source (Enclose Form-703)")

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val182")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     18.2 Adjustment of the amount deposited under section 22   " & bname)

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val3")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     18.3 Net tax credit as per 16                              " & bname)


            bname = _accountDataSet.Tables(0).Rows(findrec).Item("tot18")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     Total                                                      " & bname)

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val4")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("19.  Net tax payable (17-18)                                    " & bname)

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val5")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("20.  Excess Amount of tax credit (18-17)                        " & bname)

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val6")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("21.  Amount of tax credit against CST                           " & bname)

            bname = _accountDataSet.Tables(0).Rows(findrec).Item("val7")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("22.  Amount of tax credit carried forward to                    " & bname)
            addline("     the next period(20-21)")

            addline("-".PadRight(78, "-"))
            If PrintfRd3c = False Then
                addline(" ")
            End If
            If PrintfRd1c = True Then findrec = _bindingSource6.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _bindingSource6.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _bindingSource6.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(Space(35) & BoldOn & UnderlineOn & "PART VI" & UnderlineOff & BoldOff)
            addline(BoldOn & padcentre("PAYMENT OF TAX", 78) & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("23.  Amount Payable                                             ")

            ' Part VI reads _dataSet6 at the period row. val1 to val3 and total form item 23, and
            ' val24 to val26 form items 24 to 26.
            bname = _dataSet6.Tables(0).Rows(findrec).Item("val1")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     23.1 Amount of tax Payable as per 19                       " & bname)

            bname = _dataSet6.Tables(0).Rows(findrec).Item("val2")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     23.2 Amount of interest                                    " & bname)

            bname = _dataSet6.Tables(0).Rows(findrec).Item("val3")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("     23.3 Amount of penalty                                     " & bname)

            bname1 = _dataSet6.Tables(0).Rows(findrec).Item("total")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
            addline("     Total                                                      " & bname1)

            bname = _dataSet6.Tables(0).Rows(findrec).Item("val24")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("24.  Amount Paid                                                " & bname)

            bname = _dataSet6.Tables(0).Rows(findrec).Item("val25")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("25.  Amount outstanding                                         " & bname)

            bname = _dataSet6.Tables(0).Rows(findrec).Item("val26")
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            addline("26.  Amount Paid in excess                                      " & bname)

            addline("-".PadRight(78, "-"))

            ' A challan value of "0" is shown as a blank field. The same substitution is applied
            ' to the payment date and the bank.
            bname = _dataSet6.Tables(0).Rows(findrec).Item("challan")
            If bname = "0" Then bname = ""
            bname = BoldOn & bname.PadLeft(14) & BoldOff
            bname1 = _dataSet6.Tables(0).Rows(findrec).Item("val24")
            bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
            ' With no more than one challan in _challanSource, including none, a single challan
            ' block is printed from the Part VI row's own fields. Two or more challans switch to
            ' the table below instead.
            If _challanSource.Count <= 1 Then
                addline("Challan No." & bname & "               Rs. " & bname1)
                bname1 = _dataSet6.Tables(0).Rows(findrec).Item("val24")
                ' convamttxt gives the amount in words. A result over 66 characters is printed
                ' condensed, since "(in Words " and " )" take the other 12 of the 78 columns.
                bname1 = convamttxt(bname1)
                If bname1.Length > 66 Then
                    addline("(in Words " & CondenceOn & bname1 & CondenceOff & " )")
                Else
                    addline("(in Words " & bname1 & " )")
                End If
                addline("-".PadRight(78, "-"))

                bname = _dataSet6.Tables(0).Rows(findrec).Item("dateofpay")
                If bname = "0" Then bname = ""
                bname = BoldOn & bname.PadLeft(14) & BoldOff
                addline("Date of Payment                                                 " & bname)
                addline("-".PadRight(78, "-"))

                bname = _dataSet6.Tables(0).Rows(findrec).Item("bnkamt")
                If bname = "0" Then bname = ""
                bname = BoldOn & bname.PadLeft(40) & BoldOff
                addline("Bank/treasury in which amount paid. : " & bname)
                addline("-".PadRight(78, "-"))
            End If

            ' chtot is an Integer, so each addition of Val(total) is converted back to a whole
            ' number. For example, 0 + 1000.5 stores 1000 under Visual Basic rounding to even.
            Dim chtot As Integer = 0
            If _challanSource.Count > 1 Then
                ' The challan loop starts at the first position and moves forward one row per
                ' pass. Each pass reads Tables(0).Rows at the current Position, so the loop visits
                ' Count rows in binding-source order.
                _challanSource.MoveFirst()
                ' For the annual return the table heading is underlined on one line instead of
                ' being followed by a dashed rule.
                If PrintfRd3c = False Then
                    addline("Challan No. Date of payment         Amount   Bank Name                        ")
                    addline("-".PadRight(78, "-"))
                Else
                    addline(UnderlineOn & "Challan No. Date of payment         Amount   Bank Name                        " & UnderlineOff)
                End If
                For _rowIndex = 0 To _challanSource.Count - 1
                    bname = _challanData.Tables(0).Rows(_challanSource.Position).Item("challanno")
                    If bname = "0" Then bname = ""
                    bname = padright(bname, 12)

                    bname1 = _challanData.Tables(0).Rows(_challanSource.Position).Item("date")
                    bname1 = padright(bname1, 15)
                    If bname1 = "0" Then bname1 = ""

                    bname2 = _challanData.Tables(0).Rows(_challanSource.Position).Item("total")
                    chtot = chtot + Val(bname2)
                    bname2 = bname2.PadLeft(15)

                    bname3 = "   " + _challanData.Tables(0).Rows(_challanSource.Position).Item("bankname")
                    If bname3 = "0" Then bname3 = ""
                    bname3 = padright(bname3, 35)

                    addline(bname & bname1 & bname2 & bname3)

                    _challanSource.MoveNext()
                Next
                addline("-".PadRight(78, "-"))
                ' The challan total is right-aligned to end at column 42, under the amount column,
                ' because the number and date fields take 12 + 15 characters ahead of the
                ' 15-character amount.
                bname4 = chtot
                addline(Space(27) & bname4.PadLeft(15))
                bname4 = convamttxt(chtot)
                If bname4.Length > 66 Then
                    addline("(in Words " & CondenceOn & bname4 & CondenceOff & " )")
                Else
                    addline("(in Words " & bname4 & " )")
                End If
            End If
            putpagebreak()

            If PrintfRd1c = True Then findrec = _anxSource.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _anxSource.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _anxSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(" ")
            addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE I" & UnderlineOff & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("Adjustment in sale as per                                 Increase    Decrease")
            addline("-".PadRight(78, "-"))
            addline("27.  Sub-section (1) of section 8                       ")
            addline("-".PadRight(78, "-"))

            bname = _anxData.Tables(0).Rows(findrec).Item("i2")
            bname = BoldOn & bname.PadLeft(10) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d2")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("27.1 Sub-clause (a)(sale cancelled)                     " & bname & bname1)
            addline("-".PadRight(78, "-"))

            bname = _anxData.Tables(0).Rows(findrec).Item("i3")
            bname = BoldOn & bname.PadLeft(10) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d3")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("27.2 Sub-clause (b)(alteration in consideration of sale)" & bname & bname1)
            addline("-".PadRight(78, "-"))

            bname = _anxData.Tables(0).Rows(findrec).Item("i4")
            bname = BoldOn & bname.PadLeft(10) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d4")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("27.3 Sub-clause (c)(goods returned)                     " & bname & bname1)
            addline("-".PadRight(78, "-"))

            bname = _anxData.Tables(0).Rows(findrec).Item("i5")
            bname = BoldOn & bname.PadLeft(10) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d5")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("28.  Sub-rule(7) of rule 17( pertains to transactions   " & bname & bname1)
            addline("     through commission agent ) ")
            addline("=".PadRight(78, "="))

            bname = _anxData.Tables(0).Rows(findrec).Item("i6")
            bname = BoldOn & bname.PadLeft(10) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d6")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("Total :                                                 " & bname & bname1)
            addline("=".PadRight(78, "="))

            bname = _anxData.Tables(0).Rows(findrec).Item("i7")
            bname = BoldOn & bname.PadLeft(10) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d7")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("29.  Net of Sale                                        " & bname & bname1)
            addline("-".PadRight(78, "-"))
            addline(" ")
            addline(" ")
            addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE II" & UnderlineOff & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("Adjustment in purchase                                    Increase    Decrease")
            addline("-".PadRight(78, "-"))

            ' Annexure II uses a 54-character label with two 12-character amounts, so the pairs
            ' again end at column 78.
            bname = _anxData.Tables(0).Rows(findrec).Item("i8")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d8")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("30.  On account of credit note/debit note             " & bname & bname1)
            addline("-".PadRight(78, "-"))

            bname = _anxData.Tables(0).Rows(findrec).Item("i9")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d9")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("31.  On account of goods on which  right to use such  " & bname & bname1)
            addline("     goods is transferred as defined under sub-clause(d)")
            addline("     of clause(23) of section 2.    ")
            addline("=".PadRight(78, "="))

            bname = _anxData.Tables(0).Rows(findrec).Item("i10")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d10")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("Total                                                 " & bname & bname1)
            addline("=".PadRight(78, "="))

            bname = _anxData.Tables(0).Rows(findrec).Item("i11")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anxData.Tables(0).Rows(findrec).Item("d11")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("32.  Net of purchase                                  " & bname & bname1)
            addline("-".PadRight(78, "-"))

            If PrintfRd1c = True Then findrec = _anx3Source.Find("fromdat", monthly(PrintfC1t))
            If PrintfRd2c = True Then findrec = _anx3Source.Find("fromdat", quater(PrintfC2t))
            If PrintfRd3c = True Then findrec = _anx3Source.Find("fromdat", "31/03/" & FinancialYear + 1)
            addline(" ")
            addline(" ")
            addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE III" & UnderlineOff & BoldOff)
            addline("-".PadRight(78, "-"))
            addline("Reduction                                                    Sales   Purchases")
            addline("-".PadRight(78, "-"))
            bname = _anx3Data.Tables(0).Rows(findrec).Item("s1")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p1")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("33.  Sales / purchases  as  specified  in  sub-       " & bname & bname1)
            addline("     section(2)of section 5 of the Central  Act. (By  ")
            addline("     way of transfer of documents of title)   ")
            addline("-".PadRight(78, "-"))
            bname = _anx3Data.Tables(0).Rows(findrec).Item("s2")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p2")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("34.  In the course of export/import out of country    " & bname & bname1)
            addline("-".PadRight(78, "-"))
            bname = _anx3Data.Tables(0).Rows(findrec).Item("s3")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p3")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("35.  Sales/purchases as specified in sub-section(3) of" & bname & bname1)
            addline("     section 5 of the Central Act.")
            addline("-".PadRight(78, "-"))
            bname = _anx3Data.Tables(0).Rows(findrec).Item("s4")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p4")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("36.  In the course of Interstate trade and commerce   " & bname & bname1)
            addline("     other than branch transfer or consignment.   ")
            addline("=".PadRight(78, "="))
            bname = _anx3Data.Tables(0).Rows(findrec).Item("s5")
            bname = BoldOn & bname.PadLeft(12) & BoldOff
            bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p5")
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("37.  Total                                            " & bname & bname1)
            addline("=".PadRight(78, "="))

            putpagebreak()
            ' Only the annual return adds the P6FORM205 output and asks whether the declaration
            ' goes on a separate page. The default button is the second one, so pressing Enter
            ' answers No and no break is added.
            If PrintfRd3c = True Then
                P6FORM205()
                If MsgBox("Want Declaration in Seperate Page ?", vbYesNo + vbDefaultButton2) = MsgBoxResult.Yes Then putpagebreak()


            End If
            addline(" ")
            addline(Space(32) & BoldOn & UnderlineOn & "DECLARATION" & UnderlineOff & BoldOff)
            addline(" ")
            ' Printft3t is the declarant's name padded to 40 and Printft4t the designation padded
            ' to 20. The same values are reformatted again for the signature block below.
            bname8 = Printft3t
            bname8 = BoldOn & UnderlineOn & padright(bname8, 40) & UnderlineOff & BoldOff

            bname = Printft4t
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            ' The annual declaration is a single sentence with the designation. Other periods
            ' print clauses (a) to (d), with clause (d) filled from column 16 of the general row
            ' read at genfindrec.
            If PrintfRd3c = True Then
                addline("I, " & bname8 & " (Designation) " & bname)
                addline("Declare that the information given is true and complete.")
            Else
                addline("    I, " & bname8 & " declare")
                addline("(a) that the information given in this Form  and  Appendix  there to are true,")
                addline("    complete and conform to my books of accounts,")
                addline("(b) That list of tax invoices for the  sales and  purchases made in  this  tax")
                addline("    period is enclosed as per the Appendix provided with this form,")
                addline("(c) That tax  credit  claimed  in  this  return  is  in  conformity  with  the")
                addline("    provisions contained in section 11 and rules made there under,")
                addline("(d) That the total turnover for which tax invoice or  retail invoice  are  not")
                bname = _dataSet7.Tables(0).Rows(genfindrec).Item(16)
                bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
                addline("    issued is of Rs/-" & bname & " During this tax period.")
            End If

            ' Through _command7, deletes every general1 row whose fromdat is 'XYZ' before the
            ' signature block is written.
            _command7.CommandText = "delete * from general1 where [fromdat] = 'XYZ'"
            _command7.ExecuteNonQuery()

            addline(" ")
            addline(" ")
            addline(" ")

            ' The signature block takes the place from Printft2t and the date from Printft1t, each
            ' padded to 15. Name and status are printed beside them.
            bname = Printft2t
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Place : " & bname & Space(5) & "Full Signature of authorized signatory")

            bname = Printft1t
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            bname8 = Printft3t
            bname8 = BoldOn & UnderlineOn & padright(bname8, 40) & UnderlineOff & BoldOff

            addline("Date  : " & bname & Space(5) & "Name   : " & bname8)

            bname = Printft4t
            bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
            addline("        " & Space(15) & Space(5) & "Status : " & bname)

            addline(" ")
            addline("-".PadRight(78, "-"))

            ' The office-use block is printed only for monthly and quarterly periods. An annual
            ' return ends at the signature block unless the breakup follows.
            If PrintfRd1c = True Or PrintfRd2c = True Then
                addline(" ")
                addline(" ")
                addline(Space(30) & BoldOn & UnderlineOn & "For Office Use" & UnderlineOff & BoldOff)
                addline(" ")
                addline("Return received by         " & Space(30) & "Date : ")
                addline("CTO code No. ____________________")
                addline("Entry No. in office record." & Space(30) & "Date : ")
                addline("-".PadRight(78, "-"))
            End If
            If PrintfRd3c = True Then
                ' The flag is cleared before the prompt, so any answer other than Yes leaves the
                ' breakup off for an annual return. Other periods keep whatever PrintReadFlag8
                ' already held.
                PrintReadFlag8 = False
                If MsgBox("Require Commodity wise Breakup ?", vbYesNo + vbDefaultButton2) = MsgBoxResult.Yes Then PrintReadFlag8 = True
            End If
            If PrintReadFlag8 = True Then
                ' The page break before the breakup is added only when TransactionSource has rows.
                If TransactionSource.Count > 0 Then putpagebreak()

                addline(" ")
                ' val1 is preset to -1, so if Find raises and its assignment is skipped, the
                ' section below is treated as absent rather than using an old position.
                val1 = -1
                TransactionSource.MoveFirst()
                ' Find returns the position of a row with Percid 1, or -1 if there is none, so the
                ' output-tax breakup prints only when at least one such row exists.
                val1 = TransactionSource.Find("Percid", 1)

                If val1 <> -1 Then
                    addline(BoldOn & padcentre(" PERCENTAGE WISE DETAILS - OUTPUT TAX", 78) & BoldOff)
                    addline(BoldOn & padcentre("SALES", 78) & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline("Goods with HSN Code                      Turnover  Rate  Amount of       Total")
                    addline("                                                               Tax            ")
                    addline("-".PadRight(78, "-"))
                    Rep201Sel(1, 1)
                    ' After Rep201Sel, the counters Cnt1 to Cnt6 decide which CST groups follow. A
                    ' blank separator is added only when an earlier group had rows, so the first
                    ' group printed never starts with an empty line.
                    If Cnt5 > 0 Then
                        If Cnt1 > 0 Or Cnt2 > 0 Or Cnt3 > 0 Or Cnt4 > 0 Then addline(" ")
                        addline(BoldOn & "Turnover breakup rate of % - CST Against C/D" & BoldOff)
                        Rep201Comm(Perc5)
                    End If
                    If Cnt6 > 0 Then
                        If Cnt1 > 0 Or Cnt2 > 0 Or Cnt3 > 0 Or Cnt4 > 0 Or Cnt5 > 0 Then addline(" ")
                        addline(BoldOn & "Turnover breakup rate of % - CST Other than C/D" & BoldOff)
                        Rep201Comm(Perc6)
                    End If
                    ' The total row takes TotVal and TotalTaxAmount as left after the selections
                    ' above, padded to 12 and 11, with a 12-character combined column after them.
                    bname = 0
                    bname2 = 0
                    bname = TotVal
                    bname1 = TotalTaxAmount
                    bname = BoldOn & bname.PadLeft(12) & BoldOff
                    bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                    bname2 = Val(bname) + Val(bname1)
                    bname2 = bname2.PadLeft(12)
                    addline(BoldOn & "TOTAL                                " & BoldOff & bname & Space(6) & bname1 & bname2)
                    addline("-".PadRight(78, "-"))
                End If

                val1 = -1
                TransactionSource.MoveFirst()
                val1 = TransactionSource.Find("Percid", 2)

                If val1 <> -1 Then
                    addline(BoldOn & padcentre(" PERCENTAGE WISE DETAILS - INPUT TAX", 78) & BoldOff)
                    addline(BoldOn & padcentre("PURCHASE", 78) & BoldOff)
                    addline(" ")
                    ' The item 7 heading prints only if some row has percid 2 and a non-zero val.
                    ' The flag is reset to 0 and every row is scanned from the first position.
                    val3 = 0
                    TransactionSource.MoveFirst()
                    For _rowIndex = 0 To TransactionSource.Count - 1
                        If TransactionData.Tables(0).Rows(TransactionSource.Position)("percid") = 2 And TransactionData.Tables(0).Rows(TransactionSource.Position)("val") <> 0 Then val3 = 1
                        TransactionSource.MoveNext()
                    Next
                    If val3 = 1 Then
                        addline(BoldOn & "7. Purchase of capital goods from registered dealers" & BoldOff)
                        addline("-".PadRight(78, "-"))
                        addline("Goods with HSN Code                      Turnover  Rate  Amount of       Total")
                        addline("                                                               Tax            ")
                        addline("-".PadRight(78, "-"))
                        Rep201Sel(7, 2)
                    End If
                End If


                ' The item 8 scan runs whether or not the Percid 2 check above found a row. It
                ' looks at val2 instead of val, again among percid 2 rows only.
                val3 = 0
                TransactionSource.MoveFirst()
                For _rowIndex = 0 To TransactionSource.Count - 1
                    If TransactionData.Tables(0).Rows(TransactionSource.Position)("percid") = 2 And TransactionData.Tables(0).Rows(TransactionSource.Position)("val2") <> 0 Then val3 = 1
                    TransactionSource.MoveNext()
                Next
                If val3 = 1 Then
                    addline(" ")
                    addline(" ")
                    addline(BoldOn & "8. Purchases of taxable goods other than capital goods from registered dealers" & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline("Goods with HSN Code                      Turnover  Rate  Amount of       Total")
                    addline("                                                               Tax            ")
                    addline("-".PadRight(78, "-"))
                    Rep201Sel(8, 2)
                End If

                val1 = -1
                TransactionSource.MoveFirst()
                ' The item 9 section uses the presence of any Percid 3 row rather than a non-zero
                ' scan, and passes 9 and 3 to Rep201Sel.
                val1 = TransactionSource.Find("Percid", 3)

                If val1 <> -1 Then
                    addline(" ")
                    addline(" ")
                    addline(BoldOn & "9.    Purchases of taxable goods from a person other than registered dealer" & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline("Goods with HSN Code                      Turnover  Rate  Amount of       Total")
                    addline("                                                               Tax            ")
                    addline("-".PadRight(78, "-"))
                    Rep201Sel(9, 3)
                End If
            End If
        End If
    End Sub

End Class
