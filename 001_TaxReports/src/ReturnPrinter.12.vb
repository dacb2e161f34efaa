' Builds the printable text of Forms 101A and 101B, which list a business's branch addresses. It
' does this by appending lines to the shared array str, with PSLines as the running index and
' countline as the page counter. Each report resets PSLines, calls Initialize and opncon101AB,
' prints its heading and then walks the branches rows. Rows whose column 7 is empty go to 101A and
' the rest go to 101B. If neither form finds a qualifying row, it prints one blank numbered
' template instead. addline and details are the line builders, and opncon101 loads a wider set of
' tables through the same connection fields.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Stores instr at index PSLines after ReDim Preserve grows str to that upper bound, so earlier
    ''' lines survive. It then advances PSLines, so afterwards PSLines points one past the last
    ''' filled element, which is the slot the next call will fill.
    ''' </summary>
    Public Sub addline(ByVal instr As String)
        ReDim Preserve str(PSLines)
        ' An empty input is stored as a single space, so no stored line is an empty string.
        If instr = "" Then
            instr = " "
        End If
        ' Only the element at index 0 gets the Init1 and PsLpinch prefix, and only when
        ' PageBreakFlag is not "FALSE". For example, the first call gets the prefix and every
        ' later call, with PSLines of 1 or more, does not.
        If PSLines = 0 And PageBreakFlag <> "FALSE" Then
            str(PSLines) = Init1 + PsLpinch + instr
        Else
            str(PSLines) = instr
        End If

        bnameclear()

        PSLines = PSLines + 1
        countline = countline + 1

        ' The page-break check runs after both counters have advanced, so it sees a count that
        ' includes the line just added.
        chkpagebreak()
    End Sub
    ''' <summary>
    ''' The parameter named str shadows the class-level str array inside this function, so this
    ''' returns the length of the argument and not of the array.
    ''' </summary>
    Public Function countstr(ByVal str As String) As Integer
        Return str.Length
    End Function
    ''' <summary>
    ''' When cond is 1, this starts a new line: it checks for a page break first, then advances
    ''' PSLines and countline, and writes PsLeft1 spaces followed by the padded field. Any other
    ''' cond appends the padded field to the existing str(PSLines). That element must already exist,
    ''' for example from an earlier call with cond 1.
    ''' </summary>
    Public Sub details(ByVal str2 As String, ByVal val As Integer, ByVal cond As Integer, ByVal check As Integer)
        If cond = 1 Then
            checkpagebreak()
            PSLines = PSLines + 1
            countline = countline + 1
            ReDim Preserve str(PSLines)
            ostr = str2
            ' A check of 1 right-aligns the field with PadLeft. For example, "45" with val 6
            ' becomes "    45". Any other value left-aligns it through padright. PadLeft leaves
            ' text longer than val as it is.
            If check = 1 Then
                str(PSLines) = Space(PsLeft1) + ostr.PadLeft(val)
            Else
                str(PSLines) = Space(PsLeft1) + padright(ostr, val)
            End If

            bnameclear()
        Else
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
    ''' Closes the previous connection and replaces every command, adapter, dataset and binding
    ''' source with a new one. It then fills eight tables. Seven come from the dealer's
    ''' Assesses_master.mdb: assesses_master into _dataSet, owner into _assessDataSet, nature into
    ''' _assessesDataSet, commodities into _ownerData, BankAccts, info into ReportDataSet6 and
    ''' otherinfo into ReportDataSet7. bank_master comes from a separate file.
    ''' </summary>
    Public Sub opncon101()
        closeconnection()

        _connection = New OleDbConnection()
        cmd = New OleDbCommand()
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        BankCommand = New OleDbCommand
        BankAdapter = New OleDbDataAdapter
        BankDataSet = New DataSet
        BankBindingSource = New BindingSource
        AccountsAdapter = New OleDbDataAdapter
        AccountsDataSet = New DataSet
        AccountsBindingSource = New BindingSource
        AccountsCommand = New OleDbCommand
        ReportAdapter6 = New OleDbDataAdapter
        ReportDataSet6 = New DataSet
        ReportBinding6 = New BindingSource
        ReportCommand6 = New OleDbCommand
        ReportAdapter7 = New OleDbDataAdapter
        ReportDataSet7 = New DataSet
        ReportBinding7 = New BindingSource
        ReportCommand7 = New OleDbCommand

        ' Calling Close on a connection that was never opened has no effect, so this call is
        ' harmless before the connection string is set.
        _connection.Close()
        ' The database path is StrDataDir\Data\FinancialYear\DealerID\Assesses_master.mdb, so each
        ' dealer and financial year has its own file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand()
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from owner"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "owner")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "owner"

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from nature"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "nature")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "nature"

        _ownerCommand = New OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from commodities"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerData, "commodities")
        _ownerSource.DataSource = _ownerData
        _ownerSource.DataMember = "commodities"
        ' BankConnection is not recreated here; the existing object is closed and reopened. Its
        ' file sits directly under StrDataDir\Data, with no year or dealer folder, so every dealer
        ' shares the same bank_master data.
        BankConnection.Close()
        BankConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\bank_master.mdb"
        BankConnection.Open()
        BankCommand = New OleDbCommand()
        BankCommand.Connection = BankConnection
        BankCommand.CommandText = "select * from bank_master"
        BankCommand.ExecuteNonQuery()
        BankAdapter.SelectCommand = BankCommand
        BankAdapter.Fill(BankDataSet, "bank_master")
        BankBindingSource.DataSource = BankDataSet
        BankBindingSource.DataMember = "bank_master"

        ' AccountsCommand is the instance created earlier in this method. BankAccts is read from
        ' the dealer database through _connection, not through BankConnection.
        AccountsCommand.Connection = _connection
        AccountsCommand.CommandText = "select * from BankAccts"
        AccountsCommand.ExecuteNonQuery()
        AccountsAdapter.SelectCommand = AccountsCommand
        AccountsAdapter.Fill(AccountsDataSet, "BankAccts")
        AccountsBindingSource.DataSource = AccountsDataSet
        AccountsBindingSource.DataMember = "BankAccts"

        ReportCommand6 = New OleDbCommand()
        ReportCommand6.Connection = _connection
        ReportCommand6.CommandText = "select * from info"
        ReportCommand6.ExecuteNonQuery()
        ReportAdapter6.SelectCommand = ReportCommand6
        ReportAdapter6.Fill(ReportDataSet6, "info")
        ReportBinding6.DataSource = ReportDataSet6
        ReportBinding6.DataMember = "info"

        ReportCommand7 = New OleDbCommand()
        ReportCommand7.Connection = _connection
        ReportCommand7.CommandText = "select * from otherinfo"
        ReportCommand7.ExecuteNonQuery()
        ReportAdapter7.SelectCommand = ReportCommand7
        ReportAdapter7.Fill(ReportDataSet7, "otherinfo")
        ReportBinding7.DataSource = ReportDataSet7
        ReportBinding7.DataMember = "otherinfo"
    End Sub
    ''' <summary>
    ''' Rebuilds only four groups of data objects and fills two of them: assesses_master into
    ''' _dataSet and branches into _assessDataSet. The nature and commodities objects are replaced
    ''' with empty ones but never filled, so code that reads them after this call sees empty
    ''' datasets.
    ''' </summary>
    Public Sub opncon101AB()
        closeconnection()

        _connection = New OleDbConnection()
        cmd = New OleDbCommand()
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

        _connection.Close()

        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand()
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"


        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        ' The branches rows bound here are what both report loops walk. They are read by position
        ' for columns 1, 2, 3, 6, 7, 8 and 9, and by name for the branch name.
        _assessCommand.CommandText = "select * from branches"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "branches")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "branches"


    End Sub
    ''' <summary>
    ''' Before the heading, writes PSTop blank lines straight into str and then restores PSTop from
    ''' pstopm. These lines bypass addline, so countline does not grow and no page-break check runs.
    ''' For example, with PSTop 3 and PSLines 0, str(0) to str(2) become spaces and PSLines ends at
    ''' 3.
    ''' </summary>
    Public Sub mainheading101A()
        If PSTop <> 0 Then
            Do Until PSTop = 0
                str(PSLines) = " "
                PSLines = PSLines + 1
                ReDim Preserve str(PSLines)
                PSTop = PSTop - 1
            Loop
            PSTop = pstopm
        End If
        MainRepHead("FORM 101A", True)

        ostr = "DETAILS OF ADDITIONAL PLACES OF BUSINESS/BRANCHES/GODOWNS IN GUJARAT STATE"
        ' The title is centred in a 78-character field between the bold codes.
        Call addline(BoldOn + padcentre(ostr, 78) + BoldOff)
    End Sub
    ''' <summary>
    ''' With On Error Resume Next, any failing statement, such as a missing database or an
    ''' unexpected column value, is skipped. The report then carries on with whatever lines were
    ''' already built.
    ''' </summary>
    Public Sub report101A()
        On Error Resume Next
        Dim y As Integer
        Dim bstr(2) As String
        Dim c As Integer
        ' PSLines is reset before the data is loaded, so each run rebuilds str from index 0.
        PSLines = 0
        count = 1
        Initialize()
        opncon101AB()

        Call mainheading101A()

        ostr = Space(2) + "Name of the Business "
        ' The business name is column 14 of the first assesses_master row.
        bname = _dataSet.Tables(0).Rows(0).Item(14)
        ostr = ostr + BoldOn + UnderlineOn + padright(bname, 53) + UnderlineOff + BoldOff
        Call addline(ostr)

        Dim blank As Boolean = False
        ' Rows with an empty column 7 are the entries listed on this form. Column 7 is the field
        ' that report101B prints as the State Act R.C. number.
        If _assessBinding.Count > 0 Then
            _assessBinding.MoveFirst()
            ' The row is read through _assessBinding.Position, which MoveNext advances on every
            ' pass whether or not the row printed, so it stays in step with _rowIndex. Because y
            ' counts all rows, printed numbers can skip: if only rows 1 and 3 qualify, they print
            ' as 01 and 03.
            For _rowIndex = 0 To _assessBinding.Count - 1
                If _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(7) = "" Then

                    blank = True
                    y = _rowIndex + 1
                    Call addline(Space(2) + SeparatorLine())
                    Call addline(Space(2) & "0" & y & Space(2) & "Address")
                    Call addline(" ")

                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("BRANCHNAME")
                    Call addline(Space(6) + BoldOn + UnderlineOn + bname + UnderlineOff + BoldOff)


                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(2)
                    bstr(0) = ""
                    bstr(1) = ""
                    bstr(2) = ""
                    c = 0
                    ' Splits the multi-line address in column 2 into at most three parts. On a
                    ' carriage return, CharIndex jumps two places, past the CR and the following
                    ' character, and c moves to the next part. A fourth part ends the loop, so any
                    ' text after the third line is dropped. For example, "A", CR, LF, "B" gives
                    ' bstr(0) "A" and bstr(1) "B".
                    For CharIndex = 1 To bname.Length
                        If Mid(bname, CharIndex, 1) = Chr(13) Then
                            CharIndex = CharIndex + 2
                            c = c + 1
                            If c = 3 Then
                                Exit For
                            Else
                                bstr(c) = ""
                            End If
                        End If
                        bstr(c) = bstr(c) & Mid(bname, CharIndex, 1)
                    Next
                    bname = bstr(0)
                    bname = Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff
                    Call addline(bname)
                    bname = bstr(1)
                    bname = Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff
                    Call addline(bname)
                    bname = bstr(2)
                    bname = Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff
                    Call addline(bname)
                    Call addline(" ")
                    Call addline(" ")
                    ' Prints the pin code from column 9 padded to 18 characters and the telephone
                    ' from column 3 padded to 10.
                    ostr = Space(6) + "Pin Code  : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(9)
                    bname = BoldOn + UnderlineOn + padright(bname, 18) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    ostr = ostr + Space(18) + "Telephone : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(3)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    Call addline(ostr)
                    Call addline(" ")
                    Call addline(" ")
                    ostr = Space(6) + "Signature : "
                    ostr = ostr + "__________________"
                    ostr = ostr + Space(18) + "Date      : "
                    ' Column 6 fills the date field beside the signature line, padded to 10
                    ' characters.
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(6)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    Call addline(ostr)
                    Call addline(" ")
                End If

                _assessBinding.MoveNext()

            Next
        End If
        ' If no row qualified, including when the branches table is empty, this prints one
        ' template numbered 01 with blank underlined fields, so the form can still be filled in by
        ' hand.
        If blank = False Then

            Call addline(Space(2) + SeparatorLine())
            Call addline(Space(2) + "01" + Space(2) + "Address")
            Call addline(" ")
            bname = Space(6) + BoldOn + UnderlineOn + padright(" ", 30) + UnderlineOff + BoldOff
            Call addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            Call addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            Call addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            Call addline(bname)
            Call addline(" ")
            Call addline(" ")
            bname = Space(6) + "Pin Code  : " + BoldOn + UnderlineOn + padright(" ", 18) + UnderlineOff + BoldOff
            bname1 = Space(18) + "Telephone : " + BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            Call addline(bname + bname1)
            Call addline(" ")
            Call addline(" ")
            bname = Space(6) + "Signature : __________________" + Space(18) + "Date      : "
            bname1 = BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            Call addline(bname + bname1)

            Call addline(" ")
        End If
        ' The closing separator and the note are printed in every case, after either the filled
        ' entries or the blank template.
        Call addline(Space(2) + SeparatorLine())
        Call addline(" ")
        Call addline(Space(6) + "Note :- Please see overleaf to fill in the Addresses of Branch /Godowns ")
        Call addline(Space(14) + "located outside Gujarat State.")

    End Sub
    Public Sub mainheading101B()
        If PSTop <> 0 Then
            Do Until PSTop = 0
                str(PSLines) = " "
                PSLines = PSLines + 1
                ReDim Preserve str(PSLines)
                PSTop = PSTop - 1
            Loop
            PSTop = pstopm
        End If
        MainRepHead("FORM 101B", True)
        ostr = "ADDRESS OF BRANCHES/GODOWN LOCATED OUTSIDE GUJARAT STATE"
        Call addline(BoldOn + padcentre(ostr, 78) + BoldOff)
    End Sub
    ''' <summary>
    ''' Follows the same steps as report101A but keeps the rows whose column 7 is not empty. Each
    ''' entry also prints the state from column 1 and the two R.C. numbers from columns 7 and 8.
    ''' </summary>
    Public Sub report101B()
        On Error Resume Next
        Dim y As Integer
        Dim bstr(2) As String
        Dim c As Integer
        PSLines = 0
        count = 1
        Initialize()
        opncon101AB()

        Call mainheading101B()
        ' Moves PSLines forward and grows the array without writing to the skipped index. That
        ' element stays unassigned and sits between the heading and the first entry.
        PSLines = PSLines + 1
        ReDim Preserve str(PSLines)

        Dim blank As Boolean = False

        If _assessBinding.Count > 0 Then
            _assessBinding.MoveFirst()
            For _rowIndex = 0 To _assessBinding.Count - 1

                If _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(7) <> "" Then
                    blank = True
                    y = _rowIndex + 1

                    Call addline(Space(2) + SeparatorLine())

                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(1)
                    bname = UnderlineOn + BoldOn + padright(bname, 20) + BoldOff + UnderlineOff
                    ' PadLeft with "0" makes the entry number two digits wide. For example, 3
                    ' prints as "03" and 12 as "12".
                    Call addline(Space(2) + y.ToString.PadLeft(2, "0"c) + Space(2) + "State " + bname)
                    Call addline(Space(6) + "Address : ")

                    ' DataRow column lookup by name ignores case, so "branchname" here reaches the
                    ' same column that report101A reads as "BRANCHNAME".
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("branchname")
                    Call addline(Space(6) + UnderlineOn + padright(bname, 70) + UnderlineOff)

                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(2)
                    bstr(0) = ""
                    bstr(1) = ""
                    bstr(2) = ""
                    c = 0
                    ' Uses the same three-part address split as report101A: parts are separated by
                    ' CR plus one skipped character, and any text after the third part is dropped.
                    For CharIndex = 1 To bname.Length
                        If Mid(bname, CharIndex, 1) = Chr(13) Then
                            CharIndex = CharIndex + 2
                            c = c + 1
                            If c = 3 Then
                                Exit For
                            Else
                                bstr(c) = ""
                            End If
                        End If
                        bstr(c) = bstr(c) & Mid(bname, CharIndex, 1)
                    Next
                    Call addline(Space(6) + UnderlineOn + padright(bstr(0), 70) + UnderlineOff)
                    Call addline(Space(6) + UnderlineOn + padright(bstr(1), 70) + UnderlineOff)
                    Call addline(Space(6) + UnderlineOn + padright(bstr(2), 70) + UnderlineOff)
                    Call addline(" ")
                    Call addline(" ")
                    ostr = Space(6) + "Pin Code  : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(9)
                    bname = BoldOn + UnderlineOn + padright(bname, 18) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    ostr = ostr + Space(18) + "Telephone : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(3)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    Call addline(ostr)
                    Call addline(" ")
                    Call addline(" ")
                    ' Prints column 7 and column 8 as the two registration numbers, each padded to
                    ' 20 characters between the bold and underline codes.
                    ostr = Space(6) + "R.C. Number under State Act  : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(7)
                    bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    Call addline(ostr)
                    ostr = Space(6) + "R.C. Number under C.S.T. Act : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(8)
                    bname = BoldOn + UnderlineOn + padright(bname, 20) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    Call addline(ostr)
                    Call addline(" ")
                    Call addline(" ")
                    ostr = Space(6) + "Signature : "
                    ostr = ostr + "__________________"
                    ostr = ostr + Space(18) + "Date      : "
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(6)
                    bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
                    ostr = ostr + bname
                    Call addline(ostr)

                End If

                _assessBinding.MoveNext()

            Next
        End If
        ' When nothing qualified, prints an unnumbered-data template numbered 01, with empty
        ' fields for the state, the address, the pin code, the telephone, both R.C. numbers and
        ' the date.
        If blank = False Then

            Call addline(Space(2) + SeparatorLine())


            bname = UnderlineOn + BoldOn + padright(" ", 20) + BoldOff + UnderlineOff
            Call addline(Space(2) + "01" + Space(2) + "State" + bname)
            Call addline(Space(6) + "Address")
            bname = Space(6) + BoldOn + UnderlineOn + padright(" ", 30) + UnderlineOff + BoldOff
            Call addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            Call addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            Call addline(bname)
            bname = Space(6) + UnderlineOn + padright(" ", 70) + UnderlineOff
            Call addline(bname)
            Call addline(" ")
            Call addline(" ")
            bname = Space(6) + "Pin Code  : " + BoldOn + UnderlineOn + padright(" ", 18) + UnderlineOff + BoldOff
            bname1 = Space(18) + "Telephone : " + BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            Call addline(bname + bname1)
            Call addline(" ")
            Call addline(" ")
            bname = Space(6) + "R.C. Number under State Act  : " + BoldOn + UnderlineOn + padright(" ", 20) + UnderlineOff + BoldOff
            Call addline(bname)
            bname = Space(6) + "R.C. Number under C.S.T. Act : " + BoldOn + UnderlineOn + padright(" ", 20) + UnderlineOff + BoldOff
            Call addline(bname)
            Call addline(" ")
            Call addline(" ")
            bname = Space(6) + "Signature : __________________" + Space(18) + "Date      : "
            bname1 = BoldOn + UnderlineOn + padright(" ", 10) + UnderlineOff + BoldOff
            Call addline(bname + bname1)
        End If
        ' The final separator closes the form after either the entries or the blank template.
        Call addline(Space(2) + SeparatorLine())

    End Sub

End Class
