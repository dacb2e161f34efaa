' Builds two printable statutory forms as text lines through addline: FORM 201C, an inventory list
' per godown for one tax period, and FORM 207, a challan printed in four labelled copies. Each
' report first resets the shared line counters and calls InitializeReport. It then opens an OLE DB
' connection to the dealer's Assesses_master.mdb under StrDataDir\Data\FinancialYear\DealerID and
' fills class-level datasets and binding sources, which later steps read by binding position.
' report201C walks the branches and, within each one, the godown rows whose period start matches
' the chosen tax period after AdjustCheckDate normalises it through the shared checkdate field.
' report207 selects challans by period or by ChallanId and prints the body from main207 once for
' each copy.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Partial Public Class TaxFormReport



    Public Sub report201C()
        ' Any statement that throws is skipped and execution goes on. A missing column, a DBNull
        ' that cannot convert to String or an empty table therefore leaves a blank or stale value
        ' in the printed form instead of stopping the report.
        On Error Resume Next
        ' Holds up to three address lines taken from the branch record; the index runs 0 to 2.
        Dim sname(2) As String

        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()


        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        _connection.Close()
        ' The database path is built from the data directory, the financial year and the dealer,
        ' so each dealer and year has its own Access file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from godown"
        cmd.ExecuteNonQuery()




        ' The godown table holds the inventory rows (name, hsncode, balances, value) together with
        ' fromdate and branchid, which the loop below uses for filtering.
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "godown")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "godown"

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from branches"

        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "branches")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "branches"

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerDataSet, "owner")
        _ownerBinding.DataSource = _ownerDataSet
        _ownerBinding.DataMember = "owner"

        Dim branchId, serialNo, godownIndex, godownBranchId As Integer



        addtoplines(PSTop, str, PSLines, pstopm)


        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 201C" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[List of Inventory]", 78))
        addline(padcentre("[See sub-rule (2)of rule 19]", 78))
        addline(" ")

        ostr = "Balance of stock at the end of the tax period ending on"
        addline(BoldOn & ostr & BoldOff)


        ostr = "Registration Certificate No: "

        ' Column 23 of the first assesses_master row is read by ordinal as the registration
        ' number. The form assumes that table holds a single dealer record.
        bname = _assessDataSet.Tables(0).Rows(0).Item(23)

        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        ostr = ostr & bname
        addline(ostr)

        addline(" ")


        ' Column 14 of the same first row is printed as the name and style of business, padded to
        ' 50 characters.
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)

        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff

        addline("Name & style of business  : " & bname)

        ' Maps the month name in PrintfC1t to its calendar month number, from 4 for April through
        ' 3 for March.
        If PrintfC1t = "April" Then _periodMonth = 4
        If PrintfC1t = "May" Then _periodMonth = 5
        If PrintfC1t = "June" Then _periodMonth = 6
        If PrintfC1t = "July" Then _periodMonth = 7
        If PrintfC1t = "August" Then _periodMonth = 8
        If PrintfC1t = "September" Then _periodMonth = 9
        If PrintfC1t = "October" Then _periodMonth = 10
        If PrintfC1t = "November" Then _periodMonth = 11
        If PrintfC1t = "December" Then _periodMonth = 12
        If PrintfC1t = "January" Then _periodMonth = 1
        If PrintfC1t = "February" Then _periodMonth = 2
        If PrintfC1t = "March" Then _periodMonth = 3

        ' A non-empty PrintfC1t replaces the month number with PeriodOneIndex + 21. A non-empty
        ' PrintfC2t is tested last, so PeriodTwoIndex + 51 wins whenever both are filled.
        If PrintfC1t <> "" Then _periodMonth = PeriodOneIndex + 21
        If PrintfC2t <> "" Then _periodMonth = PeriodTwoIndex + 51


        ' retperiod turns the period code into an array whose first two elements are printed as
        ' the From and To bounds of the tax period.
        marr = retperiod(_periodMonth)

        bname = BoldOn & UnderlineOn & marr(0) & UnderlineOff & BoldOff
        bname1 = BoldOn & UnderlineOn & marr(1) & UnderlineOff & BoldOff
        addline("Tax Period                : From " & bname & " To " & bname1)

        ' bdate is the period start in the form retmdy returns. Godown rows are matched against it
        ' after AdjustCheckDate has normalised their fromdate.
        bdate = retmdy(marr(0))
        addline(" ")
        found = 0
        RecPrint = False
        ' Outer loop over branches. For each branch the inner loop scans every godown row, so the
        ' cost is branches times godown rows.
        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessesBindingSource.Count - 1
                found = 0
                ' Rows are indexed by the binding source Position, which equals the table row
                ' index only because the binding source has no sort or filter.
                branchId = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("branchid")

                If _bindingSource.Count > 0 Then
                    _bindingSource.MoveFirst()
                    ' The serial number restarts at 1 for each branch's list.
                    serialNo = 0
                    For godownIndex = 0 To _bindingSource.Count - 1
                        ' AdjustCheckDate works on the shared checkdate field, so it must be
                        ' assigned just before the call. The adjusted value is what gets compared
                        ' with bdate.
                        checkdate = retmdy(_dataSet.Tables(0).Rows(_bindingSource.Position).Item("fromdate"))
                        AdjustCheckDate()
                        If checkdate = bdate Then
                            godownBranchId = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("branchid")

                            If branchId = godownBranchId Then
                                ' A row is printed only when its fromdate, branchid and the
                                ' branch's godyn flag "Yes" all match.
                                If _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("godyn") = "Yes" Then

                                    ' found starts at 0 for each branch, so the godown heading,
                                    ' address and column header print once, before that branch's
                                    ' first matching row.
                                    If found = 0 Then
                                        addline(" ")
                                        ' The godown number is the branch's position in the
                                        ' branches table plus one, not a count of printed godowns.
                                        ' The third branch prints as Godown No. 3 even if the
                                        ' first two had no rows.
                                        addline(BoldOn & "Godown No." & padright((_rowIndex + 1).ToString, 7) & BoldOff)
                                        addline(" ")
                                        addline("Address")


                                        ' Column 2 of the branch row holds the multi-line address,
                                        ' split into at most three lines below.
                                        bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(2)
                                        sname(0) = ""
                                        sname(1) = ""
                                        sname(2) = ""
                                        _lineIndex = 0
                                        For _charIndex = 1 To bname.Length
                                            If Mid(bname, _charIndex, 1) = vbCr Then
                                                _charIndex = _charIndex + 2
                                                _lineIndex = _lineIndex + 1
                                                If _lineIndex = 3 Then Exit For
                                                sname(_lineIndex) = ""
                                            End If
                                            sname(_lineIndex) = sname(_lineIndex) & Mid(bname, _charIndex, 1)
                                        Next _charIndex

                                        ostr = padright(sname(0), 40)
                                        addline(ostr)
                                        addline(padright(sname(1), 40))
                                        addline(padright(sname(2), 40))

                                        addline(" ")
                                        addline(" ")
                                        addline(" ")
                                        ' The condensed-mode rule is 133 characters wide, matching
                                        ' the widths of the column header and data lines below.
                                        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
                                        addline(CondenceOn & "Sr.    Name of Commodity                                    HSN Code                         Quantity                     approximate" & CondenceOff)
                                        addline(CondenceOn & "No.                                                                           Opening    Incoming    Outgoing     Closing    Value of" & CondenceOff)
                                        addline(CondenceOn & "                                                                              balance  during the  during the     balance     closing" & CondenceOff)
                                        addline(CondenceOn & "                                                                                       tax period  tax period                 balance" & CondenceOff)
                                        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)

                                        found = found + 1
                                    End If
                                    serialNo = serialNo + 1
                                    ' Column widths are 7 for the serial number, 54 for the name,
                                    ' 12 for HSN, and 12 for each numeric column, right-aligned
                                    ' with PadLeft so the figures line up under the headings.
                                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("name")
                                    bname = padright(bname, 54)

                                    bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("hsncode")
                                    bname1 = padright(bname1, 12)
                                    bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("opnbal")
                                    bname2 = bname2.PadLeft(12)
                                    bname3 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("intax")
                                    bname3 = bname3.PadLeft(12)
                                    bname4 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("outtax")
                                    bname4 = bname4.PadLeft(12)
                                    bname5 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("clsbal")
                                    bname5 = bname5.PadLeft(12)
                                    bname6 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("apprxval")
                                    bname6 = bname6.PadLeft(12)
                                    addline(CondenceOn & padright(serialNo.ToString, 7) & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & CondenceOff)

                                    ' RecPrint records that at least one row printed in any
                                    ' branch; it decides below whether an empty template is
                                    ' needed.
                                    RecPrint = True
                                End If
                            End If
                        End If
                        ' MoveNext runs on every inner pass, matched or not, so Position stays
                        ' equal to godownIndex.
                        _bindingSource.MoveNext()
                    Next godownIndex
                End If
                _assessesBindingSource.MoveNext()
                ' After each branch, the one whose header was printed is closed with a rule line.
                If found = 1 Then
                    addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
                End If
            Next _rowIndex
        End If

        ' With no matching row anywhere, an empty godown block and column header are printed, and
        ' AddUserMsg fills the table body so the form is still produced.
        If RecPrint = False Then
            addline(" ")
            addline(BoldOn & "Godown No." & BoldOff)
            addline(" ")
            addline("Address")
            addline(" ")
            addline(" ")
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "Sr.    Name of Commodity                                    HSN Code                         Quantity                     approximate" & CondenceOff)
            addline(CondenceOn & "No.                                                                           Opening    Incoming    Outgoing     Closing    Value of" & CondenceOff)
            addline(CondenceOn & "                                                                              balance  during the  during the     balance     closing" & CondenceOff)
            addline(CondenceOn & "                                                                                       tax period  tax period                 balance" & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            AddUserMsg(True)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)

        End If

        ' found still holds the last branch's value here, so this rule prints only when the last
        ' branch printed rows.
        If found = 1 Then
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        End If
        addline(" ")

        addline(" ")
        addline(" ")
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
        ' The declaration takes the signatory name from Printft3t, the place from Printft2t, the
        ' date from Printft1t and the status from Printft4t. Each is bold, underlined and padded
        ' to a fixed width so the fields keep their layout.
        bname = Printft3t

        bname = BoldOn & UnderlineOn & padright(bname, 44) & UnderlineOff & BoldOff

        addline("     I " & bname & " (name of CAPITALS ), hereby")

        addline("declare that the contents of the above lists and  tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")

        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")

        addline(" ")

        bname = Printft1t

        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        bname1 = Printft3t

        bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff


        addline("Date  : " & bname & Space(10) & "Name   : " & bname1)
        addline(" ")
        bname = Printft4t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline(Space(23) & Space(10) & "Status : " & bname)
        addline(" ")
        addline("Note : An authorised person alone shall sign each  page of  this  list. A  list")

        addline("       signed by any  person  not  authorised or  an  unsigned  list  shall  be")

        addline("       treated as invalid.")

    End Sub
    ''' <summary>
    ''' Normalises checkdate to the start of its reporting block so that it can equal the period
    ''' start. In monthly mode, any first-of-month in a quarter maps to the quarter's first month;
    ''' with FinancialYear 2023, 01/08/2023 becomes 01/07/2023. In quarterly mode, April and July
    ''' map to April, and October and January map to October. Any other date is left unchanged.
    ''' </summary>
    Public Sub AdjustCheckDate()
        If Aselrettype = AselMon Or UCase(Eptype) = "MONTHLY" Then

            ' Dates are written day/month/year and passed through retmdy, so the comparison uses
            ' the same form as checkdate.
            If checkdate = retmdy("01/04/" & FinancialYear) Or checkdate = retmdy("01/05/" & FinancialYear) Or checkdate = retmdy("01/06/" & FinancialYear) Then
                checkdate = retmdy("01/04/" & FinancialYear)
            ElseIf checkdate = retmdy("01/07/" & FinancialYear) Or checkdate = retmdy("01/08/" & FinancialYear) Or checkdate = retmdy("01/09/" & FinancialYear) Then
                checkdate = retmdy("01/07/" & FinancialYear)

            ElseIf checkdate = retmdy("01/10/" & FinancialYear) Or checkdate = retmdy("01/11/" & FinancialYear) Or checkdate = retmdy("01/12/" & FinancialYear) Then
                checkdate = retmdy("01/10/" & FinancialYear)
            ElseIf checkdate = retmdy("01/01/" & FinancialYear + 1) Or checkdate = retmdy("01/02/" & FinancialYear + 1) Or checkdate = retmdy("01/03/" & FinancialYear + 1) Then
                checkdate = retmdy("01/01/" & FinancialYear + 1)
            End If
        ElseIf Aselrettype = AselQ Or UCase(Eptype) = "QUARTERLY" Then
            If checkdate = retmdy("01/04/" & FinancialYear) Or checkdate = retmdy("01/07/" & FinancialYear) Then
                checkdate = retmdy("01/04/" & FinancialYear)
            ElseIf checkdate = retmdy("01/10/" & FinancialYear) Or checkdate = retmdy("01/01/" & FinancialYear + 1) Then
                checkdate = retmdy("01/10/" & FinancialYear)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Prints FORM 207 challans. Each challan selected gives four copies (original, duplicate,
    ''' triplicate, quadriplicate), each with its own heading and a body from main207. When nothing
    ''' is selected, a blank set of four copies is printed.
    ''' </summary>
    Public Sub report207()
        On Error Resume Next
        Dim sname(2) As String

        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        ' Unless PFlagRep is "ID", challans are chosen by fromdate, using the monthly value when
        ' PrintfRd1c is set or the quarterly value when PrintfRd2c is set. With "ID", a single
        ' challan is chosen by ChallanId.
        If PFlagRep <> "ID" Then
            If PrintfRd1c = True Then
                cmd.CommandText = "select * from challan where [fromdate]= ?"
                ' OLE DB binds "?" placeholders by position, not by name. If(x, String.Empty)
                ' substitutes an empty string when the period value is Nothing, and that matches
                ' no fromdate.
                cmd.Parameters.AddWithValue("?", If(monthly(PrintfC1t), String.Empty))
                cmd.ExecuteNonQuery()

            ElseIf PrintfRd2c = True Then
                cmd.CommandText = "select * from challan where [fromdate]= ?"
                cmd.Parameters.AddWithValue("?", If(quater(PrintfC2t), String.Empty))
                cmd.ExecuteNonQuery()
            End If
        Else
            cmd.CommandText = "select * from challan where [challanid]= ?"
            ' With a Nothing ChallanId, the empty string is bound instead, and any challan lookup
            ' that finds nothing falls into the blank-form branch.
            cmd.Parameters.AddWithValue("?", If(ChallanId, String.Empty))
            cmd.ExecuteNonQuery()
        End If

        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "challan")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "challan"

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        ' assesses_master is loaded alongside the challans to supply dealer details to the printed
        ' form.
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"


        ' With no challan rows, the four copies are still produced so a blank form can be filled
        ' by hand. A page break comes before every copy except the first.
        If _bindingSource.Count = 0 Then
            For _rowIndex = 1 To 4
                If _rowIndex > 1 Then putpagebreak()
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                ' _rowIndex 1 to 4 selects the copy label and its destination line.
                Select Case _rowIndex
                    Case 1
                        addline(BoldOn & padcentre("ORIGINAL", 78) & BoldOff)
                        addline(BoldOn & padcentre("(For the Payer)", 78) & BoldOff)
                    Case 2
                        addline(BoldOn & padcentre("DUPLICATE", 78) & BoldOff)
                        addline(BoldOn & padcentre("(Send to the CTO)", 78) & BoldOff)
                    Case 3
                        addline(BoldOn & padcentre("TRIPLICATE", 78) & BoldOff)
                        addline(BoldOn & padcentre("(For the Treasury)", 78) & BoldOff)
                    Case 4
                        addline(BoldOn & padcentre("QUADRIPLICATE", 78) & BoldOff)
                        addline(BoldOn & padcentre("(Send by Treasury to CTO)", 78) & BoldOff)
                End Select

                main207()

            Next
        End If
        ' Each challan gets its four copies in order, with a page break between copies and before
        ' each new challan after the first. addtoplines runs only before the original copy.
        If _bindingSource.Count > 0 Then
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1

                If _rowIndex > 0 Then
                    putpagebreak()
                End If
                addtoplines(PSTop, str, PSLines, pstopm)
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("ORIGINAL", 78) & BoldOff)
                addline(BoldOn & padcentre("(For the Payer)", 78) & BoldOff)

                ' The binding source is not moved between the four main207 calls, so every copy in
                ' one iteration runs with the same current challan position.
                main207()

                putpagebreak()

                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("DUPLICATE", 78) & BoldOff)
                addline(BoldOn & padcentre("(Send to the CTO)", 78) & BoldOff)

                main207()
                putpagebreak()

                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("TRIPLICATE", 78) & BoldOff)
                addline(BoldOn & padcentre("(For the Treasury)", 78) & BoldOff)

                main207()

                putpagebreak()

                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("QUADRIPLICATE", 78) & BoldOff)
                addline(BoldOn & padcentre("(Send by Treasury to CTO)", 78) & BoldOff)
                main207()

                ' Advancing only after all four copies keeps one challan per set of copies. The
                ' For loop bound makes MoveNext run once per challan row.
                _bindingSource.MoveNext()
            Next
        End If

    End Sub

End Class
