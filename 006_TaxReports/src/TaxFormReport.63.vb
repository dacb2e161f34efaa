' Builds a printed VAT statement for one tax period. It reads rows from several data sets that are
' already loaded and writes formatted text lines through addline and ChkAddline. The period comes
' from whichever of the monthly, quarterly or annual selectors is set. The same date string is
' then the Find key for each period-keyed binding source, so every section reports the same
' period. Sections print in a fixed order: header, sales, purchases, tax credit, output tax and
' deductions, CST, interest, then payment. Shared fields such as count, HFlag, SHFlag and the
' running totals are reset before each group of helper calls whose results are printed afterwards.
Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.String
Imports System.Math

Partial Public Class TaxFormReport

    ''' <summary>
    ''' The row indexes hold positions returned by BindingSource.Find, which gives -1 when nothing
    ''' matches. If no period selector is set they keep their Integer default of 0, so the first row
    ''' of each table is used.
    ''' </summary>
    Public Sub NewVatStatement()

        Dim assessesRow, row13, assessRow, ownerRow, bankRow, accountRow, row6, anxRow, anx3Row, periodRow As Integer
        Dim rateLabel, valueColumn, taxColumn, totalColumn, addTaxColumn As String
        Dim purchaseRate, rdValueColumn, rdTaxColumn, rdAddTaxColumn As String
        Dim capitalValueColumn, capitalTaxColumn, capitalAddTaxColumn As String
        Dim urdValueColumn, urdTaxColumn, urdAddTaxColumn As String
        Dim bcoltotal, bcoltotal1, bcoltotal2 As Double
        Dim TotalT, cstTotal As Double
        Dim challanTotal As Integer
        Dim btratot(), bpurchase(), cstAmounts() As Double
        Dim bstatus As Boolean

        ' With this handler, a runtime error on any line, such as Rows(-1) after a failed Find or
        ' a bad conversion, skips only that line and the report goes on. A failed assignment
        ' therefore leaves the variable's previous value in place.
        On Error Resume Next

        ' PrntHeadOnTop stays True while this statement is being built and is set back to False at
        ' the very end. PSLines, count and countline start from zero so the page and line tracking
        ' begins fresh for this report.
        PrntHeadOnTop = True
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        opncon201()

        addtoplines(PSTop, str, PSLines, pstopm)

        ' The previous ret3B objects are disposed before new ones replace them, so calling this
        ' report again does not keep the earlier set alive. On the first call they may be Nothing,
        ' and the error handler then passes over these lines.
        _command13.Dispose()
        _dataAdapter13.Dispose()
        _bindingSource13.Dispose()
        _dataSet13.Dispose()

        _command13 = New OleDbCommand
        _dataAdapter13 = New OleDbDataAdapter
        _dataSet13 = New DataSet
        _bindingSource13 = New BindingSource


        _command13.Connection = _connection
        ' Loads every ret3B row into _dataSet13 and binds it. This must happen before the "fdate"
        ' lookup further down, because row13 is located through this binding source.
        _command13.CommandText = "select * from ret3B"
        _command13.ExecuteNonQuery()
        _dataAdapter13.SelectCommand = _command13
        _dataAdapter13.Fill(_dataSet13, "ret3B")
        _bindingSource13.DataSource = _dataSet13
        _bindingSource13.DataMember = "ret3B"

        ' The selectors are checked in order monthly, quarterly, annual, so if more than one is
        ' True the last one wins. For monthly, index 0 gives 4, index 8 gives 12, index 9 gives 1
        ' and index 11 gives 3. That value goes to retperiod and to none of the Find calls.
        If PrintfRd1c = True Then
            If PeriodOneIndex <= 8 Then
                _periodMonth = PeriodOneIndex + 4
            Else
                _periodMonth = PeriodOneIndex - 8
            End If

            periodRow = _bindingSource7.Find("fromdat", monthly(PrintfC1t))
        End If
        ' For quarterly, the index is offset by 21, so index 0 gives 22 and index 3 gives 25.
        If PrintfRd2c = True Then
            _periodMonth = PeriodTwoIndex + 21
            periodRow = _bindingSource7.Find("fromdat", quater(PrintfC2t))
        End If
        ' For annual, the code is 13 when Aselrettype equals AselMon and 25 otherwise. Both cases
        ' look the period up by the year-end string "31/03/" followed by FinancialYear + 1, so a
        ' FinancialYear of 2023 produces the key "31/03/2024".
        If PrintfRd3c = True Then
            If Aselrettype = AselMon Then
                _periodMonth = 13
                periodRow = _bindingSource7.Find("fromdat", "31/03/" & FinancialYear + 1)
            Else
                _periodMonth = 25
                periodRow = _bindingSource7.Find("fromdat", "31/03/" & FinancialYear + 1)
            End If
        End If


        ' A non-empty value in column 13 of the period row marks the return as Revised, and an
        ' empty value marks it as Original. Only the label is kept in bname2, which the Tax Period
        ' line then prints.
        bname2 = _dataSet7.Tables(0).Rows(periodRow).Item(13)
        If bname2 <> "" Then
            bname2 = BoldOn & "Revised" & BoldOff
        Else
            bname2 = BoldOn & "Original" & BoldOff
        End If

        ' retperiod receives the code worked out above. Elements 0 and 1 of the array it returns
        ' are printed as the From and To of the tax period, each padded to 10 characters.
        marr = retperiod(_periodMonth)
        bname = marr(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = marr(1)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Tax Period      : From  " & bname & "  To  " & bname1 & "  (" & bname2 & ")")
        addline("Dealer Name     : " + BoldOn + _dataSet.Tables(0).Rows(0).Item(14) + BoldOff)
        ' The CST number and its label are printed only when the trimmed cstno value is non-empty.
        ' Otherwise bname is an empty string and the registration line ends after the registration
        ' number and five spaces.
        bname = IIf(_dataSet.Tables(0).Rows(0)("cstno").ToString.Trim <> "", "CST No. : " + BoldOn + _dataSet.Tables(0).Rows(0)("cstno") + BoldOff, "")
        addline("Registration No.: " + BoldOn + _dataSet.Tables(0).Rows(0).Item(23) + BoldOff + Space(5) + bname)


        ' Columns 5 to 8 of the same period row give the first and last tax invoice and retail
        ' invoice numbers. Each is padded to 10 characters so the From and To parts line up.
        bname = _dataSet7.Tables(0).Rows(periodRow).Item(5)
        bname = BoldOn & padright(bname, 10) & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(periodRow).Item(6)
        bname1 = BoldOn & padright(bname1, 10) & BoldOff
        addline("Tax invoice     : From  " & bname & "  To " & bname1 & "          File Number    ")

        bname = _dataSet7.Tables(0).Rows(periodRow).Item(7)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _dataSet7.Tables(0).Rows(periodRow).Item(8)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("fileno")
        bname2 = BoldOn & UnderlineOn & padright(bname2, 10) & UnderlineOff & BoldOff
        addline("Retail invoice  : From  " & bname & "  To  " & bname1 & "          " & bname2)


        addline("-".PadRight(78, "-"))

        addline(Space(26) & DoubleWidthOn & BoldOn & "VAT STATEMENT" & BoldOff & DoubleWidthOff)

        addline(" ")

        ' btratot and bpurchase get 22 elements and cstAmounts gets 11, all zero. Only indexes 0
        ' to 13 and 0 to 9 are filled below. Any slot left unfilled keeps its zero.
        ReDim btratot(21), cstAmounts(10), bpurchase(21)


        ' Each source is searched on its own with the same period key. A row number found in one
        ' table is never reused for another, so the tables need not be in the same order. Only
        ' ret3B is searched by "fdate"; all the others use "fromdat".
        If PrintfRd1c = True Then
            assessesRow = _assessesBindingSource.Find("fromdat", monthly(PrintfC1t))
            anxRow = _anxSource.Find("fromdat", monthly(PrintfC1t))
            anx3Row = _anx3Source.Find("fromdat", monthly(PrintfC1t))
            assessRow = _assessBindingSource.Find("fromdat", monthly(PrintfC1t))
            row13 = _bindingSource13.Find("fdate", monthly(PrintfC1t))
            ownerRow = _ownerBinding.Find("fromdat", monthly(PrintfC1t))
            bankRow = _bankBindingSource.Find("fromdat", monthly(PrintfC1t))
            accountRow = _accountBindingSource.Find("fromdat", monthly(PrintfC1t))
            row6 = _bindingSource6.Find("fromdat", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            assessesRow = _assessesBindingSource.Find("fromdat", quater(PrintfC2t))
            anxRow = _anxSource.Find("fromdat", quater(PrintfC2t))
            anx3Row = _anx3Source.Find("fromdat", quater(PrintfC2t))
            assessRow = _assessBindingSource.Find("fromdat", quater(PrintfC2t))
            row13 = _bindingSource13.Find("fdate", quater(PrintfC2t))
            ownerRow = _ownerBinding.Find("fromdat", quater(PrintfC2t))
            bankRow = _bankBindingSource.Find("fromdat", quater(PrintfC2t))
            accountRow = _accountBindingSource.Find("fromdat", quater(PrintfC2t))
            row6 = _bindingSource6.Find("fromdat", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            assessesRow = _assessesBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            anxRow = _anxSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            anx3Row = _anx3Source.Find("fromdat", "31/03/" & FinancialYear + 1)
            assessRow = _assessBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            row13 = _bindingSource13.Find("fdate", "31/03/" & FinancialYear + 1)
            ownerRow = _ownerBinding.Find("fromdat", "31/03/" & FinancialYear + 1)
            bankRow = _bankBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            accountRow = _accountBindingSource.Find("fromdat", "31/03/" & FinancialYear + 1)
            row6 = _bindingSource6.Find("fromdat", "31/03/" & FinancialYear + 1)
        End If


        ' The slots follow the order of the deduction lines printed below, not the order of the
        ' column names. That is why slot 3 reads s8 and slot 4 reads s4. Slots 6 to 11 come from
        ' the annexure row anx3Row rather than the main row.
        btratot(0) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s1")
        btratot(1) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s2")
        btratot(2) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s3")
        btratot(3) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s8")
        btratot(4) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s4")
        btratot(5) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s5")
        btratot(6) = _anx3Data.Tables(0).Rows(anx3Row).Item("s1")
        btratot(7) = _anx3Data.Tables(0).Rows(anx3Row).Item("s3")
        btratot(8) = _anx3Data.Tables(0).Rows(anx3Row).Item("s2")
        btratot(9) = _anx3Data.Tables(0).Rows(anx3Row).Item("intstate")
        btratot(10) = _anx3Data.Tables(0).Rows(anx3Row).Item("outstate")
        btratot(11) = _anx3Data.Tables(0).Rows(anx3Row).Item("RRsales")
        btratot(12) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s9")
        btratot(13) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("s10")
        ' OptionValue from the assess row only chooses whether the net taxable sales heading says
        ' excluding or including tax. It is reassigned from the owner row for purchases.
        OptionValue = _assessDataSet.Tables(0).Rows(assessRow).Item("optn")

        addline(Space(34) & BoldOn & UnderlineOn & "S A L E S" & UnderlineOff & BoldOff)
        bstatus = False
        If btratot(0) <> 0 Or btratot(0) <> "" Then
            ChkAddline(btratot(0), "TOTAL SALES TURNOVER ", 52)
            bstatus = True
        End If

        ' The deduction breakdown prints only when the total deduction in slot 12 is present. If
        ' the turnover line was not printed above, it is printed first so the deductions have a
        ' total to subtract from.
        If btratot(12) <> 0 Or btratot(12) <> "" Then
            If bstatus = False Then
                ChkAddline(btratot(0), "TOTAL SALES TURNOVER ", 52)
            End If
            ' The total deduction is passed negated so it appears as a minus figure beneath the
            ' turnover. The item lines use the narrower width 39, while the totals use 52 and the
            ' net figure uses 66.
            ChkAddline(-(btratot(12)), "DEDUCTION :", 52)
            ChkAddline(btratot(1), "     EXEMPTION FROM TAX U/S 5(1)", 39)
            ChkAddline(btratot(2), "     EXEMPTION FROM TAX U/S 5(2)", 39)
            ChkAddline(btratot(3), "     LABOUR,SERVICES,OTHER CHARGES", 39)
            ChkAddline(btratot(4), "     BT - GOODS MANUFACTURED", 39)
            ChkAddline(btratot(5), "     BT - OTHERS", 39)
            ChkAddline(btratot(6), "     SALES AS PER 5(2) UNDER CST", 39)
            ChkAddline(btratot(7), "     SALES AS PER 5(3) UNDER CST", 39)
            ChkAddline(btratot(8), "     EXPORT OUT OF COUNTRY", 39)
            ChkAddline(btratot(9), "     INTERSTATE SALES (OGS)", 39)
            ChkAddline(btratot(10), "     OUTSTATE SALES", 39)
            ChkAddline(btratot(11), "     R.R.SALES", 39)
        End If


        ChkAddline(btratot(13), "NET TAXABLE SALES TURNOVER FOR VAT " + _
                   IIf(OptionValue = 0, "(Excluding Tax)", "(Including Tax)"), 66)
        addline(" ")


        ' count and the four running totals are cleared here because the TOTAL row below prints
        ' them after the NewWrtCommDet calls. That row appears only if count ended above zero.
        HFlag = False
        TotVal = 0 : _totalTax = 0 : TotAddTx = 0 : TotTover = 0
        count = 0

        ' A "Yn" value of 1 on the assess row selects itemised detail through NewWrtCommDet for
        ' rate groups 1 to 4 with second argument 1. Any other value prints the fixed four-rate
        ' summary from the assess row's own columns.
        If _assessDataSet.Tables(0).Rows(assessRow).Item("Yn") = 1 Then
            NewWrtCommDet(1, 1)
            NewWrtCommDet(2, 1)
            NewWrtCommDet(3, 1)
            NewWrtCommDet(4, 1)
            If count > 0 Then
                addline("-".PadRight(78, "-"))
                bname = TotVal : bname = bname.PadLeft(11)
                bname1 = _totalTax : bname1 = bname1.PadLeft(11)
                bname2 = TotAddTx : bname2 = bname2.PadLeft(11)
                bname3 = TotTover : bname3 = bname3.PadLeft(11)
                addline("TOTAL " & Space(28) & BoldOn & bname & bname1 & bname2 & bname3 & BoldOff)
            End If
        Else
            ' For example, _rowIndex 3 reads columns "to3", "Tx3" and "Tot3", plus "SAddTx12" for
            ' the additional tax, and prints the label "12.5%". A rate row is printed and counted
            ' only when its turnover is positive.
            For _rowIndex = 1 To 4

                Select Case _rowIndex
                    Case 1
                        rateLabel = "1"
                    Case 2
                        rateLabel = "4"
                    Case 3
                        rateLabel = "12"
                    Case 4
                        rateLabel = "Oth"
                End Select

                valueColumn = "to" & _rowIndex
                taxColumn = "Tx" & _rowIndex
                totalColumn = "Tot" & _rowIndex
                addTaxColumn = "SAddTx" & rateLabel

                bname = _assessDataSet.Tables(0).Rows(assessRow).Item(valueColumn)
                If Val(bname) > 0 Then
                    ' NewPrnHead(1) runs before the rate line whenever the turnover is positive,
                    ' so that line is preceded by whatever that helper writes.
                    NewPrnHead(1)
                End If
                bname = _assessDataSet.Tables(0).Rows(assessRow).Item(valueColumn)
                bname1 = _assessDataSet.Tables(0).Rows(assessRow).Item(taxColumn)
                bname2 = _assessDataSet.Tables(0).Rows(assessRow).Item(addTaxColumn)
                bname3 = _assessDataSet.Tables(0).Rows(assessRow).Item(totalColumn)
                If Val(bname) > 0 Then
                    bname = BoldOn & bname.PadLeft(11) & BoldOff
                    bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                    bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                    bname3 = BoldOn & bname3.PadLeft(11) & BoldOff

                    If rateLabel = "12" Then
                        rateLabel = "12.5"
                    ElseIf rateLabel = "Oth" Then
                        rateLabel = "Other"
                    End If
                    ' The label padded to 6, plus 28 spaces, plus four 11-character columns makes
                    ' 78 characters, matching the 78-dash rules used across the report.
                    addline((rateLabel & "%").PadRight(6) & Space(28) & bname & bname1 & bname2 & bname3)
                    count = count + 1
                End If
            Next

            ' The total row needs at least two printed rates, since with one rate it would only
            ' repeat that row. Its figures come from the stored "to5", "tx5", "SAddTxTot" and
            ' "tot5" columns rather than from summing the rows.
            If count > 1 Then
                addline("-".PadRight(78, "-"))
                bname = _assessDataSet.Tables(0).Rows(assessRow).Item("to5") : bname = BoldOn & bname.PadLeft(11) & BoldOff
                bname1 = _assessDataSet.Tables(0).Rows(assessRow).Item("tx5") : bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
                bname2 = _assessDataSet.Tables(0).Rows(assessRow).Item("SAddTxTot") : bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
                bname3 = _assessDataSet.Tables(0).Rows(assessRow).Item("tot5") : bname3 = BoldOn & bname3.PadLeft(11) & BoldOff
                addline("TOTAL " & Space(28) & bname & bname1 & bname2 & bname3)
            End If

        End If
        addline("-".PadRight(78, "-"))
        ' Output tax is the stored tax total "tx5" plus the additional-tax total "SAddTxTot". It
        ' is left-padded to 11 after a 67-character label, again making 78 columns.
        bname = _assessDataSet.Tables(0).Rows(assessRow).Item("tx5") + _assessDataSet.Tables(0).Rows(assessRow).Item("SAddTxTot")
        bname = BoldOn & bname.PadLeft(11) & BoldOff
        addline(padleft("OUTPUT TAX : ", 67) & bname)

        ' As with sales, slot order follows the printed deduction list: slot 3 reads p6 and slot 4
        ' reads p5. Slots 5 to 10 come from the annexure row.
        bpurchase(0) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p1")
        bpurchase(1) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p2")
        bpurchase(2) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p3")
        bpurchase(3) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p6")
        bpurchase(4) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p5")
        bpurchase(5) = _anx3Data.Tables(0).Rows(anx3Row).Item("p1")
        bpurchase(6) = _anx3Data.Tables(0).Rows(anx3Row).Item("p3")
        bpurchase(7) = _anx3Data.Tables(0).Rows(anx3Row).Item("p2")
        bpurchase(8) = _anx3Data.Tables(0).Rows(anx3Row).Item("pintstate")
        bpurchase(9) = _anx3Data.Tables(0).Rows(anx3Row).Item("poutstate")
        bpurchase(10) = _anx3Data.Tables(0).Rows(anx3Row).Item("RRpurch")
        bpurchase(11) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p8")
        bpurchase(12) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p9")
        bpurchase(13) = _assessesDataSet.Tables(0).Rows(assessesRow).Item("p10")
        ' From here on OptionValue comes from the owner row. It picks the purchase heading wording
        ' and, in the breakdown table, which set of turnover columns is read.
        OptionValue = _ownerDataSet.Tables(0).Rows(ownerRow).Item("optn")


        addline(" ")
        addline(Space(32) & BoldOn & UnderlineOn & "P U R C H A S E" & UnderlineOff & BoldOff)
        bstatus = False
        If bpurchase(0) <> 0 Or bpurchase(0) <> "" Then
            ChkAddline(bpurchase(0), "TOTAL PURCHASE TURNOVER ", 52)
            bstatus = True
        End If
        If bpurchase(12) <> 0 Or bpurchase(12) <> "" Then

            If bstatus = False Then
                ChkAddline(bpurchase(0), "TOTAL PURCHASE TURNOVER ", 52)
            End If
            ChkAddline(-bpurchase(12), "DEDUCTION :", 52)
            ChkAddline(bpurchase(1), "     EXEMPTION FROM TAX U/S 5(1)", 39)
            ChkAddline(bpurchase(2), "     EXEMPTION FROM TAX U/S 5(2)", 39)
            ChkAddline(bpurchase(3), "     PURCHASE U/S 11(5) READ 11(8)", 39)
            ChkAddline(bpurchase(4), "     BT - OTHERS", 39)
            ChkAddline(bpurchase(5), "     PURCHASE AS PER 5(2) UNDER CST", 39)
            ChkAddline(bpurchase(6), "     PURCHASE AS PER 5(3) UNDER CST", 39)
            ChkAddline(bpurchase(7), "     IMPORT PURCHASE", 39)
            ChkAddline(bpurchase(8), "     INTERSTATE PURCHASE", 39)
            ChkAddline(bpurchase(9), "     OUTSTATE PURCHASE", 39)
            ChkAddline(bpurchase(10), "     R.R.PURCHASE", 39)
            ChkAddline(bpurchase(11), "     LABOUR,SERVICE AND OTHER CHARGES", 39)
        End If


        ChkAddline(bpurchase(13), "NET TAXABLE PURCHASE TURNOVER FOR VAT " + _
                   IIf(OptionValue = 0, "(Excluding Tax)", "(Including Tax)"), 66)
        addline(" ")

        '*************PURCHASE DETAILS***********************
        count = 0
        ' The totals, count and both header flags are reset before the purchase detail. SHFlag is
        ' cleared again after each block of four NewWrtCommDet calls, before the next group (2,
        ' then 3, then 4) starts.
        TotVal = 0 : _totalTax = 0 : TotAddTx = 0 : TotTover = 0
        HFlag = False : SHFlag = False
        If _ownerDataSet.Tables(0).Rows(ownerRow).Item("yN") = 1 Then
            NewWrtCommDet(1, 2)
            NewWrtCommDet(2, 2)
            NewWrtCommDet(3, 2)
            NewWrtCommDet(4, 2)
            SHFlag = False
            NewWrtCommDet(1, 3)
            NewWrtCommDet(2, 3)
            NewWrtCommDet(3, 3)
            NewWrtCommDet(4, 3)
            SHFlag = False
            NewWrtCommDet(1, 4)
            NewWrtCommDet(2, 4)
            NewWrtCommDet(3, 4)
            NewWrtCommDet(4, 4)
            SHFlag = False
            If count > 0 Then
                addline("-".PadRight(78, "-"))
                bname = TotVal : bname = bname.PadLeft(11)
                bname1 = _totalTax : bname1 = bname1.PadLeft(11)
                bname2 = TotAddTx : bname2 = bname2.PadLeft(11)
                bname3 = TotTover : bname3 = bname3.PadLeft(11)
                addline("TOTAL " & Space(28) & BoldOn & bname & bname1 & bname2 & bname3 & BoldOff)
                ' When "purval" is non-zero, the entry-tax line is printed and "purtx" is added to
                ' _totalTax. The input-tax figure below is summed straight from the owner row and
                ' does not use _totalTax.
                If _ownerDataSet.Tables(0).Rows(ownerRow).Item("purval") <> 0 Then
                    addline("-".PadRight(78, "-"))
                    bname1 = _ownerDataSet.Tables(0).Rows(ownerRow).Item("purtx") : bname1 = BoldOn & bname1.PadLeft(33) & BoldOff
                    addline(BoldOn & "PURCHASE ON WHICH ENTRY TAX IS PAID          " & bname1 & BoldOff)
                    _totalTax = _totalTax + _ownerDataSet.Tables(0).Rows(ownerRow).Item("purtx")
                End If
                addline("-".PadRight(78, "-"))
                ' Total input tax is the tax plus additional tax of the three purchase groups R, C
                ' and U, plus the entry tax "purtx". For example, 100 + 10 + 50 + 5 + 20 + 2 + 8
                ' gives 195.
                TotalT = _ownerDataSet.Tables(0).Rows(ownerRow).Item("RTotTx") + _ownerDataSet.Tables(0).Rows(ownerRow).Item("RTotAddTx") + _
                         _ownerDataSet.Tables(0).Rows(ownerRow).Item("CTotTx") + _ownerDataSet.Tables(0).Rows(ownerRow).Item("CTotAddTx") + _
                         _ownerDataSet.Tables(0).Rows(ownerRow).Item("UTotTx") + _ownerDataSet.Tables(0).Rows(ownerRow).Item("UTotAddTx") + _
                          _ownerDataSet.Tables(0).Rows(ownerRow).Item("purtx")
                ChkAddline(TotalT, "TOTAL INPUT TAX ", 66)
                addline("-".PadRight(78, "-"))
            End If
        Else
            ' The breakdown table prints only when "totgood" is non-zero. Its heading reads "optn"
            ' from the owner row directly, which is the same value held in OptionValue.
            If _ownerDataSet.Tables(0).Rows(ownerRow).Item("totgood") <> 0 Then
                If _ownerDataSet.Tables(0).Rows(ownerRow).Item("optn") = 0 Then
                    addline(BoldOn & "PURCHASE TURNOVER BREAKUP" & BoldOff & " (Turnover Excluding Tax)")
                Else
                    addline(BoldOn & "PURCHASE TURNOVER BREAKUP" & BoldOff & " (Turnover Including Tax)")
                End If
                addline("------------------------------------------------------------------------------")
                addline("Rate         Turnover        Tax    Turnover     Tax on    Turnover        Tax")
                addline("                   RD      on RD     Capital    Capital         URD     on URD")
                addline("                             A                      B                      C  ")
                addline("-".PadRight(78, "-"))
                ' Rows 1 to 3 build column names from the rate. For rate "4" with OptionValue 0
                ' they are "to74", "tx784", "RAddTx4", "to84", "tx84", "CAddTx4", "to94", "tx94"
                ' and "UAddTx4". With OptionValue 1, the turnover columns become "Rtot4", "Ctot4"
                ' and "Utot4". Row 4 uses fixed names for other rates, and row 5 uses the group
                ' totals.
                For _rowIndex = 1 To 5

                    Select Case _rowIndex
                        Case 1
                            purchaseRate = "1"
                        Case 2
                            purchaseRate = "4"
                        Case 3
                            purchaseRate = "12"
                        Case 4
                            purchaseRate = "Other"
                        Case 5
                            purchaseRate = "Total"
                    End Select

                    If _rowIndex <> 4 And _rowIndex <> 5 Then
                        rdValueColumn = IIf(OptionValue = 0, "to7" & purchaseRate, "Rtot" & purchaseRate)
                        rdTaxColumn = "tx78" & purchaseRate
                        rdAddTaxColumn = "RAddTx" & purchaseRate

                        capitalValueColumn = IIf(OptionValue = 0, "to8" & purchaseRate, "Ctot" & purchaseRate)
                        capitalTaxColumn = "tx8" & purchaseRate
                        capitalAddTaxColumn = "CAddTx" & purchaseRate

                        urdValueColumn = IIf(OptionValue = 0, "to9" & purchaseRate, "Utot" & purchaseRate)
                        urdTaxColumn = "tx9" & purchaseRate
                        urdAddTaxColumn = "UAddTx" & purchaseRate
                    Else
                        If _rowIndex = 4 Then
                            rdValueColumn = IIf(OptionValue = 0, "toother7", "RtotOth")
                            rdTaxColumn = "txother78"
                            rdAddTaxColumn = "RAddTxoth"

                            capitalValueColumn = IIf(OptionValue = 0, "toother8", "CtotOth")
                            capitalTaxColumn = "tx8Oth"
                            capitalAddTaxColumn = "CAddTxoth"

                            urdValueColumn = IIf(OptionValue = 0, "toother9", "UtotOth")
                            urdTaxColumn = "txother9"
                            urdAddTaxColumn = "UAddTxoth"
                        ElseIf _rowIndex = 5 Then
                            rdValueColumn = IIf(OptionValue = 0, "RTotTover", "RGrdTot")
                            rdTaxColumn = "RTotTx"
                            rdAddTaxColumn = "RTotAddTx"

                            capitalValueColumn = IIf(OptionValue = 0, "CTotTover", "CGrdTot")
                            capitalTaxColumn = "CTotTx"
                            capitalAddTaxColumn = "CTotAddTx"

                            urdValueColumn = IIf(OptionValue = 0, "UTotTover", "UGrdTot")
                            urdTaxColumn = "UTotTx"
                            urdAddTaxColumn = "UTotAddTx"
                            ' A rule is drawn before the Total row only, separating it from the
                            ' rate rows above.
                            addline("-".PadRight(78, "-"))
                        End If
                    End If
                    bname = _ownerDataSet.Tables(0).Rows(ownerRow).Item(rdValueColumn)  'PURCHASE VALUE
                    ' Each tax cell is the tax plus the additional tax for that group, which is
                    ' why the footnote says purchase tax includes additional tax.
                    bname1 = _ownerDataSet.Tables(0).Rows(ownerRow).Item(rdTaxColumn) + _ownerDataSet.Tables(0).Rows(ownerRow).Item(rdAddTaxColumn)  'PURCHASE TAX VAT AMOUNT
                    bname2 = _ownerDataSet.Tables(0).Rows(ownerRow).Item(capitalValueColumn) 'PURCHASE VALUE
                    bname3 = _ownerDataSet.Tables(0).Rows(ownerRow).Item(capitalTaxColumn) + _ownerDataSet.Tables(0).Rows(ownerRow).Item(capitalAddTaxColumn)  'PURCHASE TAX VAT AMOUNT
                    bname4 = _ownerDataSet.Tables(0).Rows(ownerRow).Item(urdValueColumn) 'PURCHASE VALUE
                    bname5 = _ownerDataSet.Tables(0).Rows(ownerRow).Item(urdTaxColumn) + _ownerDataSet.Tables(0).Rows(ownerRow).Item(urdAddTaxColumn)  'PURCHASE TAX VAT AMOUNT

                    ' A row is skipped only when all three turnovers are zero. A row with a zero
                    ' in one group still prints that zero.
                    If Val(bname) <> 0 Or Val(bname2) <> 0 Or Val(bname4) <> 0 Then
                        bcoltotal = bcoltotal + Val(bname)
                        bcoltotal1 = bcoltotal1 + Val(bname2)
                        bcoltotal2 = bcoltotal2 + Val(bname4)
                        bname = bname.PadLeft(12) : bname1 = bname1.PadLeft(11)
                        bname2 = bname2.PadLeft(12) : bname3 = bname3.PadLeft(11)
                        bname4 = bname4.PadLeft(12) : bname5 = bname5.PadLeft(11)
                        ' "12" becomes "12.5 %", and every other label just gets "%" appended, so
                        ' the last two rows read "Other%" and "Total%". Widths are 9, then three
                        ' pairs of 12 and 11, for 78 in all.
                        purchaseRate = IIf(purchaseRate = "12", "12.5 %", purchaseRate & "%")
                        addline(purchaseRate.PadRight(9) & BoldOn & bname & bname1 & bname2 & bname3 & bname4 & bname5 & BoldOff)
                    End If
                Next

                addline("-".PadRight(78, "-"))
                addline("* Tax value in purchase is including Additional tax.")
                rdValueColumn = 0 : rdTaxColumn = 0
                rdValueColumn = 0
                ' The entry tax "purtx" is printed on its own line only when it is positive. The
                ' 67-character label plus the 11-character amount fills the 78-column line.
                rdTaxColumn = _ownerDataSet.Tables(0).Rows(ownerRow).Item("purtx")
                If Val(rdTaxColumn) > 0 Then
                    bname = rdTaxColumn : bname = bname.PadLeft(11)
                    bname1 = "TAX PAID UNDER THE GUJ. TAX ENTRY OF SPECIFIED GOODS(ENTRY TAX)(D)".PadRight(67)
                    addline(bname1 & BoldOn & bname & BoldOff)
                    addline("-".PadRight(78, "-"))
                End If
                ' This is the same seven-column sum as the itemised path above, here labelled to
                ' show the A, B, C and D parts it adds together.
                rdValueColumn = _ownerDataSet.Tables(0).Rows(ownerRow).Item("RTotTx") + _ownerDataSet.Tables(0).Rows(ownerRow).Item("RTotAddTx") + _
                         _ownerDataSet.Tables(0).Rows(ownerRow).Item("CTotTx") + _ownerDataSet.Tables(0).Rows(ownerRow).Item("CTotAddTx") + _
                         _ownerDataSet.Tables(0).Rows(ownerRow).Item("UTotTx") + _ownerDataSet.Tables(0).Rows(ownerRow).Item("UTotAddTx") + _
                          _ownerDataSet.Tables(0).Rows(ownerRow).Item("purtx")

                ChkAddline(rdValueColumn, "TOTAL INPUT TAX [Tax(A) + Tax(B) + Purchase Tax(C) + Entry Tax(D)]", 66)
                addline("-".PadRight(78, "-"))
            End If
        End If

        addline(" ")
        addline(BoldOn & padcentre("TAX CALCULATION", 78) & BoldOff)
        '**************ADJUSTMENT OF PURCHASE CREDITS RECEIVED IN CURRENT PERIOD************************

        bname = _bankDataSet.Tables(0).Rows(bankRow).Item("c1") + _bankDataSet.Tables(0).Rows(bankRow).Item("stkcrdt")

        ' When the input credit "c2" differs from the total credit "c3", brought-forward and stock
        ' credits exist. In that case the breakdown is shown, and the stock and brought-forward
        ' split is shown only when "stkcrdt" is positive. Otherwise a single INPUT TAX CREDIT line
        ' is printed.
        If _bankDataSet.Tables(0).Rows(bankRow).Item("c2") <> _bankDataSet.Tables(0).Rows(bankRow).Item("c3") Then
            ChkAddline(bname, "TAX CREDIT : STOCK & B/F(PREVIOUS RETURN)", 41)
            If _bankDataSet.Tables(0).Rows(bankRow).Item("stkcrdt") > 0 Then
                ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("stkcrdt"), "             STOCK CREDIT ", 27)
                ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c1"), "             B/F CREDIT   ", 27)
            End If
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c2"), "             INPUT TAX CREDIT", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c3"), "TOTAT TAX CREDIT", 52)
        Else
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c2"), "INPUT TAX CREDIT", 52)
        End If

        ' An adjustment on purchases prints its amount, then the detail from
        ' PrintAdjustmentTable(2), then the gross credit "GrsAmt".
        If _bankDataSet.Tables(0).Rows(bankRow).Item("AdjAmt") <> 0 Then
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("AdjAmt"), _
                       "ADJUSTMENT OF TAX ON PURCHASE", 52)
            PrintAdjustmentTable(2)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("GrsAmt"), "GROSS TAX CREDIT", 52)
        End If


        ' The reduction section runs only when "TotRed" is non-zero. Both header flags are set and
        ' count and the totals cleared before the two WrtPurcDet calls. A rule follows only if
        ' count shows they produced rows. The five reason lines "c4" to "c8" come next, then the
        ' total and "NetCrdt".
        If _bankDataSet.Tables(0).Rows(bankRow).Item("TotRed") <> 0 Then
            addline("LESS : REDUCTION IN TAX CREDIT")
            HFlag = True : SHFlag = True
            count = 0
            TotVal = 0 : _totalTax = 0
            WrtPurcDet(0, 1, 6, 0)
            WrtPurcDet(0, 2, 6, 0)
            If count > 0 Then
                addline("-".PadRight(78, "-"))
            End If

            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c4"), "       u/s 11(3)(b)(i)(other)", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c5"), "       u/s 11(3)(b)(ii)(goods mfg)", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c6"), "       u/s 11(3)(b)(ii)(fuel mfg. goods)", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c7"), "       u/s 11(5)(mfg. goods exempted)", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("c8"), "       Other reason", 41)
            ChkAddline(_bankDataSet.Tables(0).Rows(bankRow).Item("TotRed"), "TOTAL OF REDUCTION IN TAX CREDIT", 52)
            bname = _bankDataSet.Tables(0).Rows(bankRow).Item("NetCrdt")
            bname = BoldOn & bname.PadLeft(11) & BoldOff
            addline("NET TAX CREDIT".PadRight(66) & bname)
        End If
        addline(" ")


        ' Total output tax "TotTx" is printed under sales tax "val1" and unregistered-dealer
        ' purchase tax "URDTx".
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val1"), "OUTPUT TAX [SALES]", 52)
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("URDTx"), "PURCHASE TAX [URD]", 52)
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("TotTx"), "TOTAL OUTPUT TAX", 66)

        ' When the total deduction "tot18" equals the input credit "val3", input credit is the
        ' only deduction and one line is enough. Otherwise the full list is printed with the sale
        ' adjustments from PrintAdjustmentTable(1).
        If _accountDataSet.Tables(0).Rows(accountRow).Item("tot18") <> _accountDataSet.Tables(0).Rows(accountRow).Item("val3") Then
            addline("DEDUCT : ")

            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("AdjAnnx"), "       ADJUSTMENT OF TAX ON SALE", 41)
            PrintAdjustmentTable(1)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("Remis41"), "       REMISSION U/S 41", 41)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val182"), "       TAX DEDUCTED AT SOURCE", 41)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val2"), "       AMOUNT  DEPOSITED u/s 22", 41)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val3"), "       INPUT TAX CREDIT", 41)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("tot18"), "TOTAL DEDUCTION", 52)
            addline("-".PadRight(78, "-"))
        Else
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val3"), "LESS : INPUT TAX CREDIT", 52)
        End If
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val4"), "NET TAX PAYABLE", 66)
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val5"), "EXCESS VALUE OF TAX CREDIT", 41)


        ' The CST figures are loaded only when interstate sales (btratot(9)) are positive.
        ' cstAmounts(8) collects the sum of slots 0 to 7. When this block is skipped,
        ' cstAmounts(9) keeps its zero from the ReDim.
        If btratot(9) > 0 Then
            cstAmounts(0) = _dataSet13.Tables(0).Rows(row13).Item("lessd")
            cstAmounts(1) = _dataSet13.Tables(0).Rows(row13).Item("lesse")
            cstAmounts(2) = _dataSet13.Tables(0).Rows(row13).Item("lessf")
            cstAmounts(3) = _dataSet13.Tables(0).Rows(row13).Item("deda")
            cstAmounts(4) = _dataSet13.Tables(0).Rows(row13).Item("dedc")
            cstAmounts(5) = _dataSet13.Tables(0).Rows(row13).Item("dede")
            cstAmounts(6) = _dataSet13.Tables(0).Rows(row13).Item("dedf")
            cstAmounts(7) = _dataSet13.Tables(0).Rows(row13).Item("dedb")
            cstTotal = 0
            For _rowIndex = 0 To 7
                cstTotal = cstTotal + cstAmounts(_rowIndex)
            Next
            cstAmounts(8) = cstTotal
            OptionValue = _assessDataSet.Tables(0).Rows(assessRow).Item("optn")
            cstAmounts(9) = _dataSet13.Tables(0).Rows(row13).Item("cstamt")
        End If


        ' "val6" is the credit set against CST. CST payable and that adjustment print only when it
        ' is positive.
        If _accountDataSet.Tables(0).Rows(accountRow).Item("val6") > 0 Then
            ChkAddline(cstAmounts(9), "CST PAYABLE", 41)
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val6"), "TAX CREDIT ADJUSTED AGAINST CST PAYABLE", 41)
        End If
        ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("ExcsClmRef"), "CREDIT CLAIMED AS REFUND", 41)

        ' Remaining credit carried forward is shown only when some credit went to CST or to a
        ' refund, since otherwise it would repeat the excess credit line.
        If _accountDataSet.Tables(0).Rows(accountRow).Item("val6") > 0 Or _accountDataSet.Tables(0).Rows(accountRow).Item("ExcsClmRef") > 0 Then
            ChkAddline(_accountDataSet.Tables(0).Rows(accountRow).Item("val7"), "REMAINING TAX CREDIT C/F", 52)
        End If
        ' Interest and penalty print only when either is non-zero. If "val4" shows nothing
        ' payable, "val1" from the interest row is printed first as the net tax payable.
        If _dataSet6.Tables(0).Rows(row6).Item("val2") <> 0 Or _dataSet6.Tables(0).Rows(row6).Item("val3") <> 0 Then
            If _accountDataSet.Tables(0).Rows(accountRow).Item("val4") <= 0 Then
                bname = _dataSet6.Tables(0).Rows(row6).Item("val1") : bname = BoldOn & bname.PadRight(12) & BoldOff
                addline("NET TAX PAYABLE".PadRight(41) & bname)
            End If


            ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("val2"), "INTEREST", 41)
            ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("val3"), "PENELTY", 41)
            ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("total"), "TOTAL TAX PAYABLE", 52)

        End If

        ' The payment detail prints only when tax paid "val24" is non-zero. With at most one
        ' challan row, the single challan fields of the interest row are used, and a stored "0" is
        ' printed as blank.
        ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("val24"), "TAX PAID", 52)
        If _dataSet6.Tables(0).Rows(row6).Item("val24") <> 0 Then
            If _challanSource.Count <= 1 Then
                bname = _dataSet6.Tables(0).Rows(row6).Item("challan")
                If bname = "0" Then
                    bname = ""
                End If
                bname1 = _dataSet6.Tables(0).Rows(row6).Item("dateofpay")
                If bname1 = "0" Then
                    bname1 = ""
                End If
                bname2 = _dataSet6.Tables(0).Rows(row6).Item("bnkamt")
                If bname2 = "0" Then
                    bname2 = ""
                End If
                If bname <> "" Or bname1 <> "" Then
                    addline("     Challan No. " & bname & "  Date : " & bname1)
                End If
                If bname <> "" Then
                    addline("     Bank        " & bname)
                End If
            Else
                ' With several challans, the source is first moved to its first position. Each
                ' pass reads Rows(Position) and then calls MoveNext, so the listing follows the
                ' binding source's order. Widths are 12, 15, 15 and 35 characters.
                challanTotal = 0
                _challanSource.MoveFirst()
                addline("Challan No. Date of payment         Amount   Bank Name                        ")
                addline("-".PadRight(78, "-"))
                For _rowIndex = 0 To _challanSource.Count - 1

                    bname = _challanData.Tables(0).Rows(_challanSource.Position).Item("challanno")
                    If bname = "0" Then
                        bname = ""
                    End If
                    bname = padright(bname, 12)
                    bname1 = _challanData.Tables(0).Rows(_challanSource.Position).Item("date")

                    bname1 = padright(bname1, 15)
                    If bname1 = "0" Then
                        bname1 = ""
                    End If
                    bname2 = _challanData.Tables(0).Rows(_challanSource.Position).Item("total")
                    ' challanTotal adds up the Val of each challan amount, so a non-numeric amount
                    ' counts as 0.
                    challanTotal = challanTotal + Val(bname2)
                    bname2 = bname2.PadLeft(15)
                    bname3 = "   " + _challanData.Tables(0).Rows(_challanSource.Position).Item("bankname")
                    If bname3 = "0" Then
                        bname3 = ""
                    End If
                    bname3 = padright(bname3, 35)
                    addline(bname & bname1 & bname2 & bname3)
                    _challanSource.MoveNext()
                Next
                addline("-".PadRight(78, "-"))
                addline(" ")

            End If

            ' Tax payable "val25" and refundable "val26" each print only when non-zero. The
            ' carried-forward total adds the refundable amount to the remaining credit "val7".
            If _dataSet6.Tables(0).Rows(row6).Item("val25") <> 0 Then
                ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("val25"), "TAX PAYABLE", 66)
            End If
            If _dataSet6.Tables(0).Rows(row6).Item("val26") <> 0 Then
                ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("val26"), "AMOUNT REFUNDABLE", 66)
            End If
            If _dataSet6.Tables(0).Rows(row6).Item("val26") <> 0 And _accountDataSet.Tables(0).Rows(accountRow).Item("val7") Then
                ChkAddline(_dataSet6.Tables(0).Rows(row6).Item("val26") + _accountDataSet.Tables(0).Rows(accountRow).Item("val7"), "TOTAL CREDIT C/F TO NEXT YEAR", 66)
            End If
        End If


        addline("-".PadRight(78, "-"))

        ' The flag is turned back off here, matching the True set at the start, so output produced
        ' after this statement runs without it.
        PrntHeadOnTop = False
    End Sub

End Class
