' Builds fixed-width text lines for printed tax forms, mainly the inventory list FORM 201C, plus a
' 78-column table printer for commission rows. The shared class fields are filled by opncon201a or
' report201C from a per-year, per-dealer database file. These fields are an OleDb connection plus
' commands, adapters, DataSets and BindingSources. The report routines then walk those binding
' sources and pass each formatted line to addline. retperiod turns a month or period code into
' from/to date strings in day/month/year order, and retmdy normalises such strings so stock rows
' can be matched against the period start. report201C reads PrintfC1t, PrintfC2t, the challan
' indices and the Printft*t fields, so these must be set before it runs.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Prints each row of PercArr as one line between two 78-dash rules, reading slots 1 to 5 of
    ''' each row and ignoring slot 0. TotVal and TotalTax2 are only ever added to, never reset, so a
    ''' caller must zero them before a fresh run.
    ''' </summary>
    Public Sub Rep201Comm(ByVal PercArr As Array)

        addline("-".PadRight(78, "-"))

        For _rowIndex = 0 To PercArr.Length - 1
            ' The name is cut to 36 characters and padded to 37, so at least one space separates
            ' it from the first right-aligned column. The widths 37+12+6+11+12 add up to the
            ' 78-column rule width.
            bname = Mid(PercArr(_rowIndex)(1), 1, 36).PadRight(37)
            bname1 = (PercArr(_rowIndex)(2)).ToString.PadLeft(12)
            bname2 = (PercArr(_rowIndex)(3)).ToString.PadLeft(6)
            bname3 = (PercArr(_rowIndex)(4)).ToString.PadLeft(11)
            bname4 = (PercArr(_rowIndex)(5)).ToString.PadLeft(12)
            ' Val reads only leading numeric text and returns 0 for text it cannot parse, so a
            ' blank cell adds nothing instead of failing; "1250.50" adds 1250.5.
            TotVal += Val(PercArr(_rowIndex)(2).ToString)
            TotalTax2 += Val(PercArr(_rowIndex)(4).ToString)
            addline(bname + bname1 + bname2 + bname3 + bname4)
        Next
        addline("-".PadRight(78, "-"))

    End Sub

    '''''added for round off
    Public Function valconvert(ByVal dval As String) As String
        ' Two-decimal rounding is the result when no option row is loaded, and also when optn
        ' holds a value other than 0, 1 or 2.
        valconvert = Math.Round(Val(dval), 2)

        ' The optn field of the first AsPathDs row picks whole-number rounding: 1 rounds up, 0
        ' rounds down, 2 rounds to nearest. For "12.3" these give 13, 12 and 12; for "-12.3"
        ' ceiling gives -12.
        If ASPathBi.Count > 0 Then
            If AsPathDs.Tables(0).Rows(0)("optn") = 1 Then
                valconvert = Math.Ceiling(Val(dval))
            ElseIf AsPathDs.Tables(0).Rows(0)("optn") = 0 Then
                valconvert = Math.Floor(Val(dval))
            ElseIf AsPathDs.Tables(0).Rows(0)("optn") = 2 Then
                ' Math.Round without a mode rounds halves to the even neighbour, so "2.5" becomes
                ' 2 and "3.5" becomes 4.
                valconvert = Math.Round(Val(dval))
            End If
        End If
    End Function

    ''' <summary>
    ''' Replaces every shared data field and loads assesses_master, owner, sales and Sales_comm,
    ''' each into its own DataSet with a BindingSource. It reuses cmd/_adapter/_dataSet and the
    ''' _assess* fields, which report201C fills with godown and branches, so calling one routine
    ''' replaces the other's tables.
    ''' </summary>
    Public Sub opncon201a()
        closeconnection()
        _connection = New OleDbConnection
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        ' ConnectionString can only be changed while the connection is closed; Close on a new
        ' connection does nothing.
        _connection.Close()
        ' The path is built from StrDataDir, FinancialYear and DealerID, so each dealer and year
        ' has its own database file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        ' Each DataSet holds only this one table, which is why later code can index Tables(0).
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerData, "owner")
        _ownerSource.DataSource = _ownerData
        _ownerSource.DataMember = "owner"

        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from sales"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "sales")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "sales"

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from Sales_comm"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Sales_comm")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "Sales_comm"

    End Sub


    ''' <summary>
    ''' Maps a period code to a two-element array of dd/MM/yyyy strings. Codes 1-12 are months,
    ''' 21-24 are quarters, 51-52 are half years, and 13 and 25 are the whole year. April to
    ''' December use FinancialYear itself, and January to March use the next year. If FinancialYear
    ''' is Y, code 24 gives 01/01/(Y+1) to 31/03/(Y+1).
    ''' </summary>
    Public Function retperiod(ByVal mon As Integer) As Array

        Dim fdate, tdate As String
        Dim marr(1) As String

        Select Case mon
            Case 1  'Jan
                ' CDbl then CStr adds one to the year held as text; a non-numeric FinancialYear
                ' raises a conversion error here.
                fdate = "01/01/" + CStr(CDbl(FinancialYear) + 1)
                tdate = "31/01/" + CStr(CDbl(FinancialYear) + 1)
            Case 2  'Feb
                fdate = "01/02/" + CStr(CDbl(FinancialYear) + 1)
                tdate = "28/02/" + CStr(CDbl(FinancialYear) + 1)
                ' February ends on the 29th whenever the following year divides by 4, and on the
                ' 28th otherwise.
                If ((CDbl(FinancialYear) + 1) Mod 4 = 0) Then
                    tdate = "29/02/" + CStr(CDbl(FinancialYear) + 1)
                End If
            Case 3   'Mar
                fdate = "01/03/" + CStr(CDbl(FinancialYear) + 1)
                tdate = "31/03/" + CStr(CDbl(FinancialYear) + 1)
            Case 4   'apr
                fdate = "01/04/" + FinancialYear
                tdate = "30/04/" + FinancialYear
            Case 5   'may
                fdate = "01/05/" + FinancialYear
                tdate = "31/05/" + FinancialYear
            Case 6   'jun
                fdate = "01/06/" + FinancialYear
                tdate = "30/06/" + FinancialYear
            Case 7   'jul
                fdate = "01/07/" + FinancialYear
                tdate = "31/07/" + FinancialYear
            Case 8   'aug
                fdate = "01/08/" + FinancialYear
                tdate = "31/08/" + FinancialYear
            Case 9   'sep
                fdate = "01/09/" + FinancialYear
                tdate = "30/09/" + FinancialYear
            Case 10   'oct
                fdate = "01/10/" + FinancialYear
                tdate = "31/10/" + FinancialYear
            Case 11   'nov
                fdate = "01/11/" + FinancialYear
                tdate = "30/11/" + FinancialYear
            Case 12   'decr
                fdate = "01/12/" + FinancialYear
                tdate = "31/12/" + FinancialYear
            Case 21  'for 1st
                fdate = "01/04/" + FinancialYear
                tdate = "30/06/" + FinancialYear
            Case 22  'for 2nd
                fdate = "01/07/" + FinancialYear
                tdate = "30/09/" + FinancialYear
            Case 23  '3rd
                fdate = "01/10/" + FinancialYear
                tdate = "31/12/" + FinancialYear
            Case 24  '4
                fdate = "01/01/" + CStr(CDbl(FinancialYear) + 1)
                tdate = "31/03/" + CStr(CDbl(FinancialYear) + 1)
            Case 51  '1 half
                fdate = "01/04/" + FinancialYear
                tdate = "30/09/" + FinancialYear
            Case 52  '2 half
                fdate = "01/10/" + FinancialYear
                tdate = "31/03/" + CStr(CDbl(FinancialYear) + 1)
            Case 13
                fdate = "01/04/" + FinancialYear
                tdate = "31/03/" + CStr(CDbl(FinancialYear) + 1)
            Case 25
                fdate = "01/04/" + FinancialYear
                tdate = "31/03/" + CStr(CDbl(FinancialYear) + 1)
        End Select
        ' A code not listed above leaves both strings unassigned, so the array holds Nothing in
        ' both slots.
        marr(0) = fdate
        marr(1) = tdate
        Return marr

    End Function

    ''' <summary>
    ''' Normalises a date string so two dates can be compared as text. When OldDateFormat is
    ''' "MM/dd/yyyy", characters 4-5, then 1-2, then 7-10 are taken, swapping day and month. For
    ''' example, "05/11/yyyy" becomes "11/05/yyyy". This requires a zero-padded day and month. The
    ''' string is then parsed by CDate and written back by CStr, both under the current culture.
    ''' </summary>
    Public Function retmdy(ByVal datestr As String) As String
        ' If CDate fails, the assignment is skipped and the default Date value is converted
        ' instead, so any two unparseable inputs compare equal.
        On Error Resume Next
        Dim tstr As String = ""
        'maintain date format mm/dd/yyyy for date asmt

        If OldDateFormat = "MM/dd/yyyy" Then
            tstr = Mid(datestr, 4, 2)
            tstr = tstr + "/"
            tstr = tstr + Mid(datestr, 1, 2)
            tstr = tstr + "/"
            tstr = tstr + Mid(datestr, 7, 4)
        Else
            tstr = datestr
        End If

        Dim ddate As Date
        ddate = CDate(tstr)
        Return CStr(ddate)
    End Function

    ''' <summary>
    ''' Writes FORM 201C: a header from assesses_master, the tax period, one table of stock rows per
    ''' godown-enabled branch whose fromdate equals the period start, and a declaration block.
    ''' Errors anywhere are skipped by On Error Resume Next, so a failing statement leaves its
    ''' target unchanged and printing continues.
    ''' </summary>
    Public Sub report201C()
        On Error Resume Next
        Dim lineadd As Integer
        Dim stockRow, stockBranchId, serialNo As Integer

        Dim larr(2) As String

        ' Resets the line and page counters before a new report, ahead of Initialize and the
        ' top-of-page lines.
        PSLines = 0
        count = 1
        countline = 0

        Initialize()

        ' This sequence loads godown (stock rows) into cmd/_adapter/_dataSet and branches into the
        ' _assess* fields. It also reloads assesses_master and owner, all over one connection.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()


        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from godown"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "godown")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "godown"

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from branches"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "branches")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "branches"

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerData, "owner")
        _ownerSource.DataSource = _ownerData
        _ownerSource.DataMember = "owner"

        ' Top-of-page lines are written first, so every body line below follows them.
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + "FORM 201C" + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(padcentre("[List of Inventory]", 78))
        addline(padcentre("[See sub-rule (2)of rule 19]", 78))

        addline(" ")
        ostr = "Balance of stock at the end of the tax period ending on"
        addline(BoldOn + ostr + BoldOff)
        ostr = "Registration Certificate No: "

        ' Column positions are fixed: column 23 of the first assesses_master row is printed as the
        ' registration number and column 14 as the business name, so the table's column order
        ' matters.
        bname = _assessesDataSet.Tables(0).Rows(0)(23)
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        ostr = ostr + bname
        addline(ostr)

        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(0)(14)
        bname = BoldOn + UnderlineOn + padright(bname, 50) + UnderlineOff + BoldOff
        addline("Name & style of business  : " + bname)


        'printing the period
        If PrintfC1t = "April" Then
            _periodMonth = 4
        ElseIf PrintfC1t = "May" Then
            _periodMonth = 5
        ElseIf PrintfC1t = "June" Then
            _periodMonth = 6
        ElseIf PrintfC1t = "July" Then
            _periodMonth = 7
        ElseIf PrintfC1t = "August" Then
            _periodMonth = 8
        ElseIf PrintfC1t = "September" Then
            _periodMonth = 9
        ElseIf PrintfC1t = "October" Then
            _periodMonth = 10
        ElseIf PrintfC1t = "November" Then
            _periodMonth = 11
        ElseIf PrintfC1t = "December" Then
            _periodMonth = 12
        ElseIf PrintfC1t = "January" Then
            _periodMonth = 1
        ElseIf PrintfC1t = "February" Then
            _periodMonth = 2
        ElseIf PrintfC1t = "March" Then
            _periodMonth = 3
        End If

        If PrintfC1t <> "" Then
            _periodMonth = Challan1Index + 21
        End If

        If PrintfC2t <> "" Then
            _periodMonth = Challan2Index + 51
        End If

        ' If neither text is set, _periodMonth keeps whatever value the field already held.
        marr = retperiod(_periodMonth)

        bname = BoldOn + UnderlineOn + marr(0) + UnderlineOff + BoldOff
        bname1 = BoldOn + UnderlineOn + marr(1) + UnderlineOff + BoldOff
        addline("Tax Period                : From " + bname + " To " + bname1)

        ' bdate is the normalised period start; a stock row is printed only if its fromdate, after
        ' retmdy and AdjustCheckDate, gives the same string.
        bdate = retmdy(marr(0))

        addline(" ")

        found = 0
        RecPrint = False

        ' For each branch, every godown row is scanned. Both loops index Tables(0).Rows by the
        ' BindingSource Position, which they move with MoveFirst and MoveNext, so Position must
        ' match the row index.
        If _assessBinding.Count > 0 Then
            _assessBinding.MoveFirst()
            For _rowIndex = 0 To _assessBinding.Count - 1
                ' found is reset per branch, so the godown header and table heading print once for
                ' each branch with at least one matching row.
                found = 0

                lineadd = _assessDataSet.Tables(0).Rows(_assessBinding.Position)("branchid")
                If _bindingSource.Count > 0 Then
                    _bindingSource.MoveFirst()
                    serialNo = 0
                    For stockRow = 0 To _bindingSource.Count - 1

                        checkdate = retmdy(_dataSet.Tables(0).Rows(_bindingSource.Position)("fromdate"))
                        AdjustCheckDate()

                        If checkdate = bdate Then
                            stockBranchId = _dataSet.Tables(0).Rows(_bindingSource.Position)("branchid")
                            If lineadd = stockBranchId Then
                                'godown y
                                If _assessDataSet.Tables(0).Rows(_assessBinding.Position)("godyn") = "Yes" Then

                                    If found = 0 Then
                                        addline(" ")
                                        ' The godown number is the branch loop index plus one, so
                                        ' branches skipped for godyn or for having no matching
                                        ' rows leave gaps in the numbering.
                                        addline(BoldOn + "Godown No." + padright((_rowIndex + 1).ToString(), 7) + BoldOff)
                                        addline(" ")
                                        addline("Address")
                                        bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position)("branchname").ToString
                                        If bname.Trim <> "" Then
                                            addline(bname)
                                        End If
                                        ' Column 2 of the branch row holds a multi-line address,
                                        ' split into at most three lines on carriage returns. At a
                                        ' CR the index jumps two places, over the CR and the next
                                        ' character, and the character it lands on starts the new
                                        ' line. For example, "A" CR LF "B" gives "A" and "B". A
                                        ' third line break stops the split.
                                        bname = (_assessDataSet.Tables(0).Rows(_assessBinding.Position)(2))
                                        larr(0) = ""
                                        larr(1) = ""
                                        larr(2) = ""
                                        AddressLineIndex = 0
                                        For CharIndex = 1 To bname.Length
                                            If Mid(bname, CharIndex, 1) = vbCr Then
                                                CharIndex = CharIndex + 2
                                                AddressLineIndex = AddressLineIndex + 1
                                                If AddressLineIndex = 3 Then
                                                    Exit For
                                                End If
                                                larr(AddressLineIndex) = ""
                                            End If
                                            larr(AddressLineIndex) += Mid(bname, CharIndex, 1)
                                        Next
                                        ostr = padright(larr(0), 40)
                                        addline(ostr)
                                        If larr(1).Trim <> "" Then
                                            addline(padright(larr(1), 40))
                                        End If
                                        If larr(2).Trim <> "" Then
                                            addline(padright(larr(2), 40))
                                        End If
                                        addline(" ")
                                        addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
                                        addline(CondenceOn + "Sr.    Name of Commodity                                    HSN Code                         Quantity                     Approximate" + CondenceOff)
                                        addline(CondenceOn + "No.                                                                           Opening    Incoming    Outgoing     Closing    Value of" + CondenceOff)
                                        addline(CondenceOn + "                                                                              balance  during the  during the     balance     closing" + CondenceOff)
                                        addline(CondenceOn + "                                                                                       tax period  tax period                 balance" + CondenceOff)
                                        addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
                                        found += 1
                                    End If

                                    ' serialNo was reset to 0 before this branch's scan, so
                                    ' numbering restarts at 1 for each godown.
                                    serialNo = serialNo + 1
                                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("name")
                                    ' Text columns are left-aligned and quantities right-aligned
                                    ' in 12 characters. The widths 7+54+12+5×12 give the
                                    ' 133-column condensed width of the rules.
                                    bname = padright(bname, 54)
                                    bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("hsncode")
                                    bname1 = padright(bname1, 12)
                                    bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position)("opnbal")
                                    bname2 = bname2.PadLeft(12)
                                    bname3 = _dataSet.Tables(0).Rows(_bindingSource.Position)("intax")
                                    bname3 = bname3.PadLeft(12)
                                    bname4 = _dataSet.Tables(0).Rows(_bindingSource.Position)("outtax")
                                    bname4 = bname4.PadLeft(12)
                                    bname5 = _dataSet.Tables(0).Rows(_bindingSource.Position)("clsbal")
                                    bname5 = bname5.PadLeft(12)
                                    bname6 = _dataSet.Tables(0).Rows(_bindingSource.Position)("apprxval")
                                    bname6 = bname6.PadLeft(12)
                                    addline(CondenceOn + padright(serialNo.ToString, 7) + bname + bname1 + bname2 + bname3 + bname4 + bname5 + bname6 + CondenceOff)
                                    RecPrint = True
                                End If
                            End If
                        End If
                        ' The binding moves for every row, matched or not, so Position stays in
                        ' step with stockRow.
                        _bindingSource.MoveNext()
                    Next
                End If
                _assessBinding.MoveNext()
                ' A closing rule ends this branch's table only when its header was printed.
                If found = 1 Then
                    addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
                End If
            Next
        End If
        ' When no row matched in any branch, an empty godown block with the table heading and the
        ' AddUserMsg output is printed instead.
        If RecPrint = False Then

            addline(" ")
            addline(BoldOn + "Godown No." + BoldOff)
            addline(" ")
            addline("Address")
            addline(" ")
            addline(" ")
            addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
            addline(CondenceOn + "Sr.    Name of Commodity                                    HSN Code                         Quantity                     approximate" + CondenceOff)
            addline(CondenceOn + "No.                                                                           Opening    Incoming    Outgoing     Closing    Value of" + CondenceOff)
            addline(CondenceOn + "                                                                              balance  during the  during the     balance     closing" + CondenceOff)
            addline(CondenceOn + "                                                                                       tax period  tax period                 balance" + CondenceOff)
            addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)

            AddUserMsg(True, "MELVIZA")

            addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)

        End If

        ' found still holds the last branch's value here, so this rule follows the one written
        ' inside the loop when that branch printed rows.
        If found = 1 Then
            addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
        End If
        addline(" ")
        addline(" ")
        addline(" ")
        addline(BoldOn + padcentre(UnderlineOn + "DECLARATION" + UnderlineOff, 78) + BoldOff)

        addline(" ")

        ' The declaration takes the name from Printft3t, the place from Printft2t, the date from
        ' Printft1t and the status from Printft4t, each bold, underlined and padded to a fixed
        ' width.
        bname = Printft3t
        bname = BoldOn + UnderlineOn + padright(bname, 44) + UnderlineOff + BoldOff
        addline("     I " + bname + " (name of CAPITALS ), hereby")
        addline("declare that the contents of the above lists and  tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")

        bname = Printft2t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline("Place : " + bname + Space(10) + "Full signature of the authorised signatory")
        addline(" ")

        bname = Printft1t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        bname1 = Printft3t
        bname1 = BoldOn + UnderlineOn + padright(bname1, 36) + UnderlineOff + BoldOff
        addline("Date  : " + bname + Space(10) + "Name   : " + bname1)

        addline(" ")

        bname = Printft4t
        bname = BoldOn + UnderlineOn + padright(bname, 36) + UnderlineOff + BoldOff
        addline(Space(23) + Space(10) + "Status : " + bname)
        addline(" ")
        addline("Note : An authorised person alone shall sign each  page of  this  list. A  list")
        addline("       signed by any  person  not  authorised or  an  unsigned  list  shall  be")
        addline("       treated as invalid.")

    End Sub
End Class
