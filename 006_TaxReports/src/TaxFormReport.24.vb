' Prints the purchase-list tax form (201B, 202A or 202C) for one dealer and tax period, for
' financial years up to 2007, as formatted text lines. Later years go to NewReport201B. The method
' opens the dealer's Jet database for the year and loads four tables into shared class-level
' datasets and binding sources. It then works out the period from whichever period selector has
' text and writes the header lines through addline. Next come the in-period purchase rows, each
' followed by its matching purchase_comm item lines, then the column totals and a signed
' declaration.
Imports System.Data.OleDb

Partial Public Class TaxFormReport
    Public Sub report201B()
        ' With this in effect, a failing statement is skipped and the next one runs, so problems
        ' like a missing database or an empty assesses_master table do not stop the report
        ' part-way.
        On Error Resume Next
        Dim j As Integer
        Dim diff1 As Integer, diff2 As Integer
        Dim i As Integer, strReceiptHdr As String, strInvoiceRef As String, strReportHdr As String, strTableHdr1 As String
        ' FinancialYear is compared as a number, so 2008 and later use NewReport201B and only
        ' earlier years build the report here.
        If CDbl(FinancialYear) > 2007 Then
            NewReport201B()
        Else
            ' These shared counters belong to the line-output helpers and must be reset before
            ' InitializeReport and the first addline call of a new report.
            PSLines = 0
            count = 1
            countline = 0
            InitializeReport()
            ' Any earlier connection is closed before every command, adapter, dataset and binding
            ' source is replaced with a new one, so no rows from a previous report are kept.
            closeconnection()
            _connection = New OleDbConnection
            _assessCommand = New OleDbCommand
            _assessAdapter = New OleDbDataAdapter
            _assessDataSet = New DataSet
            _assessBindingSource = New BindingSource
            _connection.Close()
            ' The database file is found under StrDataDir\Data\<FinancialYear>\<DealerID>, so each
            ' year and dealer has its own Assesses_master.mdb.
            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
            _connection.Open()
            _assessCommand = New OleDbCommand
            _assessCommand.Connection = _connection
            ' assesses_master supplies the header details; only its first row is read further
            ' down.
            _assessCommand.CommandText = "select * from assesses_master"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "assesses_master")
            _assessBindingSource.DataSource = _assessDataSet
            _assessBindingSource.DataMember = "assesses_master"

            ' The owner table is loaded over the same open connection into its own dataset.
            _ownerCommand = New OleDbCommand
            _ownerAdapter = New OleDbDataAdapter
            _ownerDataSet = New DataSet
            _ownerBinding = New BindingSource
            _ownerCommand = New OleDbCommand
            _ownerCommand.Connection = _connection
            _ownerCommand.CommandText = "select * from owner"
            _ownerCommand.ExecuteNonQuery()
            _ownerAdapter.SelectCommand = _ownerCommand
            _ownerAdapter.Fill(_ownerDataSet, "owner")
            _ownerBinding.DataSource = _ownerDataSet
            _ownerBinding.DataMember = "owner"

            ' The purchase table drives the report: one serial-numbered entry per purchase whose
            ' date falls in the period.
            cmd = New OleDbCommand
            _dataAdapter = New OleDbDataAdapter
            _dataSet = New DataSet
            _bindingSource = New BindingSource
            cmd = New OleDbCommand
            cmd.Connection = _connection
            cmd.CommandText = "select * from purchase"
            cmd.ExecuteNonQuery()
            _dataAdapter.SelectCommand = cmd
            _dataAdapter.Fill(_dataSet, "purchase")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "purchase"

            ' purchase_comm holds the goods lines of each purchase; its column 6 is matched
            ' against column 1 of purchase.
            _assessesCommand = New OleDbCommand
            _assessesAdapter = New OleDbDataAdapter
            _assessesDataSet = New DataSet
            _assessesBindingSource = New BindingSource
            _assessesCommand = New OleDbCommand
            _assessesCommand.Connection = _connection
            _assessesCommand.CommandText = "select * from purchase_comm"
            _assessesCommand.ExecuteNonQuery()
            _assessesAdapter.SelectCommand = _assessesCommand
            _assessesAdapter.Fill(_assessesDataSet, "purchase_comm")
            _assessesBindingSource.DataSource = _assessesDataSet
            _assessesBindingSource.DataMember = "purchase_comm"
            ' PeriodOneIndex is mapped to a month number: index 0 gives 4 and index 8 gives 12,
            ' while index 9 gives 1. This fits a list that starts with April.
            If PrintfC1t <> "" Then
                If PeriodOneIndex <= 8 Then
                    _periodMonth = PeriodOneIndex + 4
                Else
                    _periodMonth = PeriodOneIndex - 8
                End If
            End If
            ' When the second selector has text, it replaces any value from the first, using an
            ' offset of 21 that retperiod understands.
            If PrintfC2t <> "" Then
                _periodMonth = PeriodTwoIndex + 21
            End If
            ' retperiod returns the period's start and end dates as strings; they are printed as
            ' they are and turned by retmdy into the bounds used for filtering.
            marr = retperiod(_periodMonth)
            bdate1 = retmdy(marr(0))
            bdate2 = retmdy(marr(1))
            strReceiptHdr = ""
            strInvoiceRef = ""
            strReportHdr = ""
            strTableHdr1 = ""
            ' Each form differs only in its title, rule reference, section heading and first
            ' column label; any other PFlagRep leaves these blank.
            If PFlagRep = "Form201B" Then
                strReceiptHdr = "FORM 201B"
                strInvoiceRef = "[See sub-rule (2)of rule 19]"
                strReportHdr = "A.  List showing Purchase of goods to registered dealers."
                strTableHdr1 = "Tax          "

            ElseIf PFlagRep = "Form202A" Then
                strReceiptHdr = "FORM 202A"
                strInvoiceRef = "[See sub-rule (3)of rule 19]"
                strReportHdr = "A.  List showing Purchase for which the selling dealer issued tax invoice."
                strTableHdr1 = "Tax          "

            ElseIf PFlagRep = "Form202C" Then
                strReceiptHdr = "FORM 202C"
                strInvoiceRef = "[See sub-rule (3)of rule 19]"
                strReportHdr = "List showing Purchase of goods."
                strTableHdr1 = "Retail       "

            End If
            ' The top-of-page lines are emitted first, so the form body follows them.
            addtoplines(PSTop, str, PSLines, pstopm)
            addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & strReceiptHdr & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(padcentre("[List of Purchases]", 78))
            addline(padcentre(strInvoiceRef, 78))
            addline(" ")
            ostr = "List of Purchase of good against tax invoice in the State"
            addline(BoldOn & ostr & BoldOff)
            addline("".PadRight(78, "-"c))
            ' Columns 23 and 14 of the first assessee row give the registration number and
            ' business name, each padded to a fixed width.
            bname = _assessDataSet.Tables(0).Rows(0).Item(23)
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Registration No.          : " & bname)
            bname = _assessDataSet.Tables(0).Rows(0).Item(14)
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            addline("Name & style of business  : " & bname)
            addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)
            addline(" ")
            addline(BoldOn & strReportHdr & BoldOff)
            ' The table is printed in condensed mode at 133 characters, while the header and
            ' declaration use a 78-character width.
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(CondenceOn & "Sr.    " & strTableHdr1 & "Date       Name with RC No. of the registered                 Turnover of purchase of taxable goods                  " & CondenceOff)
            addline(CondenceOn & "No.    invoice No.             Dealer to whom goods purchase                                                                             " & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(CondenceOn & "                                           (a)                                                (b)                                    " & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(CondenceOn & "                               (I)                        (II)                                          Value of                     " & CondenceOff)
            addline(CondenceOn & "                               Name                      R.C.No.       Goods with HSN                      Goods       Tax      Total" & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)

            ' found counts the item lines printed for the current purchase, and RecPrint records
            ' whether any purchase fell in the period.
            _assessBindingSource.MoveFirst()
            _bindingSource.MoveFirst()
            found = 0
            RecPrint = False
            Dim col1total As Double, col2total As Double, col3total As Double, totvalue As Double
            col1total = 0
            col2total = 0
            col3total = 0
            totvalue = 0
            For j = 0 To _bindingSource.Count - 1
                bdate = retmdy(CStr(_dataSet.Tables(0).Rows(j).Item("date")))
                ' DateDiff with DayOfYear counts whole days, so both differences are non-negative
                ' only for bdate1 <= bdate <= bdate2. For a period of 01-04 to 30-04, a purchase
                ' on 30-04 gives diff1 = 29 and diff2 = 0, so it is included.
                diff1 = DateDiff(DateInterval.DayOfYear, bdate1, bdate)
                diff2 = DateDiff(DateInterval.DayOfYear, bdate, bdate2)
                If diff1 >= 0 And diff2 >= 0 Then
                    bname = _dataSet.Tables(0).Rows(j).Item("invno")
                    bname = padright(bname, 12)
                    bname1 = _dataSet.Tables(0).Rows(j).Item("date")
                    bname1 = padright(bname1, 12)
                    bname2 = _dataSet.Tables(0).Rows(j).Item("name")
                    bname2 = padright(bname2, 25)
                    bname3 = _dataSet.Tables(0).Rows(j).Item("rcno")
                    bname3 = padright(bname3, 14)
                    ' totvalue only serves as the serial number printed in the first 7 characters.
                    totvalue += 1
                    ostr = padright(totvalue.ToString, 7) & bname & bname1 & bname2 & Space(1) & bname3
                    found = 0
                    RecPrint = True
                    _assessesBindingSource.MoveFirst()
                    For i = 0 To _assessesBindingSource.Count - 1
                        ' The whole item table is scanned again for each purchase in the period,
                        ' and every matching goods line is printed.
                        If _assessesDataSet.Tables(0).Rows(i).Item(6) = _dataSet.Tables(0).Rows(j).Item(1) Then
                            If found > 0 Then
                                ' The second and later item lines leave the purchase columns
                                ' blank: 7 + 12 + 12 + 25 + 1 + 14 = 71 spaces, so the goods
                                ' columns stay aligned.
                                ostr = Space(71)
                            End If
                            bname4 = _assessesDataSet.Tables(0).Rows(i).Item("goods")
                            bname4 = padright(bname4, 30)
                            ' Int truncates goods value, tax and total to whole numbers before
                            ' they are added to the column totals, so the totals are sums of the
                            ' truncated amounts.
                            bname5 = Int(_assessesDataSet.Tables(0).Rows(i).Item("valgoods"))
                            col1total = col1total + Val(bname5)
                            bname5 = bname5.PadLeft(11)
                            bname6 = Int(_assessesDataSet.Tables(0).Rows(i).Item("tax"))
                            col2total = col2total + Val(bname6)
                            bname6 = bname6.PadLeft(10)
                            bname7 = Int(_assessesDataSet.Tables(0).Rows(i).Item("total"))
                            col3total = col3total + Val(bname7)
                            bname7 = bname7.PadLeft(11)
                            ostr = ostr & bname4 & bname5 & bname6 & bname7
                            addline(CondenceOn & ostr & CondenceOff)
                            found = found + 1
                        End If
                        _assessesBindingSource.MoveNext()
                    Next
                    ' With no items, the purchase line is printed alone. With two or more, an
                    ' invoice total line from gtotal follows. With exactly one, the item line
                    ' already carries the purchase details.
                    If found = 0 Then
                        addline(CondenceOn & ostr & CondenceOff)
                    ElseIf found > 1 Then
                        bname = _dataSet.Tables(0).Rows(j).Item("gtotal")
                        bname = bname.PadLeft(13)
                        bname2 = bname2.PadLeft(104)
                        addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)
                    End If
                    _bindingSource.MoveNext()
                End If
            Next
            ' If no purchase fell in the period, AddUserMsg(True) is called in place of a totals
            ' line.
            If RecPrint = False Then
                AddUserMsg(True)
            Else
                addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
                ' The totals are padded to 11, 10 and 11 characters, the same widths as the goods
                ' value, tax and total columns above them.
                bname = bname.PadLeft(93) & "Total : " & col1total.ToString.PadLeft(11)
                bname1 = col2total.ToString.PadLeft(10)
                bname2 = col3total.ToString.PadLeft(11)

                addline(BoldOn & CondenceOn & bname & bname1 & bname2 & CondenceOff & BoldOff)
            End If
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(" ")
            addline(" ")
            ' The declaration block closes the report whether or not any rows were printed.
            addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
            addline(" ")
            addline(" ")
            ' The signatory's name comes from Printft3t, place from Printft2t, date from Printft1t
            ' and status from Printft4t, each underlined to a fixed width.
            bname = Printft3t
            bname = BoldOn & UnderlineOn & padright(bname, 42) & UnderlineOff & BoldOff
            addline("     I " & bname & " ( name of CAPITALS ), hereby")
            addline("declare that the contents of the above lists and tables are true  and  correct")
            addline("and nothing has been concealed therein.")
            addline(" ")
            addline(" ")
            bname = Printft2t
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")
            bname = Printft1t
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            bname1 = Printft3t
            bname1 = BoldOn & UnderlineOn & padright(bname1, 40) & UnderlineOff & BoldOff

            addline("Date  : " & bname & Space(10) & "Name   : " & bname1)
            bname = Printft4t
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline(Space(23) & Space(10) & "Status : " & bname)
            addline(" ")

        End If
    End Sub
End Class
