' Produces a printable Form 3 application for enrolment under the Gujarat profession tax act,
' written as fixed-width text lines of 78 columns. FormIII opens the dealer's Access database for
' the current financial year and loads the Employer row whose prof is '2', plus the BankAccts
' table. It then writes the report through addtoplines, MainRepHead and repeated addline calls.
' Each value is wrapped in printer control markers such as BoldOn/BoldOff and padded so the form's
' columns line up. The fields PSLines, count and countline are reset before output, and the
' database objects are class-level fields that are recreated on each call.
Partial Public Class ReturnPrinter


    ''' <summary>
    ''' Every data value comes from row 0 of the Employer table, so only the first matching record
    ''' is printed even if several rows have prof = '2'.
    ''' </summary>
    Public Sub FormIII()
        ' Any runtime error skips only the failing statement and execution continues. If the query
        ' returns no row, each Rows(0) access fails, bname keeps its previous content, and the
        ' form is still emitted.
        On Error Resume Next
        ' These counters are reset before Initialize and before any line is added, so each call
        ' starts a fresh report.
        PSLines = 0 : count = 1 : countline = 0
        Initialize()


        ' Fresh ADO.NET objects are created on every call, so rows from an earlier run do not
        ' accumulate in the DataSets.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _connection.Close()
        ' The database path is built as
        ' StrDataDir\Data\FinancialYear\DealerID\Assesses_master.mdb, so those three values must
        ' be set before this method runs. The Jet 4.0 provider is used for the .mdb file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"

        _connection.Open()
        cmd = New OleDb.OleDbCommand()
        cmd.Connection = _connection
        ' The adapter's Fill runs this query again and stores the rows in a DataTable named
        ' "Employer", which is also Tables(0) below.
        cmd.CommandText = "select * from Employer where prof = '2'"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Employer")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = ("Employer")

        ' The BankAccts rows are loaded into a separate DataSet and binding source and reuse the
        ' already open connection.
        _assessCommand = New OleDb.OleDbCommand()
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from BankAccts"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "BankAccts")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = ("BankAccts")

        ' The top-of-page lines come first, followed by the centred "FORM 3" heading, so the rule
        ' reference and photo box print under the heading.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 3", True)

        addline(BoldOn & padcentre("[See rule 4(1)]", 78) & BoldOff)
        ' The right-hand box reserves space for a photo. Its border starts at column 61 on every
        ' line, so the text on the left is padded by hand to exactly 60 characters.
        addline("                                                            +----------------+")
        addline("                                                            |                |")
        addline("An application  for a Certificate of  Enrolment / Revision  |                |")
        addline("of  Certificate  of  Enrolment  under  sub - section(2) of  |                |")
        addline("section 5 of the Gujarat State Tax on Profession, Traders,  | Passport size  |")
        addline("Callings and Employments Act, 1976.                         |      Photo     |")
        addline("                                                            |                |")
        addline("   I hereby apply for a Certificate of Enrolment under the  |                |")
        addline("Gujarat State  tax  on  Professions, Traders, Callings and  |                |")
        addline("Employments Act 1976, as per Particulars given below :      |                |")
        addline("                                                            +----------------+")
        ' Each field follows the same pattern: read the column, uppercase it where shown, pad it
        ' to the width of the form slot, then wrap it in bold and underline markers.
        bname = UCase(_dataSet.Tables(0).Rows(0)("BStatus"))
        bname = UnderlineOn & BoldOn & bname.PadRight(25) & BoldOff & UnderlineOff
        addline("A. Old Prof. Tax No      : " & bname)
        bname = UCase(_dataSet.Tables(0).Rows(0)("USEP"))
        bname = UnderlineOn & BoldOn & bname.PadRight(18) & BoldOff & UnderlineOff
        bname1 = UCase(_dataSet.Tables(0).Rows(0)("MF"))
        bname1 = UnderlineOn & BoldOn & bname1.PadRight(18) & BoldOff & UnderlineOff
        addline("B. Prof Tax No. of AMC   : " & bname & " C. New Reg. : " & bname1)
        addline(BoldOn & "Mention B or C of above Compulsory" & BoldOff)
        addline(" ")
        addline("Name of the Applicant(#) : ")
        bname = UCase(_dataSet.Tables(0).Rows(0)("ApplNm"))
        ' Names print in double width, so 50 padded characters take more physical space than the
        ' 78-column layout used for normal text.
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
        addline(bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("UCST")
        bname = BoldOn & UnderlineOn & bname.PadRight(17) & UnderlineOff & BoldOff
        Dim dtc As Date
        ' CommDt is converted to a Date and formatted as dd/MM/yyyy, which always gives 10
        ' characters and fills its 10-wide slot exactly.
        dtc = _dataSet.Tables(0).Rows(0)("CommDt")
        bname1 = Format(dtc, "dd/MM/yyyy")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(10) & UnderlineOff & BoldOff
        addline("AMC Tenament No.         : " & bname & "Commencement Date (#) : " & bname1)
        addline("Establishment Name (#)   : ")
        bname = UCase(_dataSet.Tables(0).Rows(0)("EstNm"))
        bname = DoubleWidthOn & BoldOn & bname.PadRight(50) & BoldOff & DoubleWidthOff
        addline(bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("OPh")
        ' The phone numbers use the padright helper instead of String.PadRight, unlike most other
        ' fields.
        bname = BoldOn & UnderlineOn & padright(bname, 22) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("RPh")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 21) & UnderlineOff & BoldOff

        addline("Phone No.                : (O) " & bname & "(R) " & bname1)

        bname = _dataSet.Tables(0).Rows(0)("BAdd")
        Dim tAdd, Add1, Add2 As String
        Add1 = "" : Add2 = "" : tAdd = ""
        Dim spcount As Integer
        spcount = 0
        ' The address is cut into up to three 40-character lines, and Add1 is always assigned. For
        ' a 95-character address, Add1 holds characters 1–40, Add2 holds 41–80 and tAdd holds
        ' 81–95. Text beyond character 120 is not printed.
        If bname.Length <= 40 Or bname.Length > 40 Then Add1 = UCase(Mid(bname, 1, 40))
        If bname.Length >= 41 Then Add2 = UCase(Mid(bname, 41, 40))
        If bname.Length >= 81 Then tAdd = UCase(Mid(bname, 81, 40))
        bname = BoldOn & UnderlineOn & Add1.PadRight(51) & UnderlineOff & BoldOff
        addline("3. Address-1(#)          : " & bname)
        bname = BoldOn & UnderlineOn & Add2.PadRight(51) & UnderlineOff & BoldOff
        addline("                           " & bname)
        bname = BoldOn & UnderlineOn & tAdd.PadRight(51) & UnderlineOff & BoldOff
        addline("                           " & bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0)("Fax")
        bname = BoldOn & UnderlineOn & padright(bname, 22) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("Email")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 33) & UnderlineOff & BoldOff
        addline("Mobile No. : " & bname & " E-Mail : " & bname1)
        ' The additional-place address is split with the same 40/40/40 rule. The three reset
        ' variables are reused, so values from the business address cannot carry over into this
        ' block.
        bname = _dataSet.Tables(0).Rows(0)("ApplAdd")
        Add1 = "" : Add2 = "" : tAdd = ""
        spcount = 0
        If bname.Length <= 40 Or bname.Length > 40 Then Add1 = UCase(Mid(bname, 1, 40))
        If bname.Length >= 41 Then Add2 = UCase(Mid(bname, 41, 40))
        If bname.Length >= 81 Then tAdd = UCase(Mid(bname, 81, 40))
        bname = BoldOn & UnderlineOn & Add1.PadRight(51) & UnderlineOff & BoldOff
        addline("Address of Additional    : " & bname)
        bname = BoldOn & UnderlineOn & Add2.PadRight(51) & UnderlineOff & BoldOff
        addline("Place (Pl. attach sheet    " & bname)
        bname = BoldOn & UnderlineOn & tAdd.PadRight(51) & UnderlineOff & BoldOff
        addline("if required)               " & bname)
        addline(" ")
        bname = UCase(_dataSet.Tables(0).Rows(0)("UGST"))
        bname = BoldOn & UnderlineOn & bname.PadRight(48) & UnderlineOff & BoldOff
        addline("PROFESSION/TRADE/CALLING(#) : " & bname)

        bname = _dataSet.Tables(0).Rows(0)("EntNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(17) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("SubEntNo")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(17) & UnderlineOff & BoldOff
        addline("Entry No.                : " & bname & " Sub Entry No. : " & bname1)

        ' The amounts are right-aligned with PadLeft so that figures line up under each other.
        bname = _dataSet.Tables(0).Rows(0)("ArrersAmt")
        bname = BoldOn & UnderlineOn & bname.PadLeft(17) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("CurrAmt")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(17) & UnderlineOff & BoldOff
        addline("Arrears Rs.              : " & bname & " Current Rs.   : " & bname1)
        addline(" ")
        Dim intb As Integer
        ' Val turns UGP into a number, and non-numeric text gives 0. The value 0, 1 or 2 chooses
        ' which of the three schedule-entry blocks below receives the USE, UC and UIT values.
        intb = Val(_dataSet.Tables(0).Rows(0)("UGP"))
        Dim UR1, UR2, UR3 As String
        UR1 = _dataSet.Tables(0).Rows(0)("USE")
        UR2 = _dataSet.Tables(0).Rows(0)("UC")
        UR3 = _dataSet.Tables(0).Rows(0)("UIT")
        addline(BoldOn & "(1)If falling under entry 6 of Schedule 1, Details of business like" & BoldOff)
        ' The "number of employees" and turnover slots use PadLeft because they are numeric. The
        ' other slots are left-aligned.
        If intb = 0 Then bname = UR1
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("   (1)Registration No (#)         : " & bname)
        If intb = 0 Then bname = UR2
        bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
        addline("   (2)No. of Employess (#)        : " & bname)
        If intb = 0 Then bname = UR3
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("   (3)Any Other                   : " & bname)
        addline(BoldOn & "(2)If falling under entry 7 of Schedule 1, Details of business like" & BoldOff)
        ' This block receives the three values only when UGP evaluates to 1.
        If intb = 1 Then bname = UR1
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("   (1)Registration No (#)         : " & bname)
        If intb = 1 Then bname = UR2
        bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
        addline("   (2)Turnover of previous year(#): " & bname)
        If intb = 1 Then bname = UR3
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("   (3)Any Other                   : " & bname)
        addline(BoldOn & "(3)If falling under any other entry of Schedule 1, Details of business like" & BoldOff)

        ' This block receives the three values only when UGP evaluates to 2. Here the second value
        ' is printed in a 40-wide left-aligned slot, labelled as the registration authority.
        If intb = 2 Then bname = UR1
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("   (1)Registration No (#)         : " & bname)
        If intb = 2 Then bname = UR2
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("   (2)Registration Authority      : " & bname)
        If intb = 2 Then bname = UR3
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("   (3)Any Other                   : " & bname)
        addline(" ")

        addline("Please  fill  in  this  part  in  case, the  application  is  for  revision of")
        addline("certificate of Enrolment.")
        ' The revision section is always printed. EnrlNo and RevSght are printed as they are
        ' stored, even when the application is a new enrolment.
        bname = _dataSet.Tables(0).Rows(0)("EnrlNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("Registration Number of Certificate of Enrolment : " & bname)
        addline("Ground on which revision is sought              : ")
        bname = _dataSet.Tables(0).Rows(0)("RevSght")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline(bname)


        ' The declaration and acknowledgement start on a new page, away from the particulars.
        putpagebreak("")
        addline(" ")
        addline(padcentre(BoldOn & "DECLARATION" & BoldOff, 78))
        addline(" ")
        addline("The above statements are true to the best of my knowledge and  belief.")
        addline(" ")
        addline(" ")
        ' The place, date and status shown next to the signature come from the Printft2t,
        ' Printft1t and Printft4t fields, not from the database row.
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
        addline(BoldOn & "(#)Marked fieds are Compulsory" & BoldOff)
        ' "-".PadRight(78, "-"c) builds a dashed rule exactly as wide as the 78-column layout. It
        ' separates the acknowledgement slip from the form.
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(padcentre(BoldOn & "Acknowledgement" & BoldOff, 78))
        addline(" ")
        addline(padcentre("(Particulars of the name and address to be filled in by the applicant.)", 78))
        addline("Received an application for registration in Form 3 from ")
        addline(" ")
        bname = UCase(_dataSet.Tables(0).Rows(0)("ApplNm"))
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline("Name of Applicant   : " & bname)
        ' For the acknowledgement, BAdd is split again with the same 40-character rule. Here only
        ' underline markers are added and there is no padding to 51.
        bname = _dataSet.Tables(0).Rows(0)("BAdd")
        Add1 = "" : Add2 = "" : tAdd = ""
        spcount = 0
        ' Each line is wrapped in underline markers, so even an empty Add2 or tAdd still outputs
        ' the marker pair.
        If bname.Length <= 40 Or bname.Length > 40 Then Add1 = UnderlineOn & UCase(Mid(bname, 1, 40)) & UnderlineOff
        If bname.Length >= 41 Then Add2 = UnderlineOn & UCase(Mid(bname, 41, 40)) & UnderlineOff
        If bname.Length >= 81 Then tAdd = UnderlineOn & UCase(Mid(bname, 81, 40)) & UnderlineOff

        addline("Full Postal Address : " & Add1)
        addline("                      " & Add2)
        addline("                      " & tAdd)
        addline(" ")
        addline(" ")
        addline(" ")
        ' The officer's signature and date are left blank so they can be filled in by hand. The
        ' closing dashed rule ends the slip.
        addline("Receiving Officer's Signature                                Date : __/__/____")
        addline("-".PadRight(78, "-"c))

    End Sub

End Class
