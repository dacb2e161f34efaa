' Builds a fixed-width, printable Form 3 application for a Certificate of Enrolment under the
' Gujarat professional tax act. The data comes from the first Employer row whose prof is '2' in
' the dealer's Assesses_master database for the current financial year. FormIII resets the line
' counters, initializes the report, opens the connection and fills the datasets, then emits the
' form line by line through addline. Each field value is padded to a set width and wrapped in
' bold, underline or double-width codes, so the text columns stay aligned on a 78-column page. A
' page break separates the particulars from the declaration and the receiving officer's
' acknowledgement slip.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Public Class TaxFormReport

    Public Sub FormIII()
        ' Any statement that throws is skipped and the next one runs. This covers a missing
        ' database file, an empty Employer result or a null field that cannot convert to String.
        ' The variable that statement was assigning keeps its earlier content.
        On Error Resume Next
        Dim i As Integer
        Dim str1, str2, str3, str4, str5, str6 As String
        Dim date1 As Date
        ' The counters are reset before InitializeReport so that each call starts a fresh report,
        ' rather than appending to line counts left over from a previous form.
        PSLines = 0
        count = 1
        countline = 0
        Call InitializeReport()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _connection.Close()
        ' The database path is built from StrDataDir, the financial year and the dealer ID. Each
        ' dealer and year therefore reads its own Assesses_master.mdb through the Jet 4.0 OLE DB
        ' provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        'Employer
        cmd.CommandText = "select * from Employer where prof = '2'"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "Employer")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Employer"
        'BankAcct
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from BankAccts"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "BankAccts")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "BankAccts"
        ' The page top lines are added before the heading, and the heading before any body lines,
        ' so the form text follows the standard report header.
        Call addtoplines(PSTop, str, PSLines, pstopm)
        Call MainRepHead("FORM 3", True)
        Call addline(BoldOn & padcentre("[See rule 4(1)]", 78) & BoldOff)
        Call addline("                                                            +----------------+")
        Call addline("                                                            |                |")
        Call addline("An application  for a Certificate of  Enrolment / Revision  |                |")
        Call addline("of  Certificate  of  Enrolment  under  sub - section(2) of  |                |")
        Call addline("section 5 of the Gujarat State Tax on Profession, Traders,  | Passport size  |")
        Call addline("Callings and Employments Act, 1976.                         |      Photo     |")
        Call addline("                                                            |                |")
        Call addline("   I hereby apply for a Certificate of Enrolment under the  |                |")
        Call addline("Gujarat State  tax  on  Professions, Traders, Callings and  |                |")
        Call addline("Employments Act 1976, as per Particulars given below :      |                |")
        Call addline("                                                            +----------------+")
        ' BStatus is upper-cased and padded to 25 characters before the underline codes go around
        ' it. The underline therefore extends across the blank part of the field as well.
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("BStatus"))
        bname = UnderlineOn & BoldOn & bname.PadRight(25) & BoldOff & UnderlineOff
        Call addline("A. Old Prof. Tax No      : " & bname)
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("USEP"))
        bname = UnderlineOn & BoldOn & bname.PadRight(18) & BoldOff & UnderlineOff
        bname1 = UCase(_dataSet.Tables(0).Rows(0).Item("MF"))
        bname1 = UnderlineOn & BoldOn & bname1.PadRight(18) & BoldOff & UnderlineOff
        Call addline("B. Prof Tax No. of AMC   : " & bname & " C. New Reg. : " & bname1)
        Call addline(BoldOn & "Mention B or C of above Compulsory" & BoldOff)
        Call addline(" ")
        Call addline("Name of the Applicant(#) : ")
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("ApplNm"))
        ' Double-width printing doubles the space each character takes. The 50-character pad keeps
        ' the name line the same printed length whatever the name.
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
        Call addline(bname)
        Call addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("UCST")
        bname = BoldOn & UnderlineOn & bname.PadRight(17) & UnderlineOff & BoldOff
        date1 = _dataSet.Tables(0).Rows(0).Item("CommDt")
        ' The commencement date is formatted as dd/MM/yyyy, which is exactly 10 characters, so
        ' PadRight(10) only matters if the format step fails.
        bname1 = Format$(date1, "dd/MM/yyyy")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(10) & UnderlineOff & BoldOff
        Call addline("AMC Tenament No.         : " & bname & "Commencement Date (#) : " & bname1)
        Call addline("Establishment Name (#)   : ")
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("EstNm"))
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
        Call addline(bname)
        Call addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("OPh")
        bname = BoldOn & UnderlineOn & padright(bname, 22) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("RPh")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 21) & UnderlineOff & BoldOff
        Call addline("Phone No.                : (O) " & bname & "(R) " & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("BAdd")
        i = 0
        str1 = "" : str2 = "" : str3 = ""
        ' This condition holds for every length, so str1 always receives the first 40 characters.
        ' str2 and str3 take characters 41 to 80 and 81 to 120, and anything past 120 characters
        ' is not printed. For example, a 95-character address gives str1 = chars 1–40, str2 =
        ' chars 41–80 and str3 = chars 81–95.
        If bname.Length <= 40 Or bname.Length > 40 Then
            str1 = UCase(Mid$(bname, 1, 40))
        End If
        If bname.Length >= 41 Then
            str2 = UCase(Mid$(bname, 41, 40))
        End If
        If bname.Length >= 81 Then
            str3 = UCase(Mid$(bname, 81, 40))
        End If
        ' Each address slice is padded to 51 columns, so all three underlined lines have the same
        ' length even when str2 or str3 is empty.
        bname = BoldOn & UnderlineOn & str1.PadRight(51) & UnderlineOff & BoldOff
        Call addline("3. Address-1(#)          : " & bname)
        bname = BoldOn & UnderlineOn & str2.PadRight(51) & UnderlineOff & BoldOff
        Call addline("                           " & bname)
        bname = BoldOn & UnderlineOn & str3.PadRight(51) & UnderlineOff & BoldOff
        Call addline("                           " & bname)
        Call addline(" ")
        ' The Fax column supplies the value printed under the Mobile No. label.
        bname = _dataSet.Tables(0).Rows(0).Item("Fax")
        bname = BoldOn & UnderlineOn & padright(bname, 22) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("Email")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 33) & UnderlineOff & BoldOff
        Call addline("Mobile No. : " & bname & " E-Mail : " & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("ApplAdd")
        str1 = "" : str2 = "" : str3 = ""
        i = 0
        ' The additional-place address is split the same way as the business address: up to three
        ' 40-character upper-case slices, with anything past 120 characters left out.
        If bname.Length <= 40 Or bname.Length > 40 Then
            str1 = UCase(Mid$(bname, 1, 40))
        End If
        If bname.Length >= 41 Then
            str2 = UCase(Mid$(bname, 41, 40))
        End If
        If bname.Length >= 81 Then
            str3 = UCase(Mid$(bname, 81, 40))
        End If
        bname = BoldOn & UnderlineOn & str1.PadRight(51) & UnderlineOff & BoldOff
        Call addline("Address of Additional    : " & bname)
        bname = BoldOn & UnderlineOn & str2.PadRight(51) & UnderlineOff & BoldOff
        Call addline("Place (Pl. attach sheet    " & bname)
        bname = BoldOn & UnderlineOn & str3.PadRight(51) & UnderlineOff & BoldOff
        Call addline("if required)               " & bname)
        Call addline(" ")
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("UGST"))
        bname = BoldOn & UnderlineOn & bname.PadRight(48) & UnderlineOff & BoldOff
        Call addline("PROFESSION/TRADE/CALLING(#) : " & bname)

        bname = _dataSet.Tables(0).Rows(0).Item("EntNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(17) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("SubEntNo")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(17) & UnderlineOff & BoldOff
        Call addline("Entry No.                : " & bname & " Sub Entry No. : " & bname1)

        bname = _dataSet.Tables(0).Rows(0).Item("ArrersAmt")
        ' The amounts are padded on the left, which right-aligns them in 17 columns so the figures
        ' line up under each other.
        bname = BoldOn & UnderlineOn & bname.PadLeft(17) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("CurrAmt")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(17) & UnderlineOff & BoldOff
        Call addline("Arrears Rs.              : " & bname & " Current Rs.   : " & bname1)
        Call addline(" ")
        ' Val turns the UGP text into a number, and non-numeric text gives 0. The result picks
        ' which of the three Schedule 1 sections gets the USE, UC and UIT values: 0 fills the
        ' entry 6 block, 1 the entry 7 block and 2 the other-entry block.
        i = CInt(Val(_dataSet.Tables(0).Rows(0).Item("UGP")))
        str6 = _dataSet.Tables(0).Rows(0).Item("USE")
        str5 = _dataSet.Tables(0).Rows(0).Item("UC")
        str4 = _dataSet.Tables(0).Rows(0).Item("UIT")
        Call addline(BoldOn & "(1)If falling under entry 6 of Schedule 1, Details of business like" & BoldOff)
        ' In the entry 6 block, UC is printed as the number of employees.
        If i = 0 Then
            bname = str6
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Call addline("   (1)Registration No (#)         : " & bname)
        If i = 0 Then
            bname = str5
        End If
        bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
        Call addline("   (2)No. of Employess (#)        : " & bname)
        If i = 0 Then
            bname = str4
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        Call addline("   (3)Any Other                   : " & bname)
        Call addline(BoldOn & "(2)If falling under entry 7 of Schedule 1, Details of business like" & BoldOff)
        ' In the entry 7 block, the same three columns are read as registration number, previous
        ' year's turnover and other details.
        If i = 1 Then
            bname = str6
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Call addline("   (1)Registration No (#)         : " & bname)
        If i = 1 Then
            bname = str5
        End If
        ' Turnover is right-aligned in 15 columns, like the employee count in the entry 6 block.
        bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
        Call addline("   (2)Turnover of previous year(#): " & bname)
        If i = 1 Then
            bname = str4
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        Call addline("   (3)Any Other                   : " & bname)
        Call addline(BoldOn & "(3)If falling under any other entry of Schedule 1, Details of business like" & BoldOff)
        ' In the other-entry block, UC is printed as the registration authority, so it gets 40
        ' left-aligned columns instead of 15 right-aligned ones.
        If i = 2 Then
            bname = str6
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Call addline("   (1)Registration No (#)         : " & bname)
        If i = 2 Then
            bname = str5
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        Call addline("   (2)Registration Authority      : " & bname)
        If i = 2 Then
            bname = str4
        End If
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        Call addline("   (3)Any Other                   : " & bname)
        Call addline(" ")
        Call addline("Please  fill  in  this  part  in  case, the  application  is  for  revision of")
        Call addline("certificate of Enrolment.")
        ' This revision part is printed on every form. EnrlNo and RevSght appear whether or not
        ' the application is a revision.
        bname = _dataSet.Tables(0).Rows(0).Item("EnrlNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        Call addline("Registration Number of Certificate of Enrolment : " & bname)
        Call addline("Ground on which revision is sought              : ")
        bname = _dataSet.Tables(0).Rows(0).Item("RevSght")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        Call addline(bname)

        ' The declaration and acknowledgement start on a new page, after all the particulars.
        Call putpagebreak()
        Call addline(" ")
        ' The bold codes sit inside the text handed to padcentre, so they are part of the length
        ' it centres on.
        Call addline(padcentre(BoldOn & "DECLARATION" & BoldOff, 78))
        Call addline(" ")
        Call addline("The above statements are true to the best of my knowledge and  belief.")
        Call addline(" ")
        Call addline(" ")
        ' Printft2t, Printft1t and Printft4t fill the place, date and status blanks of the
        ' declaration.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        Call addline("Place  : " & bname & "                     Signature _______________________")
        Call addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(23) & UnderlineOff & BoldOff
        Call addline("Date   : " & bname & "                     Status    " & bname1)
        Call addline(" ")
        Call addline(BoldOn & "(#)Marked fieds are Compulsory" & BoldOff)
        ' Padding a single dash to 78 with '-' gives a full 78-character rule, which marks the
        ' tear-off line above the acknowledgement slip.
        Call addline("-".PadRight(78, "-"c))
        Call addline(" ")
        Call addline(padcentre(BoldOn & "Acknowledgement" & BoldOff, 78))
        Call addline(" ")
        Call addline(padcentre("(Particulars of the name and address to be filled in by the applicant.)", 78))
        Call addline("Received an application for registration in Form 3 from ")
        Call addline(" ")
        ' The acknowledgement repeats the applicant's name from the same Employer row, so both
        ' parts of the form always show the same applicant.
        bname = UCase(_dataSet.Tables(0).Rows(0).Item("ApplNm"))
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        Call addline("Name of Applicant   : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("BAdd")
        str1 = "" : str2 = "" : str3 = ""
        i = 0
        If bname.Length <= 40 Or bname.Length > 40 Then
            ' Here the underline codes wrap only the address text itself, with no padding. Each
            ' underline therefore ends where that slice of the address ends, unlike the padded
            ' address lines on the first page.
            str1 = UnderlineOn & UCase(Mid$(bname, 1, 40)) & UnderlineOff
        End If
        If bname.Length >= 41 Then
            str2 = UnderlineOn & UCase(Mid$(bname, 41, 40)) & UnderlineOff
        End If
        If bname.Length >= 81 Then
            str3 = UnderlineOn & UCase(Mid$(bname, 81, 40)) & UnderlineOff
        End If
        Call addline("Full Postal Address : " & str1)
        Call addline("                      " & str2)
        Call addline("                      " & str3)
        Call addline(" ")
        Call addline(" ")
        Call addline(" ")
        ' The receiving officer's signature and the date are left blank to be filled in by hand.
        Call addline("Receiving Officer's Signature                                Date : __/__/____")
        Call addline("-".PadRight(78, "-"c))
    End Sub

End Class
