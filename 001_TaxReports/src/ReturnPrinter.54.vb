' Builds and prints a Central Sales Tax statement for one dealer and one return period. It first
' reopens the dealer's per-year Access database and loads the master table and the ret3B returns
' table into fresh datasets. It then finds the ret3B row whose fdate matches the chosen period and
' copies its figures into a local array. Those figures are printed as a header, a turnover and
' deductions block, a tax-rate table beside a forms table, a payable block and a net outstanding
' or refund line. Lines are queued through shared buffers (LineArr, FormArray, LineCount,
' _rowIndex) and merged into two columns before being passed to addline.
Partial Public Class ReturnPrinter
    Sub CSTStatement()
        ' Any failing statement is skipped and the next one runs. For example, if Find returns -1,
        ' each Rows(findrec) read fails and that arr slot keeps its default of 0.
        On Error Resume Next
        Dim p1 As String, p As String, p2 As String, p3 As String, q As String
        Dim arr(85) As Double

        ' Print counters are reset before anything is queued, so a second call starts a new page
        ' state rather than appending to the last one.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, PSTopm)


        ' A new connection, set of commands and datasets is made on every call. Because Fill
        ' appends rows to an existing table, reusing the old datasets would duplicate rows on
        ' repeated prints.
        closeconnection()

        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
       StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection

        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        '----------------Commands to update the datagrid or any other control
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection

        _assessCommand.CommandText = "select * from ret3B"
        _assessCommand.ExecuteNonQuery()
        '----------------Commands to update the datagrid or any other control
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "ret3B")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "ret3B"

        ' Dealer details (name, TIN, CST number) are always read from the first row of
        ' assesses_master.
        bname = _dataSet.Tables(0).Rows(0)("bname")
        addline("Dealer Name : " & BoldOn & bname & BoldOff)
        bname2 = ""
        ' ElseIf means only the first set flag picks the label. If none is set, the label is empty
        ' but still wrapped in bold codes.
        If PrintfRd1c = True Then
            bname2 = "Monthly"
        ElseIf PrintfRd2c = True Then
            bname2 = "Quarterly"
        ElseIf PrintfRd3c = True Then
            bname2 = "Annual"
        End If
        bname2 = BoldOn & bname2 & BoldOff
        addline("Return Type : " & bname2)
        p1 = ""
        ' p1 is the key matched against ret3B.fdate and later handed to CSTChalPrnt. Because these
        ' are three separate Ifs, the last set flag wins. In the annual case & binds looser than
        ' +, so FinancialYear + 1 is summed before being appended.
        If PrintfRd1c = True Then p1 = monthly(PrintfC1t)
        If PrintfRd2c = True Then p1 = quater(PrintfC2t)
        If PrintfRd3c = True Then p1 = "31/03/" & FinancialYear + 1
        ' findrec is the position within the binding source and is used directly as a row index
        ' into Tables(0). The two line up because no sort or filter is set on _assessBinding.
        findrec = _assessBinding.Find("fdate", p1)
        addline("-".PadRight(78, "-"c))
        ' Annual returns print fixed bounds from the financial year. Other returns take fdate and
        ' tdate from the found row, each padded to 10 characters.
        If PrintfRd3c = True Then
            bname = BoldOn & "01/04/" & FinancialYear & BoldOff
            bname1 = BoldOn & "31/03/" & FinancialYear + 1 & BoldOff
        Else
            bname = _assessDataSet.Tables(0).Rows(findrec)("fdate")
            bname = BoldOn & padright(bname, 10) & BoldOff
            bname1 = _assessDataSet.Tables(0).Rows(findrec)("tdate")
            bname1 = BoldOn & padright(bname1, 10) & BoldOff
        End If
        ' The TIN label is 11 characters and the TIN value is padded to 11, each followed by three
        ' spaces. This puts the CST label and the CST number at the same column.
        addline("TIN        " & Space(3) & "CST No.    " & Space(1) & "Period From : " & bname & " To " & bname1)
        bname = _dataSet.Tables(0).Rows(0)("tinno")
        bname = BoldOn & padright(bname, 11) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("cstno")
        bname1 = BoldOn & padright(bname1, 11) & BoldOff
        addline(bname & Space(3) & bname1)
        addline("-".PadRight(78, "-"c))


        ' Slots 0 to 16 hold the turnover, deduction and balance figures, read in the order they
        ' are printed below.
        arr(0) = _assessDataSet.Tables(0).Rows(findrec)("grstosales")
        arr(1) = _assessDataSet.Tables(0).Rows(findrec)("lessa")
        arr(2) = _assessDataSet.Tables(0).Rows(findrec)("lessb")
        arr(3) = _assessDataSet.Tables(0).Rows(findrec)("lessc")
        arr(4) = _assessDataSet.Tables(0).Rows(findrec)("lessd")
        arr(5) = _assessDataSet.Tables(0).Rows(findrec)("lesse")
        arr(6) = _assessDataSet.Tables(0).Rows(findrec)("lessf")
        arr(7) = _assessDataSet.Tables(0).Rows(findrec)("balance12")
        arr(8) = _assessDataSet.Tables(0).Rows(findrec)("deda")
        arr(9) = _assessDataSet.Tables(0).Rows(findrec)("dedb")
        arr(10) = _assessDataSet.Tables(0).Rows(findrec)("dedc")
        arr(11) = _assessDataSet.Tables(0).Rows(findrec)("dedd")
        arr(12) = _assessDataSet.Tables(0).Rows(findrec)("dede")
        arr(13) = _assessDataSet.Tables(0).Rows(findrec)("dedf")
        arr(14) = _assessDataSet.Tables(0).Rows(findrec)("balance34")
        arr(15) = _assessDataSet.Tables(0).Rows(findrec)("ded8A")
        arr(16) = _assessDataSet.Tables(0).Rows(findrec)("nettxinstate")

        ' Columns ending 1x belong to section 8(1) and those ending 2x to section 8(2). Each of
        ' the five slabs is stored as a rate, turnover and tax triple, three slots apart for each
        ' section.
        arr(17) = _assessDataSet.Tables(0).Rows(findrec)("txrate11")
        arr(18) = _assessDataSet.Tables(0).Rows(findrec)("saleto11")
        arr(19) = _assessDataSet.Tables(0).Rows(findrec)("tx11")
        arr(20) = _assessDataSet.Tables(0).Rows(findrec)("txrate21")
        arr(21) = _assessDataSet.Tables(0).Rows(findrec)("saleto21")
        arr(22) = _assessDataSet.Tables(0).Rows(findrec)("tx21")
        arr(23) = _assessDataSet.Tables(0).Rows(findrec)("txrate12")
        arr(24) = _assessDataSet.Tables(0).Rows(findrec)("saleto12")
        arr(25) = _assessDataSet.Tables(0).Rows(findrec)("tx12")
        arr(26) = _assessDataSet.Tables(0).Rows(findrec)("txrate22")
        arr(27) = _assessDataSet.Tables(0).Rows(findrec)("saleto22")
        arr(28) = _assessDataSet.Tables(0).Rows(findrec)("tx22")
        arr(29) = _assessDataSet.Tables(0).Rows(findrec)("txrate13")
        arr(30) = _assessDataSet.Tables(0).Rows(findrec)("saleto13")
        arr(31) = _assessDataSet.Tables(0).Rows(findrec)("tx13")
        arr(32) = _assessDataSet.Tables(0).Rows(findrec)("txrate23")
        arr(33) = _assessDataSet.Tables(0).Rows(findrec)("saleto23")
        arr(34) = _assessDataSet.Tables(0).Rows(findrec)("tx23")
        arr(35) = _assessDataSet.Tables(0).Rows(findrec)("txrate14")
        arr(36) = _assessDataSet.Tables(0).Rows(findrec)("saleto14")
        arr(37) = _assessDataSet.Tables(0).Rows(findrec)("tx14")
        arr(38) = _assessDataSet.Tables(0).Rows(findrec)("txrate24")
        arr(39) = _assessDataSet.Tables(0).Rows(findrec)("saleto24")
        arr(40) = _assessDataSet.Tables(0).Rows(findrec)("tx24")
        arr(41) = _assessDataSet.Tables(0).Rows(findrec)("txrate15")
        arr(42) = _assessDataSet.Tables(0).Rows(findrec)("saleto15")
        arr(43) = _assessDataSet.Tables(0).Rows(findrec)("tx15")
        arr(44) = _assessDataSet.Tables(0).Rows(findrec)("txrate25")
        arr(45) = _assessDataSet.Tables(0).Rows(findrec)("saleto25")
        arr(46) = _assessDataSet.Tables(0).Rows(findrec)("tx25")
        ' Slots 47 to 49 are the sums of rate, turnover and tax over the five 8(1) slabs. Val
        ' turns each field into a Double, so a slab with 0 adds nothing; these sums decide whether
        ' the A section is printed at all.
        arr(47) = Val(_assessDataSet.Tables(0).Rows(findrec)("txrate11")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate12")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate13")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate14")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate15"))
        arr(48) = Val(_assessDataSet.Tables(0).Rows(findrec)("saleto11")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto12")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto13")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto14")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto15"))
        arr(49) = Val(_assessDataSet.Tables(0).Rows(findrec)("tx11")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx12")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx13")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx14")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx15"))

        ' Slots 50 to 52 repeat the same sums for the five 8(2) slabs and gate the B section.
        arr(50) = Val(_assessDataSet.Tables(0).Rows(findrec)("txrate21")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate22")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate23")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate24")) + Val(_assessDataSet.Tables(0).Rows(findrec)("txrate25"))
        arr(51) = Val(_assessDataSet.Tables(0).Rows(findrec)("saleto21")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto22")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto23")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto24")) + Val(_assessDataSet.Tables(0).Rows(findrec)("saleto25"))
        arr(52) = Val(_assessDataSet.Tables(0).Rows(findrec)("tx21")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx22")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx23")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx24")) + Val(_assessDataSet.Tables(0).Rows(findrec)("tx25"))

        ' Forms are stored as (count, value) pairs in slots 54 to 65, in the order C, EI, EII, F,
        ' H, I.
        arr(53) = _assessDataSet.Tables(0).Rows(findrec)("valgood6A")
        arr(54) = _assessDataSet.Tables(0).Rows(findrec)("formC")
        arr(55) = _assessDataSet.Tables(0).Rows(findrec)("valC")
        arr(56) = _assessDataSet.Tables(0).Rows(findrec)("formEI")
        arr(57) = _assessDataSet.Tables(0).Rows(findrec)("valEI")
        arr(58) = _assessDataSet.Tables(0).Rows(findrec)("formEII")
        arr(59) = _assessDataSet.Tables(0).Rows(findrec)("valEII")
        arr(60) = _assessDataSet.Tables(0).Rows(findrec)("formF")
        arr(61) = _assessDataSet.Tables(0).Rows(findrec)("valF")
        arr(62) = _assessDataSet.Tables(0).Rows(findrec)("formH")
        arr(63) = _assessDataSet.Tables(0).Rows(findrec)("valH")
        arr(64) = _assessDataSet.Tables(0).Rows(findrec)("formI")
        arr(65) = _assessDataSet.Tables(0).Rows(findrec)("valI")
        arr(66) = _assessDataSet.Tables(0).Rows(findrec)("cstamt")
        arr(67) = _assessDataSet.Tables(0).Rows(findrec)("interest")
        arr(68) = _assessDataSet.Tables(0).Rows(findrec)("penalty")
        arr(69) = _assessDataSet.Tables(0).Rows(findrec)("total")


        arr(70) = _assessDataSet.Tables(0).Rows(findrec)("lessamt")
        arr(71) = _assessDataSet.Tables(0).Rows(findrec)("tottxpay")
        arr(72) = _assessDataSet.Tables(0).Rows(findrec)("nettxpay")
        arr(73) = _assessDataSet.Tables(0).Rows(findrec)("nettxpaid")
        arr(74) = _assessDataSet.Tables(0).Rows(findrec)("netoutstd")
        arr(75) = _assessDataSet.Tables(0).Rows(findrec)("SaleCncl")
        arr(76) = _assessDataSet.Tables(0).Rows(findrec)("AltInc")
        arr(77) = _assessDataSet.Tables(0).Rows(findrec)("AltDecr")
        arr(78) = _assessDataSet.Tables(0).Rows(findrec)("GdsReturn")
        arr(79) = _assessDataSet.Tables(0).Rows(findrec)("NetSale")
        arr(80) = _assessDataSet.Tables(0).Rows(findrec)("SaleAdj")
        arr(81) = _assessDataSet.Tables(0).Rows(findrec)("LsSaleAdj")
        arr(82) = _assessDataSet.Tables(0).Rows(findrec)("LsRems")
        arr(83) = _assessDataSet.Tables(0).Rows(findrec)("TotLess")


        addline(Space(26) & DoubleWidthOn & BoldOn & "CST STATEMENT" & BoldOff & DoubleWidthOff)
        addline(" ")
        ChkAddline(arr(0), "1. Gross Turnover of Sales", 52)
        ' The Deduct heading is printed only when at least one of the six deductions is non-zero.
        If arr(1) <> 0 Or arr(2) <> 0 Or arr(3) <> 0 Or arr(4) <> 0 Or arr(5) <> 0 Or arr(6) <> 0 Then
            addline("   Deduct : ")
            ChkAddline(arr(1), "   A) Sales Within the State", 39)
            ChkAddline(arr(2), "   B) Goods outside the State", 39)
            ChkAddline(arr(3), "   C) Goods in the course of export", 39)
            ChkAddline(arr(4), "   D) Inter-states sales of goods covered", 39)
            ChkAddline(arr(5), "   E) Non Taxable Inter-state", 39)
            ChkAddline(arr(6), "   F) Sales to Special Economic Zone", 39)

        End If
        ' A spacer line is added only when the balance line itself will print.
        If arr(7) <> 0 Then addline(" ")
        ChkAddline(arr(7), "2. Balance : Taxable Inter-State sales ", 52)

        If arr(8) <> 0 Or arr(9) <> 0 Or arr(10) <> 0 Or arr(11) <> 0 Or arr(12) <> 0 Or arr(13) <> 0 Then
            addline("   Deduct : ")
            ChkAddline(arr(8), "   A) Cost of freight,delivery or other", 39)
            ChkAddline(arr(9), "   B) Goods returned", 39)
            ChkAddline(arr(10), "   C) Tax Payable Inter-State sales", 39)
            ChkAddline(arr(11), "   D) Inter-State sales u/s 6(2)", 39)
            ChkAddline(arr(12), "   E) Sales made u/s 6(3)", 39)
            ChkAddline(arr(13), "   F) Sales of Special Economic Zone", 39)
        End If
        If arr(14) <> 0 Then addline(" ")
        ChkAddline(arr(14), "3. Total Taxable Inter-State sales.", 52)
        ChkAddline(arr(15), "   Deduct : Deduction u/s 8A(1)(A)", 52)
        addline(" ")
        ChkAddline(arr(16), "4. Net Taxable Inter-State sales.", 66)
        ChkCSTLine(arr(53), "  5. Goods transferred", 21, 45, True)

        ' LineArr slots 0 to 20 form the left column (the rate table) and slots 21 to 25 the total
        ' payable block. Both arrays are cleared so nothing from an earlier call leaks into this
        ' print.
        For _rowIndex = 0 To 25
            LineArr(_rowIndex) = ""
        Next
        For _rowIndex = 0 To 6
            FormArray(_rowIndex) = ""
        Next
        ' _rowIndex marks the first right-column total slot, and LineCount is the write cursor
        ' into FormArray for the form rows.
        _rowIndex = 21 : LineCount = 0

        ' The forms headings are set only when some form figure is non-zero. Otherwise q, p, p2
        ' and p3 stay Nothing, and & treats them as empty text in the headings below.
        If arr(54) <> 0 Or arr(55) <> 0 Or arr(56) <> 0 Or arr(57) <> 0 Or arr(58) <> 0 Or arr(59) <> 0 Or arr(60) <> 0 Or arr(61) <> 0 Or arr(62) <> 0 Or arr(63) <> 0 Or arr(64) <> 0 Or arr(65) <> 0 Then
            q = "  6. Amount of Forms      "
            p = "         Forms  No. of   Value of"
            p3 = "                  Form      Goods"
            p2 = "-".PadRight(24, "-"c)
            CSTGtFrm(arr(54), arr(55), "C")
            CSTGtFrm(arr(56), arr(57), "EI")
            CSTGtFrm(arr(58), arr(59), "EII")
            CSTGtFrm(arr(60), arr(61), "F")
            CSTGtFrm(arr(62), arr(63), "H")
            CSTGtFrm(arr(64), arr(65), "I")
            ' The closing rule goes at the slot LineCount has reached after the six form calls. It
            ' is 9 spaces plus 24 dashes, 33 characters in all, which matches the 33-dash rules of
            ' the stand-alone forms table.
            FormArray(LineCount) = Space(9) & "-".PadLeft(24, "-"c)
            LineCount += 1
        End If

        ' The payable block is queued only when the total is non-zero. Interest and penalty rows
        ' are left empty when they are 0, and the merge loops skip empty slots.
        If arr(69) <> 0 Then
            LineArr(21) = "  7. Total Amount Payable"
            LineArr(22) = "     (i)  C.S.T.      " & arr(66).ToString.PadLeft(11)
            If arr(67) <> 0 Then LineArr(23) = "     (ii) Interest    " & arr(67).ToString.PadLeft(11)
            If arr(68) <> 0 Then LineArr(24) = "     (iii)Penalty     " & arr(68).ToString.PadLeft(11)
            LineArr(25) = "     Total            " & BoldOn & arr(69).ToString.PadLeft(11) & BoldOff
        End If

        ' LineCount is reset so the rate table fills LineArr from slot 0, whatever number of form
        ' rows was written.
        LineCount = 0
        '-------------------------------

        If arr(47) <> 0 Or arr(48) <> 0 Or arr(49) <> 0 Or arr(50) <> 0 Or arr(51) <> 0 Or arr(52) <> 0 Then

            ' The tax heading is padded to 45 characters so that q, the forms heading, starts in
            ' the right-hand column.
            addline(BoldOn & "Calculation of Central Sales Tax             " & q & BoldOff)
            addline("-".PadRight(45, "-"c) & Space(9) & p2)
            addline("Sr.         Tax          Sales            Tax" & p)
            addline("No.        Rate       Turnover               " & p3)
            addline("-".PadRight(45, "-"c) & Space(9) & p2)

            Cnt = 1
            If arr(47) <> 0 Or arr(48) <> 0 Or arr(49) <> 0 Then
                ' Each left-column line is padded to 45 characters, which is the width the merge
                ' loops assume when they add Space(45) to an empty left side.
                LineArr(LineCount) = BoldOn & "A.Sales Taxable u/s 8(1)".PadRight(45) & BoldOff
                LineCount += 1 : LineArr(LineCount) = "-".PadRight(45, "-"c)
                LineCount += 1
                CSTLnArr(arr(17), arr(18), arr(19))
                CSTLnArr(arr(23), arr(24), arr(25))
                CSTLnArr(arr(29), arr(30), arr(31))
                CSTLnArr(arr(35), arr(36), arr(37))
                CSTLnArr(arr(41), arr(42), arr(43))
                ' The totals row reuses the precomputed sums in slots 48 and 49, each padded to 15
                ' characters, after a 15-character "Total" label.
                bname1 = arr(48).ToString.PadLeft(15)
                bname2 = arr(49).ToString.PadLeft(15)
                bname6 = "Total"
                bname6 = bname6.PadRight(15)
                LineArr(LineCount) = "-".PadRight(45, "-"c) : LineCount += 1
                LineArr(LineCount) = bname6 & bname1 & bname2
                LineCount += 1 : LineArr(LineCount) = "-".PadRight(45, "-"c) : LineCount += 1
            End If

            If arr(50) <> 0 Or arr(51) <> 0 Or arr(52) <> 0 Then
                LineArr(LineCount) = BoldOn & "B.Sales Taxable u/s 8(2)/8(2A)".PadRight(45) & BoldOff
                LineCount += 1 : LineArr(LineCount) = "-".PadRight(45, "-"c) : LineCount += 1
                Cnt = 1
                CSTLnArr(arr(20), arr(21), arr(22))
                CSTLnArr(arr(26), arr(27), arr(28))
                CSTLnArr(arr(32), arr(33), arr(34))
                CSTLnArr(arr(38), arr(39), arr(40))
                CSTLnArr(arr(44), arr(45), arr(46))
                bname1 = arr(51).ToString.PadLeft(15)
                bname2 = arr(52).ToString.PadLeft(15)
                bname6 = "Total"
                bname6 = bname6.PadRight(15)
                LineArr(LineCount) = "-".PadRight(45, "-"c) : LineCount += 1
                LineArr(LineCount) = bname6 & bname1 & bname2 : LineCount += 1
                LineArr(LineCount) = "-".PadRight(45, "-"c)
            End If

            ' Rows 0 to 5 pair a rate-table line with the matching form line. When the left side
            ' is empty, 45 spaces keep the form line in its column.
            For ColumnIndex = 0 To 5
                If FormArray(ColumnIndex) <> "" Then
                    If (LineArr(ColumnIndex) <> "") Then addline(LineArr(ColumnIndex) & FormArray(ColumnIndex)) : Else addline(Space(45) & FormArray(ColumnIndex))
                Else
                    If LineArr(ColumnIndex) <> "" Then addline(LineArr(ColumnIndex))
                End If
            Next

            ' For rows 6 to 20 the payable block is paired from slot 21 on. For example, the left
            ' line at slot 6 is joined with LineArr(21), the Total Amount Payable heading, and
            ' slot 7 with LineArr(22).
            _rowIndex = 21
            For ColumnIndex = 6 To 20
                If LineArr(ColumnIndex) <> "" Then
                    ' In this single-line If, the increment belongs to the Then part, so _rowIndex
                    ' moves on only while it is still within 21 to 25. Once the block is used up,
                    ' left lines print alone.
                    If _rowIndex <= 25 Then addline(LineArr(ColumnIndex) & LineArr(_rowIndex)) : _rowIndex += 1 : Else addline(LineArr(ColumnIndex))
                Else
                    ' When the left slot is empty but a payable line is still waiting, that line
                    ' is printed right-aligned. An empty payable slot at this point stops
                    ' _rowIndex from moving.
                    If LineArr(_rowIndex) <> "" Then addline(Space(45) & LineArr(_rowIndex)) : _rowIndex += 1
                End If
            Next
            ' Prints any payable lines left over after the left column ran out, right-aligned
            ' behind 45 spaces.
            For ColumnIndex = _rowIndex To 25
                If LineArr(ColumnIndex) <> "" Then addline(Space(45) & LineArr(ColumnIndex))
            Next
        Else
            ' With no rate table, the forms are printed as a stand-alone 33-character table with
            ' their own headings and rules.
            If FormArray(0) <> "" Or FormArray(1) <> "" Or FormArray(2) <> "" Or FormArray(3) <> "" Or FormArray(4) <> "" Or FormArray(5) <> "" Then
                addline(q)
                addline("-".PadRight(33, "-"c))
                addline(p)
                addline(p3)
                addline("-".PadRight(33, "-"c))
                For ColumnIndex = 0 To 5
                    If FormArray(ColumnIndex) <> "" Then addline(FormArray(ColumnIndex))
                Next
                addline("-".PadRight(33, "-"c))
            End If

        End If

        ' _rowIndex still being 21 means the total block was not merged into the two-column
        ' output. It is then printed here as its own right-hand TAX CALCULATION section.
        If arr(69) <> 0 And _rowIndex = 21 Then
            addline(" ")
            addline(Space(45) & BoldOn & padcentre("T A X  C A L C U L A T I O N", 34) & BoldOff)
            addline(Space(45) & "  7.  Total Amount Payable")
            ChkCSTLine(arr(66), "  (i)  C.S.T.", 22, 45, True)
            ChkCSTLine(arr(67), "  (ii) Interest", 22, 45, True)
            ChkCSTLine(arr(68), "  (iii)Penalty", 22, 45, True)
            ChkCSTLine(arr(69), "  Total", 22, 45, True)

        End If

        ' The Less heading appears when any of the three adjustments is non-zero. The adjustment
        ' lines pass False as the last argument, while the totals and payable lines below pass
        ' True.
        If arr(81) <> 0 Or arr(82) <> 0 Or arr(70) <> 0 Then addline(Space(45) & "  8.  Less")
        ChkCSTLine(arr(81), "   Sale Adjusted", 22, 45, False)
        ChkCSTLine(arr(82), "   Remission u/s 9(2)", 22, 45, False)
        ChkCSTLine(arr(70), "   VAT Credit Adj.", 22, 45, False)
        ChkCSTLine(arr(83), "   Total", 22, 45, True)
        ChkCSTLine(arr(71), "  9. Amount Payable", 22, 45, True)
        ChkCSTLine(arr(72), " 10. Tax Payable", 22, 45, True)
        ChkCSTLine(arr(73), " 11. Tax Paid", 22, 45, True)

        ' A positive net amount is labelled Outstanding; zero or a negative amount is labelled
        ' Refund. Math.Abs then drops the sign, so a net of -250 prints as "Net Refund" with 250.
        bname = " 12. Net " & IIf(arr(74) > 0, "Outstanding", "Refund")

        bname1 = Math.Abs(arr(74))
        bname = bname.PadRight(22)
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        addline(Space(45) & bname & bname1)
        ' The same period key used to find the return row is passed on, together with the item
        ' label "12.".
        CSTChalPrnt(p1, True, True, False, "12.", False)

    End Sub

End Class
