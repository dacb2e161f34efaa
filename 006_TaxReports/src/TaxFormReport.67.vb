' Builds the fixed-width text pages of the tax form report through addline. GlbWrite prints a
' three-page global summary. It takes five columns at a time from the grid _monthArray1 and gives
' each row one label. NewWrtArr reads the grid through a shared row cursor, ArrInd, and moves it
' one row down after each call. So the NewWrtArr calls must follow the grid's row order exactly.
' The firm header fields come from the first row of the first table in _dataSet. CSTAppendix
' resets the page counters and prints two appendix sections, with an optional page break between
' them.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Turns a period code into a column caption. Codes 1 to 12 give calendar months, 0 gives
    ''' "Total", 13 gives "Annual" and 14 gives "Difference".
    ''' </summary>
    Function GetMonth(ByVal mon As Integer) As String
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
            ' Codes 21 to 24 are quarters in the order Apr-Jun, Jul-Sep, Oct-Dec, Jan-Mar, so 21
            ' is the first quarter of a year that starts in April.
            Case 21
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
                ' Code 15 gives an empty caption. A code with no Case, such as 16 or 25, never
                ' assigns the result, so the function returns Nothing rather than "".
                GetMonth = ""
        End Select
    End Function



    ''' <summary>
    ''' Writes one report row: the label, then the cells at row ArrInd of the five columns Clid to
    ''' Clid+4, each padded on the left to 10 characters. PadLeft never shortens text, so a cell
    ''' longer than 10 characters widens its column.
    ''' </summary>
    Sub NewWrtArr(ByVal HeadStr As String, ByVal Clid As Integer, Optional ByVal BOn As Boolean = False)
        If BOn Then
            ' In bold mode the label's first and last characters (its bar borders) are cut off and
            ' put back around the bold codes. The bold then covers both the label and all five
            ' values. A label shorter than two characters makes Substring throw.
            addline("|" & BoldOn & HeadStr.Substring(1, HeadStr.Length - 2) & _
                    "|" & _monthArray1(Clid)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 1)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 2)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 3)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 4)(ArrInd).ToString.PadLeft(10) & BoldOff & "|")
        Else
            addline(HeadStr & _
                    "|" & _monthArray1(Clid)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 1)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 2)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 3)(ArrInd).ToString.PadLeft(10) & _
                    "|" & _monthArray1(Clid + 4)(ArrInd).ToString.PadLeft(10) & "|")
        End If
        ' Moving the shared cursor here is why the caller's order of calls must match the order of
        ' rows in _monthArray1.
        ArrInd += 1
    End Sub

    Sub NewGlbHead()
        On Error Resume Next
        ' Space(25) indents the double-width title. Double width roughly doubles the printed size
        ' of each character, so a smaller indent is used than plain centring would give.
        addline(Space(25) & DoubleWidthOn & BoldOn & UnderlineOn & "GLOBAL SUMMARY" & UnderlineOff & BoldOff & DoubleWidthOff)
        ' NewGlbSubHead has no error handler of its own. If it fails, for example because the
        ' table has no rows, the error comes back to this Sub's Resume Next. The rest of the
        ' sub-heading is then skipped.
        NewGlbSubHead()
    End Sub

    Sub NewGlbSubHead()
        ' Only the first row of the first table is read. The bname fields are reused as scratch
        ' buffers for each header part.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = bname.Trim
        bname = BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff
        addline(padcentre(bname, 78))
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        ' The TIN and CST numbers are each padded to 13 characters before the formatting codes are
        ' added. This keeps the header's layout the same whatever the length of those numbers.
        bname = BoldOn & UnderlineOn & padright(bname, 13) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("cstno")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 13) & UnderlineOff & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("lumpsum")
        ' Only the exact text "1" counts as lumpsum. Any other value, including an empty one,
        ' prints as Regular.
        If bname2 = "1" Then
            bname2 = "Lumpsum"
        Else
            bname2 = "Regular"
        End If
        bname2 = BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff
        bname3 = _dataSet.Tables(0).Rows(0).Item("type")
        ' & binds more loosely than +, so (FinancialYear)+1 is added as a number before joining. A
        ' year N prints as "N-N+1", padded to 10 characters.
        bname4 = FinancialYear & "-" & (FinancialYear) + 1
        bname4 = BoldOn & UnderlineOn & bname4.PadRight(10) & UnderlineOff & BoldOff
        ' Mid(bname3, 1, 1) keeps only the first character of the type field, shown in brackets
        ' after the mode.
        addline("TIN : " & bname & "  CST No: " & bname1 & "  FY: " & bname4 & "  Mode: " & UCase(bname2) & "(" & Mid(bname3, 1, 1) & ")")
    End Sub

    Sub GlbWrite(ByVal Clid As Integer)
        On Error Resume Next
        ' Before printing, rows 1 to 120 of columns 0 to ColId are cleaned. Row 0 holds the period
        ' captions and is never touched. Val reads only leading numeric text, so any cell whose
        ' value comes out as 0 is made blank. This covers "0", "0.00" and any text that does not
        ' start with a number. The only exceptions are the markers "EXCL. TAX" and "INCL. TAX",
        ' checked without regard to case.
        _assessIndex = 1
        Do
            For _rowIndex = 0 To ColId
                ' With On Error Resume Next, a cell that is missing because Clid or ColId is out
                ' of range is skipped instead of stopping the report.
                If UCase(_monthArray1(_rowIndex)(_assessIndex).ToString) <> "EXCL. TAX" And UCase(_monthArray1(_rowIndex)(_assessIndex).ToString) <> "INCL. TAX" Then _monthArray1(_rowIndex)(_assessIndex) = IIf(Val(_monthArray1(_rowIndex)(_assessIndex).ToString) = 0, "", _monthArray1(_rowIndex)(_assessIndex).ToString)
            Next
            _assessIndex = _assessIndex + 1
        Loop While _assessIndex <= 120

        NewGlbHead()
        ' The cursor starts at 0, so the first NewWrtArr call prints row 0, the period captions,
        ' as the MONTH/QUARTER heading.
        ArrInd = 0

        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|MONTH/QUARTER        |", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|" & BoldOn & padcentre("SALES TURNOVER", 76) & BoldOff & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        ' The sales page takes grid rows 1 to 35, from TOTAL TURNOVER down to ADJ. TAX ON SALE.
        ' Adding, removing or reordering a NewWrtArr call here moves every later row on all three
        ' pages.
        NewWrtArr("|TOTAL TURNOVER       |", Clid, True)
        NewWrtArr("|DEDUCTION            |", Clid, True)
        NewWrtArr("|  EXEMPTED U/S 5(1)  |", Clid)
        NewWrtArr("|  EXEMPTED U/S 5(2)  |", Clid)
        NewWrtArr("|  B.T. - GOODS MFG.  |", Clid)
        NewWrtArr("|  B.T. - OTHER       |", Clid)

        NewWrtArr("|  REDUCTION(Anx-III) |", Clid, True)

        ' The addline calls draw only borders and section titles. They do not move ArrInd, so they
        ' can be added or removed freely.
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
        addline("|" & BoldOn & "ADJUSTMENT IN TAX ON SALES - (Annexure II)".PadRight(76) & BoldOff & "|")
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

        ' After the page break, the header and the row-0 captions are printed again directly from
        ' the grid. ArrInd does not move, so the purchase page carries on at row 36.
        putpagebreak()
        NewGlbSubHead()
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|MONTH/QUARTER        |" & _monthArray1(Clid)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 1)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 2)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 3)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 4)(0).ToString.PadLeft(10) & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|" & BoldOn & padcentre("PURCHASE TURNOVER", 76) & BoldOff & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        ' The purchase page takes grid rows 36 to 71, from TOTAL TURNOVER down to ADJ. TAX ON
        ' PURCHASE.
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
        addline("|---------------------+----------+----------+----------+----------+----------+")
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
        addline("|" & BoldOn & "ADJUSTMENT IN TAX ON PURCHASE (Annexure-I)".PadRight(76) & BoldOff & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|CREDIT NOTE (+)      |", Clid)
        NewWrtArr("|DEBIT NOTE  (-)      |", Clid)
        NewWrtArr("|TRANSFER OF GOODS (+)|", Clid)
        NewWrtArr("|TRANSFER OF GOODS (-)|", Clid)
        addline("|---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|ADJ. TAX ON PURCHASE |", Clid)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        putpagebreak()
        NewGlbSubHead()
        addline("|---------------------+----------+----------+----------+----------+----------+")
        ' The captions are repeated again for the third page. The tax calculation rows then take
        ' grid rows 72 to 108.
        addline("|MONTH/QUARTER        |" & _monthArray1(Clid)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 1)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 2)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 3)(0).ToString.PadLeft(10) & _
                "|" & _monthArray1(Clid + 4)(0).ToString.PadLeft(10) & "|")
        addline("|---------------------+----------+----------+----------+----------+----------+")
        addline("|" & BoldOn & padcentre("TAX CALCULATION", 76) & BoldOff & "|")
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
        addline("|                     |          |          |          |          |          |")
        ' These four rows print text cells such as the challan number, date of payment and bank
        ' name through the same grid. They pass through the zero-blanking loop above like every
        ' other cell.
        NewWrtArr("|AMOUNT PAID          |", Clid)
        NewWrtArr("|CHALLAN NO.          |", Clid)
        NewWrtArr("|DATE OF PAYMENT      |", Clid)
        NewWrtArr("|BANK NAME            |", Clid)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|OUTSTANDING TAX      |", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        NewWrtArr("|EXCESS TAX PAID  (Q) |", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
        ' TOTAL CREDIT C/F is row 108, the last row read. This is within the 120 rows cleaned at
        ' the start.
        NewWrtArr("|TOTAL CREDIT C/F(P+Q)|", Clid, True)
        addline("+---------------------+----------+----------+----------+----------+----------+")
    End Sub

    ''' <summary>
    ''' Dates with a year before 1900, such as an unset Date whose year is 1, print as an empty
    ''' string. All other dates print as day/month/four-digit year.
    ''' </summary>
    Function CheckDbDate(ByVal OrgDt As Date) As String
        If Year(OrgDt) < 1900 Then Return "" Else Return Format(OrgDt, "dd/MM/yyyy")
    End Function

    ''' <summary>
    ''' Prints a bold, underlined heading centred within the report's 78-character width. The text
    ''' is also kept in bname.
    ''' </summary>
    Sub MainRepHead(ByVal HeadStr As String, Optional ByVal DbWidth As Boolean = False)
        Dim Start As Integer

        bname = HeadStr
        ' The indent is half of the space left over, rounded by CInt to the nearest even number on
        ' a tie. A 20-character heading gets (78-20)/2 = 29 spaces. A heading longer than 78
        ' characters gives a negative count, which Space rejects with an exception.
        Start = CInt((78 - HeadStr.Length) / 2)
        If DbWidth Then
            ' Double-width characters take more room, so the indent is divided by 1.15. For
            ' example, 29 becomes CInt(25.2) = 25.
            Start = CInt(Start / 1.15)
            addline(Space(Start) & DoubleWidthOn & BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff & DoubleWidthOff)
        Else
            addline(Space(Start) & BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff)
        End If
    End Sub

    ''' <summary>
    ''' Starts a new report for the CST appendices. It resets the line and page counters and calls
    ''' InitializeReport before adding the top lines, so the appendix starts from a fresh page
    ''' count.
    ''' </summary>
    Sub CSTAppendix()
        On Error Resume Next

        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        addtoplines((PSTop), str, lines, pstopm)
        Dim breakpage As Boolean = False
        ' vbDefaultButton2 makes No the default answer. Unless the user picks Yes, both appendices
        ' print on the same page, separated by two blank lines.
        If MsgBox("Would you like to Print Appendix I & II in Seperate pages ?", vbDefaultButton2 + vbYesNo) = vbYes Then breakpage = True
        ' Section 1 is always written before section 2. The optional page break goes only between
        ' them.
        CSTAppedixDet(1)
        If breakpage Then putpagebreak()
        addline(" ")
        addline(" ")
        CSTAppedixDet(2)
    End Sub

End Class
