' Builds the printable text of a Form III(B) central sales tax return for one dealer and one
' period. report3B resets shared counters and opens the dealer's Access database through the Jet
' OLE DB provider. It loads the dealer master table and the ret3B table into separate datasets,
' then picks the ret3B row whose fdate matches a date chosen from the monthly, quarterly or annual
' print options. Lines are emitted through addline, with values padded to fixed widths inside a
' 78-column layout and wrapped in printer control codes such as BoldOn and UnderlineOn. The whole
' routine runs under On Error Resume Next, so a failing statement is skipped and the printout
' carries on.
Partial Public Class ReturnPrinter

#Region "form 3B"
    ''' <summary>
    ''' Emits the whole Form III(B) return in page order. Dealer identity comes from row 0 of
    ''' assesses_master, and every figure comes from row findrec of ret3B.
    ''' </summary>
    Sub report3B()
        ' From here on, any statement that raises an error is skipped and execution continues with
        ' the next one. A variable that statement would have set keeps whatever value it held
        ' before.
        On Error Resume Next

        ' The shared line and page counters are zeroed before any output is produced, so this
        ' report's counting starts fresh.
        lines = 0 : count = 1 : PSLines = 0 : countline = 0
        Call Initialize()
        Call closeconnection()

        ' Fresh connection, command, adapter, dataset and binding objects are created on every
        ' run, so rows from an earlier report are not carried into this one.
        _connection = New OleDb.OleDbConnection : cmd = New OleDb.OleDbCommand : _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet : _bindingSource = New BindingSource

        ' A second command, adapter, dataset and binding set is kept apart from the first, so the
        ' dealer master and the return figures sit in different datasets and can be indexed
        ' independently.
        _assessCommand = New OleDb.OleDbCommand : _assessAdapter = New OleDb.OleDbDataAdapter : _assessDataSet = New DataSet : _assessBinding = New BindingSource

        _connection.Close()
        ' The database path is StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb.
        ' Both tables read below come from this one file, so changing the year or dealer switches
        ' the whole source.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open() : cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection : cmd.CommandText = "select * from assesses_master" : cmd.ExecuteNonQuery()
        ' Fill loads every assesses_master row under the table name "assesses_master". Later code
        ' reads only Rows(0) of Tables(0) for the dealer's name and registration numbers.
        _adapter.SelectCommand = cmd : _adapter.Fill(_dataSet, "assesses_master") : _bindingSource.DataSource = _dataSet : _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDb.OleDbCommand : _assessCommand.Connection = _connection : _assessCommand.CommandText = "select * from ret3B" : _assessCommand.ExecuteNonQuery()
        ' The ret3B rows are bound through _assessBinding so that Find can later locate the return
        ' row by its fdate column.
        _assessAdapter.SelectCommand = _assessCommand : _assessAdapter.Fill(_assessDataSet, "ret3B") : _assessBinding.DataSource = _assessDataSet : _assessBinding.DataMember = "ret3B"

        addtoplines(PSTop, str, lines, pstopm)

        Dim headerF3B11, headerF3B12, headerF3B14, Juris, fdate As String

        ' Header slot 11 is printed as the underlined bold title below, slot 12 is repeated under
        ' each forced page break, and slot 14 gates the jurisdiction line.
        headerF3B11 = GetHeaderVal(11, _connection)
        headerF3B12 = GetHeaderVal(12, _connection)

        headerF3B14 = GetHeaderVal(14, _connection)
        ' The jurisdiction is read with a separate query on the same open connection, not from the
        ' dataset filled above.
        Juris = GetValue(_connection, "Select juris from assesses_master")

        If headerF3B11.Trim <> "" Then
            ' The title is padded on the right to 78 characters, the page width used by the
            ' separator lines throughout this report.
            addline(UnderlineOn & BoldOn & padright(headerF3B11, 78) & BoldOff & UnderlineOff)
        End If
        ' Jurisdiction is printed only when header 14 is exactly "YES" and a jurisdiction value
        ' exists. Otherwise a blank line keeps later lines at the same vertical position.
        If headerF3B14 = "YES" And Juris.Trim <> "" Then
            ' Padding on the left to 131 characters right-aligns the jurisdiction within that
            ' width, and it is printed between the condensed on and off codes.
            addline(CondenceOn & padleft(Juris, 131) & CondenceOff)
        Else
            addline(" ")
        End If

        MainRepHead("FORM III(B)", True)
        addline(padcentre("[See rule 5]", 78))
        addline(BoldOn & padcentre("FORM OF RETURN UNDER THE CENTRAL SALES TAX (GUJARAT) RULES, 1970.", 78) & BoldOff)
        addline(" ")

        addline(CondenceOn & "\/ Tick over Wherever applicable)" & CondenceOff)
        ' "\/" acts as the tick inside the brackets when the option flag is set. Otherwise two
        ' spaces keep the bracket at the same width, so both option lines stay aligned.
        bname = If(PrintfRd1c = True, "\/", Space(2)) : addline("[" & bname & "] Monthly Return")
        bname1 = If(PrintfRd3c = True, "\/", Space(2)) : addline("[" & bname1 & "] Annual Return")

        PartyName1 = "" : PartyName2 = ""
        addline(Space(54) & "for the sales tax office")
        addline("Dealer Name : ")
        ' The stored name is converted to a string implicitly. Names of 39 characters or fewer
        ' print on a single double-width line.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        ' Longer names are split on the last space within the first 39 characters. For a
        ' 45-character name with a space at position 35, PartyName1 gets characters 1 to 34 and
        ' PartyName2 gets characters 36 to 39 plus 40 to 45, so the space is dropped.
        If bname.Length > 39 Then
            PartyName1 = Mid(bname, 1, 39)
            ' This scans backward from position 39 and stops at the first space it meets, which is
            ' the right-most space in the first 39 characters. _rowIndex is a class field, so its
            ' value outlives this loop.
            For _rowIndex = 39 To 0 Step -1
                If Mid(PartyName1, _rowIndex, 1) = " " Then
                    Exit For
                End If
            Next
            If _rowIndex > 0 Then
                ' The part after the space is taken first, because PartyName1 is overwritten on
                ' the same line with the part before the space.
                PartyName2 = Mid(PartyName1, _rowIndex + 1, 39 - _rowIndex) : PartyName1 = Mid(PartyName1, 1, _rowIndex - 1)
            End If
            ' Whatever follows character 39 of the full name is appended to the second line, so no
            ' text beyond the cut is lost.
            PartyName2 = PartyName2 & Mid(bname, 39 + 1, bname.Length - 39)
        Else
            PartyName1 = Mid(bname, 1, bname.Length)
        End If
        addline(DoubleWidthOn & BoldOn & PartyName1 & BoldOff & DoubleWidthOff)
        If PartyName2 <> "" Then
            addline(DoubleWidthOn & BoldOn & PartyName2 & BoldOff & DoubleWidthOff)
        End If
        '1.
        fdate = ""
        ' Each selected option sets two things: _periodMonth, the code later passed to retperiod,
        ' and fdate, the key used to find the ret3B row.
        If PrintfRd1c = True Then
            ' The monthly list index is mapped to a month number. Index 0 gives 4, index 8 gives
            ' 12, and index 9 gives 1, so the list runs from month 4 through month 3 of the
            ' following year.
            If Challan1Index <= 8 Then
                _periodMonth = Challan1Index + 4
            Else
                _periodMonth = Challan1Index - 8
            End If
            fdate = monthly(PrintfC1t)
        End If
        '2
        If PrintfRd2c = True Then
            ' Quarterly codes are offset by 21, so index 0 gives 21 and index 3 gives 24.
            _periodMonth = Challan2Index + 21
            fdate = quater(PrintfC2t)
        End If
        '3
        If PrintfRd3c = True Then
            ' The three If blocks run in sequence, so if more than one option is set, the annual
            ' choice overrides the quarterly one, which overrides the monthly one.
            If Aselrettype = AselMon Then
                _periodMonth = 13
            Else
                _periodMonth = 25
            End If
            ' Addition binds tighter than &, so FinancialYear + 1 is computed before it is joined
            ' to the "31/03/" text.
            fdate = "31/03/" & FinancialYear + 1
        End If
        ' BindingSource.Find returns the index of the first ret3B row whose fdate equals the
        ' string exactly, or -1 when none matches. If no option is set, fdate stays empty.
        findrec = _assessBinding.Find("fdate", fdate)

        addline("-".PadRight(78, "-"))
        ' Each heading plus its trailing spaces sets a column width: 12+4=16 for the first,
        ' 14+4=18 for the second, 10+3=13 for the third. The values on the next lines are padded
        ' to those same widths.
        addline("G.V.A.T. No." & Space(4) & "C.S.T.R.C. No." & Space(4) & "PAN NO.   " & Space(3) & "Period ")
        bname = _dataSet.Tables(0).Rows(0).Item("tinno") : bname = BoldOn & padright(bname, 16) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("cstno") : bname1 = BoldOn & padright(bname1, 18) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("panno") : bname2 = BoldOn & padright(bname2, 13) & BoldOff
        ' retperiod turns the period code into a pair, with element 0 printed as From and element
        ' 1 as To.
        marr = retperiod(_periodMonth)
        bname3 = "From " & BoldOn & padright(marr(0), 13) & BoldOff
        bname4 = "To " & BoldOn & padright(marr(1), 10) & BoldOff

        addline(bname & bname1 & bname2 & bname3 & bname4)
        addline("-".PadRight(78, "-"))

        ' Amounts are right-aligned with PadLeft(11) after a label padded to a fixed width. The
        ' control codes are not counted, so the printed digits end in the same column on every
        ' line.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("grstosales") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("1. " & BoldOn & "Gross Turnover of Sales                                         " & BoldOff & bname)
        addline(" ")

        addline("Deduct : ")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lessa") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" A) Turnover of Sales Within the State                             " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lessb") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" B) Turnover of Sales of goods outside the State                   " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lessc") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" C) Sales of goods in the course of export out of import into india" & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lessd") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" D) Turnover of Inter-states sales of goods covered by schedule-1  " & bname)
        addline("    or fully Tax exempted u/s 5(2) of Gujarat Value Added Tax, 2003")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lesse") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" E) Turnover of inter-state on which tax is not leviable under     " & bname)
        addline("    section 9(1)")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lessf") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" F) Sales to Special Economic Zone under section 8(6)              " & bname)

        addline(" ")
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("balance12") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("2. " & BoldOn & "Balance : Inter-State sales on which tax is leviable in         " & BoldOff & bname)
        addline("   Gujarat State.")
        addline(" ")

        addline("Deduct : ")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("deda") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" A) Cost of freight,delivery or installation,if seperately charged " & bname)
        ' This amount pads to 10 instead of 11 because its label is 68 characters against the
        ' usual 67. Both lines therefore still total 78 columns.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dedb") : bname = BoldOn & bname.PadLeft(10) & BoldOff
        addline(" B) Value of goods returned within six months under section 8A(1)(b)" & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dedc") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" C) Turnover of Inter-State sales on which no tax is payable       " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dedd") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" D) Turnover of Inter-State sales under section 6(2)               " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dede") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" E) Turnover of Sales made under section 6(3)                      " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dedf") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" F) Sales of Special Economic Zone under section 8(6)              " & bname)

        addline(" ")
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("balance34") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("3. " & BoldOn & "Total Taxable Inter-State sales.                                " & BoldOff & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("ded8A") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("Deduct : Deduction under section 8A(1)(A)                          " & bname)
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("nettxinstate") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("4. " & BoldOn & "Net Taxable Inter-State sales.                                  " & BoldOff & bname)
        addline(" ")
        addline(padcentre("Calculation of Central Sales Tax", 78))
        ' The two tax tables sit side by side: columns ending in 1x belong to table A and columns
        ' ending in 2x belong to table B, with x being the row number 1 to 5.
        addline("A.Sales Taxable under Section 8(1)      B.Sales Taxable under Section 8(2)/8(2A)")
        addline("-".PadRight(78, "-"))
        addline("Sr.          Tax       Sales         Tax           Tax       Sales         Tax")
        addline("No.         Rate    Turnover                      Rate    Turnover            ")
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("txrate11") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto11") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tx11") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("txrate21") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        bname4 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto21") : bname4 = BoldOn & bname4.PadLeft(12) & BoldOff
        bname5 = _assessDataSet.Tables(0).Rows(findrec).Item("tx21") : bname5 = BoldOn & bname5.PadLeft(12) & BoldOff
        ' The row width is 4 + 12 + 12 + 12 for table A, 3 spaces, then 11 + 12 + 12 for table B,
        ' which adds up to 78 columns.
        addline("1.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("txrate12") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto12") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tx12") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("txrate22") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        bname4 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto22") : bname4 = BoldOn & bname4.PadLeft(12) & BoldOff
        bname5 = _assessDataSet.Tables(0).Rows(findrec).Item("tx22") : bname5 = BoldOn & bname5.PadLeft(12) & BoldOff
        addline("2.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("txrate13") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto13") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tx13") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("txrate23") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        bname4 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto23") : bname4 = BoldOn & bname4.PadLeft(12) & BoldOff
        bname5 = _assessDataSet.Tables(0).Rows(findrec).Item("tx23") : bname5 = BoldOn & bname5.PadLeft(12) & BoldOff
        addline("3.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("txrate14") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto14") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tx14") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("txrate24") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        bname4 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto24") : bname4 = BoldOn & bname4.PadLeft(12) & BoldOff
        bname5 = _assessDataSet.Tables(0).Rows(findrec).Item("tx24") : bname5 = BoldOn & bname5.PadLeft(12) & BoldOff
        addline("4.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("txrate15") : bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto15") : bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("tx15") : bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("txrate25") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
        bname4 = _assessDataSet.Tables(0).Rows(findrec).Item("saleto25") : bname4 = BoldOn & bname4.PadLeft(12) & BoldOff
        bname5 = _assessDataSet.Tables(0).Rows(findrec).Item("tx25") : bname5 = BoldOn & bname5.PadLeft(12) & BoldOff
        addline("5.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)
        addline("-".PadRight(78, "-"))

        ' Column totals add the five rows with Val, which reads the leading numeric part of each
        ' value and yields 0 for non-numeric text. The Double result is converted back to a string
        ' before padding.
        bname = Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate11")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate12")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate13")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate14")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate15"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto11")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto12")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto13")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto14")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto15"))
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx11")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx12")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx13")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx14")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx15"))
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        bname3 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate21")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate22")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate23")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate24")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("txrate25"))
        bname3 = BoldOn & bname3.PadLeft(9) & BoldOff
        bname4 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto21")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto22")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto23")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto24")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("saleto25"))
        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff
        bname5 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx21")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx22")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx23")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx24")) + _
                Val(_assessDataSet.Tables(0).Rows(findrec).Item("tx25"))
        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff

        ' "Total           " is 16 characters, the row prefix of 4 plus the 12-wide rate column. "
        ' Total      " is 14, the 3-space gap plus the 11-wide rate column. Only the turnover and
        ' tax totals appear on this line.
        addline("Total           " & bname1 & bname2 & "   Total      " & bname4 & bname5)

        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("valgood6A") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("5.  Value of goods transferred u/s 6A(1)                           " & bname)

        ' Item 6 onward starts on a new page, and header 12 is repeated there when it is not
        ' empty.
        putpagebreak("")
        If headerF3B12 <> "" Then
            addline(UnderlineOn & headerF3B12 & UnderlineOff)
        End If
        addline("6.  Amount of Forms for the period")
        addline("-".PadRight(78, "-"))
        addline("Forms                                 Total Forms used          Value of Goods")
        addline("-".PadRight(78, "-"))
        ' Each form row prints the count padded to 15 and the value padded to 24, after a
        ' fixed-width label column.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("formC") : bname = BoldOn & bname.PadLeft(15) & BoldOff : bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("valC") : bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("C                                      " & bname & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("formEI") : bname = BoldOn & bname.PadLeft(15) & BoldOff : bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("valEI") : bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("EI                                     " & bname & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("formEII") : bname = BoldOn & bname.PadLeft(15) & BoldOff : bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("valEII") : bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("EII                                    " & bname & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("formF") : bname = BoldOn & bname.PadLeft(15) & BoldOff : bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("valF") : bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("F                                      " & bname & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("formH") : bname = BoldOn & bname.PadLeft(15) & BoldOff : bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("valH") : bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("H                                      " & bname & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("formI") : bname = BoldOn & bname.PadLeft(15) & BoldOff : bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("valI") : bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("I                                      " & bname & bname1)
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline("7.  Total Amount Payable                                                       ")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("cstamt") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    (i)  C.S.T.                                                    " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("interest") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    (ii) Interest                                                  " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("penalty") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    (iii)Penalty                                                   " & bname)
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("total") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("Total                                                              " & bname)
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lessamt") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("Less : Amount of tax credit adjusted against Local Purchase        " & bname)
        ' The sale-adjustment line appears only when its stored amount is nonzero. The remission
        ' line below follows the same rule, while the other payable lines print in every case.
        If _assessDataSet.Tables(0).Rows(findrec).Item("LsSaleAdj") <> 0 Then
            bname = _assessDataSet.Tables(0).Rows(findrec).Item("LsSaleAdj") : bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("Less : Adjustment of tax on Sale                                   " & bname)
        End If
        If _assessDataSet.Tables(0).Rows(findrec).Item("LsRems") <> 0 Then
            bname = _assessDataSet.Tables(0).Rows(findrec).Item("LsRems") : bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("Less : Remission u/s 9(2) sub-rule of 18B of VAT                   " & bname)
        End If
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tottxpay") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("8.  Total Amount Payable                                           " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("nettxpay") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("9.  Net Tax Payable                                                " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("nettxpaid") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("10. Net Tax Paid                                                   " & bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("netoutstd") : bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("11. Net outstanding -Demand / Refund                               " & bname)

        ' CSTChalPrnt receives the same fdate that selected the ret3B row, so it works on the same
        ' period. The "12." argument matches the item numbering between 11 and 13 printed here.
        Call CSTChalPrnt(fdate, True, True, True, "12.", True)
        ' The PrintfC1c flag adds extra blank lines between items 12, 13 and 14, and it also
        ' forces a page break before the declaration.
        If PrintfC1c = True Then
            addline(" ") : addline(" ")
        End If

        addline("13.  Calculation of deferment benefits")
        addline("     (To be filled in by a dealer to whom deferment benefits have been granted.")
        ' Text fields such as certificate numbers and dates are left-aligned with padright and
        ' underlined, while amounts in items 13 and 14 are right-aligned with PadLeft.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("elgcertno") : bname = BoldOn & UnderlineOn & padright(bname, 21) & UnderlineOff & BoldOff
        addline("     (i)  Eligibility certificate No. and date of issue :" & bname)
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("issuedate1") : bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        ' The issue date goes on its own line, indented 68 spaces so it sits under the end of the
        ' certificate number above.
        addline(Space(68) & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("exempcertno") : bname = BoldOn & UnderlineOn & padright(bname, 21) & UnderlineOff & BoldOff
        addline("     (ii) Exemption   certificate No. and date of issue :" & bname)
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("issuedate2") : bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline(Space(68) & bname1)

        addline("     (iii)Period of validity of the Certificate         :")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("vdate1") : bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("vdate2") : bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("          From " & bname & " To " & bname1)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("totalceiling") : bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (iv) Total Ceiling, if any, subject to which tax   :" & bname)
        addline("          Benefits are granted.")
        If PrintfC1c = True Then
            addline(" ") : addline(" ")
        End If
        addline("14.  Status of deferment")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("opnblnc") : bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (a) Opening balance of ceiling at the begining of  :" & bname)
        addline("         the period for which the return is filled.")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tottxdef") : bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (b) Less : Total tax differed for the period covered" & bname)
        addline("         by this return.")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("clsblnc") : bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (c) Closing balance of ceiling at the end of the o :" & bname)
        addline("         period for which return is filled.")

        addline(" ")

        ' With PrintfC1c set, the declaration and signature block starts on a fresh page, headed
        ' by header 12 when that is not empty.
        If PrintfC1c = True Then
            putpagebreak("")
            If headerF3B12 <> "" Then
                addline(UnderlineOn & headerF3B12 & UnderlineOff)
            End If
        End If

        addline("The Statement contained in this return in true to the best of my knowledge and ")
        addline("behalf.")
        addline(" ")
        ' Printft1t, Printft4t and Printft2t are printed beside the Date, Designation and Place
        ' labels. The fixed paddings of 10, 20 and 10 keep the two label columns aligned across
        ' lines.
        bname = Printft1t : bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = Printft4t : bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        addline("Date : " & bname & Space(27) & "Designation : " & bname1)
        addline(" ") : addline(" ")
        bname = Printft2t : bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("Place: " & bname & Space(27) & "Signature   : ")
    End Sub
#End Region

End Class
