' Builds fixed-width printer text for tax forms from Access (Jet) tables, sending every line
' through addline and using control strings such as BoldOn, CondenceOn and UnderlineOn for print
' styles. NewCommDet201 lists the turnover rows for one entity type and rate class in the chosen
' period and adds their amounts into running totals kept outside the method. NewReport201A opens
' the dealer's Assesses_master.mdb for the current financial year and loads four tables. It then
' prints the form heading, the sales invoices that fall in the tax period with their goods lines,
' the grand totals and a signed declaration. NewCommDet201 queries through _connection, so that
' connection must already be open, for example by NewReport201A.
Option Strict Off
Option Explicit On
Imports System.Collections.Generic
Imports System.Data.OleDb
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Prints one rate section for a form 201 report, and prints nothing at all when no Perc201 row
    ''' matches.
    ''' </summary>
    Public Sub NewCommDet201(ByVal EntType As Integer, ByVal PercId As Integer)
        Dim cmd1 As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim dsPerc201 As DataSet = New DataSet
        Dim daPerc201 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        Dim Perc201 As BindingSource = New BindingSource
        Dim fdate As String = ""
        Dim rowobj As DataRow
        Dim ErrMs As Exception
        ' The period key comes from monthly(PrintfC1t) or quater(PrintfC2t), depending on which
        ' print option is set. If neither is set it stays empty, and only rows with an empty fdate
        ' match.
        If PrintfRd1c = True Then
            fdate = monthly(PrintfC1t)
        ElseIf PrintfRd2c = True Then
            fdate = quater(PrintfC2t)
        End If
        Try
            cmd1 = New OleDb.OleDbCommand("Select * from Perc201 where EntType = ? and PercId = ? and fdate = ?", _connection)
            ' OleDb binds "?" parameters by position, so these three must be added in the order
            ' EntType, PercId, fdate. PercId is passed as text.
            cmd1.Parameters.AddWithValue("?", EntType)
            cmd1.Parameters.AddWithValue("?", CStr(PercId))
            cmd1.Parameters.AddWithValue("?", If(fdate, ""))
            cmd1.ExecuteNonQuery()
        Catch ErrMs
            ' On a query error the message is shown and the method goes on to call Fill with the
            ' same command.
            MsgBox(Err.Description)
        End Try
        daPerc201.SelectCommand = cmd1
        daPerc201.Fill(dsPerc201, "Perc201")
        Perc201.DataSource = dsPerc201
        Perc201.DataMember = "Perc201"
        If Perc201.Count > 0 Then
            Dim STyp As String = ""
            ' Maps the rate class to its heading label. Any PercId outside 1–4 leaves the label
            ' empty.
            Select Case PercId
                Case 1 : STyp = "1 %"
                Case 2 : STyp = "4 %"
                Case 3 : STyp = "12.5 %"
                Case 4 : STyp = "Other %"
            End Select
            addline(BoldOn & "Turnover breakup rate of " & STyp & BoldOff)
            addline("-".PadRight(78, "-"))
            ' Perc201 is bound to the single filled table, so its Count equals that table's row
            ' count.
            For _rowIndex = 0 To Perc201.Count - 1
                rowobj = dsPerc201.Tables(0).Rows(_rowIndex)
                ' Find returns the index of the first row whose comid equals goodid, or -1. That
                ' index is then used against CommodityData.Tables(0), so the binding source must
                ' list that table's rows in the same order.
                Dim GoodId As Object = CommoditySource.Find("comid", rowobj("goodid"))
                Dim SerVicesName As String = ""
                If GoodId <> -1 Then
                    SerVicesName = CommodityData.Tables(0).Rows(GoodId).Item("comprn")
                End If
                ' The name is cut to 23 characters and padded to 24, so one space always separates
                ' it from the value column. The widths 24+11+5+5+11+11+11 add up to the 78-column
                ' rule.
                bname = Mid$(SerVicesName, 1, 23).PadRight(24)
                bname1 = CStr(rowobj.Item("val").ToString).PadLeft(11)
                bname2 = CStr(rowobj.Item("rate").ToString).PadLeft(5)
                bname3 = CStr(rowobj.Item("atax").ToString).PadLeft(5)
                bname4 = CStr(rowobj.Item("taxamt").ToString).PadLeft(11)
                bname5 = CStr(rowobj.Item("addtx").ToString).PadLeft(11)
                bname6 = CStr(rowobj.Item("tot").ToString).PadLeft(11)
                ' Val reads only the leading number, so an empty or non-numeric cell adds 0. These
                ' totals carry over between calls, because nothing here resets them.
                TotToverVal = TotToverVal + Val(rowobj.Item("val").ToString)
                TotTxVal = TotTxVal + Val(rowobj.Item("taxamt").ToString)
                TotAddTx = TotAddTx + Val(rowobj.Item("addtx").ToString)
                TotGrsTover = TotGrsTover + Val(rowobj.Item("tot").ToString)
                addline(bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6)
            Next
            addline("-".PadRight(78, "-"))
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the whole Form 201A/202B report from fresh data. InitializeReport runs first, then
    ''' data loads, heading, invoice rows, totals and declaration follow in that order.
    ''' </summary>
    Public Sub NewReport201A()
        ' Any failing statement is skipped, for example a missing database file or an absent
        ' column, and the report carries on with whatever data did load.
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Dim row, X As Integer
        Dim cStrs, cStre As Integer
        Dim SR As Double = 0
        Dim Tot9 As Double = 0
        Dim Tot10 As Double = 0
        Dim Tot11 As Double = 0
        Dim tots As Double = 0
        InitializeReport()
        ' The old connection is closed before a new one replaces it, so later queries in this
        ' class use the dealer file opened here.
        closeconnection()
        _connection = New OleDb.OleDbConnection()              ' Creating new bunch of connections
        _assessCommand = New OleDb.OleDbCommand()
        _assessAdapter = New OleDb.OleDbDataAdapter()
        _assessDataSet = New DataSet()
        _assessBindingSource = New BindingSource()
        _connection.Close()
        ' The path is built as StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb, so
        ' each dealer and year has its own database.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()                                     ' Opening the new created connection
        _assessCommand = New OleDb.OleDbCommand()
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"
        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter()            ' Owner table
        _ownerDataSet = New DataSet()
        _ownerBinding = New BindingSource()
        _ownerCommand = New OleDb.OleDbCommand()
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerDataSet, "owner")
        _ownerBinding.DataSource = _ownerDataSet
        _ownerBinding.DataMember = "owner"
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter()             ' Sales table
        _dataSet = New DataSet()
        _bindingSource = New BindingSource()
        cmd = New OleDb.OleDbCommand()
        cmd.Connection = _connection
        ' Sorting by DDate and then InvNo sets the print order of the invoices and their serial
        ' numbers.
        cmd.CommandText = "select * from sales order by DDate,InvNo"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "sales")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "sales"
        _assessesCommand = New OleDb.OleDbCommand                 ' Sales_comm table
        _assessesAdapter = New OleDb.OleDbDataAdapter()
        _assessesDataSet = New DataSet()
        _assessesBindingSource = New BindingSource()
        _assessesCommand = New OleDb.OleDbCommand()
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from sales_comm"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "sales_comm")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "sales_comm"
        Dim temp1 As String
        ' Turns a list index that starts at April into a calendar month. Index 0 gives 4, index 8
        ' gives 12, and index 9 gives 9-8 = 1 (January).
        If PrintfC1t <> "" Then
            If Me.PeriodOneIndex <= 8 Then _periodMonth = Me.PeriodOneIndex + 4 Else _periodMonth = Me.PeriodOneIndex - 8
        End If
        ' retperiod gives the period's start and end as strings in marr. retmdy turns them into
        ' bdate1 and bdate2, which bound the invoice filter below.
        marr = retperiod(_periodMonth)
        Me.bdate1 = retmdy(marr(0))
        Me.bdate2 = retmdy(marr(1))
        Dim pfname, psname As String
        pfname = ""
        psname = ""
        temp1 = ""
        ' Only Form201A and Form202B set titles. Any other PFlagRep prints empty form and rule
        ' lines.
        If PFlagRep = "Form201A" Then
            pfname = "FORM 201A"
            psname = "[See sub-rule (2)of rule 19]"
            temp1 = "A.  List showing sales of goods to registered dealers."
        ElseIf PFlagRep = "Form202B" Then
            pfname = "FORM 202B"
            psname = "[See sub-rule (3)of rule 19]"
            temp1 = "A.  List showing sales of goods to registered dealers."
        End If
        addtoplines(Me.PSTop, Me.str, PSLines, Me.pstopm)
        MainRepHead(pfname, True)
        addline(padcentre("[List of Sale]", 78))
        addline(padcentre(psname, 78))
        addline(" ")
        ostr = "List of sale of good against tax invoice in the State"
        addline(BoldOn & ostr & BoldOff)
        addline("-".PadRight(78, "-"))
        ' Registration number and business name are read by column position (23 and 14) from the
        ' first assessee row.
        bname = CStr(_assessDataSet.Tables(0).Rows(0).Item(23))        ' Registration no
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No.          : " & bname)
        bname = CStr(_assessDataSet.Tables(0).Rows(0).Item(14))        ' Name and style of business
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name & style of business  : " & bname)
        addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)
        addline(" ")
        addline(BoldOn & temp1 & BoldOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered              Turnover of sale of taxable goods                     " & CondenceOff)
        addline(CondenceOn & "No.    invoice No.             Dealer to whom goods sold                                                                             " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                                          (a)                                              (b)                                       " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                               (I)                   (II)                                     Value of          Additional           " & CondenceOff)
        addline(CondenceOn & "                               Name                 R.C.No.     Goods with HSN                   Goods       Tax       Tax      Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        _assessBindingSource.MoveFirst()
        _bindingSource.MoveFirst()
        ' _periodMonth is recomputed here, after retperiod has run, so these values do not change
        ' bdate1 or bdate2 in this method. For the quarterly option, index 0 gives 21.
        If PrintfC1t <> "" Then
            If PeriodOneIndex <= 8 Then _periodMonth = PeriodOneIndex + 4 Else _periodMonth = PeriodOneIndex - 8
        End If
        If PrintfC2t <> "" Then
            _periodMonth = PeriodTwoIndex + (9 + 12)
        End If
        found = 0
        RecPrint = False
        ' Both day differences must be zero or more, so invoices dated on either boundary are
        ' included.
        For row = 0 To _bindingSource.Count - 1
            bdate = retmdy(CType(_dataSet.Tables(0).Rows(row).Item("date"), String))
            cStrs = DateDiff(DateInterval.DayOfYear, bdate1, bdate)
            cStre = DateDiff(DateInterval.DayOfYear, bdate, bdate2)
            If cStrs >= 0 And cStre >= 0 Then
                bname = CStr(_dataSet.Tables(0).Rows(row).Item("invno"))
                bname = padright(bname, 12)
                bname1 = CStr(_dataSet.Tables(0).Rows(row).Item("date"))
                bname1 = padright(bname1, 12)
                bname2 = CStr(_dataSet.Tables(0).Rows(row).Item("name"))
                bname2 = padright(bname2, 20)
                bname3 = CStr(_dataSet.Tables(0).Rows(row).Item("rcno"))
                bname3 = padright(bname3, 12)
                SR = SR + 1
                ' The invoice prefix is 7+12+12+20+1+12 = 64 columns wide. That width matches the
                ' Space(64) used for continuation lines.
                ostr = padright(SR.ToString, 7) & bname & bname1 & bname2 & Space(1) & bname3

                found = 0
                RecPrint = True
                _assessesBindingSource.MoveFirst()
                For X = 0 To _assessesBindingSource.Count - 1
                    ' Goods lines are linked to the invoice by position: column 6 of sales_comm is
                    ' compared with column 1 of sales. The whole sales_comm table is scanned for
                    ' every invoice in the period.
                    If _assessesDataSet.Tables(0).Rows(X).Item(6) = _dataSet.Tables(0).Rows(row).Item(1) Then
                        If found > 0 Then
                            ' The second and later goods lines of an invoice replace the serial,
                            ' invoice, date, name and RC part with blanks, so those details print
                            ' only once.
                            ostr = Space(64)
                        End If
                        bname4 = CStr(_assessesDataSet.Tables(0).Rows(X).Item("goods"))
                        bname4 = padright(bname4, 27)
                        bname5 = CStr(_assessesDataSet.Tables(0).Rows(X).Item("valgoods"))
                        ' Tot10 sums goods value, Tot9 sums tax, Tot11 sums additional tax and
                        ' tots sums line totals. The final row prints them in the order 10, 9, 11,
                        ' tots.
                        Tot10 = Tot10 + Val(bname5)
                        bname5 = bname5.PadLeft(11)
                        bname6 = CStr(_assessesDataSet.Tables(0).Rows(X).Item("tax"))
                        Tot9 = Tot9 + Val(bname6)
                        bname6 = bname6.PadLeft(10)
                        bname7 = CStr(_assessesDataSet.Tables(0).Rows(X).Item("AddTx"))
                        Tot11 = Tot11 + Val(bname7)
                        bname7 = bname7.PadLeft(10)
                        bname8 = CStr(_assessesDataSet.Tables(0).Rows(X).Item("total"))
                        tots = tots + Val(bname8)
                        bname8 = bname8.PadLeft(11)
                        ostr = ostr & bname4 & bname5 & bname6 & bname7 & bname8
                        addline(CondenceOn & ostr & CondenceOff)
                        found = found + 1
                    End If
                    _assessesBindingSource.MoveNext()
                Next
                ' An invoice with no goods lines still prints its heading part. Only invoices with
                ' two or more lines get an extra invoice-total row, taken from gtotal.
                If found = 0 Then
                    addline(CondenceOn & ostr & CondenceOff)
                ElseIf found > 1 Then
                    bname = CStr(_dataSet.Tables(0).Rows(row).Item("gtotal"))
                    bname = bname.PadLeft(13)
                    ' bname2 still holds the padded dealer name, now pushed right to 104 columns
                    ' ahead of the invoice total label.
                    bname2 = bname2.PadLeft(104)
                    addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)
                End If
                _bindingSource.MoveNext()
            End If
        Next
        ' When no invoice fell in the period, AddUserMsg(True) is added instead of a totals row.
        If RecPrint = False Then
            AddUserMsg(True)
        Else
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            ' The grand total row is built by padding the current bname to 83 columns before the
            ' "Total :" label, with each sum padded to its column width.
            bname = bname.PadLeft(83) & "Total : " & Tot10.ToString.PadLeft(11)
            bname1 = Tot9.ToString.PadLeft(10)
            bname2 = Tot11.ToString.PadLeft(10)
            bname3 = tots.ToString.PadLeft(11)
            addline(BoldOn & CondenceOn & bname & bname1 & bname2 & bname3 & CondenceOff & BoldOff)
        End If
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(" ")
        addline(" ")
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
        addline(" ")
        bname = Me.Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 42) & UnderlineOff & BoldOff
        ' Printft3t supplies the declarant's name here and again in the signature block. Printft2t
        ' gives the place, Printft1t the date and Printft4t the status.
        addline("     I " & bname & " ( name of CAPITALS ), hereby")
        addline("declare that the contents of the above lists and tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")
        bname = Me.Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")
        bname = Me.Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = Me.Printft3t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(10) & "Name   : " & bname1)
        bname = Me.Printft4t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        ' The status line is indented by 33 spaces, the width of the place or date prefix plus its
        ' gap, so it lines up under "Name   :".
        addline(Space(23) & Space(10) & "Status : " & bname)
        addline(" ")
    End Sub
End Class
