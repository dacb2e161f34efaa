' Builds two printable tax application forms line by line through addline: report210 is the lump
' sum tax application in four variants chosen by PFlagRep, and report206 is the application to
' file separate returns. Each report resets the shared counters, calls Initialize and
' closeconnection, then opens Jet databases under StrDataDir and fills class-level DataSets whose
' rows supply the printed fields. report210 prints from the lumpsum row located by LumpSumId.
' report206 first locates the sepreturn row matching Sprett1t, and that row's assid picks which
' dealer's master database to open. Both run under On Error Resume Next, so a failing statement is
' skipped and printing carries on.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports System.Windows.Forms
Partial Public Class ReturnPrinter

	'LUMP SUM PAY REPORT FORM 210
	'SEPARATE RETURN PERMISSION FORM 206


	' ********************************************* report210 **************************************************
	
	Public Sub report210()
		
        ' With On Error Resume Next, any statement that raises an error is skipped and the next
        ' one runs. A missing database, table or row therefore yields a form with blank or stale
        ' fields instead of an exception.
        On Error Resume Next
        ' Holds at most three address lines, indexes 0 to 2, split out of the address field
        ' further down.
        Dim str(2) As String
		Dim regno As String
		Dim natureb As String
		Dim Taxableto As String
		Dim TurnOver As String
		Dim toDate As String
		Dim fromDate As String
		Dim comm As String
		Dim uptoDate As String
		Dim address As String
		Dim bname As String
		Dim cst As String
		Dim formno As String
		
		' Reset the counters shared with the other report routines so this form starts from an
		' empty output; lines is passed to addtoplines for the heading.
		lines = 0
		count = 1
		Initialize()
		closeconnection()

        _connection = New OleDbConnection()

        _connection.Close()
        ' Assesses.mdb sits in one folder per financial year, StrDataDir\Data\<FinancialYear>\.
        ' Its assesses table is loaded into _dataSet, but the fields printed below come from the
        ' lumpsum and commodities tables.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        cmd.Connection = _connection


        cmd.CommandText = "select * from assesses"
        ' ExecuteNonQuery runs the select once without reading any rows; Fill below executes the
        ' same command again to load them.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        'form 210

        Dim formno28 As String
        Dim formno14 As String


        'BankConnection for the master table

        BankConnection.Close()
        ' The commodities table comes from the dealer's own master database, one level deeper, in
        ' the DealerID subfolder of the financial year folder.
        BankConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        BankConnection.Open()

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _ownerCommand.Connection = BankConnection


        _ownerCommand.CommandText = "select * from commodities"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerData, "commodities")
        _ownerSource.DataSource = _ownerData
        _ownerSource.DataMember = "commodities"


        ' lumpsum table

        ApplicationConnection = New OleDbConnection()
        ApplicationConnection.Close()
        ' Application.mdb sits directly under Data rather than in a year folder, and its lumpsum
        ' table is filtered by dealer in the query below.
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand.Connection = ApplicationConnection
        ' OleDb binds ? markers by position, not by name, so the AddWithValue calls must stay in
        ' the order toadd, then dealid.
        _assessCommand.CommandText = "select * from lumpsum where [toadd]=? and [dealid] =?"
        _assessCommand.Parameters.AddWithValue("@toadd", CStr(AdjustFlag210))
        ' A Nothing DealerID is sent as an empty string, so the parameter always carries a value.
        _assessCommand.Parameters.AddWithValue("@dealid", If(DealerID, ""))
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "lumpsum")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "lumpsum"

        ' report heading part starts here

        addtoplines(PSTop, Me.str, lines, pstopm)

        ' PFlagRep selects the variant and three texts for the heading: the form number, the rule
        ' in the sub rule reference, and the section of the Act. For example, Form210B gives FORM
        ' 210 B, rule 28B and section 14C. Any other value leaves all three Nothing, which VB
        ' concatenates as empty text.
        If PFlagRep = "Form210" Then
            formno = "210"
            formno28 = "28"
            formno14 = "14"
        Else
            If PFlagRep = "Form210A" Then
                formno = "210 A"
                formno28 = "28A"
                formno14 = "14B"
            Else
                If PFlagRep = "Form210B" Then
                    formno = "210 B"
                    formno28 = "28B"
                    formno14 = "14C"
                Else
                    If PFlagRep = "Form210C" Then
                        formno = "210 C"
                        formno28 = "28C"
                        formno14 = "14D"
                    End If
                End If
            End If
        End If
        ' The 31 spaces push the double width title towards the middle. The print attributes are
        ' switched off in the reverse order of being switched on.
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM " & formno & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub rule(1) of rule " & formno28 & "]", 78))
        addline(" ")
        ostr = "Application for permission to pay Lump Sum Tax Lieu of tax under section " & formno14 & " of"
        addline(BoldOn & padcentre(ostr, 79) & BoldOff)
        ostr = "the Gujarat Value Added Tax Act, 2003."
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)

        addline(" ")
        addline(" ")
        addline("To,")
        addline("The Commercial Tax Officer")
        addline("__________________________")
        addline("__________________________")
        addline(" ")
        addline("      I submit my application as follows for the grant of permission to me/Ms/")
        Dim recIndex As Integer
        ' The position returned by Find is used directly as a row index into Tables(0). This holds
        ' because the binding source shows the lumpsum table unsorted and unfiltered, so positions
        ' match row order. If LumpSumId matches no row, Find returns -1, every Rows.Item(-1) read
        ' fails and is skipped, and the variables keep their earlier values.
        recIndex = _assessBinding.Find("lumpsumid", LumpSumId)

        bname = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 53) & UnderlineOff & BoldOff
        addline(bname & " to pay lump sum tax under")
        addline("section " & formno14 & " of the Gujarat Value Added Tax Act, 2003.")

        addline(" ")
        addline(" The details of my business are as under :")
        addline(" ")


        '1
        bname = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("appname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline(" 1.  Name of the Applicant: " & bname)
        addline(" ")

        '2
        bname = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline(" 2.  Name of the Firm     : " & bname)
        addline("     (Business)")
        addline(" ")

        '3
        address = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("address")

        ' Clear all three slots so that the missing lines of a short address print as blanks.
        str(0) = ""
        str(1) = ""
        str(2) = ""
        AddressLineIndex = 0

        ' Splits the address at CR LF pairs. On a CR the loop counter jumps by two to the
        ' character after the LF, and that character goes into the next slot in the same pass. For
        ' A, CR, LF, B: position 2 is the CR, the counter jumps to 4, B goes into str(1), and Next
        ' ends the loop at 5. The upper bound is fixed when the loop starts, and the third break
        ' exits, so a fourth line is dropped.
        For CharIndex = 1 To address.Length
            If Mid(address, CharIndex, 1) = Chr(13) Then
                CharIndex = CharIndex + 2
                AddressLineIndex = AddressLineIndex + 1
                If AddressLineIndex = 3 Then
                    Exit For
                End If
                str(AddressLineIndex) = ""
            End If
            str(AddressLineIndex) = str(AddressLineIndex) & Mid(address, CharIndex, 1)
        Next

        ' Each address line is padded to 50 characters, and the second and third are indented 28
        ' spaces so they sit under the first, past the label.
        ostr = padright(str(0), 50)
        addline(" 3.  Address              : " & ostr)
        addline(Space(28) & padright(str(1), 50))
        addline(Space(28) & padright(str(2), 50))
        addline(" ")


        ' Form210C adds item 4 for other places of business and a commodity table, so its later
        ' items are numbered one higher than in the other variants.
        If PFlagRep = "Form210C" Then
            addline(" 4.  Other Places of Business : ")
            addline(" ")
            addline(" ")
            addline(" ")

            '5
            regno = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("regno")
            regno = BoldOn & UnderlineOn & padright(regno, 15) & UnderlineOff & BoldOff
            addline(" 5.  Registration No. under Gujarat Value Added Tax Act,2003 : " & regno)
            addline(" ")

            '6

            cst = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("cst")
            cst = BoldOn & UnderlineOn & padright(cst, 15) & UnderlineOff & BoldOff
            addline(" 6.  Registration No. under the CST Act 1956                 : " & cst)
            addline(" ")

            '7

            natureb = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("natureb")
            natureb = BoldOn & UnderlineOn & padright(natureb, 31) & UnderlineOff & BoldOff
            addline(" 7.  Nature of Business   : " & natureb)
            addline(" ")

            '8 table part

            addline(" 8.  Name of the major commodities deal with : ")
            ' Space(5) plus 73 dashes makes a 78 character rule. That matches the 5 space indent
            ' plus description 50, HSN 11, percentage 11 and the percent sign.
            addline(Space(5) & "-".PadRight(73, "-"))
            addline("     Commodity Description                             HSN Code     Percentage")
            addline(Space(5) & "-".PadRight(73, "-"))
            comm = " "

            If _ownerSource.Count > 0 Then
                _ownerSource.MoveFirst()
                ' Rows are read by _rowIndex straight from the table, with columns 1, 3 and 4
                ' taken as description, HSN code and percentage to match the header. MoveFirst and
                ' MoveNext only move the binding position along with the loop.
                For _rowIndex = 0 To _ownerSource.Count - 1
                    comm = _ownerData.Tables(0).Rows.Item(_rowIndex).Item(1)
                    comm = padright(comm, 50)

                    Dim hsn As String
                    hsn = _ownerData.Tables(0).Rows.Item(_rowIndex).Item(3)
                    hsn = padright(hsn, 11)

                    Dim per As String
                    per = _ownerData.Tables(0).Rows.Item(_rowIndex).Item(4)
                    ' PadLeft right-aligns the percentage in 11 characters so the percent signs
                    ' form one column.
                    per = per.PadLeft(11)
                    addline(Space(5) & comm & hsn & per & "%")
                    _ownerSource.MoveNext()
                Next
            End If
            addline(Space(5) & "-".PadRight(73, "-"))
        Else

            ' Without the other places item, the registration numbers and nature of business
            ' become items 4 to 6.
            regno = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("regno")
            regno = BoldOn & UnderlineOn & padright(regno, 15) & UnderlineOff & BoldOff
            addline(" 4.  Registration No. under Gujarat Value Added Tax Act,2003 : " & regno)
            addline(" ")

            cst = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("cst")
            cst = BoldOn & UnderlineOn & padright(cst, 15) & UnderlineOff & BoldOff
            addline(" 5.  Registration No. under the CST Act 1956                 : " & cst)
            addline(" ")

            natureb = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("natureb")
            natureb = BoldOn & UnderlineOn & padright(natureb, 31) & UnderlineOff & BoldOff
            addline(" 6.  Nature of Business   : " & natureb)
            addline(" ")

        End If

        'form 210

        If PFlagRep = "Form210" Then

            ' Only Form210 prints the previous year and the turnovers. The period runs from 1
            ' April of FinancialYear minus one to 31 March of FinancialYear. With Option Strict
            ' Off, a text FinancialYear is converted to a number for the subtraction.
            uptoDate = "01/04/" & Val(FinancialYear - 1)
            uptoDate = BoldOn & UnderlineOn & padright(uptoDate, 11) & UnderlineOff & BoldOff
            toDate = "31/03/" & Val(FinancialYear)
            toDate = BoldOn & UnderlineOn & padright(toDate, 11) & UnderlineOff & BoldOff
            addline(" 7.  The period of previous year : From  " & uptoDate & "To " & toDate)
            addline(" ")


            TurnOver = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("turnover")
            ' Both turnover amounts are right-aligned in 14 characters so the figures line up
            ' under each other.
            TurnOver = BoldOn & UnderlineOn & TurnOver.PadLeft(14) & UnderlineOff & BoldOff
            addline(" 8.  Total Turn over during the previous year Rs. : " & TurnOver)
            addline(" ")

            Taxableto = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("taxableto")
            Taxableto = BoldOn & UnderlineOn & Taxableto.PadLeft(14) & UnderlineOff & BoldOff
            addline(" 9.  Total taxable turnover of Rs.                : " & Taxableto)
        End If
        addline(" ")
        addline(" ")
        addline("I may be granted the permission to pay lump sum tax for the  period  commencing")

        ' Every variant prints the application period, read from the fromdate and todate fields of
        ' the same lumpsum row.
        fromDate = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("fromdate")
        fromDate = BoldOn & UnderlineOn & padright(fromDate, 10) & UnderlineOff & BoldOff
        toDate = _assessDataSet.Tables(0).Rows.Item(recIndex).Item("todate")
        toDate = BoldOn & UnderlineOn & padright(toDate, 11) & UnderlineOff & BoldOff
        addline("from " & fromDate & " and ending 31st of March " & toDate)
        addline(" ")


        Dim dd As String
        Dim status As String
        ' Place, date and status come from Printft2t, Printft1t and Printft4t, not from the
        ' database. They are padded to fixed widths so the Signature and Status labels stay
        ' aligned.
        dd = Printft2t
        dd = BoldOn & UnderlineOn & padright(dd, 15) & BoldOff & UnderlineOff
        addline("Place : " & dd & Space(18) & "Signature : ____________________")
        addline(" ")

        dd = Printft1t
        dd = BoldOn & UnderlineOn & padright(dd, 15) & BoldOff & UnderlineOff
        status = Printft4t
        status = BoldOn & UnderlineOn & padright(status, 20) & BoldOff & UnderlineOff
        addline("Date  : " & dd & Space(18) & "Status    : " & status)

    End Sub
	
	
	' ********************************************* report206 **************************************************
    Public Sub report206()
        ' Errors are skipped here as well. If no sepreturn row matches, bname keeps whatever the
        ' class field already held, and that value goes into the master database path below.
        On Error Resume Next
        Dim str(2) As String
        ' This form counts with PSLines and countline instead of lines, and PSLines is the counter
        ' handed to addtoplines.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()

        ' New command, adapter, DataSet and BindingSource objects replace the class-level ones, so
        ' rows filled by an earlier report are not reused.
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection = New OleDbConnection()

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource


        '-----
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        'new
        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"

        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand

        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from sepreturn where assid = ?"
        ' The value bound to assid is DealerID followed by one space.
        _assessCommand.Parameters.AddWithValue("@assid", DealerID & " ")

        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "sepreturn")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "sepreturn"

        ' findrec is the position of the row whose sepid equals Sprett1t, used as a row index into
        ' the filled table as in report210.
        findrec = _assessBinding.Find("sepid", Sprett1t)

        ' bname has no local declaration here, so bname and Me.bname are the same class field.
        ' This row's assid names the dealer folder, so the row must be found before the master
        ' database path can be built.
        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("assid")

        _connection.Close()
        ' With FinancialYear F and assid X, this opens StrDataDir\Data\F\X\Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & bname & "\Assesses_master.mdb"

        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        addtoplines(PSTop, Me.str, PSLines, pstopm)


        MainRepHead("FORM 206", True)

        addline(padcentre("[See sub-rule (1) of rule 22]", 78))
        addline(" ")

        addline(BoldOn & padcentre("Application for grant of permission to file separate return.", 78) & BoldOff)

        addline(" ")
        addline("To, ")
        addline("The Commercial Tax Officer")
        addline("..........................")
        addline("..........................")
        addline("..........................")



        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("assname")
        ' Because Me.bname is the same field as bname, addline prints the padded, bold, underlined
        ' name.
        Me.bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("I/ M/s " & bname & " am / is a registered")


        '**********************************************************************************************

        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("regno")
        Me.bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("dealer with registration no " & bname & " My chief place of business is at :")

        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("address")
        ' The address is printed through WrdwrpTxt rather than the CR LF split used in report210.
        WrdwrpTxt(bname, 5, 0, True)

        addline(" ")
        addline("My other places of business are indicated below :")
        addline("     Full Address of additional officer place of Business :")
        addline("     " & CondenceOn & "The Address of Commercial Tax Officer in whose jurisdiction addtional place of Business is situated." & CondenceOff)


        ' The jurisdiction address comes from the first row of assesses_master in the dealer's own
        ' database, not from the sepreturn row.
        bname = _dataSet.Tables(0).Rows.Item(0).Item("addressj")
        WrdwrpTxt(bname, 5, 0, True)
        '**********************************************************************************************

        addline("I hereby apply for permission to furnish separate  return  for  the  following")

        addline("places of Business.")


        '---------------------------------------------------------------------------------
        'Name and Style           Additional Place Registration No. Jurisdiction of the"
        'of Business              of Business                       Commercial Tax     "
        '                                                           Officer            "
        '---------------------------------------------------------------------------------
        addline("Name and Style           Additional Place Registration No. Jurisdiction of the")
        addline("of Business              of Business                       Commercial Tax     ")
        addline("                                                           Officer            ")
        addline("-".padright(78, "-"))


        ' Each of the four slots prints one row. The business name is padded to 25, 17 blanks fill
        ' the Additional Place column, then the registration number is padded to 17 and the
        ' jurisdiction to 19. This matches the 78 character header. bname1 and bname2 are class
        ' fields reused as scratch text.
        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bname1")
        bname = BoldOn & padright(bname, 25) & BoldOff

        bname1 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("breg1")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bjur1")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then addline(bname & Space(17) & bname1 & bname2)

        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bname2")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("breg2")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bjur2")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then addline(bname & Space(17) & bname1 & bname2)

        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bname3")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("breg3")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bjur3")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then addline(bname & Space(17) & bname1 & bname2)


        bname = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bname4")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("breg4")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows.Item(findrec).Item("bjur4")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then addline(bname & Space(17) & bname1 & bname2)

        addline("-".PadRight(78, "-"))

        addline(" ")
        addline(" ")
        addline(" ")

        '---------------------------------------------------------------------------------
        'Place : ____________________      Signature : ____________________
        '---------------------------------------------------------------------------------


        bname = Printft2t
        ' The same Printft fields as in report210 supply place, date and status, with a fixed run
        ' of spaces before the Signature and Status labels.
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname & "                       Signature : ____________________")

        '---------------------------------------------------------------------------------
        'Date  : (26/7/06)                Status    : Filer
        '---------------------------------------------------------------------------------

        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        addline("Date  : " & bname & "                       Status    : " & bname1)
        addline("-".PadRight(78, "-"))


        '---------------------------------------------------------------------------------
        'Acknowledgement
        'Received an application in form 206 from <name of the dealer> signed by
        'Partner/Proprietor for grant of permission to file separate returns.
        'Receiving Officer
        '---------------------------------------------------------------------------------

        addline(" ")
        addline(" ")

        ' The acknowledgement and office use sections use no database fields; their underscores
        ' and labels are left blank on the printout.
        addline(BoldOn & padcentre("Acknowledgement", 78) & BoldOff)
        addline(" ")
        addline("Received an application in Form 206 from __________________ signed by ________")
        addline("or grant of permission to file separate returns.")
        addline(" ")
        addline(" ")
        addline("                                                            Receiving Officer ")
        addline("-".PadRight(78, "-"))

        '---------------------------------------------------------------------------------
        'For Office Use
        '---------------------------------------------------------------------------------
        addline(BoldOn & padcentre("For Office Use", 78) & BoldOff)

        addline("Permission granted/Rejected                     Name of Commercial Tax Officer")
        addline("                                                Designation                   ")
        addline("                                                Date of Signature             ")

    End Sub
End Class
