' Builds the printable text of two Gujarat VAT application forms: the lump-sum tax application
' (Form 210 and its A, B and C variants) and the Form 206 application to file separate returns.
' Each routine resets its line counters and calls InitializeReport and closeconnection. It then
' opens Jet databases through class-level connections and fills datasets that later lines read by
' row index. Text goes out line by line through addline, with printer control strings such as
' BoldOn and UnderlineOn wrapped around padded field values so columns stay aligned within about
' 78 characters. Both routines run under On Error Resume Next, so a failing step is skipped and
' output continues.
Imports System.Windows.Forms

Partial Public Class TaxFormReport


    ''' <summary>
    ''' Reads three sources in order: the year's assesses table, the dealer's commodities table and
    ''' the lumpsum application rows filtered by Flag210 and DealerID. It then prints the variant
    ''' chosen by PFlagRep, taking the applicant's fields from the lumpsum row whose lumpsumid
    ''' equals LumpSumId.
    ''' </summary>
    Public Sub report210()
        ' Any runtime error, such as a missing database file or a null field, is skipped and the
        ' next line runs, so the report may print with gaps rather than stopping.
        On Error Resume Next
        Dim atstr(2) As String
        Dim bname, bname1, bname2 As String
        lines = 0
        count = 1
        InitializeReport()
        closeconnection()

        'connection for form 210
        _connection = New OleDb.OleDbConnection
        _connection.Close()
        ' The path is built from StrDataDir and FinancialYear, so each financial year has its own
        ' folder holding Assesses.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        'connection assesses master
        _bankConnection.Close()
        ' Per-dealer database: the DealerID folder under the year folder holds
        ' Assesses_master.mdb, whose commodities table feeds the Form 210C commodity list.
        _bankConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _bankConnection.Open()
        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource
        _ownerCommand.Connection = _bankConnection
        _ownerCommand.CommandText = "select * from commodities"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerDataSet, "commodities")
        _ownerBinding.DataSource = _ownerDataSet
        _ownerBinding.DataMember = "commodities"

        'Form 210 lumpsum
        'connection for application
        _assessesConnection = New OleDb.OleDbConnection
        _assessesConnection.Close()
        ' Application.mdb sits directly under Data rather than in a year folder, and holds the
        ' lumpsum applications.
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from lumpsum where [toadd]=? and [dealid] =?"
        ' OleDb binds ? placeholders by position, not by name, so these two AddWithValue calls
        ' must stay in the same order as toadd and dealid in the SQL text.
        _assessesCommand.Parameters.AddWithValue("@toadd", CStr(Flag210))
        ' If() substitutes an empty string when DealerID is Nothing, so the second placeholder
        ' always receives a value.
        _assessesCommand.Parameters.AddWithValue("@dealid", If(DealerID, ""))
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "lumpsum")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "lumpsum"
        addtoplines(PSTop, str, lines, pstopm)
        Dim rName, rNam1, rNam2 As String
        ' Maps the report flag to form, rule and section labels; for example Form210B prints FORM
        ' 210 B, rule 28B and section 14C. Any other flag leaves all three Nothing, which
        ' concatenates as empty text.
        If PFlagRep = "Form210" Then
            rName = "210"
            rNam1 = "28"
            rNam2 = "14"
        ElseIf PFlagRep = "Form210A" Then
            rName = "210 A"
            rNam1 = "28A"
            rNam2 = "14B"
        ElseIf PFlagRep = "Form210B" Then
            rName = "210 B"
            rNam1 = "28B"
            rNam2 = "14C"
        ElseIf PFlagRep = "Form210C" Then
            rName = "210 C"
            rNam1 = "28C"
            rNam2 = "14D"
        End If
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM " & rName & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub rule(1) of rule " & rNam1 & "]", 78))
        addline(" ")
        ostr = "Application for permission to pay Lump Sum Tax Lieu of tax under section " & rNam2 & " of"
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
        Dim lp As Integer
        ' Find gives the list position of the matching lumpsumid, and that index is used directly
        ' on Tables(0).Rows; the two agree only while the binding source has no sort or filter
        ' applied.
        lp = _assessesBindingSource.Find("lumpsumid", LumpSumId)
        bname = _assessesDataSet.Tables(0).Rows(lp).Item("bname")
        ' Padding the firm name to 53 keeps the following "to pay lump sum tax under" text at a
        ' fixed column.
        bname = BoldOn & UnderlineOn & padright(bname, 53) & UnderlineOff & BoldOff
        addline(bname & " to pay lump sum tax under")
        addline("section " & rNam2 & " of the Gujarat Value Added Tax Act, 2003.")
        addline(" ")
        addline(" The details of my business are as under :")
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(lp).Item("appname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        ' Applicant and firm names share a 50-character padded field so the values after the
        ' colons line up.
        addline(" 1.  Name of the Applicant: " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(lp).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline(" 2.  Name of the Firm     : " & bname)
        addline("     (Business)")
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(lp).Item("address")
        ' The stored address is split into at most three printed lines at CR LF breaks; unused
        ' slots stay empty and print as padding.
        atstr(0) = ""
        atstr(1) = ""
        atstr(2) = ""
        _lineIndex = 0
        ' On a CR the index jumps by two, past CR and LF, so the character after the break starts
        ' the next line. Example: "A", CR, LF, "B" gives atstr(0) = "A" and atstr(1) = "B", with
        ' "B" read at index 4.
        For _charIndex = 1 To bname.Length
            If Mid(bname, _charIndex, 1) = vbCr Then
                _charIndex = _charIndex + 2
                _lineIndex = _lineIndex + 1
                ' atstr holds only indexes 0 to 2, so a third break ends the loop and any further
                ' address text is dropped.
                If _lineIndex = 3 Then Exit For
                atstr(_lineIndex) = ""
            End If
            atstr(_lineIndex) = atstr(_lineIndex) & Mid(bname, _charIndex, 1)
        Next
        ostr = padright(atstr(0), 50)
        addline(" 3.  Address              : " & ostr)
        addline(Space(28) & padright(atstr(1), 50))
        addline(Space(28) & padright(atstr(2), 50))
        addline(" ")
        ' Form 210C inserts an "Other Places of Business" item, so its later items are numbered
        ' one higher than in the other variants, and it alone lists commodities.
        If PFlagRep = "Form210C" Then
            addline(" 4.  Other Places of Business : ")
            addline(" ")
            addline(" ")
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("regno")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(" 5.  Registration No. under Gujarat Value Added Tax Act,2003 : " & bname)
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("cst")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(" 6.  Registration No. under the CST Act 1956                 : " & bname)
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("natureb")
            bname = BoldOn & UnderlineOn & padright(bname, 31) & UnderlineOff & BoldOff
            addline(" 7.  Nature of Business   : " & bname)
            addline(" ")
            addline(" 8.  Name of the major commodities deal with : ")
            addline(Space(5) & "-".PadRight(73, "-"))
            addline("     Commodity Description                             HSN Code     Percentage")
            addline(Space(5) & "-".PadRight(73, "-"))
            bname = " "
            ' Commodity columns are read by ordinal, with 1 as description, 3 as HSN code and 4 as
            ' percentage per the header. The widths 5 + 50 + 11 + 11 plus the % sign fill the
            ' 78-character ruling.
            If _ownerBinding.Count > 0 Then
                _ownerBinding.MoveFirst()
                ' Rows are read by _rowIndex straight from the table; MoveNext only advances the
                ' binding position alongside the loop.
                For _rowIndex = 0 To _ownerBinding.Count - 1
                    bname = _ownerDataSet.Tables(0).Rows(_rowIndex).Item(1)
                    bname = padright(bname, 50)
                    bname1 = _ownerDataSet.Tables(0).Rows(_rowIndex).Item(3)
                    bname1 = padright(bname1, 11)
                    bname2 = _ownerDataSet.Tables(0).Rows(_rowIndex).Item(4)
                    ' The percentage is right-aligned in 11 characters so the % signs line up in
                    ' one column.
                    bname2 = bname2.PadLeft(11)
                    addline(Space(5) & bname & bname1 & bname2 & "%")
                    _ownerBinding.MoveNext()
                Next
            End If
            addline(Space(5) & "-".PadRight(73, "-"))
        Else
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("regno")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(" 4.  Registration No. under Gujarat Value Added Tax Act,2003 : " & bname)
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("cst")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(" 5.  Registration No. under the CST Act 1956                 : " & bname)
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("natureb")
            bname = BoldOn & UnderlineOn & padright(bname, 31) & UnderlineOff & BoldOff
            addline(" 6.  Nature of Business   : " & bname)
            addline(" ")
        End If
        ' Only the plain Form 210 prints the previous-year period and turnover; with FinancialYear
        ' 2010 the period reads 01/04/2009 to 31/03/2010.
        If PFlagRep = "Form210" Then
            bname = "01/04/" & Val(FinancialYear - 1)
            bname = BoldOn & UnderlineOn & padright(bname, 11) & UnderlineOff & BoldOff
            bname1 = "31/03/" & Val(FinancialYear)
            bname1 = BoldOn & UnderlineOn & padright(bname1, 11) & UnderlineOff & BoldOff
            addline(" 7.  The period of previous year : From  " & bname & "To " & bname1)
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("turnover")
            ' Amounts are right-aligned in 14 characters so turnover and taxable turnover end at
            ' the same column.
            bname = BoldOn & UnderlineOn & bname.PadLeft(14) & UnderlineOff & BoldOff
            addline(" 8.  Total Turn over during the previous year Rs. : " & bname)
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(lp).Item("taxableto")
            bname = BoldOn & UnderlineOn & bname.PadLeft(14) & UnderlineOff & BoldOff
            addline(" 9.  Total taxable turnover of Rs.                : " & bname)
        End If
        addline(" ")
        addline(" ")
        addline("I may be granted the permission to pay lump sum tax for the  period  commencing")
        ' fromdate and todate are printed as stored, padded to 10 and 11 characters.
        bname = _assessesDataSet.Tables(0).Rows(lp).Item("fromdate")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(lp).Item("todate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 11) & UnderlineOff & BoldOff
        addline("from " & bname & " and ending 31st of March " & bname1)
        addline(" ")
        ' Printft2t, Printft1t and Printft4t fill the Place, Date and Status slots beside the
        ' signature line.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        addline("Place : " & bname & Space(18) & "Signature : ____________________")
        addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & BoldOff & UnderlineOff
        addline("Date  : " & bname & Space(18) & "Status    : " & bname1)
    End Sub

    ''' <summary>
    ''' Prints Form 206, the request to file separate returns for additional places of business. The
    ''' sepreturn row chosen by Sprett1t must be read first, because its assid names the folder of
    ''' the Assesses_master.mdb that supplies the jurisdiction address.
    ''' </summary>
    Public Sub report206()
        On Error Resume Next
        Dim atstr(2) As String
        ' This report counts with PSLines and countline rather than lines, and passes PSLines to
        ' addtoplines below.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        closeconnection()

        'connection for form 206
        _connection = New OleDb.OleDbConnection

        ' New command, adapter, dataset and binding objects are created, so each Fill below starts
        ' from an empty dataset.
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

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        'connection Application .mdb
        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from sepreturn where assid = ?"
        ' The parameter value is DealerID with one space appended, and assid is compared against
        ' that exact string.
        _assessesCommand.Parameters.AddWithValue("@assid", DealerID & " ")
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "sepreturn")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "sepreturn"

        ' findrec is the list position of the row whose sepid equals Sprett1t. Later reads index
        ' Rows(findrec) directly, which matches only while the binding source is unsorted and
        ' unfiltered.
        findrec = _assessesBindingSource.Find("sepid", Sprett1t)
        ' The assid from the found row selects the dealer folder used in the next connection
        ' string.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("assid")
        'connection for assesses 
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & bname & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        addtoplines(PSTop, str, PSLines, pstopm)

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

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("assname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("I/ M/s " & bname & " am / is a registered")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("regno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("dealer with registration no " & bname & " My chief place of business is at :")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("address")
        ' The address is passed to WrdwrpTxt to be laid out on the report, rather than split by
        ' hand as in report210.
        WrdwrpTxt(bname, 5, 0)
        addline(" ")
        addline("My other places of business are indicated below :")
        addline("     Full Address of additional officer place of Business :")
        addline("     " & CondenceOn & "The Address of Commercial Tax Officer in whose jurisdiction addtional place of Business is situated." & CondenceOff)
        ' addressj is taken from the first assesses_master row only.
        bname = _dataSet.Tables(0).Rows(0).Item("addressj")
        WrdwrpTxt(bname, 5, 0)
        addline("I hereby apply for permission to furnish separate  return  for  the  following")
        addline("places of Business.")
        ' The header columns are 25, 17, 17 and 19 characters wide, 78 in all. Each data row
        ' matches them with the name padded to 25, 17 spaces for the blank Additional Place
        ' column, the registration padded to 17 and the jurisdiction padded to 19.
        addline("Name and Style           Additional Place Registration No. Jurisdiction of the")
        addline("of Business              of Business                       Commercial Tax     ")
        addline("                                                           Officer            ")
        addline("-".PadRight(78, "-"))
        ' Up to four additional places are stored as numbered field groups (bname, breg and bjur
        ' with suffixes 1 to 4). Each group prints at most one row, guarded by a test on its name
        ' text.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bname1")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("breg1")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("bjur1")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then
            addline(bname & Space(17) & bname1 & bname2)
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bname2")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("breg2")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("bjur2")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then
            addline(bname & Space(17) & bname1 & bname2)
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bname3")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("breg3")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("bjur3")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then
            addline(bname & Space(17) & bname1 & bname2)
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bname4")
        bname = BoldOn & padright(bname, 25) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("breg4")
        bname1 = BoldOn & padright(bname1, 17) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("bjur4")
        bname2 = BoldOn & padright(bname2, 19) & BoldOff
        If bname <> "" Then
            addline(bname & Space(17) & bname1 & bname2)
        End If
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        ' The 23-space gap, against 18 in report210, sets the column of the Signature and Status
        ' labels on this form.
        addline("Place : " & bname & Space(23) & "Signature : ____________________")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(23) & "Status    : " & bname1)
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(" ")
        ' The acknowledgement and office-use sections are fixed text with blanks left to be
        ' completed by hand.
        addline(BoldOn & padcentre("Acknowledgement", 78) & BoldOff)
        addline(" ")
        addline("Received an application in Form 206 from __________________ signed by ________")
        addline("or grant of permission to file separate returns.")
        addline(" ")
        addline(" ")
        addline("                                                            Receiving Officer ")
        addline("-".PadRight(78, "-"))
        addline(BoldOn & padcentre("For Office Use", 78) & BoldOff)
        addline("Permission granted/Rejected                     Name of Commercial Tax Officer")
        addline("                                                Designation                   ")
        addline("                                                Date of Signature             ")

    End Sub
End Class
