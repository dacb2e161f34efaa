' Prints a dealer's motor-spirit return as a fixed-width, 78-column text report, and turns a
' month-start date string into a month name. report212 opens the Access database for the current
' FinancialYear and DealerID and loads two tables into separate data sets: the dealer master table
' and the ret212 return table. It then locates the return row whose fdate equals TitleT26t. Every
' figure printed after the dealer header comes from that single row, right-aligned in a
' fixed-width field so it sits under the hard-coded column headings. Output is built by successive
' addline calls, with one putpagebreak between the stock tables and the tax calculation. getmon
' reads the same shared TitleT26t and FinancialYear values.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter


    ''' <summary>
    ''' Builds the whole report in one pass, in order: reset, reconnect, load both tables, print the
    ''' dealer header, locate the month's row, then print the stock, sales, tax and payment
    ''' sections. No totals are computed here; every total and tax amount is printed as stored in
    ''' ret212.
    ''' </summary>
    Public Sub report212()
        ' Under On Error Resume Next a failing statement is skipped and execution continues with
        ' the next one. If a field read fails, for example because no row matched the month, the
        ' assignment does not happen and the variable keeps the text from the previous read. The
        ' report is still produced.
        On Error Resume Next
        ' The report counters are reset at the start of every run, before Initialize and the
        ' header are produced.
        lines = 0
        count = 1
        Initialize()

        ' The previous connection is closed and every command, adapter, data set and binding
        ' source is recreated. This way each run fills empty data sets instead of adding to tables
        ' filled by an earlier report.
        closeconnection()

        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _connection.Close()
        ' Each financial year and dealer has its own database under
        ' StrDataDir\Data\<FinancialYear>\<DealerID>, so the report reads whichever year and
        ' dealer are currently selected.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' Fill runs the select through the already open connection and stores the rows in a table
        ' named assesses_master, which is later reached as Tables(0).
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        ' Binding to the named table makes the binding source's list follow the rows of that
        ' table.
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from ret212"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        ' ret212 is loaded into its own data set on the same connection, so its rows are always
        ' reached as _assessDataSet.Tables(0).
        _assessAdapter.Fill(_assessDataSet, "ret212")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "ret212"

        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + "FORM 212" + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(padcentre("[See sub-rule(5) of rule 19]", 78))
        addline(BoldOn + padcentre("Return for the dealer dealing in commodities mentioned in Schedule III of the", 78) + BoldOff)
        addline(BoldOn + padcentre("Gujarat Value Added Tax Act, 2003", 78) + BoldOff)
        addline(" ")
        ' Only the first row of the master table is read; it supplies the dealer name and
        ' registration number.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        ' The name is padded on the right to 50 characters so the underline has the same length
        ' for any name.
        bname = BoldOn + UnderlineOn + padright(bname, 50) + UnderlineOff + BoldOff
        addline("Name of Dealer   : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline("Registration No. : " & bname)

        ' Find returns the position of the first row whose fdate equals TitleT26t, or -1 when none
        ' does. The binding list has no sort or filter, so this position is used directly as a row
        ' index into _assessDataSet.Tables(0).
        findrec = _assessBinding.Find("fdate", TitleT26t)
        findrec = _assessBinding.Find("fdate", TitleT26t)
        ' The heading rule starts after 36 spaces and is 42 dashes long, so the three quantity
        ' columns occupy columns 37 to 78.
        addline(Space(36) + "-".PadRight(42, "-"))
        addline(Space(36) + "Aviation Motor   High Speed      Any other")
        addline(Space(36) + "Spirit           diesel oil  Kind of Motor")
        addline(Space(36) + "1(litres)        1(litres)       1(litres)")
        addline(Space(36) + "-".PadRight(42, "-"))

        addline(BoldOn + "1.  Quantity of Motor Spirit" + BoldOff)
        ' The field widths 14, 13 and 15 add up to the 42-column heading. The 36-character label
        ' before them is what lines the figures up under the headings. Items (a) to (e) use the
        ' column suffixes 1a to 1e.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot1a")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd1a")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot1a")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (a) In Stock at the begining of:" + bname + bname1 + bname2)
        addline("        Month")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot1b")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd1b")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot1b")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (b) Imported by licence during :" + bname + bname1 + bname2)
        addline("        the Month")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot1c")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd1c")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot1c")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (c) Purchaseed during the Month:" + bname + bname1 + bname2)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot1d")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd1d")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot1d")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (d) Manufactured by the licence:" + bname + bname1 + bname2)
        addline("        during the Month")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot1e")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd1e")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot1e")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (e) Gained by measure due to   :" + bname + bname1 + bname2)
        addline("        difference  in  temperature ")
        addline("        and such other causes")

        ' Section 1 totals are read from the stored tot1 columns rather than summed from items (a)
        ' to (e). If those items change, the stored totals must be kept in step.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimottot1")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispdtot1")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermottot1")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        ' "Total" plus 31 spaces is 36 characters, the same width as the item labels, so the
        ' totals fall in the same columns.
        addline(BoldOn + "Total" + BoldOff + Space(31) + bname + bname1 + bname2)
        addline(" ")
        addline(BoldOn + "2.  Quantity of Motor Spirit" + BoldOff)

        ' Section 2 repeats the section 1 layout with the same 14, 13 and 15 widths, taking the
        ' suffixes 2a to 2e and tot2.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot2a")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd2a")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot2a")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (a) Utilised by the licence in :" + bname + bname1 + bname2)
        addline("        manufacture during the Month")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot2b")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd2b")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot2b")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (b) Sold during the Month      :" + bname + bname1 + bname2)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot2c")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd2c")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot2c")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (c) Exported by the licence    :" + bname + bname1 + bname2)
        addline("        during the Month")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot2d")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd2d")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot2d")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (d) Lost in storage or transit :" + bname + bname1 + bname2)
        addline("        or by measure due to leakage ")
        addline("        evaporation  difference  in  ")
        addline("        temperature and such causes  ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimot2e")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispd2e")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermot2e")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    (e) Remaining unsold in stock  :" + bname + bname1 + bname2)
        addline("        at the end of the Month")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avimottot2")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispdtot2")
        bname1 = BoldOn + bname1.PadLeft(13) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othermottot2")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline(BoldOn + "Total" + BoldOff + Space(31) + bname + bname1 + bname2)

        addline(" ")
        addline("-".PadRight(78, "-"))
        addline("High Speed Diesel oil    Vaporising oil     Aviation Motor   Any othre kind of")
        addline("                                                    Spirit        Motor Spirit")
        addline("-".PadRight(78, "-"))
        addline("  Quantity      Value Quantity    Value Quantity     Value Quantity      Value")
        addline("  (Liters)      (RS.) (Liters)    (RS.) (Liters)     (RS.) (Liters)      (RS.)")
        addline("-".PadRight(78, "-"))
        ' The eight fields are padded to 10, 11, 9, 9, 9, 10, 9 and 11 characters, which total 78.
        ' Each quantity and value pair therefore sits under its heading; changing one width shifts
        ' every column to its right.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("hispdqnty")
        bname = BoldOn + bname.PadLeft(10) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hispdval")
        bname1 = BoldOn + bname1.PadLeft(11) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("vaporqnty")
        bname2 = BoldOn + bname2.PadLeft(9) + BoldOff
        bname3 = _assessDataSet.Tables(0).Rows(findrec).Item("vaporval")
        bname3 = BoldOn + bname3.PadLeft(9) + BoldOff
        bname4 = _assessDataSet.Tables(0).Rows(findrec).Item("avimotqnty")
        bname4 = BoldOn + bname4.PadLeft(9) + BoldOff
        bname5 = _assessDataSet.Tables(0).Rows(findrec).Item("avimotval")
        bname5 = BoldOn + bname5.PadLeft(10) + BoldOff
        bname6 = _assessDataSet.Tables(0).Rows(findrec).Item("othermotqnty")
        bname6 = BoldOn + bname6.PadLeft(9) + BoldOff
        bname7 = _assessDataSet.Tables(0).Rows(findrec).Item("othermotval")
        bname7 = BoldOn + bname7.PadLeft(11) + BoldOff
        addline(bname + bname1 + bname2 + bname3 + bname4 + bname5 + bname6 + bname7)
        addline("-".PadRight(78, "-"))

        ' Everything after this break, the tax calculation and the declaration, is printed on the
        ' following page.
        putpagebreak("")

        addline(BoldOn + "2.  Calculation of balance liable to tax." + BoldOff)
        ' Each figure in this section is right-aligned in a 14-character field after a
        ' fixed-length label, so the amounts line up at the right margin.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("totsale")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("    (i)  Total sales during the month                          :" & bname)
        addline(" ")
        addline("    (ii) Deduct : ")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dedqnty")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("         (a)  The quantity of motor spirit lost due to leakage :" + bname)
        addline("              for which refund has been allowed by the licensee ")
        addline("              to traders, buying the, motor spirit")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("total")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline(BoldOn + "     Total                                                     :" + BoldOff + bname)
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("blnc")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("    (iii)Balance                                               :" + bname)
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tottx")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("    (iv) Total on which tax payable                            :" + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tottxpay")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("         Total tax Payable                                     :" + bname)
        addline(Space(9) + "-".PadRight(69, "-"))
        addline(" ")
        addline("    (v)  Calculation of balance liable to tax   Quantity   Rate of   Amount of")
        addline("                                               by liters       tax         tax")
        addline(Space(9) + "-".PadRight(69, "-"))

        ' The labels here are 45 characters long. Quantity, rate and tax fields of 11, 10 and 12
        ' characters fill the remaining 33 columns, which brings each row to 78.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("hspdqty")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("hspdrate")
        bname1 = BoldOn + bname1.PadLeft(10) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("hspdtx")
        bname2 = BoldOn + bname2.PadLeft(12) + BoldOff
        addline("    (1)  High speed diesel Oil              :" + bname + bname1 + bname2)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("vapqty")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("vaprate")
        bname1 = BoldOn + bname1.PadLeft(10) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("vaptx")
        bname2 = BoldOn + bname2.PadLeft(12) + BoldOff
        addline("    (2)  Vaporising Oil                     :" + bname + bname1 + bname2)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("avmotqty")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("avmotrate")
        bname1 = BoldOn + bname1.PadLeft(10) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("avmottx")
        bname2 = BoldOn + bname2.PadLeft(12) + BoldOff
        addline("    (3)  Aviation Motor Spirit              :" + bname + bname1 + bname2)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("othmotqty")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("othmotrate")
        bname1 = BoldOn + bname1.PadLeft(10) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("othmottx")
        bname2 = BoldOn + bname2.PadLeft(12) + BoldOff
        addline("    (4)  Any other kind of Motor Spirit     :" + bname + bname1 + bname2)
        addline("         Specify the varieties")
        ' This label has no figure after it. The payable amount is printed separately in item (vi)
        ' from the amttax column.
        addline("         Total tax Payable                  :")
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amttax")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("    (vi) Amount of tax Payable          Rs. :" + bname)
        addline(" ")

        ' totaltax and amttaxpaid are printed as stored. The report neither compares them nor
        ' derives one from the other.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("totaltax")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("4.  Total Tax Payable                       :" + bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amttaxpaid")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("5.  Amount tax paid                         :" + bname)

        ' The challan number is padded on the right to 15 characters and the date on the left to
        ' 10, so "Date :" keeps its position whatever the number's length.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("chalno")
        bname = BoldOn + padright(bname, 15) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("chaldate")
        bname1 = BoldOn + bname1.PadLeft(10) + BoldOff
        addline("    Challan No. :" + bname + Space(7) + "Date :" + bname1)

        addline(" ")
        addline("6.  I do hereby declare that the above particulars are true to the best of  my")
        addline("    knowledge and belief.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        ' The layout ends with the signature line and a closing 78-dash rule.
        addline("Dated " + Space(10) + "Signatrue of the Traders or His Manager or Agent.")

        addline("-".PadRight(78, "-"))


    End Sub

    ''' <summary>
    ''' Returns the English month name when TitleT26t is exactly the first day of a month in the
    ''' financial year. April to December are matched against FinancialYear, and January to March
    ''' against the following year. If nothing matches, the incoming mon is returned unchanged, so
    ''' the caller's argument acts as the default.
    ''' </summary>
    Function getmon(ByVal mon As String) As String
        ' The comparison is on exact text in the form dd/MM/yyyy with leading zeros. A string such
        ' as "1/4/" followed by the year matches no branch, and the default is returned.
        If TitleT26t = "01/04/" & FinancialYear Then
            mon = "April"
        ElseIf TitleT26t = "01/05/" & FinancialYear Then
            mon = "May"
        ElseIf TitleT26t = "01/06/" & FinancialYear Then
            mon = "June"
        ElseIf TitleT26t = "01/07/" & FinancialYear Then
            mon = "July"
        ElseIf TitleT26t = "01/08/" & FinancialYear Then
            mon = "August"
        ElseIf TitleT26t = "01/09/" & FinancialYear Then
            mon = "September"
        ElseIf TitleT26t = "01/10/" & FinancialYear Then
            mon = "October"
        ElseIf TitleT26t = "01/11/" & FinancialYear Then
            mon = "November"
        ElseIf TitleT26t = "01/12/" & FinancialYear Then
            mon = "December"
        ElseIf TitleT26t = "01/01/" & FinancialYear + 1 Then
            mon = "January"
        ElseIf TitleT26t = "01/02/" & FinancialYear + 1 Then
            mon = "February"
        ElseIf TitleT26t = "01/03/" & FinancialYear + 1 Then
            mon = "March"
        End If
        ' mon is passed ByVal, so assigning to it changes only the local copy; the name reaches
        ' the caller only through this return value.
        Return mon
    End Function


End Class
