' Builds a plain-text print job as a growing string array and spells amounts out in words for tax
' return reports. Callers append each output line through addline1, which puts Init1 in front of
' the first line and advances the counters. It then calls chkpagebreak1, which decides whether
' putpagebreak1 must close the page with a numbered footer and a form feed. The counters lines,
' countline, count and ContinuationLevel are instance fields, so their values carry from one call
' to the next. setheadingforgrid writes centred double-width titles through the same path.
' ConvAmtTxt turns a number into rupee and paisa words using lac and crore grouping.
Imports System.Data.OleDb
Imports System.Drawing
Imports System.IO
Imports System.Math
Imports System.Windows.Forms

Partial Public Class ReturnPrinter

    ''' <summary>
    ''' pagespagel is the number of lines per page that chkpagebreak1 compares countline against
    ''' when GridFlag is not 1.
    ''' </summary>
    Public pagespagel, AselQ, Arettype, CompanyFlag As Integer
    Public retgrdVis, NatureFlag1, NatureFlag2, NatureFlag3, NatureFlag4, NatureFlag5, NatureFlag6, NatureFlag7, NatureFlag8, NatureFlag9 As Boolean
    Public NatureFlag10, NatureFlag11, NatureFlag12, NatureFlag13, NatureFlag14, NatureFlag15 As Boolean
    ''' <summary>
    ''' SectionLabel16, and RegisterTitle9 on the next line, are text that chkpagebreak1 converts
    ''' with Val and uses as the page length in grid mode; retgrdVis chooses which one applies.
    ''' </summary>
    Public SectionLabel16, Eptype, ChallanId, Sprett1t, CashSaleColumn1, CashSaleColumn2, CashSaleColumn3, CashSaleColumn4, CashSaleColumn5 As String
    Public YearSectionTitle9, YearSectionTitle10, RegisterTitle9, RegisterTitle1 As String
    ''' <summary>
    ''' YearSectionCheck3 or RegisterCheck1 widens setheadingforgrid titles to 114 columns.
    ''' YearSectionVisible makes it print the two year-section titles instead of RegisterTitle1.
    ''' </summary>
    Public YearSectionCheck3, IsPrd5Active, IsPrd4Active, CashSaleCheck1, RegisterCheck1, YearSectionVisible As Boolean
    Public PSLines As Integer
    Public StrDataDir, FinancialYear As String
    Public PSTop, pstopm As Integer
    Public PrintfRd1c, PrintfRd2c, PrintfRd3c, PrintfRd7c, PrintfC1c As Boolean
    Public PrintfC1t, PrintfC2t, Printft1t, Printft2t, Printft3t, Printft4t As String, TitleT26t As String
    Public Resold, Manuf, Purch As Integer, SelectedTurnoverId As String
    Public FileMVis As Boolean
    Public Form3V As Integer
    Public FileWVis As Boolean

    Public Form3Pr As New PrintPreviewDialog(), FileMPr As New PrintPreviewDialog()

    Public AssesWid, AssesHt As Double
    Public FileMV, FileWV As Integer
    Public LeftMargin As Double, PsLpinch, PageBreakFlag As String, PsLeft1 As Double, AdcTitle2, AdcTitle1, ExemptionId, AdtTitle1, extdidT As String
    Public AdjustFlag210 As Integer, PFlagRep, LumpSumId, RefundId As String
    Public Challan1Index, Challan2Index As Integer, PartyReadCheck8 As Boolean
    Public ASPathBi As BindingSource, AsPathDs As DataSet
    Public Aselrettype, AselMon As Integer, SelectConnection As OleDbConnection, ContractGrid As DataGridView
    Public recallflag As Boolean
    Public itxt, FromDate, todt, SelectedYear As String
    Public AdtOptFlag As Integer = 0
    ''' <summary>
    ''' point is the 1-based position that checkcontr tests, so the caller has to set it before each
    ''' call.
    ''' </summary>
    Dim point, found, _rowIndex, ColumnIndex, AddressLineIndex, CharIndex As Integer, FieldCount As Integer, GroupKey As String
    ''' <summary>
    ''' lines is both the number of entries already in str and the index where the next entry is
    ''' written.
    ''' </summary>
    Public lines As Integer
    Dim GridText As String
    ''' <summary>
    ''' count is the page number that putpagebreak1 writes into the next footer.
    ''' </summary>
    Public count As Integer
    Dim _connection As New OleDbConnection(), ApplicationConnection As New OleDbConnection(), BankConnection As New OleDbConnection()
    Dim cmd As New OleDbCommand(), _adapter As New OleDbDataAdapter()
    ''' <summary>
    ''' str is the output buffer; it grows one element at a time with ReDim Preserve and keeps the
    ''' earlier entries.
    ''' </summary>
    Public str() As String
    Dim ostr, oarr(2), LineText As String
    ''' <summary>
    ''' countline counts the lines written since the last page break; putpagebreak1 sets it back to
    ''' 0.
    ''' </summary>
    Public countline As Integer
    Dim findrec, genfindrec As Integer, _dataSet As New DataSet(), _bindingSource As New BindingSource()

    Dim _ownerCommand As New OleDbCommand(), BankCommand As New OleDbCommand(), AccountsCommand As New OleDbCommand(), ReportCommand6 As New OleDbCommand()
    Dim ReportCommand7 As New OleDbCommand(), AnnexCommand1 As New OleDbCommand(), AnnexCommand2 As New OleDbCommand(), AnnexCommand3 As New OleDbCommand()
    Dim ReportCommand10 As New OleDbCommand(), ReportCommand11 As New OleDbCommand(), ChallanCommand As New OleDbCommand(), ReportCommand13 As New OleDbCommand()
    Dim _ownerAdapter As New OleDbDataAdapter(), BankAdapter As New OleDbDataAdapter(), AccountsAdapter As New OleDbDataAdapter(), ReportAdapter6 As New OleDbDataAdapter()
    Dim ReportAdapter7 As New OleDbDataAdapter(), ReportAdapter8 As New OleDbDataAdapter(), ReportAdapter9 As New OleDbDataAdapter(), ReportAdapter10 As New OleDbDataAdapter()
    Dim ReportAdapter11 As New OleDbDataAdapter(), ChallanAdapter As New OleDbDataAdapter(), ReportAdapter13 As New OleDbDataAdapter()
    Dim _ownerData As New DataSet(), BankDataSet As New DataSet(), AccountsDataSet As New DataSet(), ReportDataSet6 As New DataSet(), ReportDataSet7 As New DataSet(), ReportDataSet8 As New DataSet()
    Dim ReportDataSet9 As New DataSet(), ReportDataSet10 As New DataSet(), ReportDataSet11 As New DataSet(), ChallanData As New DataSet(), ReportDataSet13 As New DataSet()
    Dim _ownerSource As New BindingSource(), BankBindingSource As New BindingSource(), AccountsBindingSource As New BindingSource(), ReportBinding6 As New BindingSource()
    Dim ReportBinding7 As New BindingSource(), ReportBinding8 As New BindingSource(), ReportBinding9 As New BindingSource(), ReportBinding10 As New BindingSource()
    Dim ReportBinding11 As New BindingSource(), ChallanSource As New BindingSource(), ReportBinding13 As New BindingSource()

    Dim _assessesCommand As New OleDbCommand()
    Dim _assessesAdapter As New OleDbDataAdapter()
    Dim _assessesDataSet As New DataSet()
    Dim _natureBindingSource As New BindingSource()

    Dim _assessCommand As New OleDbCommand()
    Dim _assessAdapter As New OleDbDataAdapter()
    Dim _assessDataSet As New DataSet()
    Dim _assessBinding As New BindingSource()

    Public streamToPrint As System.IO.StreamReader
    Public PrintDocument As New System.Drawing.Printing.PrintDocument()
    ''' <summary>
    ''' Init1 is put in front of the first buffered line only, ahead of any text.
    ''' </summary>
    Public Init1, left, top, pagelength, skip, bname, bname1, bname2, bname3, bname4, bname5, bname6, bname7, bname8 As String
    Public BoldOn, BoldOff, ItalicOn, ItalicOff, CondenceOn, CondenceOff, UnderlineOn, UnderlineOff, ReverseOn, ReverseOff As String
    Public DoubleWidthOn, DoubleWidthOff, Moreon, Moreoff, SuperOn, SuperOff As String
    Public printFont, printfont1 As Font

    Dim _periodMonth As Integer, marr(1) As String, bdate, bdate1, bdate2 As DateTime
    Dim flag As Integer, SalesTurnoverOpen, SalesAdjustment, snet, sded, stxto, PurchaseTurnoverOpen, padj, pnet, pded, ptxto As Double
    Dim capgood, taxgood1, taxgood2, txpay, TaxBroughtForward, TaxCredit, totcrdt, nettax, excess As Double
    Dim TaxCst, TaxCarriedForward, amtpaid As Double
    Dim paydate As String

    Dim TurnoverExtra, TurnoverRate, TurnoverQuantity, TurnoverPrice, TurnoverOther1, TurnoverRate1, TurnoverQuantity1, TurnoverPrice1, TurnoverOther2, TurnoverPrice2, TurnoverQuantity2, TurnoverRate2 As String
    Dim TurnoverOther3, TurnoverPrice3, TurnoverQuantity3, TurnoverRate3, TurnoverPrice4, TurnoverOther4, TurnoverQuantity4, TurnoverRate4, TurnoverPrice5, TurnoverOther5, TurnoverQuantity5, TurnoverRate5 As String
    Dim TurnoverPrice6, TurnoverQuantity6, TurnoverRate6, TurnoverOther6, CstAmount1, CstAmount2, CstAmount3, CstAmount4, CstAmount5, CstAmount As String
    Dim arperc1, arperc11, arperc12, arperc13, arperc14 As String
    Dim arperc4, arperc41, arperc42, arperc43, arperc44 As String
    Dim arperc125, arperc121, arperc122, arperc123, arperc124 As String
    Dim arpercoth, arpercoth1, arpercoth2 As String, arpercoth3, arpercoth4 As String
    Dim pperc1, pperc11, pperc12, pperc13, pperc14, pperc4, pperc41, pperc42 As String
    Dim pperc43, pperc44, pperc125, pperc121, pperc122, pperc123, pperc124 As String
    Dim ppercoth, ppercoth1, ppercoth2, ppercoth3, ppercoth4 As String
    Dim PaymentSlot, PaymentSlot1, PaymentSlot2, PaymentSlot3, PaymentSlot4, PaymentSlot5, PaymentOther, PaymentRate, PaymentQuantity, PaymentPrice, PaymentOther1, PaymentRate1, PaymentQuantity1, PaymentPrice1, PaymentOther2 As String
    Dim PaymentPrice2, PaymentQuantity2, PaymentRate2, PaymentOther3, PaymentPrice3, PaymentQuantity3, PaymentRate3, PaymentPrice4, PaymentOther4, PaymentQuantity4, PaymentRate4, PaymentPrice5, PaymentOther5, PaymentQuantity5, PaymentRate5 As String
    Dim PaymentPrice6, PaymentQuantity6, PaymentRate6, PaymentOther6, cap, CapitalAmount1, CapitalAmount2, CapitalAmount3, CapitalAmount4, CapitalAmount5 As String
    Dim TaxRebate, TaxRebate1, TaxRebate2, TaxRebate3, TaxRebate4, TaxRebate5, TaxUnrebated, TaxUnrebated1 As String, TaxUnrebated2, TaxUnrebated3, TaxUnrebated4, TaxUnrebated5 As String
    Dim CreditBroughtForward, CreditBroughtForward1, CreditBroughtForward2, CreditBroughtForward3, CreditBroughtForward4, CreditBroughtForward5, CreditTotal, CreditTotal1, CreditTotal2, CreditTotal3 As String
    Dim CreditTotal4, CreditTotal5, TotalCredit, TotalCredit1, TotalCredit2, TotalCredit3, TotalCredit4, TotalCredit5 As String
    Dim TaxPaid1, TaxPaid2, TaxPaid3, TaxPaid4, TaxPaid5, TaxPaid, NetTaxText, NetTax1, NetTax2, NetTax3, NetTax4, NetTax5 As String
    Dim ExemptSale, ExemptSale1, ExemptSale2, ExemptSale3, ExemptSale4, ExemptSale5, CreditCst, CreditCst1, CreditCst2, CreditCst3, CreditCst4 As String
    Dim CreditCst5, CreditForm, CreditForm1, CreditForm2, CreditForm3, CreditForm4, CreditForm5, Amount6, Amount1 As String
    Dim Amount2, Amount3, Amount4, Amount5, DateOfPayment, DateOfPayment1, DateOfPayment2, DateOfPayment3, DateOfPayment4 As String
    Dim DateOfPayment5, CstSales, CstSales1, CstSales2, CstSales3, CstSales4, CstTax, CstTax1, CstTax2, CstTax3, CstTax4 As String
    Dim entx, entx1, entx2, entx3, entx4, _totalText, _totalText1, _totalText2, _totalText3, _totalText4 As String
    Dim _totalText5, _totalText6, _totalText7, _totalText8, _totalText9, _totalText10, _totalText11, tot12, tot13, tot14 As String
    Dim tot15, tot16, tot17, tot18, tot19, tot20, tot21, tot22, tot23, tot24 As String
    Dim tot25, tot26, tot27, tot28, tot29, tot30, tot31, tot32, tot33, tot34 As String
    Dim tot35, tot36, tot37, RebateCredit, RebateCredit1, RebateCredit2, RebateCredit3, RebateCredit4, RdCr5 As String
    Dim TaxDeducted, TaxDeducted1, TaxDeducted2, TaxDeducted3, TaxDeducted4, Tds5, Intr, Intr1, Intr2, Intr3 As String
    Dim Intr4, Intr5, AmountExempt, AmountExempt1, AmountExempt2, AmountExempt3, AmountExempt4, AmtEx5 As String
    Dim SalesInExempt, SalesInExempt1, SalesInExempt2, SalesInExempt3, SalesInExempt4 As String
    Dim PurchaseInExempt, PurchaseInExempt1, PurchaseInExempt2, PurchaseInExempt3, PurchaseInExempt4 As String
    Dim MonthColumn1, MonthColumn2, MonthColumn3, MonthColumn4, MonthColumn5, MonthColumn6 As String
    Dim checkdate As DateTime

    ''' <summary>
    ''' GridFlag = 1 switches chkpagebreak1 to modulo-based paging, and ContinuationLevel counts the
    ''' breaks taken in that mode.
    ''' </summary>
    Public DealerID As String, GridFlag, ContinuationLevel As Integer
    ''' <summary>
    ''' addline1 calls this after every line, so values left in the bname fields never carry past
    ''' the line just added.
    ''' </summary>
    Public Sub bnameclear()
        bname = "" : bname1 = "" : bname2 = "" : bname3 = "" : bname4 = "" : bname5 = "" : bname6 = "" : bname7 = "" : bname8 = ""
    End Sub
    Private PartyName1, PartyName2 As String

    Dim RecPrint As Boolean, TotVal, TotalTax As Double, HFlag, SHFlag As Boolean
    Dim PrntHeadOnTop As Boolean = False
    Dim TotArr(5) As Double
    Public ArrDel(), ArrDel1() As String, ArrPrnt(,) As String
    Public ComprTyp, RecPr, RecArr, SelectedMonth As Integer
    Public STover() As Double
    Public Form601Id As Integer, PrnType As String
    Dim TotTover, TotalTax2 As Double
    Dim Perc1(), Perc2(), Perc3(), Perc4(), Perc5(), Perc6() As Array
    Dim Cnt1, Cnt2, Cnt3, Cnt4, Cnt5, Cnt6, comfind, Cnt As Integer
    Dim LineArr(25) As String, LineCount As Integer, FormArray(7) As String
    Dim _monthColumns() As Array, ColId As Integer
    Dim GlbTotArr(120) As Double
    Dim ChalMon(11), ChalNo(11), ChalDt(11) As String, ChalAmt(11) As Double, ChalBnk(11) As String
    Dim ArrInd As Integer = 0
    ''' <summary>
    ''' Despite the name, LF holds the CR+LF pair, not a lone line feed.
    ''' </summary>
    Private Const LF As String = vbCrLf
    Public OldDateFormat As String = "MM/dd/yyyy"
    Public AdtFrontPg, AuditForm217, AuditAnnexure, AdtReport As Boolean
    Public AuditFooterEnabled As Boolean = False, AdtFtrStr As String = ""
    Public TotToverVal, TotTxVal, TotAddTx, TotGrsTover As Double
    Public ReadOnly CSALES = 1, HSALES = 2, BTSALES = 3, CPURCHASE = 4, HPURCHASE = 5, BTPURCHASE = 6

    ''' <summary>
    ''' Writes the line at index lines, then bumps lines and countline before the page check.
    ''' Because of that order, the line just added counts toward the current page and a break lands
    ''' after it.
    ''' </summary>
    Public Sub addline1(ByVal instr As String)
        ' Raising the upper bound to lines opens exactly one new slot at index lines.
        ReDim Preserve str(lines)

        If lines = 0 Then
            str(lines) = Init1 & instr
        Else
            str(lines) = instr
        End If
        bnameclear()
        lines = lines + 1
        countline = countline + 1
        chkpagebreak1()
    End Sub
    ''' <summary>
    ''' Picks a 80- or 114-column width and writes the heading text centred in double width. Then it
    ''' writes either the two year-section titles or RegisterTitle1, each as its own line through
    ''' addline1, so these lines also count toward paging.
    ''' </summary>
    Public Sub setheadingforgrid(ByVal txt As String, ByVal st As Integer)
        On Error Resume Next
        Dim firaddress As String, col As Integer
        ' = binds tighter than Or, so this reads YearSectionCheck3 Or (RegisterCheck1 = True);
        ' either flag selects the wide layout.
        If YearSectionCheck3 Or RegisterCheck1 = True Then
            col = 114
        Else
            col = 80
        End If
        create_connection()
        initlize()
        closeconnection()
        firaddress = txt
        ' The double-width codes are part of the text handed to padcentre, along with the title.
        addline1(padcentre(DoubleWidthOn & firaddress & DoubleWidthOff, col))

        If YearSectionVisible Then
            addline1(padcentre(DoubleWidthOn & YearSectionTitle9 & DoubleWidthOff, col))
            addline1(padcentre(DoubleWidthOn & YearSectionTitle10 & DoubleWidthOff, col))
        Else
            addline1(padcentre(DoubleWidthOn & RegisterTitle1 & DoubleWidthOff, col))
        End If
        ' GridText is emptied so that grid text built after the heading starts fresh.
        GridText = ""
    End Sub
    ''' <summary>
    ''' Two paging modes. In normal mode a page ends when countline equals pagespagel. In grid mode
    ''' the total line count is tested modulo the configured page length, because putpagebreak1 adds
    ''' two extra entries per break.
    ''' </summary>
    Public Sub chkpagebreak1()
        On Error Resume Next
        ' The test is exact equality, and putpagebreak1 resets countline. So each normal page
        ' holds pagespagel body lines before its footer.
        If GridFlag <> 1 Then
            If countline = pagespagel Then
                putpagebreak1()
            End If
        Else
            ' Skipping lines = 1 stops the very first line from matching, since 1 Mod N = 1 =
            ' 0*2+1 at level 0.
            If lines <> 1 Then
                If retgrdVis = False Then
                    If (lines Mod Val(SectionLabel16)) = (ContinuationLevel * 2) + 1 Then
                        ContinuationLevel = ContinuationLevel + 1
                        putpagebreak1()
                    End If
                Else
                    If (lines Mod Val(RegisterTitle9)) = (ContinuationLevel * 2) + 1 Then
                        ContinuationLevel = ContinuationLevel + 1
                        putpagebreak1()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ends the current page. It adds a centred page-number footer, then a form-feed entry, resets
    ''' countline and advances count.
    ''' </summary>
    Public Sub putpagebreak1()
        On Error Resume Next
        ReDim Preserve str(lines)

        Dim strcnt As String = count
        ' The footer is 78 characters wide: 37 spaces, then "(n)", then 39 minus the digit count
        ' spaces. For page 5 that is 37 + 3 + 38.
        str(lines) = " ".PadRight(37, " ") & "(" & strcnt & ")" & " ".PadRight(39 - (strcnt.Length), " ")
        countline = 0
        lines = lines + 1
        ReDim Preserve str(lines)
        ' Chr(12) is the form-feed control character, which ejects the page on a line printer.
        str(lines) = Chr(12)
        lines = lines + 1
        ' count is raised only after the footer is written, so the footer shows the number of the
        ' page being closed.
        count = count + 1
    End Sub
    ''' <summary>
    ''' Removes chstr2 from chstr1 only when it occurs exactly at position point; otherwise chstr1
    ''' comes back unchanged. Example: "ABCDE", point 2, "BC" gives "A" &amp; "DE" = "ADE".
    ''' </summary>
    Public Function checkcontr(ByVal chstr1 As String, ByVal chstr2 As String) As String
        If Mid(chstr1, point, Len(chstr2)) = chstr2 Then
            checkcontr = Mid(chstr1, 1, point - 1) & Mid(chstr1, point + Len(chstr2), Len(chstr1) - point - Len(chstr2) + 1)
        Else
            checkcontr = chstr1
        End If
    End Function


