' Builds fixed-layout printed tax forms as lines of text. Each report method first resets the
' shared counters PSLines, count and countline, then calls InitializeReport and addtoplines, and
' finally emits the form line by line through addline. Titles go through MainRepHead, and the
' other centred text goes through padcentre at 78 columns, the same width as the dashed rules.
' BoldOn, CondenceOn and similar printer control strings are wrapped around text fragments, and
' each is closed on the same line it opens. ReturnForm201 is the only data-driven form: opncon201
' fills _dataSet, the dealer details and the column captions come from it and from GradeGrid, and
' subret201 writes the body between two rules.
Partial Public Class TaxFormReport
    ''' <summary>
    ''' Prints either Form 402 or Form 403, which share one layout and differ only in the three
    ''' heading strings chosen below.
    ''' </summary>
    Public Sub report402()
        ' With On Error Resume Next, a statement that raises an error is skipped and execution
        ' moves to the next line, so a failing step leaves that line out rather than stopping the
        ' rest of the form.
        On Error Resume Next
        ' These counters are shared fields, not locals, so they must be reset before
        ' InitializeReport and addtoplines use them. Without the reset, a form would continue
        ' counting from whatever report ran before it.
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        ' The header lines in PSTop are written ahead of the form body, and PSLines is passed in
        ' after being zeroed just above.
        addtoplines(PSTop, str, PSLines, pstopm)
        Dim txt, txt1, txt2 As String
        ' Only a CompareFlag of exactly 402 gives the Form 402 wording; any other value, not only
        ' 403, falls through to the Form 403 text.
        If CompareFlag = 402 Then
            txt = "FORM 402"
            txt1 = "[See sub-rule (1) of rule 51]"
            txt2 = "(For movement of goods within the State or goods moving outside the State)"
        Else
            txt = "FORM 403"
            txt1 = "[See sub-rule (2) of rule 51]"
            txt2 = "(For goods entering into the State from outside the State)"
        End If
        Me.MainRepHead(txt, True)
        ' Centring to 78 lines the sub-heading up against the 78-character rules drawn further
        ' down the form.
        addline(Me.padcentre(txt1, 78))
        addline(" ")
        addline(Me.padcentre("Declaration under Section 68 of the Gujarat Value Added Tax Act,2003", 78))
        addline(Me.padcentre(txt2, 78))
        addline(" ") : addline(" ")
        addline("To,")
        addline("The officer in charge")
        addline("Check post___________")
        addline(" ")
        addline("(1) Place from which goods are dispatched _______________ District ___________")
        addline(" ")
        addline("(2) Place to which goods are dispatched   _______________ District ___________")
        addline(" ")
        addline("(3) Details of goods invoice No.          _______________ Date     ___________")
        addline(" ")
        addline("(4) Consignor's Details   : ")
        ' PadLeft(74, "-") on a one-character string gives 74 dashes, and with the 4-space indent
        ' the box edge ends at column 78.
        addline(Space(4) & "-".PadLeft(74, "-"))
        ' Each row is built as 4 + 12 + 24 + 2 + 16 + 20 = 78 characters, so the blank space after
        ' each label lines up under the box rule above it.
        addline(Space(4) & "Name      : " & Space(24) & Space(2) & "State         : " & Space(20))
        addline(Space(4) & "Address   : " & Space(24) & Space(2) & "State VAT No. : " & Space(20))
        addline(Space(4) & "            " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "Telephone : " & Space(24) & Space(2) & "CST No.       : " & Space(20))
        addline(Space(4) & "Fax No.   : " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "-".PadLeft(74, "-"))
        addline(" ")
        addline("(5) Nature of Transaction : ")
        ' The [  ] boxes are tick spaces to be filled by hand; nothing in the code marks any of
        ' them.
        addline("  :1: Inter State sale            [  ]    :2: R.R.Endorsment              [  ]")
        addline("  :3: Depot Transfer              [  ]    :4: Consignment to Branch/Agent [  ]")
        addline("  :5: For Job works/Works contract[  ]    :6: Any Other                   [  ]")
        addline(" ")
        addline("(6) Consignee's Details   : ")
        addline(Space(4) & "-".PadLeft(74, "-"))
        addline(Space(4) & "Name      : " & Space(24) & Space(2) & "State VAT No. : " & Space(20))
        ' The blank 16-character label holds the right-hand column at the same offset as "State
        ' VAT No. : " on the line above.
        addline(Space(4) & "Address   : " & Space(24) & Space(2) & "                " & Space(20))
        addline(Space(4) & "            " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "Telephone : " & Space(24) & Space(2) & "CST No.       : " & Space(20))
        addline(Space(4) & "Fax No.   : " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "-".PadLeft(74, "-"))
        addline("    Consigned Value Rs.   : ")
        addline(" ")
        addline("-".PadRight(78, "-"))
        ' The column headings span two lines, with the second line carrying the lower half of each
        ' two-word heading.
        addline("Sr.  Description of Goods            Commodity       Unit   Rate of      Value")
        addline("No.                                  Code        Quantity       Tax           ")
        addline("-".PadRight(78, "-"))
        ' Four numbered rows are printed empty as fixed writing space; no goods data is read here.
        addline("1. ")
        addline("2. ")
        addline("3. ")
        addline("4. ")
        addline("-".PadRight(78, "-"))
        ' The consignor, consignee and goods section fits on the first page, and the transporter,
        ' driver and check-post section starts on a fresh one.
        putpagebreak()
        addline("(7) Transporter's Details :     (a) Name    :_________________________________")
        addline("                                (b) Adreess :_________________________________")
        addline("                                             _________________________________")
        addline("                                (c) Owner/Partner Name :______________________")
        addline(" ")
        addline(" ")
        addline("                                (d) Signature          :______________________")
        addline(" ")
        addline("(8) Vehice No. _____________________  L.R.No.________________  Date __________")
        addline(" ")
        addline("(9) Driver's Details      :     (a) Name    :_________________________________")
        addline("                                (b) Adreess :_________________________________")
        addline("                                             _________________________________")
        addline("                                (c) Driving Licence No    :___________________")
        addline("                                (d) Licence issuing State :___________________")
        addline(" ")
        addline(" ")
        addline("                                (d) Signature             :___________________")
        addline(" ")
        addline("(10) Name of the Address of person in charge of goods : ______________________")
        addline(" ")
        addline(" ")
        ' BoldOn and BoldOff are closed on the same line, so emphasis does not carry into the
        ' following lines.
        addline(BoldOn & "Seal" & BoldOff)
        addline(" ")
        addline("Place __________________                         Signature   _________________")
        addline("Date  __________________                         Designation _________________")
        addline(" ")
        addline(" ")
        ' The block below this heading is for check-post use, with Vehicle, Arrival and Depart as
        ' row labels.
        addline(BoldOn & "For Sales Tax Department/Check post" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline("Entry No.    Date      Time      Reason of abnormal stoppage     Result if any")
        addline("-".PadRight(78, "-"))
        addline("Vehicle ")
        addline("Arrival ")
        addline("Depart ")
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Date __________  Signature _________________   Desingation ___________________")
    End Sub
    ''' <summary>
    ''' Prints Form 404, the transit pass application, using the same reset, initialise and
    ''' top-lines sequence as the other forms.
    ''' </summary>
    Public Sub report404()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)
        Me.MainRepHead("FORM 404", True)
        addline(Me.padcentre("[See sub-rule (1) of rule 52]", 78))
        addline(" ")
        ' The bold codes are added outside padcentre, so only the visible text is counted when
        ' centring, and the control strings do not shift it off centre.
        addline(BoldOn & Me.padcentre("Application for issue of Transit Pass under sub-section (1) of section 69 of", 78) & BoldOff)
        addline(BoldOn & Me.padcentre("the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ")
        addline("To, ")
        addline("The Officer in charge")
        addline("____________Check post or barrier")
        addline(" ") : addline(" ")
        addline("Sir,")
        addline(" ")
        ' The long paragraphs are hand-wrapped at 78 characters, with extra spaces used to justify
        ' the lines.
        addline("1. I ______________________________son of Shri ______________________ resident")
        addline("   of _________________________________________________________ (Full address)")
        addline("   hereby declare that I am the owner or driver of vehicle/truck No.__________")
        addline("   belonging to ______________________________________________________________")
        addline("   (name and address of the owner or transporting agency)")
        addline(" ")
        addline("2. I hereby declare that the consignment mentioned  in  the  Annexure  annexed")
        addline("   hereto being carried by the above-mentioned vehicle is meant for destination")
        addline("   to the other State. It will not be unloaded or delivered any where  in  the")
        addline("   State of Gujarat.")
        addline(" ")
        addline("3. I may be issued a transit pass for the said purpose.")
        addline(" ")
        addline("4. My vehicle/truck will cross the Gujarat State and enter into ______________")
        addline("   State boarder at Check Post/barrier on or before ___________Date __________")
        addline("   by _____________hours (time).")
        addline(" ") : addline(" ")
        addline(" ")
        addline("Place __________________                         Signature   _________________")
        addline("Date  __________________")
        addline("Time  __________________(A.M./P.M.)")
    End Sub
    ''' <summary>
    ''' Prints Form 701, the certificate relating to section 57B, as a fixed text block with no data
    ''' fields filled in.
    ''' </summary>
    Public Sub report701()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)
        Me.MainRepHead("FORM 701", True)
        addline(Me.padcentre("[See sub-rule (1) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & Me.padcentre("Certificate for the purpose of clause (b) of sub-section (5) of section 57B", 78) & BoldOff)
        addline(BoldOn & Me.padcentre("of the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ") : addline(" ")
        addline("Certificate No _______________                                Dated __________")
        addline(" ")
        ' Double spaces inside the sentences pad each line out to the 78-column right edge.
        addline("1. This certificate is hereby granted under clause (b) of section 57B  of  the")
        addline("   Gujarat Value Added Tax, 2003 in respect of specified sale involved in  any")
        addline("   specified works contract to the effect that the person referred to in  sub-")
        addline("   section (3) of section 57B shall not deduct any amount as  tax  under  sub-")
        addline("   section (3) from the specified sale price payable to Ms____________________")
        addline("   (Name of the Registered Dealer)  who  carries  on  the  business  of  works")
        addline("   contract,  and  who  is  a  Registered  Dealer  holding  a  certificate  of")
        addline("   registration No _______________ Dated ___________ having his chief place of")
        addline("   business and additional places of business at the address specified below :")
        addline("   Chief Place of Business      : ")
        addline("   Additional Place of Business : ")
        addline("2. This Certificate is issued for the works contract executed under  agreement")
        addline("   No ______________________________________________ Dated ___________ between")
        addline("   M/s. _______________________________________and holder of this certificate.")
        addline(" ") : addline(" ")
        addline("Seal")
        addline(" ") : addline(" ")
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Status    ___________________")
    End Sub
    ''' <summary>
    ''' Prints Form 702, a deduction statement whose numbered items refer to each other by number,
    ''' such as 8 being 6 minus 7.
    ''' </summary>
    Public Sub report702()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)
        Me.MainRepHead("FORM 702", True)
        addline(Me.padcentre("[See sub-rule (2) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & Me.padcentre("Statement under clause (c) of sub-section (3) of section 57B of", 78) & BoldOff)
        addline(BoldOn & Me.padcentre("the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ")
        addline("1. Name of the Contractor/Sub-contractor    : ")
        addline("2. Address of the Contractor/Sub-contractor : ")
        addline("3. R.C.No. of the contractor/Sub-contractor : ")
        addline("4. Date of works contract                   : ")
        addline("5. Total value of works contract (in Rs.)   : ")
        addline("6. Details of amount payable by the person/Contractor : ")
        addline("   Bill No. : _________________ Dated __________")
        addline("   Amount in Rupees ____________________________")
        addline("7. Less : Price of goods sold in the course of inter-state")
        ' Only the long phrase is wrapped in CondenceOn and CondenceOff, so the answer blank after
        ' it returns to the normal mode and stays aligned with the blanks on items 8 and 10.
        addline("          " & Me.CondenceOn & "trade or commerce for the execution of the works contract." & Me.CondenceOff & "____________________")
        addline("8. Net amount for the purpose of calculation of  specified")
        addline("   sale price (6 - 7)                                     ____________________")
        addline("9. Deduction from the amount shown in item 8")
        addline("   a. Labour charges involved in the  amount  referred  to")
        addline("      in item 8                                           ____________________")
        addline("   b. Price paid or payable of the goods purchased in  the")
        ' This phrase is longer than the one in item 7 and is also wrapped in CondenceOn and
        ' CondenceOff, so the trailing blank ends at the same column as the blanks in items 8 and
        ' 10.
        addline("      " & Me.CondenceOn & "course of inter-state trade or commerce or in the course of import for the use in the execution of works contract" & Me.CondenceOff & "____________________")
        addline("10.Specified sale price on which, tax under sub-section (3)")
        addline("   of section 57B is to be calculated (8 - 9)             ____________________")
        addline(" ") : addline(" ")
        addline(BoldOn & Me.padcentre("DECLARATION", 78) & BoldOff)
        addline(" ")
        addline("I, ______________________of M/s. _________________________ hereby declare that")
        addline("particulars given above are based on the books of accounts maintained  in  the")
        addline("course of my business.")
        addline(" ") : addline(" ")
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Name      ___________________")
    End Sub
    ''' <summary>
    ''' Prints Form 703, a certificate of tax deducted, as a column of labelled blanks aligned at
    ''' the colons.
    ''' </summary>
    Public Sub report703()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)
        Me.MainRepHead("FORM 703", True)
        addline(Me.padcentre("[See sub-rule (3) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & Me.padcentre("Certificate under sub-section (8) in respect of deduction of source under", 78) & BoldOff)
        addline(BoldOn & Me.padcentre("sub-section (3) of section 57B of the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ")
        addline("1. Name of the person deducting the amount : _________________________________")
        addline(" ")
        addline("2. Address                                 : _________________________________")
        addline("                                             _________________________________")
        addline(" ")
        addline("3. Registration Certificate No.            : _________________________________")
        addline(" ")
        addline("4. Name of the contractor/sub-contractor   : _________________________________")
        addline(" ")
        addline("5. Address                                 : _________________________________")
        addline("                                             _________________________________")
        addline(" ")
        addline("6. No. date of agreement of works contract : _______________Dated ____________")
        addline(" ")
        addline("7. Total value of the works contract                 : _______________________")
        addline(" ")
        addline("8. Amount paid to the contractor/subcontractor Rs.   : _______________________")
        addline(" ")
        addline("9. Amount deducted Rs.                               : _______________________")
        addline(" ")
        addline("10.Amount Paid into the treasury : Rs.               : _______________________")
        addline(" ")
        addline("11.Challan No. : __________Date___________ of the treasury is attached hereto.")
        addline(" ")
        addline("I, solemnly declare that above statement are true to the best of my  knowledge")
        addline("and belief.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Name      ___________________")
    End Sub
    ''' <summary>
    ''' Prints Form 704, the annual declaration, with a multi-line table header and four empty
    ''' numbered rows.
    ''' </summary>
    Public Sub report704()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)
        Me.MainRepHead("FORM 704", True)
        addline(Me.padcentre("[See sub-rule (4) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & Me.padcentre("Declaration under section 57A and 57B by any person responsible for paying", 78) & BoldOff)
        addline(BoldOn & Me.padcentre("specified sale price to a contractor for carrying out any works in pursuance", 78) & BoldOff)
        addline(BoldOn & Me.padcentre("of a specified works contract, and deducting tax on specified sales.", 78) & BoldOff)
        addline(" ")
        addline("1. Name    : ______________________________________________")
        addline("2. Address : ______________________________________________(place of business)")
        addline("3. ")
        addline("-".PadRight(78, "-"))
        ' The header cells are stacked over six lines, and each column keeps a fixed character
        ' offset on every line so the words read downward.
        addline("No. of     Value of Name and         Specified  Amount of  Amount of Challan  ")
        addline("details of    works address of the Sales price        tax   tax paid No. and  ")
        addline("Works      Contract contract       paid to the   deducted   into the Date     ")
        addline("Contract                            contractor  at source      Govt.          ")
        addline("                                    during the              Treasury          ")
        addline("                                          Year                                ")
        addline("-".PadRight(78, "-"))
        addline("1.")
        addline("2.")
        addline("3.")
        addline("4.")
        addline("-".PadRight(78, "-"))
        ' The numbering resumes at 4 after the table, because the table itself is item 3.
        addline("4. Registration Certificate : ________________ (if any)")
        addline("   (a) Under the Gujarat Value Added Tax Act, 2003 _______________")
        addline("   (b) Under the Central Sales Tax Act, 2003       _______________")
        addline("5. Period of declaration from _________ to _________")
        addline("6. Details of additional place of business _______________________")
        addline("   with separate sales tax under.")
        addline(" ")
        addline("I _____________________________ of M/s._____________________________________do")
        addline("solemnly declare that,the above statement,(i) is based on the books of account")
        addline("correctly, completely and regularly maintained by me/the said firm ;")
        addline(" ")
        addline("(i)  is true and corrected to the best of my knowledge and belief.")
        addline("(ii) is supported by evidences attached herewith.")
        addline(" ")
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Status    ___________________")
        addline(" ")
    End Sub
    ''' <summary>
    ''' Prints the month or quarter summary from the data loaded by opncon201, with the captions and
    ''' rules sized for the layout chosen below.
    ''' </summary>
    Public Sub ReturnForm201()
        On Error Resume Next
        Dim cnt(2) As String

        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        ' opncon201 runs before any _dataSet access, since every dealer field and the type column
        ' below are read from Tables(0).
        opncon201()
        addtoplines(PSTop, str, PSLines, pstopm)
        ' The control strings are closed in reverse order of opening (underline, then bold, then
        ' double width), so each mode ends after the title.
        addline(Me.DoubleWidthOn & Space(10) & Me.BoldOn & Me.UnderlineOn & "MONTH/QUARTER WISE REPORT" & Me.UnderlineOff & Me.BoldOff & Me.DoubleWidthOff)
        addline(" ")

        ' Only the first row of the first table is read for the dealer details. bname is used
        ' unqualified here, the same member that Me.bname sets on the next line.
        bname = CType(_dataSet.Tables(0).Rows(0).Item("bname"), String)
        ' bname is overwritten with the padded value wrapped in bold and underline codes, so the
        ' addline below prints the formatted version. Padding to 50 makes the underline a fixed
        ' length whatever the name's length.
        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 50) & Me.UnderlineOff & Me.BoldOff
        addline("Dealer Name      : " & bname)

        ' The same bname member is reused for the registration number, padded to 20 this time
        ' before being formatted the same way.
        bname = CType(_dataSet.Tables(0).Rows(0).Item("tinno"), String)
        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 20) & Me.UnderlineOff & Me.BoldOff
        addline("Registration No. : " & bname)
        addline(" ")
        addline(" ")
        Dim colspace, head, sptitle As String

        ' Only the exact string "Quarterly" selects the quarter layout; any other value in the
        ' type column gives the monthly layout.
        If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then
            colspace = Space(28)
            ' The caption fields, including WordsLine2 to WordsLine4, are used here as column
            ' captions. Each quarter caption is 10 characters, so 28 + 4 × 10 + 10 for TOTAL = 78,
            ' which matches the 78-dash rule.
            _column1Caption = "   APR-JUN" : WordsLine2 = "   JUL-SEP" : WordsLine3 = "   OCT-DEC" : WordsLine4 = "   JAN-MAR" : _column5Caption = "" : _column6Caption = ""
            head = "     TOTAL"
            sptitle = "-".PadRight(78, "-")
        Else
            colspace = Space(28)
            ' CondenceOn starts the first caption and CondenceOff ends head, so the whole caption
            ' line is in that mode. Each month caption and TOTAL is 15 characters: 28 + 6 × 15 +
            ' 15 = 133, which matches the 133-dash rule set below.
            _column1Caption = Me.CondenceOn & "          APRIL"
            WordsLine2 = "            MAY"
            WordsLine3 = "           JUNE"
            WordsLine4 = "           JULY"
            _column5Caption = "         AUGUST"
            _column6Caption = "      SEPTEMBER"
            head = "          TOTAL" & Me.CondenceOff
            sptitle = "-".PadRight(133, "-")
        End If
        ' If none of the twelve cells in row 0 is True, every caption is kept. Otherwise, each of
        ' cells 0 to 5 that is not True blanks its caption. For example, with only cell 1 ticked,
        ' just MAY (or JUL-SEP) and TOTAL remain. Cells 6 to 11 only affect whether any cell is
        ' ticked at all.
        If GradeGrid(0, 0).Value <> True And GradeGrid(0, 1).Value <> True And GradeGrid(0, 2).Value <> True And GradeGrid(0, 3).Value <> True And GradeGrid(0, 4).Value <> True And GradeGrid(0, 5).Value <> True And GradeGrid(0, 6).Value <> True And GradeGrid(0, 7).Value <> True And GradeGrid(0, 8).Value <> True And GradeGrid(0, 9).Value <> True And GradeGrid(0, 10).Value <> True And GradeGrid(0, 11).Value <> True Then
        Else
            If GradeGrid(0, 0).Value <> True Then
                _column1Caption = ""
            End If
            If GradeGrid(0, 1).Value <> True Then
                WordsLine2 = ""
            End If
            If GradeGrid(0, 2).Value <> True Then
                WordsLine3 = ""
            End If
            If GradeGrid(0, 3).Value <> True Then
                WordsLine4 = ""
            End If
            ' In the quarterly layout, _column5Caption and _column6Caption are already empty, so
            ' cells 4 and 5 have no visible effect there.
            If GradeGrid(0, 4).Value <> True Then
                _column5Caption = ""
            End If
            If GradeGrid(0, 5).Value <> True Then
                _column6Caption = ""
            End If
        End If
        ' Blanked captions add no characters, so the remaining headings close up to the left after
        ' the 28-space indent instead of keeping their slots.
        Me.addline(colspace & _column1Caption & WordsLine2 & WordsLine3 & WordsLine4 & _column5Caption & _column6Caption & head)
        addline(sptitle)
        ' subret201 writes the body rows, and they sit between two copies of the same sptitle
        ' rule, 78 or 133 characters wide according to the chosen layout.
        subret201()
        addline(sptitle)

    End Sub

End Class
