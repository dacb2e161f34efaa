' Builds the printed layout of an employer's registration application (Form I) and its
' acknowledgement slip from one Access database. It opens one Jet OLE DB connection and fills
' three tables through it: the Employer rows with prof = '1', every BankAccts row and the
' Assesses_Master rows. Each form field is then read from the first row of Employer or
' Assesses_Master, padded to a fixed width, wrapped in the bold, underline or double-width codes
' and appended as a text line through addline. The bank table is the only place that walks several
' rows, and putpagebreak splits the output into two pages. Because of On Error Resume Next, a
' failing statement is skipped and the next one runs, so a null or absent column leaves the
' previous text in place rather than stopping the report.
Partial Public Class TaxFormReport

    Public Sub FormI()
        On Error Resume Next

        ' The line and page counters are reset before InitializeReport so each call starts a fresh
        ' report rather than continuing the previous one.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        Dim n, sttus As Integer

        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand

        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _connection.Close()
        ' The database path is built from the data folder, the financial year and the dealer, so
        ' each year and dealer reads its own Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        ' Only the first Employer row with prof = '1' is ever read below; any further matching
        ' rows are loaded but not printed.
        cmd.CommandText = "select * from Employer where prof = '1'"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "Employer")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Employer"

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from BankAccts"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "BankAccts")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "BankAccts"

        ' Unlike the other two sets, _assessCommand's adapter, data set and binding source are not
        ' created in this method, so they have to exist before FormI is called.
        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "Select * from Assesses_Master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Assesses_Master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "Assesses_Master"


        ' The top lines go out first, then MainRepHead adds the "FORM I" heading, so the form body
        ' starts below both.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM I", True)
        addline(BoldOn & padcentre("Employer's Registration From", 78) & BoldOff)
        addline(padcentre("[See rule 3(1)]", 78))
        addline(" ")
        addline("Application  for a  certificate  of  Enrolment / Revision  of  Certificate  of")
        addline("Registration under sub-section (1) of section 5 of the Gujarat  State  Tax  on")
        addline("Profession, Traders, Callings and Employments Act, 1976.")
        addline("-".PadLeft(78, "-"c))
        addline("I hereby apply for a Certificate of Registration under the above mentioned Act")
        addline("as per particulars given below.")
        addline(BoldOn & padcentre("(Please type or use block letter only.)", 78) & BoldOff)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("EntNo")
        ' Padding to 46 before the underline and bold codes are added gives the field a fixed
        ' underlined width whatever the length of the stored number.
        bname = UnderlineOn & BoldOn & bname.PadRight(46) & BoldOff & UnderlineOff

        addline(BoldOn & "(A) Old R.C. No.              : " & BoldOff & bname)

        bname = _dataSet.Tables(0).Rows(0).Item("SubEntNo")
        bname = UnderlineOn & BoldOn & bname.PadRight(20) & BoldOff & UnderlineOff

        bname1 = _dataSet.Tables(0).Rows(0).Item("EnrlNo")
        bname1 = UnderlineOn & BoldOn & bname1.PadRight(11) & BoldOff & UnderlineOff

        ' The tenement number (20 wide) and the ward number (11 wide) share one line, so their
        ' paddings keep the ward label in a fixed column.
        addline("(B) Property Tax Tenament No. : " & bname & "(C) Ward No. : " & bname1)
        addline(BoldOn & "Mention B or C of above Compulsory" & BoldOff)
        addline(" ")
        addline("1. Full Name of the Applicant(#) : ")

        bname = UCase(_dataSet.Tables(0).Rows(0).Item("ApplNm"))
        ' The name is printed double width, so its 50-character pad covers roughly twice as much
        ' paper as a normal field.
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff

        addline("   " & bname)

        addline("2. Name of Establishment(Firm)(#): ")

        bname = UCase(_dataSet.Tables(0).Rows(0).Item("EstNm"))
        bname = DoubleWidthOn & BoldOn & bname.PadRight(46) & BoldOff & DoubleWidthOff

        addline("   " & bname)

        bname = _dataSet.Tables(0).Rows(0).Item("BAdd")

        Dim a As String = ""
        Dim b As String = ""
        Dim c As String = ""
        Dim add1none As Integer

        add1none = 0

        ' The first test is true for any length, so a always gets characters 1 to 40. The business
        ' address is split into three 40-character lines. A 95-character address gives a = 1–40, b
        ' = 41–80 and c = 81–95. Characters past 120 are never printed, and short addresses still
        ' print the empty second and third lines.
        If bname.Length <= 40 Or bname.Length > 40 Then
            a = UCase(Mid(bname, 1, 40))
        End If
        If bname.Length >= 41 Then
            b = UCase(Mid(bname, 41, 40))
        End If
        If bname.Length >= 81 Then
            c = UCase(Mid(bname, 81, 40))
        End If

        bname = BoldOn & UnderlineOn & a.PadRight(43) & UnderlineOff & BoldOff
        addline("3. Address                       : " & bname)
        bname = BoldOn & UnderlineOn & b.PadRight(43) & UnderlineOff & BoldOff
        addline("                                   " & bname)
        bname = BoldOn & UnderlineOn & c.PadRight(43) & UnderlineOff & BoldOff
        addline("                                   " & bname)


        bname = _dataSet.Tables(0).Rows(0).Item("ApplAdd")
        a = ""
        b = ""
        c = ""
        add1none = 0

        ' The residential address uses the same 40/40/40 split as the business address. a, b and c
        ' were cleared above so the earlier address cannot leak into these lines.
        If bname.Length <= 40 Or bname.Length > 40 Then
            a = UCase(Mid(bname, 1, 40))
        End If
        If bname.Length >= 41 Then
            b = UCase(Mid(bname, 41, 40))
        End If
        If bname.Length >= 81 Then
            c = UCase(Mid(bname, 81, 40))
        End If

        bname = BoldOn & UnderlineOn & a.PadRight(43) & UnderlineOff & BoldOff
        addline("4. Residential Address of the    : " & bname)
        bname = BoldOn & UnderlineOn & b.PadRight(43) & UnderlineOff & BoldOff
        addline("   Applicant                       " & bname)
        bname = BoldOn & UnderlineOn & c.PadRight(43) & UnderlineOff & BoldOff
        addline("                                   " & bname)

        addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("OPh")
        bname = BoldOn & UnderlineOn & bname.PadRight(18) & UnderlineOff & BoldOff

        bname1 = _dataSet.Tables(0).Rows(0).Item("RPh")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(19) & UnderlineOff & BoldOff
        ' Office and residence numbers share one line, padded to 18 and 19 so the "(R)" label and
        ' the line width stay fixed.
        addline("5. Telephone No. with STD Code   : (O)" & bname & "(R)" & bname1)

        bname = _dataSet.Tables(0).Rows(0).Item("Fax")
        bname = BoldOn & UnderlineOn & bname.PadRight(40) & UnderlineOff & BoldOff
        addline("                        Fax      : " & bname)

        bname1 = UCase(_dataSet.Tables(0).Rows(0).Item("Email"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(40) & UnderlineOff & BoldOff
        addline("                        Email    : " & bname1)
        addline(" ")

        addline("6. Status of the person signing this form :(Put tick mark in the Applicable Box)")
        Dim status As String

        ' The stored status is upper-cased, so the match ignores case. Exactly one of the eight
        ' boxes gets the tick mark only when the value equals one of these words exactly. Any
        ' other spelling, including extra spaces, leaves every box empty.
        status = UCase(_dataSet.Tables(0).Rows(0).Item("ApplStatus"))


        If status = "PROPRIETOR" Then
            bname = "\/"
        Else
            bname = "  "
        End If

        If status = "PARTNER" Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If
        addline("   Properietor         [" & bname & "]            Partner       [" & bname1 & "]")

        If status = "PRINCIPAL OFFICER" Then
            bname2 = "\/"
        Else
            bname2 = "  "
        End If

        If status = "AGENT" Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If

        addline("   Principal Officer   [" & bname2 & "]            Agent         [" & bname3 & "]")


        ' The same ApplStatus value is read again for the second group of four boxes. Each tick
        ' variable is reassigned before its line is printed.
        status = UCase(_dataSet.Tables(0).Rows(0).Item("ApplStatus"))

        If status = "MANAGER" Then
            bname = "\/"
        Else
            bname = "  "
        End If

        If status = "DIRECTOR" Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If
        addline("   Manager             [" & bname & "]            Director      [" & bname1 & "]")

        If status = "SECRETARY" Then
            bname2 = "\/"
        Else
            bname2 = "  "
        End If

        If status = "OTHER" Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If

        addline("   Secretary           [" & bname2 & "]            Other         [" & bname3 & "]")

        addline(" ")

        addline("7. Class of Employer :(Put tick mark in the Applicable Box)")

        ' The class comes from Assesses_Master, not from Employer, and is converted to Integer. 1
        ' ticks Individual and 2 ticks Firm. Both 3 and 4 tick Company, and 7 ticks Corporation.
        ' Any other number leaves these four boxes empty.
        sttus = UCase(_assessDataSet.Tables(0).Rows(0).Item("status"))

        If sttus = 1 Then
            bname = "\/"
        Else
            bname = "  "
        End If

        If sttus = 2 Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If
        addline("   Individual          [" & bname & "]            Firm          [" & bname1 & "]")

        If sttus = 3 Then
            bname2 = "\/"
        Else
            If sttus = 4 Then
                bname2 = "\/"
            Else
                bname2 = "  "
            End If
        End If
        If sttus = 7 Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If
        addline("   Company             [" & bname2 & "]            Corporation   [" & bname3 & "]")

        ' The second group of class boxes reads BStatus from Employer instead. 8 ticks Society, 5
        ' ticks Club, 9 ticks Association and 10 ticks Other. A value already matched above, such
        ' as 2, can leave this row blank.
        sttus = UCase(_dataSet.Tables(0).Rows(0).Item("BStatus"))

        If sttus = 8 Then
            bname = "\/"
        Else
            bname = "  "
        End If
        If sttus = 5 Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If
        addline("   Society             [" & bname & "]            Club          [" & bname1 & "]")

        If sttus = 9 Then
            bname2 = "\/"
        Else
            bname2 = "  "
        End If
        If sttus = 10 Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If
        addline("   Association         [" & bname2 & "]            Other         [" & bname3 & "]")

        Dim mydt As Date

        addline(" ")

        mydt = _dataSet.Tables(0).Rows(0).Item("CommDt")
        ' Only the date part is formatted, giving a two-digit day, a two-digit month and a
        ' four-digit year separated by slashes. The result is padded to 12 inside the underline.
        bname = Format(mydt.Date, "dd/MM/yyyy")
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        addline("8. Date of Commencement of Business/Profession etc.(#) : " & bname)
        addline("9. Number of employees & salary & wages paid to them.")
        addline("   (As on the Date of application)")
        addline("   (Please give details as per entry 1 of schedule 1 on separate sheet)")

        mydt = _dataSet.Tables(0).Rows(0).Item("RCNoDt")
        bname = Format(mydt, "dd/MM/yyyy")
        bname = BoldOn & UnderlineOn & bname.PadRight(18) & UnderlineOff & BoldOff
        addline("10.Date from which liable to RC No.(#) : " & bname)
        addline("11.Bank Details  : ")
        addline("   +------------------------------+------------------------------------------+")
        addline("   |Name of Bank,Branch & address | A/c. No. & MICR No.                      |")
        addline("   +------------------------------+------------------------------------------+")

        ' With no bank rows, one blank line is written so the table still has a body between its
        ' two border lines.
        If _assessesBindingSource.Count = 0 Then
            addline(" ")
        End If

        For n = 0 To _assessesBindingSource.Count - 1
            bname = UCase(_assessesDataSet.Tables(0).Rows(n).Item("BankName"))
            ' The widths match the table borders: 30 for the bank column, and 21 + 21 = 42 for the
            ' account and MICR halves of the second column.
            bname = padright(bname, 30)

            bname1 = "A/c. No. : " + _assessesDataSet.Tables(0).Rows(n).Item("Acctid")
            bname1 = padright(bname1, 21)

            bname2 = _assessesDataSet.Tables(0).Rows(n).Item("micr")
            ' A blank MICR value gets no label, only padding, so the row keeps its width.
            If bname2.Trim = "" Then
            Else
                bname2 = "MICR No. : " & bname2
            End If
            bname2 = padright(bname2, 21)
            addline("   |" & bname & "|" & bname1 & bname2 & "|")

            bname = _assessesDataSet.Tables(0).Rows(n).Item("Branch")
            ' A second row holding the branch, with the right column filled by 42 spaces, is
            ' written only when a branch is stored. Otherwise each account takes a single line.
            If bname.Trim = "" Then
            Else
                bname = padright(bname, 30)
                addline("   |" & UCase(bname) & "|" & Space(42) & "|")
            End If

        Next

        addline("   +------------------------------+------------------------------------------+")

        ' The registration numbers, the declaration, the office-use block and the acknowledgement
        ' start on a new page.
        putpagebreak()

        addline("12. Please mention from the following whichever is applicable.")

        ' Element 0 is not used; the six labels sit in elements 1 to 6 in the order (a) to (f).
        Dim details(6) As String

        details(1) = "    (a) G.S.T.R.No./ VAT (Tin) No. : "
        details(2) = "    (b) C.S.T.R.No.                : "
        details(3) = "    (c) Professional Tax No.       : "
        details(4) = "    (d) Gumastadhara Regis. No.    : "
        details(5) = "    (e) Companies Act Regis. No.   : "
        details(6) = "    (f) P.A.No. (Income Tax/PAN)   : "

        ' Each number is appended only when its Employer flag column reads anything other than
        ' "0". Otherwise the label prints with an empty value. Some numbers come from
        ' Assesses_Master and others from Employer, so the two tables must describe the same
        ' assessee.
        If _dataSet.Tables(0).Rows(0).Item("UGST").ToString.Trim <> "0" Then
            details(1) &= _assessDataSet.Tables(0).Rows(0).Item("tinno").ToString.Trim
        End If

        If _dataSet.Tables(0).Rows(0).Item("UCST").ToString.Trim <> "0" Then
            details(2) &= _assessDataSet.Tables(0).Rows(0).Item("cstno").ToString.Trim
        End If

        If _dataSet.Tables(0).Rows(0).Item("UGP").ToString.Trim <> "0" Then
            details(3) &= _assessDataSet.Tables(0).Rows(0).Item("regno").ToString.Trim
        End If

        If _dataSet.Tables(0).Rows(0).Item("USE").ToString.Trim <> "0" Then
            ' Item (d) is filled from BStatus and item (e) from RevSght, both read from the
            ' Employer row.
            details(4) &= _dataSet.Tables(0).Rows(0).Item("BStatus").ToString.Trim
        End If

        If _dataSet.Tables(0).Rows(0).Item("UC").ToString.Trim <> "0" Then
            details(5) &= _dataSet.Tables(0).Rows(0).Item("RevSght").ToString.Trim
        End If

        If _dataSet.Tables(0).Rows(0).Item("UIT").ToString.Trim <> "0" Then
            details(6) &= _assessDataSet.Tables(0).Rows(0).Item("panno").ToString.Trim
        End If


        addline(details(1))
        addline(details(2))
        addline(details(3))
        addline(details(4))
        addline(details(5))
        addline(details(6))
        addline(" ")
        addline(" ")
        addline(padcentre(BoldOn & "DECLARATION" & BoldOff, 78))
        addline(" ")
        addline("The above statements are true to the best of my knowledge and  belief.")
        addline(" ")
        addline(" ")
        addline(" ")

        ' Place, date and status come from Printft2t, Printft1t and Printft4t. They are padded to
        ' 15, 15 and 23 so the signature and status labels line up in the same column.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("Place  : " & bname & "                     Signature _______________________")
        addline(" ")


        bname = Printft1t
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(23) & UnderlineOff & BoldOff
        addline("Date   : " & bname & "                     Status    " & bname1)
        addline(" ")
        addline(BoldOn & "(#) Marked fields are Compulsory" & BoldOff)
        addline(" ")
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(padcentre(BoldOn & "For Office Use Only" & BoldOff, 78))
        addline("Registration Certificate No.")
        addline(" ")
        addline("____________________________")
        addline("                                             Signature of the Officer Issuing")
        addline("                                                     the Certificate         ")
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(padcentre(BoldOn & "Acknowledgement" & BoldOff, 78))
        addline(" ")
        addline("Received an application for registration in Form 1 from : ")
        addline(BoldOn & "(Particulars of the name and address to filled in by the applicant)" & BoldOff)
        addline(" ")

        ' The acknowledgement repeats the applicant name and business address so the slip can be
        ' separated from the form and still identify the sender.
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("ApplNm"))
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline("Name of Applicant   : " & bname)

        bname = _dataSet.Tables(0).Rows(0).Item("BAdd")
        a = ""
        b = ""
        c = ""
        add1none = 0

        ' This uses the same 40/40/40 split as section 3, but the underline codes are placed
        ' inside each piece with no padding. Short lines are underlined only as far as their text,
        ' and empty pieces print just the indent.
        If bname.Length <= 40 Or bname.Length > 40 Then
            a = UnderlineOn & UCase(Mid(bname, 1, 40) & UnderlineOff)
        End If
        If bname.Length >= 41 Then
            b = UnderlineOn & UCase(Mid(bname, 41, 40) & UnderlineOff)
        End If
        If bname.Length >= 81 Then
            c = UnderlineOn & UCase(Mid(bname, 81, 40) & UnderlineOff)
        End If
        addline("Full Postal Address : " & a)
        addline("                      " & b)
        addline("                      " & c)


        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        ' The receiving date is left as blanks on the slip, to be filled in by hand.
        addline("Receiving Officer's Signature                               Date  : __/__/____")

    End Sub

End Class
