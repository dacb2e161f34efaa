' Builds printable text for tax forms 203 and 204 and the form 201 annual summary. It reads dealer
' and return data through OLE DB and appends formatted lines with addline. Each form method resets
' its counters, calls InitializeReport and closeconnection, and replaces every shared connection,
' command, adapter, dataset and binding source field, so the datasets start empty for each report.
' Dealer details come from the first row of assesses_master. Period figures come from the F203 or
' F204 row whose fdate matches the chosen month or year end. The summary opens its data through
' opncon201 and builds its tables with headglbsum and BuildTaxReport; for later years it hands
' over to NewGlbSumm201.
Imports System.Data.OleDb
Partial Public Class TaxFormReport

    Public Sub Report203()
        ' Any runtime error moves execution on to the next statement, so a failed open, query or
        ' missing column does not stop the report. An assignment that fails leaves bname holding
        ' its previous value, and that value is what gets printed.
        On Error Resume Next
        ' lines is passed to addtoplines below. Resetting it and count starts this report from
        ' zero instead of continuing the previous report's counts.
        lines = 0
        count = 1
        InitializeReport()
        ' Called before _connection is replaced by a new object, while the field still refers to
        ' the connection an earlier report left behind.
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _connection.Close()
        ' Each dealer has one database per financial year at
        ' StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb; for example, year 2008
        ' and dealer D1 give ...\Data\2008\D1\Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' Fills the dealer master table. Only its first row is read below, for the name, the
        ' address columns 1 to 9 and the tax number.
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from F203"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        ' Loads every F203 row. The row for the wanted period is picked afterwards by matching
        ' fdate, not by the SQL.
        _assessesAdapter.Fill(_assessesDataSet, "F203")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "F203"
        ' The Rd1c option picks a monthly return: monthly() turns the chosen month into the fdate
        ' value searched for. BindingSource.Find returns the index of the matching row, or -1 when
        ' no row matches.
        If PrintfRd1c = True Then
            findrec = _assessesBindingSource.Find("fdate", monthly(PrintfC1t))
        End If
        ' The Rd3c option picks the year-end return. + binds tighter than &, so FinancialYear 2008
        ' searches for fdate "31/03/2009". If neither option is set, findrec keeps whatever value
        ' it held before this call.
        If PrintfRd3c = True Then
            findrec = _assessesBindingSource.Find("fdate", "31/03/" & FinancialYear + 1)
        End If
        ' Adds the page top lines and advances lines. It runs before the first addline so that the
        ' form heading follows them.
        addtoplines(PSTop, str, lines, pstopm)

        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 203" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub-rule(4) of rule 19 and sub-rule(9) of rule 20]", 78))
        addline(" ")
        ' findrec is used directly as a row index of the underlying table, which matches the
        ' binding source position while the source is neither sorted nor filtered. A -1 from Find
        ' makes these lookups raise errors, and under Resume Next bname then stays unchanged.
        bname = _assessesDataSet.Tables(0).Rows(findrec)("fdate")
        bname1 = _assessesDataSet.Tables(0).Rows(findrec)("tdate")
        bname3 = bname & " - " & bname1
        addline(padcentre(bname3, 78))
        bname = _assessesDataSet.Tables(0).Rows(findrec)("exempamt")
        ' Amounts are right-aligned in 12 characters so that the figures line up in a column,
        ' while text such as names and numbers is padded on the right instead.
        bname = BoldOn & UnderlineOn & bname.PadLeft(12) & UnderlineOff & BoldOff
        addline("Monthly return of tax exemption for the amount : " & bname)
        addline(" ")
        addline(" ")
        addline(" 1. Name of Dealer                        : ")
        bname = _dataSet.Tables(0).Rows(0)("bname")
        bname = DoubleWidthOn & BoldOn & padright(bname, 50) & DoubleWidthOff & BoldOff
        addline("    " & bname)
        addline(" ")
        addline(" 2. Address                               : ")
        ' The address prints as three lines built from columns 1 to 9 of the master row. Each line
        ' joins three columns with two spaces and is padded to 50 characters by padright.
        bname = _dataSet.Tables(0).Rows(0).Item(1) & "  " & _dataSet.Tables(0).Rows(0).Item(2) & "  " & _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4) & "  " & _dataSet.Tables(0).Rows(0).Item(5) & "  " & _dataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(7) & "  " & _dataSet.Tables(0).Rows(0).Item(8) & "  " & _dataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("tinno")
        bname = BoldOn & padright(bname, 12) & BoldOff
        addline(" 3. Registration Certificate No                                 : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("elegcertno")
        bname = BoldOn & padright(bname, 12) & BoldOff
        addline(" 4. Certificate of Entitlement No.                              : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("usedexemp")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 5. Amount sanctioned in Certificate of Entitlement             : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("balamt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 6. Opening balance of tax incentives in the beginning of month : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("tx13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 7. Amount of refund claimed in the month                       : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("interest13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 8. Amount of value added tax payable (Without tax credit) for  : " & bname)
        addline("    the month ")
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("penalty13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 9. Amount of Central Sales Tax payable for the month           : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("availment")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        ' Item 10 prints the stored availment column; it is not computed here from items 7, 8 and
        ' 9. Item 11 likewise comes from totexempamt, not from 6 - 10.
        addline("10. Total tax incentives (7 + 8 + 9)                            : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("totexempamt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("11. Balance of tax incentives at the end of the month(6 - 10)   : " & bname)
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        ' The declarant's name, the place and the date come from Printft3t, Printft2t and
        ' Printft1t in that order, and each is padded to a fixed width before printing.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & bname.PadRight(30) & UnderlineOff & BoldOff
        addline("       I " & bname & " declare that the above  information  is")
        addline("true and correct.")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname)
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Date  : " & bname & "             (Authorized Signatory)")
    End Sub

    ''' <summary>
    ''' Follows the same steps as Report203 but reads F204 and also loads amt204 into the _assess
    ''' fields. The heading prints the month text from PrintfC1t instead of a date range, and the
    ''' registration number comes from regno instead of tinno.
    ''' </summary>
    Public Sub Report204()
        On Error Resume Next
        lines = 0
        count = 1
        InitializeReport()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _connection.Close()
        ' The same per-dealer, per-year database path as Form 203, so both forms read the dealer
        ' master from one file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from F204"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "F204")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "F204"
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from amt204"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "amt204")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "amt204"
        If PrintfRd1c = True Then
            findrec = _assessesBindingSource.Find("fdate", monthly(PrintfC1t))
        End If
        If PrintfRd3c = True Then
            ' Same year-end lookup as Form 203: FinancialYear 2008 searches for "31/03/2009", and
            ' findrec is left unchanged when neither option is set.
            findrec = _assessesBindingSource.Find("fdate", "31/03/" & FinancialYear + 1)
        End If
        addtoplines(PSTop, str, lines, pstopm)
        addline(" ")
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 204" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        addline(BoldOn & padcentre("[See sub-rule(4) of rule 19 and sub-rule(4) of rule 20]" & BoldOff, 78))
        addline(" ")
        addline(" ")
        ' The heading always shows PrintfC1t as the month, even when the year-end option chose the
        ' row.
        bname = PrintfC1t
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        addline("Monthly return of tax determent for the month of " & bname)
        addline(" ")
        addline(" 1. Name of Dealer                                              : ")
        bname = _dataSet.Tables(0).Rows(0)("bname")
        bname = DoubleWidthOn & BoldOn & padright(bname, 50) & BoldOff & DoubleWidthOff
        addline("    " & bname)
        addline(" ")
        addline(" 2. Address                                                     : ")
        ' Unlike Form 203, the address parts are joined with commas, and the third line ends with
        ' a full stop.
        bname = _dataSet.Tables(0).Rows(0).Item(1) & ", " & _dataSet.Tables(0).Rows(0).Item(2) & ", " & _dataSet.Tables(0).Rows(0).Item(3) & ","
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4) & ", " & _dataSet.Tables(0).Rows(0).Item(5) & ", " & _dataSet.Tables(0).Rows(0).Item(6) & ","
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(7) & ", " & _dataSet.Tables(0).Rows(0).Item(8) & ", " & _dataSet.Tables(0).Rows(0).Item(9) & "."
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("regno")
        bname = BoldOn & padright(bname, 34) & BoldOff
        addline(" 3. Registration Certificate No                                 : " & bname)
        addline(" ")
        ' Row lookups again use findrec from the fdate search, so every figure below comes from
        ' the same F204 row.
        bname = _assessesDataSet.Tables(0).Rows(findrec)("no")
        bname = BoldOn & padright(bname, 34) & BoldOff
        addline(" 4. Certificate of Entitlement No.                              : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("amtgrtd")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 5. Amount sanctioned in the Certificate of Entitlement         : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("baldef")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 6. Opening balance of tax incentives in the beginning of month : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("tx11")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 7. Amount of Value Added Tax payable for the month             : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("interest11")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 8. Amount of Central Sales Tax payable for the month           : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("availment")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        ' As on Form 203, the totals at items 9 and 10 are stored columns, not sums worked out
        ' from the items above them.
        addline(" 9. Total tax to be deferred(7 + 8)                             : " & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec)("total")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("10. Balance of tax incentives at the end of the month (6 - 9)   : " & bname)
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        bname = Printft3t
        bname = BoldOn & UnderlineOn & bname.PadRight(30) & UnderlineOff & BoldOff
        addline("       I " & bname & " declare that the above  information  is")
        addline("true and correct.")
        addline(" ")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname)
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Date  : " & bname & "             (Authorized Signatory)")
    End Sub

    Public Sub glbsumm201()
        On Error Resume Next
        Dim parta(2) As String
        ' Years after 2007 are produced by NewGlbSumm201. Exit Sub stops this older layout from
        ' being appended after that output.
        If FinancialYear > 2007 Then
            NewGlbSumm201()
            Exit Sub
        End If
        ' Unlike the form reports, this one counts with PSLines and also resets countline.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        ' The type column read below is taken from the first row of _dataSet after this call has
        ' run.
        opncon201()
        ' Every accumulator field is zeroed before any table is built, so figures from an earlier
        ' summary run do not carry into this one.
        _totalText = 0
        _totalText1 = 0
        _totalText2 = 0
        _totalText3 = 0
        _totalText4 = 0
        _totalText5 = 0
        _totalText6 = 0
        _totalText7 = 0
        _totalText8 = 0
        _totalText9 = 0
        _totalText10 = 0
        _totalText11 = 0
        SummaryValue12 = 0
        SummaryValue13 = 0
        SummaryValue14 = 0
        SummaryValue15 = 0
        SummaryValue16 = 0
        SummaryValue17 = 0
        SummaryValue18 = 0
        SummaryValue19 = 0
        SummaryValue20 = 0
        SummaryValue21 = 0
        SummaryValue22 = 0
        SummaryValue23 = 0
        SummaryValue24 = 0
        SummaryValue25 = 0
        SummaryValue26 = 0
        SummaryValue27 = 0
        SummaryValue28 = 0
        SummaryValue29 = 0
        SummaryValue30 = 0
        SummaryValue31 = 0
        SummaryValue32 = 0
        SummaryValue33 = 0
        SummaryValue34 = 0
        SummaryValue35 = 0
        SummaryValue36 = 0
        SummaryValue37 = 0


        addtoplines(PSTop, str, PSLines, pstopm)
        ' prtfg records whether a monthly block has already been printed, so that a page break is
        ' put only between blocks and never before the first one.
        Dim prtfg As Integer
        prtfg = 0
        ' Quarterly dealers get one table of four quarters with a total column. A second table
        ' then follows on a new page, comparing that total with the annual figure and their
        ' difference.
        If _dataSet.Tables(0).Rows(0).Item("type") = "Quarterly" Then
            headglbsum("QUARTERLY")
            addline("+---------------------+----------+----------+----------+----------+----------+")
            addline("|                     | April-Jun|   Jul-Sep|   Oct-Dec|   Jan-Mar|     Total|")
            addline("+---------------------+----------+----------+----------+----------+----------+")
            ' The argument pair 1, 4 goes with the four quarter columns, and 21, 21 goes with the
            ' Total/Annual/Difference header that follows.
            BuildTaxReport(1, 4)
            putpagebreak()
            headglbsum("QUARTERLY")
            addline("+---------------------+----------+----------+----------+")
            addline("|                     |     Total|    Annual| Differnce|")
            addline("+---------------------+----------+----------+----------+")
            BuildTaxReport(21, 21)
        Else
            ' The fourth column of GradeGrid's first row acts as a select-all: when it is checked,
            ' the three month-range columns are ticked so that all three blocks print.
            If GradeGrid(0, 3).Value = True Then
                GradeGrid(0, 0).Value = True
                GradeGrid(0, 1).Value = True
                GradeGrid(0, 2).Value = True
            End If
            ' Each checked range prints its own five-column table. The argument pairs 4 to 8, 9 to
            ' 13 and 2 to 3 sit with the April–August, September–January and February–Difference
            ' headers.
            If GradeGrid(0, 0).Value = True Then
                headglbsum("MONTH")
                addline("+---------------------+----------+----------+----------+----------+----------+")
                addline("|                     |     April|       May|      June|      July|    August|")
                addline("+---------------------+----------+----------+----------+----------+----------+")
                BuildTaxReport(4, 8)
                prtfg = 1
            End If
            ' A page break is put here only if the April–August block already printed; if that
            ' block was unchecked, this block starts on the current page.
            If GradeGrid(0, 1).Value = True Then
                If prtfg = 1 Then
                    putpagebreak()
                End If
                headglbsum("MONTH")
                addline("+---------------------+----------+----------+----------+----------+----------+")
                addline("|                     | September|   October|  November|  December|   January|")
                addline("+---------------------+----------+----------+----------+----------+----------+")
                BuildTaxReport(9, 13)
                prtfg = 1
            End If
            If GradeGrid(0, 2).Value = True Then
                If prtfg = 1 Then
                    putpagebreak()
                End If
                headglbsum("MONTH")
                addline("+---------------------+----------+----------+----------+----------+----------+")
                addline("|                     |  February|     March|     Total|    Annual|Difference|")
                addline("+---------------------+----------+----------+----------+----------+----------+")
                ' This last block does not set prtfg, since no further block follows it that would
                ' need a page break.
                BuildTaxReport(2, 3)
            End If
        End If
    End Sub

End Class
