' Builds the printed text of a Form III(B) central sales tax return from a dealer's per-year
' Access database. It reads two tables over one connection: the single dealer master row supplies
' the name and registration numbers, and one row of the ret3B table supplies every period figure.
' That ret3B row is chosen by matching its fdate to the selected monthly, quarterly or annual
' period, and its index is kept in findrec. The method then emits the form one line at a time
' through addline, with putpagebreak splitting pages. It relies on class-level state: the bname to
' bname5 scratch strings, findrec, and the Printf option flags and text values set before the
' call. Option Strict Off lets raw DataRow values be assigned to strings and compared with numbers
' without explicit conversion.
Option Strict Off
Option Explicit On
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Runs top to bottom with no return value; the only output is the sequence of addline calls.
    ''' Both data sets must be filled and findrec set before any period figure is read.
    ''' </summary>
    Public Sub report3B()
        ' Any statement that throws is skipped and execution continues with the next one, so a
        ' failed read leaves the affected scratch variable holding whatever it held before.
        On Error Resume Next
        ' Resets the line and page counters used by the report writer so this report starts from a
        ' fresh page count.
        lines = 0
        count = 1
        PSLines = 0
        countline = 0
        InitializeReport()
        ' Closes any earlier connection before every ADO.NET object below is replaced with a new
        ' instance, so no state from a previous report carries over.
        closeconnection()
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _connection.Close()
        ' The database file is chosen per financial year and per dealer under StrDataDir, so
        ' FinancialYear and DealerID must be set before this call. Both tables read below come
        ' from this one file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                              "Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"

        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()

        _dataAdapter.SelectCommand = cmd
        ' Loads every dealer master row, but only row 0 is ever read: the name, tinno and cstno
        ' fields.
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from ret3B"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        ' Loads every ret3B row. The binding source wraps this table so that Find can locate the
        ' period row by its fdate column.
        _assessesAdapter.Fill(_assessesDataSet, "ret3B")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "ret3B"

        addtoplines(PSTop, str, lines, pstopm)
        MainRepHead("FORM III(B)", True)
        addline(padcentre("[See rule 5]", 78))
        addline(BoldOn & padcentre("FORM OF RETURN UNDER THE CENTRAL SALES TAX (GUJARAT) RULES, 1970.", 78) & BoldOff)
        addline(" ")
        addline(CondenceOn & "\/ Tick over Wherever applicable)" & CondenceOff)

        ' Draws the tick mark inside the brackets only when the monthly option is chosen;
        ' otherwise two spaces keep the bracket width unchanged.
        If PrintfRd1c Then bname = "\/" Else bname = Space(2)

        addline("[" & bname & "] Monthly Return")
        If PrintfRd3c Then bname1 = "\/" Else bname1 = Space(2)
        addline("[" & bname1 & "] Annual Return")
        ' Clears both name halves, because the second half is printed only when it is non-empty.
        _nameText1 = "" : _nameText2 = ""
        addline(Space(54) & "for the sales tax office")
        addline("Dealer Name : ")

        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        ' Names longer than 39 characters are split over two double-width lines. The first 39
        ' characters are scanned backwards for a space. When a space is found at position p, line
        ' one takes characters 1 to p-1 and line two starts with characters p+1 to 39. All
        ' characters from 40 onwards are then appended to line two. Example: a 45-character name
        ' with a space at position 30 gives a 29-character first line and a 15-character second
        ' line.
        If bname.Length > 39 Then
            _nameText1 = Mid(bname, 1, 39)
            For _rowIndex = 39 To 0 Step -1
                If Mid(_nameText1, _rowIndex, 1) = " " Then
                    Exit For
                End If
            Next _rowIndex
            If _rowIndex > 0 Then
                _nameText2 = Mid(_nameText1, _rowIndex + 1, 39 - _rowIndex)
                _nameText1 = Mid(_nameText1, 1, _rowIndex - 1)
            End If

            _nameText2 = _nameText2 & Mid(bname, 40, bname.Length - 39)

        Else
            ' A name of 39 characters or fewer fits on one line and is copied whole.
            _nameText1 = Mid(bname, 1, bname.Length)
        End If
        addline(DoubleWidthOn & BoldOn & _nameText1 & BoldOff & DoubleWidthOff)

        If _nameText2 <> "" Then
            addline(DoubleWidthOn + BoldOn + _nameText2 + BoldOff + DoubleWidthOff)
        End If

        ' Each period option runs its own Find, so if more than one flag is set, the last one
        ' checked wins. Find returns the row index of the first fdate match. Because the binding
        ' source has no sort or filter, that index is also the row index in the DataTable read
        ' below.
        If PrintfRd1c Then
            findrec = _assessesBindingSource.Find("fdate", monthly(PrintfC1t))
        End If

        If PrintfRd2c Then
            findrec = _assessesBindingSource.Find("fdate", quater(PrintfC2t))
        End If

        If PrintfRd3c Then
            ' Concatenation binds more loosely than addition, so FinancialYear + 1 is computed
            ' first. A FinancialYear of N looks up the row whose fdate is 31/03/ followed by N+1.
            findrec = _assessesBindingSource.Find("fdate", "31/03/" & FinancialYear + 1)
        End If

        addline("-".PadRight(78, "-"))

        ' An annual return prints the fixed financial-year bounds. Monthly and quarterly returns
        ' print the fdate and tdate stored in the matched row, each padded to 10 characters.
        If PrintfRd3c Then
            bname = BoldOn & "01/04/" & FinancialYear & BoldOff
            bname1 = BoldOn & "31/03/" & FinancialYear + 1 & BoldOff
        Else
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("fdate")
            bname = BoldOn & padright(bname, 10) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("tdate")
            bname1 = BoldOn & padright(bname1, 10) & BoldOff
        End If


        addline("G.V.A.T. No." & Space(13) & "C.S.T.R.C. No." & Space(1) & "Period From : " & bname & " To " & bname1)

        ' The two registration numbers come from the dealer master row, not the return row. Each
        ' is padded to 11 characters and printed double width under the headings above.
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = DoubleWidthOn & BoldOn & padright(bname, 11) & BoldOff & DoubleWidthOff

        bname1 = _dataSet.Tables(0).Rows(0).Item("cstno")
        bname1 = DoubleWidthOn & BoldOn & padright(bname1, 11) & BoldOff & DoubleWidthOff
        addline(bname & Space(3) & bname1)

        addline("-".PadRight(78, "-"))

        ' Each amount is printed as stored in the ret3B row, right-aligned with PadLeft so the
        ' figures end at the same column. A 67-character label plus an 11-character field fills
        ' the 78-character width used by the dashed rules.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("grstosales")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline("1. " & BoldOn & "Gross Turnover of Sales                                         " & BoldOff & bname)

        addline(" ")
        addline("Deduct : ")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lessa")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" A) Turnover of Sales Within the State                             " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lessb")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" B) Turnover of Sales of goods outside the State                   " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lessc")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        ' This label is also 67 characters, so the 11-character pad still ends the figure at
        ' column 78.
        addline(" C) Sales of goods in the course of export out of import into india" & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lessd")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" D) Turnover of Inter-states sales of goods covered by schedule-1  " & bname)
        addline("    or fully Tax exempted u/s 5(2) of Gujarat Value Added Tax, 2003")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lesse")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" E) Turnover of inter-state on which tax is not leviable under     " & bname)
        addline("    section 9(1)")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lessf")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" F) Sales to Special Economic Zone under section 8(6)              " & bname)

        addline(" ")
        addline("-".PadRight(78, "-"))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("balance12")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline("2. " & BoldOn & "Balance : Inter-State sales on which tax is leviable in         " & BoldOff & bname)

        addline("   Gujarat State.")
        addline(" ")
        addline("Deduct : ")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("deda")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline(" A) Cost of freight,delivery or installation,if seperately charged " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dedb")
        ' Padded to 10 rather than 11 because this label is 68 characters, one more than its
        ' neighbours. 68 plus 10 keeps the figure ending at column 78.
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        addline(" B) Value of goods returned within six months under section 8A(1)(b)" & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dedc")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" C) Turnover of Inter-State sales on which no tax is payable       " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dedd")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" D) Turnover of Inter-State sales under section 6(2)               " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dede")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" E) Turnover of Sales made under section 6(3)                      " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dedf")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(" F) Sales of Special Economic Zone under section 8(6)              " & bname)

        addline(" ")
        addline("-".PadRight(78, "-"))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("balance34")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline("3. " & BoldOn & "Total Taxable Inter-State sales.                                " & BoldOff & bname)


        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("ded8A")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline("Deduct : Deduction under section 8A(1)(A)                          " & bname)
        addline("-".PadRight(78, "-"))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("nettxinstate")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        addline("4. " & BoldOn & "Net Taxable Inter-State sales.                                  " & BoldOff & bname)

        addline(" ")
        ' The title is given a width of 78, the same width as the dashed rules.
        addline(padcentre("Calculation of Central Sales Tax", 78))
        addline("A.Sales Taxable under Section 8(1)      B.Sales Taxable under Section 8(2)/8(2A)")
        addline("-".PadRight(78, "-"))
        addline("Sr.          Tax       Sales         Tax           Tax       Sales         Tax")
        addline("No.         Rate    Turnover                      Rate    Turnover            ")
        addline("-".PadRight(78, "-"))


        ' Each row of the tax table holds six fields: rate, turnover and tax for section 8(1),
        ' then the same three for section 8(2)/8(2A). The widths are 4 + 12 + 12 + 12 on the left,
        ' a 3-space gap, and 11 + 12 + 12 on the right, which adds up to 78.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate11")
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto11")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff

        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx11")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate21")
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

        bname4 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto21")
        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff

        bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx21")
        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff

        addline("1.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate12")
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto12")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff

        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx12")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate22")
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

        bname4 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto22")
        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff

        bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx22")
        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff

        ' Rows 2 to 5 repeat the same layout using the field suffixes 2 to 5 in place of 1.
        addline("2.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)


        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto13")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff

        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx13")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate23")
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

        bname4 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto23")
        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff

        bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx23")
        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff

        addline("3.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate14")
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto14")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff

        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx14")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate24")
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

        bname4 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto24")
        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff

        bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx24")
        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff

        addline("4.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate15")
        bname = BoldOn & bname.PadLeft(12) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto15")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff

        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx15")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate25")
        bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

        bname4 = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto25")
        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff

        bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item("tx25")
        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff

        addline("5.  " & bname & bname1 & bname2 & Space(3) & bname3 & bname4 & bname5)
        addline("-".PadRight(78, "-"))
        bname = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate11")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate12")) + _
        Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate13")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate14")) + _
        Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate15"))
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        ' Totals are computed here rather than read from the table. Val parses the leading numeric
        ' text of each field and yields 0 for blank text. For example, turnovers of 1500, blank,
        ' 250.50 and two blanks sum to 1750.5. The sum is a Double, so it prints with no fixed
        ' number of decimals.
        bname1 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto11")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto12")) + _
               Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto13")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto14")) + _
               Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto15"))

        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff

        ' The section 8(1) tax total is built the same way from the tx11 to tx15 fields.
        bname2 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx11")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx12")) + _
              Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx13")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx14")) + _
              Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx15"))

        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff

        bname3 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate21")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate22")) + _
                Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate23")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate24")) + _
          Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate25"))

        bname3 = BoldOn & bname3.PadLeft(9) & BoldOff

        ' The section 8(2) turnover and tax totals repeat the same summing over the fields ending
        ' in 21 to 25.
        bname4 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto21")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto22")) + _
                  Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto23")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto24")) + _
              Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto25"))

        bname4 = BoldOn & bname4.PadLeft(12) & BoldOff

        bname5 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx21")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx22")) + _
                 Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx23")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx24")) + _
             Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx25"))

        bname5 = BoldOn & bname5.PadLeft(12) & BoldOff
        ' The 16-character "Total" label takes the place of the Sr. No. and rate columns, which
        ' are 4 + 12 wide, and the 14-character second label takes the place of the gap plus rate
        ' column, 3 + 11. The turnover and tax totals therefore sit under their columns, and the
        ' line is 78 wide.
        addline("Total           " & bname1 & bname2 & "   Total      " & bname4 & bname5)
        addline("-".PadRight(78, "-"))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("valgood6A")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("5.  Value of goods transferred u/s 6A(1)                           " & bname)
        ' Section 6 onwards always starts on a new page.
        putpagebreak()
        addline("6.  Amount of Forms for the period")
        addline("-".PadRight(78, "-"))
        addline("Forms                                 Total Forms used          Value of Goods")
        addline("-".PadRight(78, "-"))

        ' Each form type prints the count of forms used, right-aligned in 15 characters, followed
        ' by the value of goods in 24 characters, under the "Total Forms used" and "Value of
        ' Goods" headings.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("formC")
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("valC")
        bname1 = BoldOn & bname1.PadLeft(24) & BoldOff

        addline("C                                      " & bname & bname1)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("formEI")
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("valEI")
        bname1 = BoldOn & bname1.PadLeft(24) & BoldOff

        addline("EI                                     " & bname & bname1)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("formEII")
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("valEII")
        bname1 = BoldOn & bname1.PadLeft(24) & BoldOff

        addline("EII                                    " & bname & bname1)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("formF")
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("valF")
        bname1 = BoldOn & bname1.PadLeft(24) & BoldOff

        addline("F                                      " & bname & bname1)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("formH")
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("valH")
        bname1 = BoldOn & bname1.PadLeft(24) & BoldOff

        addline("H                                      " & bname & bname1)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("formI")
        bname = BoldOn & bname.PadLeft(15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("valI")
        bname1 = BoldOn & bname1.PadLeft(24) & BoldOff
        addline("I                                      " & bname & bname1)
        addline("-".PadRight(78, "-"))

        addline(" ")

        addline("7.  Total Amount Payable                                                       ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("cstamt")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    (i)  C.S.T.                                                    " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("interest")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    (ii) Interest                                                  " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("penalty")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("    (iii)Penalty                                                   " & bname)
        addline("-".PadRight(78, "-"))
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("total")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("Total                                                              " & bname)
        addline("-".PadRight(78, "-"))
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lessamt")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("Less : Amount of tax credit adjusted against Local Purchase        " & bname)
        ' These two deductions are optional lines: each is printed only when its stored value is
        ' non-zero. Option Strict Off converts the field value for the comparison with 0.
        If _assessesDataSet.Tables(0).Rows(findrec).Item("LsSaleAdj") <> 0 Then
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("LsSaleAdj")
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("Less : Adjustment of tax on Sale                                   " & bname)
        End If
        If _assessesDataSet.Tables(0).Rows(findrec).Item("LsRems") <> 0 Then
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("LsRems")
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("Less : Remission u/s 9(2) sub-rule of 18B of VAT                   " & bname)
        End If
        ' Items 8 to 11 are printed from the stored fields without any recalculation, so they show
        ' whatever the data-entry side saved.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tottxpay")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("8.  Total Amount Payable                                           " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("nettxpay")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("9.  Net Tax Payable                                                " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("nettxpaid")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("10. Net Tax Paid                                                   " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("netoutstd")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline("11. Net outstanding -Demand / Refund                               " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("chalno")
        bname = BoldOn & padright(bname, 20) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("chalamt")
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff

        ' Converting to text and trimming treats a null or DBNull date the same as a blank one;
        ' DBNull.ToString gives an empty string. In that case the date column prints as 11 spaces.
        If _assessesDataSet.Tables(0).Rows(findrec).Item("ChlDt").ToString.Trim <> "" Then
            bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("ChlDt")
        Else
            bname2 = ""
        End If
        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
        addline("12. Challan No.  :" & bname & " Challan Date " & bname2 & " Rs. " & bname1)
        ' The challan amount passes through convamttxt and is padded to 67 characters. With the
        ' 10-character "(In Words " prefix and the closing parenthesis, the line comes to 78
        ' characters.
        bname = convamttxt(_assessesDataSet.Tables(0).Rows(findrec).Item("chalamt"))
        addline("(In Words " & padright(bname, 67) & ")")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bnknm")

        ' The submission date uses the same blank test as the challan date.
        If _assessesDataSet.Tables(0).Rows(findrec).Item("SubDt").ToString.Trim <> "" Then
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("SubDt")
        Else
            bname1 = ""
        End If

        ' The submission line is printed only when the bank name or the submission date has text;
        ' otherwise it is left out.
        If bname <> "" Or bname1 <> "" Then
            bname = BoldOn & padright(bname, 20) & BoldOff
            bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
            bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
            addline("    Submission On " & bname1 & " at Bank " & bname)
        End If
        addline("-".PadRight(78, "-"))
        ' The PrintfC1c option adds spacing blank lines here and before section 14, and forces a
        ' page break before the declaration.
        If PrintfC1c Then
            addline(" ")
            addline(" ")
        End If

        addline("13.  Calculation of deferment benefits")
        addline("     (To be filled in by a dealer to whom deferment benefits have been granted.")


        ' The deferment certificate fields are printed bold and underlined in fill-in style, with
        ' numbers padded to 21 characters and dates to 10.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("elgcertno")
        bname = BoldOn + UnderlineOn + padright(bname, 21) + UnderlineOff + BoldOff

        addline("     (i)  Eligibility certificate No. and date of issue :" & bname)

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("issuedate1")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        ' The issue date sits on its own line, indented 68 spaces so it falls under the end of the
        ' certificate number above.
        addline(Space(68) & bname1)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("exempcertno")
        bname = BoldOn + UnderlineOn + padright(bname, 21) + UnderlineOff + BoldOff

        addline("     (ii) Exemption   certificate No. and date of issue :" & bname)

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("issuedate2")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 10) + UnderlineOff + BoldOff
        addline(Space(68) & bname1)

        addline("     (iii)Period of validity of the Certificate         :")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("vdate1")
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("vdate2")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 10) + UnderlineOff + BoldOff

        addline("          From " & bname & " To " & bname1)

        ' Ceiling amounts are right-aligned to 11 characters like the other figures, but also
        ' underlined to match the fill-in style of this section.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("totalceiling")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (iv) Total Ceiling, if any, subject to which tax   :" & bname)
        addline("          Benefits are granted.")
        If PrintfC1c Then
            addline(" ")
            addline(" ")
        End If
        addline("14.  Status of deferment")
        ' The opening balance, tax deferred and closing balance are each printed from their own
        ' stored fields; nothing here computes closing from the other two.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("opnblnc")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (a) Opening balance of ceiling at the begining of  :" & bname)
        addline("         the period for which the return is filled.")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tottxdef")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (b) Less : Total tax differed for the period covered" & bname)
        addline("         by this return.")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("clsblnc")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("     (c) Closing balance of ceiling at the end of the o :" & bname)
        addline("         period for which return is filled.")
        addline(" ")
        If PrintfC1c Then
            putpagebreak()
        End If
        addline("The Statement contained in this return in true to the best of my knowledge and ")
        addline("behalf.")
        addline(" ")

        ' The date, designation and place come from Printft1t, Printft4t and Printft2t rather than
        ' the database. On the date line, 7 + 10 + 27 + 14 + 20 characters fill the 78-character
        ' width.
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        addline("Date : " & bname & Space(27) & "Designation : " & bname1)
        addline(" ")
        addline(" ")
        ' The place is padded to 10 characters with the same 27-space gap, which puts the
        ' signature label under the designation label above.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("Place: " & bname & Space(27) & "Signature   : ")
    End Sub
End Class
