Partial Public Class ReturnPrinter

    Public Sub Report201()

        ' From here on every runtime error is skipped rather than raised. Examples are a Find that
        ' returns -1 and makes Rows(findrec) throw, or a DBNull column passed to CStr. The failed
        ' statement has no effect, so bname and its siblings keep their previous text and the next
        ' addline prints that text. When one printed value looks wrong, the assignment just before
        ' it most likely failed.
        On Error Resume Next

        ' detType is printed once at the top of the first page. detType2 is repeated as a heading
        ' after each putpagebreak further down.
        Dim detType As String
        Dim detType2 As String

        ' These fields are not declared in this method, so they keep their values between runs.
        ' They are reset here so that page length, line and counter state start fresh before the
        ' first line is added.
        pagespagel = 70
        PSLines = 0

        count = 1
        countline = 0

        ' The setup calls come before any lookup, and the header reads that follow already go
        ' through _connection.
        Initialize()

        opncon201()

        ' The top-of-page lines go in before any form text, so the form heading follows them.
        addtoplines(PSTop, str, PSLines, pstopm)

        ' Header settings 11 and 12 give the two caption texts. Setting 14 decides whether the
        ' jurisdiction line is printed.
        detType = GetHeaderVal(11, _connection)
        detType2 = GetHeaderVal(12, _connection)


        Dim pplace As String
        Dim pJuris As String

        pJuris = GetHeaderVal(14, _connection)
        ' The place text is the juris value returned by the query on assesses_master. It is
        ' printed only when setting 14 equals "YES" and the place is not blank.
        pplace = GetValue(_connection, "Select juris from assesses_master")

        If detType.Trim <> "" Then
            ' A blank caption prints nothing at all, so the form then starts one line higher.
            addline(UnderlineOn & BoldOn & padright(detType, 78) & BoldOff & UnderlineOff)
        End If
        ' When the place is printed, it is condensed and right-aligned over 131 characters.
        ' Otherwise a blank line takes its place, so the lines after it stay in the same position
        ' on the page.
        If pJuris = "YES" And pplace.Trim <> "" Then
            addline(CondenceOn & padleft(pplace, 131) & CondenceOff)
        Else
            addline(" ")
        End If

        If PFlagRep = "Form205" Then

            MainRepHead("FORM 205", True)
            addline(padcentre("[See sub-rule(2) of rule 20]", 78))
            ostr = "(SELF ASSESSMENT UNDER SECTION 33 OF THE GUJARAT VALUE ADDED TAX ACT, 2003)"
            addline(BoldOn & padcentre(ostr, 78) & BoldOff)
            ' The + operator binds tighter than &, so FinancialYear + 1 is computed before it is
            ' joined into the text. The heading therefore shows the year and the following year.
            ostr = "FOR THE YEAR " & UnderlineOn & FinancialYear & UnderlineOff & " TO " & UnderlineOn & FinancialYear + 1 & UnderlineOff
            addline(BoldOn & padcentre(ostr, 78) & BoldOff)

        Else

            MainRepHead("FORM 201", True)
            addline(padcentre("[See rule 18 and sub-rule(2),3(A),(3B) and (3C) of rule 19]", 78))
            ostr = "MONTHLY/QUARTERLY/HALF YEARLY RETURN UNDER THE GUJARAT VALUE ADDED TAX ACT,2003"
            addline(BoldOn & padcentre(ostr, 79) & BoldOff)

        End If

        addline(" ")

        ' _periodMonth is the key later passed to retperiod for the From and To dates. For a
        ' monthly return, list indexes 0 to 8 become 4 to 12 and indexes 9 to 11 become 1 to 3. So
        ' index 0 gives 4, index 8 gives 12 and index 10 gives 2.
        If PrintfRd1c = True Then
            If Challan1Index <= 8 Then
                _periodMonth = Challan1Index + 4
            Else
                _periodMonth = Challan1Index - 8
            End If
            ' genfindrec is the row in ReportBinding7 whose fromdat equals the selected month
            ' text. Unlike findrec it is set only in these three blocks. It is reused at the end
            ' for invoice ranges, top commodities and the declaration amount, so it must keep
            ' pointing at this general-details row.
            genfindrec = ReportBinding7.Find("fromdat", monthly(PrintfC1t))
        End If

        ' A quarterly return adds 21 to the list index, so index 0 gives 21 and index 3 gives 24.
        ' Each block overwrites _periodMonth and genfindrec, so if several flags were set the
        ' later block wins. If none is set, both keep their earlier values.
        If PrintfRd2c = True Then
            _periodMonth = Challan2Index + 21
            genfindrec = ReportBinding7.Find("fromdat", quater(PrintfC2t))
        End If

        If PrintfRd3c = True Then
            ' Both annual branches look up the same year-end text. Only the retperiod key differs:
            ' 13 when Aselrettype equals AselMon, 25 otherwise.
            If Aselrettype = AselMon Then
                _periodMonth = 13
                genfindrec = ReportBinding7.Find("fromdat", "31/03/" & FinancialYear + 1)
            Else
                _periodMonth = 25
                genfindrec = ReportBinding7.Find("fromdat", "31/03/" & FinancialYear + 1)
            End If
        End If

        ' The registration number and PANNO come from the first row of _dataSet. Columns 1 to 9
        ' and 14 of that same row supply the dealer name and address further down.
        bname = CStr(_dataSet.Tables(0).Rows(0)(23))
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = CStr(_dataSet.Tables(0).Rows(0)("PANNO").ToString)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 14) & UnderlineOff & BoldOff
        addline("Registration No. : " & DoubleWidthOn & bname & DoubleWidthOff & Space(5) & "PAN NO. : " & bname1)

        ' tax perod
        marr = retperiod(_periodMonth)
        ' retperiod returns at least two entries: marr(0) prints as the From date and marr(1) as
        ' the To date, each in a 10-character underlined field.
        bname = marr(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = marr(1)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Tax Period       : From " & bname & " To " & bname1)

        ' Column 13 of the general-details row decides the return type: any non-empty text marks
        ' it Revised, and empty text marks it Original.
        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(13))
        If bname <> "" Then
            bname = BoldOn & "Revised" & BoldOff
        Else
            bname = BoldOn & "Original" & BoldOff
        End If
        addline(Space(38) & "Original/Revised        :" & bname)
        addline(Space(38) & "If revised,")

        ' Column 12 is shown as the original return's date only for a revised return. An original
        ' return therefore shows both the date field and the acknowledgement field (column 13,
        ' printed below) blank.
        If ReportDataSet7.Tables(0).Rows(genfindrec)(13) <> "" Then
            bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(12))
        Else
            bname = ""
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        ostr = Space(38) & "Date of original return :" & bname
        addline(ostr)

        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(13))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        ostr = Space(38) & "Acknowledgement No.     :" & bname
        addline(ostr)

        addline(Space(38) & "(Attach a note explaining the revisions)")


        PartyName1 = ""
        PartyName2 = ""

        addline("Name of the Registered Dealer    ")
        ' A name longer than 39 characters is split over two double-width lines at the last space
        ' within the first 39 characters. Example: a 50-character name whose last space in that
        ' range is at position 30 gives line one = characters 1 to 29, dropping the space, and
        ' line two = characters 31 to 39 followed by 40 to 50.
        bname = CStr(_dataSet.Tables(0).Rows(0)(14))
        If bname.Length > 39 Then
            PartyName1 = Mid(bname, 1, 39)
            For _rowIndex = 39 To 0 Step -1
                If Mid(PartyName1, _rowIndex, 1) = " " Then
                    Exit For
                End If
            Next
            ' When no space turns up in the scan, this test fails and no split is made. Line one
            ' keeps all 39 characters and line two receives only characters 40 onward.
            If _rowIndex > 0 Then
                PartyName2 = Mid(PartyName1, _rowIndex + 1, 39 - _rowIndex)
                PartyName1 = Mid(PartyName1, 1, _rowIndex - 1)
            End If
            ' This append runs whether or not a split happened, so no character past position 39
            ' is lost.
            PartyName2 = PartyName2 & Mid(bname, 40, bname.Length - 39)
        Else
            PartyName1 = Mid(bname, 1, bname.Length)
        End If
        addline(DoubleWidthOn & BoldOn & PartyName1 & BoldOff & DoubleWidthOff)
        If PartyName2 <> "" Then
            addline(DoubleWidthOn & BoldOn & PartyName2 & BoldOff & DoubleWidthOff)
        End If

        ' Each address value is placed in a fixed-width bold, underlined field so the printed
        ' columns line up. The paired lines hold two 20-wide fields separated by three spaces.
        addline("Address                          ")
        ostr = Space(4) & "Room/Block/Flat No.            : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(1))
        bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)


        ostr = Space(4) & "Municipal No & Name of building: "
        bname = CStr(_dataSet.Tables(0).Rows(0)(2))
        bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)


        ostr = Space(4) & "Road/Street/Land : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(3))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        ostr = ostr & Space(3) & "Area      : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(4))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Post Office      : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(5))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        ostr = ostr & Space(3) & "Taluka    : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(6))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Village/Town/City: "
        bname = CStr(_dataSet.Tables(0).Rows(0)(7))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        ostr = ostr & Space(3) & "District  : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(8))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Pin Code No.     : "
        bname = CStr(_dataSet.Tables(0).Rows(0)(9))
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ' findrec is shared by every part. Before each part it is moved to the row of that part's
        ' binding source whose fromdat matches the period text. The index is then applied straight
        ' to Tables(0).Rows of the paired dataset, so it is right only while the binding source
        ' presents that table in the same order, unsorted and unfiltered.
        If PrintfRd1c = True Then
            findrec = _assessBinding.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = _assessBinding.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _assessBinding.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        addline(" ")
        MainRepHead("PART I - TURNOVER OF SALES AND PURCHASES", False)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Description".PadRight(50) & "         Sales     Purchases" & BoldOff)
        addline("-".PadRight(78, "-"))


        ' No total is computed in Part I. The "Total of (02.1) to (02.6)" line and item 03 print
        ' s9/p9 and s10/p10 exactly as they are stored in the row.
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s1"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p1"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("01.  Total Turnover.                             :" & bname & bname1)
        addline("02.  " & BoldOn & "Deduct :                    " & BoldOff)
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s2"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p2"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.1 Exempted from tax under section 5(1)        :" & bname & bname1)
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s3"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p3"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.2 Exempted from tax under section 5(2)        :" & bname & bname1)

        addline("02.3 Branch transfer or consignment to and from  :")
        addline("     outside the state.")
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s4"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        ' Item 02.3(a) prints only the sales figure s4. Its purchase column stays empty on this
        ' line.
        addline("     (a) of the goods manufactured               :" & bname)
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s5"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p5"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("     (b) other than (a) above                    :" & bname & bname1)


        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p6"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        ' Item 02.4 has only a purchase value, so 14 spaces fill the sales column and keep p6
        ' aligned under Purchases.
        addline("02.4 Purchases not qualifying for tax credit as  :" & Space(14) & bname1)
        addline("     per section 11(8) read with section 11(5)")
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s7"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p7"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.5 Reduction as per item 37 of Annexure III    :" & bname & bname1)
        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s8"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p8"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.6 Charges towards labour, service and other   :" & bname & bname1)
        addline("     " & CondenceOn & "charges referred to in sub-clause(c) of clause(30) of section 2" & CondenceOff)

        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s9"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p9"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline(BoldOn & "Total of (02.1) to (02.6)                        :" & bname & bname1 & BoldOff)

        addline("-".PadRight(78, "-"))

        bname = CStr(_assessDataSet.Tables(0).Rows(findrec)("s10"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = CStr(_assessDataSet.Tables(0).Rows(findrec)("p10"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("03.  Net taxable Turnover (01-02)                :" & bname & bname1)
        addline("-".PadRight(78, "-"))


        ' Part II reads _assessesDataSet at the row found in _natureBindingSource for the same
        ' period text.
        If PrintfRd1c = True Then
            findrec = _natureBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = _natureBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _natureBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        addline(" ")
        MainRepHead("PART II - OUTPUT TAX", False)
        addline("-".PadRight(78, "-"))
        addline("Rate  Commodity        HSN Code     Turnover        Tax  Additional      Total")
        addline("of                                 excluding                    Tax   Turnover")
        addline("Tax                                      Tax                         incl. Tax")
        addline("-".PadRight(78, "-"))
        ' Each rate line prints turnover toN, tax txN, additional tax and total totN for the 1 %,
        ' 4 %, 12.5 % and Other rows. The additional-tax column names follow the rate (SAddTx1,
        ' SAddTx4, SAddTx12, SAddTxOth), not the row number. Space(18) plus Space(9) leave 27
        ' blank characters for the commodity and HSN code columns.
        bname = CStr(_assessesDataSet.Tables(0).Rows(findrec)("to1"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tx1"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("SAddTx1"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tot1"))
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("1 %   " & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)

        bname = CStr(_assessesDataSet.Tables(0).Rows(findrec)("to2"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tx2"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("SAddTx4"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tot2"))
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("4 %   " & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)

        bname = CStr(_assessesDataSet.Tables(0).Rows(findrec)("to3"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tx3"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("SAddTx12"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tot3"))
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("12.5 %" & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)

        bname = CStr(_assessesDataSet.Tables(0).Rows(findrec)("to4"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tx4"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("SAddTxOth"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tot4"))
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("Other " & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)

        addline("-".PadRight(78, "-"))
        bname = CStr(_assessesDataSet.Tables(0).Rows(findrec)("to5"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tx5"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("SAddTxTot"))
        ' The Total row pads additional tax to 11 characters and adds one space before it. The 12
        ' columns this takes match the 12-wide field on the rate lines.
        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
        bname3 = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tot5"))
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("Total " & Space(18) & Space(9) & bname & bname1 & Space(1) & bname2 & bname3)
        addline("-".PadRight(78, "-"))

        ' Item 04.1 is computed at print time as tx5 plus SAddTxTot. With numeric columns this is
        ' a sum: tax 5000 and additional tax 250 print as 5250.
        bname = CStr(_assessesDataSet.Tables(0).Rows(findrec)("tx5") + _assessesDataSet.Tables(0).Rows(findrec)("SAddTxTot"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("04.1                                             " & BoldOn & "Total Tax    :" & BoldOff & Space(4) & bname)

        addline("-".PadRight(78, "-"))
        ' putpagebreak starts a new page, and detType2, when not empty, is repeated as its
        ' heading. The same pair follows every later break.
        putpagebreak("")
        If detType2 <> "" Then addline(UnderlineOn & detType2 & UnderlineOff)


        If PrintfRd1c = True Then
            findrec = _ownerSource.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = _ownerSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _ownerSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        Dim UpIncTx As Boolean
        Dim m As Double
        Dim o As Double
        Dim b As Double

        UpIncTx = False
        ' An optn value of 1 switches to turnover including tax. The Utot columns are then printed
        ' in place of the to9 columns, and the heading says "Including Tax". Part III finds the
        ' same _ownerSource row and reuses UpIncTx, so the input-tax table follows this same
        ' setting.
        If _ownerData.Tables(0).Rows(findrec)("optn") = 1 Then UpIncTx = True

        addline(BoldOn & "Tax Payable on the purchases of taxable goods u/s 9 " & _
                BoldOff & "(Turnover " & IIf(UpIncTx, "Including Tax)", "Excluding Tax)"))

        addline("-".PadRight(78, "-"))

        addline("Rate   Commodity        HSN Code            Turnover of        Tax  Additional")
        addline("of Tax                                         Purchase                    Tax")
        addline("-".PadRight(78, "-"))

        ' IIf evaluates both branches before choosing, so the Utot and to9 columns are both read
        ' whichever one is printed. If either read fails, the line keeps the previous bname.
        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("Utot1"), _ownerData.Tables(0).Rows(findrec)("to91")))

        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("tx91"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("UAddTx1"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("1 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("Utot4"), _ownerData.Tables(0).Rows(findrec)("to94")))

        bname = BoldOn & bname.PadLeft(11) & BoldOff

        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("tx94"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("UAddTx4"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("4 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("Utot12"), _ownerData.Tables(0).Rows(findrec)("to912")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("tx912"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("UAddTx12"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("12.5 % " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("UtotOth"), _ownerData.Tables(0).Rows(findrec)("toother9")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("txother9"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("UAddTxOth"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("Other  " & Space(28) & Space(9) & bname & bname1 & bname2)

        addline("-".PadRight(78, "-"))
        ' The Total row uses UGrdTot when tax is included and UTotTover otherwise, next to UTotTx
        ' and UTotAddTx.
        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("UGrdTot"), _ownerData.Tables(0).Rows(findrec)("UTotTover")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("UTotTx"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("UTotAddTx"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("Total                                       " & bname & bname1 & bname2)

        addline("-".PadRight(78, "-"))

        ' Item 04.2 is UTotTx plus UTotAddTx. Part III computes the same sum again as o for item
        ' 08.
        bname = CStr(_ownerData.Tables(0).Rows(findrec)("UTotTx") + _ownerData.Tables(0).Rows(findrec)("UTotAddTx"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline("04.2                             " & BoldOn & "Total Tax (Col.5 + Col.6)" & BoldOff & "    :" & Space(4) & bname)

        addline("-".PadRight(78, "-"))


        ' Part III finds the row again in the same _ownerSource with the same period text, so it
        ' lands on the row used for the purchase-tax table above.
        If PrintfRd1c = True Then
            findrec = _ownerSource.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = _ownerSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _ownerSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        MainRepHead("PART III - INPUT TAX", False)

        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Description".PadRight(57) & " Value of goods (Rs.)" & BoldOff)
        addline("-".PadRight(78, "-"))
        ' capgood, taxgood1, taxgood2 and totgood are printed as stored. The Total line is not
        ' worked out from items 05 to 07.
        bname = CStr(_ownerData.Tables(0).Rows(findrec)("capgood"))
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("05.  Purchases of capital goods from registered dealers       :" & bname)

        bname = CStr(_ownerData.Tables(0).Rows(findrec)("taxgood1"))
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("06.  Purchases of taxable goods other than capital goods from :" & bname)
        addline("     registered dealers")

        bname = CStr(_ownerData.Tables(0).Rows(findrec)("taxgood2"))
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("07.  Purchase of taxable goods from a person other than       :" & bname)
        addline("     registered dealer")

        addline("-".PadRight(78, "-"))
        bname = CStr(_ownerData.Tables(0).Rows(findrec)("totgood"))
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("                                                        Total :" & bname)
        addline("-".PadRight(78, "-"))

        ' The input-tax heading repeats the Including/Excluding choice made from optn, so both
        ' tables carry the same label.
        addline(BoldOn & "Calculation of Input Tax credit" & BoldOff & " (Turnover " & IIf(UpIncTx, "Including Tax)", "Excluding Tax)"))

        addline("-".PadRight(78, "-"))

        addline("Rate   Commodity        HSN Code            Turnover of        Tax  Additional")
        addline("of Tax                                         Purchase                    Tax")
        addline("1.     2.                    3.                      4.         5.          6.")
        addline("-".PadRight(78, "-"))

        ' Each input-tax rate line adds two groups of columns. Turnover is Rtot plus Ctot, or to7
        ' plus to8 when tax is excluded; tax is tx78 plus Tx8; additional tax is RAddTx plus
        ' CAddTx. Example at 1 % with tax excluded: to71 = 10000 and to81 = 2000 print as 12000.
        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("Rtot1") + _ownerData.Tables(0).Rows(findrec)("Ctot1"), _
                        _ownerData.Tables(0).Rows(findrec)("to71") + _ownerData.Tables(0).Rows(findrec)("to81")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("tx781") + _ownerData.Tables(0).Rows(findrec)("Tx81"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("RAddTx1") + _ownerData.Tables(0).Rows(findrec)("CAddTx1"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("1 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("Rtot4") + _ownerData.Tables(0).Rows(findrec)("Ctot4"), _
                          _ownerData.Tables(0).Rows(findrec)("to74") + _ownerData.Tables(0).Rows(findrec)("to84")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("tx784") + _ownerData.Tables(0).Rows(findrec)("Tx84"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("RAddTx4") + _ownerData.Tables(0).Rows(findrec)("CAddTx4"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("4 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("Rtot12") + _ownerData.Tables(0).Rows(findrec)("Ctot12"), _
                          _ownerData.Tables(0).Rows(findrec)("to712") + _ownerData.Tables(0).Rows(findrec)("to812")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("tx7812") + _ownerData.Tables(0).Rows(findrec)("Tx812"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("RAddTx12") + _ownerData.Tables(0).Rows(findrec)("CAddTx12"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("12.5 % " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = CStr(IIf(UpIncTx, _ownerData.Tables(0).Rows(findrec)("RtotOth") + _ownerData.Tables(0).Rows(findrec)("CtotOth"), _
                          _ownerData.Tables(0).Rows(findrec)("toother7") + _ownerData.Tables(0).Rows(findrec)("toother8")))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = CStr(_ownerData.Tables(0).Rows(findrec)("txother78") + _ownerData.Tables(0).Rows(findrec)("Tx8Oth"))
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(_ownerData.Tables(0).Rows(findrec)("RAddTxOth") + _ownerData.Tables(0).Rows(findrec)("CAddTxOth"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("Other  " & Space(28) & Space(9) & bname & bname1 & bname2)

        addline("-".PadRight(78, "-"))
        ' Item 08 is m + o + b. m is the input tax (RTotTx + CTotTx + RTotAddTx + CTotAddTx), o is
        ' the purchase tax of 04.2 and b is purtx. Example: m = 1000, o = 200 and b = 50 print as
        ' 1250. These are Doubles, so CStr gives no fixed decimals: 1250 prints as 1250 and 1250.5
        ' as 1250.5.
        m = _ownerData.Tables(0).Rows(findrec)("RTotTx") + _ownerData.Tables(0).Rows(findrec)("CTotTx") + _
          _ownerData.Tables(0).Rows(findrec)("RTotAddTx") + _ownerData.Tables(0).Rows(findrec)("CTotAddTx")

        bname = CStr(m)
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(Space(35) & BoldOn & " Total Tax (Col.5 + Col.6)" & BoldOff & "   : " & bname)

        o = _ownerData.Tables(0).Rows(findrec)("UTotTx") + _ownerData.Tables(0).Rows(findrec)("UTotAddTx")

        bname = CStr(o)
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        addline("Tax payable on the purchases of taxable goods under section 9   : " & bname)

        b = _ownerData.Tables(0).Rows(findrec)("purtx")
        bname = BoldOn & b.ToString.PadLeft(12) & BoldOff

        addline("Tax paid under the Gujarat Tax on Entry of Specified Goods into : " & bname)
        addline("Local Areas Act, 2001 (Guj. 22 of 2001)")

        addline("-".PadRight(78, "-"))
        bname = CStr(m + o + b)
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        addline("08.                                                     Total   : " & bname)
        addline("-".PadRight(78, "-"))


        ' Part IV reads BankDataSet at the BankBindingSource row for the period.
        If PrintfRd1c = True Then
            findrec = BankBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = BankBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = BankBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        MainRepHead("PART IV - TAX CREDIT", False)

        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Description".PadRight(55) & "            Amount(Rs.)" & BoldOff)
        addline("-".PadRight(78, "-"))

        ' Item 09 is c1 plus stkcrdt, added at print time. The other tax-credit rows print c2 to
        ' c8, AdjAmt, GrsAmt, TotRed and NetCrdt as stored, so their totals rely on the stored
        ' values.
        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c1") + BankDataSet.Tables(0).Rows(findrec)("stkcrdt"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("09.  Tax Credit brought forward from previous tax period        " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c2"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("10.  Tax Credit as per 8                                        " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c3"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     Total ( 9 + 10 )                                           " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("AdjAmt"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     Adjustment of tax on purchase as per Annexure II (+/-)     " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("GrsAmt"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("11.  " & BoldOn & "Gross tax credit" & BoldOff & "                                           " & bname)

        addline("12.  Reduction in tax credit                                    ")

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c4"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.1 Under section 11(3)(b)(i) (other than 12.2 below)     " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c5"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.2 Under section 11(3)(b)(ii)(of the goods manufactured) " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c6"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.3 Under section 11(3)(b)(ii)(of fuel used Mfg. of goods)" & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c7"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.4 U/s 11(5)(for use in manufacture of goods exempted    " & bname)
        addline("          from tax u/s 5(1) and 5(2)")

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("c8"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.5 Other reason                                          " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("TotRed"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     TOTAL : [12.1 + 12.2 + 12.3 + 12.4 + 12.5]                 " & bname)

        bname = CStr(BankDataSet.Tables(0).Rows(findrec)("NetCrdt"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("13.  " & BoldOn & "Net tax credit admissible (11 - 12)" & BoldOff & "                        " & bname)
        addline("-".PadRight(78, "-"))

        ' This spacer line is skipped for annual returns only.
        If PrintfRd3c = False Then addline(" ")

        putpagebreak("")
        If detType2 <> "" Then addline(UnderlineOn & detType2 & UnderlineOff)

        ' Part V reads AccountsDataSet at the AccountsBindingSource row for the period.
        If PrintfRd1c = True Then
            findrec = AccountsBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = AccountsBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = AccountsBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        ' For FORM 205, parts V and VI get a centred, underlined title. For FORM 201 they get
        ' MainRepHead followed by a rule line.
        If PFlagRep = "Form205" Then
            addline(UnderlineOn & BoldOn & padcentre("PART V - NET TAX PAYABLE", 78) & BoldOff & UnderlineOff)
        Else
            MainRepHead("PART V - NET TAX PAYABLE", False)
            addline("-".PadRight(78, "-"))
        End If
        addline(BoldOn & "Description".PadRight(62) & "     Amount(Rs.)" & BoldOff)
        addline("-".PadRight(78, "-"))
        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val1"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("14.  The amount of tax payable as per 04.1                      " & bname)
        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("URDTx"))
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        ' URDTx is padded to 10 rather than 14 because its label is longer, which keeps its right
        ' edge near the other amounts. val182 below is padded to 11 for the same reason.
        addline("15.  Tax payable on the purchases of taxable goods u/s 9 as per 04.2" & bname)
        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("TotTx"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("16.  " & BoldOn & "Total Tax" & BoldOff & "                                                  " & bname)
        addline("17.  LESS :                                                     ")

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("AdjAnnx"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.1 Adjustement of tax on sale as per Annexure I (+/-)    " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("Remis41"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.2 Remission under section 41                            " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val182"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("     17.3 Credit u/s 59B(9) of the amount of TDS (Enclose Form-703)" & bname)
        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val2"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.4 Adjustment of the amount deposited under section 22   " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val3"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.5 Net tax credit as per 13                              " & bname)

        ' Both the "Total" of item 17 (tot18) and the lines that follow are taken from the row as
        ' stored; none of them is summed here.
        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("tot18"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     Total                                                      " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val4"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("18.  " & BoldOn & "Net tax payable (16-17)" & BoldOff & "                                    " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val5"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("19.  Excess Amount of tax credit (18-17)                        " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val6"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("20.  Excess Amount of tax credit adjusted against CST           " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("ExcsClmRef"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("21.  Excess Amount of tax credit claimed as refund              " & bname)

        bname = CStr(AccountsDataSet.Tables(0).Rows(findrec)("val7"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("22.  Amount of tax credit carried forward to                    " & bname)
        addline("     the next tax period [19 - (20 + 21)] ")

        addline("-".PadRight(78, "-"))
        ' Part VI reads ReportDataSet6 at the ReportBinding6 row. The single-challan line below
        ' reads the same row.
        If PrintfRd1c = True Then
            findrec = ReportBinding6.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = ReportBinding6.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = ReportBinding6.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        If PFlagRep = "Form205" Then
            addline(UnderlineOn & BoldOn & padcentre("PART VI - PAYMENT OF TAX", 78) & BoldOff & UnderlineOff)
        Else
            addline(" ")
            MainRepHead("PART VI - PAYMENT OF TAX", False)
            addline("-".PadRight(78, "-"))
        End If

        addline(BoldOn & "Description".PadRight(62) & "     Amount(Rs.)" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline("23.  Amount Payable")
        bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val1"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     23.1 Amount of tax Payable as per 18                       " & bname)
        bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val2"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     23.2 Amount of interest                                    " & bname)
        bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val3"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     23.3 Amount of penalty                                     " & bname)
        ' The Total of item 23 is read from the stored total column into bname1, separate from
        ' val1 to val3.
        bname1 = CStr(ReportDataSet6.Tables(0).Rows(findrec)("total"))
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("     Total                                                      " & bname1)

        bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val24"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("24.  " & BoldOn & "Amount Paid" & BoldOff & "                                                " & bname)
        bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val25"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("25.  Amount outstanding                                         " & bname)

        bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val26"))
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("26.  Amount Paid in excess                                      " & bname)

        addline("-".PadRight(78, "-"))

        ' Only the challan column header changes between the forms: FORM 205 uses one line, FORM
        ' 201 two.
        If PFlagRep = "Form205" Then
            addline("Challan No. Payment Date Bank/treasury in which amount paid        Amount(Rs.)")
        Else
            addline("Challan No.   Date of    Bank/treasury in which amount paid        Amount(Rs.)")
            addline("              payment                                                         ")
        End If

        addline("-".PadRight(78, "-"))
        ' With zero or one challan rows, the payment stored on the Part VI row is printed instead:
        ' challan, dateofpay, bnkamt under the bank heading, and val24 as the amount. A value of
        ' "0" for challan or bank prints blank.
        If ChallanSource.Count <= 1 Then
            bname = CStr(ReportDataSet6.Tables(0).Rows(findrec)("challan"))
            If bname = "0" Then bname = ""
            bname = BoldOn & padright(bname, 12) & BoldOff
            bname1 = CStr(ReportDataSet6.Tables(0).Rows(findrec)("dateofpay"))
            bname1 = BoldOn & padright(bname1, 13) & BoldOff
            bname2 = CStr(ReportDataSet6.Tables(0).Rows(findrec)("bnkamt"))
            If bname2 = "0" Then bname2 = ""
            bname2 = BoldOn & padright(bname2, 40) & BoldOff
            bname3 = CStr(ReportDataSet6.Tables(0).Rows(findrec)("val24"))
            bname3 = BoldOn & padleft(bname3, 13) & BoldOff
            addline(bname & bname1 & bname2 & bname3)
            addline("-".PadRight(78, "-"))
        End If
        ' TotAmt is an Integer, so each Val(total) addition is rounded back to a whole number
        ' before the next one. Totals 100.4 and 200.4 give 100 and then 300. Val reads only the
        ' leading number of the text, so text such as 1,000 counts as 1.
        Dim TotAmt As Integer

        TotAmt = 0
        If ChallanSource.Count > 1 Then
            ' The loop reads rows at ChallanSource.Position, starting at MoveFirst and advanced by
            ' MoveNext. Rows are therefore visited in the binding source's order, and the loop
            ' counter is not used as an index.
            ChallanSource.MoveFirst()

            For _rowIndex = 0 To ChallanSource.Count - 1
                bname = CStr(ChallanData.Tables(0).Rows(ChallanSource.Position)("challanno"))
                If bname = "0" Then bname = ""
                bname = padright(bname, 12)
                bname1 = CStr(ChallanData.Tables(0).Rows(ChallanSource.Position)("date"))
                bname1 = padright(bname1, 13)
                bname2 = CStr(ChallanData.Tables(0).Rows(ChallanSource.Position)("bankname"))
                If bname2 = "0" Then bname2 = ""
                bname2 = padright(bname2, 40)
                bname3 = CStr(ChallanData.Tables(0).Rows(ChallanSource.Position)("total"))
                TotAmt = TotAmt + Val(bname3)    ' Total Amt to print in words
                bname3 = bname3.PadLeft(13)

                addline(bname & bname1 & bname2 & bname3)
                ChallanSource.MoveNext()
            Next


            addline("-".PadRight(78, "-"))
            ' The summed amount is printed under the Amount column and then spelled out by
            ' ConvAmtTxt. Text longer than 66 characters is switched to condensed print so that it
            ' fits on one line.
            bname4 = CStr(TotAmt)
            addline(Space(62) & bname4.PadLeft(15))
            bname4 = ConvAmtTxt(TotAmt, True)

            If bname4.Length > 66 Then
                addline("(in Words " & CondenceOn & bname4 & CondenceOff & ")")
            Else
                addline("(in Words " & bname4 & ")")

            End If
        End If

        If PrintfRd1c = True Then
            findrec = ReportBinding8.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = ReportBinding8.Find("fromdat", quater(PrintfC2t))
        End If

        If PrintfRd3c = True Then
            findrec = ReportBinding8.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        If PFlagRep = "Form205" Then
            addline(UnderlineOn & BoldOn & Space(34) & "ANNEXURE I" & Space(22) & BoldOff & "(In Rupees)" & UnderlineOff)
            addline(UnderlineOn & BoldOn & "Adjustment in sale as per                                 Increase    Decrease" & BoldOff & UnderlineOff)
        Else
            addline(" ")
            addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE I" & UnderlineOff & BoldOff & Space(22) & "(In Rupees)")
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "Adjustment in sale as per                                 Increase    Decrease" & BoldOff)
            addline("-".PadRight(78, "-"))

        End If
        addline("27.  Sub-section (1) of section 8                       ")
        ' Items 27.1 and 27.3 have no increase amount. A padded blank fills the Increase column,
        ' so only d2 and d4 print under Decrease.
        bname = " "
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d2"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("27.1 Sub-clause (a)(sale cancelled)                     " & bname & bname1)

        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i3"))
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d3"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("27.2 Sub-clause (b)(alteration in consideration of sale)" & bname & bname1)

        bname = " "
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d4"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("27.3 Sub-clause (c)(goods returned)                     " & bname & bname1)


        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i5"))
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d5"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("28.  Sub-rule(7) of rule 17( pertains to transactions   " & bname & bname1)
        addline("     through commission agent ) ")

        addline("-".PadRight(78, "-"))
        ' The Total, Net of Sale and tax-adjustment lines print i6/d6, i7/d7 and stx as stored.
        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i6"))
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d6"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("Total                                                   " & bname & bname1)
        addline("-".PadRight(78, "-"))

        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i7"))
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d7"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("29.  Net of Sale                                        " & bname & bname1)
        addline("-".PadRight(78, "-"))
        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("stx"))
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        addline("     Adjustment in tax on sale                          " & Space(12) & bname)
        addline("-".PadRight(78, "-"))
        putpagebreak("")
        If detType2 <> "" Then addline(UnderlineOn & detType2 & UnderlineOff)
        ' Annexure II begins on a new page with the repeated caption. It stays on the
        ' ReportDataSet8 row found above.
        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE II" & UnderlineOff & BoldOff & Space(22) & "(In Rupees)")

        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Adjustment in purchase                                    Increase    Decrease" & BoldOff)
        addline("-".PadRight(78, "-"))
        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i8"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d8"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("30.  On account of credit note/debit note             " & bname & bname1)

        ' A zero i9 prints as a blank in the Increase column instead of 0.
        bname = CStr(IIf(ReportDataSet8.Tables(0).Rows(findrec)("i9") = 0, " ", ReportDataSet8.Tables(0).Rows(findrec)("i9")))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d9"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("31.  On account of goods on which  right to use such  " & bname & bname1)
        addline("     " & CondenceOn & "goods is transferred as defined under sub-clause(d) of clause(23) of section 2." & CondenceOff)

        addline("-".PadRight(78, "-"))
        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i10"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d10"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("Total                                                 " & bname & bname1)
        addline("-".PadRight(78, "-"))

        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("i11"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet8.Tables(0).Rows(findrec)("d11"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("32.  Net of purchase                                  " & bname & bname1)
        addline("-".PadRight(78, "-"))
        bname = CStr(ReportDataSet8.Tables(0).Rows(findrec)("ptx"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("     Adjustment in tax on purchase                    " & Space(12) & bname)
        addline("-".PadRight(78, "-"))

        ' Annexure III reads ReportDataSet9 at the ReportBinding9 row. Its sales and purchase
        ' columns are each 12 wide.
        If PrintfRd1c = True Then
            findrec = ReportBinding9.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = ReportBinding9.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = ReportBinding9.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE III" & UnderlineOff & BoldOff & Space(22) & "(In Rupees)")
        addline("-".PadRight(78, "-"))
        addline("Reduction                                                    Sales   Purchases")
        addline("-".PadRight(78, "-"))
        bname = CStr(ReportDataSet9.Tables(0).Rows(findrec)("s1"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet9.Tables(0).Rows(findrec)("p1"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("33.  Sales / purchases  as  specified  in  sub-       " & bname & bname1)
        addline("     " & CondenceOn & "section(2)of section 5 of the Central Act.(By way of transfer of documents of title)" & CondenceOff)

        bname = CStr(ReportDataSet9.Tables(0).Rows(findrec)("s2"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet9.Tables(0).Rows(findrec)("p2"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("34.  In the course of export/import out of country    " & bname & bname1)

        bname = CStr(ReportDataSet9.Tables(0).Rows(findrec)("s3"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet9.Tables(0).Rows(findrec)("p3"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("35.  Sales/purchases as specified in sub-section(3) of" & bname & bname1)
        addline("     section 5 of the Central Act.")

        bname = CStr(ReportDataSet9.Tables(0).Rows(findrec)("s4"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet9.Tables(0).Rows(findrec)("p4"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("36.  In the course of Interstate trade and commerce   " & bname & bname1)

        addline("     other than branch transfer or consignment.   ")
        addline("-".PadRight(78, "-"))
        bname = CStr(ReportDataSet9.Tables(0).Rows(findrec)("s5"))
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = CStr(ReportDataSet9.Tables(0).Rows(findrec)("p5"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("37.  Total                                            " & bname & bname1)
        addline("-".PadRight(78, "-"))
        ' Annexure IV, the invoice ranges and the declaration amount all come from the genfindrec
        ' row found at the start. Columns 9 to 11 hold the three commodities, 5 to 8 the tax and
        ' retail invoice number ranges, and 16 the turnover without invoices.
        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE IV" & UnderlineOff & BoldOff)
        addline("Description of top 3 commodities dealt in during the tax period.")

        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(9))
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("1. " & bname)

        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(10))
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("2. " & bname)


        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(11))
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("3. " & bname)
        addline(" ")

        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(5))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(6))
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Tax invoice issued in the period     : From No. " & bname & " To No. " & bname1)

        bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(7))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(8))
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Retail invoice issued in the period  : From No. " & bname & " To No. " & bname1)

        ' Annual returns add P6FORM205's section and a page break before the declaration.
        ' PrintfC1c forces its own break separately, so both can apply.
        If PrintfRd3c = True Then
            P6FORM205()
            putpagebreak("")
            If detType2 <> "" Then addline(UnderlineOn & detType2 & UnderlineOff)
        End If

        If PrintfC1c = True Then
            putpagebreak("")
            If detType2 <> "" Then addline(UnderlineOn & detType2 & UnderlineOff)
        End If


        addline(" ")
        addline(Space(32) & BoldOn & UnderlineOn & "DECLARATION" & UnderlineOff & BoldOff)
        ' Printft3t is the signatory name in a 40-wide field, and Printft4t is the designation in
        ' a 20-wide field.
        bname8 = Printft3t
        bname8 = BoldOn & UnderlineOn & padright(bname8, 40) & UnderlineOff & BoldOff
        bname = Printft4t
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff

        ' Annual returns use the short declaration with name and designation. Other returns use
        ' clauses (a) to (d), where (d) prints column 16 both as a number and in words through
        ' ConvAmtTxt.
        If PrintfRd3c = True Then
            addline("I, " & bname8 & " (Designation) " & bname)
            addline("Declare that the information given is true and complete.")
        Else
            addline("    I, " & bname8 & " declare")
            addline("(a) that the information given in this Form  and  Appendix  there to are true,")
            addline("    complete and conform to my books of accounts,")
            addline("(b) that  list  of tax invoices for the  sales and  purchases made in this tax")
            addline("    period is enclosed as per the Appendix provided with this form,")
            addline("(c) that tax  credit  claimed  in  this  return  is  in  conformity  with  the")
            addline("    provisions contained in section 11 and rules made there under,")
            addline("(d) that  the  total turnover for which tax invoice or  retail invoice are not")

            bname = CStr(ReportDataSet7.Tables(0).Rows(genfindrec)(16))
            bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
            addline("    issued is of Rs/-" & bname & " During this tax period.")
            addline("    (" & ConvAmtTxt(ReportDataSet7.Tables(0).Rows(genfindrec)(16), True) & ")")


        End If


        ' Deletes from general1 every row whose fromdat equals the literal marker text, through
        ' ReportCommand7. As everywhere here, a failure is skipped.
        ReportCommand7.CommandText = "delete * from general1 where [fromdat] = 'XYZ'"
        ReportCommand7.ExecuteNonQuery()

        addline(" ")
        addline(" ")
        addline(" ")

        ' The signature block reuses Printft2t as place, Printft1t as date, Printft3t as name and
        ' Printft4t as status. Each is padded into a fixed underlined field.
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
        ' The office-use block is added only for monthly and quarterly returns, not for annual
        ' ones.
        If PrintfRd1c = True Or PrintfRd2c = True Then
            addline(" ")
            addline(Space(30) & BoldOn & UnderlineOn & "For Office Use" & UnderlineOff & BoldOff)
            addline(" ")
            addline("Return received by         " & Space(30) & "Date : ")
            addline("CTO code No. ____________________")
            addline("Entry No. in office record." & Space(30) & "Date : ")
            addline("-".PadRight(78, "-"))
        End If

        ' Rate-wise detail pages print only when PartyReadCheck8 is set and ReportBinding10 holds
        ' rows. EntType 1 and 2 form the output-tax section and 3 and 4 the input-tax section. A
        ' section heading prints when either of its two types is found, and each type's block
        ' prints only when that type is found.
        If PartyReadCheck8 = True Then
            If ReportBinding10.Count > 0 Then

                putpagebreak("")
                If detType2 <> "" Then addline(UnderlineOn & detType2 & UnderlineOff)
                addline(" ")
                Dim CRec1 As Integer
                Dim CRec2 As Integer

                CRec1 = -1
                CRec2 = -1


                ReportBinding10.MoveFirst()

                ' Find returns -1 when no row has that EntType. CRec1 and CRec2 serve only as
                ' found or not-found flags and are never used as row indexes.
                CRec1 = ReportBinding10.Find("EntType", 1)
                CRec2 = ReportBinding10.Find("EntType", 2)

                If CRec1 <> -1 Or CRec2 <> -1 Then

                    addline(BoldOn & padcentre(" PERCENTAGE WISE DETAILS - OUTPUT TAX", 78) & BoldOff)
                    addline(BoldOn & padcentre("SALES", 78) & BoldOff)
                    addline("-".PadRight(78, "-"))


                    addline("Goods with HSN Code        Turnover Rate Add.        Tax Additional      Total")
                    addline("                                         Rate                   Tax           ")
                    addline("-".PadRight(78, "-"))

                    ' Sales
                    If CRec1 <> -1 Then
                        ' The four running totals are fields shared with NewCommDet201. They are
                        ' zeroed before the calls for rate slots 1 to 4, so the TOTAL line shows
                        ' only what those calls leave in them for this entry type.
                        TotToverVal = 0
                        TotTxVal = 0
                        TotAddTx = 0
                        TotGrsTover = 0

                        NewCommDet201(1, 1)
                        NewCommDet201(1, 2)
                        NewCommDet201(1, 3)
                        NewCommDet201(1, 4)


                        bname = CStr(TotToverVal)
                        bname1 = CStr(TotTxVal)
                        bname2 = CStr(TotAddTx)
                        bname3 = CStr(TotGrsTover)
                        bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

                        ' The TOTAL row prints turnover, then ten spaces under the two rate
                        ' columns, then tax, additional tax and gross total, each 11 wide.
                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline("-".PadRight(78, "-"))
                    End If

                    If CRec2 <> -1 Then

                        TotToverVal = 0
                        TotTxVal = 0
                        TotAddTx = 0
                        TotGrsTover = 0


                        addline(BoldOn & "Purchases of taxable goods from a person other than registered dealer" & BoldOff)

                        NewCommDet201(2, 1)
                        NewCommDet201(2, 2)
                        NewCommDet201(2, 3)
                        NewCommDet201(2, 4)

                        bname = CStr(TotToverVal)
                        bname1 = CStr(TotTxVal)
                        bname2 = CStr(TotAddTx)
                        bname3 = CStr(TotGrsTover)
                        bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline("-".PadRight(78, "-"))

                    End If

                End If


                CRec1 = -1
                CRec2 = -1


                ReportBinding10.MoveFirst()

                ' The second pair of lookups overwrites both flags, so the input-tax section
                ' depends only on EntType 3 and 4.
                CRec1 = ReportBinding10.Find("EntType", 3)
                CRec2 = ReportBinding10.Find("EntType", 4)

                If CRec1 <> -1 Or CRec2 <> -1 Then

                    addline(BoldOn & padcentre(" PERCENTAGE WISE DETAILS - INPUT TAX", 78) & BoldOff)
                    addline(BoldOn & padcentre("PURCHASE", 78) & BoldOff)
                    addline("-".PadRight(78, "-"))

                    addline("Goods with HSN Code        Turnover Rate Add.        Tax Additional      Total")
                    addline("                                         Rate                   Tax           ")
                    addline("-".PadRight(78, "-"))


                    If CRec1 <> -1 Then

                        TotToverVal = 0
                        TotTxVal = 0
                        TotAddTx = 0
                        TotGrsTover = 0

                        addline(BoldOn & "Purchases of taxable goods other than capital goods from registered dealers" & BoldOff)

                        NewCommDet201(3, 1)
                        NewCommDet201(3, 2)
                        NewCommDet201(3, 3)
                        NewCommDet201(3, 4)

                        bname = CStr(TotToverVal)
                        bname1 = CStr(TotTxVal)
                        bname2 = CStr(TotAddTx)
                        bname3 = CStr(TotGrsTover)
                        bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline("-".PadRight(78, "-"))

                    End If


                    If CRec2 <> -1 Then

                        TotToverVal = 0
                        TotTxVal = 0
                        TotAddTx = 0
                        TotGrsTover = 0

                        addline(BoldOn & "Purchase of capital goods from registered dealers" & BoldOff)

                        NewCommDet201(4, 1)
                        NewCommDet201(4, 2)
                        NewCommDet201(4, 3)
                        NewCommDet201(4, 4)

                        bname = CStr(TotToverVal)
                        bname1 = CStr(TotTxVal)
                        bname2 = CStr(TotAddTx)
                        bname3 = CStr(TotGrsTover)

                        bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline("-".PadRight(78, "-"))

                    End If

                End If
            End If

        End If

        ' Prn_OGSTaxCreditDet is called last, on the same connection, after every section above
        ' has been added.
        Prn_OGSTaxCreditDet(_connection, True, False)


    End Sub
End Class
