' Builds fixed-width printer text for sale-list returns by appending lines through addline.
' NewCommDet201 prints a turnover breakup for one entity type and rate id. It queries the
' already-open _connection and adds each row into the shared TotToverVal, TotTxVal, TotAddTx and
' TotGrsTover totals. Report201A opens its own connection to the dealer's yearly database and
' loads the master, sales and sales_comm tables into shared fields. It then prints the Form 201A
' or Form 202B list for the selected period, followed by totals and a declaration. Both methods
' read the period choices (PrintfRd1c/2c/3c, PrintfC1t/C2t) that must be set first.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Prints the breakup only when Perc201 has rows for this entity type, rate id and period date;
    ''' with no rows it prints nothing and the shared totals are left unchanged.
    ''' </summary>
    Public Sub NewCommDet201(ByVal EntType As Integer, ByVal PercId As Integer)
        Dim cmd As New OleDbCommand
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet
        Dim bi As BindingSource
        da = New OleDbDataAdapter
        bi = New BindingSource
        Dim trans As String = ""
        ' Picks the period-end date string: monthly, then quarterly, else the year end. Arithmetic
        ' binds tighter than &, so FinancialYear 2020 gives "31/03/2021".
        If PrintfRd1c = True Then trans = monthly(PrintfC1t) Else If PrintfRd2c = True Then trans = quater(PrintfC2t) Else trans = "31/03/" & FinancialYear + 1
        Try
            ' OleDb binds ? markers by position, not by name, so the three AddWithValue calls must
            ' stay in this order. The query uses _connection and needs it open beforehand.
            cmd = New OleDbCommand("Select * from Perc201 where EntType = ? and PercId = ? and fdate = ?", _connection)
            cmd.Parameters.AddWithValue("@EntType", EntType)
            ' PercId is sent as text, while EntType is sent as a number.
            cmd.Parameters.AddWithValue("@PercId", CStr(PercId))
            cmd.Parameters.AddWithValue("@fdate", If(trans, ""))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        ' The adapter runs the select again on its own; Fill opens and closes the connection only
        ' if it is not already open.
        da.SelectCommand = cmd
        da.Fill(ds, "Perc201")
        bi.DataSource = ds
        bi.DataMember = "Perc201"
        ' The binding source shows the whole unfiltered table, so Count equals the number of
        ' filled rows, and the loop below indexes ds.Tables(0) directly.
        If bi.Count > 0 Then
            Dim Item As String = ""
            ' Only ids 1 to 4 have a label; any other id leaves Item empty and the heading ends
            ' with "rate of ".
            Select Case PercId
                Case 1
                    Item = "1 %"
                Case 2
                    Item = "4 %"
                Case 3
                    Item = "12.5 %"
                Case 4
                    Item = "Other %"
            End Select
            addline(BoldOn & "Turnover breakup rate of " & Item & BoldOff)

            addline("-".PadRight(78, "-"))
            Dim dr As DataRow
            Dim rr As Object
            Dim Goods As String
            For _rowIndex = 0 To bi.Count - 1
                dr = ds.Tables(0).Rows(_rowIndex)
                ' ReportBinding11 and ReportDataSet11 must already be loaded by the caller. Find
                ' returns -1 when no comid matches goodid, and the goods name then prints blank.
                rr = ReportBinding11.Find("comid", dr!goodid)
                Goods = ""
                If rr <> -1 Then Goods = ReportDataSet11.Tables(0).Rows(rr)!comprn
                ' Column widths are 24+11+5+5+11+11+11 = 78, the same width as the dashed rules.
                ' The name is cut to 23 characters so at least one space separates it from the
                ' value column.
                bname = VB.Mid(Goods, 1, 23).PadRight(24)
                bname1 = dr("val").ToString.PadLeft(11)
                bname2 = dr("rate").ToString.PadLeft(5)
                bname3 = dr("atax").ToString.PadLeft(5)
                bname4 = dr("taxamt").ToString.PadLeft(11)
                bname5 = dr("addtx").ToString.PadLeft(11)
                bname6 = dr("tot").ToString.PadLeft(11)
                ' Val reads the leading number of the text, so blank or non-numeric fields add 0.
                ' The totals are never reset here, so they keep growing across calls until the
                ' caller clears them.
                TotToverVal = TotToverVal + Val(dr("val").ToString)
                TotTxVal = TotTxVal + Val(dr("taxamt").ToString)
                TotAddTx = TotAddTx + Val(dr("addtx").ToString)
                TotGrsTover = TotGrsTover + Val(dr("tot").ToString)
                addline(bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6)
            Next
            addline("-".PadRight(78, "-"))
        End If
    End Sub

    ''' <summary>
    ''' Each statement that raises an error is skipped and execution continues at the next one. A
    ''' missing table or column therefore leaves blanks or partial output instead of stopping the
    ''' report.
    ''' </summary>
    Public Sub Report201A()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()
        _connection = New OleDbConnection
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _connection.Close()
        ' The database path is built from StrDataDir, FinancialYear and DealerID, so those must be
        ' set before this call. Any previous connection is closed first and replaced.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerData, "owner")
        _ownerSource.DataSource = _ownerData
        _ownerSource.DataMember = "owner"

        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        cmd = New OleDbCommand
        cmd.Connection = _connection
        ' Sales come back ordered by date and invoice number, which is the order the list prints
        ' in and the order serial numbers follow.
        cmd.CommandText = "select * from sales order by DDate,InvNo"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "sales")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "sales"

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from sales_comm"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "sales_comm")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "sales_comm"

        ' Monthly index 0..8 maps to months 4..12 and 9..11 maps to 1..3, so index 0 is April and
        ' index 11 is March. Quarterly and whole-year choices are tested later and override the
        ' month, so whole year wins, then quarter.
        If PrintfC1t <> "" Then
            If Challan1Index <= 8 Then _periodMonth = Challan1Index + 4 Else _periodMonth = Challan1Index - 8
        End If
        If PrintfC2t <> "" Then _periodMonth = Challan2Index + 21
        If PrintfRd3c = True Then _periodMonth = 13
        ' marr(0) and marr(1) are the from and to dates of the period. Characters 4 and 5 are read
        ' below as the month, as in dd/mm/yyyy.
        marr = retperiod(_periodMonth)
        bdate1 = retmdy(marr(0))
        bdate2 = retmdy(marr(1))
        Dim pageno, fono As String
        pageno = ""
        fono = ""
        Dim Heading As String
        Heading = ""
        ' Any other PFlagRep leaves the form name, rule note and heading blank, and neither
        ' column-heading variant is printed.
        If PFlagRep = "Form201A" Then
            pageno = "FORM 201A"
            fono = "[See sub-rule (2)of rule 19]"
            Heading = "A.  List showing sales of goods to registered dealers."
        ElseIf PFlagRep = "Form202B" Then
            pageno = "FORM 202B"
            fono = "[See sub-rule (3)of rule 19]"
            Heading = "A.  List showing sales of goods to registered dealers."
        End If
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead(pageno, True)
        addline(padcentre("[List of Sale]", 78))
        addline(padcentre(fono, 78))
        addline(" ")
        ostr = "List of sale of good against tax invoice in the State"
        addline(BoldOn & ostr & BoldOff)
        addline("-".PadRight(78, "-"))
        ' Registration number and business name come from columns 23 and 14 of the first
        ' assesses_master row.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(23)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No.          : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name & style of business  : " & bname)
        addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)
        addline(" ")
        addline(BoldOn & Heading & BoldOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered              Turnover of sale of taxable goods                     " & CondenceOff)
        addline(CondenceOn & "No.    invoice No.             Dealer to whom goods sold                                                                             " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(CondenceOn & "                                          (a)                                              (b)                                       " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        If PFlagRep = "Form201A" Then
            addline(CondenceOn & "                               (I)                   (II)                                     Value of          Additional           " & CondenceOff)
            addline(CondenceOn & "                               Name                 R.C.No.     Goods with HSN                   Goods       Tax       Tax      Total" & CondenceOff)
        ElseIf PFlagRep = "Form202B" Then
            addline(CondenceOn & "                               (I)                   (II)                                                                            " & CondenceOff)
            addline(CondenceOn & "                               Name                 R.C.No.     Goods with HSN                                                  Total" & CondenceOff)
        End If
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        _natureBindingSource.MoveFirst()
        _bindingSource.MoveFirst()
        found = 0
        RecPrint = False
        Dim st As String
        Dim k As Integer
        Dim j As Integer
        Dim sino, dif, dif1, mth As Integer
        Dim totv, tottax, tottot, totamt As Double
        tottax = 0
        tottot = 0
        totamt = 0
        totv = 0
        sino = 0
        ' Only month numbers are compared and the year is ignored. For a period from 01/04 to
        ' 30/06, dif is 4 and dif1 is 6, so a sale dated 15/06/2020 (month 6) is included.
        dif = Val(Trim(VB.Mid(marr(0), 4, 2)))
        dif1 = Val(Trim(VB.Mid(marr(1), 4, 2)))
        For k = 0 To _bindingSource.Count - 1
            st = padright(_dataSet.Tables(0).Rows(k)("date").ToString, 10)
            mth = Val(Trim(VB.Mid(st, 4, 2)))
            If (mth >= dif And mth <= dif1) Or PrintfRd3c = True Then
                bname = _dataSet.Tables(0).Rows(k)("invno")
                bname = padright(bname, 12)
                bname1 = _dataSet.Tables(0).Rows(k)("date")
                bname1 = padright(bname1, 12)
                bname2 = _dataSet.Tables(0).Rows(k)("name")
                bname2 = padright(bname2, 20)
                bname3 = _dataSet.Tables(0).Rows(k)("rcno")
                bname3 = padright(bname3, 12)
                sino = sino + 1
                ' Prefix widths are 7+12+12+20+1+12 = 64, which is why later goods lines of the
                ' same invoice start with Space(64).
                ostr = padright(sino.ToString, 7) & bname & bname1 & bname2 & Space(1) & bname3

                found = 0
                RecPrint = True
                ' Every sales_comm row is scanned for each sale, matching column 6 of sales_comm
                ' to column 1 of sales.
                _assessBinding.MoveFirst()
                For j = 0 To _assessBinding.Count - 1
                    If _assessDataSet.Tables(0).Rows(j).Item(6) = _dataSet.Tables(0).Rows(k).Item(1) Then
                        If found > 0 Then
                            ' The first goods line of an invoice carries the serial number,
                            ' invoice, date, dealer and RC number. Later lines are blank in that
                            ' 64-character prefix.
                            ostr = Space(64)
                        End If
                        bname4 = _assessDataSet.Tables(0).Rows(j)("goods")
                        ' For Form 201A the line is 64+27+11+10+10+11 = 133 characters, matching
                        ' the 133-dash rules. Value, tax and additional tax also go into totv,
                        ' tottax and tottot.
                        If PFlagRep = "Form201A" Then
                            bname4 = padright(bname4, 27)
                            bname5 = _assessDataSet.Tables(0).Rows(j)("valgoods")
                            totv = totv + Val(bname5)
                            bname5 = bname5.PadLeft(11)
                            bname6 = _assessDataSet.Tables(0).Rows(j)("tax")
                            tottax = tottax + Val(bname6)
                            bname6 = bname6.PadLeft(10)
                            bname7 = _assessDataSet.Tables(0).Rows(j)("AddTx")
                            tottot = tottot + Val(bname7)
                            bname7 = bname7.PadLeft(10)
                        ElseIf PFlagRep = "Form202B" Then
                            ' For Form 202B the goods field is widened to 40 and the value column
                            ' is left empty, so 64+40+8+10+11 again gives 133.
                            bname4 = padright(bname4, 40)
                            bname5 = ""
                            bname6 = bname6.PadLeft(8)
                            bname7 = bname7.PadLeft(10)
                        End If
                        bname8 = _assessDataSet.Tables(0).Rows(j)("total")
                        totamt = totamt + Val(bname8)
                        bname8 = bname8.PadLeft(11)

                        ostr = ostr & bname4 & bname5 & bname6 & bname7 & bname8
                        addline(CondenceOn & ostr & CondenceOff)
                        found = found + 1
                    End If
                    _assessBinding.MoveNext()
                Next
                ' An invoice with no goods rows still prints its prefix line. An invoice total
                ' line is added only when more than one goods row was printed.
                If found = 0 Then
                    addline(CondenceOn & ostr & CondenceOff)
                ElseIf found > 1 Then
                    bname = _dataSet.Tables(0).Rows(k)("gtotal")
                    bname = bname.PadLeft(13)
                    ' The 104-character pad, the 16-character "Invoice Total : " label and the
                    ' 13-character amount add up to 133.
                    bname2 = bname2.PadLeft(104)
                    addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)
                End If
                _bindingSource.MoveNext()
            End If
        Next
        ' RecPrint turns True only when at least one sale fell in the period; otherwise a user
        ' message replaces the totals line.
        If RecPrint = False Then
            AddUserMsg(True, "MELVIZA")
        Else
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            If (PFlagRep = "Form201A") Then
                ' The column totals are right-aligned at the same widths as the goods columns
                ' above, so they sit under their figures.
                bname = bname.PadLeft(83) & "Total : " & totv.ToString.PadLeft(11)
                bname1 = tottax.ToString.PadLeft(10)
                bname2 = tottot.ToString.PadLeft(10)
            ElseIf PFlagRep = "Form202B" Then
                bname = bname.PadLeft(83) & "        " & bname.ToString.PadLeft(11)
                bname2 = bname2.ToString.PadLeft(10) & "Total".PadRight(10)
            End If
            bname3 = totamt.ToString.PadLeft(11)
            addline(BoldOn & CondenceOn & bname & bname1 & bname2 & bname3 & CondenceOff & BoldOff)
        End If
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        addline(" ")
        addline(" ")
        ' The declaration block fills in the signatory name (Printft3t), place (Printft2t), date
        ' (Printft1t) and status (Printft4t).
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
        addline(" ")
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
        bname = BoldOn & UnderlineOn & padright(bname, 36) & UnderlineOff & BoldOff
        addline(Space(23) & Space(10) & "Status : " & bname)
        addline(" ")
    End Sub

End Class
