' Builds the printable text of three statutory forms by appending formatted lines through addline,
' after resetting the class-level counters PSLines, count and countline and calling Initialize and
' addtoplines. Report706 and Report707 read the applicant row for an AssId from TDNAPPL in a
' per-financial-year Access database. Report706 also lists bank rows from TDNBNKDET, linked
' through the applicant's TabId. The APPLTYPE value 0, 1 or 2 decides which form section is filled
' (706) or which box is ticked (707). PrintReturn201 takes dealer details from _dataSet filled by
' opncon201, builds column headings filtered by ContractGrid, and leaves the body rows to
' subret201.
Partial Public Class ReturnPrinter

    Public Sub Report706(ByVal AssId As Integer)
        ' With On Error Resume Next, any failing step, such as a missing database file, is skipped
        ' and printing carries on, so the form still comes out with blank values instead of
        ' stopping.
        On Error Resume Next
        ' Counters are cleared before Initialize and addtoplines so this report starts from a
        ' fresh page and line state rather than continuing an earlier report's count.
        PSLines = 0 : count = 1 : countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(" ")
        addline(" ")
        MainRepHead("FORM 706", True)
        addline(padcentre("[See sub-rule(1) of rule 65A]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Application for allotment of tax deduction account number under", 78) & BoldOff)
        addline(BoldOn & padcentre("sub-section (4A) of section 59B of the Gujarat Value Added Tax Act,2003", 78) & BoldOff)
        addline(" ")
        Dim conn As OleDb.OleDbConnection
        ' The database path is StrDataDir\Data\<FinancialYear>\Assesses.mdb, so each financial
        ' year reads its own file.
        conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb")
        conn.Open()
        cmd = New OleDb.OleDbCommand("Select * from TDNAPPL where AssId = " & AssId, conn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader()
        ' pqry holds the raw fields in fixed slots; all 21 are first set to "" so slots never read
        ' (5 and 17 to 20, or every slot when no row exists) print as blanks.
        Dim pqry(20) As String
        Dim i As Integer
        For i = 0 To 20
            pqry(i) = ""
        Next
        ' Only the first matching row is used. With no row, HasRows is False, every slot stays "",
        ' Val("") gives 0 and section A is chosen with empty values.
        reader.Read()
        If reader.HasRows Then
            ' Val turns the stored type into a number, so text such as "2" drives the Select Case
            ' below as 2.
            pqry(0) = Val(reader("APPLTYPE").ToString) 'APPLTYPE
            pqry(1) = reader("AUTHNAME").ToString 'AUTHNAME
            pqry(2) = reader("PAN").ToString 'PAN
            pqry(3) = reader("MOBILE").ToString 'MOBILE
            pqry(4) = reader("EMAIL").ToString 'EMAIL

            pqry(6) = reader("DESG").ToString 'DESG
            pqry(7) = reader("ADD1").ToString 'ADD1
            pqry(8) = reader("ADD2").ToString 'ADD2
            pqry(9) = reader("ADD3").ToString 'ADD3
            pqry(10) = reader("CITY").ToString 'CITY
            pqry(11) = reader("PIN").ToString 'PIN
            pqry(12) = reader("DEPTNM").ToString 'DEPTNM
            pqry(13) = reader("JURIS").ToString 'JURIS
            ' Name and TIN come from the assesses table over the same open connection, with the id
            ' compared as a quoted string.
            pqry(14) = GetValue(conn, "Select aname from assesses where id = '" & AssId & "'") 'assessee name
            pqry(15) = GetValue(conn, "Select tinno from assesses where id = '" & AssId & "'")

            ' TabId is kept because the bank-details query matches it against MastId.
            pqry(16) = reader("TabId").ToString
        End If
        ' pqry2 holds display text per form section. Case 0 fills slots 0–1 (section A), case 1
        ' fills 2–8 (B), case 2 fills 9–16 (C); any other type fills none, so every section prints
        ' labels with blank values.
        Dim pqry2(20) As String
        For i = 0 To 20
            pqry2(i) = ""
        Next
        Select Case Val(pqry(0))
            Case 0
                pqry2(0) = BoldOn & padright(pqry(15), 15) & BoldOff
                pqry2(1) = BoldOn & padright(pqry(14), 50) & BoldOff
            Case 1
                pqry2(2) = BoldOn & padright(pqry(14), 50) & BoldOff
                pqry2(3) = padright(pqry(7), 50)
                pqry2(4) = padright(pqry(8), 50)
                pqry2(5) = padright(pqry(9), 50)
                ' City and PIN are joined with " - ", e.g. "City" and "123456" become "City -
                ' 123456", padded to 50.
                pqry2(6) = padright(pqry(10) & " - " & pqry(11), 50)
                pqry2(7) = BoldOn & padright(pqry(1), 50) & BoldOff
                pqry2(8) = BoldOn & padright(pqry(6), 30) & BoldOff
            Case 2
                pqry2(9) = BoldOn & padright(pqry(12), 50) & BoldOff
                pqry2(10) = BoldOn & padright(pqry(1), 50) & BoldOff
                pqry2(11) = BoldOn & padright(pqry(6), 30) & BoldOff
                pqry2(12) = padright(pqry(7), 50)
                pqry2(13) = padright(pqry(8), 50)
                pqry2(14) = padright(pqry(9), 50)
                pqry2(15) = padright(pqry(10) & " - " & pqry(11), 50)
                pqry2(16) = BoldOn & padright(pqry(13), 50) & BoldOff
        End Select

        ' The first reader is closed here, before the bank-details query runs on the same
        ' connection.
        cmd.Dispose()
        reader.Close()

        addline("-".PadRight(78, "-"c))
        addline(BoldOn & padright("A. For a person registered under the Gujarat Value Added Tax Act", 78) & BoldOff)
        addline("-".PadRight(78, "-"c))
        addline("1. Registration No.       : " & pqry2(0))
        addline("2. Name                   : " & pqry2(1))
        addline("-".PadRight(78, "-"c))
        addline(BoldOn & padright("B. For a person other than registered under the Gujarat Value Added Tax Act", 78) & BoldOff)
        addline("-".PadRight(78, "-"c))
        addline("1. Name                   : " & pqry2(2))
        addline("2. Address                : " & pqry2(3))
        ' Second and third address lines print only when non-blank, so short addresses take fewer
        ' lines.
        If pqry2(4).Trim <> "" Then addline("                          : " & pqry2(4))
        If pqry2(5).Trim <> "" Then addline("                          : " & pqry2(5))
        ' The raw city and PIN are tested too because a filled pqry2(6) always contains " - ", so
        ' trimming it alone would never detect an empty city and PIN.
        If pqry2(6).Trim <> "" And (pqry(10).Trim <> "" Or pqry(11).Trim <> "") Then addline("                          : " & pqry2(6))
        addline("3. Name of the owner of   : " & pqry2(7))
        addline("   the business/person carrying out the activities of organization Shri/Smt/Kum")
        addline("4. Designation            : " & pqry2(8))
        addline("-".PadRight(78, "-"c))
        addline(BoldOn & "C. For the Department of State Goverment/Central Government or Self Govt. Body" & BoldOff)
        addline("-".PadRight(78, "-"c))
        addline("1. Name of the Department : " & pqry2(9))
        addline("2. Name of the person     : " & pqry2(10))
        addline("   authorised to act on behalf of the Dept. Shri/Smt/Kum")
        addline("3. Designation            : " & pqry2(11))
        addline("4. Address                : " & pqry2(12))
        If pqry2(13).Trim <> "" Then addline("                          : " & pqry2(13))
        If pqry2(14).Trim <> "" Then addline("                          : " & pqry2(14))
        ' Same city/PIN test as section B, for the department's address.
        If pqry2(15).Trim <> "" And (pqry(10).Trim <> "" Or pqry(11).Trim <> "") Then addline("                          : " & pqry2(15))
        addline("5. Jurisdiction           : " & pqry2(16))
        addline("-".PadRight(78, "-"c))
        addline("The following additional information is required to be furnished by the person")
        addline(UnderlineOn & padright("referred to in A,B, or C above.", 78) & UnderlineOff)
        addline("1. Income Tax PAN         : " & BoldOn & padright(pqry(2), 15) & BoldOff)
        addline("2. Mobile No.             : " & padright(pqry(3), 50))
        addline("3. E-Mail Id              : " & padright(pqry(4), 50))
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(UnderlineOn & BoldOn & padright("10. Bank Account Details", 73) & BoldOff & UnderlineOff)
        ' The bank table is printed condensed because its 124-character width does not fit the
        ' 78-column lines used elsewhere.
        addline(UnderlineOn & CondenceOn & "Sr.No.  Bank Name                                 Branch Address & its Code           Bank account number   Type of Account" & CondenceOff & UnderlineOff)

        ' Bank rows belong to the applicant through MastId = TabId; when no applicant row was
        ' read, Val("") makes this MastId = 0.
        cmd = New OleDb.OleDbCommand("Select * from TDNBNKDET where MastId = " & Val(pqry(16)), conn)
        Dim reader1 As OleDb.OleDbDataReader = cmd.ExecuteReader()

        Dim j As Integer = 0
        While reader1.Read()
            j = j + 1
            bname = padright(j.ToString() & ".", 4) & Space(4)
            bname = bname & padright(reader1("BNKNAME").ToString, 41) & Space(1)
            bname = bname & padright(reader1("BNKADD1").ToString, 35) & Space(1)
            bname = bname & padright(reader1("ACNO").ToString, 21) & Space(1)
            bname = bname & padright(reader1("ACTYPE").ToString, 15)
            addline(CondenceOn & bname & CondenceOff)

            If reader1("BNKADD2").ToString.Trim <> "" Then
                ' Extra branch address lines start after 8+42 = 50 spaces, so they line up under
                ' the branch address column.
                bname = Space(8) & Space(42) & padright(reader1("BNKADD2").ToString, 40)
                addline(CondenceOn & bname & CondenceOff)
            End If
            If reader1("BNKADD3").ToString.Trim <> "" Then
                bname = Space(8) & Space(42) & padright(reader1("BNKADD3").ToString, 40)
                addline(CondenceOn & bname & CondenceOff)
            End If
        End While
        ' A blank line stands in for the table body when no bank rows were found.
        If j = 0 Then
            addline(" ")
        End If
        addline(CondenceOn & "-".PadRight(124, "-"c) & CondenceOff)

        cmd.Dispose()
        reader1.Close()

        addline(BoldOn & padcentre("Declaration", 78) & BoldOff)
        ' The applicant name from AUTHNAME is repeated in the declaration and in the Name of
        ' Applicant blank below.
        addline("I  " & UnderlineOn & padright(pqry(1), 50) & UnderlineOff & "  hereby declare that the")
        addline("above particulars given are true and complete.")
        addline(" ")
        addline(" ")
        addline(" ")
        ' Printft2t and Printft1t fill the place and date blanks, both taken from class-level
        ' values.
        addline("Place " & UnderlineOn & padright(Printft2t, 18) & UnderlineOff & "   Name of Applicant " & UnderlineOn & padright(pqry(1), 32) & UnderlineOff)
        addline("Date  " & UnderlineOn & padright(Printft1t, 18) & UnderlineOff & "              Status " & UnderlineOn & padright(pqry(6), 32) & UnderlineOff)
        addline("-".PadRight(78, "-"c))

        cmd.Dispose()
        reader1.Close()

        conn.Close()
    End Sub

    ''' <summary>
    ''' Prints Form 707 for the applicant of AssId, reading only type, name and address from
    ''' TDNAPPL, and shows the TAN passed in by the caller as the number allotted.
    ''' </summary>
    Public Sub Report707(ByVal AssId As Integer, ByVal TAN As String)
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(" ")
        addline(" ")
        MainRepHead("FORM 707", True)
        addline(padcentre("[See sub-rule (3) of Rule 65]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Tax Deduction Account Number (TDN) under sub-section (4A) of section 59B of", 78) & BoldOff)
        addline(BoldOn & padcentre("the Gujarat Value Added Tax Act, 2003", 78) & BoldOff)
        addline(" ")
        Dim conn As OleDb.OleDbConnection
        conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb")
        conn.Open()
        cmd = New OleDb.OleDbCommand("Select * from TDNAPPL where AssId = " & AssId, conn)
        Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Dim pqry(20) As String
        Dim i As Integer
        For i = 0 To 20
            pqry(i) = ""
        Next
        reader.Read()
        ' Only the fields this form prints are read; any slot left unread stays "".
        If reader.HasRows Then
            pqry(0) = Val(reader("APPLTYPE").ToString) 'APPLTYPE
            pqry(1) = reader("AUTHNAME").ToString 'AUTHNAME
            pqry(7) = reader("ADD1").ToString 'ADD1
            pqry(8) = reader("ADD2").ToString 'ADD2
            pqry(9) = reader("ADD3").ToString 'ADD3
            pqry(10) = reader("CITY").ToString 'CITY
            pqry(11) = reader("PIN").ToString 'PIN
        End If

        cmd.Dispose()
        reader.Close()

        ' pqry1 holds three check boxes; only the one whose index equals APPLTYPE is marked
        ' "[\/]", e.g. type 1 ticks the second line, and any other type leaves all three empty.
        Dim pqry1(2) As String
        pqry1(0) = "[  ]"
        pqry1(1) = "[  ]"
        pqry1(2) = "[  ]"
        Select Case Val(pqry(0))
            Case 0
                pqry1(0) = "[\/]"
            Case 1
                pqry1(1) = "[\/]"
            Case 2
                pqry1(2) = "[\/]"
        End Select
        addline("1. Person registered under the Gujarat Value Added Tax Act            " & pqry1(0))
        addline("2. person other than registered under the Gujarat Value Added Tax Act " & pqry1(1))
        addline("3. Department of State Govt./Central Govt./Local Self Govt. Body      " & pqry1(2))
        addline(" ")
        addline("-".PadRight(78, "-"c))
        addline("1. Full Name of person    : " & BoldOn & pqry(1) & BoldOff)
        addline("   responsible for        : ")
        addline("   deduction of tax       : ")
        addline(" ")
        ' Unlike Form 706, all three address lines are printed even when blank, keeping the form's
        ' layout fixed.
        addline("2. Address                : " & pqry(7))
        addline("                          : " & pqry(8))
        addline("                          : " & pqry(9))
        ' The city/PIN line is printed only when either part is present, so a lone " - " never
        ' appears.
        If pqry(10).Trim <> "" Or pqry(11).Trim <> "" Then addline("                          : " & pqry(10) & " - " & pqry(11))
        addline(" ")

        addline("3. Tax Deduction Account  : " & BoldOn & TAN & BoldOff)
        addline("   Number alloted         : ")
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline("Signature and Seal of the : ")
        addline("Prescribed Authority      : ")
        addline("                          : ")
        addline("                          : ")
        addline(" ")
        ' Printft3t and Printft4t supply the prescribed authority's name and designation;
        ' Printft2t and Printft1t give place and date.
        addline("Name                      : " & BoldOn & Printft3t & BoldOff)
        addline(" ")
        addline("Designation               : " & BoldOn & Printft4t & BoldOff)
        addline(" ")
        addline("Place                     : " & Printft2t)
        addline(" ")
        addline("Date                      : " & Printft1t)
        addline(" ")
        addline("-".PadRight(78, "-"c))

        cmd.Dispose()
        reader.Close()

        conn.Close()
    End Sub

    ''' <summary>
    ''' Prints the heading of the month/quarter-wise report; opncon201 must fill _dataSet first,
    ''' because dealer name, TIN and type are read from row 0 of its first table.
    ''' </summary>
    Public Sub PrintReturn201()
        On Error Resume Next

        Dim xstr(2) As String
        PSLines = 0 : count = 1 : countline = 0

        Initialize()
        opncon201()

        addtoplines(PSTop, str, PSLines, pstopm)
        Dim totalHead As String, ruleLine As String, leadSpace As String
        addline(DoubleWidthOn & Space(10) & BoldOn & UnderlineOn & "MONTH/QUARTER WISE REPORT" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Dealer Name      : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        addline("Registration No. : " & bname)
        addline(" ")
        addline(" ")
        ' The "type" column selects the layout. Quarterly gives four 10-wide columns: 28 + 4×10 +
        ' 10 = 78, matching the 78-dash rule. Any other value gives six 15-wide monthly columns in
        ' condensed print: 28 + 6×15 + 15 = 133, matching the 133-dash rule.
        If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then

            leadSpace = "                            "
            MonthColumn1 = "   APR-JUN"
            MonthColumn2 = "   JUL-SEP"
            MonthColumn3 = "   OCT-DEC"
            MonthColumn4 = "   JAN-MAR"
            MonthColumn5 = ""
            MonthColumn6 = ""
            totalHead = "     TOTAL"
            ruleLine = "-".PadRight(78, "-"c)

        Else

            leadSpace = "                            "
            MonthColumn1 = CondenceOn & "          APRIL"
            MonthColumn2 = "            MAY"
            MonthColumn3 = "           JUNE"
            MonthColumn4 = "           JULY"
            MonthColumn5 = "         AUGUST"
            MonthColumn6 = "      SEPTEMBER"
            totalHead = "          TOTAL" & CondenceOff
            ruleLine = "-".PadRight(133, "-"c)

        End If
        ' Column 0 of ContractGrid rows 0–11 acts as a selection. If no row is True, every heading
        ' stays. Otherwise a heading is cleared when its row (0–5 for columns 1–6) is not True;
        ' e.g. only row 1 checked leaves just the second heading and TOTAL. Rows 6–11 only count
        ' toward the any-checked test.
        If ContractGrid.Item(0, 0).Value <> True And ContractGrid.Item(0, 1).Value <> True And ContractGrid.Item(0, 2).Value <> True And ContractGrid.Item(0, 3).Value <> True And ContractGrid.Item(0, 4).Value <> True And ContractGrid.Item(0, 5).Value <> True And ContractGrid.Item(0, 6).Value <> True And ContractGrid.Item(0, 7).Value <> True And ContractGrid.Item(0, 8).Value <> True And ContractGrid.Item(0, 9).Value <> True And ContractGrid.Item(0, 10).Value <> True And ContractGrid.Item(0, 11).Value <> True Then

        Else
            If ContractGrid.Item(0, 0).Value <> True Then
                MonthColumn1 = ""
            End If
            If ContractGrid.Item(0, 1).Value <> True Then
                MonthColumn2 = ""
            End If
            If ContractGrid.Item(0, 2).Value <> True Then
                MonthColumn3 = ""
            End If
            If ContractGrid.Item(0, 3).Value <> True Then
                MonthColumn4 = ""
            End If
            If ContractGrid.Item(0, 4).Value <> True Then
                MonthColumn5 = ""
            End If
            If ContractGrid.Item(0, 5).Value <> True Then
                MonthColumn6 = ""
            End If
        End If
        ' Cleared headings are empty strings, so the remaining ones close up to the left instead
        ' of leaving gaps.
        addline(leadSpace & MonthColumn1 & MonthColumn2 & MonthColumn3 & MonthColumn4 & MonthColumn5 & MonthColumn6 & totalHead)
        addline(ruleLine)
        ' subret201 writes the report body between the two rule lines.
        subret201()
        addline(ruleLine)
    End Sub
End Class
