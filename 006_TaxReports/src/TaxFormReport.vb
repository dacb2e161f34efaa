' Builds a printable text report as a growing array of lines. addline1 appends each line to str
' and then calls chkpagebreak1, which decides whether the page is full; if it is, putpagebreak1
' writes a centred page-number line and a form-feed line. The counters lines, countline and count
' are shared state across these routines, and the page lengths are read from public fields.
' setheadingforgrid writes centred double-width title lines through the same append path.
' checkcontr removes a control sequence found at a given position, and convamttxt spells an amount
' in rupees and paisa using lac and crore grouping.
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class TaxFormReport
    ''' <summary>
    ''' pagespagel is the page length when FlagGrid isn't 1. A page closes only when countline
    ''' equals it exactly, so a value of 0 never triggers a break, because countline is at least 1
    ''' by the time it is checked.
    ''' </summary>
    Public pagespagel, AselQ, Arettype, CompareFlag As Int32
    Public retgrdVis As Boolean
    Public NatureEnabled1, NatureEnabled2, NatureEnabled3 As Boolean
    Public NatureEnabled4, NatureEnabled5, NatureEnabled6, NatureEnabled7 As Boolean
    Public NatureEnabled8, NatureEnabled9, NatureEnabled10, NatureEnabled11 As Boolean
    Public NatureEnabled12, NatureEnabled13, NatureEnabled14, NatureSelectAll As Boolean
    ''' <summary>
    ''' YearStatementText16 holds the grid-mode page length as text, read with Val by chkpagebreak1
    ''' when retgrdVis is False.
    ''' </summary>
    Public YearStatementText16, Eptype, ChallanId, Sprett1t As String
    Public CashSaleText1, CashSaleText2, CashSaleText3, CashSaleText4, CashSaleText5 As String
    ''' <summary>
    ''' RegisterText9 is the grid-mode page length used by chkpagebreak1 when retgrdVis is True.
    ''' </summary>
    Public YearSummaryText9, YearSummaryText10, RegisterText9, RegisterText1 As String
    ''' <summary>
    ''' If either YearSummaryCheck3 or RegisterFlag1 is set, setheadingforgrid centres its headings
    ''' in 114 columns instead of 80.
    ''' </summary>
    Public YearSummaryCheck3, PeriodCheck5, PeriodCheck4, CashSaleFlag1, RegisterFlag1 As Boolean
    Public YearSummaryVisible As Boolean
    Public PSLines As Int32
    Public StrDataDir, FinancialYear As String
    Public PSTop, pstopm As Int32
    Public PrintfRd1c, PrintfRd2c, PrintfRd3c, PrintfRd7c As Boolean
    Public PrintfC1c As Boolean
    Public PrintfC1t, PrintfC2t As String
    Public Printft1t As String
    Public Printft4t As String
    Public Printft2t As String
    Public TitleT26t As String
    Public Resold, Manuf, Purch As Int32
    Public SelectedTurnoverId As String
    Public FileMVis As Boolean
    Public Form3V As Int32
    Public FileWVis As Boolean
    Public Form3Pr, FileMPr As New System.Windows.Forms.PrintPreviewDialog
    Public AssesWid, AssesHt As Double
    Public FileMV, FileWV As Int32
    Public LeftMarginDefault As Double
    Public PsLpinch, PageBreakSetting As String
    Public PsLeft1 As Double
    Public AdcText2, AdcText1 As String
    Public ExemptionId, AdtText1 As String
    Public extdidT As String
    Public Flag210 As Int32
    Public PFlagRep As String
    Public LumpSumId As String
    Public RefundId As String
    Public PeriodOneIndex, PeriodTwoIndex As Int32
    Public PrintReadFlag8 As Boolean
    Public ASPathBi As BindingSource
    Public AsPathDs As DataSet
    'Variable Declarations
    Public Aselrettype, AselMon As Integer
    Public DealerConnection As OleDbConnection
    Public GradeGrid As DataGridView
    Public recallflag As Boolean
    Public itxt, FromDate, todt, SelectedYear As String
    ''' <summary>
    ''' point is the 1-based position that checkcontr tests. It must be at least 1 when checkcontr
    ''' runs, because Mid rejects a start of 0.
    ''' </summary>
    Dim point, found, _rowIndex, _assessIndex, _lineIndex, _charIndex, OptionRow As Integer
    Dim OptionValue As String
    ''' <summary>
    ''' Number of entries in str and the index the next line is written to. Page-number and
    ''' form-feed lines are counted here too.
    ''' </summary>
    Public lines As Integer
    Dim _gridLine As String
    ''' <summary>
    ''' Page number that putpagebreak1 prints; it is incremented after each break.
    ''' </summary>
    Public count As Integer

    Dim _connection As New OleDbConnection
    Dim _assessesConnection As New OleDbConnection
    Dim _bankConnection As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim _dataAdapter As New OleDbDataAdapter
    ''' <summary>
    ''' Report buffer, grown one element at a time with ReDim Preserve by addline1 and
    ''' putpagebreak1.
    ''' </summary>
    Public str() As String
    Dim ostr As String
    Dim oarr(2) As String
    Dim _lineString As String
    ''' <summary>
    ''' Lines written on the current page. putpagebreak1 resets it to 0, and only non-grid paging
    ''' compares it.
    ''' </summary>
    Public countline As Integer
    Dim findrec, genfindrec As Integer
    Dim _dataSet As New DataSet
    Dim _bindingSource As New BindingSource
    Dim _ownerCommand, _bankCommand, _accountsCommand, _command6, _command7 As New OleDbCommand
    Dim _annexCommand1, _annexCommand2, _annexCommand3 As New OleDbCommand
    Dim _command10, _command11, _challanCommand, _command13 As New OleDbCommand
    Dim _ownerAdapter, _bankAdapter, _accountsAdapter, _adapterSix, _adapterSeven, _adapterEight, _adapterNine, _adapterTen, _adapterEleven, _challanAdapter, _dataAdapter13 As New OleDbDataAdapter
    Dim _ownerDataSet, _bankDataSet, _accountDataSet, _dataSet6, _dataSet7, _anxData, _anx3Data, TransactionData, CommodityData, _challanData, _dataSet13 As New DataSet
    Dim _ownerBinding, _bankBindingSource, _accountBindingSource, _bindingSource6, _bindingSource7, _anxSource, _anx3Source, TransactionSource, CommoditySource, _challanSource, _bindingSource13 As New BindingSource
    Dim _assessCommand As New OleDbCommand
    Dim _assessAdapter As New OleDbDataAdapter
    Dim _assessDataSet As New DataSet
    Dim _assessBindingSource As New BindingSource
    Dim _assessesCommand As New OleDbCommand
    Dim _assessesAdapter As New OleDbDataAdapter
    Dim _assessesDataSet As New DataSet
    Dim _assessesBindingSource As New BindingSource

    ''' <summary>
    ''' Init1 is prefixed only to the buffer's first line (when lines is 0), so it appears once at
    ''' the very start of the output.
    ''' </summary>
    Public Init1, left, top As String
    Public pagelength, skip As String
    ''' <summary>
    ''' Control strings are embedded inline in the line text; for example, setheadingforgrid wraps
    ''' each heading in DoubleWidthOn and DoubleWidthOff.
    ''' </summary>
    Public BoldOn, BoldOff, ItalicOn, ItalicOff, CondenceOn, CondenceOff, UnderlineOn, UnderlineOff, ReverseOn, ReverseOff As String
    Public DoubleWidthOn, DoubleWidthOff, Moreon, Moreoff, SuperOn, SuperOff As String
    Public printFont, printfont1 As Font
    Public streamToPrint As StreamReader
    Public PageDocument As New PrintDocument

    Public bname, bname1, bname2, bname3, bname4, bname5, bname6, bname7, bname8 As String
    ''' <summary>
    ''' Blanks all nine bname fields. addline1 calls it after every line, so a value set for one
    ''' line doesn't carry into the next.
    ''' </summary>
    Public Sub bnameclear()
        bname = "" : bname1 = "" : bname2 = "" : bname3 = ""
        bname4 = "" : bname5 = "" : bname6 = "" : bname7 = ""
        bname8 = ""
    End Sub
    Dim _periodMonth As Integer
    Dim marr(1) As String

    Public Sub addline1(ByVal instr As String)
        ' Resizing to an upper bound of lines makes index lines valid while keeping the earlier
        ' lines.
        ReDim Preserve str(lines)
        If lines = 0 Then
            str(lines) = Init1 & instr
        Else
            str(lines) = instr
        End If
        bnameclear()
        lines = lines + 1
        countline = countline + 1
        ' The break check must come after both counters are incremented, because it compares their
        ' updated values.
        chkpagebreak1()
    End Sub

    Dim bdate, bdate1, bdate2 As Date
    Dim flag As Integer
    Dim _salesTotal, _salesAdjustment, snet, sded, stxto As Double
    Dim ThresholdAmount, padj, pnet, pded, ptxto As Double
    Dim capgood, taxgood1, taxgood2, txpay, _taxBroughtForward, TaxCredit, totcrdt, nettax, excess, _taxCost, _taxCarriedForward As Double
    Dim amtpaid As Double
    Dim paydate As String
    Dim _taxOutputText, _taxRateText, _taxQuantityText, _taxPriceText, _taxOutputText1, _taxRateText1, _taxQuantityText1, _taxPriceText1, _taxOutputText2, _taxPriceText2, _taxQuantityText2, _taxRateText2, _taxOutputText3, _taxPriceText3, _taxQuantityText3, _taxRateText3, _taxPriceText4, _taxOutputText4, _taxQuantityText4, _taxRateText4 As String
    Dim _taxPriceText5, _taxOutputText5, _taxQuantityText5, _taxRateText5, _taxPriceText6, _taxQuantityText6, _taxRateText6, _taxOutputText6 As String
    Dim _costText1, _costText2, _costText3, _costText4, _costText5 As String
    Dim CstNumber As String
    Dim arperc1, arperc11, arperc12, arperc13, arperc14 As String
    Dim arperc4, arperc41, arperc42, arperc43, arperc44 As String
    Dim arperc125, arperc121, arperc122, arperc123, arperc124 As String
    Dim arpercoth, arpercoth1, arpercoth2, arpercoth3, arpercoth4 As String
    Dim pperc1, pperc11, pperc12, pperc13, pperc14 As String
    Dim pperc4, pperc41, pperc42, pperc43, pperc44 As String
    Dim pperc125, pperc121, pperc122, pperc123, pperc124 As String
    Dim ppercoth, ppercoth1, ppercoth2, ppercoth3, ppercoth4 As String
    Dim _pageSpace, _pageSpace1, _pageSpace2, _pageSpace3, _pageSpace4, _pageSpace5 As String
    Dim _paymentOut, _paymentRate, _paymentQuantity, _paymentPrice, _paymentOut1, _paymentRate1, _paymentQuantity1, _paymentPrice1, _paymentOut2, _paymentPrice2 As String
    Dim _paymentQuantity2, _paymentRate2, _paymentOut3, _paymentPrice3, _paymentQuantity3, _paymentRate3, _paymentPrice4, _paymentOut4, _paymentQuantity4, _paymentRate4 As String
    Dim _paymentPrice5, _paymentOut5, _paymentQuantity5, _paymentRate5, _paymentPrice6, _paymentQuantity6, _paymentRate6, _paymentOut6 As String
    Dim cap, _capitalAmount1, _capitalAmount2, _capitalAmount3, _capitalAmount4, _capitalAmount5 As String
    Dim _taxReadText, _taxReadText1, _taxReadText2, _taxReadText3, _taxReadText4, _taxReadText5, _taxUnreadText, _taxUnreadText1, _taxUnreadText2, _taxUnreadText3 As String
    Dim _taxUnreadText4, _taxUnreadText5, _creditBillForm, _creditBillFormSlot1, _creditBillFormSlot2, _creditBillFormSlot3, _creditBillFormSlot4, _creditBillFormSlot5, _creditDate, _creditDateSlot1 As String
    Dim _creditDateSlot2, _creditDateSlot3, _creditDateSlot4, _creditDateSlot5, _totalCredit, _totalCreditSlot1, _totalCreditSlot2, _totalCreditSlot3, _totalCreditSlot4, _totalCreditSlot5 As String
    Dim _taxPaidText1, _taxPaidText2, _taxPaidText3, _taxPaidText4, _taxPaidText5, _taxPaidText, _netTaxText, _netTaxText1, _netTaxText2, _netTaxText3 As String
    Dim _netTaxText4, _netTaxText5, _exciseText, _exciseText1, _exciseText2, _exciseText3, _exciseText4, _exciseText5 As String
    Dim _creditCostText, _creditCostText1, _creditCostText2, _creditCostText3, _creditCostText4, _creditCostText5 As String
    Dim _creditCForm, _creditCFormSlot1, _creditCFormSlot2, _creditCFormSlot3, _creditCFormSlot4, _creditCFormSlot5 As String
    Dim AmountText, Rate1Amount, _amountSlot2, _amountSlot3, Rate4Amount, _amountSlot5 As String
    Dim _datePaidText, _datePaidText1, _datePaidText2, _datePaidText3, _datePaidText4, _datePaidText5, _cessText, _cessText1, _cessText2, _cessText3, _cessText4, _cessTotalText, _cessTotalText1, _cessTotalText2, _cessTotalText3 As String
    Dim _cessTotalText4 As String
    Dim entx, entx1, entx2, entx3, entx4 As String
    Dim _totalText, _totalText1, _totalText2, _totalText3, _totalText4, _totalText5, _totalText6, _totalText7, _totalText8, _totalText9, _totalText10 As String
    Dim _totalText11, SummaryValue12, SummaryValue13, SummaryValue14, SummaryValue15, SummaryValue16, SummaryValue17, SummaryValue18, SummaryValue19, SummaryValue20 As String
    Dim SummaryValue21, SummaryValue22, SummaryValue23, SummaryValue24, SummaryValue25, SummaryValue26, SummaryValue27, SummaryValue28, SummaryValue29, SummaryValue30 As String
    Dim SummaryValue31, SummaryValue32, SummaryValue33, SummaryValue34, SummaryValue35, SummaryValue36, SummaryValue37 As String
    Dim _readCredit, _readCredit1, _readCredit2, _readCredit3, _readCredit4, _readCredit5 As String
    Dim _taxDeducted, _taxDeductedSlot1, _taxDeductedSlot2, _taxDeductedSlot3, _taxDeductedSlot4, _tdsText5 As String
    Dim Intr, Intr1, Intr2, Intr3, Intr4, Intr5 As String
    Dim _amountExempt, _amountExempt1, _amountExempt2, _amountExempt3, _amountExempt4, _amountExempt5 As String
    Dim _salesInExempt, _salesInExempt1, _salesInExempt2, _salesInExempt3, _salesInExempt4 As String
    Dim _purchaseInExempt, _purchaseInExempt1, _purchaseInExempt2, _purchaseInExempt3, _purchaseInExempt4 As String
    Dim _column1Caption, WordsLine2, WordsLine3, WordsLine4, _column5Caption, _column6Caption As String
    Dim checkdate As Date
    Public DealerID As String
    ''' <summary>
    ''' A FlagGrid value of 1 selects grid paging. CurrentPageCount counts the breaks taken in that
    ''' mode and shifts the break position by 2 per page.
    ''' </summary>
    Public FlagGrid, CurrentPageCount As Integer
    Dim _nameText1, _nameText2 As String
    Dim RecPrint As Boolean
    Dim TotVal, _totalTax As Double
    Dim HFlag, SHFlag As Boolean
    Dim PrntHeadOnTop As Boolean = False
    Dim TotArr(5) As Double
    Public ArrDel(), ArrDel1() As String
    Public ArrPrnt(,) As String
    Public ComprTyp, RecPr, RecArr, SelectedMonth As Integer
    Public STover() As Double
    Public Form601Id As Integer
    Public PrnType As String
    Dim TotTover, TotalTaxAmount As Double
    Dim Perc1(), Perc2(), Perc3(), Perc4(), Perc5(), Perc6() As Array
    Dim Cnt1, Cnt2, Cnt3, Cnt4, Cnt5, Cnt6 As Integer
    Dim comfind As Integer
    Dim Cnt As Integer
    Dim LineArr(25) As String
    Dim LineIndex As Integer
    Dim FormLines(7) As String
    Dim _monthArray1() As Array
    Public TotToverVal, TotTxVal, TotAddTx, TotGrsTover As Double
    Dim ColId As Integer
    Dim GlbTotArr(120) As Double
    Dim ChalMon(11), ChalNo(11), ChalDt(11), ChalBnk(11) As String
    Dim ChalAmt(11) As Double
    Dim ArrInd As Integer = 0
    Const LineBreak As String = vbCrLf

    Public ReadOnly CSALES = 1
    Public ReadOnly HSALES = 2
    Public ReadOnly BTSALES = 3
    Public ReadOnly CPURCHASE = 4
    Public ReadOnly HPURCHASE = 5
    Public ReadOnly BTPURCHASE = 6

    ''' <summary>
    ''' Decides whether the line just added ends a page. Outside grid mode it compares countline
    ''' with pagespagel. In grid mode it uses the running total lines modulo the page length, offset
    ''' by the two extra lines each earlier break added.
    ''' </summary>
    Public Sub chkpagebreak1()
        ' Any runtime error here is skipped, so appending a line is never interrupted by the
        ' paging check.
        On Error Resume Next
        If FlagGrid <> 1 Then
            If countline = pagespagel Then
                putpagebreak1()
            End If
        Else
            ' This guard is needed because, with CurrentPageCount at 0, lines Mod N equals 1 right
            ' after the first line for any N above 1, which would wrongly break after the first
            ' line.
            If lines <> 1 Then
                If Not retgrdVis Then
                    ' Example with N = 60: the first break comes at lines = 61. Page number and
                    ' form feed then bring lines to 63 and CurrentPageCount to 1. The next break
                    ' needs lines Mod 60 = 3, which happens at lines = 123.
                    If lines Mod Val(YearStatementText16) = CurrentPageCount * 2 + 1 Then
                        CurrentPageCount = CurrentPageCount + 1
                        putpagebreak1()
                    End If
                Else
                    If lines Mod Val(RegisterText9) = CurrentPageCount * 2 + 1 Then
                        CurrentPageCount = CurrentPageCount + 1
                        putpagebreak1()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the current page by appending two buffer entries: a page-number line and a form-feed
    ''' line. It then resets the per-page line count and advances the page number.
    ''' </summary>
    Public Sub putpagebreak1()
        On Error Resume Next
        ReDim Preserve str(lines)
        Dim pageNo As String = CStr(count)
        ' The number is centred in a 78-character line: 37 spaces, then "(n)", then 39 minus the
        ' digit count in spaces. For count = 3 that gives 37 + 3 + 38 characters.
        str(lines) = " ".PadRight(37, " "c) & "(" & pageNo & ")" & " ".PadRight(39 - pageNo.Length, " "c)
        countline = 0
        lines = lines + 1
        ReDim Preserve str(lines)
        ' The form feed gets an entry of its own, so the printer ejects the page after the number
        ' line.
        str(lines) = vbFormFeed
        lines = lines + 1
        ' count is incremented only after it has been printed, so it always holds the number of
        ' the page currently being filled.
        count = count + 1
    End Sub

    ''' <summary>
    ''' Writes the report title, followed by either the two year-summary lines or the register line,
    ''' each centred in double width.
    ''' </summary>
    Public Sub setheadingforgrid(ByVal txt As String, ByVal st As Integer)
        On Error Resume Next
        Dim heading As String
        Dim width As Integer
        If YearSummaryCheck3 Or RegisterFlag1 Then
            width = 114
        Else
            width = 80
        End If
        ' initlize runs between create_connection and closeconnection, and the headings are
        ' written only after this sequence finishes.
        create_connection()
        initlize()
        closeconnection()
        heading = txt
        ' Each heading goes through addline1, so it counts toward paging, and if the buffer is
        ' empty the first heading also receives Init1.
        addline1(padcentre(DoubleWidthOn & heading & DoubleWidthOff, width))
        If YearSummaryVisible Then
            addline1(padcentre(DoubleWidthOn & YearSummaryText9 & DoubleWidthOff, width))
            addline1(padcentre(DoubleWidthOn & YearSummaryText10 & DoubleWidthOff, width))
        Else
            addline1(padcentre(DoubleWidthOn & RegisterText1 & DoubleWidthOff, width))
        End If
        ' Clearing _gridLine makes the next grid row start from empty text.
        _gridLine = ""
    End Sub

    ''' <summary>
    ''' If chstr2 appears in chstr1 starting at position point, returns chstr1 with that occurrence
    ''' removed; otherwise chstr1 is returned unchanged. Example: with chstr1 "AB&lt;b&gt;CD",
    ''' chstr2 "&lt;b&gt;" and point 3, the result is "AB" joined to the 2 characters from position
    ''' 6, which is "ABCD".
    ''' </summary>
    Public Function checkcontr(ByVal chstr1 As String, ByVal chstr2 As String) As String
        If Mid(chstr1, point, Len(chstr2)) = chstr2 Then
            Return Mid(chstr1, 1, point - 1) & Mid(chstr1, point + Len(chstr2), Len(chstr1) - point - Len(chstr2) + 1)
        Else
            Return chstr1
        End If
    End Function

    ''' <summary>
    ''' Spells an amount in words. The fraction becomes paisa, and the whole part is split from the
    ''' right into groups that retwamt turns into words, with suffixes Rupees, Hundred, Thousand,
    ''' Lac and Crore.
    ''' </summary>
    Public Function convamttxt(ByVal amtval As Double) As Object
        Dim paisaWords As String
        Dim amountStr As String
        Dim place, digitCount As Integer
        Dim prefix, part As String
        Dim dotPos As Integer
        Dim chunk, result As String
        Dim hasRupees As Boolean = False
        prefix = ""
        Dim words As String
        ' Negative amounts are spelled from their absolute value, with "minus" placed in front.
        If amtval < 0 Then prefix = "minus"
        amountStr = Trim(CStr(Math.Abs(amtval)))
        dotPos = amountStr.IndexOf(".")
        If dotPos > 0 Then
            ' dotPos is zero-based, so the first fraction digit is at Mid position dotPos + 2. The
            ' extra "0" pads a one-digit fraction: "12.5" becomes "12.50", giving "50".
            chunk = Mid(amountStr & "0", dotPos + 2, 2)
            part = CStr(retwamt(chunk))
            If part <> "" Then part &= " Paisa"
            paisaWords = part
            ' Only the whole part is kept for the grouping loop.
            amountStr = Mid(amountStr, 1, dotPos)
        End If
        digitCount = amountStr.Length
        place = 0
        words = ""
        ' Groups are taken from the right. Example for 123456: "56" gets Rupees, "4" gets Hundred,
        ' "23" gets Thousand and "1" gets Lac. When place is 1, a single digit is taken; otherwise
        ' two digits are taken.
        Do While digitCount > 0
            Select Case digitCount
                Case Is > 2
                    If place <> 1 Then
                        chunk = Mid(amountStr, digitCount - 1, 2)
                        part = CStr(retwamt(chunk))
                        amountStr = Mid(amountStr, 1, digitCount - 2)
                        digitCount = amountStr.Length
                    Else
                        chunk = Mid(amountStr, digitCount, 1)
                        part = CStr(retwamt(chunk))
                        amountStr = Mid(amountStr, 1, digitCount - 1)
                        digitCount = amountStr.Length
                    End If
                ' With two digits or fewer left, all of the remainder is used, except at the
                ' hundreds place, where one digit is still taken.
                Case Else
                    If place <> 1 Then
                        part = CStr(retwamt(amountStr))
                        amountStr = ""
                        digitCount = 0
                    Else
                        chunk = Mid(amountStr, digitCount, 1)
                        part = CStr(retwamt(chunk))
                        amountStr = Mid(amountStr, 1, digitCount - 1)
                        digitCount = amountStr.Length
                    End If
            End Select
            ' A suffix is added only when retwamt returns text, so a group with no words also gets
            ' no suffix.
            If part <> "" Then
                Select Case place
                    Case 0
                        part &= " Rupees"
                        hasRupees = True
                    Case 1
                        part &= " Hundred"
                    Case 2
                        part &= " Thousand"
                    Case 3
                        part &= " Lac"
                    Case 4
                        part &= " Crore"
                End Select
            End If
            ' Each new group is prepended, so the highest group ends up first.
            words = part & words
            place = place + 1
        Loop
        result = words
        ' If the rupees group produced no words, as may happen for a value like 500, " Rupees" is
        ' added at the end instead.
        If Not hasRupees Then result &= " Rupees"
        ' Without a decimal point, paisaWords remains Nothing. VB compares Nothing as equal to "",
        ' so nothing is appended in that case.
        If paisaWords <> "" Then result &= paisaWords
        Return prefix & result
    End Function
End Class
