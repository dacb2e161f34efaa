' Prints a Central Sales Tax statement for one dealer and one return period. It opens the dealer's
' Access database for the financial year and loads the assesses_master table for the dealer's
' name, TIN and CST number. It loads the ret3B table and finds the row whose fdate matches the
' chosen monthly, quarterly or annual period, then copies that row's figures into a Double array.
' From the array it writes the header, the turnover deductions, a rate table set beside a forms
' summary and a payable block, and finally the tax calculation, challan and bank lines. The layout
' is staged in the class-level LineArr, FormLines, LineIndex and Cnt before addline writes it out.
Imports System.Data.OleDb


Partial Public Class TaxFormReport


    ''' <summary>
    ''' Builds the whole statement in one pass. The period selection flags (PrintfRd1c/2c/3c with
    ''' PrintfC1t/PrintfC2t) and FinancialYear, DealerID and StrDataDir must be set before the call.
    ''' </summary>
    Public Sub CSTStatement()
        ' Holds the ret3B row's figures by fixed index (see the layout starting before element 0),
        ' so later sections read positions rather than column names.
        Dim ArrDesc() As Double
        ' With On Error Resume Next, any statement that raises an error is skipped and the next
        ' one runs. A failed field read therefore leaves that array element at its default of
        ' zero.
        On Error Resume Next
        ' Page and line counters restart so the report starts fresh. InitializeReport and
        ' addtoplines must run before any body line is added.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)
        ' Any earlier connection is closed before the class-level connection and adapter objects
        ' are replaced just below.
        closeconnection()

        ' Two parallel sets of command, adapter, DataSet and BindingSource are created, one per
        ' table, and both use this single connection.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New Data.DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New Data.DataSet
        _assessesBindingSource = New BindingSource

        _connection.Close()
        ' The database path is StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb, so
        ' each dealer and year has its own file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' assesses_master holds the dealer details, and only its first row is read below.
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from ret3B"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "ret3B")
        ' The ret3B binding source is what Find searches. Its position is then reused as a row
        ' index into the ret3B DataTable, which matches because no sort or filter is set on it.
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "ret3B"


        ' Dealer name, TIN and CST number all come from row 0 of assesses_master.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        addline("Dealer Name : " & BoldOn & bname & BoldOff)
        bname2 = ""
        ' The three flags are checked in order and the first true one names the return type. If
        ' none is true, the label prints empty between the bold codes.
        If PrintfRd1c Then
            bname2 = "Monthly"
        ElseIf PrintfRd2c Then
            bname2 = "Quarterly"
        ElseIf PrintfRd3c Then
            bname2 = "Annual"
        End If
        bname2 = BoldOn & bname2 & BoldOff
        addline("Return Type : " & bname2)

        ' findrec is the index of the first ret3B row whose fdate equals the period key. Monthly
        ' and quarterly keys come from the monthly and quater lookups. The annual key is "31/03/"
        ' joined to FinancialYear + 1, where + runs before & so the year is incremented first.
        If PrintfRd1c Then findrec = _assessesBindingSource.Find("fdate", monthly(PrintfC1t))
        If PrintfRd2c Then findrec = _assessesBindingSource.Find("fdate", quater(PrintfC2t))
        If PrintfRd3c Then findrec = _assessesBindingSource.Find("fdate", "31/03/" & FinancialYear + 1)
        addline("-".PadRight(78, "-"))

        ' An annual return shows a fixed 01/04 to 31/03 span built from FinancialYear. Other
        ' returns print the found row's own fdate and tdate, padded to 10 characters.
        If PrintfRd3c Then
            bname = BoldOn & "01/04/" & FinancialYear & BoldOff
            bname1 = BoldOn & "31/03/" & FinancialYear + 1 & BoldOff
        Else
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("fdate")
            bname = BoldOn & padright(bname, 10) & BoldOff
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("tdate")
            bname1 = BoldOn & padright(bname1, 10) & BoldOff
        End If
        addline("TIN        " & Space(3) & "CST No.    " & Space(1) & "Period From : " & bname & " To " & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & padright(bname, 11) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("cstno")
        bname1 = BoldOn & padright(bname1, 11) & BoldOff
        ' TIN and CST number are each padded to 11 so they sit under their header captions, which
        ' are 11 characters plus the following spaces.
        addline(bname & Space(3) & bname1)
        addline("-".PadRight(78, "-"))
        ' ReDim 85 gives indexes 0 to 85, and elements 0 to 83 are filled below.
        ReDim ArrDesc(85)

        ' Layout: 0–6 gross turnover and its deductions, 7 first balance, 8–13 further deductions,
        ' 14 second balance, 15–16 the 8A deduction and net taxable amount, 17–46 five
        ' rate/turnover/tax triples per section, 47–52 section sums, 53–83 transfers, forms and
        ' payment figures.
        ArrDesc(0) = _assessesDataSet.Tables(0).Rows(findrec).Item("grstosales") 'tot sale
        ArrDesc(1) = _assessesDataSet.Tables(0).Rows(findrec).Item("lessa") 'sale inside less
        ArrDesc(2) = _assessesDataSet.Tables(0).Rows(findrec).Item("lessb") 'sale ouside less
        ArrDesc(3) = _assessesDataSet.Tables(0).Rows(findrec).Item("lessc") 'sale in export less
        ArrDesc(4) = _assessesDataSet.Tables(0).Rows(findrec).Item("lessd") 'sale interstate form C & F's
        ArrDesc(5) = _assessesDataSet.Tables(0).Rows(findrec).Item("lesse") 'non taxable
        ArrDesc(6) = _assessesDataSet.Tables(0).Rows(findrec).Item("lessf") 'sale toEOU/SEZ/FTZ/AXESS 
        ArrDesc(7) = _assessesDataSet.Tables(0).Rows(findrec).Item("balance12") 'bal 1
        ArrDesc(8) = _assessesDataSet.Tables(0).Rows(findrec).Item("deda") 'ded for cost of freight
        ArrDesc(9) = _assessesDataSet.Tables(0).Rows(findrec).Item("dedb") 'ded goods returns           
        ArrDesc(10) = _assessesDataSet.Tables(0).Rows(findrec).Item("dedc") 'ded for tax collected from the buyer				
        ArrDesc(11) = _assessesDataSet.Tables(0).Rows(findrec).Item("dedd") 'ded for inter state 6(2)			
        ArrDesc(12) = _assessesDataSet.Tables(0).Rows(findrec).Item("dede") 'ded for inter state 6(3)		   
        ArrDesc(13) = _assessesDataSet.Tables(0).Rows(findrec).Item("dedf") 'Special Economic Zone S.7(3)
        ArrDesc(14) = _assessesDataSet.Tables(0).Rows(findrec).Item("balance34") 'bal 2
        ArrDesc(15) = _assessesDataSet.Tables(0).Rows(findrec).Item("ded8A") 'Deduction under 8A(1)(A)
        ArrDesc(16) = _assessesDataSet.Tables(0).Rows(findrec).Item("nettxinstate") 'net taxable within state
        ArrDesc(17) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate11") 'tx rate 8(1)
        ArrDesc(18) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto11") 'sale to 
        ArrDesc(19) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx11") 'tax amt
        ArrDesc(20) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate21") 'tx rate other s
        ArrDesc(21) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto21") 'sale to 
        ArrDesc(22) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx21") 'tax amt
        ArrDesc(23) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate12") 'tx rate 8(1)
        ArrDesc(24) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto12") 'sale to 
        ArrDesc(25) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx12") 'tax amt
        ArrDesc(26) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate22") 'tx rate other s
        ArrDesc(27) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto22") 'sale to 
        ArrDesc(28) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx22") 'tax amt
        ArrDesc(29) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate13") 'tx rate 8(1)
        ArrDesc(30) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto13") 'sale to 
        ArrDesc(31) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx13") 'tax amt
        ArrDesc(32) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate23") 'tx rate other s
        ArrDesc(33) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto23") 'sale to 
        ArrDesc(34) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx23") 'tax amt
        ArrDesc(35) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate14") 'tx rate 8(1)
        ArrDesc(36) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto14") 'sale to 
        ArrDesc(37) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx14") 'tax amt
        ArrDesc(38) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate24") 'tx rate other s
        ArrDesc(39) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto24") 'sale to 
        ArrDesc(40) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx24") 'tax amt
        ArrDesc(41) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate15") 'tx rate 8(1)
        ArrDesc(42) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto15") 'sale to 
        ArrDesc(43) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx15") 'tax amt
        ArrDesc(44) = _assessesDataSet.Tables(0).Rows(findrec).Item("txrate25") 'tx rate other s
        ArrDesc(45) = _assessesDataSet.Tables(0).Rows(findrec).Item("saleto25") 'sale to 
        ArrDesc(46) = _assessesDataSet.Tables(0).Rows(findrec).Item("tx25") 'tax amt
        ' Elements 47–52 add the five slots of each column, so one value can show whether a
        ' section has any data. For example, saleto11 = 1000 and saleto12 = 500 with the rest zero
        ' gives ArrDesc(48) = 1500.
        ArrDesc(47) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate11")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate12")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate13")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate14")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate15"))
        ArrDesc(48) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto11")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto12")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto13")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto14")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto15"))
        ArrDesc(49) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx11")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx12")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx13")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx14")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx15"))
        ArrDesc(50) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate21")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate22")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate23")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate24")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("txrate25"))
        ArrDesc(51) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto21")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto22")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto23")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto24")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("saleto25"))
        ArrDesc(52) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx21")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx22")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx23")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx24")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tx25"))
        ArrDesc(53) = _assessesDataSet.Tables(0).Rows(findrec).Item("valgood6A") 'good transfered
        ArrDesc(54) = _assessesDataSet.Tables(0).Rows(findrec).Item("formC") 'forms C
        ArrDesc(55) = _assessesDataSet.Tables(0).Rows(findrec).Item("valC") 'forms C value
        ArrDesc(56) = _assessesDataSet.Tables(0).Rows(findrec).Item("formEI") 'forms E I
        ArrDesc(57) = _assessesDataSet.Tables(0).Rows(findrec).Item("valEI") 'forms E I value
        ArrDesc(58) = _assessesDataSet.Tables(0).Rows(findrec).Item("formEII") 'forms E II
        ArrDesc(59) = _assessesDataSet.Tables(0).Rows(findrec).Item("valEII")   'forms E II value
        ArrDesc(60) = _assessesDataSet.Tables(0).Rows(findrec).Item("formF") 'forms F
        ArrDesc(61) = _assessesDataSet.Tables(0).Rows(findrec).Item("valF") 'forms F value
        ArrDesc(62) = _assessesDataSet.Tables(0).Rows(findrec).Item("formH") 'forms Hd
        ArrDesc(63) = _assessesDataSet.Tables(0).Rows(findrec).Item("valH") 'forms Hd value
        ArrDesc(64) = _assessesDataSet.Tables(0).Rows(findrec).Item("formI") 'forms I
        ArrDesc(65) = _assessesDataSet.Tables(0).Rows(findrec).Item("valI") 'forms I value
        ArrDesc(66) = _assessesDataSet.Tables(0).Rows(findrec).Item("cstamt") 'cst amt
        ArrDesc(67) = _assessesDataSet.Tables(0).Rows(findrec).Item("interest") 'interest
        ArrDesc(68) = _assessesDataSet.Tables(0).Rows(findrec).Item("penalty") 'penalty
        ArrDesc(69) = _assessesDataSet.Tables(0).Rows(findrec).Item("total") 'total
        ArrDesc(70) = _assessesDataSet.Tables(0).Rows(findrec).Item("lessamt") ' VAT Credit adjusted
        ArrDesc(71) = _assessesDataSet.Tables(0).Rows(findrec).Item("tottxpay") ' tot tax paybale
        ArrDesc(72) = _assessesDataSet.Tables(0).Rows(findrec).Item("nettxpay") 'net tax paybale
        ArrDesc(73) = _assessesDataSet.Tables(0).Rows(findrec).Item("nettxpaid") 'net tax paid
        ArrDesc(74) = _assessesDataSet.Tables(0).Rows(findrec).Item("netoutstd") 'net outstanding
        ArrDesc(75) = _assessesDataSet.Tables(0).Rows(findrec).Item("SaleCncl") 'SaleCancellation  Addl66
        ArrDesc(76) = _assessesDataSet.Tables(0).Rows(findrec).Item("AltInc") 'AlterationInc
        ArrDesc(77) = _assessesDataSet.Tables(0).Rows(findrec).Item("AltDecr") 'AlterationDecr
        ArrDesc(78) = _assessesDataSet.Tables(0).Rows(findrec).Item("GdsReturn") 'GoodsReturn
        ArrDesc(79) = _assessesDataSet.Tables(0).Rows(findrec).Item("NetSale") 'NetSales
        ArrDesc(80) = _assessesDataSet.Tables(0).Rows(findrec).Item("SaleAdj") 'SaleAdj
        ArrDesc(81) = _assessesDataSet.Tables(0).Rows(findrec).Item("LsSaleAdj") 'less SaleAdj
        ArrDesc(82) = _assessesDataSet.Tables(0).Rows(findrec).Item("LsRems") 'Remission
        ArrDesc(83) = _assessesDataSet.Tables(0).Rows(findrec).Item("TotLess") 'Totless


        ' The title is centred in the 78-character width used by every full-width rule in this
        ' report.
        addline(BoldOn & UnderlineOn & padcentre("C S T  T U R N O V E R", 78) & UnderlineOff & BoldOff)
        addline(" ")
        ChkAddline(ArrDesc(0), "1. Gross Turnover of Sales", 52)
        ' The "Deduct" caption appears only when at least one of items A to F is non-zero.
        If ArrDesc(1) <> 0 Or ArrDesc(2) <> 0 Or ArrDesc(3) <> 0 Or ArrDesc(4) <> 0 Or ArrDesc(5) <> 0 Or ArrDesc(6) <> 0 Then
            addline("   Deduct : ")
            ChkAddline(ArrDesc(1), "   A) Sales Within the State", 39)
            ChkAddline(ArrDesc(2), "   B) Goods outside the State", 39)
            ChkAddline(ArrDesc(3), "   C) Goods in the course of export", 39)
            ChkAddline(ArrDesc(4), "   D) Inter-states sales of goods covered", 39)
            ChkAddline(ArrDesc(5), "   E) Non Taxable Inter-state", 39)
            ChkAddline(ArrDesc(6), "   F) Sales to Special Economic Zone", 39)
        End If
        ' The blank spacer before a balance line appears only when that balance is non-zero. The
        ' same applies to the second balance further down.
        If ArrDesc(7) <> 0 Then addline(" ")
        ChkAddline(ArrDesc(7), "2. Balance : Taxable Inter-State sales ", 52)
        If ArrDesc(8) <> 0 Or ArrDesc(9) <> 0 Or ArrDesc(10) <> 0 Or ArrDesc(11) <> 0 Or ArrDesc(12) <> 0 Or ArrDesc(13) <> 0 Then
            addline("   Deduct : ")
            ChkAddline(ArrDesc(8), "   A) Cost of freight,delivery or other", 39)
            ChkAddline(ArrDesc(9), "   B) Goods returned", 39)
            ChkAddline(ArrDesc(10), "   C) Tax Payable Inter-State sales", 39)
            ChkAddline(ArrDesc(11), "   D) Inter-State sales u/s 6(2)", 39)
            ChkAddline(ArrDesc(12), "   E) Sales made u/s 6(3)", 39)
            ChkAddline(ArrDesc(13), "   F) Sales of Special Economic Zone", 39)
        End If
        If ArrDesc(14) <> 0 Then addline(" ")
        ChkAddline(ArrDesc(14), "3. Total Taxable Inter-State sales.", 52)
        ChkAddline(ArrDesc(15), "   Deduct : Deduction u/s 8A(1)(A)", 52)
        addline(" ")
        ChkAddline(ArrDesc(16), "4. Net Taxable Inter-State sales.", 66)
        ChkCSTLine(ArrDesc(53), "  5. Goods transferred", 21, 45, True)

        ' LineArr slots 0–20 take the left-hand rate table and slots 21–25 the right-hand payable
        ' block. FormLines 0–6 take the forms table. All are cleared so nothing from a previous
        ' report leaks in.
        For _rowIndex = 0 To 25
            LineArr(_rowIndex) = ""
        Next
        For _rowIndex = 0 To 6
            FormLines(_rowIndex) = ""
        Next
        ' _rowIndex marks the next right-hand payable line to print, starting at slot 21.
        ' LineIndex restarts at 0 for the form rows.
        _rowIndex = 21
        LineIndex = 0
        ' These header fragments stay Nothing when there are no forms. With the & operator they
        ' then join as empty text, so the rate-table headers print without the forms columns.
        Dim Str6, Str7, Str8, strv As String
        ' The forms table is built only when any form count or value is non-zero.
        If ArrDesc(54) <> 0 Or ArrDesc(55) <> 0 Or ArrDesc(56) <> 0 Or ArrDesc(57) <> 0 Or ArrDesc(58) <> 0 Or ArrDesc(59) <> 0 Or ArrDesc(60) <> 0 Or ArrDesc(61) <> 0 Or ArrDesc(62) <> 0 Or ArrDesc(63) <> 0 Or ArrDesc(64) <> 0 Or ArrDesc(65) <> 0 Then
            Str6 = "  6. Amount of Forms      "
            Str7 = "         Forms  No. of   Value of"
            Str8 = "                  Form      Goods"
            strv = "-".PadRight(24, "-")
            AddFormLine(ArrDesc(54), ArrDesc(55), "C")
            AddFormLine(ArrDesc(56), ArrDesc(57), "EI")
            AddFormLine(ArrDesc(58), ArrDesc(59), "EII")
            AddFormLine(ArrDesc(60), ArrDesc(61), "F")
            AddFormLine(ArrDesc(62), ArrDesc(63), "H")
            AddFormLine(ArrDesc(64), ArrDesc(65), "I")
            ' A closing rule is placed in the FormLines slot after the form rows. It is indented 9
            ' and 24 wide, so it spans 33 characters like the standalone forms rules.
            FormLines(LineIndex) = Space(9) & "-".PadLeft(24, "-")
            LineIndex = LineIndex + 1

        End If

        ' The payable block is staged in slots 21–25 for the right-hand column. The interest and
        ' penalty slots stay empty when those amounts are zero, so those lines are left out.
        If ArrDesc(69) <> 0 Then
            LineArr(21) = "  7. Total Amount Payable"
            LineArr(22) = "     (i)  C.S.T.      " & ArrDesc(66).ToString.PadLeft(11)
            If ArrDesc(67) <> 0 Then LineArr(23) = "     (ii) Interest    " & ArrDesc(67).ToString.PadLeft(11)
            If ArrDesc(68) <> 0 Then LineArr(24) = "     (iii)Penalty     " & ArrDesc(68).ToString.PadLeft(11)
            LineArr(25) = "     Total            " & BoldOn & ArrDesc(69).ToString.PadLeft(11) & BoldOff
        End If

        ' LineIndex restarts so the rate table fills LineArr from slot 0.
        LineIndex = 0
        ' The rate section runs only when either section's sums are non-zero. Otherwise the else
        ' branch prints the forms table on its own.
        If ArrDesc(47) <> 0 Or ArrDesc(48) <> 0 Or ArrDesc(49) <> 0 Or ArrDesc(50) <> 0 Or ArrDesc(51) <> 0 Or ArrDesc(52) <> 0 Then
            addline(BoldOn & "Calculation of Central Sales Tax             " & Str6 & BoldOff)
            ' The left rule is 45 wide and the right one is 9 spaces plus the 24-wide forms rule,
            ' so the two tables line up side by side.
            addline("-".PadRight(45, "-") & Space(9) & strv)
            addline("Sr.         Tax          Sales            Tax" & Str7)
            addline("No.        Rate       Turnover               " & Str8)
            addline("-".PadRight(45, "-") & Space(9) & strv)
            ' Cnt starts at 1 here and is set to 1 again before section B.
            Cnt = 1
            If ArrDesc(47) <> 0 Or ArrDesc(48) <> 0 Or ArrDesc(49) <> 0 Then
                ' Section A lists the five 8(1) triples (17–19, 23–25, 29–31, 35–37, 41–43). Each
                ' triple is rate, turnover and tax.
                LineArr(LineIndex) = BoldOn & "A.Sales Taxable u/s 8(1)".PadRight(45) & BoldOff
                LineIndex = LineIndex + 1
                LineArr(LineIndex) = "-".PadRight(45, "-")
                LineIndex = LineIndex + 1
                CSTLnArr(ArrDesc(17), ArrDesc(18), ArrDesc(19))
                CSTLnArr(ArrDesc(23), ArrDesc(24), ArrDesc(25))
                CSTLnArr(ArrDesc(29), ArrDesc(30), ArrDesc(31))
                CSTLnArr(ArrDesc(35), ArrDesc(36), ArrDesc(37))
                CSTLnArr(ArrDesc(41), ArrDesc(42), ArrDesc(43))
                ' The total row is a 15-wide label plus two 15-wide figures, 45 characters in all,
                ' matching the section rules.
                bname1 = ArrDesc(48).ToString.PadLeft(15)
                bname2 = ArrDesc(49).ToString.PadLeft(15)
                bname6 = "Total"
                bname6 = bname6.PadRight(15)
                LineArr(LineIndex) = "-".PadRight(45, "-")
                LineIndex = LineIndex + 1
                LineArr(LineIndex) = bname6 & bname1 & bname2
                LineIndex = LineIndex + 1
                LineArr(LineIndex) = "-".PadRight(45, "-")
                LineIndex = LineIndex + 1
            End If
            ' Section B follows the same pattern with the 8(2)/8(2A) triples starting at 20. After
            ' its last rule LineIndex is not advanced.
            If ArrDesc(50) <> 0 Or ArrDesc(51) <> 0 Or ArrDesc(52) <> 0 Then
                LineArr(LineIndex) = BoldOn & "B.Sales Taxable u/s 8(2)/8(2A)".PadRight(45) & BoldOff
                LineIndex = LineIndex + 1
                LineArr(LineIndex) = "-".PadRight(45, "-")
                LineIndex = LineIndex + 1
                Cnt = 1
                CSTLnArr(ArrDesc(20), ArrDesc(21), ArrDesc(22))
                CSTLnArr(ArrDesc(26), ArrDesc(27), ArrDesc(28))
                CSTLnArr(ArrDesc(32), ArrDesc(33), ArrDesc(34))
                CSTLnArr(ArrDesc(38), ArrDesc(39), ArrDesc(40))
                CSTLnArr(ArrDesc(44), ArrDesc(45), ArrDesc(46))
                bname1 = ArrDesc(51).ToString.PadLeft(15)
                bname2 = ArrDesc(52).ToString.PadLeft(15)
                bname6 = "Total"
                bname6 = bname6.PadRight(15)
                LineArr(LineIndex) = "-".PadRight(45, "-")
                LineIndex = LineIndex + 1
                LineArr(LineIndex) = bname6 & bname1 & bname2
                LineIndex = LineIndex + 1
                LineArr(LineIndex) = "-".PadRight(45, "-")
            End If
            ' The first six rate-table rows are paired with form rows 0–5. Where a rate row is
            ' empty, 45 spaces keep the form text in its column.
            For _assessIndex = 0 To 5
                If FormLines(_assessIndex) <> "" Then
                    If LineArr(_assessIndex) <> "" Then
                        addline(LineArr(_assessIndex) & FormLines(_assessIndex))
                    Else
                        addline(Space(45) & FormLines(_assessIndex))
                    End If
                Else
                    If LineArr(_assessIndex) <> "" Then
                        addline(LineArr(_assessIndex))
                    End If
                End If
            Next
            ' Rows 6–20 are paired with the payable block, and _rowIndex advances as each payable
            ' line is used. For example, with rows 6–12 filled, rows 6–10 get slots 21–25 appended
            ' and rows 11–12 print alone.
            _rowIndex = 21
            For _assessIndex = 6 To 20
                If LineArr(_assessIndex) <> "" Then
                    If _rowIndex <= 25 Then
                        addline(LineArr(_assessIndex) & LineArr(_rowIndex))
                        _rowIndex = _rowIndex + 1
                    Else
                        addline(LineArr(_assessIndex))
                    End If
                Else
                    If LineArr(_rowIndex) <> "" Then
                        addline(Space(45) & LineArr(_rowIndex))
                        _rowIndex = _rowIndex + 1
                    End If
                End If
            Next
            ' Any payable lines not yet paired are printed after the rate table, indented 45 so
            ' they stay in the right-hand column.
            For _assessIndex = _rowIndex To 25
                If LineArr(_assessIndex) <> "" Then
                    addline(Space(45) & LineArr(_assessIndex))
                End If
            Next
        Else
            ' With no rate table, the forms table prints alone using its own headers and 33-wide
            ' rules.
            If FormLines(0) <> "" Or FormLines(1) <> "" Or FormLines(2) <> "" Or FormLines(3) <> "" Or FormLines(4) <> "" Or FormLines(5) <> "" Then
                addline(Str6)
                addline("-".PadRight(33, "-"))
                addline(Str7)
                addline(Str8)
                addline("-".PadRight(33, "-"))
                For _assessIndex = 0 To 5
                    If FormLines(_assessIndex) <> "" Then
                        addline(FormLines(_assessIndex))
                    End If
                Next
                addline("-".PadRight(33, "-"))
            End If
        End If
        ' _rowIndex is still 21 only when no payable line has been printed yet, which includes
        ' every case without a rate table. The tax calculation is then written here with
        ' ChkCSTLine instead.
        If ArrDesc(69) <> 0 And _rowIndex = 21 Then
            addline(" ")
            addline(Space(45) & BoldOn & padcentre("T A X  C A L C U L A T I O N", 34) & BoldOff)
            addline(Space(45) & "  7.  Total Amount Payable")
            ChkCSTLine(ArrDesc(66), "  (i)  C.S.T.", 22, 45, True)
            ChkCSTLine(ArrDesc(67), "  (ii) Interest", 22, 45, True)
            ChkCSTLine(ArrDesc(68), "  (iii)Penalty", 22, 45, True)
            ChkCSTLine(ArrDesc(69), "  Total", 22, 45, True)
        End If
        ' The "8. Less" heading appears only when at least one of sale adjusted, remission or VAT
        ' credit is non-zero.
        If ArrDesc(81) <> 0 Or ArrDesc(82) <> 0 Or ArrDesc(70) <> 0 Then
            addline(Space(45) & "  8.  Less")
        End If
        ChkCSTLine(ArrDesc(81), "   Sale Adjusted", 22, 45, False)
        ChkCSTLine(ArrDesc(82), "   Remission u/s 9(2)", 22, 45, False)
        ChkCSTLine(ArrDesc(70), "   VAT Credit Adj.", 22, 45, False)
        ChkCSTLine(ArrDesc(83), "   Total", 22, 45, True)

        ChkCSTLine(ArrDesc(71), "  9. Amount Payable", 22, 45, True)
        ChkCSTLine(ArrDesc(72), " 10. Tax Payable", 22, 45, True)
        ChkCSTLine(ArrDesc(73), " 11. Tax Paid", 22, 45, True)
        ' The sign picks the label and the magnitude is printed. For example, -250 prints "Net
        ' Refund" with 250, and zero also prints "Refund".
        bname = " 12. Net " & IIf(ArrDesc(74) > 0, "Outstanding", "Refund")
        bname1 = Math.Abs(ArrDesc(74))
        bname = bname.PadRight(22)
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        addline(Space(45) & bname & bname1)
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("chalno")
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("chalamt")
        ' A blank or null challan date becomes an empty string rather than being assigned straight
        ' to the string.
        If _assessesDataSet.Tables(0).Rows(findrec).Item("ChlDt").ToString.Trim <> "" Then
            bname2 = _assessesDataSet.Tables(0).Rows(findrec).Item("ChlDt")
        Else : bname2 = ""
        End If

        ' The challan line prints when any of number, amount or date is present.
        If bname <> "" Or Val(bname1) <> 0 Or bname2 <> "" Then
            bname = BoldOn & padright(bname, 20) & BoldOff
            bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
            bname2 = BoldOn & bname2.PadLeft(11) & BoldOff

            addline("12. Challan No.  :" & bname & " Challan Date " & bname2 & " Rs. " & bname1)
            ' The amount in words is added only for a non-zero challan amount.
            If Val(_assessesDataSet.Tables(0).Rows(findrec).Item("chalamt")) <> 0 Then
                bname = convamttxt(_assessesDataSet.Tables(0).Rows(findrec).Item("chalamt"))
                addline("(In Words " & bname & ")")
            End If
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bnknm")
        ' A blank submission date becomes empty in the same way as the challan date.
        If _assessesDataSet.Tables(0).Rows(findrec).Item("SubDt").ToString.Trim <> "" Then
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("SubDt")
        Else : bname1 = ""
        End If

        ' The submission line prints when either the bank name or the submission date is present.
        If bname <> "" Or bname1 <> "" Then
            bname = BoldOn & padright(bname, 20) & BoldOff
            bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
            bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
            addline("    Submission On " & bname1 & " at Bank " & bname)

        End If

    End Sub

End Class
