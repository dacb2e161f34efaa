' Prints a GVAT Form 202 lump-sum tax return for one dealer and one tax period as fixed-width text
' with printer control codes. Report202 opens the dealer's Jet database and loads three tables:
' dealer details from assesses_master, one return row per period from F202_1, and per-rate
' breakdown rows from perc202. It then finds the F202_1 row for the chosen monthly, quarterly or
' annual period and stores its index in findrec. Parts A to D, the declaration and the office
' block are built from that row through repeated addline calls. An optional "% WISE DETAILS" page
' follows, listing perc202 rows that share the return's ret202id.
Imports System.Drawing.Printing
Partial Public Class TaxFormReport
    Sub report202()
        ' After any runtime error, execution resumes at the next statement. A failed lookup or
        ' missing field therefore does not stop the report; the rest of the form is still built.
        On Error Resume Next
        ' lines and count are reset before InitializeReport so that each run starts its own
        ' counters and does not continue from an earlier report.
        lines = 0
        count = 1

        Call InitializeReport()
        Call closeconnection()
        ' Each command, adapter, DataSet and BindingSource is created new, so rows from an earlier
        ' run cannot be mixed into this one. The three command and binding groups are used for
        ' assesses_master, F202_1 and perc202, in that order.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _connection.Close()
        ' The database path is made of the data folder, the financial year and the dealer ID. For
        ' example, StrDataDir D, year Y and dealer X give D\Data\Y\X\Assesses_master.mdb, opened
        ' with the Jet 4.0 OLE DB provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        ' The select is run once here before Fill runs it again through the adapter. Fill leaves
        ' the connection open because the connection was already open when Fill started.
        cmd.ExecuteNonQuery()

        _dataAdapter.SelectCommand = cmd
        ' assesses_master is read whole. Only Rows(0) is used later, so the first row supplies the
        ' dealer's TIN, enrolment number, registration number and name.
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from F202_1"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        ' F202_1 holds one row per return period. Its fdate column is the key that the period
        ' lookup below searches.
        _assessesAdapter.Fill(_assessesDataSet, "F202_1")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "F202_1"

        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from perc202"
        _assessCommand.ExecuteNonQuery()

        _assessAdapter.SelectCommand = _assessCommand
        ' perc202 holds the rate breakdown rows. They are tied to a return through ret202id and
        ' are read only by the detail page at the end.
        _assessAdapter.Fill(_assessDataSet, "perc202")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "perc202"

        ' BindingSource.Find returns the index of the first row whose fdate equals the key, or -1
        ' if none does. The three flags are checked in turn, so if more than one is set, the last
        ' one wins. Annual returns use the year-end string as the key.
        If PrintfRd1c Then
            findrec = _assessesBindingSource.Find("fdate", monthly(PrintfC1t))
        End If
        If PrintfRd2c Then
            findrec = _assessesBindingSource.Find("fdate", quater(PrintfC2t))
        End If
        If PrintfRd3c Then
            ' Here + binds tighter than &, so FinancialYear + 1 is worked out before the join. A
            ' financial year Y gives the key "31/03/" followed by Y+1.
            findrec = _assessesBindingSource.Find("fdate", "31/03/" & FinancialYear + 1)
        End If
        ' The top-of-page lines are added before any form text, so the title below follows them.
        Call addtoplines(PSTop, str, lines, pstopm)
        Call addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 202" & UnderlineOff & BoldOff & DoubleWidthOff)
        Call addline(padcentre("[See sub-rules(3),(3B),(3C) of rule 19 and sub-rule(4) of rule 20]", 78))
        Call addline(BoldOn & padcentre("MONTHLY/QUATERLY/ANNUAL RETURN FOR REGISTERED DEALERS WHO HAVE BEEN GRANTED", 78) & BoldOff)
        Call addline(BoldOn & padcentre("PERMISSION TO PAY LUMPSUM TAX U/S 14, 14B or 14C OF", 78) & BoldOff)
        Call addline(BoldOn & padcentre("THE GUJARAT VALUE ADDED TAX ACT, 2003.", 78) & BoldOff)

        Call addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        ' Each value is padded to a fixed width inside bold and underline codes. The control codes
        ' are added around the padded text, so the visible field width stays at 15 whatever the
        ' value is.
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Call addline("Registration Certificate No.  : " & bname)
        Call addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("enroll")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Call addline(CondenceOn & "Enrolment Certificate No.under the GST on Professions, Trades, Callings & Employments Act,1976 : " & CondenceOff & bname)

        bname = _dataSet.Tables(0).Rows(0).Item("regno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Call addline(CondenceOn & "Registration Certificate No.under the GST on Professions,Trades,Callings & Employments Act,1976: " & CondenceOff & bname)

        ' From here on, every period figure is read from the F202_1 row at index findrec. If that
        ' index is invalid, the statement raises an error and is skipped under On Error Resume
        ' Next.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("fdate")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("tdate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff

        If PrintfRd1c Then
            Call addline("Monthly return for the tax period From : " & bname & " To " & bname1)
        End If
        If PrintfRd2c Then
            Call addline("Quaterly return for the tax period From : " & bname & " To " & bname1)
        End If
        If PrintfRd3c Then
            ' For an annual return the period is built from the financial year rather than from
            ' the row's fdate and tdate. Val makes the +1 numeric, so year Y prints as 01/04/Y to
            ' 31/03/Y+1.
            Call addline("Annual return for the year From         : " & "01/04/" & FinancialYear & " To 31/03/" & Val(FinancialYear) + 1)
        End If

        Call addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 46) & UnderlineOff & BoldOff
        Call addline("Name of the Registered Dealer : " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("permissionno")
        ' The permission number is trimmed rather than padded, so "Granted under rule 28" follows
        ' it directly after a single space.
        bname = BoldOn & UnderlineOn & bname.Trim & Space(1) & UnderlineOff & BoldOff
        Call addline("Permission No.                : " & bname & " Granted under rule 28")

        Call addline(" ")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("retfrmno")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("rettono")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff

        Call addline("Retail invoice issued in the period from No. : " & bname & "  To No. : " & bname1)
        ' PadRight on a single "-" gives a rule of 78 dashes. This matches the 78-column width
        ' passed to padcentre for the headings.
        Call addline("-".PadRight(78, "-"))
        Call addline(Space(36) & BoldOn & UnderlineOn & "PART A" & UnderlineOff & BoldOff)
        Call addline(Space(32) & BoldOn & "TOTAL TURNOVER" & BoldOff & Space(21) & "(In Rupees)")
        Call addline("-".PadRight(78, "-"))

        ' The Sale and Purchase headings sit over two right-aligned columns, each 11 characters
        ' wide. Every Part A figure is padded with PadLeft(11) to fit them.
        Call addline(Space(56) & "       Sale" & "   Purchase")
        Call addline("(1) Total turnover during the previous year ended on was")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("stottoprevyr")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("ptottoprevyr")
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff

        ' Row (1) shows the previous-year totals stottoprevyr and ptottoprevyr, next to the
        ' year-end of the prior year.
        Call addline("    31/03/" & FinancialYear & " was                                      " & bname & bname1)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("stottoperiod")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("ptottoperiod")
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff

        ' Row (2) is the cumulative turnover before this return, taken from stottoperiod and
        ' ptottoperiod.
        Call addline("(2) Total turnover for the period from April of the     " & bname & bname1)

        Call addline(Space(4) & CondenceOn & "current year and ending on the last day of the previous return    " & CondenceOff)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tot")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("pturn")
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff

        ' Row (3) is this period's turnover. tot is sales and pturn is purchases.
        Call addline("(3) Total turnover during the tax period of this return " & bname & bname1)
        ' Row (4), the cumulative total to date, is worked out here rather than read. For a
        ' monthly or quarterly return it is row (3) plus row (2); for example tot 500 and
        ' stottoperiod 1500 give 2000. For an annual return the stored period totals are used as
        ' they are, without adding tot.
        If PrintfRd3c Then
            bname = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
            bname1 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
        Else
            bname = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tot")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
            bname1 = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("pturn")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
        End If
        ' The Double results of Val become strings when assigned to bname, so 2000 prints as
        ' "2000" right-aligned in 11 columns.
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff

        Call addline("(4) Total turnover for the period from April of the     " & bname & bname1)
        Call addline(Space(4) & CondenceOn & "current year and ending on the last day of the current return is" & CondenceOff)
        Call addline("-".PadRight(78, "-"))
        Call addline(Space(36) & BoldOn & UnderlineOn & "PART B" & UnderlineOff & BoldOff)
        Call addline(Space(26) & BoldOn & "CALCULATION OF LUMPSUM TAX" & BoldOff & Space(15) & "(In Rupees)")
        Call addline("-".PadRight(78, "-"))

        ' Part B starts again from tot, the period's sales figure, which Part A already showed as
        ' row (3).
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tot")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        Call addline("(1) Total Turnover of Sales                                        " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("exemptsale")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        Call addline("    (1A) Less : Turnover of sales of goods on which no lumpsum tax " & bname)
        Call addline("                is payable")
        Call addline("(2) Turnover of Sales of goods on which lump sum tax is payable    ")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("resoldval")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        Call addline("    (i) Turnover of goods which are resold.                        " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("resoldtax")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        Dim resoldPerc As String
        ' Val turns the stored rate into a number before the string compare. A rate of zero
        ' therefore matches "0" and prints a blank underscore field followed by a "Details are
        ' Attached" line, which refers to the per-rate page printed later. A non-zero rate such as
        ' 4 prints right-aligned in 5 columns.
        resoldPerc = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("resoldperc"))
        If resoldPerc = "0" Then
            resoldPerc = "_____"
        Else
            resoldPerc = resoldPerc.PadLeft(5)
        End If
        Call addline("        Amount of tax payable on (i) above at the rate of  " & resoldPerc & "%  " & bname)
        If resoldPerc = "_____" Then
            Call addline("        Details are Attached")
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("manuval")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        Call addline("    (ii)Turnover of goods which are manufactured and sold          " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("manutax")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        Dim manuPerc As String
        ' Unlike resoldperc, manuperc is compared as the raw field text. Only a value whose text
        ' is exactly "0" shows the underscore placeholder and the attachment note.
        manuPerc = _assessesDataSet.Tables(0).Rows(findrec).Item("manuperc")
        If manuPerc = "0" Then
            manuPerc = "_____"
        Else
            manuPerc = manuPerc.PadLeft(5)
        End If
        Call addline("        Amount of tax payable on (ii) above at the rate of " & manuPerc & "%  " & bname)
        If manuPerc = "_____" Then
            Call addline("        Details are Attached")
        End If
        ' tottax is printed as stored. It is not added up here from resoldtax and manutax.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("tottax")
        bname = BoldOn & bname.PadLeft(11) & BoldOff

        Call addline("(3) Total amount of lump sum tax payable (i) + (ii)                " & bname)
        Call addline("-".PadRight(78, "-"))
        Call addline(Space(36) & BoldOn & UnderlineOn & "PART C" & UnderlineOff & BoldOff)
        Call addline(Space(29) & BoldOn & "TURNOVER OF PURCHASES" & BoldOff & Space(17) & "(In Rupees)")
        Call addline("-".PadRight(78, "-"))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("pturn")
        ' Part C uses 14-character columns, wider than the 11 used in Parts A and B, so its labels
        ' are padded to end at the same place.
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        Call addline("Total Turnover of Purchases                                     " & bname)
        Call addline("Less")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("pexempt")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        Call addline("(1) Turnover of purchases exempt from tax under GVAT Act.       " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("pfromreg")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        Call addline("(2) Turnover of taxable goods purchased from registered dealers." & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("pfromunreg")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        Call addline("(3) Balance (Turnover of taxable goods, if any, purchased from a" & bname)

        Call addline("    person other than registered dealer.")

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("totpurch")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        ' Row (4) and the Total on row (5) below both print totpurch. The four rate lines in
        ' between show their purchase and tax amounts side by side.
        Call addline("(4) Tax payable under section 9 on (3) above.                   " & bname)

        addline("                         Turnover of Purchase     Rate of Tax    Amount of Tax")
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("amt1")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("purch1")
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        ' Each rate line shows purchase turnover first and tax amount last, with a fixed label for
        ' the rate: 1%, 4%, 12.5% and "Other". These come from the column pairs purch1/amt1,
        ' purch4/amt4, purch12/amt12 and purchoth/amtoth.
        Call addline("                               " & bname1 & "              1%   " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("amt4")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("purch4")
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        Call addline("                               " & bname1 & "              4%   " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("amt12")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("purch12")
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        Call addline("                               " & bname1 & "           12.5%   " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("amtoth")
        bname = BoldOn & bname.PadLeft(14) & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("purchoth")
        bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
        Call addline("                               " & bname1 & "           Other   " & bname)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("totpurch")
        bname = BoldOn & bname.PadLeft(14) & BoldOff
        Call addline("(5) Tax Payable for (4)                                 Total   " & bname)
        Call addline("-".PadRight(78, "-"))
        ' A page break always comes between Part C and Part D.
        Call putpagebreak()

        Call addline(" ")
        Call addline(Space(36) & BoldOn & UnderlineOn & "PART D" & UnderlineOff & BoldOff)
        Call addline(BoldOn & padcentre("PAYMENT OF TAX", 78) & BoldOff)
        Call addline("-".PadRight(78, "-"))

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("lumpsumt")
        ' Part D figures are right-aligned in 20 columns. Each row is read straight from the
        ' F202_1 row; total is not worked out here.
        bname = BoldOn & bname.PadLeft(20) & BoldOff
        Call addline("(1) Amount of LUMP SUM Tax payable (Sr.No.(3) of part B)  " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("taxonpurch")
        bname = BoldOn & bname.PadLeft(20) & BoldOff
        Call addline("(2) Amount of tax payable (Sr.No.(5) of part C)           " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("interest")
        bname = BoldOn & bname.PadLeft(20) & BoldOff
        Call addline("(3) Amount of Interest payable under the Act              " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("penalty")
        bname = BoldOn & bname.PadLeft(20) & BoldOff
        Call addline("(4) Amount of Penalty  payable under the Act              " & bname)

        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("total")
        bname = BoldOn & bname.PadLeft(20) & BoldOff
        Call addline("(5) Total Amount Payable                                  " & bname)
        Call addline(" ")

        ' An annual return hands its payment details to Prnt202ChalDet. Monthly and quarterly
        ' returns print one challan, with its date, number, amount and bank, from the period row.
        If PrintfRd3c Then
            Call Prnt202ChalDet()
        Else
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dateofpay")
            bname = BoldOn & padright(bname, 20) & BoldOff
            Call addline("Date of Payment  : " & bname)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("chalno")
            bname = BoldOn & padright(bname, 20) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("chalamt")
            bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
            Call addline("Challan No.      : " & bname & "Amount Paid : " & bname1)

            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bank")
            bname = BoldOn & padright(bname, 20) & BoldOff
            Call addline("Bank/Treasury in which amount of tax paid : " & bname)
        End If

        Call addline("-".PadRight(78, "-"))
        ' PrintfC1c puts an extra page break before the declaration, so the declaration can start
        ' on a new page.
        If PrintfC1c Then
            Call putpagebreak()
        End If
        Call addline(" ")

        Call addline(Space(34) & BoldOn & UnderlineOn & "DECLARATION" & UnderlineOff & BoldOff)
        Call addline(" ")

        ' Printft3t fills the declarant's name. Printft4t fills both the designation blank here
        ' and the Status field below.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 19) & UnderlineOff & BoldOff
        Call addline("I, " & bname & " (Designation) ," & bname1)
        Call addline("declare that the information given in this Form and Annexure thereto is  true,")
        Call addline("complete and conform with my book of accounts, that list of tax  invoices  for")
        Call addline("the purchases made in this tax period is enclosed as per the Annexure provided")
        Call addline("with this Form, that conditions specified in section 14 are fully complied  in")
        Call addline("this case.that the total turnover for which retail invoices are not issued  is")

        ' The amount of turnover not covered by retail invoices is placed inside the declaration
        ' text.
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("toretailinvoice")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        Call addline("of Rs. " & bname & " During this tax period.")

        Call addline(" ")
        Call addline(" ")

        ' Printft1t and Printft2t supply the date and place shown beside the signature and status
        ' lines.
        bname = Printft1t
        bname = BoldOn & padright(bname, 15) & BoldOff
        Call addline("Date : " & bname & Space(27) & "Signature :" & Space(18))

        Call addline(" ")

        bname = Printft2t
        bname = BoldOn & padright(bname, 15) & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & padright(bname1, 18) & BoldOff
        Call addline("Place: " & bname & Space(27) & "Status    :" & bname1)

        Call addline("-".PadRight(78, "-"))
        Call addline(" ")
        Call addline(Space(32) & BoldOn & UnderlineOn & "FOR OFFICE USE" & UnderlineOff & BoldOff)
        Call addline(" ")
        Call addline("Return received by         _____________________________ Dated _______________")
        Call addline(" ")
        Call addline("C.T.O. Code No.            _____________________________                      ")
        Call addline(" ")
        Call addline("Entry no. in office recode _____________________________ Dated _______________")
        ' When PrintReadFlag8 is 0, the report ends after the office-use block and no per-rate
        ' page is printed.
        If PrintReadFlag8 = 0 Then Exit Sub
        Dim tot As Integer
        tot = 0
        ' tot is used only as a 0/1 flag. It becomes 1 if any perc202 row with this return's
        ' ret202id has a non-zero val. Checking findrec <> -1 first avoids comparing against a
        ' period row that was not found.
        If _assessBindingSource.Count > 0 And findrec <> -1 Then
            For _rowIndex = 0 To _assessBindingSource.Count - 1
                If _assessDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    If _assessDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                        tot = 1
                    End If
                End If
            Next
        End If

        ' If the return has no non-zero breakdown rows, the detail page and its page break are
        ' left out.
        If tot = 0 Then Exit Sub
        Call putpagebreak()
        Call addline(BoldOn & padcentre(" % WISE DETAILS ", 78) & BoldOff)
        Call addline(" ")
        Call addline(" ")


        tot = 0

        ' The presence test reads rows by loop index. Calling MoveFirst does not change which row
        ' is checked. Exit For stops at the first row of type Resold with a non-zero val.
        For _rowIndex = 0 To _assessBindingSource.Count - 1
            _assessBindingSource.MoveFirst()
            If _assessDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                If _assessDataSet.Tables(0).Rows(_rowIndex).Item("enttype") = Resold And _assessDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                    tot = 1
                    Exit For
                End If
            End If
        Next
        If tot <> 0 Then
            Call addline(BoldOn & "Turnover of goods which are resold" & BoldOff)
            Call addline("-".PadRight(78, "-"))
            Call addline("           Turnover Amount                      Rate             Amount of Tax")
            Call addline("-".PadRight(78, "-"))
            ' The printing loop reads rows at the binding Position. Position starts at 0 and moves
            ' up by one on each MoveNext, so it follows the loop index. No sort or filter is set
            ' on this BindingSource, so Position n is table row n.
            _assessBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessBindingSource.Count - 1
                If _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    ' Once the section is shown, every row of this return with type Resold is
                    ' printed, including rows whose val is zero.
                    If _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("enttype") = Resold Then
                        bname = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("val")
                        ' Turnover, rate and tax amount are each right-aligned in 26 columns,
                        ' which makes up the 78-column width.
                        bname = BoldOn & bname.PadLeft(26) & BoldOff
                        bname1 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("rate")
                        bname1 = BoldOn & bname1.PadLeft(26) & BoldOff
                        bname2 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("taxamt")
                        bname2 = BoldOn & bname2.PadLeft(26) & BoldOff
                        Call addline(bname & bname1 & bname2)
                    End If
                End If
                _assessBindingSource.MoveNext()
            Next
        End If
        tot = 0

        ' The manufactured-goods test repeats the resold test with Manuf. tot is reset first so
        ' the resold result does not carry over.
        For _rowIndex = 0 To _assessBindingSource.Count - 1
            _assessBindingSource.MoveFirst()
            If _assessDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                If _assessDataSet.Tables(0).Rows(_rowIndex).Item("enttype") = Manuf And _assessDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                    tot = 1
                    Exit For
                End If
            End If
        Next
        If tot <> 0 Then
            ' This section starts with a rule and a blank line, which separate it from any resold
            ' section printed above.
            Call addline("-".PadRight(78, "-"))
            Call addline(" ")
            Call addline(BoldOn & "Turnover of goods which are manufactured and sold" & BoldOff)
            Call addline("-".PadRight(78, "-"))
            Call addline("           Turnover Amount                      Rate             Amount of Tax")
            Call addline("-".PadRight(78, "-"))
            _assessBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessBindingSource.Count - 1
                If _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    If _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("enttype") = Manuf Then
                        bname = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("val")
                        bname = BoldOn & bname.PadLeft(26) & BoldOff
                        bname1 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("rate")
                        bname1 = BoldOn & bname1.PadLeft(26) & BoldOff
                        bname2 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("taxamt")
                        bname2 = BoldOn & bname2.PadLeft(26) & BoldOff
                        Call addline(bname & bname1 & bname2)
                    End If
                End If
                _assessBindingSource.MoveNext()
            Next
        End If

        tot = 0

        ' The section 9 purchase test uses Purch in the same way. It prints a section only if a
        ' matching row has a non-zero val.
        For _rowIndex = 0 To _assessBindingSource.Count - 1
            _assessBindingSource.MoveFirst()
            If _assessDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                If _assessDataSet.Tables(0).Rows(_rowIndex).Item("enttype") = Purch And _assessDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                    tot = 1
                    Exit For
                End If
            End If
        Next
        If tot <> 0 Then
            Call addline("-".PadRight(78, "-"))
            Call addline(" ")
            Call addline(BoldOn & "Tax payable under section 9" & BoldOff)
            Call addline("-".PadRight(78, "-"))
            Call addline("           Turnover Amount                      Rate             Amount of Tax")
            Call addline("-".PadRight(78, "-"))
            _assessBindingSource.MoveFirst()
            ' As above, Position moves with MoveNext so that each perc202 row is visited once.
            ' Only rows with this return's ret202id and type Purch are printed.
            For _rowIndex = 0 To _assessBindingSource.Count - 1
                If _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("ret202id") = _assessesDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    If _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("enttype") = Purch Then
                        bname = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("val")
                        bname = BoldOn & bname.PadLeft(26) & BoldOff
                        bname1 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("rate")
                        bname1 = BoldOn & bname1.PadLeft(26) & BoldOff
                        bname2 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("taxamt")
                        bname2 = BoldOn & bname2.PadLeft(26) & BoldOff
                        Call addline(bname & bname1 & bname2)
                    End If
                End If
                _assessBindingSource.MoveNext()
            Next
        End If
        ' The closing rule is printed after the last detail section that appears, even if none of
        ' the three sections was shown.
        Call addline("-".PadRight(78, "-"))
    End Sub
End Class
