' Builds a printable lumpsum tax statement for one dealer and one tax period as plain text lines,
' with printer control codes such as BoldOn and UnderlineOn embedded in the text. LumpSumStat
' opens the dealer's Access database for the financial year and loads the dealer master, the
' F202_1 period rows and the perc202 table. It then picks the F202_1 row for the selected monthly,
' quarterly or annual period and writes header, sales, purchase, payment and turnover-summary
' sections through addline. The helpers and LumpSumStat all use the shared scratch fields bname
' and bname1, so every call overwrites them. CSTLnArr and AddFormLine fill the LineArr and
' FormLines arrays and advance the shared LineIndex.
Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms

Partial Public Class TaxFormReport
    ' Purpose : This module will print 
    '         : Lumpsum statement

#Region "Veriable Declaration"
#End Region

    ''' <summary>
    ''' Adds a numbered row only when at least one amount is non-zero, then advances both LineIndex
    ''' and the serial counter Cnt. The serial is padded to 5 characters and the amounts are
    ''' right-aligned in 10, 15 and 15 columns. For example, Cnt 3 with amounts 100, 0, 5 gives "3.
    ''' " followed by "100" in ten columns, then "0" and "5" each in fifteen. A zero amount beside
    ''' non-zero ones still prints as "0".
    ''' </summary>
    Public Sub CSTLnArr(ByVal Amt1 As Double, ByVal Amt2 As Double, ByVal Amt3 As Double)
        bname = "" : bname1 = "" : bname2 = "" : bname6 = ""
        If Amt1 <> 0 Or Amt2 <> 0 Or Amt3 <> 0 Then
            bname = Amt1.ToString.PadLeft(10)
            bname1 = Amt2.ToString.PadLeft(15)
            bname2 = Amt3.ToString.PadLeft(15)
            bname6 = CStr(Cnt) & "."
            bname6 = bname6.PadRight(5)
            LineArr(LineIndex) = bname6 & bname & bname1 & bname2
            LineIndex = LineIndex + 1
            Cnt = Cnt + 1
        End If
    End Sub
    ''' <summary>
    ''' Uses the same LineIndex counter as CSTLnArr, so each call also moves the slot the other
    ''' method writes next. The line is 9 spaces, the form name padded to 6, then the amounts in 7
    ''' and 11 columns. PadRight does not cut a form name longer than 6, so a longer name pushes the
    ''' amounts to the right.
    ''' </summary>
    Public Sub AddFormLine(ByVal Amt1 As Double, ByVal Amt2 As Double, ByVal FrmNm As String)
        bname = "" : bname1 = ""
        If Amt1 <> 0 Or Amt2 <> 0 Then
            bname = Amt1.ToString.PadLeft(7)
            bname1 = Amt2.ToString.PadLeft(11)
            FormLines(LineIndex) = Space(9) & FrmNm.PadRight(6) & bname & bname1
            LineIndex = LineIndex + 1
        End If
    End Sub
    ''' <summary>
    ''' Writes a line only for a non-zero amount and prints its absolute value, so -250 appears as
    ''' 250. The amount is padded to 11 characters before the bold codes are wrapped around it, so
    ''' the codes do not affect its alignment. For example, AmtVal -250, HdStr "TAX", padv 10 and
    ''' Spc 2 give two spaces, "TAX" padded to 10, then "250" right-aligned in 11.
    ''' </summary>
    Public Function ChkCSTLine(ByVal AmtVal As Double, ByVal HdStr As String, ByVal padv As Integer, ByVal Spc As Integer, Optional ByVal BOn As Boolean = True)
        If AmtVal <> 0 Then
            bname = HdStr.PadRight(padv)
            bname1 = CStr(Abs(AmtVal))
            If BOn Then
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
            Else
                bname1 = bname1.PadLeft(11)
            End If
            addline(Space(Spc) & bname & bname1)
        End If
    End Function

    Public Sub LumpSumStat()
        ' With this handler any failing statement is skipped and the next one runs. A missing
        ' database or an unmatched period therefore still produces output, and a scratch field
        ' whose assignment failed keeps its earlier value.
        On Error Resume Next
        lines = 0 : count = 1
        InitializeReport()
        ' Closes any earlier connection before every data object is replaced, so each run starts
        ' with empty datasets.
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _connection.Close()
        ' Each dealer and financial year has its own file:
        ' StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        ' ExecuteNonQuery runs the select once without keeping its rows; the data is actually
        ' loaded by the adapter Fill that follows.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from F202_1"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "F202_1")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "F202_1"

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from perc202"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "perc202")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "perc202"

        ' If more than one flag is set, the last matching flag decides the row. BindingSource.Find
        ' returns the index of the first row whose fdate equals the given text, or -1 if no row
        ' matches. In the annual case, & binds more loosely than +, so FinancialYear + 1 is added
        ' numerically first and the following year is appended.
        If PrintfRd1c Then
            findrec = _assessesBindingSource.Find("fdate", monthly(PrintfC1t))
        End If
        If PrintfRd2c Then
            findrec = _assessesBindingSource.Find("fdate", quater(PrintfC2t))
        End If
        If PrintfRd3c Then
            findrec = _assessesBindingSource.Find("fdate", "31/03/" & FinancialYear + 1)
        End If


        addtoplines(PSTop, str, lines, pstopm)
        ' Dealer name and TIN are taken only from the first row of assesses_master.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & bname & BoldOff
        addline("DEALER NAME : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & bname & BoldOff
        addline("VAT TIN NO. : " & bname)
        addline("-".PadRight(78, "-"c))
        addline(" ")
        bname = (_assessesDataSet.Tables(0).Rows(findrec).Item("fdate"))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = (_assessesDataSet.Tables(0).Rows(findrec).Item("tdate"))
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        ' The annual heading is built from FinancialYear alone, running April to March of the next
        ' year, and the row's fdate and tdate are not used. Other periods print the row's own
        ' bounds.
        If PrintfRd3c Then
            addline("ANNUAL PERIOD FROM : 01/04/" & FinancialYear & " TO 31/03/" & Val(FinancialYear) + 1)
        Else
            addline("TAX PERIOD FROM    : " & bname & " TO " & bname1)
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("permissionno")
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & Space(1) & UnderlineOff & BoldOff
        addline("PERMISSION NO.     : " & bname & " GRANTED UNDER RULE 28")
        bname = (_assessesDataSet.Tables(0).Rows(findrec).Item("retfrmno"))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("rettono")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("RETAIL INVOICE ISSUED IN THE PERIOD FROM : " & bname & " TO : " & bname1)
        addline("-".PadRight(78, "-"c))

        addline(Space(24) & DoubleWidthOn & BoldOn & UnderlineOn & "LUMPSUM STATEMENT" & UnderlineOff & BoldOff & DoubleWidthOff)
        ' amt1 holds the sales figures, amt4 the purchase figures and tot the payment figures,
        ' each index matching one column of the found row.
        Dim amt1(), amt4(), tot() As Double
        ReDim amt1(10), amt4(17), tot(10)

        amt1(0) = _assessesDataSet.Tables(0).Rows(findrec).Item("stottoprevyr")
        amt1(1) = _assessesDataSet.Tables(0).Rows(findrec).Item("stottoperiod")
        amt1(2) = _assessesDataSet.Tables(0).Rows(findrec).Item("tot")
        ' The cumulative figure is stottoperiod alone for the annual statement, otherwise tot plus
        ' stottoperiod. For example, tot 500 and stottoperiod 2000 give 2500.
        If PrintfRd3c Then
            amt1(3) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
        Else
            amt1(3) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("tot")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
        End If
        amt1(4) = _assessesDataSet.Tables(0).Rows(findrec).Item("tot")
        amt1(5) = _assessesDataSet.Tables(0).Rows(findrec).Item("exemptsale")
        amt1(6) = _assessesDataSet.Tables(0).Rows(findrec).Item("resoldval")
        amt1(7) = _assessesDataSet.Tables(0).Rows(findrec).Item("resoldtax")
        amt1(8) = _assessesDataSet.Tables(0).Rows(findrec).Item("manuval")
        amt1(9) = _assessesDataSet.Tables(0).Rows(findrec).Item("manutax")
        amt1(10) = _assessesDataSet.Tables(0).Rows(findrec).Item("tottax")
        amt4(0) = _assessesDataSet.Tables(0).Rows(findrec).Item("ptottoprevyr")
        amt4(1) = _assessesDataSet.Tables(0).Rows(findrec).Item("ptottoperiod")
        amt4(2) = _assessesDataSet.Tables(0).Rows(findrec).Item("pturn")
        ' Follows the same rule for purchases: ptottoperiod alone when annual, otherwise pturn
        ' plus ptottoperiod.
        If PrintfRd3c Then
            amt4(3) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
        Else
            amt4(3) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("pturn")) + Val(_assessesDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
        End If
        amt4(4) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("pturn"))
        amt4(5) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("pexempt"))
        amt4(6) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("pfromreg"))
        amt4(7) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("pfromunreg"))
        amt4(8) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("totpurch"))
        amt4(9) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("amt1"))
        amt4(10) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("purch1"))
        amt4(11) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("amt4"))
        amt4(12) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("purch4"))
        amt4(13) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("amt12"))
        amt4(14) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("purch12"))
        amt4(15) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("amtoth"))
        amt4(16) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("purchoth"))
        ' Both amt4(8) and amt4(17) come from totpurch, so the Section 9 line and the TOTAL TAX
        ' PAYABLE line show the same figure.
        amt4(17) = Val(_assessesDataSet.Tables(0).Rows(findrec).Item("totpurch"))

        tot(0) = _assessesDataSet.Tables(0).Rows(findrec).Item("lumpsumt")           'lumpsum tax payable 
        tot(1) = _assessesDataSet.Tables(0).Rows(findrec).Item("taxonpurch")         'purchases (total tax payable)
        tot(2) = _assessesDataSet.Tables(0).Rows(findrec).Item("interest")           'interest 
        tot(3) = _assessesDataSet.Tables(0).Rows(findrec).Item("penalty")            'penalty
        tot(4) = _assessesDataSet.Tables(0).Rows(findrec).Item("total")              'total

        '-------------------S A L E S -----------------------

        addline(" ")
        addline(BoldOn & padcentre("S A L E S", 78) & BoldOff)
        ChkAddline(amt1(4), "TOTAL TURNOVER", 66)
        ChkAddline(amt1(5), "LESS : NO LUMPSUM TAX PAYABLE GOODS", 66)
        addline("-".PadRight(78, "-"c))
        ' The lumpsum-taxable figure is derived as total turnover minus exempt sales; for example,
        ' 10000 less 2500 prints 7500.
        ChkAddline(Val(amt1(4)) - Val(amt1(5)), "LUMPSUM TAX PAYABLE GOODS", 66)
        ChkAddline(amt1(10), "TOTAL LUMPSUM TAX PAYABLE", 66)

        ' Resold and manufactured goods each get a value-and-tax line when either of their two
        ' figures is non-zero.
        If amt1(6) <> 0 Or amt1(7) <> 0 Then
            addline("   RESOLD GOODS           VALUE : " & BoldOn & amt1(6).ToString.PadLeft(11) & BoldOff & "   TAX : " & BoldOn & amt1(7).ToString.PadLeft(11) & BoldOff)
        End If
        If amt1(8) <> 0 Or amt1(9) <> 0 Then
            addline("   MFG. AND SOLD GOODS    VALUE : " & BoldOn & amt1(8).ToString.PadLeft(11) & BoldOff & "   TAX : " & BoldOn & amt1(9).ToString.PadLeft(11) & BoldOff)
        End If

        '-------------------P U R C H A S E -----------------------

        addline(" ")
        addline(BoldOn & padcentre("P U R C H A S E", 78) & BoldOff)
        ChkAddline(amt4(4), "TOTAL TURNOVER", 66)
        addline("LESS :")
        ChkAddline(amt4(5), "   PURCHASES EXEMPT FROM TAX UNDER GVAT ACT", 53)
        ChkAddline(amt4(6), "   TAXABLE GOODS FROM RD", 53)
        addline("-".PadRight(78, "-"c))
        ChkAddline(amt4(7), "TAXABLE GOODS FROM OTHER THAN RD", 66)

        ChkAddline(amt4(8), "TAX PAYABLE UNDER SECTION 9", 66)

        ' This test uses > 0 rather than <> 0, so the rate table appears only when some slab has a
        ' positive figure. In each row the purchN turnover comes first in 14 columns, then the
        ' rate, then the amtN tax in 20 columns.
        If amt4(9) > 0 Or amt4(10) > 0 Or amt4(11) > 0 Or amt4(12) > 0 Or amt4(13) > 0 Or amt4(14) > 0 Or amt4(15) > 0 Or amt4(16) > 0 Then
            addline("-----------------------------------------------------")
            addline("TURNOVER OF PURCHASE     RATE OF TAX    AMOUNT OF TAX")
            addline("-----------------------------------------------------")
            If amt4(9) > 0 Or amt4(10) > 0 Then
                bname = amt4(9).ToString : bname = BoldOn & bname.PadLeft(20) & BoldOff
                bname1 = amt4(10).ToString : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
                addline(bname1 & "              1%   " & bname)
            End If
            If amt4(11) > 0 Or amt4(12) > 0 Then
                bname = amt4(11).ToString : bname = BoldOn & bname.PadLeft(20) & BoldOff
                bname1 = amt4(12).ToString : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
                addline(bname1 & "              4%   " & bname)
            End If
            If amt4(13) > 0 Or amt4(14) > 0 Then
                bname = amt4(13).ToString : bname = BoldOn & bname.PadLeft(20) & BoldOff
                bname1 = amt4(14).ToString : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
                addline(bname1 & "           12.5%   " & bname)
            End If
            If amt4(15) > 0 Or amt4(16) > 0 Then
                bname = amt4(15).ToString : bname = BoldOn & bname.PadLeft(20) & BoldOff
                bname1 = amt4(16).ToString : bname1 = BoldOn & bname1.PadLeft(14) & BoldOff
                addline(bname1 & "           OTHER   " & bname)
            End If
            addline("-----------------------------------------------------")
        End If

        ' Uses a smaller column than the other totals, which places this figure under the rate
        ' table's columns.
        ChkAddline(amt4(17), "TOTAL TAX PAYABLE", 41)

        '--------------------- P A Y M E N T -----------------------------
        addline(" ")
        addline(BoldOn & padcentre("P A Y M E N T  OF  T A X", 78) & BoldOff)

        ' The labels carry their own leading spaces, which right-align the payment captions.
        ChkAddline(tot(0), "                                           LUMP SUM TAX PAYABLE : ", 66)
        ChkAddline(tot(1), "                                           TAX PAYABLE          : ", 66)
        ChkAddline(tot(2), "                                           INTEREST             : ", 66)
        ChkAddline(tot(3), "                                           PENALTY              : ", 66)
        ChkAddline(tot(4), "                                           TOTAL AMOUNT PAYABLE : ", 66)

        bname = (_assessesDataSet.Tables(0).Rows(findrec).Item("dateofpay"))
        ' The payment date line is printed only when the stored date text is non-empty.
        If bname <> "" Then
            bname = BoldOn & padright(bname, 20) & BoldOff
            addline("DATE OF PAYMENT   : " & bname)
        End If
        bname = (_assessesDataSet.Tables(0).Rows(findrec).Item("chalno"))
        bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("chalamt")
        ' The challan line is printed when either the challan number or the paid amount is
        ' present.
        If bname <> "" Or Val(bname1) <> 0 Then
            bname = BoldOn & padright(bname, 23) & BoldOff
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline("CHALLAN NO.       : " & bname & "AMOUNT PAID          : " & bname1)
        End If
        bname = _assessesDataSet.Tables(0).Rows(findrec).Item("bank")
        bname = BoldOn & padright(bname, 23) & BoldOff
        ' Balance is total payable minus the challan amount. For example, 1200 less 1000 gives 200
        ' OUTSTANDING, while 1200 less 1500 gives -300, printed as REFUND 300. A zero balance
        ' falls into the REFUND branch.
        bname1 = (Val(tot(4)) - Val(_assessesDataSet.Tables(0).Rows(findrec).Item("chalamt")))
        If bname1 > 0 Then
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            bname1 = "OUTSTANDING          : " & bname1
        Else
            bname1 = BoldOn & (Abs(Val(bname1)).ToString).PadLeft(12) & BoldOff
            bname1 = "REFUND               : " & bname1
        End If
        ' bname1 now starts with a text label, so Val returns 0 for it and the bank line depends
        ' on the bname test.
        If bname <> "" Or Val(bname1) <> 0 Then
            addline("BANK NAME         : " & bname & bname1)
        End If
        addline(" ")

        '------------Summary --------------------

        If amt1(0) <> 0 Or amt4(0) <> 0 Or amt1(1) <> 0 Or amt4(1) <> 0 Or amt1(2) <> 0 Or amt4(2) <> 0 Then
            addline("NOTES : -")
            addline("-".PadRight(78, "-"c))
            addline("TOTAL TURNOVER                                               SALES    PURCHASE")
            addline("-".PadRight(78, "-"c))
            If amt1(0) <> 0 Or amt4(0) <> 0 Then
                bname = amt1(0).ToString.PadLeft(12)
                bname1 = amt4(0).ToString.PadLeft(12)
                addline("DURING THE PREVIOUS YEAR ENDED                        " & bname & bname1)
            End If
            If amt1(1) <> 0 Or amt4(1) <> 0 Then
                bname = amt1(1).ToString.PadLeft(12)
                bname1 = amt4(1).ToString.PadLeft(12)
                addline("DURING THE TAX PERIOD OF THIS RETURN                  " & bname & bname1)
            End If
            If amt1(2) <> 0 Or amt4(2) <> 0 Then
                bname = amt1(2).ToString.PadLeft(12)
                bname1 = amt4(2).ToString.PadLeft(12)
                addline("AT THE END OF THE CURRENT RETURN                      " & bname & bname1)
            End If
            addline("-".PadRight(78, "-"c))
        End If

    End Sub

End Class