#Region "Function ConvAmtTxt"

    ''' <summary>
    ''' ConvAmtTxt
    ''' Convert Amount to Indian English Words
    ''' </summary>
    ''' <param name="AmtVal">Double: Amount to be converted</param>
    ''' <param name="cRupees">Boolean Optional argument: If specified as false 'Rupees Only' will not be 
    ''' returned if Amount is in whole digits </param>
    ''' <returns>String</returns>
    ''' <remarks>If Amount is negative return text will contain a 'minus' at its start</remarks> 
    Public Function ConvAmtTxt(ByVal AmtVal As Double, Optional ByVal cRupees As Boolean = True) _
            As String
        Dim sAmt As Object = "", i2 As String, wrdAmt2 As Object = ""
        Dim wrdAmt3 As Object = "", S4 As Object = "", Dec As String = "", WAmt3 As Object = ""
        Dim DeciFlag As Boolean = False, MnsVal As String = ""

        Try
            If AmtVal < 0 Then
                MnsVal = "minus "   'Add a minus to the start of the return text
            End If

            ' Zero-pads to at least ten integer digits with exactly two decimals, rounding to
            ' paisa. The fixed width lets the loop below peel digit groups off the right.
            sAmt = Format(Math.Abs(AmtVal), "0000000000.00")
            ' IndexOf is zero-based, so intColonPos also equals the number of integer digits.
            Dim intColonPos As Integer = sAmt.IndexOf(".")

            If intColonPos > 0 Then    'Truncate the Paisa part into a separate variable i.e. Dec
                ' intColonPos + 1 is the 1-based position of the point, so + 2 starts at the first
                ' paisa digit.
                Dec = Mid(sAmt, intColonPos + 2, 2)
                wrdAmt3 = NumberToWords(CStr(Dec), True)

                If wrdAmt3 <> "" Then
                    wrdAmt3 = wrdAmt3 & " Paisa"
                End If
                WAmt3 = wrdAmt3  'WAmt3 is now a text string corresponding to the
                 'value in Dec i.e. the portion of value after . of the decimal in the 
                 'Amount to be converted
                sAmt = Mid(CStr(sAmt), 1, intColonPos)   'sAmt now contains only the number
                'in INTEGER Format
            End If

            ' Groups are taken from the right: two digits for units (pos 0), one for hundreds (pos
            ' 1), then two each for thousand, lac and crore. Example: 1234567.50 becomes
            ' "0001234567". That yields "67", "5", "34", "12", then "00" and finally "0" at pos 5,
            ' which has no suffix case.
            Dim L As Integer = sAmt.Length()
            Dim pos As Integer = 0
            Dim Rtext As String = "" 'Return text

            While (L > 0)
                If (L > 2) Then
                    ' Only the hundreds place (pos 1) consumes a single digit, which gives the
                    ' 2-1-2-2-2 grouping.
                    If (pos <> 1) Then
                        i2 = Mid(CStr(sAmt), L - 1, 2)
                        wrdAmt2 = NumberToWords(CStr(i2), True)
                        sAmt = Mid(CStr(sAmt), 1, L - 2)
                        L = sAmt.Length()
                    Else
                        S4 = Mid(sAmt, L, 1)
                        wrdAmt2 = NumberToWords(CStr(S4), True)
                        sAmt = Mid(sAmt, 1, L - 1)
                        L = sAmt.Length()
                    End If
                Else
                    ' Two or fewer digits remain, so the whole remainder becomes one group and the
                    ' loop ends. The exception is the hundreds slot, which still takes only its
                    ' one digit.
                    If (pos <> 1) Then
                        wrdAmt2 = NumberToWords(CStr(sAmt), True)
                        sAmt = ""
                        L = 0
                    Else
                        S4 = Mid(sAmt, L, 1)
                        wrdAmt2 = NumberToWords(CStr(S4), True)
                        sAmt = Mid(sAmt, 1, L - 1)
                        L = sAmt.Length()
                    End If
                End If

                ' A suffix is attached only when the group produced words, so groups with no words
                ' get no Hundred, Thousand, Lac or Crore label.
                If wrdAmt2 <> "" Then
                    Select Case pos
                        Case 0
                            If cRupees Then
                                wrdAmt2 = wrdAmt2 & " Rupees Only"
                            End If
                            ' DeciFlag records that "Rupees Only" is already attached to the units
                            ' group.
                            DeciFlag = True
                        Case 1
                            wrdAmt2 = wrdAmt2 & " Hundred "
                        Case 2
                            wrdAmt2 = wrdAmt2 & " Thousand "
                        Case 3
                            wrdAmt2 = wrdAmt2 & " Lac "
                        Case 4
                            wrdAmt2 = wrdAmt2 & " Crore "

                    End Select
                End If

                ' Groups arrive from least to most significant, so each one is prepended to keep
                ' the words in reading order.
                Rtext = wrdAmt2 + Rtext
                pos = pos + 1
            End While

            ConvAmtTxt = Rtext
            ' This covers units groups that gave no words, such as 1200. Here "Rupees Only"
            ' follows the trailing space left by the last suffix.
            If Not DeciFlag Then
                If cRupees Then
                    ConvAmtTxt = ConvAmtTxt + IIf(ConvAmtTxt.ToString.Trim <> "", "Rupees Only", "")
                End If
            End If

            ' Replace turns every "Only" into "and " so the paisa words follow. Example: "...
            ' Rupees Only" with 50 paisa becomes "... Rupees and " plus the words for 50 and "
            ' Paisa".
            If WAmt3 <> "" Then
                ConvAmtTxt = ConvAmtTxt.ToString.Replace("Only", "and ") & WAmt3
            End If

        Catch
            ' On an error the message is shown and execution continues, returning whatever text
            ' had been built.
            MsgBox("CLASS/ERR/TOOL/005" & vbCrLf & Err.Description, vbCritical, Err.Source)
        End Try

        ' The minus prefix is added outside the Try, so negative inputs get it even after an
        ' error.
        ConvAmtTxt = MnsVal + ConvAmtTxt

    End Function
#End Region
End Class
