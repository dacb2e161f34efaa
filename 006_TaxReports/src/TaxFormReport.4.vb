' Prints Form 212, a monthly return for Schedule III motor-spirit dealers, as fixed-width text.
' report212 opens the dealer's Access database for the financial year and loads the
' assesses_master and ret212 tables into new datasets held in class fields. It then picks the
' ret212 row whose fdate equals TitleT26t. Each stored field is padded to a fixed column width,
' wrapped in bold codes and joined to its label before being passed to addline, so the printed
' figures mirror the table and no arithmetic is done here. getmon turns the same TitleT26t value
' into a month name, so both need TitleT26t and FinancialYear set before they are called.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class TaxFormReport

    Sub report212()
        ' With this handler any failing statement is skipped and the next one runs, for example
        ' opening a missing database file, reading a row that does not exist or converting a null
        ' field. The variable that statement would have set keeps its earlier content, so the
        ' report is still produced, with gaps or with values carried over from a previous line.
        On Error Resume Next
        ' Both counters are reset before any line is added, so each call begins from the same
        ' counter values.
        lines = 0 : count = 1
        InitializeReport()
        ' closeconnection is called while _connection still refers to the previous run's
        ' connection, before the field is replaced on the next lines.
        closeconnection()


        ' A new connection, adapters, datasets and binding sources are created on every call. Fill
        ' adds rows to an existing table, so a dataset reused from an earlier run would keep its
        ' old rows and shift the indexes that Find returns.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _connection.Close()
        ' Each dealer and financial year has a separate database file. For example, StrDataDir
        ' "C:\Tax", FinancialYear 2008 and DealerID "D07" give
        ' C:\Tax\Data\2008\D07\Assesses_master.mdb. The Jet 4.0 provider is only available to
        ' 32-bit processes.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        ' Both tables are read through the one open connection, so the dealer details and the
        ' return figures always come from the same file.
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from ret212"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "ret212")
        ' The ret212 binding source exists so that its Find method can locate the month's row
        ' below; no control is bound to it in this method.
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "ret212"

        ' The top lines are added first, before the form title, and receive the current lines
        ' counter.
        addtoplines(PSTop, str, lines, pstopm)

        ' If the double-width codes double the width of each character, the eight characters of
        ' the title fill 16 of the 78 columns. The 31 leading spaces then centre it, since (78 -
        ' 16) / 2 = 31.
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 212" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub-rule(5) of rule 19]", 78))

        addline(BoldOn & padcentre("Return for the dealer dealing in commodities mentioned in Schedule III of the", 78) & BoldOff)
        addline(BoldOn & padcentre("Gujarat Value Added Tax Act, 2003", 78) & BoldOff)

        addline(" ")

        ' Only the first row of assesses_master is read, so the table is expected to hold a single
        ' dealer. If it is empty, the read fails and is skipped under the error handler.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        ' The value is padded before the bold and underline codes are added, so the control codes
        ' do not count towards the 50-column width.
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name of Dealer   : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No. : " & bname)

        ' Find returns the index of the first row whose fdate equals TitleT26t, or -1 when no row
        ' matches. No sort or filter is set on the binding source, so that index is also the row's
        ' position in the table, which is why it can be used with Rows below. On -1, every
        ' Rows(findrec) read fails and is skipped.
        findrec = _assessesBindingSource.Find("fdate", TitleT26t)
        findrec = _assessesBindingSource.Find("fdate", TitleT26t)

        ' Each labelled row below is a 36-character label followed by three values padded to 14,
        ' 13 and 15 characters. For example, "    (a) In Stock at the begining of:" is exactly 36
        ' characters, and 14 + 13 + 15 = 42, matching the 36 spaces and 42 dashes of this rule.
        addline(Space(36) & "-".PadRight(42, "-"))
        addline(Space(36) & "Aviation Motor   High Speed      Any other")
        addline(Space(36) & "Spirit           diesel oil  Kind of Motor")
        addline(Space(36) & "1(litres)        1(litres)       1(litres)")
        addline(Space(36) & "-".PadRight(42, "-"))
        addline(BoldOn & "1.  Quantity of Motor Spirit" & BoldOff)
        ' PadLeft right-aligns the number but never shortens it, so a value longer than its width
        ' pushes every later column on the line to the right.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot1a")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd1a")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot1a")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (a) In Stock at the begining of:" & bname & bname1 & bname2)
        addline("        Month")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot1b")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd1b")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot1b")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (b) Imported by licence during :" & bname & bname1 & bname2)
        addline("        the Month")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot1c")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd1c")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot1c")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (c) Purchaseed during the Month:" & bname & bname1 & bname2)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot1d")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd1d")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot1d")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (d) Manufactured by the licence:" & bname & bname1 & bname2)
        addline("        during the Month")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot1e")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd1e")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot1e")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (e) Gained by measure due to   :" & bname & bname1 & bname2)
        addline("        difference  in  temperature ")
        addline("        and such other causes")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimottot1")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispdtot1")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermottot1")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        ' "Total" plus 31 spaces is again 36 characters, which keeps the totals under the same
        ' columns as the rows above. The total is read from the table, not summed from those rows.
        addline(BoldOn & "Total" & BoldOff & Space(31) & bname & bname1 & bname2)
        addline(" ")
        addline(BoldOn & "2.  Quantity of Motor Spirit" & BoldOff)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot2a")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd2a")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot2a")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (a) Utilised by the licence in :" & bname & bname1 & bname2)
        addline("        manufacture during the Month")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot2b")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd2b")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot2b")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (b) Sold during the Month      :" & bname & bname1 & bname2)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot2c")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd2c")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot2c")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (c) Exported by the licence    :" & bname & bname1 & bname2)
        addline("        during the Month")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot2d")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd2d")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot2d")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (d) Lost in storage or transit :" & bname & bname1 & bname2)
        addline("        or by measure due to leakage ")
        addline("        evaporation  difference  in  ")
        addline("        temperature and such causes  ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimot2e")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispd2e")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermot2e")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline("    (e) Remaining unsold in stock  :" & bname & bname1 & bname2)
        addline("        at the end of the Month")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avimottot2")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispdtot2")
        bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermottot2")
        bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
        addline(BoldOn & "Total" & BoldOff & Space(31) & bname & bname1 & bname2)
        addline(" ")

        addline("-".PadRight(78, "-"))
        addline("High Speed Diesel oil    Vaporising oil     Aviation Motor   Any othre kind of")
        addline("                                                    Spirit        Motor Spirit")
        addline("-".PadRight(78, "-"))
        addline("  Quantity      Value Quantity    Value Quantity     Value Quantity      Value")
        addline("  (Liters)      (RS.) (Liters)    (RS.) (Liters)     (RS.) (Liters)      (RS.)")
        addline("-".PadRight(78, "-"))
        ' The eight value widths 10, 11, 9, 9, 9, 10, 9 and 11 add up to 78, the width of the
        ' dashed rules around this row.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("hispdqnty")
        bname = BoldOn & bname.PadLeft(10) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hispdval")
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("vaporqnty")
        bname2 = BoldOn & bname2.PadLeft(9) & BoldOff
        bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item("vaporval")
        bname3 = BoldOn & bname3.PadLeft(9) & BoldOff
        bname4 = _assessesDataSet.Tables(0).Rows(findrec).Item("avimotqnty")
        bname4 = BoldOn & bname4.PadLeft(9) & BoldOff
        bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item("avimotval")
        bname5 = BoldOn & bname5.PadLeft(10) & BoldOff
        bname6 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermotqnty")
        bname6 = BoldOn & bname6.PadLeft(9) & BoldOff
        bname7 = _assessesDataSet.Tables(0).Rows(findrec).Item("othermotval")
        bname7 = BoldOn & bname7.PadLeft(11) & BoldOff
        addline(bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7)
        addline("-".PadRight(78, "-"))
        ' Everything after the page break is the tax calculation part of the return.
        putpagebreak()

        addline(BoldOn & "2.  Calculation of balance liable to tax." & BoldOff)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("totsale")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("    (i)  Total sales during the month                          :" & bname)
        addline(" ")
        addline("    (ii) Deduct : ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dedqnty")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("         (a)  The quantity of motor spirit lost due to leakage :" & bname)
        addline("              for which refund has been allowed by the licensee ")
        addline("              to traders, buying the, motor spirit")
        ' Total, balance, taxable total and tax payable are all printed as stored in ret212.
        ' Nothing here checks that they follow from the sales and deduction figures above.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("total")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline(BoldOn & "     Total                                                     :" & BoldOff & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("blnc")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("    (iii)Balance                                               :" & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tottx")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("    (iv) Total on which tax payable                            :" & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tottxpay")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("         Total tax Payable                                     :" & bname)

        addline(Space(9) & "-".PadRight(69, "-"))
        addline(" ")
        addline("    (v)  Calculation of balance liable to tax   Quantity   Rate of   Amount of")
        addline("                                               by liters       tax         tax")
        addline(Space(9) & "-".PadRight(69, "-"))

        ' Each oil type takes a quantity, a rate and a tax amount in widths 11, 10 and 12, so the
        ' three values fill 33 columns after the label.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("hspdqty")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("hspdrate")
        bname1 = BoldOn & bname1.PadLeft(10) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("hspdtx")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("    (1)  High speed diesel Oil              :" & bname & bname1 & bname2)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("vapqty")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("vaprate")
        bname1 = BoldOn & bname1.PadLeft(10) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("vaptx")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("    (2)  Vaporising Oil                     :" & bname & bname1 & bname2)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("avmotqty")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("avmotrate")
        bname1 = BoldOn & bname1.PadLeft(10) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("avmottx")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("    (3)  Aviation Motor Spirit              :" & bname & bname1 & bname2)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("othmotqty")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("othmotrate")
        bname1 = BoldOn & bname1.PadLeft(10) & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("othmottx")
        bname2 = BoldOn & bname2.PadLeft(12) & BoldOff
        addline("    (4)  Any other kind of Motor Spirit     :" & bname & bname1 & bname2)
        addline("         Specify the varieties")
        addline("         Total tax Payable                  :")
        addline(" ")
        ' Amount of tax payable, total tax payable and amount paid are three separate ret212
        ' fields, each right-aligned in 14 columns.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("amttax")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("    (vi) Amount of tax Payable          Rs. :" & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("totaltax")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("4.  Total Tax Payable                       :" & bname)
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("amttaxpaid")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        addline("5.  Amount tax paid                         :" & bname)
        ' The challan number is padded on the right so it reads left-aligned in 15 columns, while
        ' the date is right-aligned in 10.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("chalno")
        bname = BoldOn & padright(bname, 15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("chaldate")
        bname1 = BoldOn & bname1.PadLeft(10) & BoldOff
        addline("    Challan No. :" & bname & Space(7) & "Date :" & bname1)
        addline(" ")
        addline("6.  I do hereby declare that the above particulars are true to the best of  my")
        addline("    knowledge and belief.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Dated " & Space(10) & "Signatrue of the Traders or His Manager or Agent.")
        addline("-".PadRight(78, "-"))
    End Sub

    ''' <summary>
    ''' Returns the month name whose first day, written as exact text in the form 01/MM/yyyy, equals
    ''' TitleT26t. When nothing matches, the value passed in is returned unchanged. Because mon is
    ''' ByVal, the caller's own variable is never altered.
    ''' </summary>
    Function getmon(ByVal mon As String) As String
        ' April to December belong to the year held in FinancialYear, so a financial year of 2008
        ' expects "01/04/2008" for April. Any other spelling, such as "1/4/2008", does not match.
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
        Return mon
    End Function
End Class
