' Builds printable text reports of purchases from a dealer's per-year Access database for forms
' 201B, 202A and 202C, and writes commodity lines for one percentage id and entry type.
' NewReport201B opens the database, loads the assessee, owner, purchase and purchase-item tables
' into datasets held in class fields, and works out the tax period dates. It then prints a
' heading, one block per in-period invoice with its item lines, grand totals and a signed
' declaration. NewWrtCommDet walks an already loaded transaction binding source, prints matching
' rows through NewPrnHead and addline, and adds their amounts to running totals held in class
' fields. Text is wrapped in printer style strings such as BoldOn and CondenceOn.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class TaxFormReport

    'strings used to print in different fonts

    'working strings

    Public Sub NewReport201B()
        ' Any failing statement is skipped and the next one runs, so a missing table, column or
        ' row leaves the affected fields unchanged instead of stopping the report.
        On Error Resume Next

        Dim d, y, c, x As Integer
        Dim ts, ts1, tot As String
        Dim TotAddTxAdd, TotValAdd, TotTaxAdd, TotTurnOverAdd, tval As Double
        Dim tovamt As String

        ' Shared line and row counters are reset before any heading is added.
        PSLines = 0
        count = 1
        countline = 0

        InitializeReport()
        closeconnection()

        _connection = New System.Data.OleDb.OleDbConnection
        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessDataSet = New System.Data.DataSet
        _assessBindingSource = New System.Windows.Forms.BindingSource
        _connection.Close()
        ' The database path is built from the data directory, financial year and dealer ID, so
        ' each dealer and year has its own Assesses_master.mdb; all four queries below share this
        ' one open connection.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand

        ' Each dataset is filled with a single named table, which is why later code reaches it as
        ' Tables(0).
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"

        _ownerCommand = New System.Data.OleDb.OleDbCommand
        _ownerAdapter = New System.Data.OleDb.OleDbDataAdapter
        _ownerDataSet = New System.Data.DataSet
        _ownerBinding = New System.Windows.Forms.BindingSource
        _ownerCommand = New System.Data.OleDb.OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand

        _ownerAdapter.Fill(_ownerDataSet, "owner")
        _ownerBinding.DataSource = _ownerDataSet
        _ownerBinding.DataMember = "owner"

        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New System.Data.DataSet
        _bindingSource = New System.Windows.Forms.BindingSource

        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = _connection
        ' Ordering by DDate then InvNo sets the order in which invoices receive serial numbers in
        ' the report.
        cmd.CommandText = "select * from purchase order by DDate,InvNo"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd

        _dataAdapter.Fill(_dataSet, "purchase")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "purchase"

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessesDataSet = New System.Data.DataSet
        _assessesBindingSource = New System.Windows.Forms.BindingSource

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        ' purchase_comm holds the item lines of purchases; they are matched to invoices by column
        ' position in the loop below.
        _assessesCommand.CommandText = "select * from purchase_comm"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand

        _assessesAdapter.Fill(_assessesDataSet, "purchase_comm")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "purchase_comm"

        ' Period one indexes map to months by shifting four ahead and wrapping after eight: index
        ' 0 gives 4, 8 gives 12, 9 gives 1. When PrintfC2t is also set, the period two value
        ' overrides this, e.g. index 0 gives 21; with neither set, _periodMonth keeps its previous
        ' value.
        If PrintfC1t <> "" Then
            If PeriodOneIndex <= 8 Then
                _periodMonth = PeriodOneIndex + 4
            Else
                _periodMonth = PeriodOneIndex - 8

            End If

        End If
        If PrintfC2t <> "" Then
            _periodMonth = PeriodTwoIndex + 21
        End If

        ' retperiod returns the period start and end as text in marr(0) and marr(1); retmdy turns
        ' them into the dates used as inclusive bounds of the row filter, while the text is
        ' printed in the header.
        marr = retperiod(_periodMonth)
        bdate1 = retmdy(marr(0))
        bdate2 = retmdy(marr(1))

        ts = ""
        ts1 = ""
        tot = ""
        tovamt = ""
        ' An unrecognised PFlagRep leaves the form title and rule text blank.
        If PFlagRep = "Form201B" Then
            ts = "FORM 201B"
            ts1 = "[See sub-rule (2)of rule 19]"
            tot = "A.  List showing Purchase of goods to registered dealers."
            tovamt = "Tax          "
        ElseIf PFlagRep = "Form202A" Then
            ts = "FORM 202A"
            ts1 = "[See sub-rule (3)of rule 19]"
            tot = "A.  List showing Purchase for which the selling dealer issued tax invoice."
            tovamt = "Tax          "
        ElseIf PFlagRep = "Form202C" Then
            ts = "FORM 202C"
            ts1 = "[See sub-rule (3)of rule 19]"
            tot = "List showing Purchase of goods."
            tovamt = "Retail       "

        End If

        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead(ts, True)
        addline(padcentre("[List of Purchases]", 78))
        addline(padcentre(ts1, 78))
        addline(" ")

        ostr = "List of Purchase of good against tax invoice in the State"
        addline(BoldOn + ostr + BoldOff)
        addline("-".PadRight(78, "-"))

        ' Registration number and business name come from columns 23 and 14 of the first assessee
        ' row, taken by position rather than by name.
        bname = _assessDataSet.Tables(0).Rows(0).Item(23)
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline("Registration No.          : " + bname)

        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn + UnderlineOn + padright(bname, 50) + UnderlineOff + BoldOff
        addline("Name & style of business  : " + bname)

        addline("Tax Period                : From " + BoldOn + marr(0) + BoldOff + " To " + BoldOn + marr(1) + BoldOff)
        addline(" ")

        ' Headings are printed in condensed mode at 133 characters, the width that every condensed
        ' ruled line and data line below is laid out to.
        addline(CondenceOn + "Sr.    Tax         Date        Name with RC No. of the registered              Turnover of sale of taxable goods                     " + CondenceOff)
        addline(CondenceOn + "No.    invoice No.             Dealer to whom goods sold                                                                             " + CondenceOff)
        addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
        addline(CondenceOn + "                                          (a)                                              (b)                                       " + CondenceOff)
        addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
        addline(CondenceOn + "                               (I)                   (II)                                     Value of          Additional           " + CondenceOff)
        addline(CondenceOn + "                               Name                 R.C.No.     Goods with HSN                   Goods       Tax       Tax      Total" + CondenceOff)
        addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
        _assessBindingSource.MoveFirst()
        _bindingSource.MoveFirst()
        found = 0
        RecPrint = False
        TotValAdd = 0
        TotTaxAdd = 0
        TotTurnOverAdd = 0
        tval = 0
        ' DateDiff by DayOfYear gives a day count, so c and y are both non-negative only when
        ' bdate1 <= bdate <= bdate2; a date equal to either bound passes.
        For x = 0 To _bindingSource.Count - 1
            bdate = retmdy(_dataSet.Tables(0).Rows(x)("date"))
            c = DateDiff(DateInterval.DayOfYear, bdate1, bdate)
            y = DateDiff(DateInterval.DayOfYear, bdate, bdate2)

            If c >= 0 And y >= 0 Then
                bname = _dataSet.Tables(0).Rows(x)("invno")
                bname = padright(bname, 12)
                bname1 = _dataSet.Tables(0).Rows(x)("date")
                bname1 = padright(bname1, 12)
                bname2 = _dataSet.Tables(0).Rows(x)("name")
                bname2 = padright(bname2, 20)
                bname3 = _dataSet.Tables(0).Rows(x)("rcno")
                bname3 = padright(bname3, 12)
                ' tval counts only printed invoices, so serial numbers stay consecutive when
                ' out-of-period rows are skipped.
                tval = tval + 1

                ' The invoice prefix is 7 + 12 + 12 + 20 + 1 + 12 = 64 characters, which is why
                ' later item lines for the same invoice start with 64 spaces.
                ostr = padright(tval.ToString, 7) + bname + bname1 + bname2 + Strings.Space(1) + bname3
                found = 0
                RecPrint = True
                _assessesBindingSource.MoveFirst()
                For d = 0 To _assessesBindingSource.Count - 1
                    ' Items are matched by comparing column 6 of purchase_comm with column 1 of
                    ' the purchase row, and the whole item table is scanned for every invoice.
                    If _assessesDataSet.Tables(0).Rows(d)(6) = _dataSet.Tables(0).Rows(x)(1) Then
                        ' Only the first matching item shares a line with the invoice details;
                        ' later items are indented under it.
                        If found > 0 Then
                            ostr = Strings.Space(64)
                        End If
                        bname4 = _assessesDataSet.Tables(0).Rows(d)("goods")
                        bname4 = padright(bname4, 27)

                        ' Int drops the fractional part before both printing and totalling, so the
                        ' totals are sums of whole numbers. Item widths 27 + 11 + 10 + 10 + 11 =
                        ' 69 bring the line to 64 + 69 = 133.
                        bname5 = Int(_assessesDataSet.Tables(0).Rows(d)("valgoods"))
                        TotValAdd = TotValAdd + Val(bname5)
                        bname5 = bname5.PadLeft(11)

                        bname6 = Int(_assessesDataSet.Tables(0).Rows(d)("tax"))
                        TotTaxAdd = TotTaxAdd + Val(bname6)
                        bname6 = bname6.PadLeft(10)

                        bname7 = Int(_assessesDataSet.Tables(0).Rows(d)("AddTx"))
                        TotAddTxAdd = TotAddTxAdd + Val(bname7)
                        bname7 = bname7.PadLeft(10)

                        bname8 = Int(_assessesDataSet.Tables(0).Rows(d)("total"))
                        TotTurnOverAdd = TotTurnOverAdd + Val(bname8)
                        bname8 = bname8.PadLeft(11)

                        ostr = ostr + bname4 + bname5 + bname6 + bname7 + bname8
                        addline(CondenceOn + ostr + CondenceOff)
                        found = found + 1
                    End If
                    _assessesBindingSource.MoveNext()
                Next
                ' An invoice with no items still has its prefix printed alone. One with two or
                ' more items gets an extra line with the invoice's gtotal, while a single-item
                ' invoice gets none.
                If found = 0 Then
                    addline(CondenceOn + ostr + CondenceOff)
                ElseIf found > 1 Then
                    bname = _dataSet.Tables(0).Rows(x).Item("gtotal")
                    bname = bname.PadLeft(13)
                    ' The dealer name is right-aligned within 104 columns so that 104 + 16 for the
                    ' label + 13 for the amount fills exactly 133.
                    bname2 = bname2.PadLeft(104)
                    addline(BoldOn + CondenceOn + bname2 + "Invoice Total : " + bname + CondenceOff + BoldOff)

                End If
                _bindingSource.MoveNext()
            End If
        Next

        ' RecPrint is set only when at least one invoice fell in the period; otherwise
        ' AddUserMsg(True) is printed in place of the totals line.
        If RecPrint = False Then
            AddUserMsg(True)
        Else
            addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
            ' The prefix is padded to 83 columns so that 83 + 8 for "Total : " puts the value
            ' total in columns 92 to 102, under the per-item value column; the tax, additional tax
            ' and total columns follow at widths 10, 10 and 11.
            bname = bname.PadLeft(83) + "Total : " + TotValAdd.ToString.PadLeft(11)
            bname1 = TotTaxAdd.ToString.PadLeft(10)
            bname2 = TotAddTxAdd.ToString.PadLeft(10)
            bname3 = TotTurnOverAdd.ToString.PadLeft(11)
            addline(BoldOn + CondenceOn + bname + bname1 + bname2 + bname3 + CondenceOff + BoldOff)

        End If

        addline(CondenceOn + "-".PadRight(133, "-") + CondenceOff)
        addline(" ")
        addline(" ")
        addline(BoldOn + padcentre(UnderlineOn + "DECLARATION" + UnderlineOff, 78) + BoldOff)
        addline(" ")
        addline(" ")
        ' The declaration takes the signatory name from Printft3t, the place from Printft2t, the
        ' date from Printft1t and the status from Printft4t; the name appears twice.
        bname = Printft3t
        bname = BoldOn + UnderlineOn + padright(bname, 42) + UnderlineOff + BoldOff
        addline("     I " + bname + " ( name of CAPITALS ), hereby")
        addline("declare that the contents of the above lists and tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline("Place : " + bname + Strings.Space(10) + "Full signature of the authorised signatory")
        bname = Printft1t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        bname1 = Printft3t
        bname1 = BoldOn + UnderlineOn + padright(bname1, 40) + UnderlineOff + BoldOff
        addline("Date  : " + bname + Strings.Space(10) + "Name   : " + bname1)
        bname = Printft4t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline(Strings.Space(23) + Strings.Space(10) + "Status : " + bname)
        addline(" ")

    End Sub

    ''' <summary>
    ''' Prints one line per transaction row whose enttype equals etype, whose percid equals pid and
    ''' whose val is not zero. Each printed row's value, tax, turnover and additional tax are added
    ''' to TotVal, _totalTax, TotTover and TotAddTx, which this method never resets. It returns True
    ''' even when statements fail, because On Error Resume Next lets execution reach the Return.
    ''' </summary>
    Public Function NewWrtCommDet(ByVal pid As Integer, ByVal etype As Integer)
        On Error Resume Next

	    Dim rat, goodcode As String
	    Dim y As String
	    Dim bval, btv, addTx, tx As Double
	    Dim ostr As String

	    found = -1

	    ' The loop counter only bounds the iteration. Each row is read at
	    ' TransactionSource.Position, which starts at the first row here and moves forward once
	    ' per pass, so the two stay in step.
	    TransactionSource.MoveFirst()
	    For _rowIndex = 0 To TransactionSource.Count - 1
	        bname = ""
	        bname1 = ""
	        bname2 = ""
	        bname3 = ""
	        bname4 = ""
	        bname5 = ""
	        bname6 = ""
	        If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("enttype") = etype And TransactionData.Tables(0).Rows(TransactionSource.Position).Item("percid") = pid Then
	            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val") <> 0 Then

	                ' The first three percentage ids have fixed labels; any other id uses the
	                ' row's rate column, e.g. a rate of 5 becomes "5%" padded to 6 characters.
	                Select Case pid
	                    Case 1
	                        rat = "1%    "
	                    Case 2
	                        rat = "4%    "
	                    Case 3
	                        rat = "12.5% "
	                    Case Else

	                        rat = 0
	                        rat = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
	                        rat = Trim(rat) + "%"
	                        rat = padright(rat, 6)

	                End Select

	                goodcode = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
	                bname = ""

	                If CommoditySource.Count > 0 Then
	                    CommoditySource.MoveFirst()
	                    ' Find returns the commodity row index or -1; with no match, or an empty
	                    ' commodity table, the name stays blank.
	                    y = CommoditySource.Find("comid", goodcode)
	                    If y <> -1 Then
	                        bname = CommodityData.Tables(0).Rows(y).Item("comprn")
	                    End If

	                End If

	                bname = padright(bname, 20)
	                ' bname5 was cleared at the start of the pass, so this always yields a 7-space
	                ' gap.
	                bname5 = padright(bname5, 7)

	                bval = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
	                bname1 = bval
	                bname1 = bname1.PadLeft(11)
	                tx = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")

	                bname4 = tx
	                bname4 = bname4.PadLeft(11)

	                ' OptionValue is shared state. It takes the optn of the assessee row whose
	                ' fromdat equals the transaction's fdate, and keeps its previous value when no
	                ' row matches.
	                OptionRow = _assessBindingSource.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position)("fdate"))
	                If OptionRow <> -1 Then
	                    OptionValue = _assessDataSet.Tables(0).Rows(OptionRow)("optn")

	                End If

	                addTx = 0
	                addTx = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("addtx")
	                bname6 = addTx
	                bname6 = bname6.PadLeft(11)

	                btv = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("tot")
	                bname7 = btv
	                bname7 = bname7.PadLeft(11)

	                ' The line is 6 + 20 + 1 + 7 + 4 × 11 = 78 characters of text, with the four
	                ' amounts in bold.
	                ostr = rat + bname + " " + bname5 + BoldOn + bname1 + bname4 + bname6 + bname7 + BoldOff
	                ' NewPrnHead is called with the entry type before every printed line.
	                NewPrnHead(etype)
	                addline(ostr)
	                TotVal = TotVal + bval
	                _totalTax = _totalTax + tx
	                TotTover = TotTover + btv
	                TotAddTx = TotAddTx + addTx

	                ' count is a class field, so it keeps counting across calls unless the caller
	                ' resets it.
	                count = count + 1

	            End If

	        End If
	        TransactionSource.MoveNext()
	    Next
	    Return True

    End Function

End Class
