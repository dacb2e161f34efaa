' Builds the fixed-width, 78-column printed text of three statutory forms (103, 106 and 105). It
' reads Jet databases into DataSets held in shared class fields and emits each line through
' addline. Every report runs in the same order: reset the line counters and call InitializeReport,
' recreate the command, adapter, DataSet and BindingSource fields, open the connections and fill
' the DataSets, write the heading, then write the body from row 0 of each table. report103 does
' its own loading; report106 hands loading to opncon106 and its heading to mainheading106, and
' opncon105 and mainheading105 do the same two steps for form 105. The per-dealer file path is
' built from StrDataDir, FinancialYear and DealerID, so these must be set first.
' _assessesConnection must already exist, because it is only closed and reopened here.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb


Partial Public Class TaxFormReport
    '*************PRINT PARAMETERS*****************

    'connection

    '*********************for print
    '******for variable font


    ' ******* FOR FORM 103

    Sub report103()

        ' Each runtime error here is skipped and execution resumes at the next statement, so a
        ' missing database, an empty table or a null field does not stop the form. The affected
        ' line still prints with whatever text the variable already held. Errors raised inside
        ' called helpers that have no handler of their own also land here.
        On Error Resume Next
        ' PSLines is the counter this report passes to addtoplines; report106 resets and passes
        ' lines instead, so each report must reset the counter it actually uses.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        pagespagel = 63

        ' Open connections are closed first, then every command, adapter, DataSet and
        ' BindingSource field is replaced, so nothing filled by an earlier report is read by this
        ' one.
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        ' Closing a connection that was never opened has no effect, so this call does nothing on
        ' the fresh object.
        _connection.Close()
        ' Form-103 answers come from the prnrep table in a fixed-path report database, separate
        ' from the per-dealer data file opened below.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from prnrep"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' Fill loads every prnrep row, but only row 0 is read later, so the form reflects
        ' whichever row comes back first.
        _dataAdapter.Fill(_dataSet, "prnrep")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "prnrep"


        ' _assessesConnection is reused rather than recreated: it is closed and pointed at this
        ' dealer's Assesses_master.mdb under the folder for the current FinancialYear.
        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"


        ' The owner table is read over the same connection into the _assess* fields; its row 0
        ' supplies the name of the person applying.
        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _assessesConnection
        _assessCommand.CommandText = "select * from owner"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "owner")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "owner"
        ' Heading output starts only after all data is loaded, so a failed load still yields the
        ' fixed wording of the form.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 103", True)
        addline(padcentre("[See sub - rule (1) of rule 10]", 78))
        addline(" ")
        ostr = "APPLICATION FOR CANCELLATION OF REGISTRATION"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        addline(" ")
        addline("To,")
        addline("THE REGISTERING AUTHORITY,")
        ' JurisDet is passed the dealer master DataSet; its output sits between the addressee
        ' lines and the rule below.
        JurisDet(_assessesDataSet)

        addline("--------------------------")
        addline(" ")

        ' With Option Strict Off the field's Object value converts to String implicitly; a DBNull
        ' value cannot convert, the error is skipped, and bname keeps its previous contents.
        bname = _assessDataSet.Tables(0).Rows(0)("oname")
        ' Each filled-in value is wrapped in bold and underline codes and given a fixed width
        ' through padright, so the blanks line up on the 78-column form; widths differ per field
        ' (50 here, 15 for the TIN and its date).
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("I  " & bname & "  on  behalf  of ")

        bname = _assessesDataSet.Tables(0).Rows(0)("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff

        addline(bname & " (Here  state  the  name  of")

        addline("registered  dealer ) submit  the  application  for  the  cancellation  of  the")

        bname = _assessesDataSet.Tables(0).Rows(0)("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0)("tindate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 15) & UnderlineOff & BoldOff

        addline("Certificate of Registration No. : " & bname & " issued on : " & bname1)

        addline(" ")

        addline("This applicatin for cancellation of the said certificate  of  registration  is")

        addline("submmited on account of")
        ' From here the answers come from prnrep row 0: dates, the transferee's name, present
        ' occupation, years and turnover figures.
        bname = _dataSet.Tables(0).Rows(0)("date1")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

        addline("(a) (  i)Discontinuance/transfer of the business on " & bname)

        addline("    ( ii)The  business  is transferred to ")
        bname = _dataSet.Tables(0).Rows(0)("namedn")

        bname = BoldOn & UnderlineOn & padright(bname, 48) & UnderlineOff & BoldOff
        addline(Space(9) & bname & " (name of the dealer)")
        bname = _dataSet.Tables(0).Rows(0)("date2")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

        addline("         who is registered dealer dated " & bname & " a dealer not registered.")

        addline("    (iii)After discontinuance/transferred of business,my present occupation is")

        bname = _dataSet.Tables(0).Rows(0)("occd")
        bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff
        addline("         " & bname & CondenceOn & "(Give details of present occupation,if any);" & CondenceOff)

        addline("(b)  The aforesaid registered dealer has ceased to be liable to pay tax  under")

        addline("     the Gujarat Value Added Tax Act, 2003.")
        addline(" ")

        addline("The details of total turnover and  taxable  turnover  of the aforesaid  dealer")

        bname = _dataSet.Tables(0).Rows(0)("py")
        bname = BoldOn & UnderlineOn & padright(bname, 8) & UnderlineOff & BoldOff
        addline("during  the year " & bname & " (here write the year in which the aforesaid turnover")

        addline("have  remained below the threshold of turnover specified under section 3), are")

        addline("as under :-")

        addline("-".PadRight(78, "-"c))

        addline("Period                                         Total Turonver Taxable Turnover")

        addline("                                                     (Rs.)               (Rs.)")

        addline("-".PadRight(78, "-"c))
        ' py is padded again, to 7 rather than the 8 used above, so that the table row fits the
        ' page width.
        bname = _dataSet.Tables(0).Rows(0)("py")
        bname = BoldOn & UnderlineOn & padright(bname, 7) & UnderlineOff & BoldOff


        ' Amounts are right-aligned with String.PadLeft. Width check: the 39-character prefix plus
        ' the 7-wide year plus 15 plus 17 gives 78, matching the dash rules, assuming padright
        ' returns exactly its width and the control codes take no column.
        bname1 = _dataSet.Tables(0).Rows(0)("pto")
        bname1 = BoldOn & bname1.PadLeft(15) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0)("ptax")
        bname2 = BoldOn & bname2.PadLeft(17) & BoldOff
        addline("(1) During the preceding Year ended on " & bname & bname1 & bname2)
        bname1 = _dataSet.Tables(0).Rows(0)("cto")
        bname1 = BoldOn & bname1.PadLeft(15) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0)("ctax")
        bname2 = BoldOn & bname2.PadLeft(17) & BoldOff

        ' This 46-character label equals 39 plus 7 from row (1), so the current-year figures fall
        ' in the same columns as the preceding-year figures.
        addline("(2) During the current Year Commencing        " & bname1 & bname2)
        bname = _dataSet.Tables(0).Rows(0)("cy")
        bname = BoldOn & UnderlineOn & padright(bname, 6) & UnderlineOff & BoldOff
        addline("    From " & bname & "and ending on the date of Application.")
        addline("-".PadRight(78, "-"c))
        addline(" ")

        ' Printft1t to Printft4t are class fields, not database columns; by their captions they
        ' supply the date, place, declarant's name and status entered for printing.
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

        addline("-".PadRight(78, "-"c))
        addline(BoldOn & UnderlineOn & padcentre("Acknoledgement", 78) & UnderlineOff & BoldOff)
        addline(" ")
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 30) & UnderlineOff & BoldOff
        addline("Received application in Form 103 signed by Shri " & bname)

        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0)("tinno")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 11) & UnderlineOff & BoldOff
        addline("dated " & bname & " for cancellation of Certified of Registration No. " & bname1)
        addline(" ")
        addline("Dated      : __/__/____")
        addline("Serial No. :                                                 .................")
        addline("                                                             Receiving Officer")
        addline("-".PadRight(78, "-"c))
        addline(BoldOn & UnderlineOn & padcentre("For Office Use", 78) & UnderlineOff & BoldOff)
        addline(" ")
        addline("(1) Certificate of Registration No _______________ is cancelled on ___________")
        addline("(2) Details of cancellation published under rule 11 on ____________")
        addline(" ")
        addline(" ")
        addline("                                                         Registering Authority")

    End Sub
    ''' <summary>
    ''' Loads the manager table and the dealer master, both from the per-dealer file. The manager
    ''' query returns all rows when MngId is 0, or only the row with that id otherwise; for example,
    ''' MngId 4 gives "select * from manager where id = 4". This method has no error handler, so any
    ''' failure propagates to the caller.
    ''' </summary>
    Public Sub opncon106(Optional ByVal MngId As Integer = 0)
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _connection.Close()

        ' Both _connection and _assessesConnection point at the same per-dealer file; manager rows
        ' go to _dataSet and the dealer master to _assessesDataSet.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"


        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        ' IIf evaluates both branches, which costs nothing here because both are plain strings.
        ' MngId is an Integer, so the where clause can only ever hold a number.
        cmd.CommandText = "select * from manager" & IIf(MngId = 0, "", " where id = " & MngId)
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "manager")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "manager"


        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"

    End Sub

    ''' <summary>
    ''' Writes the fixed Form 106 heading. It passes lines to addtoplines, the counter that
    ''' report106 resets, so it must run after that reset.
    ''' </summary>
    Public Sub mainheading106()
        addtoplines(PSTop, str, lines, pstopm)
        MainRepHead("FORM 106", True)
        addline(padcentre("[See rule-13]", 78))


        ostr = "Declaration /Revised declaration regarding Manager of the business"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
    End Sub


    ''' <summary>
    ''' Prints Form 106, the declaration of the business manager, using manager row 0 and dealer
    ''' master row 0 that opncon106 loads into _dataSet and _assessesDataSet.
    ''' </summary>
    Public Sub report106(Optional ByVal MngId As Integer = 0)
        On Error Resume Next

        '**************manu printing*****************
        lines = 0

        count = 1
        InitializeReport()
        ' Filtering managers by id applies only when FinancialYear is above 2007; otherwise every
        ' manager row loads and the first one returned is printed.
        If FinancialYear > 2007 Then
            opncon106(MngId)
        Else
            opncon106()
        End If
        mainheading106()
        ostr = Space(40) & "Registration Number "

        Dim ppstring As String
        ' Dealer master fields are read by column position (23 and 14), not by name, so changing
        ' that table's column order changes what prints here.
        ppstring = _assessesDataSet.Tables(0).Rows(0)(23)
        ppstring = (BoldOn & UnderlineOn & padright(ppstring, 18) & UnderlineOff & BoldOff)
        ostr = ostr & ppstring

        addline(ostr)

        addline(" ")

        ostr = "Name of the registered dealer "
        ppstring = _assessesDataSet.Tables(0).Rows(0)(14)
        ppstring = (BoldOn & UnderlineOn & padright(ppstring, 48) & UnderlineOff & BoldOff)
        ostr = ostr & ppstring

        addline(ostr)

        addline("I  furnish  herewith  the  declaration  revised declaration in " & BoldOn & "'suppression'" & BoldOff & " of")

        addline("Previous declaration under section 65.")
        addline(" ")
        ostr = "Shri "
        ' In manager row 0, column 0 prints as the name and column 1 as the designation or status,
        ' both by position.
        ppstring = _dataSet.Tables(0).Rows(0)(0)
        ppstring = BoldOn & UnderlineOn & padright(ppstring, 40) & UnderlineOff & BoldOff
        ostr = ostr & ppstring & " who is "
        ppstring = _dataSet.Tables(0).Rows(0)(1)
        ppstring = BoldOn & UnderlineOn & padright(ppstring, 26) & UnderlineOff & BoldOff
        ostr = ostr & ppstring
        addline(ostr)
        addline("(mention  here  the  designation or  status) shall at all time comply with  the")
        addline("provision of the said Act and rules made there under.")
        addline(" ")
        ' Each caption plus its gap spans 19, 19 and 23 columns, matching the 15+4, 15+4 and 15+8
        ' underscore groups in the four blank rows below.
        addline(BoldOn & "Place" & Space(14) & "Date " & Space(14) & "Signature" & Space(14) & "Status" & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(8) & "_".PadRight(13, "_"c) & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(8) & "_".PadRight(13, "_"c) & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(8) & "_".PadRight(13, "_"c) & BoldOff)
        addline(" ")
        addline(BoldOn & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(4) & "_".PadRight(15, "_"c) & Space(8) & "_".PadRight(13, "_"c) & BoldOff)

        addline(" ")
        addline(" ")
        addline("Counter Signature of the person nominated " & "_".PadRight(25, "_"c))
        addline(" ")

        ' Column 1 of the manager row is printed again, this time as the nominee's status.
        ppstring = _dataSet.Tables(0).Rows(0)(1)
        ppstring = BoldOn & UnderlineOn & padright(ppstring, 25) & UnderlineOff & BoldOff

        addline("Status of the person nominated            " & ppstring)
        addline(" ")

        addline("Signature of the registered dealer        " & "_".PadRight(25, "_"c))

        addline(" ")
        addline(" ")
        addline(" ")

        ' Column 2 of the manager row supplies the date, padded to 10.
        ppstring = _dataSet.Tables(0).Rows(0)(2)
        ppstring = BoldOn & UnderlineOn & padright(ppstring, 10) & UnderlineOff & BoldOff
        addline("Date : " & ppstring)
    End Sub
    ''' <summary>
    ''' Follows the same reload sequence as opncon106 but fills _dataSet from the f105 table, with
    ''' no filter and no error handler; the dealer master again goes to _assessesDataSet.
    ''' </summary>
    Sub opncon105()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _connection.Close()

        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"


        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from f105"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "f105")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "f105"


        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"
    End Sub
    ''' <summary>
    ''' Writes the Form 105 heading directly in double width rather than through MainRepHead, and
    ''' passes PSLines to addtoplines as report103 does.
    ''' </summary>
    Sub mainheading105()
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(Space(32) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 105" & UnderlineOff & BoldOff & DoubleWidthOff)

        ostr = "SECURITY UNDER SECTION 28 AND 67(16) OF THE GUJARAT VALUE ADDED TAX ACT, 2006"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)

    End Sub
End Class
