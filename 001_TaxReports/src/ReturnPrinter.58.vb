' Builds the printed purchase lists for the 201B, 202A and 202C forms, and writes commodity detail
' lines for a separate report. Report201B opens the dealer's Jet database for the financial year
' and loads four tables. It prints a header and one or more lines per purchase invoice in the
' chosen period, then grand totals and a signed declaration. NewWrtCommDet goes through
' ReportDataSet10 and adds to the shared totals TotVal, TotalTax, TotTover and TotAddTx. It uses
' _natureBindingSource and _assessesDataSet, which Report201B fills, to look up GroupKey.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Partial Public Class ReturnPrinter
	
	''' <summary>
	''' PFlagRep chooses the form text and which purchases are listed. The challan and print fields
	''' set the period, and the Printft fields fill the declaration.
	''' </summary>
	Public Sub Report201B() ' for state goods
		
		Dim tstr As String
		Dim m, no As Double
		Dim tno As Double
		Dim i, j As Integer
		
		' Any failing statement is skipped and the next one runs. A missing database or column
		' leaves empty datasets or blank fields, and printing still goes on.
		On Error Resume Next
		
		' Resets the shared page and line counters before any output, so addline starts a fresh
		' report.
		PSLines = 0
		count = 1
		countline = 0
		
		Initialize()
		
		closeconnection()
		_connection = New System.Data.OleDb.OleDbConnection
		_assessesCommand = New System.Data.OleDb.OleDbCommand
		_assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_natureBindingSource = New BindingSource
		_connection.Close()
		' Each dealer and financial year has its own database folder. StrDataDir, FinancialYear
		' and DealerID must be set before this call.
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir + "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
		_connection.Open()
		
		_assessesCommand = New System.Data.OleDb.OleDbCommand
		_assessesCommand.Connection = _connection
		_assessesCommand.CommandText = "select * from assesses_master"
		
		_assessesCommand.ExecuteNonQuery()
		_assessesAdapter.SelectCommand = _assessesCommand
		_assessesAdapter.Fill(_assessesDataSet, "assesses_master")
		_natureBindingSource.DataSource = _assessesDataSet
		_natureBindingSource.DataMember = "assesses_master"
		
		
		_ownerCommand = New System.Data.OleDb.OleDbCommand
		_ownerAdapter = New System.Data.OleDb.OleDbDataAdapter
		_ownerData = New DataSet
		_ownerSource = New BindingSource
		_ownerCommand = New System.Data.OleDb.OleDbCommand
		_ownerCommand.Connection = _connection
		_ownerCommand.CommandText = "select * from owner"
		_ownerCommand.ExecuteNonQuery()
		_ownerAdapter.SelectCommand = _ownerCommand
		_ownerAdapter.Fill(_ownerData, "owner")
		_ownerSource.DataSource = _ownerData
		_ownerSource.DataMember = "owner"
		
		cmd = New System.Data.OleDb.OleDbCommand
		_adapter = New System.Data.OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		cmd = New System.Data.OleDb.OleDbCommand
		cmd.Connection = _connection
		' Purchases are ordered by date and invoice number, so serial numbers follow that order.
		cmd.CommandText = "select * from purchase order by DDate,InvNo"
		
		cmd.ExecuteNonQuery()
		_adapter.SelectCommand = cmd
		_adapter.Fill(_dataSet, "purchase")
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "purchase"
		
		
		_assessCommand = New System.Data.OleDb.OleDbCommand
		_assessAdapter = New System.Data.OleDb.OleDbDataAdapter
		_assessDataSet = New DataSet
		_assessBinding = New BindingSource
		_assessCommand = New System.Data.OleDb.OleDbCommand
		_assessCommand.Connection = _connection
		' Commodity lines of each purchase, linked to the purchase rows later by column position,
		' not by name.
		_assessCommand.CommandText = "select * from purchase_comm"
		
		_assessCommand.ExecuteNonQuery()
		_assessAdapter.SelectCommand = _assessCommand
		_assessAdapter.Fill(_assessDataSet, "purchase_comm")
		_assessBinding.DataSource = _assessDataSet
		_assessBinding.DataMember = "purchase_comm"
		
		Dim fd1, fd2 As Integer
		
		' Picks the period code passed to retperiod. For example, Challan1Index 3 gives 7 and
		' Challan1Index 10 gives 2. When more than one flag is set, the later test wins, so
		' PrintfRd3c (13) overrides both challan values.
		If PrintfC1t <> "" Then
			If Challan1Index <= 8 Then
				_periodMonth = Challan1Index + 4
			Else
				_periodMonth = Challan1Index - 8
			End If
		End If
		If PrintfC2t <> "" Then
            _periodMonth = Challan2Index + 21
		End If
		If PrintfRd3c Then
			_periodMonth = 13
		End If
		
        ' retperiod returns the start and end of the period as strings. They are shown in the
        ' header and give the month bounds below.
        marr = retperiod(_periodMonth)
		
		bdate1 = retmdy(marr(0))
		bdate2 = retmdy(marr(1))
		Dim fstr, rdet, caption As String
		
		rdet = ""
		fstr = ""
		caption = ""
		tstr = ""
		' Any other PFlagRep leaves the title, rule text and caption empty, but the report still
		' prints.
		If PFlagRep = "Form201B" Then
			rdet = "FORM 201B"
			fstr = "[See sub-rule (2)of rule 19]"
			caption = "A.  List showing Purchase of goods to registered dealers."
			tstr = "Tax          "
		ElseIf PFlagRep = "Form202A" Then
			rdet = "FORM 202A"
			fstr = "[See sub-rule (3)of rule 19]"
			caption = "A.  List showing Purchase for which the selling dealer issued tax invoice."
			tstr = "Tax          "
		ElseIf PFlagRep = "Form202C" Then
			rdet = "FORM 202C"
			fstr = "[See sub-rule (3)of rule 19]"
			caption = "List showing Purchase of goods."
			tstr = "Retail       "
		End If
		
		
		
		addtoplines(PSTop, str, PSLines, pstopm)
		
		MainRepHead(rdet, True)
		addline(padcentre("[List of Purchases]", 78))
		
		
		addline(padcentre(fstr, 78))
		
		addline(" ")
		
        If PFlagRep = "Form202C" Then
			ostr = "List of purchase of goods in the State"
        Else
			ostr = "List of Purchase of good against tax invoice in the State"
        End If
		addline(BoldOn & ostr & BoldOff)
        addline("-".PadRight(78, "-"))
        ' Registration number and business name come from columns 23 and 14 of the first
        ' assesses_master row, by position.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(23)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No.          : " & bname)
		bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
		bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
		addline("Name & Style of business  : " & bname)
		
		
		addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)
		addline(BoldOn & caption & BoldOff)
		addline(" ")
        ' Column widths in these fixed headers match the padding used for the data lines below.
        ' Changing one needs the other changed too.
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        If PFlagRep = "Form202C" Then
			addline(CondenceOn & "Sr.    Retail      Date        Name with RC No. of the registered                          Turnover of purchase of goods             " & CondenceOff)
            addline(CondenceOn & "No.    invoice No.             Dealer from whom goods purchase                                                                       " & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "                                                   (a)                                                       (b)                     " & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "                               (I)                                       (II)                                                Value of" & CondenceOff)
            addline(CondenceOn & "                               Name                                     R.C.No.     Goods with HSN                              Goods" & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        Else
            If PFlagRep = "Form201B" Then
                addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered              Turnover of purchase of taxable goods                 " & CondenceOff)
                addline(CondenceOn & "No.    invoice No.             Dealer from whom goods purchase                                                                       " & CondenceOff)
            ElseIf PFlagRep = "Form202A" Then
                addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered              Turnover of purchase of taxable goods                 " & CondenceOff)
                addline(CondenceOn & "No.    invoice No.             Dealer from whom goods purchase                                                                       " & CondenceOff)
            End If

            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "                                          (a)                                              (b)                                       " & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            addline(CondenceOn & "                               (I)                   (II)                                     Value of                Add.           " & CondenceOff)
            addline(CondenceOn & "                               Name                 R.C.No.     Goods with HSN                   Goods       Tax       Tax      Total" & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        End If
        
        _natureBindingSource.MoveFirst()
        
        _bindingSource.MoveFirst()
        Dim rmon As Integer
        Dim tmdt As String
        Dim purtot As Double
        Dim tax As Double
        found = 0
        RecPrint = False
        tax = 0
        tno = 0
        purtot = 0
        m = 0
        ' Takes characters 4–5 of each bound as the month. For a value shaped like "01/04/2012"
        ' this gives 4.
        fd1 = CInt(Val(Mid(marr(0), 4, 2).Trim()))
        fd2 = CInt(Val(Mid(marr(1), 4, 2).Trim()))
        
        ' Goes through purchases by row index while also moving _bindingSource, so both stay on
        ' the same row.
        For i = 0 To _bindingSource.Count - 1

            tmdt = padright(_dataSet.Tables(0).Rows(i).Item("date").ToString(), 10)

            ' Before 2011 the month is read from the date text. From 2011 the stored Month column
            ' is used instead.
            rmon = CInt(Val(Mid(tmdt, 4, 2).Trim()))
            If FinancialYear >= 2011 Then
                rmon = CInt(Val(_dataSet.Tables(0).Rows(i).Item("Month").ToString))
            End If


            ' A plain numeric month range: fd1 = 4 and fd2 = 6 keep months 4, 5 and 6. PrintfRd3c
            ' includes every purchase.
            If (rmon >= fd1 And rmon <= fd2) Or PrintfRd3c Then
                ' 201B lists all purchases, 202A only those with btype 0, and 202C only those with
                ' a nonzero btype.
                If PFlagRep = "Form201B" Or (PFlagRep = "Form202A" And (Val(_dataSet.Tables(0).Rows(i).Item("btype").ToString) = 0)) Or (PFlagRep = "Form202C" And (Val(_dataSet.Tables(0).Rows(i).Item("btype").ToString) <> 0)) Then
                    bname = _dataSet.Tables(0).Rows(i).Item("invno")
                    bname = padright(bname, 12)
                    bname1 = _dataSet.Tables(0).Rows(i).Item("date")
                    bname1 = padright(bname1, 12)
                    bname2 = _dataSet.Tables(0).Rows(i).Item("name")
                    ' The name column is wider for 202C because that layout has no tax columns.
                    bname2 = padright(bname2, IIf(PFlagRep = "Form202C", 40, 20))
                    bname3 = _dataSet.Tables(0).Rows(i).Item("rcno")
                    bname3 = padright(bname3, 12)
                    m = m + 1
                    ' The first line of an invoice is
                    ' serial(7)+invoice(12)+date(12)+name+space+RC(12). That is 64 characters for
                    ' 201B/202A and 84 for 202C, which gives the blank indents used for extra
                    ' goods lines.
                    ostr = padright(m.ToString, 7) & bname & bname1 & bname2 & Space(1) & bname3
                    found = 0
                    RecPrint = True
                    _assessBinding.MoveFirst()
                    For j = 0 To _assessBinding.Count - 1
                        ' A commodity row belongs to the purchase when its column 6 equals the
                        ' purchase's column 1.
                        If _assessDataSet.Tables(0).Rows(j).Item(6) = _dataSet.Tables(0).Rows(i).Item(1) Then
                            If PFlagRep = "Form201B" Or PFlagRep = "Form202A" Then
                                If (found > 0) Then
                                    ' Second and later goods lines of one invoice get blanks in
                                    ' place of the invoice details, so only the goods columns
                                    ' show.
                                    ostr = Space(64)
                                End If
                                bname4 = _assessDataSet.Tables(0).Rows(j).Item("goods")
                                bname4 = padright(bname4, 27)
                                bname5 = _assessDataSet.Tables(0).Rows(j).Item("valgoods")
                                ' Running totals: tno for goods value, tax for tax and no for
                                ' additional tax. All three cover every listed invoice, and Val
                                ' turns non-numeric text into 0.
                                tno = tno + Val(bname5)
                                bname5 = bname5.PadLeft(11)
                                bname6 = _assessDataSet.Tables(0).Rows(j).Item("tax")
                                tax = tax + Val(bname6)
                                bname6 = bname6.PadLeft(10)
                                bname7 = _assessDataSet.Tables(0).Rows(j).Item("AddTx")
                                no = no + Val(bname7)
                                bname7 = bname7.PadLeft(10)
                            Else
                                If (found > 0) Then
                                    ostr = Space(84)
                                End If
                                bname4 = _assessDataSet.Tables(0).Rows(j).Item("goods")
                                bname4 = padright(bname4, 38)
                                bname5 = ""
                                bname6 = ""
                                bname7 = ""
                            End If
                            ' The total column is summed into purtot for every form.
                            bname8 = _assessDataSet.Tables(0).Rows(j).Item("total")
                            purtot = purtot + Val(bname8)
                            bname8 = bname8.PadLeft(11)
                            ostr = ostr & bname4 & bname5 & bname6 & bname7 & bname8
                            addline(CondenceOn & ostr & CondenceOff)
                            found = found + 1
                        End If
                        _assessBinding.MoveNext()
                    Next
                    ' An invoice with no commodity rows still prints its details line. An invoice
                    ' with two or more rows also gets an invoice total from the purchase's gtotal
                    ' field.
                    If found = 0 Then
                        addline(CondenceOn & ostr & CondenceOff)
                    ElseIf found > 1 Then
                        bname = _dataSet.Tables(0).Rows(i).Item("gtotal")
                        bname = bname.PadLeft(13)
                        ' Right-aligns the dealer name so that "Invoice Total" begins after column
                        ' 104.
                        bname2 = bname2.PadLeft(104)
                        addline(BoldOn & CondenceOn & bname2 & "Invoice Total : " & bname & CondenceOff & BoldOff)
                    End If
                End If
            End If
            _bindingSource.MoveNext()
        Next 'purchase loop
        ' No matching purchase means no table rows or totals. The empty result is reported through
        ' AddUserMsg, and the declaration still prints.
        If Not RecPrint Then
            AddUserMsg(True, "MELVIZA")
        Else
            addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
            ' The grand total line puts value, tax, additional tax and total in the same columns
            ' as the invoice lines. 202C leaves the value and both tax columns blank.
            If PFlagRep = "Form201B" Or PFlagRep = "Form202A" Then
                bname = bname.PadLeft(83)
                bname = bname & "Total : " & tno.ToString.PadLeft(11)
            Else
                bname = bname.PadLeft(94)
                bname = bname & "Total : "
            End If
            
            If PFlagRep = "Form201B" Then
                bname1 = tax.ToString.PadLeft(10)
                bname2 = no.ToString.PadLeft(10)
            ElseIf PFlagRep = "Form202A" Then
                bname1 = tax.ToString.PadLeft(10)
                bname2 = no.ToString.PadLeft(10)
            Else
                bname1 = "".PadLeft(10)
                bname2 = "".PadLeft(10)
            End If
            bname3 = purtot.ToString.PadLeft(11)
            addline(BoldOn & CondenceOn & bname & bname1 & bname2 & bname3 & CondenceOff & BoldOff)
        End If
        ' The closing rule and declaration are printed whether or not any purchases were found.
        addline(CondenceOn & "-".PadRight(133, "-") & CondenceOff)
        
        addline(" ")
        addline(" ")
        
        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
        addline(" ")
        
        ' Printft3t gives the declarant's name (used twice), Printft2t the place, Printft1t the
        ' date and Printft4t the status.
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
	
    ''' <summary>
    ''' Returns True. With no declared return type it is an Object under Option Strict Off.
    ''' </summary>
    Public Function NewWrtCommDet(ByVal pid As Integer, ByVal etype As Integer)
        ' for writing commodities
        On Error Resume Next

        Dim Amt, mval, mvamt, tot As Double
        Dim gcode, srate, tempg, ostr As String
        found = -1
        ' The loop uses ReportBinding10.Position as the row index. It stays in step with _rowIndex
        ' because MoveFirst runs here and MoveNext runs at the end of every pass.
        ReportBinding10.MoveFirst()

        For _rowIndex = 0 To ReportBinding10.Count - 1

            bname = ""
            bname1 = ""
            bname2 = ""
            bname3 = ""
            bname4 = ""
            bname5 = ""
            bname6 = ""
            ' Only rows whose entry type and rate id both match the arguments are printed. Rows
            ' with a zero value are skipped as well.
            If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("enttype") = etype And ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("percid") = pid Then

                If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("val") <> 0 Then

                    ' Rate ids 1 to 3 have fixed labels. Other ids read the rate column and add
                    ' "%", padded to 6 characters, so the goods name always starts at character 7.
                    Select Case pid
                        Case 1
                            srate = "1%    "
                        Case 2
                            srate = "4%    "
                        Case 3
                            srate = "12.5% "
                        Case Else
                            srate = 0
                            srate = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("rate")
                            srate = Trim(srate) & "%"
                            srate = padright(srate, 6)
                    End Select


                    gcode = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("goodid")
                    bname = ""
                    If ReportBinding11.Count > 0 Then
                        ReportBinding11.MoveFirst()
                        ' Looks up the commodity's print name by its id. If ReportBinding11 is
                        ' empty or has no match, the name stays blank.
                        tempg = ReportBinding11.Find("comid", gcode)
                        If tempg <> -1 Then
                            bname = ReportDataSet11.Tables(0).Rows(tempg)("comprn")
                        End If
                    End If
                    bname = padright(bname, 20)
                    bname5 = padright(bname5, 7)


                    mval = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("val")
                    bname1 = CStr(mval)
                    bname1 = bname1.PadLeft(11)

                    mvamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("taxamt")

                    bname4 = CStr(mvamt)
                    bname4 = bname4.PadLeft(11)
                    ' Finds the assesses_master row whose start date equals the row's fdate and
                    ' stores its optn in the shared GroupKey. If there is no match, GroupKey keeps
                    ' its previous value.
                    FieldCount = _natureBindingSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("fdate"))
                    If FieldCount <> -1 Then
                        GroupKey = _assessesDataSet.Tables(0).Rows(FieldCount)("optn")
                    End If
                    Amt = 0
                    Amt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("addtx")

                    bname6 = CStr(Amt)
                    bname6 = bname6.PadLeft(11)
                    tot = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position)("tot")
                    bname7 = CStr(tot)
                    bname7 = bname7.PadLeft(11)

                    ' Layout is rate(6)+name(20)+space+blank(7), then value, tax, additional tax
                    ' and total in bold, each right-aligned to 11.
                    ostr = srate & bname & " " & bname5 & BoldOn & bname1 & bname4 & bname6 & bname7 & BoldOff
                    ' NewPrnHead runs before every printed line, so any page-break or heading
                    ' check sees the line about to be added.
                    NewPrnHead(etype)
                    addline(ostr)

                    ' Adds to shared totals that persist between calls. The caller has to reset
                    ' them before a new report and print them afterwards.
                    TotVal = TotVal + mval
                    TotalTax = TotalTax + mvamt
                    TotTover = TotTover + tot
                    TotAddTx = TotAddTx + Amt

                    count = count + 1
                End If
            End If

            ReportBinding10.MoveNext()
        Next
        Return True
    End Function
End Class
