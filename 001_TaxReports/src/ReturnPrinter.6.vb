' Builds the printed text of a Form 202 lump-sum tax return for one dealer and one tax period,
' appending each line through addline. report202 opens the dealer's Jet database for the chosen
' financial year and loads three tables into their own data sets: the dealer master
' (assesses_master), the return rows (F202_1) and the rate-wise rows (perc202). It then looks up
' the F202_1 row whose fdate matches the period picked by the PrintfRd flags, and prints every
' part of the form from that row (findrec) and the master's first row. Parts A to D, challan
' details, the declaration and the office block come first. When PartyReadCheck8 is set and a
' perc202 row for the same ret202id has a nonzero value, a further page lists rate-wise detail for
' resold, manufactured and purchased goods. The method leans on class-level state shared with the
' other parts of the class: print flags, printer code strings, the bname work fields and the
' binding sources created here.
Partial Public Class ReturnPrinter

    Sub report202()

        ' From here on, a statement that raises a runtime error is skipped and execution continues
        ' with the next one, so the rest of the form is still built if a single field read fails.
        On Error Resume Next
        ' Resets the shared line and page counters before any output. lines is later passed to
        ' addtoplines, so it must start from zero for each report.
        lines = 0
        count = 1
        Initialize()
        closeconnection()

        ' Each run creates fresh connection, command, adapter, data set and binding source
        ' objects, so no rows from an earlier report remain in the data sets.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _connection.Close()
        ' For example, with StrDataDir "C:\App", FinancialYear 2008 and DealerID D1, the path is
        ' C:\App\Data\2008\D1\Assesses_master.mdb. All three tables used below are read from this
        ' one file through the Jet 4.0 provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        ' The query is executed here and its result is discarded. The rows themselves are loaded
        ' by the adapter's Fill below, which runs the same select again.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        ' Binding the table through a BindingSource is what allows the Find lookup further down.
        ' This master table supplies the dealer fields, which are always read from its first row.
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from F202_1"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "F202_1")
        ' F202_1 holds one row per filed return. The lookup below selects the single row this
        ' report prints.
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "F202_1"

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from perc202"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "perc202")
        ' perc202 holds the rate-wise rows. They are tied to a return through ret202id and are
        ' used only by the % WISE DETAILS page at the end.
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "perc202"

        Dim pmonth As String
        pmonth = ""

        ' The flags are checked in turn and a later true flag overwrites pmonth. If more than one
        ' flag is set, annual wins over quarterly, and quarterly wins over monthly.
        If PrintfRd1c = True Then
            pmonth = monthly(PrintfC1t)
        End If

        If PrintfRd2c = True Then
            pmonth = quater(PrintfC2t)
        End If

        If PrintfRd3c = True Then
            ' The annual key is the last day of the financial year. For example, FinancialYear
            ' 2008 gives "31/03/2009".
            pmonth = "31/03/" & (FinancialYear + 1)
        End If

        ' Find returns the index of the first row whose fdate equals pmonth, or -1 when none
        ' matches. The index is then used directly on _assessDataSet.Tables(0).Rows, which relies
        ' on the binding source being unsorted so that both share one row order.
        findrec = _assessBinding.Find("fdate", pmonth)

        Dim head4 As String
        Dim head5 As String
        Dim head6 As String
        Dim head7 As String
        Dim resoldperc As String
        Dim manuperc As String

        ' The header values are fetched once. head5 is printed again at the top of every later
        ' page, and head6 = "YES" allows the jurisdiction (head7) to be printed.
        head4 = GetHeaderVal(11, _connection)
        head5 = GetHeaderVal(12, _connection)

        addtoplines(PSTop, str, lines, pstopm)

        head6 = GetHeaderVal(14, _connection)
        head7 = GetValue(_connection, "Select juris from assesses_master")

        ' The code strings are wrapped around the padded text. Widths such as 78 and 131 therefore
        ' count only the visible characters.
        If head4.Trim <> "" Then addline(UnderlineOn + BoldOn + padright(head4, 78) + BoldOff + UnderlineOff)
        ' The jurisdiction is right-aligned across the condensed 131-column width only when the
        ' header flag is "YES" and a value exists. Otherwise a blank line keeps the title at the
        ' same position.
        If head6 = "YES" And head7.Trim <> "" Then
            addline(CondenceOn + padleft(head7, 131) + CondenceOff)
        Else
            addline(" ")
        End If
        addline(Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + "FORM 202" + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(padcentre("[See sub-rules(3) of rule 19 and sub-rule(4) of rule 20] ", 78))
        addline(CondenceOn + padcentre("MONTHLY/QUARTERLY/ANNUAL RETURN FOR REGISTERED DEALERS WHO HAVE BEEN GRANTED PERMISSION TO PAY LUMPSUM TAX UNDER SUB-SECTION(1)", 130) + CondenceOff)
        addline(CondenceOn + padcentre("OF SECTION 14, 14A READ WITH CLAUSE (bb) OF SUB-RULE (8) OF RULE 28, 14B, 14C OR 14D OF THE GUJARAT VALUE ADDED TAX ACT,2003", 130) + CondenceOff)
        addline(" ")


        ' Every dealer field reads row 0 of assesses_master, so the master file is expected to
        ' hold exactly one dealer record.
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("PANNO")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 14) + UnderlineOff + BoldOff
        addline("Registration Certificate No.  : " + bname + Space(5) + "PAN NO. : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("enroll")
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline(CondenceOn + "Enrolment Certificate No. under the Gujarat State Tax on Professions, Trades, Callings & Employments Act,1976 : " + CondenceOff + bname)
        bname = _dataSet.Tables(0).Rows(0).Item("regno")
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline(CondenceOn + "Registration Certificate No. under the Gujarat State Tax on Professions,Trades,Callings & Employments Act,1976: " + CondenceOff + bname)
        ' The period dates come from the matched return row itself, so monthly and quarterly
        ' headings show the stored fdate and tdate rather than pmonth.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("fdate")
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tdate")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 10) + UnderlineOff + BoldOff
        If PrintfRd1c = True Then addline("Monthly return for the tax period From : " + bname + " To " + bname1)
        If PrintfRd2c = True Then addline("Quarterly return for the tax period From : " + bname + " To " + bname1)
        ' The annual heading ignores the stored dates and builds them from the year. For example,
        ' 2008 prints 01/04/2008 To 31/03/2009.
        If PrintfRd3c = True Then addline("Annual return for the year From         : " + "01/04/" + FinancialYear + " To " + "31/03/" & (Val(FinancialYear) + 1))
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn + UnderlineOn + padright(bname, 46) + UnderlineOff + BoldOff
        addline("Name of the Registered Dealer : " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("permissionno")
        ' The permission number is trimmed rather than padded, so the text that follows moves with
        ' its length.
        bname = BoldOn + UnderlineOn + bname.Trim() + Space(1) + UnderlineOff + BoldOff
        addline("Permission No. " + bname + " Granted under rule 28")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("retfrmno")
        bname = BoldOn + UnderlineOn + padright(bname, 8) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("rettono")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 8) + UnderlineOff + BoldOff
        addline("Retail invoice issued in the tax period from No. : " + bname + "  " + "To No. : " + bname1)
        addline(StrDup(78, "-"))
        addline(Space(36) + BoldOn + UnderlineOn + "PART A" + UnderlineOff + BoldOff)
        addline(Space(32) + BoldOn + "TOTAL TURNOVER" + BoldOff + Space(21) + "(In Rupees)")
        addline(StrDup(78, "-"))
        addline(Space(56) + "       Sale   Purchase")
        addline("(1) Total turnover during the previous year ended on")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("stottoprevyr")
        ' The figures are right-aligned in 11 characters. Appending the purchase value directly
        ' after the sale value lines them up under the "Sale" and "Purchase" headings printed
        ' above.
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("ptottoprevyr")
        bname1 = BoldOn + bname1.PadLeft(11) + BoldOff
        addline("    31/03/" + FinancialYear + " was                                      " + bname + bname1)


        bname = _assessDataSet.Tables(0).Rows(findrec).Item("stottoperiod")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("ptottoperiod")
        bname1 = BoldOn + bname1.PadLeft(11) + BoldOff
        addline("(2) Total turnover for the period from April of the     " + bname + bname1)
        addline(Space(4) + CondenceOn + "current year and ending on the last day of the previous return was" + CondenceOff)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tot")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("pturn")
        bname1 = BoldOn + bname1.PadLeft(11) + BoldOff
        addline("(3) Total turnover during the tax period of this return " + bname + bname1)
        ' Row (4) is the running total for the year. For an annual return, stottoperiod and
        ' ptottoperiod alone are printed. Otherwise this period's turnover is added to them: for
        ' example, tot 5000 plus stottoperiod 20000 prints 25000.
        If PrintfRd3c = True Then
            bname = Val(_assessDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
            bname1 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
        Else
            ' Val turns each field into a number so the values are added, not joined as text. The
            ' sum is then padded as a string.
            bname = Val(_assessDataSet.Tables(0).Rows(findrec).Item("tot")) + Val(_assessDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
            bname1 = Val(_assessDataSet.Tables(0).Rows(findrec).Item("pturn")) + Val(_assessDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))

        End If
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        bname1 = BoldOn + bname1.PadLeft(11) + BoldOff

        addline("(4) Total turnover for the period from April of the     " + bname + bname1)
        addline(Space(4) + CondenceOn + "current year and ending on the last day of the this return is" + CondenceOff)
        addline(StrDup(78, "-"))
        addline(Space(36) + BoldOn + UnderlineOn + "PART B" + UnderlineOff + BoldOff)
        addline(Space(26) + BoldOn + "CALCULATION OF LUMPSUM TAX" + BoldOff + Space(15) + "(In Rupees)")

        addline(StrDup(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tot")
        bname = BoldOn + bname.PadLeft(11) + BoldOff

        addline("(1) Total Turnover of Sales                                        " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("exemptsale")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        addline("    (1A) Less : Turnover of sales of goods on which no lumpsum tax " + bname)

        addline("                is payable under section 5")
        addline("(2) Turnover of Sales of taxable goods on which lump sum tax is payable ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("resoldval")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        addline("    (i) Turnover of goods which are resold.                        " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("resoldtax")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        ' Val normalises the stored rate, so any zero form prints as "0" and is caught by the
        ' check below.
        resoldperc = (Val(_assessDataSet.Tables(0).Rows(findrec).Item("resoldperc")))
        ' A zero rate prints underscores in place of a percentage, followed by a "Details are
        ' Attached" line. The rate-wise breakdown then appears on the % WISE DETAILS page,
        ' provided PartyReadCheck8 is set.
        If resoldperc = "0" Then
            resoldperc = "_____"
        Else
            resoldperc = resoldperc.PadLeft(5)
        End If
        addline("        Amount of tax payable on (i) above at the rate of  " + resoldperc + "%  " + bname)
        If resoldperc = "_____" Then addline("        Details are Attached")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("manuval")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        addline("    (ii)Turnover of goods which are manufactured and sold          " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("manutax")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        ' Unlike the resold rate, this value is used as stored without Val. The "0" check
        ' therefore matches only when the field's text form is exactly "0".
        manuperc = _assessDataSet.Tables(0).Rows(findrec).Item("manuperc")
        If manuperc = "0" Then
            manuperc = "_____"
        Else
            manuperc = manuperc.PadLeft(5)
        End If
        addline("        Amount of tax payable on (ii) above at the rate of " + manuperc + "%  " + bname)
        If manuperc = "_____" Then addline("        Details are Attached")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tottax")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        addline("(3) Total amount of lump sum tax payable (i) + (ii)                " + bname)
        addline(StrDup(78, "-"))
        addline(Space(36) + BoldOn + UnderlineOn + "PART C" + UnderlineOff + BoldOff)
        addline(Space(29) + BoldOn + "TURNOVER OF PURCHASES" + BoldOff + Space(17) + "(In Rupees)")
        addline(StrDup(78, "-"))

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("pturn")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("Total Turnover of Purchases                                     " + bname)
        addline("Less")
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("pexempt")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("(1) Turnover of purchases exempt from tax under GVAT Act.       " + bname)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("pfromreg")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("(2) Turnover of taxable goods purchased from registered dealers." + bname)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("pfromunreg")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("(3) Balance (Turnover of taxable goods, if any, purchased from a" + bname)
        addline("    person other than registered dealer.")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("totpurch")
        bname = BoldOn + bname.PadLeft(12) + BoldOff
        ' Sub-part (4) prints a fixed grid of four rate rows (1%, 4%, 12.5%, Other) plus a total.
        ' Each row is built from the column width constants 20, 18 and 15 so the figures line up
        ' under the headings.
        addline("(4) " + UnderlineOn + "Tax payable on the purchase of taxable goods u/s 9 on (3) above           " + UnderlineOff)
        addline("    Rate      Commodity  HSN      Turnover of               Tax     Additional")
        addline("    of Tax               Code        Purchase                              Tax")
        addline("    1             2      3                  4                 5              6")
        addline("    --------------------------------------------------------------------------")
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("purch1")
        bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amt1")
        bname = BoldOn + bname.PadLeft(18) + BoldOff
        ' The 1% row has no additional-tax field, so a literal 0 is printed in that column.
        bname2 = "0"
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    1%    " + Space(15) + bname1 + bname + bname2)
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("purch4")
        bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
        ' The 4% tax column combines the two stored parts amt40 and amt41. The 12.5% row does the
        ' same with amt120 and amt125.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amt40") + _assessDataSet.Tables(0).Rows(findrec).Item("amt41")
        bname = BoldOn + bname.PadLeft(18) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("ADDTAX4")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    4%    " + Space(15) + bname1 + bname + bname2)
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("purch12")
        bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amt120") + _assessDataSet.Tables(0).Rows(findrec).Item("amt125")
        bname = BoldOn + bname.PadLeft(18) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("ADDTAX125")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    12.5% " + Space(15) + bname1 + bname + bname2)
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("purchoth")
        bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("REGTAXOTH")
        bname = BoldOn + bname.PadLeft(18) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("ADDTAXOTH")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    Other " + Space(15) + bname1 + bname + bname2)
        addline("    --------------------------------------------------------------------------")
        ' The total row takes its purchase figure from pfromunreg, the balance in line (3), not
        ' from the sum of the four purch fields above.
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("pfromunreg")
        bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
        ' The tax total repeats every tax part used in the four rows, and the additional-tax total
        ' repeats the three ADDTAX fields. These totals are built here rather than read from a
        ' stored total column.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amt40") + _assessDataSet.Tables(0).Rows(findrec).Item("amt41") + _assessDataSet.Tables(0).Rows(findrec).Item("amt120") + _assessDataSet.Tables(0).Rows(findrec).Item("amt125") + _assessDataSet.Tables(0).Rows(findrec).Item("REGTAXOTH")
        bname = BoldOn + bname.PadLeft(18) + BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("ADDTAX4") + _assessDataSet.Tables(0).Rows(findrec).Item("ADDTAX125") + _assessDataSet.Tables(0).Rows(findrec).Item("ADDTAXOTH")
        bname2 = BoldOn + bname2.PadLeft(15) + BoldOff
        addline("    Total " + Space(15) + bname1 + bname + bname2)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("totpurch")
        bname = BoldOn + bname.PadLeft(14) + BoldOff
        addline("                                   Total Tax (Col. 5 + Col. 6)  " + bname)

        ' Part D starts on a new page, and the header text from head5 is repeated at its top.
        putpagebreak("")
        If head5 <> "" Then addline(UnderlineOn + head5 + UnderlineOff)
        addline(" ")
        addline(Space(36) + BoldOn + UnderlineOn + "PART D" + UnderlineOff + BoldOff)
        addline(BoldOn + padcentre("PAYMENT OF TAX", 78) + BoldOff)
        addline(StrDup(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("lumpsumt")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        ' Part D lines are read from their own stored columns such as lumpsumt, taxonpurch and
        ' total. They are not recomputed from the Part B and Part C figures printed earlier.
        addline("(1) Amount of LUMP SUM Tax payable (Sr.No.(3) of part B)  " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("taxonpurch")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(2) Amount of tax payable (Sr.No.(4) of part C)           " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("REVRSCRDT")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(2A)Amount payable on account of reversal of tax credit   " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("interest")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(3) Amount of Interest payable under the Act              " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("penalty")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(4) Amount of Penalty  payable under the Act              " + bname)
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("total")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(5) Total Amount Payable                                  " + bname)

        addline("(6) Less : ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("TDSCRDT")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("    6.1 Credit u/s 59B(9) of the amount of TDS            " + bname)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("DEPUS22")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("    6.2 Adjustment of amount deposited under section 22   " + bname)

        ' The subtotal for item 6 is formed from TDSCRDT and DEPUS22, the same two fields printed
        ' on the two lines above.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("TDSCRDT") + _assessDataSet.Tables(0).Rows(findrec).Item("DEPUS22")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("        Total [6.1 + 6.2]                                 " + bname)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("NETTAXPAY")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(7) Net Amount payable [(5)-(6)]                          " + bname)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("chalamt")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(8) Amount Paid                                           " + bname)

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("OUTREFUND")
        bname = BoldOn + bname.PadLeft(20) + BoldOff
        addline("(9) Amount Outstanding / Refundable                       " + bname)
        addline(" ")
        ' An annual return passes an empty period to the challan listing. Monthly and quarterly
        ' returns pass the period key used for the lookup.
        If PrintfRd3c = True Then
            Prnt202ChalDet("")
        Else
            Prnt202ChalDet(pmonth)
        End If

        addline(StrDup(78, "-"))
        ' The PrintfC1c option starts the declaration on a new page with the header repeated.
        ' Without it, the declaration continues on the current page.
        If PrintfC1c = True Then
            putpagebreak("")
            If head5 <> "" Then addline(UnderlineOn + head5 + UnderlineOff)

        End If
        addline(" ")
        addline(Space(34) + BoldOn + UnderlineOn + "DECLARATION" + UnderlineOff + BoldOff)
        addline(" ")

        ' Printft3t supplies the declarant's name and Printft4t the designation. Printft4t is
        ' printed a second time as the Status near the signature.
        bname = Printft3t
        bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff
        bname1 = Printft4t
        bname1 = BoldOn + UnderlineOn + padright(bname1, 19) + UnderlineOff + BoldOff
        addline("I, " + bname + " (Designation) ," + bname1)
        addline("declare that the information given in this Form and Annexure thereto is  true,")
        addline("complete and conform with my book of accounts, that list of tax  invoices  for")
        addline("the purchases made in this tax period is enclosed as per the Annexure provided")
        addline("with this Form, that conditions specified in section 14 are fully complied  in")
        addline("this case.that the total turnover for which retail invoices are not issued  is")

        ' The declaration figure is the turnover without retail invoices, taken from the matched
        ' return row.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("toretailinvoice")
        bname = BoldOn + bname.PadLeft(11) + BoldOff
        addline("of Rs. " + bname + " During this tax period.")
        addline(" ")
        addline(" ")
        ' Printft1t and Printft2t supply the date and place printed in the signature block.
        bname = Printft1t
        bname = BoldOn + padright(bname, 15) + BoldOff
        addline("Date : " + bname + Space(27) + "Signature :" + Space(18))
        addline(" ")
        bname = Printft2t
        bname = BoldOn + padright(bname, 15) + BoldOff
        bname1 = Printft4t
        bname1 = BoldOn + padright(bname1, 18) + BoldOff
        addline("Place: " + bname + Space(27) + "Status    :" + bname1)
        addline(StrDup(78, "-"))
        addline(" ")
        addline(Space(32) + BoldOn + UnderlineOn + "FOR OFFICE USE" + UnderlineOff + BoldOff)
        addline(" ")
        addline("Return received by         _____________________________ Dated _______________")
        addline(" ")
        addline("C.T.O. Code No.            _____________________________                      ")
        addline(" ")
        addline("Entry no. in office recode _____________________________ Dated _______________")

        ' chk for page break
        If PartyReadCheck8 = True Then
            Dim pbrk As Integer
            pbrk = 0
            ' The findrec <> -1 guard keeps the scan from indexing a missing return row. An empty
            ' perc202 table also skips the scan, so pbrk stays 0.
            If _natureBindingSource.Count > 0 And findrec <> -1 Then
                ' The scan indexes the table rows directly by _rowIndex, which relies on the
                ' binding source and the table having the same count and row order.
                For _rowIndex = 0 To _natureBindingSource.Count - 1
                    If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                        If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                            pbrk = 1

                        End If
                    End If
                Next
            End If
            ' end of chk for page break
            If pbrk = 0 Then Exit Sub
            putpagebreak("")
            If head5 <> "" Then addline(UnderlineOn + head5 + UnderlineOff)
            addline(BoldOn + padcentre(" % WISE DETAILS ", 78) + BoldOff)
            addline(" ")
            addline(" ")

            ' Each category (resold, manufactured, purchased) is checked separately. A heading and
            ' table are printed only if that category has a nonzero row for this return.
            pbrk = 0
            For _rowIndex = 0 To _natureBindingSource.Count - 1
                ' The check reads rows by _rowIndex, not by the binding position, so resetting the
                ' position here does not change which row is tested.
                _natureBindingSource.MoveFirst()
                If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("enttype") = Resold And _assessesDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                        pbrk = 1
                        Exit For

                    End If
                End If
            Next
            ' end of chk for page break
            If pbrk = 0 Then
            Else
                addline(BoldOn + "Turnover of goods which are resold" + BoldOff)
                addline(StrDup(78, "-"))
                addline("            Turnover                Rate       Amount of Tax          Turnover")
                addline("     (Excluding Tax)                   %                       (Including Tax)")
                addline(StrDup(78, "-"))
                ' The print loop reads rows through the binding source's Position. It starts at
                ' the first row and advances one row per pass with the MoveNext at the end of the
                ' loop body, so each row is visited once in order.
                _natureBindingSource.MoveFirst()
                For _rowIndex = 0 To _natureBindingSource.Count - 1
                    ' Every row of the chosen category for this return is listed, including rows
                    ' whose val is zero. The nonzero test above only decides whether the section
                    ' appears at all.
                    If _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                        If _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("enttype") = Resold Then
                            bname = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("val")
                            bname = BoldOn + bname.PadLeft(20) + BoldOff
                            bname1 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("rate")
                            bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
                            bname2 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("taxamt")
                            bname2 = BoldOn + bname2.PadLeft(20) + BoldOff
                            ' The last column is the turnover including tax, computed as val plus
                            ' taxamt. For example, 1000 and 40 print 1040.
                            bname3 = Val(_assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("val")) + Val(_assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("taxamt"))
                            bname3 = BoldOn + bname3.PadLeft(18) + BoldOff
                            addline(bname + bname1 + bname2 + bname3)

                        End If
                    End If
                    ' MoveNext runs even for rows that do not match, which keeps Position in step
                    ' with _rowIndex.
                    _natureBindingSource.MoveNext()
                Next

                ' end of resold

            End If

            ' MANUFACTURED GOODS
            pbrk = 0
            ' This is the same existence check as for resold goods, repeated for rows of type
            ' Manuf.
            For _rowIndex = 0 To _natureBindingSource.Count - 1
                _natureBindingSource.MoveFirst()
                If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("enttype") = Manuf And _assessesDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                        pbrk = 1
                        Exit For

                    End If
                End If
            Next
            ' end of chk for page break
            If pbrk = 0 Then
            Else
                addline(StrDup(78, "-"))
                addline(" ")
                addline(BoldOn + "Turnover of goods which are manufactured and sold" + BoldOff)
                addline(StrDup(78, "-"))
                addline("            Turnover                Rate       Amount of Tax          Turnover")
                addline("     (Excluding Tax)                   %                       (Including Tax)")
                addline(StrDup(78, "-"))
                ' The position is reset to the first row before the manufactured rows are walked,
                ' because the resold loop left it at the last row.
                _natureBindingSource.MoveFirst()
                For _rowIndex = 0 To _natureBindingSource.Count - 1
                    If _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                        If _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("enttype") = Manuf Then
                            bname = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("val")
                            bname = BoldOn + bname.PadLeft(20) + BoldOff
                            bname1 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("rate")
                            bname1 = BoldOn + bname1.PadLeft(20) + BoldOff
                            bname2 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("taxamt")
                            bname2 = BoldOn + bname2.PadLeft(20) + BoldOff
                            bname3 = Val(_assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("val")) + Val(_assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("taxamt"))
                            bname3 = BoldOn + bname3.PadLeft(18) + BoldOff
                            addline(bname + bname1 + bname2 + bname3)

                        End If

                    End If
                    _natureBindingSource.MoveNext()
                Next

                ' end of manufactured


            End If
            ' Purchase GOODS
            pbrk = 0
            ' This is the same existence check, repeated for purchase rows of type Purch.
            For _rowIndex = 0 To _natureBindingSource.Count - 1
                _natureBindingSource.MoveFirst()
                If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                    If _assessesDataSet.Tables(0).Rows(_rowIndex).Item("enttype") = Purch And _assessesDataSet.Tables(0).Rows(_rowIndex).Item("val") <> 0 Then
                        pbrk = 1
                        Exit For

                    End If
                End If
            Next
            ' end of chk for page break
            If pbrk = 0 Then
            Else
                addline(StrDup(78, "-"))
                addline(" ")
                addline(BoldOn + "Tax payable under section 9" + BoldOff)
                addline(StrDup(78, "-"))
                addline("            Turnover      Rate               Tax  Additional          Turnover")
                addline("     (Excluding Tax)         %                           Tax   (Including Tax)")
                addline(StrDup(78, "-"))
                _natureBindingSource.MoveFirst()
                ' The purchase table has five columns: turnover, rate, regular tax (REGTAXVAL),
                ' additional tax (ADTAXVAL) and the including-tax turnover. This is why the widths
                ' here differ from the two tables above.
                For _rowIndex = 0 To _natureBindingSource.Count - 1
                    If _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("ret202id") = _assessDataSet.Tables(0).Rows(findrec).Item("ret202id") Then
                        If _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("enttype") = Purch Then

                            bname = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("val")
                            bname = BoldOn + bname.PadLeft(20) + BoldOff
                            bname1 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("rate")
                            bname1 = BoldOn + bname1.PadLeft(10) + BoldOff
                            bname2 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("REGTAXVAL")
                            bname2 = BoldOn + bname2.PadLeft(18) + BoldOff
                            bname4 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("ADTAXVAL")
                            bname4 = BoldOn + bname4.PadLeft(12) + BoldOff
                            ' The including-tax column is still computed as val plus taxamt. The
                            ' REGTAXVAL and ADTAXVAL columns printed beside it are not added in.
                            bname3 = Val(_assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("val")) + Val(_assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("taxamt"))
                            bname3 = BoldOn + bname3.PadLeft(18) + BoldOff
                            addline(bname + bname1 + bname2 + bname4 + bname3)

                        End If
                    End If
                    _natureBindingSource.MoveNext()
                Next

                ' end of purchases

            End If
            ' The closing rule is printed only when the detail page was started, that is, when the
            ' method did not exit at the earlier pbrk check.
            addline(StrDup(78, "-"))

        End If

    End Sub

End Class ' end of partial class
