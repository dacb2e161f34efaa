' Builds printable text reports for a dealer's tax returns: a return summary table for financial
' years up to 2007, and two blank statutory forms, 501 for an appeal and 502 for a revision.
' Retsumm reloads the dealer's paiddet row and the assesses_master record, then walks months or
' quarters. For each period, line1_201 and line2_201 fill the shared scratch fields bname through
' bname5 from columns whose names end in the period number held in _rowIndex. line1_201 also keeps
' running totals in TotArr, which Retsumm compares with the annual columns to print a difference
' row. Every report resets its counters and calls InitializeReport before sending lines through
' addline.
Imports System.Data.OleDb
Partial Public Class TaxFormReport



    Sub Retsumm()
        ' On Error Resume Next makes any failing statement be skipped, such as a missing column,
        ' an empty table or a bad date, and the report carries on with whatever values the fields
        ' already hold.
        On Error Resume Next


        ' Years after 2007 are handled entirely by NewRetsumm, so only 2007 and earlier reach the
        ' code below.
        If FinancialYear > 2007 Then

            NewRetsumm()
            Exit Sub
        End If
        ' Counters are zeroed and InitializeReport is called before any output, so the report
        ' starts fresh; report501 and report502 open with the same sequence.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()        'Initailise Postscripts variables

        ' The previous command, adapter, dataset and binding source are disposed and replaced so
        ' the fill below starts from an empty DataSet; the new command runs on DealerConnection,
        ' while _connection is only closed here.
        cmd.Dispose()
        _dataAdapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
        _connection.Close()
        cmd = New OleDb.OleDbCommand
        _dataSet = New DataSet
        _dataAdapter = New OleDb.OleDbDataAdapter
        _bindingSource = New BindingSource
        cmd.Connection = DealerConnection
        cmd.CommandText = "select * from paiddet where id = ?"
        ' The single positional ? parameter is bound to DealerID, or to an empty string when
        ' DealerID is Nothing, so the parameter value is never Nothing.
        cmd.Parameters.AddWithValue("?", If(DealerID, ""))

        ' ExecuteNonQuery runs the select once and discards its rows; the adapter's Fill below
        ' runs the same command again to load the data.
        cmd.ExecuteNonQuery()

        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "paiddet")
        _bindingSource.DataSource = _dataSet
        ' Later code reads only Tables(0).Rows(0), so only the first paiddet row returned for the
        ' dealer is used.
        _bindingSource.DataMember = "paiddet"

        'Return Master

        _assessesCommand.Dispose()
        _assessesBindingSource.Dispose()
        _assessesDataSet.Dispose()
        _assessesAdapter.Dispose()
        _assessesConnection.Close()
        _assessesConnection = New OleDb.OleDbConnection
        _assessesCommand = New OleDb.OleDbCommand
        _assessesDataSet = New DataSet
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesBindingSource = New BindingSource

        _assessesConnection.Close()
        ' The assesses database sits in a per-year, per-dealer folder; for example, FinancialYear
        ' 2006 opens StrDataDir\Data\2006\ followed by the DealerID folder and
        ' Assesses_master.mdb, through the Jet OLE DB provider.
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection

        _assessesCommand.CommandText = "select * from assesses_master"

        _assessesCommand.ExecuteNonQuery()


        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"


        addtoplines(PSTop, str, lines, pstopm)

        ' The title is indented by 25 spaces and wrapped in double-width, bold and underline
        ' codes, which are switched off in reverse order.
        addline(Space(25) & DoubleWidthOn & BoldOn & UnderlineOn & "RETURN SUMMARY" & UnderlineOff & BoldOff & DoubleWidthOff)

        MainRepHead("Financial Year : " & FinancialYear & " - " & (FinancialYear + 1), False)
        addline(" ")
        ' Only the first assesses_master row supplies the dealer name, TIN, type and lumpsum flag.
        bname = _assessesDataSet.Tables(0).Rows(0)("bname")
        bname = BoldOn & padright(bname, 50) & BoldOff
        addline("Dealer Name : " + bname)

        bname = _assessesDataSet.Tables(0).Rows(0)("tinno")
        bname = BoldOn & padright(bname, 15) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(0)("type")
        bname1 = BoldOn & bname1 & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(0)("lumpsum")

        ' A lumpsum value of "1" prints Lumpsum; any other value prints Regular.
        If bname2 = "1" Then
            bname2 = "Lumpsum"
        Else
            bname2 = "Regular"
        End If
        bname2 = BoldOn & bname2 & BoldOff
        addline("Tin No.     : " & bname & Space(20) & "Mode : " & bname1 & " - " & bname2)
        addline(" ")
        ' The table has a 9-character label column followed by six numeric columns; line1_201 pads
        ' each value to 11 characters so the rows line up under these headings.
        addline("+---------+------------------------------------------------------------------+")
        addline("|Month    |   Purchase      Sales        Tax        Tax        Net        Tax|")
        addline("|         |   Turnover   Turnover    Payable     Credit        Tax       Paid|")
        addline("+---------+------------------------------------------------------------------+")
        ' Totals are cleared once before the period loops, because line1_201 adds to them on every
        ' call.
        For _rowIndex = 0 To 5
            TotArr(_rowIndex) = 0
        Next
        ' Arettype 1 prints twelve monthly rows; any other value prints four quarterly rows.
        If Arettype = 1 Then
            ' Months print from April to December, then January to March, and the column suffix is
            ' the calendar month number; for example, _rowIndex 4 reads purch4, taxpay4 and the
            ' other April columns.
            For _rowIndex = 4 To 12
                Select Case _rowIndex
                    Case 4  'April
                        ' line1_201 must run before addline because it loads bname through bname5
                        ' for the row; line2_201 must run after it because it overwrites bname
                        ' through bname3 with dates and challan text.
                        line1_201()  'Line --1 Postscripts
                        addline("|April    |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                        line2_201()

                    Case 5   'May
                        line1_201()  'Line --1 Postscripts
                        addline("|May      |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                        line2_201()
                    Case 6   'June
                        line1_201()  'Line --1 Postscripts
                        addline("|June     |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                        line2_201()
                    Case 7       'July
                        line1_201()  'Line --1 Postscripts
                        addline("|July     |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                        line2_201()
                    Case 8       'August
                        line1_201()  'Line --1 Postscripts
                        addline("|August   |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")

                        line2_201()

                    Case 9      'September
                        line1_201()  'Line --1 Postscripts
                        addline("|September|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")

                        line2_201()
                    Case 10     'October
                        line1_201()  'Line --1 Postscripts
                        addline("|October  |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")

                        line2_201()
                    Case 11     'November  
                        line1_201()  'Line --1 Postscripts
                        addline("|November |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")


                        line2_201()
                    Case 12    'December  
                        line1_201()  'Line --1 Postscripts
                        addline("|December |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")


                        line2_201()
                End Select

                addline("+---------+------------------------------------------------------------------+")
            Next

        ' This second loop finishes the year with January, February and March, using suffixes 1 to
        ' 3.
        For _rowIndex = 1 To 3
            Select Case _rowIndex

                Case 1    'January  
                    line1_201()  'Line --1 Postscripts
                    addline("|January  |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")


                    line2_201()
                Case 2    'February  
                    line1_201()  'Line --1 Postscripts
                    addline("|February |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                    line2_201()
                Case 3
                    line1_201()  'Line --1 Postscripts
                    addline("|March    |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                    line2_201()
            End Select

            addline("+---------+------------------------------------------------------------------+")
        Next
    Else

            ' Quarterly returns reuse suffixes 4 to 7 as quarter numbers, so Apr - Jun reads the
            ' columns ending in 4 and Jan - Mar the columns ending in 7.
            For _rowIndex = 4 To 7
            Select Case _rowIndex

                Case 4
                    line1_201()  'Line --1 Postscripts
                    addline("|Apr - Jun|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")

                    line2_201()
                Case 5    'July
                    line1_201()  'Line --1 Postscripts
                    addline("|Jul - Sep|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                    line2_201()
                Case 6   'oct
                    line1_201()  'Line --1 Postscripts
                    addline("|Oct - Dec|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                    line2_201()
                Case 7
                    line1_201()  'Line --1 Postscripts
                    addline("|Jan - Mar|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
                    line2_201()
            End Select

            addline("+---------+------------------------------------------------------------------+")
        Next
        End If

        ' The totals row shows purchase, sales, tax payable and tax paid; the tax credit and net
        ' tax cells are left blank even though TotArr(3) and TotArr(4) are accumulated.
        bname = TotArr(0)
        bname1 = TotArr(1)
        bname2 = TotArr(2)
        bname3 = ""
        bname4 = ""
        bname5 = TotArr(5)
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)

        ' The trimmed totals are kept in _totalText through _totalText5 so the difference row can
        ' still use them after the bname fields are reused for the annual row.
        _totalText = bname.Trim
        _totalText1 = bname1.Trim
        _totalText2 = bname2.Trim
        _totalText3 = bname3.Trim
        _totalText4 = bname4.Trim
        _totalText5 = bname5.Trim
        addline("|T O T A L|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        addline("+---------+------------------------------------------------------------------+")

        ' Suffix 13 selects the annual figure columns; line1_201 also adds these into TotArr, but
        ' the totals have already been copied out above.
        _rowIndex = 13
        line1_201()
        ' The annual values are captured here because line2_201, called below, overwrites bname
        ' through bname3.
        _totalText6 = bname.Trim
        _totalText7 = bname1.Trim
        _totalText8 = bname2.Trim
        _totalText9 = bname3.Trim
        _totalText10 = bname4.Trim
        _totalText11 = bname5.Trim
        addline("|Annual   |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")

        line2_201()

        addline("+---------+------------------------------------------------------------------+")

        ' Each difference is the summed periods minus the annual figure, computed with Val; for
        ' example, monthly purchases totalling 12000 against an annual 11500 print 500. A blank
        ' annual cell trims to an empty string, Val gives 0, and the total prints unchanged.
        bname = Val(_totalText) - Val(_totalText6)
        bname1 = Val(_totalText1) - Val(_totalText7)
        bname2 = Val(_totalText2) - Val(_totalText8)
        bname3 = ""
        bname4 = ""
        bname5 = Val(_totalText5) - Val(_totalText11)
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)

        addline("|Diff.    |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")

        addline("+---------+------------------------------------------------------------------+")


    End Sub
    ''' <summary>
    ''' Reads one period's six figures from the first paiddet row, using _rowIndex as the
    ''' column-name suffix, adds them into TotArr, and leaves each one as a right-aligned
    ''' 11-character cell with zeros shown blank.
    ''' </summary>
    Sub line1_201()
        On Error Resume Next

        ' FlagGrid 4 reads the purch and sales columns and FlagGrid 5 reads the Ptover and Stover
        ' columns; for any other value, bname and bname1 keep what they already held.
        If FlagGrid = 4 Then
            bname = _dataSet.Tables(0).Rows(0)("purch" & _rowIndex)
            bname1 = _dataSet.Tables(0).Rows(0)("sales" & _rowIndex)
        ElseIf FlagGrid = 5 Then
            bname = _dataSet.Tables(0).Rows(0)("Ptover" & _rowIndex)
            bname1 = _dataSet.Tables(0).Rows(0)("Stover" & _rowIndex)
        End If

        bname2 = _dataSet.Tables(0).Rows(0)("taxpay" & _rowIndex)
        bname3 = _dataSet.Tables(0).Rows(0)("taxcredit" & _rowIndex)
        bname4 = _dataSet.Tables(0).Rows(0)("nettax" & _rowIndex)
        bname5 = _dataSet.Tables(0).Rows(0)("taxpaid" & _rowIndex)
        ' Val turns an empty or non-numeric cell into 0, so such a cell adds nothing to its total.
        TotArr(0) = TotArr(0) + Val(bname)
        TotArr(1) = TotArr(1) + Val(bname1)
        TotArr(2) = TotArr(2) + Val(bname2)
        TotArr(3) = TotArr(3) + Val(bname3)
        TotArr(4) = TotArr(4) + Val(bname4)
        TotArr(5) = TotArr(5) + Val(bname5)


        ' Zero values are blanked only after they are added to the totals, so the printed cell is
        ' empty instead of showing 0.
        If bname = 0 Then
            bname = ""
        End If
        If bname1 = 0 Then
            bname1 = ""
        End If
        If bname2 = 0 Then
            bname2 = ""
        End If
        If bname3 = 0 Then
            bname3 = ""
        End If
        If bname4 = 0 Then
            bname4 = ""
        End If
        If bname5 = 0 Then
            bname5 = ""
        End If
        ' PadLeft(11) right-aligns each value, so 2500 becomes seven spaces followed by 2500; a
        ' value longer than 11 characters is not cut and widens the row.
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)
    End Sub
    ''' <summary>
    ''' Adds up to two detail lines under the period row just printed: the return filing and due
    ''' dates, then the challan number and date.
    ''' </summary>
    Sub line2_201()
        On Error Resume Next
        'Assessment Date
        If _dataSet.Tables(0).Rows(0)("assessdate" & _rowIndex) <> Nothing Then
            bname = _dataSet.Tables(0).Rows(0)("assessdate" & _rowIndex)

            bname = Format(CDate(bname), "dd/MM/yyyy")
            bname = padright(bname, 10)

            'Challan Last Date
            bname1 = _dataSet.Tables(0).Rows(0)("duedate" & _rowIndex)
            bname1 = Format(CDate(bname1), "dd/MM/yyyy")
            bname1 = padright(bname1, 10)
            If bname.Trim <> "" Then
                addline("|         |" & Space(21) & " Return File on " & bname & "(Due on " & bname1 & ")|")

            End If

        End If
        'Challan Date and Number
        bname2 = _dataSet.Tables(0).Rows(0)("orderno" & _rowIndex)
        ' If orderdt cannot be converted by CDate, the formatting line is skipped and bname3 keeps
        ' the raw orderdt value.
        bname3 = _dataSet.Tables(0).Rows(0)("orderdt" & _rowIndex)
        bname3 = Format(CDate(bname3), "dd/MM/yyyy")
        ' The challan line is printed only when the order number is not empty.
        If bname2 <> "" Then
            bname2 = padright(bname2, 10)
            bname3 = padright(bname3, 10)

            ' Space(21) after the empty label cell indents the detail text under the numeric
            ' columns.
            addline("|         |" & Space(21) & " Challan Number " & bname2 & " Date   " & bname3 & " |")

        End If

    End Sub

    ''' <summary>
    ''' Prints the Form 501 appeal template as fixed text with dotted blanks for hand entry; it
    ''' reads no database data.
    ''' </summary>
    Sub report501()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()        'Initailise Postscripts variables
        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("FORM 501", True)
        ' The sub-rule reference is centred in a 78-character line.
        addline(padcentre("[See sub-rule (3) of rule 54]", 78))
        addline(" ")
        addline("(Space for court-fee stamps)            Appeal or Second appeal under section ")
        addline("                                        73 of the Gujarat Value Added Tax,2003")
        addline("(State here the amount of")
        addline(" court-fee stamps affixed)")
        addline(" ")
        addline("To,")
        addline("The............................")
        addline("...............................")
        addline("...............................")
        addline(" ")
        addline("Date of order against which the appeal is made")
        addline("Date of receipt of the order")
        addline("Reasons if appeal/second appeal is not made within time allowed : ")
        addline("Name and designation of the officer who passed the order")
        addline(" ")
        addline("    1. The notice of demand if any, is attached hereto.")
        addline(" ")
        addline("    2. A Certified copy of the order appealed against is attached hereto.")
        addline(" ")
        addline("    3. The amount of tax and/or penalty in dispute.")
        addline(" ")
        addline("    4. Statement of facts of the cases :")
        addline("       (if neccessary attach a seprate sheet of paper)")
        addline(" ")
        addline("    5. The applicant's has paid the tax assessed and/or penalty imposed  Under")
        addline("       the order appealed against as detailed below :")
        addline(" ")
        addline("    6. The appellant's first appeal against the order passed by ..............")
        addline("       has been rejected/dismissed/partly allowed.")
        addline(" ")

        addline("    7. The applicant has not preferred any appeal against the aforesaid Order,")
        addline("       before any authority, at any time.")
        addline(" ")

        addline("    8. Enter here the ground relied on for the purpose of this appeal.")
        addline("       (if neccessary attach a seprate sheet of paper)")
        addline(" ")

        addline("    9. The appellant thereof prays :")
        addline(" ")
        addline("   10. The applicant ...................... named above,  does  hereby  declare")
        addline("       that what is stated herein is true.")
        addline(" ")
        addline(" ")
        addline(" ")

        addline("                                               Signature......................")
        addline(" ")
        addline("Dated : ................")
        addline(" ")
        addline("                    (To be signed by the appellant or by agent duly authorized")
        addline("                     in writing in this behalf by the appellant)")
        addline(" ")
        addline("Full Address of the Appellant : ")
        addline("................................")
        addline("................................")
        addline("................................")


    End Sub

    ''' <summary>
    ''' Prints the Form 502 revision application template in the same way as report501, adding bold
    ''' and condensed print codes to some lines.
    ''' </summary>
    Sub report502()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()        'Initailise Postscripts variables
        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("FORM 502", True)
        addline(padcentre("[See sub-rule (4) of rule 54]", 78))
        addline(" ")
        addline("(Space for court-fee stamps)")
        addline(BoldOn & "Application for Revision under section 75 of the Gujarat Value Added Tax" & BoldOff)
        addline(BoldOn & "Act, 2003. (State here amount of court-fee stamps affixed):" & BoldOff)

        addline(" ")

        addline(BoldOn & "To," & BoldOff)
        addline("The............................")
        addline("...............................")
        addline("...............................")
        addline(" ")
        addline("Date of order against which the appeal is made")
        addline("Date of receipt of the order")
        addline("Reasons if revision application is not made within time allowed : ")
        addline(" ")
        addline("Name and designation of the officer who passed the order")
        addline(" ")
        addline("    1. The notice of demand if any, is attached hereto.")
        addline(" ")
        addline("    2. A Certified copy of the order against which the application for revision")
        addline("       is made is attached hereto.")
        addline(" ")
        addline("    3. The amount of tax and/or penalty in dispute.")
        addline(" ")
        addline("    4. The applicant has paid the tax assessed/reassessed and/or  any  penalty")
        addline("       imposed under the applied against detailed as below :")
        addline(" ")
        ' The condensed print codes wrap only the parenthetical note, and normal width is restored
        ' before the closing full stop.
        addline("    5. Statement of facts of the case" & CondenceOn & " (if neccessary, attach a separate sheet of paper)" & CondenceOff & ".")

        addline(" ")
        addline("    6. The appellant's  appeal  against  the  order  passed by  the  Assistant")
        addline("       Commissioner has been rejected/dismissed modified/partly allowed by the")
        addline("       commissioner or the said order been modified.")

        addline(" ")
        addline("    7. The applicant has not made any application  for  revision  against  the")
        addline("        aforesaid Order, before any authority, at any time.")

        addline(" ")
        addline("    8. Enter here the ground relied on for the  purpose  of  this  application")
        addline("       for revision." & CondenceOn & "(if neccessary attach a seprate sheet of paper)" & CondenceOff)

        addline(" ")
        addline("    9. The applicant ...................... named above,  does  hereby declare")
        addline("       that what is stated herein is true.")
        addline(" ")
        addline(" ")
        addline(" ")

        addline("                                               Signature......................")
        addline(" ")
        addline("Dated : ................")
        addline(" ")
        addline("                    (To be signed by the appellant or by agent duly authorized")
        addline("                     in writing in this behalf by the appellant)")
        addline(" ")
        addline("Full Address of the Appellant : ")
        addline("................................")
        addline("................................")
        addline("................................")


    End Sub
End Class
