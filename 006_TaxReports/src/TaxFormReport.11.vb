' Builds the printable text of forms 101A and 101B line by line into the shared str buffer, with
' PSLines marking the slot to write and countline feeding the page-break checks. addline and
' details are the two ways text enters that buffer. opncon101 and opncon101AB open the Jet
' assessee database for the current FinancialYear and DealerID and fill DataSets and
' BindingSources from its tables. Each report resets PSLines, calls InitializeReport, loads data
' through opncon101AB and prints its heading. It then walks the branches table and prints one
' entry per matching row, or one blank entry when none match.
Partial Public Class TaxFormReport


    ' ---- 10 / 12 CPI AND OTHER VARIABLES USED IN REPORT


    Public Overridable Sub addline(ByVal instr As String)
        ' Grows the buffer so index PSLines exists before writing, and Preserve keeps every
        ' earlier line. After the call PSLines points one past the last written slot, so the upper
        ' bound is PSLines - 1 until the next call grows it again.
        ReDim Preserve str(PSLines)

        ' An empty line is stored as a single space, so every slot written here holds at least one
        ' character.
        If instr = "" Then
            instr = " "
        End If


        ' Only the line in slot 0 carries the Init1 and PsLpinch prefix, and only when
        ' PageBreakSetting differs from "FALSE".
        If PSLines = 0 And PageBreakSetting <> "FALSE" Then
            str(PSLines) = Init1 + PsLpinch + instr
        Else
            str(PSLines) = instr
        End If
        ' The counters move only after the text is stored. chkpagebreak then runs with the updated
        ' PSLines and countline.
        bnameclear()
        PSLines += 1
        countline += 1
        chkpagebreak()

    End Sub


    ''' <summary>
    ''' Returns the character count of the given text. A Nothing argument raises a
    ''' NullReferenceException rather than returning zero.
    ''' </summary>
    Public Function countstr(ByVal str As String) As Integer
        Return str.Length
    End Function


    ''' <summary>
    ''' Writes one fixed-width field. With cond = 1 it opens a new buffer line that starts with
    ''' PsLeft1 spaces; with any other cond it appends to the line at the current PSLines. check = 1
    ''' right-aligns the text with PadLeft, and any other value goes through padright.
    ''' </summary>
    Public Sub details(ByVal str2 As String, ByVal val As Integer, ByVal cond As Integer, ByVal check As Integer)
        If cond = 1 Then
            ' Unlike addline, this path advances PSLines and countline before writing, and it
            ' calls checkpagebreak first rather than chkpagebreak afterwards.
            checkpagebreak()
            PSLines += 1
            countline += 1
            ReDim Preserve str(PSLines)
            ostr = str2
            If check = 1 Then
                ' PadLeft only pads and never cuts: "123" with val 6 gives "   123", while a value
                ' longer than val is kept whole and widens the line.
                str(PSLines) = Space(PsLeft1) + ostr.PadLeft(val)
            Else
                str(PSLines) = Space(PsLeft1) + padright(ostr, val)

            End If
            bnameclear()
        Else
            ' Continuation fields get no left margin and are appended directly after whatever the
            ' line already holds.
            ostr = str2
            If check = 1 Then
                str(PSLines) = str(PSLines) + ostr.PadLeft(val)
            Else

                str(PSLines) = str(PSLines) + padright(ostr, val)

            End If
            bnameclear()
        End If

    End Sub


    ''' <summary>
    ''' Loads every table the 101 forms read. All command, adapter, DataSet and BindingSource fields
    ''' are replaced by new objects first, so nothing filled by an earlier report carries into this
    ''' one.
    ''' </summary>
    Public Sub opncon101()

        closeconnection()


        _connection = New System.Data.OleDb.OleDbConnection
        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _ownerCommand = New System.Data.OleDb.OleDbCommand
        _ownerAdapter = New System.Data.OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        _bankCommand = New System.Data.OleDb.OleDbCommand
        _bankAdapter = New System.Data.OleDb.OleDbDataAdapter
        _bankDataSet = New DataSet
        _bankBindingSource = New BindingSource


        _accountsAdapter = New System.Data.OleDb.OleDbDataAdapter
        _accountDataSet = New DataSet
        _accountBindingSource = New BindingSource

        _accountsCommand = New System.Data.OleDb.OleDbCommand
        _adapterSix = New System.Data.OleDb.OleDbDataAdapter
        _dataSet6 = New DataSet
        _bindingSource6 = New BindingSource

        _command6 = New System.Data.OleDb.OleDbCommand
        _adapterSeven = New System.Data.OleDb.OleDbDataAdapter
        _dataSet7 = New DataSet
        _bindingSource7 = New BindingSource

        _command7 = New System.Data.OleDb.OleDbCommand


        ' Closing a connection that was never opened does nothing. The connection string is set
        ' while the connection is closed, and Open then connects to the assessee database for the
        ' current FinancialYear and DealerID.
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()

        cmd = New System.Data.OleDb.OleDbCommand


        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        ' ExecuteNonQuery on a select returns no rows. The rows in the DataSet come from the
        ' adapter's Fill, which runs the same query again.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        ' Each BindingSource is bound to its DataSet plus the table name given to Fill, so Count
        ' and Position on the source follow that one table.
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from owner"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "owner")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "owner"

        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from nature"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "nature")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "nature"

        _ownerCommand = New System.Data.OleDb.OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from commodities"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerDataSet, "commodities")
        _ownerBinding.DataSource = _ownerDataSet
        _ownerBinding.DataMember = "commodities"

        ' The bank list comes from a separate database under StrDataDir\Data, not the per-year
        ' folder, through _bankConnection. That connection is not recreated here, so it must
        ' already exist. It is closed first because its connection string cannot be changed while
        ' it is open.
        _bankConnection.Close()
        _bankConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + "bank_master.mdb"
        _bankConnection.Open()
        _bankCommand = New System.Data.OleDb.OleDbCommand
        _bankCommand.Connection = _bankConnection
        _bankCommand.CommandText = "select * from bank_master"
        _bankCommand.ExecuteNonQuery()
        _bankAdapter.SelectCommand = _bankCommand
        _bankAdapter.Fill(_bankDataSet, "bank_master")
        _bankBindingSource.DataSource = _bankDataSet
        _bankBindingSource.DataMember = "bank_master"

        ' BankAccts, info and otherinfo are read from the assessee database through _connection,
        ' not from the bank database.
        _accountsCommand.Connection = _connection
        _accountsCommand.CommandText = "select * from BankAccts"
        _accountsCommand.ExecuteNonQuery()
        _accountsAdapter.SelectCommand = _accountsCommand
        _accountsAdapter.Fill(_accountDataSet, "BankAccts")
        _accountBindingSource.DataSource = _accountDataSet
        _accountBindingSource.DataMember = "BankAccts"

        'Info
        _command6 = New System.Data.OleDb.OleDbCommand
        _command6.Connection = _connection
        _command6.CommandText = "select * from info"
        _command6.ExecuteNonQuery()
        _adapterSix.SelectCommand = _command6
        _adapterSix.Fill(_dataSet6, "info")
        _bindingSource6.DataSource = _dataSet6
        _bindingSource6.DataMember = "info"
        'OtherInfo
        _command7 = New System.Data.OleDb.OleDbCommand
        _command7.Connection = _connection
        _command7.CommandText = "select * from otherinfo"
        _command7.ExecuteNonQuery()
        _adapterSeven.SelectCommand = _command7
        _adapterSeven.Fill(_dataSet7, "otherinfo")
        _bindingSource7.DataSource = _dataSet7
        _bindingSource7.DataMember = "otherinfo"

    End Sub

    ''' <summary>
    ''' Opens the same assessee database as opncon101 but fills only two tables: assesses_master
    ''' into _dataSet, and branches into _assessesDataSet and _assessesBindingSource.
    ''' </summary>
    Public Sub opncon101AB()

        closeconnection()


        _connection = New System.Data.OleDb.OleDbConnection
        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New System.Data.OleDb.OleDbCommand
        _ownerAdapter = New System.Data.OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"

        _connection.Open()

        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = _connection

        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        ' Every branch row is loaded here. The split between forms 101A and 101B happens later, by
        ' testing column 7 of each row.
        _assessesCommand.CommandText = "select * from branches"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "branches")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "branches"


    End Sub

    Public Sub mainheading101A()
        ' Pads the top with PSTop blank lines, then restores PSTop from pstopm so the next heading
        ' gets the same margin. Each pass writes slot PSLines before growing the buffer, so str
        ' must already hold that index. For PSTop = 3, slots 0 to 2 become spaces and PSLines ends
        ' at 3. These lines bypass addline, so countline does not count them.
        If PSTop <> 0 Then
            While PSTop <> 0
                str(PSLines) = " "
                PSLines += 1
                ReDim Preserve str(PSLines)
                PSTop -= 1
            End While
            PSTop = pstopm
        End If

        Call MainRepHead("FORM 101A", True)
        ostr = "DETAILS OF ADDITIONAL PLACES OF BUSINESS/BRANCHES/GODOWNS IN GUJARAT STATE"
        addline(BoldOn + padcentre(ostr, 78) + BoldOff)

    End Sub

    ''' <summary>
    ''' Prints form 101A for branches whose column 7 is empty. Column 7 is the value that report101B
    ''' prints as the State Act R.C. number. When no branch qualifies, one blank template entry is
    ''' printed instead.
    ''' </summary>
    Public Sub report101A()
        ' Any runtime error, such as reading Rows(0) of an empty assesses_master table, skips only
        ' that statement. The report then carries on with whatever text the variables already
        ' hold.
        On Error Resume Next

        Dim a As Integer
        Dim bnamecheck(2) As String

        Dim row As Integer
        ' Output restarts at buffer slot 0 on every run, before the data and heading are produced.
        PSLines = 0
        count = 1

        ' ---- 10 / 12 CPI AND OTHER VARIABLES USED IN REPORT
        InitializeReport()

        Call opncon101AB()

        Call mainheading101A()

        ostr = Space(2) + "Name of the Business "

        ' The business name comes from column 14 of the first assesses_master row and is padded to
        ' 53 characters inside bold and underline codes.
        bname = _dataSet.Tables(0).Rows(0).Item(14)
        ostr += BoldOn + UnderlineOn + padright(bname, 53) + UnderlineOff + BoldOff

        Call addline(ostr)

        Dim flg As Boolean

        flg = False
        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            ' Rows are read through Position, which MoveFirst sets to 0 and each MoveNext
            ' advances, so Rows(Position) tracks _rowIndex. The new BindingSource has no sort or
            ' filter, so its positions match table row order.
            For _rowIndex = 0 To _assessesBindingSource.Count - 1

                If _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(7) = "" Then
                    flg = True
                    ' The entry number comes from the row index, not from a count of printed
                    ' entries, so skipped rows leave gaps. If only the second row qualifies, it is
                    ' numbered 02. The number is printed after a literal "0", so the twelfth row
                    ' shows as 012.
                    a = _rowIndex + 1

                    addline(Space(2) + SingleRuleLine())
                    addline(Space(2) & "0" & a & Space(2) & "Address")
                    addline(" ")
                    ' Looking up a DataRow column by name ignores case when only one column
                    ' matches, so "BRANCHNAME" here and "branchname" in report101B reach the same
                    ' column.
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("BRANCHNAME")
                    addline(Space(6) + BoldOn + UnderlineOn + bname + UnderlineOff + BoldOff)

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(2)
                    bnamecheck(0) = ""
                    bnamecheck(1) = ""
                    bnamecheck(2) = ""

                    ' Splits the address in column 2 into at most three lines. On a CR the index
                    ' jumps past the CR and the character after it, and the next line starts with
                    ' the character that follows. For "A" CR LF "B" this gives "A" and "B". A
                    ' third break ends the split, dropping any later text. The loop limit is fixed
                    ' at the starting length.
                    row = 0
                    For _charIndex = 1 To bname.Length
                        If Mid(bname, _charIndex, 1) = vbCr Then
                            _charIndex = _charIndex + 2
                            row = row + 1
                            If row = 3 Then
                                Exit For
                            Else
                                bnamecheck(row) = ""
                            End If
                        End If
                        bnamecheck(row) = bnamecheck(row) + Mid(bname, _charIndex, 1)
                    Next

                    ' All three address lines are printed even when the address has fewer, each
                    ' padded to 70 characters, so the entry always shows three underlined rows.
                    bname = bnamecheck(0)
                    bname = Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff
                    addline(bname)

                    bname = bnamecheck(1)
                    bname = Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff
                    addline(bname)


                    bname = bnamecheck(2)
                    bname = Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff
                    addline(bname)

                    addline(" ")
                    addline(" ")
                    ostr = Space(6) + "Pin Code  : "

                    ' Column 9 fills the pin code field and column 3 the telephone field, padded
                    ' through padright to widths 18 and 10 so the labels line up from entry to
                    ' entry.
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(9)
                    bname = BoldOn + UnderlineOn + padright(bname, 18) + UnderlineOff + BoldOff
                    ostr += bname
                    ostr += Space(18) + "Telephone : "

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(3)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr += bname
                    addline(ostr)
                    addline(" ")
                    addline(" ")

                    ostr = Space(6) + "Signature : "
                    ostr += "__________________"
                    ostr += Space(18) + "Date      : "

                    ' Column 6 fills the date field beside the signature rule.
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(6)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr += bname
                    addline(ostr)

                    addline(" ")

                End If
                ' MoveNext runs for every row, matching or not, so Position stays equal to
                ' _rowIndex.
                _assessesBindingSource.MoveNext()
            Next
        End If

        ' With no qualifying branch, the same layout is printed with spaces in every field, so
        ' only the underlined blanks appear.
        If Not flg Then
            addline(Space(2) + SingleRuleLine())
            addline(Space(2) + "01" + Space(2) + "Address")
            addline(" ")

            bname = Space(6) + BoldOn + UnderlineOn + padright(" ", 30) + UnderlineOff + BoldOff
            addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            addline(bname)
            addline(" ")
            addline(" ")

            bname = Space(6) + "Pin Code  : " + BoldOn + UnderlineOn + padright(" ", 18) + UnderlineOff + BoldOff
            bname1 = Space(18) + "Telephone : " + BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff

            addline(bname + bname1)

            addline(" ")
            addline(" ")
            bname = Space(6) + "Signature : __________________" + Space(18) + "Date      : "
            bname1 = BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            addline(bname + bname1)

            addline(" ")

        End If

        ' The closing rule and the note are printed in both cases.
        addline(Space(2) + SingleRuleLine())
        addline(" ")
        addline(Space(6) + "Note :- Please see overleaf to fill in the Addresses of Branch /Godowns ")
        addline(Space(14) + "located outside Gujarat State.")

    End Sub

    Public Sub mainheading101B()
        ' Uses the same top-margin padding as mainheading101A, followed by the 101B title and its
        ' centred bold subtitle.
        If PSTop <> 0 Then
            While PSTop <> 0
                str(PSLines) = " "
                PSLines += 1
                ReDim Preserve str(PSLines)
                PSTop -= 1
            End While
            PSTop = pstopm
        End If

        Call MainRepHead("FORM 101B", True)
        ostr = "ADDRESS OF BRANCHES/GODOWN LOCATED OUTSIDE GUJARAT STATE"
        addline(BoldOn + padcentre(ostr, 78) + BoldOff)

    End Sub

    ''' <summary>
    ''' Prints form 101B for branches whose column 7 is not empty. Each entry adds the state from
    ''' column 1 and the R.C. numbers from columns 7 and 8 to the address, pin, telephone and date
    ''' fields used by 101A.
    ''' </summary>
    Public Sub report101B()
        On Error Resume Next

        Dim row, a As Integer
        Dim bnamecheck(2) As String

        PSLines = 0
        count = 1

        ' variable used in REPORT
        InitializeReport()
        Call opncon101AB()

        Call mainheading101B()

        ' Advances one slot without going through addline, leaving that entry of str unset as a
        ' gap after the heading. countline is not raised and no page-break check runs for it.
        PSLines += 1
        ReDim Preserve str(PSLines)

        Dim flg As Boolean
        flg = False

        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessesBindingSource.Count - 1

                If _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(7) <> "" Then
                    flg = True
                    a = _rowIndex + 1

                    addline(Space(2) + SingleRuleLine())

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(1)
                    bname = UnderlineOn + BoldOn + padright(bname, 20) + BoldOff + UnderlineOff
                    ' The number is padded to two digits with zeros here, so row index 2 prints as
                    ' 03 and the twelfth row stays 12.
                    addline(Space(2) + a.ToString().PadLeft(2, "0"c) + Space(2) + "State " + bname)

                    addline(Space(6) + "Address : ")
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("branchname")
                    addline(Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff)

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(2)
                    bnamecheck(0) = ""
                    bnamecheck(1) = ""
                    bnamecheck(2) = ""

                    row = 0
                    ' Uses the same three-line address split as report101A: skip two characters on
                    ' each CR, and stop at a third break.
                    For _charIndex = 1 To bname.Length
                        If Mid(bname, _charIndex, 1) = vbCr Then
                            _charIndex = _charIndex + 2
                            row += 1
                            If row = 3 Then
                                Exit For
                            Else
                                bnamecheck(row) = ""
                            End If
                        End If
                        bnamecheck(row) = bnamecheck(row) + Mid(bname, _charIndex, 1)
                    Next

                    addline(Space(6) + UnderlineOn + padright(bnamecheck(0), 70) + UnderlineOff)
                    addline(Space(6) + UnderlineOn + padright(bnamecheck(1), 70) + UnderlineOff)
                    addline(Space(6) + UnderlineOn + padright(bnamecheck(2), 70) + UnderlineOff)

                    addline(" ")
                    addline(" ")

                    ostr = Space(6) + "Pin Code  : "

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(9)
                    bname = BoldOn + UnderlineOn + padright(bname, 18) + UnderlineOff + BoldOff
                    ostr += bname
                    ostr += Space(18) + "Telephone : "

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(3)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr += bname
                    addline(ostr)

                    addline(" ")
                    addline(" ")

                    ostr = Space(6) + "R.C. Number under State Act  : "

                    ' Column 7, the value that selected this row, is printed as the State Act
                    ' number, and column 8 follows as the C.S.T. Act number.
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(7)
                    bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
                    ostr += bname
                    addline(ostr)

                    ostr = Space(6) + "R.C. Number under C.S.T. Act : "

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(8)
                    bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
                    ostr += bname

                    addline(ostr)

                    addline(" ")
                    addline(" ")
                    ostr = Space(6) + "Signature : "
                    ostr += "__________________"
                    ostr += Space(18) + "Date      : "

                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item(6)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr += bname

                    addline(ostr)

                End If
                _assessesBindingSource.MoveNext()
            Next _rowIndex
        End If

        ' The blank template includes the extra state and R.C. number fields of this form, each
        ' filled with spaces under underline codes.
        If Not flg Then
            addline(Space(2) + SingleRuleLine())

            bname = UnderlineOn + BoldOn + padright(" ", 20) + BoldOff + UnderlineOff
            addline(Space(2) + "01" + Space(2) + "State" + bname)
            addline(Space(6) + "Address")

            bname = Space(6) + BoldOn + UnderlineOn + padright(" ", 30) + UnderlineOff + BoldOff
            addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            addline(bname)

            addline(" ")
            addline(" ")

            bname = Space(6) + "Pin Code  : " + BoldOn + UnderlineOn + padright(" ", 18) + UnderlineOff + BoldOff
            bname1 = Space(18) + "Telephone : " + BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            addline(bname + bname1)

            addline(" ")
            addline(" ")

            bname = Space(6) + "R.C. Number under State Act  : " + BoldOn + UnderlineOn + padright(" ", 20) + UnderlineOff + BoldOff
            addline(bname)
            bname = Space(6) + "R.C. Number under C.S.T. Act : " + BoldOn + UnderlineOn + padright(" ", 20) + UnderlineOff + BoldOff
            addline(bname)

            addline(" ")
            addline(" ")
            bname = Space(6) + "Signature : __________________" + Space(18) + "Date      : "
            bname1 = BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            addline(bname + bname1)

        End If
        ' The closing rule is printed whether or not any entries were found. Unlike report101A,
        ' this form ends without a note.
        addline(Space(2) + SingleRuleLine())

    End Sub


End Class
