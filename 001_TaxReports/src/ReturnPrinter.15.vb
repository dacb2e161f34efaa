' Builds the printed text of Gujarat VAT forms 103 and 106, plus the data load and heading for
' form 105, line by line through addline. Blanks are filled from Access databases read over OLE
' DB. Each loader first calls closeconnection, then replaces every shared command, adapter, data
' set and binding source field. It opens the dealer's Assesses_master.mdb and fills
' assesses_master plus one form-specific table. Data must be loaded before printing: report106
' calls opncon106 and then mainheading106, while report103 loads inline and also reads prnrep from
' a fixed reportmain.mdb. Every database value read here comes from row 0 of its table.
Imports System.data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Prints Form 103 in one pass: it resets the shared counters, loads three tables, then emits
    ''' the form's lines, so the order of the addline calls is the page layout. With errors resumed,
    ''' a missing row or null column leaves the variable holding its previous text, and printing
    ''' carries on.
    ''' </summary>
    Public Sub report103()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' pagespagel is set to 63 only here; report106 does not set it.
        pagespagel = 63
        ' closeconnection runs before the fields below are replaced, so it still sees the previous
        ' report's objects.
        closeconnection()

        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        'open database connection
        _connection.Close()
        ' The form-specific answers (dates, new dealer name, occupation, turnovers) come from
        ' prnrep in this fixed database, not from the per-dealer folder used below.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from prnrep"
        cmd.ExecuteNonQuery()
        ' Fill creates the table "prnrep" in _dataSet, and every later read uses only its first
        ' row.
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "prnrep")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "prnrep"


        ApplicationConnection.Close()
        ' The per-dealer path is built from three globals; for example, StrDataDir "D:\App",
        ' FinancialYear 2008 and DealerID "D01" give D:\App\Data\2008\D01\Assesses_master.mdb.
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"

        ' The owner table is loaded through the _assesses fields and bound by
        ' _natureBindingSource; its first row supplies the applicant name on the "I ... on behalf
        ' of" line.
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = ApplicationConnection
        _assessesCommand.CommandText = "select * from owner"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "owner")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "owner"


        ' The counter passed here is PSLines, reset above; mainheading106 passes lines instead.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 103", True)
        addline(padcentre("[See sub - rule (1) of rule 10]", 78))
        addline(" ")
        ostr = "APPLICATION FOR CANCELLATION OF REGISTRATION"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        addline(" ")

        addline("To,")
        addline("THE REGISTERING AUTHORITY,")
        ' JurisDet receives the filled assesses_master data set, so it must stay after that fill.
        JurisDet(_assessDataSet)
        addline("--------------------------")
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(0).Item("oname")
        ' Each filled-in field follows the same pattern: read the value, give padright a width,
        ' then wrap it in bold and underline codes so it prints as an underlined blank.
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("I  " & bname & "  on  behalf  of ")
        bname = _assessDataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline(bname & " (Here  state  the  name  of")
        addline("registered  dealer ) submit  the  application  for  the  cancellation  of  the")
        bname = _assessDataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item("tindate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 15) & UnderlineOff & BoldOff
        addline("Certificate of Registration No. : " & bname & " issued on : " & bname1)
        addline(" ")
        addline("This applicatin for cancellation of the said certificate  of  registration  is")
        addline("submmited on account of")
        ' date1, namedn, date2, occd, py, pto, ptax, cto, ctax and cy are all columns of prnrep's
        ' first row.
        bname = _dataSet.Tables(0).Rows(0).Item("date1")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("(a) (  i)Discontinuance/transfer of the business on " & bname)
        addline("    ( ii)The  business  is transferred to ")
        bname = _dataSet.Tables(0).Rows(0).Item("namedn")
        bname = BoldOn & UnderlineOn & padright(bname, 48) & UnderlineOff & BoldOff
        ' Space(9) matches the width of "    ( ii)", so the dealer name lines up under the text of
        ' item (ii).
        addline(Space(9) & bname & " (name of the dealer)")
        bname = _dataSet.Tables(0).Rows(0).Item("date2")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        ' The same nine-space indent keeps this continuation under item (ii)'s text.
        addline("         who is registered dealer dated " & bname & " a dealer not registered.")
        addline("    (iii)After discontinuance/transferred of business,my present occupation is")
        bname = _dataSet.Tables(0).Rows(0).Item("occd")
        bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff
        addline("         " & bname & CondenceOn & "(Give details of present occupation,if any);" & CondenceOff)
        addline("(b)  The aforesaid registered dealer has ceased to be liable to pay tax  under")
        addline("     the Gujarat Value Added Tax Act, 2003.")
        addline(" ")
        addline("The details of total turnover and  taxable  turnover  of the aforesaid  dealer")
        bname = _dataSet.Tables(0).Rows(0).Item("py")
        bname = BoldOn & UnderlineOn & padright(bname, 8) & UnderlineOff & BoldOff
        addline("during  the year " & bname & " (here write the year in which the aforesaid turnover")
        addline("have  remained below the threshold of turnover specified under section 3), are")
        addline("as under :-")
        ' 78 dashes, the same width padcentre uses for headings, so the rules span the whole form.
        addline("-".PadRight(78, "-"))
        addline("Period                                         Total Turonver Taxable Turnover")
        addline("                                                     (Rs.)               (Rs.)")
        addline("-".PadRight(78, "-"))
        bname = _dataSet.Tables(0).Rows(0).Item("py")
        bname = BoldOn & UnderlineOn & padright(bname, 7) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("pto")
        ' PadLeft right-aligns the amount in 15 characters, so "12500" gets 10 leading spaces; a
        ' longer value is left unpadded and pushes the taxable column to the right.
        bname1 = BoldOn & bname1.PadLeft(15) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("ptax")
        bname2 = BoldOn & bname2.PadLeft(17) & BoldOff
        ' The label is 39 characters, so with the year at 7 and the amounts at 15 and 17 the row
        ' reaches column 78, matching the rule lines.
        addline("(1) During the preceding Year ended on " & bname & bname1 & bname2)
        bname1 = _dataSet.Tables(0).Rows(0).Item("cto")
        bname1 = BoldOn & bname1.PadLeft(15) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("ctax")
        bname2 = BoldOn & bname2.PadLeft(17) & BoldOff
        ' The label is padded to 46 characters so the current-year amounts fall under row (1)'s
        ' amount columns: 46 + 15 + 17 = 78.
        addline("(2) During the current Year Commencing        " & bname1 & bname2)
        bname = _dataSet.Tables(0).Rows(0).Item("cy")
        bname = BoldOn & UnderlineOn & padright(bname, 6) & UnderlineOff & BoldOff
        addline("    From " & bname & "and ending on the date of Application.")
        addline("-".PadRight(78, "-"))
        addline(" ")
        ' Printft3t is the declarant's name here and in the acknowledgement; Printft2t fills
        ' Place, Printft1t fills Date and Printft4t fills Status.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("I  " & bname & "  Do  hereby  declare that  what is")
        addline("stated herein is true and complete.")
        addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname & Space(16) & "Signature")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname8 = Printft4t
        bname8 = BoldOn & UnderlineOn & padright(bname8, 40) & UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(16) & "Status : " & bname8)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & UnderlineOn & padcentre("Acknoledgement", 78) & UnderlineOff & BoldOff)
        addline(" ")
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 30) & UnderlineOff & BoldOff
        addline("Received application in Form 103 signed by Shri " & bname)
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        ' The registration number is read again from assesses_master but padded to 11 rather than
        ' 15, to fit the acknowledgement line.
        bname1 = _assessDataSet.Tables(0).Rows(0).Item("tinno")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 11) & UnderlineOff & BoldOff
        addline("dated " & bname & " for cancellation of Certified of Registration No. " & bname1)
        addline(" ")
        addline("Dated      : __/__/____")
        addline("Serial No. :                                                 .................")
        addline("                                                             Receiving Officer")
        addline("-".PadRight(78, "-"))
        addline(BoldOn & UnderlineOn & padcentre("For Office Use", 78) & UnderlineOff & BoldOff)
        addline(" ")
        addline("(1) Certificate of Registration No _______________ is cancelled on ___________")
        addline("(2) Details of cancellation published under rule 11 on ____________")
        addline(" ")
        addline(" ")
        addline("                                                         Registering Authority")
    End Sub

    ''' <summary>
    ''' Loads Form 106 data: manager rows over _connection and assesses_master over
    ''' ApplicationConnection, both opened on the same dealer file. All shared data fields are
    ''' replaced first, so nothing from a previous report remains.
    ''' </summary>
    Sub opncon106(Optional ByVal MngId As Integer = 0)
        closeconnection()

        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        'open database connection
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        ' MngId 0 selects every manager; otherwise the integer is appended as a filter, so MngId 7
        ' gives "select * from manager where id = 7".
        cmd.CommandText = "select * from manager" & IIf(MngId = 0, "", " where id = " & MngId)
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "manager")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "manager"

        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"

    End Sub

    ''' <summary>
    ''' Prints the Form 106 heading and advances the lines counter, which report106 resets before
    ''' calling it.
    ''' </summary>
    Sub mainheading106()
        addtoplines(PSTop, str, lines, pstopm)
        MainRepHead("FORM 106", True)
        addline(padcentre("[See rule-13]", 78))
        ostr = "Declaration /Revised declaration regarding Manager of the business"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)

    End Sub

    ''' <summary>
    ''' Builds Form 106 for one manager. Only row 0 of the manager table is printed, so MngId
    ''' decides who appears; with 0, or for an older year, it is whichever row the unfiltered query
    ''' returns first.
    ''' </summary>
    Public Sub report106(Optional ByVal MngId As Integer = 0)
        On Error Resume Next

        Dim fieldValue As String

        lines = 0
        count = 1

        Initialize()

        ' Only years after 2007 pass MngId on; for 2007 and earlier, opncon106 runs with its
        ' default of 0.
        If FinancialYear > 2007 Then
            opncon106(MngId)
        Else
            opncon106()
        End If


        Call mainheading106()

        ostr = Space(40) & "Registration Number "
        ' assesses_master is read by position here: column 23 fills the registration-number field
        ' and column 14 the dealer name, so reordering that table's columns changes what prints.
        fieldValue = _assessDataSet.Tables(0).Rows(0).Item(23)
        fieldValue = BoldOn & UnderlineOn & padright(fieldValue, 18) & UnderlineOff & BoldOff
        ostr = ostr & fieldValue
        addline(ostr)
        addline(" ")

        ostr = "Name of the registered dealer "
        fieldValue = _assessDataSet.Tables(0).Rows(0).Item(14)
        fieldValue = BoldOn & UnderlineOn & padright(fieldValue, 48) & UnderlineOff & BoldOff
        ostr = ostr & fieldValue
        addline(ostr)

        addline("I  furnish  herewith  the  declaration  revised declaration in " & BoldOn & "'suppression'" & BoldOff & " of")
        addline("Previous declaration under section 65.")
        addline(" ")

        ostr = "Shri "
        ' Manager fields are also read by position: Item(1) is the designation.
        fieldValue = _dataSet.Tables(0).Rows(0).Item(0)
        fieldValue = BoldOn & UnderlineOn & padright(fieldValue, 40) & UnderlineOff & BoldOff
        ostr = ostr & fieldValue & " who is "
        fieldValue = _dataSet.Tables(0).Rows(0).Item(1)
        fieldValue = BoldOn & UnderlineOn & padright(fieldValue, 26) & UnderlineOff & BoldOff
        ostr = ostr & fieldValue

        addline(ostr)

        addline("(mention  here  the  designation or  status) shall at all time comply with  the")
        addline("provision of the said Act and rules made there under.")
        addline(" ")

        ' The header words start at columns 0, 19, 38 and 61: "Place" plus 14 spaces is 19, "Date
        ' " plus 14 reaches 38, and "Signature" plus 14 reaches 61.
        addline(BoldOn & "Place" & Space(14) & "Date " & Space(14) & "Signature" & Space(14) & "Status" & BoldOff)
        addline(" ")

        ' Each blank row is 15+4+15+4+15+8+13 = 74 characters, with fields starting at 0, 19, 38
        ' and 61 so they sit under the header words; four such rows are printed.
        addline(BoldOn & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(8) & "_".PadRight(13, "_") & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(8) & "_".PadRight(13, "_") & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(8) & "_".PadRight(13, "_") & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(4) & "_".PadRight(15, "_") & Space(8) & "_".PadRight(13, "_") & BoldOff)
        addline(" ")
        addline(" ")
        addline("Counter Signature of the person nominated " & "_".PadRight(25, "_"))
        addline(" ")
        ' The nominee's status is the one manager field read by name, from column "nomst".
        fieldValue = _dataSet.Tables(0).Rows(0).Item("nomst")
        fieldValue = BoldOn & UnderlineOn & padright(fieldValue, 25) & UnderlineOff & BoldOff
        addline("Status of the person nominated            " & fieldValue)
        addline(" ")
        addline("Signature of the registered dealer        " & "_".PadRight(25, "_"))
        addline(" ")
        addline(" ")
        addline(" ")
        ' Column 2 of the manager row fills the closing date.
        fieldValue = _dataSet.Tables(0).Rows(0).Item(2)
        fieldValue = BoldOn & UnderlineOn & padright(fieldValue, 10) & UnderlineOff & BoldOff
        addline("Date : " & fieldValue)

    End Sub

    ''' <summary>
    ''' Loads Form 105 data after replacing every shared data field, as the other loaders do: table
    ''' f105 over _connection and assesses_master over ApplicationConnection, both from the dealer's
    ''' Assesses_master.mdb.
    ''' </summary>
    Sub opncon105()
        closeconnection()


        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        'open database connection
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from f105"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "f105")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "f105"


        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"


    End Sub

    ''' <summary>
    ''' Prints the Form 105 heading with its own title line instead of MainRepHead, advancing the
    ''' PSLines counter as report103 does.
    ''' </summary>
    Sub mainheading105()
        addtoplines(PSTop, str, PSLines, pstopm)
        ' The title is indented 32 spaces and switched into double width, bold and underline, with
        ' each code closed in reverse order.
        addline(Space(32) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 105" & UnderlineOff & BoldOff & DoubleWidthOff)
        ostr = "SECURITY UNDER SECTION 28 AND 67(16) OF THE GUJARAT VALUE ADDED TAX ACT, 2006"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
    End Sub

End Class
