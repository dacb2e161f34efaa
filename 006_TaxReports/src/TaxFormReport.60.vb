Imports VB = Microsoft.VisualBasic


Partial Public Class TaxFormReport

    Public Sub NewReport201()
        ' Every runtime error is swallowed and execution goes on at the next statement. A Find
        ' that returns -1 makes the following Rows(-1) reads fail one by one, and the report is
        ' still produced. Variables such as bname then keep whatever they last held.
        On Error Resume Next


        ' These shared counters are reset before InitializeReport and before any addline. Each run
        ' therefore starts from the same paging state, whatever an earlier report left behind.
        pagespagel = 70
        PSLines = 0
        count = 1
        countline = 0
        ' Order matters: every DataSet and binding source read below is used only after these
        ' three calls have run.
        Call InitializeReport()
        Call opncon201()
        Call addtoplines(PSTop, str, PSLines, pstopm)

        ' Only the title block differs between the two forms. Form 205 prints the year span, e.g.
        ' FinancialYear 2010 prints "2010 TO 2011", because + binds tighter than &.
        If PFlagRep = "Form205" Then
            MainRepHead("FORM 205", True)
            addline(padcentre("[See sub-rule(2) of rule 20]", 78))
            ostr = "(SELF ASSESSMENT UNDER SECTION 33 OF THE GUJARAT VALUE ADDED TAX ACT, 2003)"
            addline(BoldOn & padcentre(ostr, 78) & BoldOff)
            ostr = "FOR THE YEAR " & UnderlineOn & FinancialYear & UnderlineOff & " TO " & UnderlineOn & FinancialYear + 1 & UnderlineOff
            addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        Else
            MainRepHead("FORM 201", True)
            addline(padcentre("[See rule 18 and sub-rule(2),3(A),(3B) and (3C) of rule 19]", 78))
            ostr = "MONTHLY/QUARTERLY/HALF YEARLY RETURN UNDER THE GUJARAT VALUE ADDED TAX ACT,2003"
            addline(BoldOn & padcentre(ostr, 79) & BoldOff)
        End If

        addline(" ")

        ' When more than one period flag is true, the later block wins and overwrites _periodMonth
        ' and genfindrec. When none is true, both keep their earlier values.
        If PrintfRd1c = True Then
            ' The list index is turned into a month number counted from the fourth month. Index 0
            ' gives 4 and index 8 gives 12; index 9 gives 1 and index 11 gives 3.
            If PeriodOneIndex <= 8 Then
                _periodMonth = PeriodOneIndex + 4
            Else
                _periodMonth = PeriodOneIndex - 8
            End If
            ' genfindrec is found once here and reused for every later read of _dataSet7. These
            ' reads cover the revision fields, the annexure IV commodities, the invoice ranges and
            ' the declaration turnover. The index comes from _bindingSource7 but is applied to
            ' _dataSet7.Tables(0).Rows.
            genfindrec = _bindingSource7.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            ' Quarterly periods are coded from 21 upward, so index 0 gives 21 and index 2 gives
            ' 23. The same code goes to retperiod below.
            _periodMonth = PeriodTwoIndex + 21
            genfindrec = _bindingSource7.Find("fromdat", quater(PrintfC2t))
        End If

        ' For the annual return the row key is the year end, e.g. FinancialYear 2010 looks up
        ' "31/03/2011". Only the period code differs by return type: 13 when Aselrettype equals
        ' AselMon, 25 otherwise.
        If PrintfRd3c = True Then
            If Aselrettype = AselMon Then
                _periodMonth = 13
                genfindrec = _bindingSource7.Find("fromdat", "31/03/" & FinancialYear + 1)
            Else
                _periodMonth = 25
                genfindrec = _bindingSource7.Find("fromdat", "31/03/" & FinancialYear + 1)
            End If
        End If

        'Name & Rgn No
        bname = _dataSet.Tables(0).Rows(0).Item(23)
        ' padright runs before the control strings are added. The 15-character width therefore
        ' counts only the printed text, not the escape codes. Every field in this method follows
        ' the same pattern.
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No. : " & DoubleWidthOn & bname & DoubleWidthOff)
        ' retperiod returns an array whose first two elements are printed as the From and To dates
        ' of the tax period.
        marr = retperiod(_periodMonth)
        bname = marr(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = marr(1)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Tax Period       : From " & bname & " To " & bname1)

        ' The same column of the general row serves as both the revision marker and the
        ' acknowledgement number. A non-empty value prints "Revised", and an empty one prints
        ' "Original".
        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(13)
        If bname <> "" Then
            bname = BoldOn & "Revised" & BoldOff
        Else
            bname = BoldOn & "Original" & BoldOff
        End If
        addline(Space(38) & "Original/Revised        :" & bname)

        addline(Space(38) & "If revised,")

        ' The date of the original return is shown only for a revised return. Otherwise the field
        ' is padded from an empty string, so only underlined blanks appear.
        If _dataSet7.Tables(0).Rows(genfindrec).Item(13) <> "" Then
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(12)
        Else
            bname = ""
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        ostr = (Space(38) & "Date of original return :" & bname)
        addline(ostr)

        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(13)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        ostr = (Space(38) & "Acknowledgement No.     :" & bname)
        addline(ostr)
        addline(Space(38) & "(Attach a note explaining the revisions)")

        'Name & address
        _nameText1 = "" : _nameText2 = ""
        addline("Name of the Registered Dealer    ")
        bname = _dataSet.Tables(0).Rows(0).Item(14)
        ' Names longer than 39 characters are split at the last space within the first 39. For
        ' example, a 45-character name with a space at position 35 gives line one as characters 1
        ' to 34. Line two gets characters 36 to 39 and then characters 40 to 45.
        If bname.Length > 39 Then
            _nameText1 = Mid(bname, 1, 39)
            ' The scan walks backwards from position 39 and stops at the first space. If no space
            ' is found, _rowIndex ends at or below 0, line one keeps all 39 characters, and line
            ' two gets only characters 40 onward.
            For _rowIndex = 39 To 0 Step -1
                If Mid(_nameText1, _rowIndex, 1) = " " Then Exit For
            Next
            If _rowIndex > 0 Then
                _nameText2 = Mid(_nameText1, _rowIndex + 1, 39 - _rowIndex)
                _nameText1 = Mid(_nameText1, 1, _rowIndex - 1)
            End If
            ' Characters from position 40 to the end are always appended to the second line. The
            ' piece moved after the last space therefore comes first.
            _nameText2 = _nameText2 & Mid(bname, 40, bname.Length - 39)
        Else
            _nameText1 = Mid(bname, 1, bname.Length)
        End If
        addline(DoubleWidthOn & BoldOn & _nameText1 & BoldOff & DoubleWidthOff)
        If _nameText2 <> "" Then
            addline(DoubleWidthOn & BoldOn & _nameText2 & BoldOff & DoubleWidthOff)
        End If


        addline("Address                          ")

        ostr = Space(4) & "Room/Block/Flat No.            : "
        ' The address fields come from columns 1 to 9 of the same first row as the name. They are
        ' printed as a 41-wide field or as pairs of 20-wide fields, so each paired line fits the
        ' 78-column layout.
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)


        ostr = Space(4) & "Municipal No & Name of building: "
        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Road/Street/Land : "
        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        ostr = ostr & Space(3) & "Area      : "
        bname = _dataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Post Office      : "
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        ostr = ostr & Space(3) & "Taluka    : "
        bname = _dataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Village/Town/City: "
        bname = _dataSet.Tables(0).Rows(0).Item(7)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        ostr = ostr & Space(3) & "District  : "
        bname = _dataSet.Tables(0).Rows(0).Item(8)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ostr = Space(4) & "Pin Code No.     : "
        bname = _dataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        ostr = ostr & bname
        addline(ostr)

        ' Each part looks up its row again in its own binding source, because the same period key
        ' can sit at a different row index in each table. The same flag precedence as above
        ' applies.
        If PrintfRd1c = True Then
            findrec = _assessesBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _assessesBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _assessesBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        addline(" ")
        MainRepHead("PART I - TURNOVER OF SALES AND PURCHASES", False)
        addline(StrDup(78, "-"c))
        ' The heading pads "Description" to 50 characters so that the two 14-wide amount columns
        ' below start under "Sales" and "Purchases".
        addline(BoldOn & "Description".PadRight(50) & "         Sales     Purchases" & BoldOff)
        addline(StrDup(78, "-"c))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s1") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p1") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("01.  Total Turnover.                             :" & bname & bname1)
        addline("02.  " & BoldOn & "Deduct :                    " & BoldOff)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s2") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p2") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.1 Exempted from tax under section 5(1)        :" & bname & bname1)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s3") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p3") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.2 Exempted from tax under section 5(2)        :" & bname & bname1)


        addline("02.3 Branch transfer or consignment to and from  :")
        addline("     outside the state.")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s4") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

        ' Item 02.3(a) prints only the sales amount s4. No purchase column is appended.
        addline("     (a) of the goods manufactured               :" & bname)


        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s5") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p5") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff

        addline("     (b) other than (a) above                    :" & bname & bname1)

        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p6") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        ' Item 02.4 has no sales figure. Space(14) fills the sales column so that p6 lands in the
        ' purchase column.
        addline("02.4 Purchases not qualifying for tax credit as  :" & Space(14) & bname1)
        addline("     per section 11(8) read with section 11(5)")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s7") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p7") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.5 Reduction as per item 37 of Annexure III    :" & bname & bname1)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s8") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p8") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("02.6 Charges towards labour, service and other   :" & bname & bname1)
        addline("     " & CondenceOn & "charges referred to in sub-clause(c) of clause(30) of section 2" & CondenceOff)


        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s9") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p9") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        ' The 02.1 to 02.6 total is taken from the stored s9 and p9 columns, not added up here.
        addline(BoldOn & "Total of (02.1) to (02.6)                        :" & bname & bname1 & BoldOff)

        addline(StrDup(78, "-"c))
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("s10") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("p10") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        ' Net taxable turnover is likewise the stored s10 and p10, not computed from the lines
        ' above.
        addline("03.  Net taxable Turnover (01-02)                :" & bname & bname1)
        addline(StrDup(78, "-"c))

        'P2
        If PrintfRd1c = True Then
            findrec = _assessBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _assessBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _assessBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If


        addline(" ")

        MainRepHead("PART II - OUTPUT TAX", False)
        addline(StrDup(78, "-"c))
        ' The column headings line up with a 33-character lead: 6 for the rate label and 9 + 18
        ' spaces. After that come amounts padded to 11, 11, 12 and 11 characters.
        addline("Rate  Commodity        HSN Code     Turnover        Tax  Additional      Total")
        addline("of                                 excluding                    Tax   Turnover")
        addline("Tax                                      Tax                         incl. Tax")
        addline(StrDup(78, "-"c))

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("to1") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx1") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        ' The additional-tax column names follow the rate rows: SAddTx1 for 1 %, SAddTx4 for 4 %,
        ' SAddTx12 for 12.5 % and SAddTxOth for other.
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("SAddTx1") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("tot1") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

        addline("1 %   " & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)


        bname = _assessDataSet.Tables(0).Rows(findrec).Item("to2") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx2") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("SAddTx4") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("tot2") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("4 %   " & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)


        bname = _assessDataSet.Tables(0).Rows(findrec).Item("to3") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx3") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("SAddTx12") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("tot3") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("12.5 %" & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)


        bname = _assessDataSet.Tables(0).Rows(findrec).Item("to4") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx4") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("SAddTxOth") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("tot4") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        addline("Other " & Space(18) & Space(9) & bname & bname1 & bname2 & bname3)


        addline(StrDup(78, "-"c))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("to5") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tx5") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("SAddTxTot") : bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("tot5") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        ' SAddTxTot is padded to 11 here instead of 12, and Space(1) before it keeps the total row
        ' the same width as the rate rows above.
        addline("Total " & Space(18) & Space(9) & bname & bname1 & Space(1) & bname2 & bname3)

        addline(StrDup(78, "-"c))

        ' Item 04.1 adds the Total row's tax (tx5) and additional tax (SAddTxTot). These are the
        ' same two figures printed separately on the line above.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tx5") + _assessDataSet.Tables(0).Rows(findrec).Item("SAddTxTot") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("04.1                                             " & BoldOn & "Total Tax    :" & BoldOff & Space(4) & bname)
        addline(StrDup(78, "-"c))

        '----------------------------P3---------------------------------
        putpagebreak()
        If PrintfRd1c = True Then
            findrec = _ownerBinding.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _ownerBinding.Find("fromdat", quater(PrintfC2t))
        End If

        If PrintfRd3c = True Then
            findrec = _ownerBinding.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        Dim Flag As Boolean = False

        ' Flag is true only when column optn of this period's owner row equals 1. It switches both
        ' the section 9 table and the Part III input tax table to tax-inclusive turnover columns,
        ' and the headings say which basis is used.
        If _ownerDataSet.Tables(0).Rows(findrec).Item("optn") = 1 Then
            Flag = True
        End If

        addline(BoldOn & "Tax Payable on the purchases of " & _
                   "taxable goods u/s 9 " & BoldOff & _
                    "(Turnover " & IIf(Flag = True, "Including Tax)", "Excluding Tax)"))

        addline(StrDup(78, "-"c))

        addline("Rate   Commodity        HSN Code            Turnover of        Tax  Additional")
        addline("of Tax                                         Purchase                    Tax")
        addline(StrDup(78, "-"c))

        ' With Flag set, the turnover comes from the Utot1 column; otherwise it comes from to91.
        ' The tax and additional tax columns are the same in both cases.
        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("Utot1"), _ownerDataSet.Tables(0).Rows(findrec).Item("to91"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx91") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("UAddTx1") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("1 %    " & Space(28) & Space(9) & bname & bname1 & bname2)


        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("Utot4"), _ownerDataSet.Tables(0).Rows(findrec).Item("to94"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx94") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("UAddTx4") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("4 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("Utot12"), _ownerDataSet.Tables(0).Rows(findrec).Item("to912"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx912") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("UAddTx12") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("12.5 % " & Space(28) & Space(9) & bname & bname1 & bname2)


        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("UtotOth"), _ownerDataSet.Tables(0).Rows(findrec).Item("toother9"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("txother9") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("UAddTxOth") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("Other  " & Space(28) & Space(9) & bname & bname1 & bname2)

        addline(StrDup(78, "-"c))

        ' The total turnover follows the same switch: UGrdTot when tax is included, UTotTover when
        ' it is not.
        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("UGrdTot"), _ownerDataSet.Tables(0).Rows(findrec).Item("UTotTover")) : bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("UTotTx") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("UTotAddTx") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("Total                                       " & bname & bname1 & bname2)

        addline(StrDup(78, "-"c))

        ' Item 04.2 is UTotTx plus UTotAddTx, which is column 5 plus column 6 of the table just
        ' printed.
        bname = _ownerDataSet.Tables(0).Rows(findrec).Item("UTotTx") + _ownerDataSet.Tables(0).Rows(findrec).Item("UTotAddTx") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("04.2                             " & BoldOn & _
                "Total Tax (Col.5 + Col.6)" & BoldOff & "    :" & _
                Space(4) & bname)
        addline(StrDup(78, "-"c))

        '---------------------------------P4------------------------------
        If PrintfRd1c = True Then
            findrec = _ownerBinding.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _ownerBinding.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _ownerBinding.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        MainRepHead("PART III - INPUT TAX", False)
        addline(StrDup(78, "-"c))
        addline(BoldOn & "Description".PadRight(63) & " Value of goods" & BoldOff)

        addline(StrDup(78, "-"c))
        ' Items 05 to 07 and their total come straight from the stored capgood, taxgood1, taxgood2
        ' and totgood columns, padded to 15 characters.
        bname = _ownerDataSet.Tables(0).Rows(findrec).Item("capgood") : bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("05.  Purchases of capital goods from registered dealers       :" & bname)

        bname = _ownerDataSet.Tables(0).Rows(findrec).Item("taxgood1") : bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("06.  Purchases of taxable goods other than capital goods from :" & bname)
        addline("     registered dealers")

        bname = _ownerDataSet.Tables(0).Rows(findrec).Item("taxgood2") : bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("07.  Purchase of taxable goods from a person other than       :" & bname)
        addline("     registered dealer")

        addline(StrDup(78, "-"c))

        bname = _ownerDataSet.Tables(0).Rows(findrec).Item("totgood") : bname = BoldOn & bname.PadLeft(15) & BoldOff
        addline("                                                        Total :" & bname)

        addline(StrDup(78, "-"c))
        addline(BoldOn & "Calculation of Input Tax credit" & BoldOff & _
                " (Turnover " & IIf(Flag = True, "Including Tax)", "Excluding Tax)"))

        addline(StrDup(78, "-"c))

        addline("Rate   Commodity        HSN Code            Turnover of        Tax  Additional")
        addline("of Tax                                         Purchase                    Tax")
        addline("1.     2.                    3.                      4.         5.          6.")
        addline(StrDup(78, "-"c))

        ' Each rate row adds two column groups, the R columns and the C columns. For example,
        ' under tax-exclusive turnover, to71 of 1000 plus to81 of 500 prints 1500 in the turnover
        ' column.
        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("Rtot1") + _ownerDataSet.Tables(0).Rows(findrec).Item("Ctot1"), _ownerDataSet.Tables(0).Rows(findrec).Item("to71") + _ownerDataSet.Tables(0).Rows(findrec).Item("to81"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx781") + _ownerDataSet.Tables(0).Rows(findrec).Item("Tx81") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("RAddTx1") + _ownerDataSet.Tables(0).Rows(findrec).Item("CAddTx1") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        addline("1 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("Rtot4") + _ownerDataSet.Tables(0).Rows(findrec).Item("Ctot4"), _ownerDataSet.Tables(0).Rows(findrec).Item("to74") + _ownerDataSet.Tables(0).Rows(findrec).Item("to84"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx784") + _ownerDataSet.Tables(0).Rows(findrec).Item("Tx84") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("RAddTx4") + _ownerDataSet.Tables(0).Rows(findrec).Item("CAddTx4") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        addline("4 %    " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("Rtot12") + _ownerDataSet.Tables(0).Rows(findrec).Item("Ctot12"), _ownerDataSet.Tables(0).Rows(findrec).Item("to712") + _ownerDataSet.Tables(0).Rows(findrec).Item("to812"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("tx7812") + _ownerDataSet.Tables(0).Rows(findrec).Item("Tx812") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("RAddTx12") + _ownerDataSet.Tables(0).Rows(findrec).Item("CAddTx12") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        addline("12.5 % " & Space(28) & Space(9) & bname & bname1 & bname2)

        bname = IIf(Flag = True, _ownerDataSet.Tables(0).Rows(findrec).Item("RtotOth") + _ownerDataSet.Tables(0).Rows(findrec).Item("CtotOth"), _ownerDataSet.Tables(0).Rows(findrec).Item("toother7") + _ownerDataSet.Tables(0).Rows(findrec).Item("toother8"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _ownerDataSet.Tables(0).Rows(findrec).Item("txother78") + _ownerDataSet.Tables(0).Rows(findrec).Item("Tx8Oth") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _ownerDataSet.Tables(0).Rows(findrec).Item("RAddTxOth") + _ownerDataSet.Tables(0).Rows(findrec).Item("CAddTxOth") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        addline("Other  " & Space(28) & Space(9) & bname & bname1 & bname2)

        addline(StrDup(78, "-"c))

        'Total Tax---
        Dim inputTaxTotal As Double = _ownerDataSet.Tables(0).Rows(findrec).Item("RTotTx") + _ownerDataSet.Tables(0).Rows(findrec).Item("CTotTx") + _
            _ownerDataSet.Tables(0).Rows(findrec).Item("RTotAddTx") + _ownerDataSet.Tables(0).Rows(findrec).Item("CTotAddTx")
        bname = CStr(inputTaxTotal) : bname = BoldOn & bname.PadLeft(12) & BoldOff

        addline(Space(35) & BoldOn & " Total Tax (Col.5 + Col.6)" & BoldOff & "   : " & bname)

        'Total Tax---
        Dim section9Tax As Double = _ownerDataSet.Tables(0).Rows(findrec).Item("UTotTx") + _ownerDataSet.Tables(0).Rows(findrec).Item("UTotAddTx")
        bname = CStr(section9Tax) : bname = BoldOn & bname.PadLeft(12) & BoldOff

        addline("Tax payable on the purchases of taxable goods under section 9   : " & bname)


        'purchase tax---
        Dim entryTax As Double = _ownerDataSet.Tables(0).Rows(findrec).Item("purtx")
        bname = BoldOn & entryTax.ToString.PadLeft(12) & BoldOff

        addline("Tax paid under the Gujarat Tax on Entry of Specified Goods into : " & bname)
        addline("Local Areas Act, 2001 (Guj. 22 of 2001)")


        addline(StrDup(78, "-"c))
        ' Item 08 is the sum of the three Doubles above. For example, 1000 of input tax plus 200
        ' under section 9 plus 50 of entry tax prints 1250.
        bname = CStr(inputTaxTotal + section9Tax + entryTax) : bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("08.                                                     Total   : " & bname)
        addline(StrDup(78, "-"c))

        'p5------
        If PrintfRd1c = True Then
            findrec = _bankBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _bankBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _bankBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        MainRepHead("PART IV - TAX CREDIT", False)
        addline(StrDup(78, "-"c))
        addline(BoldOn & "Description".PadRight(55) & "            Amount(Rs.)" & BoldOff)

        addline(StrDup(78, "-"c))

        ' Item 09 adds column c1 and column stkcrdt of the Part IV row into one brought-forward
        ' figure.
        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c1") + _bankDataSet.Tables(0).Rows(findrec).Item("stkcrdt") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("09.  Tax Credit brought forward from previous tax period        " & bname)

        ' From item 10 on, every Part IV figure (c2, c3, AdjAmt, GrsAmt, c4 to c8, TotRed,
        ' NetCrdt) is printed as stored. None is recomputed here.
        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c2") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("10.  Tax Credit as per 8                                        " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c3") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     Total ( 9 + 10 )                                           " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("AdjAmt") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     Adjustment of tax on purchase as per Annexure II           " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("GrsAmt") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("11.  " & BoldOn & "Gross tax credit" & BoldOff & _
                "                                           " & bname)

        addline("12.  Reduction in tax credit                                    ")


        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c4") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.1 Under section 11(3)(b)(i) (other than 12.2 below)     " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c5") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.2 Under section 11(3)(b)(ii)(of the goods manufactured) " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c6") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.3 Under section 11(3)(b)(ii)(of fuel used Mfg. of goods)" & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c7") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.4 U/s 11(5)(for use in manufacture of goods exempted    " & bname)
        addline("          from tax u/s 5(1) and 5(2)")

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("c8") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     12.5 Other reason                                          " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("TotRed") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     TOTAL : [12.1 + 12.2 + 12.3 + 12.4 + 12.5]                 " & bname)

        bname = _bankDataSet.Tables(0).Rows(findrec).Item("NetCrdt") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("13.  " & BoldOn & "Net tax credit admissible (11 - 12)" & BoldOff & _
                "                        " & bname)

        addline(StrDup(78, "-"c))
        ' Only the periodic returns get a spacer line before the page break. The annual return
        ' goes straight to the next page.
        If PrintfRd3c = False Then
            addline(" ")
        End If
        putpagebreak()
        'p6---
        If PrintfRd1c = True Then
            findrec = _accountBindingSource.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _accountBindingSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _accountBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        MainRepHead("PART V - NET TAX PAYABLE", False)

        addline(StrDup(78, "-"c))
        addline(BoldOn & "Description".PadRight(62) & "     Amount(Rs.)" & BoldOff)
        addline(StrDup(78, "-"c))

        ' Part V prints the stored totals for items 14 to 22. Labels such as "(16-17)" describe
        ' the form; these values are not computed here.
        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val1") : bname = BoldOn & bname.PadLeft(14) & BoldOff

        addline("14.  The amount of tax payable as per 04.1                      " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("URDTx") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("15.  Tax payable on the purchases of taxable goods              " & bname)
        addline("     under section 9 as per 04.2")

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("TotTx") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("16.  " & BoldOn & "Total Tax" & BoldOff & "                                                  " & bname)

        addline("17.  LESS :                                                     ")

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("AdjAnnx") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.1 Adjustement of tax on sale as per Annexure I          " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("Remis41") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.2 Remission under section 41                            " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val182") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.3 Credit u/s. 59B(9) of the amount of tax deducted at   " & bname)
        addline("          source (Enclose Form-703)")

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val2") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.4 Adjustment of the amount deposited under section 22   " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val3") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     17.5 Net tax credit as per 13                              " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("tot18") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     Total                                                      " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val4") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("18.  " & BoldOn & "Net tax payable (16-17)" & BoldOff & "                                    " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val5") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("19.  Excess Amount of tax credit (18-17)                        " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val6") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("20.  Excess Amount of tax credit adjusted against CST           " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("ExcsClmRef") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("21.  Excess Amount of tax credit claimed as refund              " & bname)

        bname = _accountDataSet.Tables(0).Rows(findrec).Item("val7") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("22.  Amount of tax credit carried forward to                    " & bname)
        addline("     the next tax period [19 - (20 + 21)] ")

        addline(StrDup(78, "-"c))

        '----------------------------------P6---------------------------------------
        If PrintfRd1c = True Then
            findrec = _bindingSource6.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _bindingSource6.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _bindingSource6.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If
        addline(" ")

        MainRepHead("PART VI - PAYMENT OF TAX", False)
        addline(StrDup(78, "-"c))
        addline(BoldOn & "Description".PadRight(62) & "     Amount(Rs.)" & BoldOff)
        addline(StrDup(78, "-"c))
        addline("23.  Amount Payable")

        ' Part VI reads its amounts and the single-challan fields from the _dataSet6 row found
        ' just above.
        bname = _dataSet6.Tables(0).Rows(findrec).Item("val1") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     23.1 Amount of tax Payable as per 18                       " & bname)

        bname = _dataSet6.Tables(0).Rows(findrec).Item("val2") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     23.2 Amount of interest                                    " & bname)

        bname = _dataSet6.Tables(0).Rows(findrec).Item("val3") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("     23.3 Amount of penalty                                     " & bname)


        bname1 = _dataSet6.Tables(0).Rows(findrec).Item("total") : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        addline("     Total                                                      " & bname1)

        ' val24, the amount paid, is printed here and again as the amount of a single challan
        ' below.
        bname = _dataSet6.Tables(0).Rows(findrec).Item("val24") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("24.  " & BoldOn & "Amount Paid" & BoldOff & "                                                " & bname)

        bname = _dataSet6.Tables(0).Rows(findrec).Item("val25") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("25.  Amount outstanding                                         " & bname)

        bname = _dataSet6.Tables(0).Rows(findrec).Item("val26") : bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("26.  Amount Paid in excess                                      " & bname)
        addline(StrDup(78, "-"c))
        'Challan information----------------------------------
        addline("Challan No.   Date of     Bank/treasury in which amount paid       Amount(Rs.)")
        addline("              payment                                                         ")
        addline(StrDup(78, "-"c))
        ' With at most one entry in _challanSource, the challan line is built from the Part VI row
        ' itself. ToString gives "" for a DBNull, and a stored "0" is blanked, so an empty challan
        ' prints as spaces.
        If _challanSource.Count <= 1 Then
            bname = _dataSet6.Tables(0).Rows(findrec).Item("challan").ToString : If bname = "0" Then bname = ""
            bname = BoldOn & bname.PadRight(14) & BoldOff
            bname1 = _dataSet6.Tables(0).Rows(findrec).Item("dateofpay").ToString : bname1 = BoldOn & bname1.PadRight(12) & BoldOff
            bname2 = _dataSet6.Tables(0).Rows(findrec).Item("bnkamt").ToString : If bname2 = "0" Then bname2 = ""
            bname2 = BoldOn & bname2.PadRight(40) & BoldOff
            bname3 = _dataSet6.Tables(0).Rows(findrec).Item("val24").ToString
            bname3 = BoldOn & bname3.PadLeft(12) & BoldOff
            addline(bname & bname1 & bname2 & bname3)
            addline(StrDup(78, "-"c))
        End If

        ' The challan total is an Integer, so each addition of Val(amount) is converted back to a
        ' whole number. For example, 1500 + 2500 prints 4000.
        Dim TotalBNKAmount As Integer = 0
        ' With more than one challan, the rows are printed from _challanSource. Each line holds a
        ' 12-wide number, a 10-wide date, a 40-wide bank name led by three spaces, and a 15-wide
        ' right-aligned amount.
        If _challanSource.Count > 1 Then
            _challanSource.MoveFirst()

            ' Rows are read from _challanData through the binding source's Position, which
            ' MoveNext advances once per pass. This relies on Position matching the row order of
            ' _challanData.Tables(0).
            For _rowIndex = 0 To _challanSource.Count - 1
                bname = _challanData.Tables(0).Rows(_challanSource.Position).Item("challanno").ToString : If bname = "0" Then bname = ""
                bname = padright(bname, 12)
                bname1 = _challanData.Tables(0).Rows(_challanSource.Position).Item("date").ToString : bname1 = padright(bname1, 10)
                If bname1 = "0" Then bname1 = ""
                bname2 = _challanData.Tables(0).Rows(_challanSource.Position).Item("total").ToString
                TotalBNKAmount = TotalBNKAmount + Val(bname2)
                bname2 = bname2.PadLeft(15)
                bname3 = "   " & _challanData.Tables(0).Rows(_challanSource.Position).Item("bankname").ToString

                If bname3 = "0" Then bname3 = ""
                bname3 = padright(bname3, 40)
                addline(bname & bname1 & bname3 & bname2)
                _challanSource.MoveNext()
            Next
            addline(StrDup(78, "-"c))

            bname4 = CStr(TotalBNKAmount)
            ' The sum is right-aligned to 15 characters after 27 spaces and printed under the
            ' challan list. It then goes to convamttxt for the amount in words.
            addline(Space(27) & bname4.PadLeft(15))

            bname4 = convamttxt(TotalBNKAmount)

            ' A wording longer than 66 characters is printed in condensed mode. The extra "(in
            ' Words " and " )" text could otherwise push the line past the 78-column width.
            If bname4.Length > 66 Then
                addline("(in Words " & CondenceOn & bname4 & CondenceOff & " )")
            Else
                addline("(in Words " & bname4 & " )")
            End If

        End If

        'P7---
        If PrintfRd1c = True Then
            findrec = _anxSource.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _anxSource.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _anxSource.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If

        addline(" ")
        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE I" & UnderlineOff & BoldOff)

        addline(StrDup(78, "-"c))
        addline(BoldOn & "Adjustment in sale as per                                 Increase    Decrease" & BoldOff)
        addline(StrDup(78, "-"c))

        addline("27.  Sub-section (1) of section 8                       ")
        ' The increase amounts are padded to 10 and the decrease amounts to 12, so they line up
        ' under the "Increase" and "Decrease" headings of this annexure.
        bname = _anxData.Tables(0).Rows(findrec).Item("i2") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d2") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("27.1 Sub-clause (a)(sale cancelled)                     " & bname & bname1)

        bname = _anxData.Tables(0).Rows(findrec).Item("i3") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d3") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("27.2 Sub-clause (b)(alteration in consideration of sale)" & bname & bname1)

        bname = _anxData.Tables(0).Rows(findrec).Item("i4") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d4") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("27.3 Sub-clause (c)(goods returned)                     " & bname & bname1)

        bname = _anxData.Tables(0).Rows(findrec).Item("i5") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d5") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("28.  Sub-rule(7) of rule 17( pertains to transactions   " & bname & bname1)
        addline("     through commission agent ) ")
        addline(StrDup(78, "-"c))

        bname = _anxData.Tables(0).Rows(findrec).Item("i6") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d6") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("Total                                                   " & bname & bname1)
        addline(StrDup(78, "-"c))

        bname = _anxData.Tables(0).Rows(findrec).Item("i7") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d7") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("29.  Net of Sale                                        " & bname & bname1)
        addline(StrDup(78, "-"c))

        bname = _anxData.Tables(0).Rows(findrec).Item("stx") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        addline("     Adjustment in tax on sale                          " & Space(12) & bname)
        addline(StrDup(78, "-"c))

        putpagebreak()

        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE II" & UnderlineOff & BoldOff)

        addline(StrDup(78, "-"c))
        addline(BoldOn & "Adjustment in purchase                                    Increase    Decrease" & BoldOff)
        addline(StrDup(78, "-"c))

        ' Annexure II uses 12-wide columns for both increase and decrease. Its labels are
        ' therefore two characters shorter than those in Annexure I, which keeps the same
        ' 78-column line.
        bname = _anxData.Tables(0).Rows(findrec).Item("i8") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d8") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("30.  On account of credit note/debit note             " & bname & bname1)

        bname = _anxData.Tables(0).Rows(findrec).Item("i9") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d9") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("31.  On account of goods on which  right to use such  " & bname & bname1)
        addline("     " & CondenceOn & "goods is transferred as defined under sub-clause(d) of clause(23) of section 2." & CondenceOff)
        addline(StrDup(78, "-"c))

        bname = _anxData.Tables(0).Rows(findrec).Item("i10") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d10") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("Total                                                 " & bname & bname1)
        addline(StrDup(78, "-"c))

        bname = _anxData.Tables(0).Rows(findrec).Item("i11") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anxData.Tables(0).Rows(findrec).Item("d11") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("32.  Net of purchase                                  " & bname & bname1)
        addline(StrDup(78, "-"c))

        bname = _anxData.Tables(0).Rows(findrec).Item("ptx") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("     Adjustment in tax on purchase                    " & Space(12) & bname)
        addline(StrDup(78, "-"c))

        If PrintfRd1c = True Then
            findrec = _anx3Source.Find("fromdat", monthly(PrintfC1t))
        End If

        If PrintfRd2c = True Then
            findrec = _anx3Source.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            findrec = _anx3Source.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If


        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE III" & UnderlineOff & BoldOff)

        addline(StrDup(78, "-"c))
        addline("Reduction                                                    Sales   Purchases")
        addline(StrDup(78, "-"c))


        bname = _anx3Data.Tables(0).Rows(findrec).Item("s1") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p1") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("33.  Sales / purchases  as  specified  in  sub-       " & bname & bname1)
        addline("     " & CondenceOn & "section(2)of section 5 of the Central Act.(By way of transfer of documents of title)" & CondenceOff)

        bname = _anx3Data.Tables(0).Rows(findrec).Item("s2") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p2") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("34.  In the course of export/import out of country    " & bname & bname1)

        bname = _anx3Data.Tables(0).Rows(findrec).Item("s3") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p3") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("35.  Sales/purchases as specified in sub-section(3) of" & bname & bname1)
        addline("     section 5 of the Central Act.")


        bname = _anx3Data.Tables(0).Rows(findrec).Item("s4") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p4") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("36.  In the course of Interstate trade and commerce   " & bname & bname1)
        addline("     other than branch transfer or consignment.   ")
        addline(StrDup(78, "-"c))

        bname = _anx3Data.Tables(0).Rows(findrec).Item("s5") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _anx3Data.Tables(0).Rows(findrec).Item("p5") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        addline("37.  Total                                            " & bname & bname1)

        addline(StrDup(78, "-"c))
        addline(Space(34) & BoldOn & UnderlineOn & "ANNEXURE IV" & UnderlineOff & BoldOff)
        addline("Description of top 3 commodities dealt in during the tax period.")

        ' The top three commodities are columns 9, 10 and 11 of the general row found by
        ' genfindrec at the start, each underlined to 40 characters.
        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(9)
        bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff & BoldOff
        addline("1. " & bname)

        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(10)
        bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff & BoldOff
        addline("2. " & bname)

        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(11)
        bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff & BoldOff
        addline("3. " & bname)
        addline(" ")
        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(5)
        bname = BoldOn + UnderlineOn & padright(bname, 10) + UnderlineOff & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(genfindrec).Item(6)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 10) + UnderlineOff & BoldOff
        addline("Tax invoice issued in the period     : From No. " & bname & " To No. " & bname1)



        bname = _dataSet7.Tables(0).Rows(genfindrec).Item(7)
        bname = BoldOn + UnderlineOn & padright(bname, 10) + UnderlineOff & BoldOff


        bname1 = _dataSet7.Tables(0).Rows(genfindrec).Item(8)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 10) + UnderlineOff & BoldOff
        addline("Retail invoice issued in the period  : From No. " & bname & " To No. " & bname1)
        ' Only the annual return adds the P6FORM205 section here, before the declaration.
        If PrintfRd3c = True Then
            P6FORM205()
        End If
        ' A page break before the declaration happens only when PrintfC1c is set.
        If PrintfC1c = True Then
            putpagebreak()
        End If

        'p8---------
        addline(" ")
        addline(Space(32) & BoldOn & UnderlineOn & "DECLARATION" & UnderlineOff & BoldOff)
        bname8 = Printft3t
        bname8 = BoldOn + UnderlineOn & padright(bname8, 40) + UnderlineOff & BoldOff
        bname = Printft4t
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff & BoldOff
        ' The annual return gets a one-line declaration that names the designation. The periodic
        ' returns get the four-clause declaration, where clause (d) prints the turnover stored in
        ' column 16 as a number and in words.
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
            bname = _dataSet7.Tables(0).Rows(genfindrec).Item(16)
            bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
            addline("    issued is of Rs/-" & bname & " During this tax period.")
            ' The same column 16 value goes to convamttxt. The words and the figure above always
            ' come from one stored amount.
            addline("    (" & convamttxt(_dataSet7.Tables(0).Rows(genfindrec).Item(16)) & ")")

        End If

        ' This deletes every row of table general1 whose fromdat equals 'XYZ'. It runs after the
        ' last read of _dataSet7 in this method.
        _command7.CommandText = "delete * from general1 where [fromdat] = 'XYZ'"
        _command7.ExecuteNonQuery()

        addline(" ")
        addline(" ")
        addline(" ")


        ' Place, date, name and status come from the Printft fields. The name and status are
        ' re-padded here from Printft3t and Printft4t, just as in the declaration above.
        bname = Printft2t
        bname = BoldOn + UnderlineOn & padright(bname, 15) + UnderlineOff & BoldOff
        addline("Place : " & bname & Space(5) & "Full Signature of authorized signatory")

        bname = Printft1t
        bname = BoldOn + UnderlineOn & padright(bname, 15) + UnderlineOff & BoldOff
        bname8 = Printft3t
        bname8 = BoldOn + UnderlineOn & padright(bname8, 40) + UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(5) & "Name   : " & bname8)

        bname = Printft4t
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff & BoldOff
        addline("        " & Space(15) & Space(5) & "Status : " & bname)

        addline(" ")
        addline(StrDup(78, "-"c))
        ' The "For Office Use" block is printed only for the monthly and quarterly returns.
        If PrintfRd1c Or PrintfRd2c Then
            addline(" ")
            addline(Space(30) & BoldOn & UnderlineOn & "For Office Use" & UnderlineOff & BoldOff)
            addline(" ")
            addline("Return received by         " & Space(30) & "Date : ")
            addline("CTO code No. ____________________")
            addline("Entry No. in office record." & Space(30) & "Date : ")
            addline(StrDup(78, "-"c))
        End If

        ' The percentage-wise appendix is printed only when PrintReadFlag8 is set and
        ' TransactionSource has at least one row. It starts on a new page.
        If PrintReadFlag8 Then
            If TransactionSource.Count > 0 Then
                putpagebreak()
                addline(" ")
                Dim an1 As Integer = -1
                Dim an2 As Integer = -1
                TransactionSource.MoveFirst()
                ' Find returns -1 when no row has that EntType. Types 1 and 2 decide whether the
                ' output tax appendix appears at all, and which of its two groups are printed.
                an1 = TransactionSource.Find("EntType", 1)
                an2 = TransactionSource.Find("EntType", 2)

                '201------
                If (an1 <> -1) Or (an2 <> -1) Then
                    addline(BoldOn & padcentre(" PERCENTAGE WISE DETAILS - OUTPUT TAX", 78) & BoldOff)
                    addline(BoldOn & padcentre("SALES", 78) & BoldOff)
                    addline(StrDup(78, "-"c))
                    addline("Goods with HSN Code        Turnover Rate Add.        Tax Additional      Total")
                    addline("                                         Rate                   Tax           ")
                    addline(StrDup(78, "-"c))

                    If an1 <> -1 Then
                        ' The four shared totals are zeroed before each group. The TOTAL line then
                        ' shows only what the four NewCommDet201 calls for that entry type leave
                        ' in them.
                        TotToverVal = 0 : TotTxVal = 0 : TotAddTx = 0 : TotGrsTover = 0
                        ' The first argument is the entry type being listed. The second runs 1 to
                        ' 4, one call per value, and all four calls finish before the group's
                        ' TOTAL line is built.
                        NewCommDet201(1, 1)
                        NewCommDet201(1, 2)
                        NewCommDet201(1, 3)
                        NewCommDet201(1, 4)

                        bname = CStr(TotToverVal) : bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = CStr(TotTxVal) : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = CStr(TotAddTx) : bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = CStr(TotGrsTover) : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
                        ' The TOTAL line pads its label to 24 and leaves 10 spaces between the
                        ' turnover and tax columns. This lines it up under "Turnover" and "Tax" in
                        ' the appendix heading.
                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline(StrDup(78, "-"c))
                    End If

                    If an2 <> -1 Then
                        TotToverVal = 0 : TotTxVal = 0 : TotAddTx = 0 : TotGrsTover = 0
                        addline(BoldOn & "Purchases of taxable goods from a person other than registered dealer" & BoldOff)
                        NewCommDet201(2, 1)
                        NewCommDet201(2, 2)
                        NewCommDet201(2, 3)
                        NewCommDet201(2, 4)

                        bname = CStr(TotToverVal) : bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = CStr(TotTxVal) : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = CStr(TotAddTx) : bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = CStr(TotGrsTover) : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline(StrDup(78, "-"c))
                    End If
                End If
                '202------------
                an1 = -1 : an2 = -1
                TransactionSource.MoveFirst()
                an1 = TransactionSource.Find("EntType", 3)
                an2 = TransactionSource.Find("EntType", 4)

                If (an1 <> -1) Or (an2 <> -1) Then
                    addline(BoldOn & padcentre(" PERCENTAGE WISE DETAILS - INPUT TAX", 78) & BoldOff)
                    addline(BoldOn & padcentre("PURCHASE", 78) & BoldOff)
                    addline(StrDup(78, "-"c))
                    addline("Goods with HSN Code        Turnover Rate Add.        Tax Additional      Total")
                    addline("                                         Rate                   Tax           ")
                    addline(StrDup(78, "-"c))
                    If an1 <> -1 Then
                        TotToverVal = 0 : TotTxVal = 0 : TotAddTx = 0 : TotGrsTover = 0
                        addline(BoldOn & "Purchases of taxable goods other than capital goods from registered dealers" & BoldOff)
                        NewCommDet201(3, 1)
                        NewCommDet201(3, 2)
                        NewCommDet201(3, 3)
                        NewCommDet201(3, 4)

                        bname = CStr(TotToverVal) : bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = CStr(TotTxVal) : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = CStr(TotAddTx) : bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = CStr(TotGrsTover) : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline(StrDup(78, "-"c))
                    End If

                    If an2 <> -1 Then
                        TotToverVal = 0 : TotTxVal = 0 : TotAddTx = 0 : TotGrsTover = 0
                        addline(BoldOn & "Purchase of capital goods from registered dealers" & BoldOff)


                        NewCommDet201(4, 1)
                        NewCommDet201(4, 2)
                        NewCommDet201(4, 3)
                        NewCommDet201(4, 4)

                        bname = CStr(TotToverVal) : bname = BoldOn & bname.PadLeft(11) & BoldOff
                        bname1 = CStr(TotTxVal) : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                        bname2 = CStr(TotAddTx) : bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                        bname3 = CStr(TotGrsTover) : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
                        addline(BoldOn & "TOTAL".PadRight(24) & BoldOff & bname & Space(5) & Space(5) & bname1 & bname2 & bname3)
                        addline(StrDup(78, "-"c))
                    End If
                End If
            End If
        End If

    End Sub

End Class
