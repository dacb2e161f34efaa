' Prints Form 207 tax challans as plain-text lines, and also holds helpers for period start dates
' and page breaks. report207 opens the dealer's Assesses_master.mdb for the current FinancialYear
' and loads the chosen challan rows and the assesses_master table. For each challan it prints four
' labelled copies, calling main207 once per copy. main207 reads the challan row at the binding
' source's current position and the first assessee row, and writes the form through addline.
' report207 also resets the shared counters PSLines, count and countline, which checkpagebreak
' later uses to number pages in the str buffer.
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Snaps checkdate back to the first date of its group by comparing it with retmdy results for
    ''' dates built from FinancialYear; the last monthly group uses FinancialYear + 1. For example,
    ''' in the monthly branch a checkdate equal to retmdy("01/05/" &amp; FinancialYear) becomes
    ''' retmdy("01/04/" &amp; FinancialYear). If checkdate matches none of the listed dates, or the
    ''' return type matches neither branch, it is left unchanged.
    ''' </summary>
    Sub AdjustCheckDate()
        If Aselrettype = AselMon Or UCase(Eptype) = "MONTHLY" Then
            If checkdate = retmdy("01/04/" & FinancialYear) Or checkdate = retmdy("01/05/" & FinancialYear) Or checkdate = retmdy("01/06/" & FinancialYear) Then
                checkdate = retmdy("01/04/" & FinancialYear)
            ElseIf checkdate = retmdy("01/07/" & FinancialYear) Or checkdate = retmdy("01/08/" & FinancialYear) Or checkdate = retmdy("01/09/" & FinancialYear) Then
                checkdate = retmdy("01/07/" & FinancialYear)
            ElseIf checkdate = retmdy("01/10/" & FinancialYear) Or checkdate = retmdy("01/11/" & FinancialYear) Or checkdate = retmdy("01/12/" & FinancialYear) Then
                checkdate = retmdy("01/10/" & FinancialYear)
            ElseIf checkdate = retmdy("01/01/" & (CDbl(FinancialYear) + 1)) Or checkdate = retmdy("01/02/" & (CDbl(FinancialYear) + 1)) Or checkdate = retmdy("01/03/" & (CDbl(FinancialYear) + 1)) Then
                checkdate = retmdy("01/01/" & (CDbl(FinancialYear) + 1))
            End If
        ElseIf Aselrettype = AselQ Or UCase(Eptype) = "QUARTERLY" Then
            ' In the quarterly branch each result covers only two dates: the first two listed
            ' dates map to the first one, and the other two map to retmdy("01/10/" &
            ' FinancialYear).
            If checkdate = retmdy("01/04/" & FinancialYear) Or checkdate = retmdy("01/07/" & FinancialYear) Then
                checkdate = retmdy("01/04/" & FinancialYear)
            ElseIf checkdate = retmdy("01/10/" & FinancialYear) Or checkdate = retmdy("01/01/" & (CDbl(FinancialYear) + 1)) Then
                checkdate = retmdy("01/10/" & FinancialYear)
            End If
        End If
    End Sub
    Sub report207()
        ' Under On Error Resume Next, any failing statement is skipped and the method goes on with
        ' whatever data was loaded, so a missing file or a bad query does not stop printing.
        On Error Resume Next
        Dim x(2) As String, pat As String
        ' Resets the buffer size, page number and per-page line count that checkpagebreak uses;
        ' count starts at 1, so the first page is numbered (1).
        PSLines = 0 : count = 1 : countline = 0
        Initialize()
        closeconnection()
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _connection.Close()
        With _connection
            ' The database path is built from the data directory, the financial year and the
            ' dealer ID, so each dealer and year has its own Jet file.
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\" & "Assesses_master.mdb"
            .Open()
        End With
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        ' Unless an ID print was asked for, rows are filtered by from-date, using the monthly or
        ' quarterly conversion depending on which option flag is set; otherwise a single challan
        ' is selected by ChallanId.
        If PFlagRep <> "ID" Then
            If PrintfRd1c = True Then
                cmd.CommandText = "select * from challan where [fromdate]= ?"
                cmd.Parameters.AddWithValue("@fromdate", monthly(PrintfC1t))
                cmd.ExecuteNonQuery()
            ElseIf PrintfRd2c = True Then
                cmd.CommandText = "select * from challan where [fromdate]= ?"
                cmd.Parameters.AddWithValue("@fromdate", quater(PrintfC2t))
                cmd.ExecuteNonQuery()
            End If
        Else
            cmd.CommandText = "select * from challan where [challanid]= ?"
            cmd.Parameters.AddWithValue("@challanid", ChallanId)
            cmd.ExecuteNonQuery()
        End If
        ' The adapter reuses the parameterised command, so Fill loads only the matching challan
        ' rows into the "challan" table.
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "challan")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "challan"
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        ' Every assessee row is loaded, but main207 reads only row 0, so the first record supplies
        ' the name, address and registration number on every copy.
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"
        ' When no challan matches, four copies are still printed. Here _rowIndex only picks the
        ' copy label, and main207's reads from the empty challan table fail and are skipped.
        If _bindingSource.Count = 0 Then
            For _rowIndex = 1 To 4
                ' A page break goes between copies but not before the first one.
                If _rowIndex > 1 Then
                    putpagebreak("")
                End If
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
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
        ' Each challan row produces four copies in a row. The binding source starts at the first
        ' row and moves on only after the fourth copy, so all four main207 calls in one pass read
        ' the same row through Position.
        If _bindingSource.Count > 0 Then
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1
                If _rowIndex > 0 Then
                    putpagebreak("")
                End If
                ' Only this branch writes the top lines, passing the shared str buffer and PSLines
                ' to addtoplines.
                addtoplines(PSTop, str, PSLines, pstopm)
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("ORIGINAL", 78) & BoldOff)
                addline(BoldOn & padcentre("(For the Payer)", 78) & BoldOff)
                main207()

                putpagebreak("")
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("DUPLICATE", 78) & BoldOff)
                addline(BoldOn & padcentre("(Send to the CTO)", 78) & BoldOff)
                main207()

                putpagebreak("")
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("TRIPLICATE", 78) & BoldOff)
                addline(BoldOn & padcentre("(For the Treasury)", 78) & BoldOff)
                main207()

                putpagebreak("")
                MainRepHead("FORM 207", True)
                addline(padcentre("[See rule-23]", 78))
                addline(BoldOn & padcentre("QUADRIPLICATE", 78) & BoldOff)
                addline(BoldOn & padcentre("(Send by Treasury to CTO)", 78) & BoldOff)
                main207()
                _bindingSource.MoveNext()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Lays out one 78-column copy of the challan. Values come from the challan row at
    ''' _bindingSource.Position and from fixed column indexes of assessee row 0. Each value is
    ''' wrapped in bold and underline codes; text is padded with padright, and amounts use
    ''' PadLeft(11) so they right-align in the amount column.
    ''' </summary>
    Sub main207()
        On Error Resume Next
        addline(BoldOn & padcentre("CHALLAN", 78) & BoldOff)
        addline(BoldOn & padcentre("UNDER THE GUJARAT VALUE ADDED TAX ACT, 2003", 78) & BoldOff)
        addline(" ")

        addline("040 -Sales Tax- Receipts under the Act.")
        addline("Challan of tax, penalty, interest and cost awarded by Tribunal paid to the")
        ' If a field can't be converted to a string, for example a DBNull value, the assignment
        ' fails and is skipped, so the variable keeps its previous value.
        bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("bankname")
        bname2 = BoldOn & UnderlineOn & padright(bname2, 35) & UnderlineOff & BoldOff
        addline(bname2 & "Treasury/Sub Treasury")
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("fromdate")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("todate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("For the period From :" & bname & " To " & bname1)
        addline("-".PadRight(78, "-"c))
        addline("By Whom Tendered            Payment on account of                       Amount")
        addline("-".PadRight(78, "-"c))
        addline("                            (01) The Collection under the Act,")
        addline("                                 (Treasury code 0040 00 110 01 1 )")
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("taxsec13")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(bname & "    (a) Tax under section 13 of the Act" & bname1)
        ' The assessee name in column 14 is split across two lines. The line above prints it
        ' padded to 28; this line prints from character 29 onwards in a 22-wide field. A
        ' 40-character name puts characters 29–40 here, while a name of 28 characters or fewer
        ' prints 22 blanks.
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        If Len(bname) > 28 Then
            bname = BoldOn & UnderlineOn & padright(Mid(bname, 29, Len(bname)), 22) & UnderlineOff & BoldOff
        Else
            bname = Space(22)
        End If
        addline(bname)
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("purchtax")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Name & Address of the           (b) Purchase Tax U/s. 9            " & bname)
        addline("Person on whose behalf      ")
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("lumptax")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("money is paid                   (c) Lump sum Tax U/s. 14/14A       " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("taxdeduc")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        ' The address is built from assessee columns 1–3, then 4–5, 6–7 and 8–9. Each pair or
        ' triple is joined with commas and padded to 28 columns, so the four address lines line up
        ' beside items (d) and (e).
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(1) + "," + _assessDataSet.Tables(0).Rows(0).Item(2) + "," + _assessDataSet.Tables(0).Rows(0).Item(3)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 28) & UnderlineOff & BoldOff
        addline(bname1 & "    (d) Tax Deducted at source U/s. 57B" & bname)
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(4) + "," + _assessDataSet.Tables(0).Rows(0).Item(5)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 28) & UnderlineOff & BoldOff
        addline(bname1)

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("deposits")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(6) + "," + _assessDataSet.Tables(0).Rows(0).Item(7)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 28) & UnderlineOff & BoldOff
        addline(bname1 & "    (e) Deposits U/s. 22               " & bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(8) + "," + _assessDataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
        addline(bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("surcharge")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Registration No.            (02) Surcharge under the Act.          " & bname)
        ' Column 23 of the assessee row is printed as the registration number in a 15-wide field.
        bname = _assessDataSet.Tables(0).Rows(0).Item(23)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline(bname & "                  (Treasury code 0040 00 110 02 8)")
        addline(" ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("fees")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("                            (03) Licence and Registration Fees     " & bname)
        addline("                                 under the Act.")
        addline("                                (Treasury code 0040 00 110 03 5)")
        addline(" ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("total")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Rupees" & bname & "/-         (04) Other Reciept under the Act.  ")

        ' ConvAmtTxt turns the total into words. The first 20 characters go on the "In Words"
        ' line, and later slices fill MonthColumn2 to MonthColumn4, which print beside penalty,
        ' interest and cost. Mid takes a start and a length, so for a 30-character text
        ' MonthColumn2 holds characters 21–30 and the other two are blank.
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("total")
        bname = ConvAmtTxt(bname, True)
        If bname.Length > 20 Then
            MonthColumn2 = Mid(bname, 21, 48)
        Else
            MonthColumn2 = ""
        End If
        ' Each slice is padded to 28 columns so the items to its right stay aligned even when the
        ' slice is empty.
        MonthColumn2 = padright(MonthColumn2, 28)
        If bname.Length > 48 Then
            MonthColumn3 = Mid(bname, 49, 77)
        Else
            MonthColumn3 = ""
        End If
        MonthColumn3 = padright(MonthColumn3, 28)
        If bname.Length > 77 Then
            MonthColumn4 = Mid(bname, 77, 95)
        Else
            MonthColumn4 = ""
        End If
        MonthColumn4 = padright(MonthColumn4, 28)
        addline("In Words " & BoldOn & padright(bname, 20) & BoldOff & "    (Treasury code 0040 00 110 04 2)")
        addline(" ")

        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("penalty")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(BoldOn & MonthColumn2 & BoldOff & "    (a) Penalty                        " & bname1)
        addline(" ")
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("interest")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(BoldOn & MonthColumn3 & BoldOff & "    (b) Interest                       " & bname1)
        addline(" ")
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("cost")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(BoldOn & MonthColumn4 & BoldOff & "    (c) Cost awarded by the Tribunal   " & bname1)
        addline(" ")
        ' The payment date shares its line with the composition amount; the total is then printed
        ' again on its own line as the form's final sum.
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("date")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 14) & UnderlineOff & BoldOff
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("composition")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Date " & bname1 & "             (d) Composition Money              " & bname)
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("total")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("                            Total                                  " & bname)
        addline(" ")
        addline(" ")
        addline("Signature of Dealer or his")
        addline("authorised Person")
        addline("-".PadRight(78, "-"c))
        addline(BoldOn & UnderlineOn & "For Use in the Treasury/Bank" & UnderlineOff & BoldOff)
        addline("     1. RECEIVED PAYMENT OF Rs.________________ (In Figure)")
        addline("        (Rupees)      _____________________________________")
        addline("     2. Date of Entry _____________________________________")
        addline("     3. Challan No.   _____________________________________")
        addline("     Treasurer                             Treasury Officer/Banker")
        addline(" ")
        addline("     _______________________                      _____________________________")
    End Sub
    ''' <summary>
    ''' When the per-page line count reaches pagespagel, two entries are added to the str buffer: a
    ''' page-number line and a form feed (Chr(12)). ReDim Preserve grows the array and keeps the
    ''' earlier lines. The number is centred in 78 columns: for count 3 the line is 37 spaces,
    ''' "(3)", then 38 spaces.
    ''' </summary>
    Sub checkpagebreak()
        Dim [cstr] As String
        If countline = pagespagel Then
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            [cstr] = count
            str(PSLines) = " ".PadRight(37, " "c) & "(" & [cstr] & ")" & " ".PadRight(39 - [cstr].Length, " "c)
            ' countline is reset and count advanced, so the next full page gets the next number.
            countline = 0
            count = count + 1
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = Chr(12)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same threshold as checkpagebreak but hands the break to putpagebreak instead of
    ''' writing to str directly.
    ''' </summary>
    Sub chkpagebreak()
        If countline = pagespagel Then
            putpagebreak("")
        End If
    End Sub
End Class
