' Builds fixed-width printer text for sales-tax list reports. report201A opens a per-year,
' per-dealer Jet database and loads the assessee, owner, sales and sales-goods tables. It keeps
' only sales inside a tax period and writes each invoice with its goods lines, then grand totals
' and a declaration, all through addline. retperiod turns a period code into dd/MM/yyyy start and
' end strings, and retmdy reorders such strings month-first so they convert to dates for
' comparison. Rep201Comm prints rows of a caller's array into shared totals, and valconvert rounds
' an amount by an option held in AsPathDs; every method reads and overwrites the same class-level
' fields.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Partial Public Class TaxFormReport

    'Dataset


    Sub Rep201Comm(ByVal PercArr As Array)

        ' The 78-dash rule matches the row width built below: 37 + 12 + 6 + 11 + 12 = 78
        ' characters.
        addline("-".PadRight(78, "-"))
        ' Only elements 1 to 5 of each row are printed; element 0 is ignored.
        For _rowIndex = 0 To PercArr.Length - 1
            ' Mid keeps at most 36 characters of the name and PadRight(37) adds at least one space
            ' before the next column, so a 40-character name is cut to 36 plus one space.
            bname = Mid(PercArr(_rowIndex)(1), 1, 36).PadRight(37)
            bname1 = PercArr(_rowIndex)(2).ToString.PadLeft(12)
            bname2 = PercArr(_rowIndex)(3).ToString.PadLeft(6)
            bname3 = PercArr(_rowIndex)(4).ToString.PadLeft(11)
            bname4 = PercArr(_rowIndex)(5).ToString.PadLeft(12)
            ' TotVal and TotalTaxAmount are class fields that are only added to here, so the
            ' caller must clear them or totals carry over from earlier output; Val reads leading
            ' numeric text and gives 0 for non-numeric values.
            TotVal += Val(PercArr(_rowIndex)(2).ToString())
            TotalTaxAmount += Val(PercArr(_rowIndex)(4).ToString())
            addline(bname & bname1 & bname2 & bname3 & bname4)
        Next
        addline("-".PadRight(78, "-"))

    End Sub
    ''' <summary>
    ''' Rounds to 2 decimals by default; when ASPathBi has entries, the optn value in the first row
    ''' of AsPathDs replaces that with a whole number. Example "7.456": default 7.46, optn 1 gives
    ''' 8, optn 0 gives 7, optn 2 gives 7, any other optn keeps 7.46.
    ''' </summary>
    Public Function valconvert(ByVal dval As String) As String
        Dim ValStr As String = Math.Round(Val(dval), 2)
        If ASPathBi.Count > 0 Then
            If AsPathDs.Tables(0).Rows(0)("optn") = 1 Then
                ValStr = Math.Ceiling(Val(dval))
            ElseIf AsPathDs.Tables(0).Rows(0)("optn") = 0 Then
                ValStr = Math.Floor(Val(dval))
            ElseIf AsPathDs.Tables(0).Rows(0)("optn") = 2 Then
                ' Math.Round without a midpoint mode rounds halves to the even integer, so 2.5
                ' becomes 2 and 3.5 becomes 4.
                ValStr = Math.Round(Val(dval))
            End If
        End If
        Return ValStr
    End Function

    ''' <summary>
    ''' Loads the same four tables into the same shared fields as report201A does inline, and leaves
    ''' the connection open afterwards.
    ''' </summary>
    Public Sub opncon201a()
        Call closeconnection()
        _connection = New OleDbConnection

        _assessCommand = New OleDbCommand

        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _connection.Close()

        ' The path is built from StrDataDir, FinancialYear and DealerID, so each year and dealer
        ' has its own Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection

        _assessCommand.CommandText = "select * from assesses_master"
        ' ExecuteNonQuery runs the select and discards the result; Fill below runs it again to
        ' load the rows.
        _assessCommand.ExecuteNonQuery()

        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")

        ' The binding source's Count equals the rows loaded, and report201A uses these counts as
        ' loop bounds.
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"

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

        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        cmd = New OleDbCommand
        cmd.Connection = _connection

        cmd.CommandText = "select * from sales"
        cmd.ExecuteNonQuery()

        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "sales")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "sales"

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection

        _assessesCommand.CommandText = "select * from Sales_comm"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Sales_comm")

        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "Sales_comm"
    End Sub
    ''' <summary>
    ''' Prints the pre-2008 Form 201A or 202B sale list for one tax period, reading the tables into
    ''' the shared fields and writing every line through addline.
    ''' </summary>
    Public Sub report201A()

        ' Any runtime error skips to the next statement, so a missing database, empty table or bad
        ' date gives a partial report instead of an exception.
        On Error Resume Next
        ' Years after 2007 go to NewReport201A and nothing below runs.
        If FinancialYear > 2007 Then
            NewReport201A()
            Exit Sub
        End If

        Dim daysFromStart As Integer
        PSLines = 0
        Dim saleIndex, daysToEnd As Integer
        Dim commIndex As Integer
        count = 1
        countline = 0

        InitializeReport()
        Call closeconnection()
        _connection = New OleDbConnection

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _connection.Close()

        ' Same per-year, per-dealer database path as opncon201a.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection

        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()

        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")

        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"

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

        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        cmd = New OleDbCommand
        cmd.Connection = _connection

        cmd.CommandText = "select * from sales"
        cmd.ExecuteNonQuery()

        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "sales")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "sales"

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection

        _assessesCommand.CommandText = "select * from sales_comm"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "sales_comm")

        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "sales_comm"


        ' Maps a zero-based month index in financial-year order to a calendar month: 0 to 8 become
        ' 4 to 12 (April to December), 9 to 11 become 1 to 3, e.g. 9 gives 1. If PrintfC1t is
        ' empty, _periodMonth keeps its earlier value.
        If PrintfC1t <> "" Then
            If PeriodOneIndex <= 8 Then
                _periodMonth = PeriodOneIndex + 4
            Else
                _periodMonth = PeriodOneIndex - 8
            End If

        End If

        ' marr keeps the dd/MM/yyyy strings printed as the tax period; bdate1 and bdate2 are the
        ' month-first forms used for the date filter.
        marr = retperiod(_periodMonth)

        bdate1 = retmdy(marr(0))
        bdate2 = retmdy(marr(1))
        Dim rephd, rephd1, rephd2 As String
        rephd = ""
        rephd1 = ""
        rephd2 = ""
        ' Only Form201A and Form202B set headings; any other PFlagRep prints blank heading lines.
        If PFlagRep = "Form201A" Then
            rephd = "FORM 201A"
            rephd1 = "[See sub-rule (2)of rule 19]"
            rephd2 = "A.  List showing sales of goods to registered dealers."
        ElseIf PFlagRep = "Form202B" Then
            rephd = "FORM 202B"
            rephd1 = "[See sub-rule (3)of rule 19]"
            rephd2 = "A.  List showing sales of goods to registered dealers."


        End If

        addtoplines(PSTop, str, PSLines, pstopm)

        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & rephd & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[List of Sale]", 78))
        addline(padcentre(rephd1, 78))
        addline(" ")

        ostr = "List of sale of good against tax invoice in the State"

        addline(BoldOn & ostr & BoldOff)
        addline("-".PadRight(78, "-"))


        ' Registration number and business name are read by column position, 23 and 14, from the
        ' first assessee row.
        bname = _assessDataSet.Tables(0).Rows(0)(23)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No.          : " & bname)


        bname = _assessDataSet.Tables(0).Rows(0)(14)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name & style of business  : " & bname)

        addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)
        addline(" ")
        addline(BoldOn & rephd2 & BoldOff)

        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        ' Column headers are 133 characters wide and printed in condensed mode to fit the page.
        addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered                 Turnover of sale of taxable goods                  " & CondenceOff)
        addline(CondenceOn & "No.    invoice No.             Dealer to whom goods sold                                                                             " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                                           (a)                                                (b)                                    " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                               (I)                        (II)                                          Value of                     " & CondenceOff)
        addline(CondenceOn & "                               Name                      R.C.No.       Goods with HSN                      Goods       Tax      Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)

        _assessBindingSource.MoveFirst()
        _bindingSource.MoveFirst()


        ' Sets _periodMonth again, but marr, bdate1 and bdate2 are not recomputed afterwards, so
        ' the filter below uses the range chosen earlier; a non-empty PrintfC2t gives quarter
        ' codes 21 upwards.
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

        found = 0
        RecPrint = False
        Dim tsgoods As Double = 0
        Dim ttax As Double = 0
        Dim ttotal As Double = 0
        Dim tic As Double = 0


        ' Rows are read by saleIndex directly, so moving the binding sources does not change which
        ' row is read.
        For saleIndex = 0 To _bindingSource.Count - 1

            bdate = retmdy(_dataSet.Tables(0).Rows(saleIndex)("date"))
            ' DateDiff with DayOfYear counts whole days; a sale is kept when both differences are
            ' non-negative, so both ends count. For April (1 Apr to 30 Apr) a sale on 30 Apr gives
            ' 29 and 0 and is kept; one on 1 May gives -1 and is dropped.
            daysFromStart = DateDiff(DateInterval.DayOfYear, bdate1, bdate)
            daysToEnd = DateDiff(DateInterval.DayOfYear, bdate, bdate2)

            If (daysFromStart >= 0 And daysToEnd >= 0) Then
                bname = _dataSet.Tables(0).Rows(saleIndex)("invno")
                bname = padright(bname, 12)

                bname1 = _dataSet.Tables(0).Rows(saleIndex)("date")
                bname1 = padright(bname1, 12)

                bname2 = _dataSet.Tables(0).Rows(saleIndex)("name")
                bname2 = padright(bname2, 25)


                bname3 = _dataSet.Tables(0).Rows(saleIndex)("rcno")
                bname3 = padright(bname3, 14)

                ' The serial number counts printed invoices only, not every sales row.
                tic = tic + 1

                ' The invoice part is 7 + 12 + 12 + 25 + 1 + 14 = 71 characters, which is why
                ' later goods lines of the same invoice start with Space(71).
                ostr = padright(tic.ToString, 7) & bname & bname1 & bname2 & Space(1) & bname3
                found = 0

                RecPrint = True
                _assessesBindingSource.MoveFirst()
                ' Every kept sale scans all Sales_comm rows, so the work grows with sales times
                ' goods lines.
                For commIndex = 0 To _assessesBindingSource.Count - 1

                    ' Goods lines join to the sale by ordinal position, column 6 of Sales_comm
                    ' against column 1 of sales, so reordering either table's columns changes the
                    ' match.
                    If _assessesDataSet.Tables(0).Rows(commIndex)(6) = _dataSet.Tables(0).Rows(saleIndex)(1) Then


                        ' Only the first goods line carries the invoice details; later ones are
                        ' indented to the goods columns.
                        If found > 0 Then
                            ostr = Space(71)
                        End If

                        bname4 = _assessesDataSet.Tables(0).Rows(commIndex)("goods")
                        bname4 = padright(bname4, 30)

                        bname5 = _assessesDataSet.Tables(0).Rows(commIndex)("valgoods")
                        ' The raw text is summed with Val before padding; PadLeft only pads, so a
                        ' value wider than 11 pushes the later columns right.
                        tsgoods = tsgoods + Val(bname5)
                        bname5 = bname5.PadLeft(11)

                        bname6 = _assessesDataSet.Tables(0).Rows(commIndex)("tax")
                        ttax = ttax + Val(bname6)
                        bname6 = bname6.PadLeft(10)

                        bname7 = _assessesDataSet.Tables(0).Rows(commIndex)("total")
                        ttotal = ttotal + Val(bname7)
                        bname7 = bname7.PadLeft(11)

                        ostr = ostr & bname4 & bname5 & bname6 & bname7
                        addline(CondenceOn & ostr & CondenceOff)
                        found = found + 1

                    End If

                    _assessesBindingSource.MoveNext()

                Next

                ' An invoice with no goods lines prints its details alone, and one with two or
                ' more gets an extra total line from gtotal; exactly one goods line gets no
                ' separate total.
                If found = 0 Then

                    addline(CondenceOn & ostr & CondenceOff)

                ElseIf found > 1 Then
                    bname = _dataSet.Tables(0).Rows(saleIndex)("gtotal")
                    bname = bname.PadLeft(13)

                    ' bname2 still holds the 25-character dealer name, so padding it to 104 ends
                    ' the name just before the Invoice Total label.
                    bname2 = bname2.PadLeft(104)

                    addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)


                End If
                _bindingSource.MoveNext()

            End If
        Next

        ' RecPrint becomes True only when at least one sale falls inside the period; otherwise
        ' AddUserMsg(True) replaces the total line.
        If RecPrint = False Then
            Call AddUserMsg(True)
        Else

            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            bname = bname.PadLeft(93) & "Total : " & tsgoods.ToString.PadLeft(11)
            ' Grand totals are right-aligned to 11, 10 and 11 characters to sit under the value,
            ' tax and total columns.
            bname1 = ttax.ToString.PadLeft(10)
            bname2 = ttotal.ToString.PadLeft(11)
            addline(BoldOn & CondenceOn & bname & bname1 & bname2 & CondenceOff & BoldOff)

        End If
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(" ")
        addline(" ")
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
        addline(" ")



        ' The declaration uses Printft3t for the name (printed twice), Printft2t for place,
        ' Printft1t for date and Printft4t for status.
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
        bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff

        addline("Date  : " & bname & Space(10) & "Name   : " & bname1)

        bname = Printft4t

        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline(Space(23) & Space(10) & "Status : " & bname)

        addline(" ")

    End Sub


    ''' <summary>
    ''' Codes 1 to 12 are single months, April to December in FinancialYear and January to March in
    ''' FinancialYear + 1. Codes 21 to 24 are quarters, 51 and 52 half-years, and 13 and 25 the
    ''' whole April-to-March year. Any other code leaves both strings Nothing.
    ''' </summary>
    Public Function retperiod(ByVal mon As Integer) As Array

        Dim stdate, enddate As String
        Dim dateArr(1) As String

        Select Case mon
            Case 1
                ' + binds tighter than &, so the year is incremented before it is joined:
                ' FinancialYear 2007 gives "01/01/2008".
                stdate = "01/01/" & FinancialYear + 1
                enddate = "31/01/" & FinancialYear + 1
            Case 2
                stdate = "01/02/" & FinancialYear + 1
                ' February's end comes from DaysInMonth of the following calendar year:
                ' FinancialYear 2007 gives "29/02/2008", 2008 gives "28/02/2009".
                enddate = Date.DaysInMonth(CInt(FinancialYear) + 1, 2) & "/02/" & FinancialYear + 1
            Case 3
                stdate = "01/03/" & FinancialYear + 1
                enddate = "31/03/" & FinancialYear + 1
            Case 4
                stdate = "01/04/" & FinancialYear
                enddate = "30/04/" & FinancialYear
            Case 5
                stdate = "01/05/" & FinancialYear
                enddate = "31/05/" & FinancialYear
            Case 6
                stdate = "01/06/" & FinancialYear
                enddate = "30/06/" & FinancialYear
            Case 7
                stdate = "01/07/" & FinancialYear
                enddate = "31/07/" & FinancialYear
            Case 8
                stdate = "01/08/" & FinancialYear
                enddate = "31/08/" & FinancialYear
            Case 9
                stdate = "01/09/" & FinancialYear
                enddate = "30/09/" & FinancialYear
            Case 10
                stdate = "01/10/" & FinancialYear
                enddate = "31/10/" & FinancialYear
            Case 11
                stdate = "01/11/" & FinancialYear
                enddate = "30/11/" & FinancialYear
            Case 12
                stdate = "01/12/" & FinancialYear
                enddate = "31/12/" & FinancialYear
            Case 21 'april-june
                stdate = "01/04/" & FinancialYear
                enddate = "30/06/" & FinancialYear
            Case 22 'july-sept
                stdate = "01/07/" & FinancialYear
                enddate = "30/09/" & FinancialYear
            Case 23 'oct-dec
                stdate = "01/10/" & FinancialYear
                enddate = "31/12/" & FinancialYear
            Case 24 'jan.mar
                stdate = "01/01/" & FinancialYear + 1
                enddate = "31/03/" & FinancialYear + 1
            Case 51 'April-sept
                stdate = "01/04/" & FinancialYear
                enddate = "30/09/" & FinancialYear
            Case 52 'Oct-Mar
                stdate = "01/10/" & FinancialYear
                enddate = "31/03/" & FinancialYear + 1
            Case 13 'year
                stdate = "01/04/" & FinancialYear
                enddate = "31/03/" & FinancialYear + 1

            Case 25 'year
                stdate = "01/04/" & FinancialYear
                enddate = "31/03/" & FinancialYear + 1
        End Select

        dateArr(0) = stdate
        dateArr(1) = enddate
        Return dateArr


    End Function

    ''' <summary>
    ''' Expects dd/MM/yyyy with two-digit day and month, and swaps day and month by position, e.g.
    ''' "05/04/2007" becomes "04/05/2007".
    ''' </summary>
    Public Function retmdy(ByVal datestr As String) As String

        On Error Resume Next
        Dim dstr As String = ""
        Dim dlm As Char

        dlm = "d"

        dstr = Mid(datestr, 4, 2)
        dstr = dstr + "/"
        dstr = dstr + Mid(datestr, 1, 2)
        dstr = dstr + "/"
        dstr = dstr + Mid(datestr, 7, 4)

        Dim tdate As Date
        ' CDate reads the string in the current culture's date order. If conversion fails, the
        ' error is skipped and tdate keeps the default Date value, which is returned.
        tdate = CDate(dstr)
        ' The Date is returned converted to a String in the current culture's format.
        Return tdate
    End Function

End Class
