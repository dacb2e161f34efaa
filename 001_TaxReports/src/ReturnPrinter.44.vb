' Prints the employer registration application (Form I) as fixed-width text lines carrying printer
' control codes for bold, underline and double width. FormI opens the dealer's Access database for
' the financial year and reads three tables. It takes the first qualifying Employer row, every
' BankAccts row and the first Assesses_Master row, then sends each formatted line through addline.
' The page header goes out before any body line, and putpagebreak splits the form over two pages.
' The form ends with the declaration, an office-use block and an acknowledgement that repeats the
' applicant's name and business address.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter


    Sub FormI()

        ' With this in place, any statement that fails is passed over and printing carries on with
        ' the next line. Examples are reading a column from a table with no rows, or converting a
        ' non-numeric code. A field may then print whatever bname held before.
        On Error Resume Next

        Dim Initial As Integer
        Dim Status As String

        Dim dt As Date

        PSLines = 0        'number of lines printed on this page
        count = 1          'number of pages printed so far
        countline = 0      'number of the line relative to the top of printable region
        Initialize()       'get printer codes

        ' The Employer and BankAccts objects are created fresh on each call, so rows from an
        ' earlier printing cannot carry over into this one.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _connection.Close()
        ' The path is built from the data folder, the financial year and the dealer, so each
        ' dealer and year reads its own Assesses_master.mdb. The one open connection serves all
        ' three queries below.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand()
        cmd.Connection = _connection
        ' Every Employer field below reads Rows(0) only. Any further rows with prof = '1' are
        ' loaded but never printed.
        cmd.CommandText = "select * from Employer where prof = '1'"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Employer")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Employer"


        _assessCommand = New OleDbCommand()
        _assessCommand.Connection = _connection
        ' All bank accounts are loaded. The binding source over this table supplies the row count
        ' that the bank-details loop runs on.
        _assessCommand.CommandText = "select * from BankAccts"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "BankAccts")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "BankAccts"

        _assessesCommand = New OleDbCommand()
        _assessesCommand.Connection = _connection
        ' Assesses_Master supplies the class-of-employer code and the tin, cst, reg and pan
        ' numbers, all taken from its first row.
        _assessesCommand.CommandText = "Select * from Assesses_Master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Assesses_Master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "Assesses_Master"

        ' The page top lines and the report heading are written before the form body so they sit
        ' above the first field.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM I", True)

        ' padcentre centres within 78 characters. That is the same width as every ruled line and
        ' box on this form: 3 spaces, 2 borders of 1, 30 and 42 columns, and a closing border.
        addline(BoldOn & padcentre("Employer's Registration From", 78) & BoldOff)
        addline(padcentre("[See rule 3(1)]", 78))
        addline(" ")
        addline("Application  for a  certificate  of  Enrolment / Revision  of  Certificate  of")
        addline("Registration under sub-section (1) of section 5 of the Gujarat  State  Tax  on")
        addline("Profession, Traders, Callings and Employments Act, 1976.")
        addline("-".PadLeft(78, "-"))
        addline("I hereby apply for a Certificate of Registration under the above mentioned Act")
        addline("as per particulars given below.")
        addline(BoldOn & padcentre("(Please type or use block letter only.)", 78) & BoldOff)

        'Line - 13
        '=========
        addline(" ")
        ' Each value is padded to a fixed width before the control codes are wrapped around it.
        ' This makes the underline run the full width of the field and keeps any text after it in
        ' a fixed column.
        bname = _dataSet.Tables(0).Rows(0)("EntNo")
        bname = UnderlineOn & BoldOn & bname.PadRight(46) & BoldOff & UnderlineOff

        addline(BoldOn & "(A) Old R.C. No.              : " & BoldOff & bname)

        bname = _dataSet.Tables(0).Rows(0)("SubEntNo")
        bname = UnderlineOn & BoldOn & bname.PadRight(20) & BoldOff & UnderlineOff
        bname1 = _dataSet.Tables(0).Rows(0)("EnrlNo")
        bname1 = UnderlineOn & BoldOn & bname1.PadRight(11) & BoldOff & UnderlineOff

        addline("(B) Property Tax Tenament No. : " & bname & "(C) Ward No. : " & bname1)
        addline(BoldOn & "Mention B or C of above Compulsory" & BoldOff)

        'Line - 17
        '=========
        addline(" ")
        addline("1. Full Name of the Applicant(#) : ")
        bname = UCase(_dataSet.Tables(0).Rows(0)("ApplNm"))
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
        addline("   " & bname)

        'Line - 20
        '=========
        addline("2. Name of Establishment(Firm)(#): ")
        bname = UCase(_dataSet.Tables(0).Rows(0)("EstNm"))
        bname = DoubleWidthOn & BoldOn & bname.PadRight(46) & BoldOff & DoubleWidthOff
        addline("   " & bname)


        'Line - 24-26
        '============
        bname = _dataSet.Tables(0).Rows(0)("BAdd")

        Dim add1, add2, add3 As String
        Dim ln, cnt As Integer

        add1 = ""
        add2 = ""
        add3 = ""
        ln = 0

        ' The condition holds for every length, so add1 always takes characters 1 to 40 (Mid is
        ' 1-based). Example: a 95-character address gives add1 = characters 1-40, add2 = 41-80 and
        ' add3 = 81-95. Anything past character 120 is not printed.
        If bname.Length <= 40 Or bname.Length > 40 Then
            add1 = UCase(Mid(bname, 1, 40))
        End If

        If bname.Length >= 41 Then
            add2 = UCase(Mid(bname, 41, 40))
        End If
        If bname.Length >= 81 Then
            add3 = UCase(Mid(bname, 81, 40))
        End If

        ' Each address line is padded to 43, so the underlined block keeps the same width whether
        ' a slice is full, short or empty.
        bname = BoldOn & UnderlineOn & add1.PadRight(43) & UnderlineOff & BoldOff
        addline("3. Address                       : " & bname)
        bname = BoldOn & UnderlineOn & add2.PadRight(43) & UnderlineOff & BoldOff
        addline("                                   " & bname)
        bname = BoldOn & UnderlineOn & add3.PadRight(43) & UnderlineOff & BoldOff
        addline("                                   " & bname)

        'Lines - 28-30
        '=============

        bname = _dataSet.Tables(0).Rows(0)("ApplAdd")

        add1 = ""
        add2 = ""
        add3 = ""
        ln = 0

        ' The residential address uses the same 40-character, three-line split as the business
        ' address above.
        If bname.Length <= 40 Or bname.Length > 40 Then
            add1 = UCase(Mid(bname, 1, 40))
        End If

        If bname.Length >= 41 Then
            add2 = UCase(Mid(bname, 41, 40))
        End If

        If bname.Length >= 81 Then
            add3 = UCase(Mid(bname, 81, 40))
        End If

        addline("4. Residential Address of the    : " & BoldOn & UnderlineOn & add1.PadRight(43) & UnderlineOff & BoldOff)
        addline("   Applicant                       " & BoldOn & UnderlineOn & add2.PadRight(43) & UnderlineOff & BoldOff)
        addline("                                   " & BoldOn & UnderlineOn & add3.PadRight(43) & UnderlineOff & BoldOff)

        'Line - 31
        '=========
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("OPh")
        bname = BoldOn & UnderlineOn & bname.PadRight(18) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("RPh")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(19) & UnderlineOff & BoldOff

        addline("5. Telephone No. with STD Code   : " & "(O)" & bname & "(R)" & bname1)

        'Line - 32
        '=========
        bname = _dataSet.Tables(0).Rows(0)("Fax")
        bname = BoldOn & UnderlineOn & bname.PadRight(40) & UnderlineOff & BoldOff
        addline("                        Fax      : " & bname)

        'Line - 33
        '=========
        bname1 = UCase(_dataSet.Tables(0).Rows(0)("Email"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(40) & UnderlineOff & BoldOff
        addline("                        Email    : " & bname1)

        'Line - 34
        '=========
        addline(" ")
        addline("6. Status of the person signing this form :(Put tick mark in the Applicable Box)")

        'Line - 35
        '=========
        Status = UCase(_dataSet.Tables(0).Rows(0)("ApplStatus"))
        ' A tick is the two characters "\/" and an unticked box gets two spaces, so every box
        ' stays two characters wide and the brackets line up. ApplStatus is upper-cased first, so
        ' stored text in any case still matches.
        If Status = "PROPRIETOR" Then
            bname = "\/"
        Else
            bname = "  "
        End If

        If Status = "PARTNER" Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If

        addline("   Properietor         [" & bname & "]            Partner       [" & bname1 & "]")

        'Line - 36
        '=========
        If Status = "PRINCIPAL OFFICER" Then
            bname2 = "\/"
        Else
            bname2 = "  "
        End If

        If Status = "AGENT" Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If

        addline("   Principal Officer   [" & bname2 & "]            Agent         [" & bname3 & "]")

        'Line - 37
        '=========
        Status = UCase(_dataSet.Tables(0).Rows(0)("ApplStatus"))
        If Status = "MANAGER" Then
            bname = "\/"
        Else
            bname = "  "
        End If

        If Status = "DIRECTOR" Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If

        addline("   Manager             [" & bname & "]            Director      [" & bname1 & "]")

        'Line - 38
        '=========
        If Status = "SECRETARY" Then
            bname2 = "\/"
        Else
            bname2 = "  "
        End If

        If Status = "OTHER" Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If

        addline("   Secretary           [" & bname2 & "]            Other         [" & bname3 & "]")


        'Line - 39
        '=========
        addline(" ")
        addline("7. Class of Employer :(Put tick mark in the Applicable Box)")

        ' The class code comes from the status column of Assesses_Master. 1 ticks Individual, 2
        ' Firm, 3 or 4 Company and 7 Corporation, and any other code leaves all four boxes blank.
        ' If the value cannot be converted to a number, the error is passed over and Initial keeps
        ' its previous value.
        Initial = CInt(UCase(_assessesDataSet.Tables(0).Rows(0)("status")))
        If Initial = 1 Then
            bname = "\/"
        Else
            bname = "  "
        End If
        If Initial = 2 Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If

        addline("   Individual          [" & bname & "]            Firm          [" & bname1 & "]")

        If Initial = 3 Then
            bname2 = "\/"
        Else
            If Initial = 4 Then
                bname2 = "\/"
            Else
                bname2 = "  "
            End If
        End If

        If Initial = 7 Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If

        addline("   Company             [" & bname2 & "]            Corporation   [" & bname3 & "]")

        'Line - 40
        '=========
        Initial = CInt(UCase(_dataSet.Tables(0).Rows(0)("BStatus")))
        If Initial = 8 Then
            bname = "\/"
        Else
            bname = "  "
        End If
        If Initial = 5 Then
            bname1 = "\/"
        Else
            bname1 = "  "
        End If
        addline("   Society             [" & bname & "]            Club          [" & bname1 & "]")
        If Initial = 9 Then
            bname2 = "\/"
        Else
            bname2 = "  "
        End If
        If Initial = 10 Then
            bname3 = "\/"
        Else
            bname3 = "  "
        End If
        addline("   Association         [" & bname2 & "]            Other         [" & bname3 & "]")

        'Line - 41
        '=========
        addline(" ")

        ' Both dates print as day/month/year with two-digit day and month. CommDt is converted
        ' with CDate, while RCNoDt is converted implicitly when assigned to the Date variable.
        dt = CDate(_dataSet.Tables(0).Rows(0)("CommDt"))
        bname = Format(dt.Date, "dd/MM/yyyy")
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff

        addline("8. Date of Commencement of Business/Profession etc.(#) : " & bname)

        'Line - 42-44
        '============
        addline("9. Number of employees & salary & wages paid to them.")
        addline("   (As on the Date of application)")
        addline("   (Please give details as per entry 1 of schedule 1 on separate sheet)")

        'Line - 45
        '=========
        dt = _dataSet.Tables(0).Rows(0)("RCNoDt")
        bname = Format(dt, "dd/MM/yyyy")
        bname = BoldOn & UnderlineOn & bname.PadRight(18) & UnderlineOff & BoldOff
        addline("10.Date from which liable to RC No.(#) : " & bname)

        'Line - 46
        '=========
        addline("11.Bank Details  : ")

        'Line - 47
        '=========
        addline("   +------------------------------+------------------------------------------+")

        'Line - 48
        '=========
        addline("   |Name of Bank,Branch & address | A/c. No. & MICR No.                      |")

        'Line - 49
        '=========
        addline("   +------------------------------+------------------------------------------+")

        'Line - 50
        '=========
        If _assessBinding.Count = 0 Then
            addline(" ")
        End If
        ' The widths match the borders: the bank name is padded to 30, and the account and MICR
        ' parts to 21 each, which fills the 42-character right column. Example: account 1234
        ' becomes "A/c. No. : 1234" (15 characters) plus 6 spaces.
        For cnt = 0 To _assessBinding.Count - 1
            bname = UCase(_assessDataSet.Tables(0).Rows(cnt)("BankName"))

            bname = padright(bname, 30)
            bname1 = "A/c. No. : " + _assessDataSet.Tables(0).Rows(cnt)("Acctid")
            bname1 = padright(bname1, 21)
            bname2 = _assessDataSet.Tables(0).Rows(cnt)("micr")

            ' A blank MICR gets no label, so the right half of that column prints as 21 spaces.
            If bname2.Trim <> "" Then
                bname2 = "MICR No. : " & bname2
            End If
            bname2 = padright(bname2, 21)

            addline("   |" & bname & "|" & bname1 & bname2 & "|")

            'Line - 51
            '=========
            bname = _assessDataSet.Tables(0).Rows(cnt)("Branch")
            ' The branch line is added only when the branch is non-blank, so a bank without a
            ' branch takes a single row in the table.
            If bname.Trim <> "" Then
                bname = padright(bname, 30)
                addline("   |" & UCase(bname) & "|" & Space(42) & "|")
            End If
        Next cnt

        'Line - 52
        '=========
        addline("   +------------------------------+------------------------------------------+")

        ' Item 12 and everything after it go on the second page.
        putpagebreak("")

        'Line - 1
        '========
        addline("12. Please mention from the following whichever is applicable.")

        ' Index 0 is never used; entries 1 to 6 hold items (a) to (f).
        Dim rec(0 To 6) As String
        rec(1) = "    (a) G.S.T.R.No./ VAT (Tin) No. : "
        rec(2) = "    (b) C.S.T.R.No.                : "
        rec(3) = "    (c) Professional Tax No.       : "
        rec(4) = "    (d) Gumastadhara Regis. No.    : "
        rec(5) = "    (e) Companies Act Regis. No.   : "
        rec(6) = "    (f) P.A.No. (Income Tax/PAN)   : "

        ' Each flag in the Employer row decides whether a number is appended to its label. A flag
        ' of "0" leaves the label alone, so all six labels print either way. Tin, cst, reg and pan
        ' come from Assesses_Master, while (d) and (e) take BStatus and RevSght from the Employer
        ' row.
        If _dataSet.Tables(0).Rows(0)("UGST").ToString.Trim <> "0" Then
            rec(1) = rec(1) & _assessesDataSet.Tables(0).Rows(0)("tinno").ToString.Trim
        End If
        If _dataSet.Tables(0).Rows(0)("UCST").ToString.Trim <> "0" Then
            rec(2) = rec(2) & _assessesDataSet.Tables(0).Rows(0)("cstno").ToString.Trim
        End If
        If _dataSet.Tables(0).Rows(0)("UGP").ToString.Trim <> "0" Then
            rec(3) = rec(3) & _assessesDataSet.Tables(0).Rows(0)("regno").ToString.Trim
        End If
        If _dataSet.Tables(0).Rows(0)("USE").ToString.Trim <> "0" Then
            rec(4) = rec(4) & _dataSet.Tables(0).Rows(0)("BStatus").ToString.Trim
        End If
        If _dataSet.Tables(0).Rows(0)("UC").ToString.Trim <> "0" Then
            rec(5) = rec(5) & _dataSet.Tables(0).Rows(0)("RevSght").ToString.Trim
        End If
        If _dataSet.Tables(0).Rows(0)("UIT").ToString.Trim <> "0" Then
            rec(6) = rec(6) & _assessesDataSet.Tables(0).Rows(0)("panno").ToString.Trim
        End If

        addline(rec(1))
        addline(rec(2))
        addline(rec(3))
        addline(rec(4))
        addline(rec(5))
        addline(rec(6))

        addline(" ")
        addline(" ")
        addline(padcentre(BoldOn & "DECLARATION" & BoldOff, 78))
        addline(" ")
        addline("The above statements are true to the best of my knowledge and  belief.")
        addline(" ")
        addline(" ")
        addline(" ")


        'Line - 008
        '==========
        bname = Printft2t
        ' Place, Date and Status beside the signature come from Printft2t, Printft1t and
        ' Printft4t, padded to 15, 15 and 23.
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("Place  : " & bname & "                     Signature _______________________")

        'Line - 009
        '==========
        addline(" ")

        'Line - 009
        '==========
        bname = Printft1t
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(23) & UnderlineOff & BoldOff

        addline("Date   : " & bname & "                     Status    " & bname1)

        'Line - 009
        '==========
        addline(" ")

        addline(BoldOn & "(#) Marked fields are Compulsory" & BoldOff)
        addline(" ")

        'Line - 010
        '==========
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(padcentre(BoldOn & "For Office Use Only" & BoldOff, 78))
        addline("Registration Certificate No.")
        addline(" ")

        'Line - 010
        '==========
        addline("____________________________")
        addline("                                             Signature of the Officer Issuing")
        addline("                                                     the Certificate         ")
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(padcentre(BoldOn & "Acknowledgement" & BoldOff, 78))
        addline(" ")

        addline("Received an application for registration in Form 1 from : ")
        addline(BoldOn & "(Particulars of the name and address to filled in by the applicant)" & BoldOff)
        addline(" ")

        bname = UCase(_dataSet.Tables(0).Rows(0)("ApplNm"))
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff

        addline("Name of Applicant   : " & bname)


        ' The acknowledgement repeats the business address with the same 40-character split but
        ' without padding, since nothing follows it on the line. Underline codes wrap only the
        ' slices the address actually reaches; shorter addresses leave add2 and add3 empty.
        bname = _dataSet.Tables(0).Rows(0)("BAdd")

        add1 = ""
        add2 = ""
        add3 = ""
        ln = 0

        If bname.Length <= 40 Or bname.Length > 40 Then
            add1 = UnderlineOn & UCase(Mid(bname, 1, 40) & UnderlineOff)
        End If

        If bname.Length >= 41 Then
            add2 = UnderlineOn & UCase(Mid(bname, 41, 40) & UnderlineOff)
        End If
        If bname.Length >= 81 Then
            add3 = UnderlineOn & UCase(Mid(bname, 81, 40) & UnderlineOff)
        End If

        addline("Full Postal Address : " & add1)
        addline("                      " & add2)
        addline("                      " & add3)

        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        ' The receiving officer's signature and date are left as blanks to be filled in by hand.
        addline("Receiving Officer's Signature                               Date  : __/__/____")

    End Sub

End Class
