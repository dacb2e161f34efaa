' Builds a fixed-width global tax summary and related report headings as 78-character lines, with
' printer formatting codes, from in-memory column arrays and the first row of the dataset.
' GlbWrite drives the summary. It blanks zero cells and prints a banner and business sub-heading.
' It then writes three pages, for sales, purchase and tax calculation, where each labelled row
' comes from NewWrtArr reading the next row index from five adjacent column arrays. The shared row
' counter ArrInd links the sequence of NewWrtArr calls to the row layout of the arrays, so call
' order matters. Smaller helpers map period codes to labels, format dates, centre titles and start
' the CST appendix printout.
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Maps a period code to its column label: 0 is the total, 1 to 12 are calendar months, 13 is
    ''' annual, 14 is difference, 15 is a blank label and 21 to 24 are quarters. There is no Case
    ''' Else, so any other code leaves the function result as Nothing.
    ''' </summary>
    Public Function GetMonth(ByVal mon As Integer) As String
        Select Case mon
            Case 0
                GetMonth = "Total"
            Case 1
                GetMonth = "January"
            Case 2
                GetMonth = "February"
            Case 3
                GetMonth = "March"
            Case 4
                GetMonth = "April"
            Case 5
                GetMonth = "May"
            Case 6
                GetMonth = "June"
            Case 7
                GetMonth = "July"
            Case 8
                GetMonth = "August"
            Case 9
                GetMonth = "September"
            Case 10
                GetMonth = "October"
            Case 11
                GetMonth = "November"
            Case 12
                GetMonth = "December"
            ' Quarter codes start from April: 21 covers April to June, and 24 wraps round to
            ' January to March.
            Case 21 'Quarter
                GetMonth = "Apr - Jun"
            Case 22
                GetMonth = "Jul - Sep"
            Case 23
                GetMonth = "Oct - Dec"
            Case 24
                GetMonth = "Jan - Mar"
            Case 13
                GetMonth = "Annual"
            Case 14
                GetMonth = "Difference"
            Case 15
                GetMonth = ""
        End Select
    End Function
    ''' <summary>
    ''' Prints one table row: the 23-character label, then five cells taken from row ArrInd of
    ''' column arrays Clid to Clid+4. Each cell is right-aligned in 10 characters and closed with a
    ''' bar, so the line is 1+21+1+5×11 = 78 characters. Changing the pad width breaks alignment
    ''' with every divider line in GlbWrite.
    ''' </summary>
    Public Sub NewWrtArr(ByVal HeadStr As String, ByVal Clid As Integer, Optional ByVal BOn As Boolean = False)

        ' For bold rows, Substring(1, Length-2) strips the label's outer bars, for example turning
        ' "|TOTAL TURNOVER       |" into its 21 inner characters. The bars are then placed outside
        ' BoldOn and BoldOff, so the bold span covers the label and all five cells but not the
        ' outer border.
        If BOn Then
            addline("|" + BoldOn + HeadStr.Substring(1, HeadStr.Length - 2) + "|" + _monthColumns(Clid).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 1).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 2).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 3).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 4).GetValue(ArrInd).ToString.PadLeft(10) + BoldOff + "|")
        Else
            addline(HeadStr + _monthColumns(Clid).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 1).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 2).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 3).GetValue(ArrInd).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 4).GetValue(ArrInd).ToString.PadLeft(10) + "|")
        End If
        ' Advancing here lets GlbWrite list rows without passing an index: each call consumes the
        ' next row, so callers must call in the same order as the rows are stored.
        ArrInd = ArrInd + 1
    End Sub
    ''' <summary>
    ''' Prints the double-width banner, then the business sub-heading. NewGlbSubHead has no handler
    ''' of its own, so an error there returns to this On Error Resume Next and the rest of that
    ''' sub-heading is skipped.
    ''' </summary>
    Public Sub NewGlbHead()
        On Error Resume Next
        addline(Space(25) & DoubleWidthOn & BoldOn & UnderlineOn & "GLOBAL SUMMARY" & UnderlineOff & BoldOff & DoubleWidthOff)
        NewGlbSubHead()
    End Sub
    ''' <summary>
    ''' Builds two heading lines from the first row of the first table: the centred, underlined
    ''' business name, then one line with TIN, CST number, financial year and mode. The shared bname
    ''' fields are reused as scratch strings, overwritten step by step.
    ''' </summary>
    Public Sub NewGlbSubHead()
        bname = _dataSet.Tables(0).Rows(0)("bname")
        bname = bname.Trim
        bname = BoldOn + UnderlineOn + bname + UnderlineOff + BoldOff
        addline(padcentre(bname, 78))
        bname = _dataSet.Tables(0).Rows(0)("tinno")
        ' TIN and CST numbers are padded to 13 characters before the formatting codes are wrapped
        ' round them, so the visible width stays fixed.
        bname = BoldOn + UnderlineOn + padright(bname, 13) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("cstno")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 13) + UnderlineOff + BoldOff
        bname2 = _dataSet.Tables(0).Rows(0)("lumpsum")
        ' Only the exact string "1" selects Lumpsum; any other value, including a blank, prints
        ' Regular.
        If bname2 = "1" Then
            bname2 = "Lumpsum"
        Else
            bname2 = "Regular"
        End If
        bname2 = BoldOn + UnderlineOn + bname2 + UnderlineOff + BoldOff
        bname3 = _dataSet.Tables(0).Rows(0)("type")
        ' The year span is the FinancialYear text, a dash, then that number plus one, so a start
        ' year N prints as "N-N+1". CDbl needs FinancialYear to be numeric text.
        bname4 = FinancialYear + "-" + CStr(CDbl(FinancialYear) + 1)
        bname4 = BoldOn + UnderlineOn + bname4.PadRight(10) + UnderlineOff + BoldOff
        ' Mode shows the upper-cased Lumpsum/Regular word, followed in brackets by only the first
        ' character of the type field.
        addline("TIN : " + bname + "  CST No: " + bname1 + "  FY: " + bname4 + "  Mode: " + UCase(bname2) + "(" + Mid(bname3, 1, 1) + ")")

    End Sub
    ''' <summary>
    ''' Prints the three-page global summary for the five period columns starting at Clid. It first
    ''' blanks zero cells, then writes fixed labels in a strict sequence. Each NewWrtArr consumes
    ''' the next array row, so adding, removing or reordering one NewWrtArr line shifts every later
    ''' figure under the wrong label. On Error Resume Next lets the report continue past any
    ''' statement that fails, such as an index outside an array.
    ''' </summary>
    Public Sub GlbWrite(ByVal Clid As Integer)
        On Error Resume Next
        ' Cells 1 to 120 of each column array whose Val is zero are replaced with an empty string,
        ' so "0" or "0.00" prints blank while "125.50" stays. Cell 0, the period heading, is never
        ' touched. Val also gives zero for text that does not start with a number, which is why
        ' the "EXCL. TAX" and "INCL. TAX" markers are excluded.
        For ColumnIndex = 1 To 120
            For _rowIndex = 0 To ColId
                If (UCase(_monthColumns(_rowIndex).GetValue(ColumnIndex).ToString) <> "EXCL. TAX") And (UCase(_monthColumns(_rowIndex).GetValue(ColumnIndex).ToString) <> "INCL. TAX") Then
                    _monthColumns(_rowIndex).SetValue(IIf(Val(_monthColumns(_rowIndex).GetValue(ColumnIndex).ToString) = 0, "", _monthColumns(_rowIndex).GetValue(ColumnIndex).ToString), ColumnIndex)
                End If
            Next
        Next
        NewGlbHead()
        ' Reset so the MONTH/QUARTER call below reads row 0, the period headings, and each later
        ' call reads the next row in order.
        ArrInd = 0
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|MONTH/QUARTER        |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        ' padcentre to 76 plus the two bars gives the same 78-character width as the data rows.
        addline("|" + BoldOn + padcentre("SALES TURNOVER", 76) + BoldOff + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TOTAL TURNOVER       |", Clid, True)
        NewWrtArr("|DEDUCTION            |", Clid, True)
        NewWrtArr("|  EXEMPTED U/S 5(1)  |", Clid)
        NewWrtArr("|  EXEMPTED U/S 5(2)  |", Clid)
        NewWrtArr("|  B.T. - GOODS MFG.  |", Clid)
        NewWrtArr("|  B.T. - OTHER       |", Clid)
        NewWrtArr("|  REDUCTION(Anx-III) |", Clid, True)
        ' Divider lines are plain addline calls and do not advance ArrInd; only NewWrtArr calls
        ' use up array rows.
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|   SALES IN SEC.5(2) |", Clid)
        NewWrtArr("|   IMPORT            |", Clid)
        NewWrtArr("|   SALES IN SEC.5(3) |", Clid)
        NewWrtArr("|   INTERSTATE (OGS)  |", Clid)
        NewWrtArr("|   OUTSTATE SALES    |", Clid)
        NewWrtArr("|   R.R. SALES        |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|  LABOUR,SERVICES,etc|", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|TAXABLE TURNOVER     |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|   % Wise Details    |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|      1 %            |", Clid)
        NewWrtArr("|      4 %            |", Clid)
        NewWrtArr("|      12.5 %         |", Clid)
        NewWrtArr("|      Other %        |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|OUTPUT TAX ON SALE(A)|", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|Taxable goods - URD  |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|      1 %            |", Clid)
        NewWrtArr("|      4 %            |", Clid)
        NewWrtArr("|      12.5 %         |", Clid)
        NewWrtArr("|      Other %        |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|OUTPUT TAX ON URD (B)|", Clid, True)
        addline("|============================================================================|")
        NewWrtArr("|TOTAL OUTPUT TAX(A+B)|", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        addline(" ")
        addline("+---------------------+----------+----------+----------+----------+----------+")
        addline("|" + BoldOn + "ADJUSTMENT IN TAX ON SALES - (Annexure II)".PadRight(76) + BoldOff + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|SALES CANCELLED      |", Clid)
        NewWrtArr("|ALTERATION CONS.(+)  |", Clid)
        NewWrtArr("|ALTERATION CONS.(-)  |", Clid)
        NewWrtArr("|GOODS RETURNED       |", Clid)
        NewWrtArr("|TRANS.THROUGH COMM(+)|", Clid)
        NewWrtArr("|TRANS.THROUGH COMM(-)|", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|ADJ. TAX ON SALE     |", Clid)
        addline("+---------------------+----------+----------+----------+----------+----------+")

        ' On the second page the heading row is printed straight from cell 0 without NewWrtArr.
        ' ArrInd therefore keeps counting from where the sales page stopped, and the purchase rows
        ' continue the same sequence.
        putpagebreak("")
        NewGlbSubHead()
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|MONTH/QUARTER        |" + _monthColumns(Clid).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 1).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 2).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 3).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 4).GetValue(0).ToString.PadLeft(10) + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|" + BoldOn + padcentre("PURCHASE TURNOVER", 76) + BoldOff + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TOTAL TURNOVER       |", Clid, True)
        NewWrtArr("|DEDUCTION            |", Clid, True)
        NewWrtArr("|  EXEMPTED U/S 5(1)  |", Clid)
        NewWrtArr("|  EXEMPTED U/S 5(2)  |", Clid)
        NewWrtArr("|  B.T - OTHER        |", Clid)
        NewWrtArr("|  PURCHASE TAX CREDIT|", Clid)
        NewWrtArr("|  REDUCTION(Anx-III) |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|   PURCH.IN SEC 5(2) |", Clid)
        NewWrtArr("|   EXPORT            |", Clid)
        NewWrtArr("|   PURCH.IN SEC 5(3) |", Clid)
        NewWrtArr("|   INT.STATE PURCHASE|", Clid)
        NewWrtArr("|   OUTSTATE PURCHASE |", Clid)
        NewWrtArr("|   R.R. PURCHASE     |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|TAXABLE TURNOVER     |", Clid, True)

        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|   % Wise Details    |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|Taxable Goods - RD   |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|      1 %            |", Clid)
        NewWrtArr("|      4 %            |", Clid)
        NewWrtArr("|      12.5 %         |", Clid)
        NewWrtArr("|      Other %        |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")

        NewWrtArr("|Capital Goods        |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|      1 %            |", Clid)
        NewWrtArr("|      4 %            |", Clid)
        NewWrtArr("|      12.5 %         |", Clid)
        NewWrtArr("|      Other %        |", Clid)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|Taxable Goods - URD  |", Clid, True)

        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TAX ON CAPITAL GOODS |", Clid)
        NewWrtArr("|TAX ON RD PURCHASE   |", Clid)
        NewWrtArr("|TAX ON URD PURCHASE  |", Clid)
        NewWrtArr("|ENTRY TAX            |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|INPUT TAX CREDIT     |", Clid)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        addline(" ")
        addline("+---------------------+----------+----------+----------+----------+----------+")
        addline("|" + BoldOn + "ADJUSTMENT IN TAX ON PURCHASE (Annexure-I)".PadRight(76) + BoldOff + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|CREDIT NOTE (+)      |", Clid)
        NewWrtArr("|DEBIT NOTE  (-)      |", Clid)
        NewWrtArr("|TRANSFER OF GOODS (+)|", Clid)
        NewWrtArr("|TRANSFER OF GOODS (-)|", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|ADJ. TAX ON PURCHASE |", Clid)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        ' The third page repeats the sub-heading and period headings the same way. Its rows
        ' continue the ArrInd sequence after the purchase adjustment row.
        putpagebreak("")
        NewGlbSubHead()
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|MONTH/QUARTER        |" + _monthColumns(Clid).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 1).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 2).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 3).GetValue(0).ToString.PadLeft(10) + "|" + _monthColumns(Clid + 4).GetValue(0).ToString.PadLeft(10) + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|" + BoldOn + padcentre("TAX CALCULATION", 76) + BoldOff + "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|B/F TAX CREDIT       |", Clid, True)
        NewWrtArr("|INPUT TAX CREDIT     |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TOTAL TAX CREDIT     |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|ADJ. OF PURCHASE TAX |", Clid)
        NewWrtArr("|GROSS TAX CREDIT     |", Clid)
        NewWrtArr("|ANY REDUCTION        |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|  U/S 11(3)(b)(i)    |", Clid)
        NewWrtArr("|  B.T GOODS MFG.     |", Clid)
        NewWrtArr("|  B.T - OTHERS       |", Clid)
        NewWrtArr("|  GOODS EXEMPTED     |", Clid)
        NewWrtArr("|  OTHER REASON       |", Clid)

        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|NET TAX CREDIT       |", Clid, True)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TAX ON SALE  (A)     |", Clid)
        NewWrtArr("|TAX ON URD   (B)     |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TAX PAYABLE  (A+B)   |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|REDUCTION IN TAX     |", Clid, True)
        addline("|                     +----------+----------+----------+----------+----------+")
        NewWrtArr("|  ADJ. TAX ON SALE   |", Clid)
        NewWrtArr("|  REMISSION U/S 41   |", Clid)
        NewWrtArr("|  TDS/ADJ.           |", Clid)
        NewWrtArr("|  ADJ.OF DEPOSIT     |", Clid)
        NewWrtArr("|  NET TAX CREDIT     |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|NET TAX PAYABLE      |", Clid, True)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|EXCESS TAX CREDIT    |", Clid)
        NewWrtArr("|CREDIT ADJ. FOR CST  |", Clid)
        NewWrtArr("|EXCESS CLAIMED REFUND|", Clid)
        NewWrtArr("|TAX CREDIT C/F   (P) |", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TAX PAYABLE      (X) |", Clid)
        NewWrtArr("|INTEREST         (Y) |", Clid)
        NewWrtArr("|PENALTY          (Z) |", Clid)
        NewWrtArr("|TOTAL PAYABLE (X+Y+Z)|", Clid, True)
        ' This spacer row has empty cells and uses up no array row.
        addline("|                     |          |          |          |          |          |")
        NewWrtArr("|AMOUNT PAID          |", Clid)
        ' Challan number, payment date and bank name come from the same column arrays as the
        ' amounts, so they are text cells. The earlier blanking pass clears any of them whose Val
        ' is zero.
        NewWrtArr("|CHALLAN NO.          |", Clid)
        NewWrtArr("|DATE OF PAYMENT      |", Clid)
        NewWrtArr("|BANK NAME            |", Clid)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|OUTSTANDING TAX      |", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|EXCESS TAX PAID  (Q) |", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|TOTAL CREDIT C/F(P+Q)|", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
    End Sub

    ''' <summary>
    ''' Converts a date to dd/MM/yyyy text. Any year before 1900 returns an empty string, so an
    ''' unset value such as the default Date, which falls in year 1, prints blank.
    ''' </summary>
    Public Function CheckDbDate(ByVal OrgDt As Date) As String
        If Year(OrgDt) < 1900 Then
            CheckDbDate = ""
        Else
            CheckDbDate = Format(OrgDt, "dd/MM/yyyy")
        End If

    End Function


    ''' <summary>
    ''' Centres a title within 78 columns using half the spare width, rounded to an Integer. For
    ''' example, a 20-character title gets (78-20)/2 = 29 leading spaces. The title is stored in the
    ''' shared bname field.
    ''' </summary>
    Public Sub MainRepHead(ByVal HeadStr As String, Optional ByVal DbWidth As Boolean = False)
        Dim jj As Integer
        bname = HeadStr
        jj = (78 - HeadStr.Length) / 2
        ' Double-width text takes more room, so the padding is divided by 1.15 and rounded again:
        ' 29 becomes 25.
        If DbWidth = True Then
            jj = (jj) / 1.15
            addline(Space(jj) + DoubleWidthOn + BoldOn + UnderlineOn + bname + UnderlineOff + BoldOff + DoubleWidthOff)
        Else
            addline(Space(jj) + BoldOn + UnderlineOn + bname + UnderlineOff + BoldOff)
        End If

    End Sub

    Public Sub CSTAppendix()
        Dim retval As Boolean
        ' With On Error Resume Next, an error in any step here skips to the next statement,
        ' including one raised in a called routine without its own handler, so the second appendix
        ' is still attempted.
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, lines, pstopm)
        retval = False


        ' The dialog's default button is No, so pressing Enter keeps both appendices on the same
        ' page, separated only by the two blank lines.
        If MsgBox("Would you like to Print Appendix I & II in Seperate pages ?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            retval = True
        End If

        CSTAppedixDet(1)

        If retval Then putpagebreak("")

        addline(" ")
        addline(" ")

        CSTAppedixDet(2)
    End Sub


End Class
