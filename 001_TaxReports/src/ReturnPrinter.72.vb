' Prints the tax credit reduction calculation stored in OGSTAXCRDT for the period chosen by the
' Printf selection flags, followed by any notes for that period. It works out the period's end
' date and uses the financial year to decide whether a reduction can apply. It then reads the row
' whose FromDate equals that date and writes it out with addline in the layout its CALTYPE
' selects: method 1 (sales, OGS, ratio, purchases, with an optional second block), method 2 (net
' OGS less and add rows giving cost of material) or 0 (net figure only). It relies on state shared
' across the partial class: the selection flags and indexes, FinancialYear, the line counters, and
' the scratch fields bname, bname1, bname2 and marr, which it overwrites. MsgFlg and OnlyAnxFlg
' decide whether the user is prompted, whether a page break and title are printed, and whether
' page state is reset first.
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Partial Public Class ReturnPrinter

#Region "PRINT TAX Credit Reduction Due to OGS"

    ''' <summary>
    ''' With MsgFlg on, the user is asked before printing and the title is printed. The calculation
    ''' also starts after a page break unless OnlyAnxFlg is set. OnlyAnxFlg on resets the page state
    ''' and starts a fresh top before anything else, and also prints the title. With both off, only
    ''' the figures are added to what is already buffered, with no prompt, break or title.
    ''' </summary>
    Public Sub Prn_OGSTaxCreditDet(ByVal Cn As OleDbConnection, Optional ByVal MsgFlg As Boolean = True, Optional ByVal OnlyAnxFlg As Boolean = False)

        ' Only whether a value exists matters here: a blank CSTNO suppresses the whole printout,
        ' notes included.
        Dim AssMstDtRd As String = GetValue(Cn, "SELECT CSTNO FROM ASSESSES_MASTER")

        ' Set once the calculation has been printed or the user has asked for notes; at the end it
        ' decides whether the notes follow without a separate question.
        Dim pVal As Boolean = False

        If AssMstDtRd.Trim <> "" Then
            Dim curdate As String = "", CrdtFlg As Boolean = False, NotesTxt As String = ""
            ' The period end date comes from whichever selection flag is set (monthly, quarterly
            ' or annual); with none set, curdate stays empty.
            If PrintfRd1c Then
                curdate = monthly(PrintfC1t)
            ElseIf PrintfRd2c Then
                curdate = quater(PrintfC2t)
            ElseIf PrintfRd3c Then
                ' VB evaluates + before &, so FinancialYear 2010 gives "31/03/2011".
                curdate = "31/03/" & FinancialYear + 1
            End If

            CrdtFlg = False

            ' CrdtFlg gates everything below, notes included. In FinancialYear 2010 the month,
            ' read from characters 4 and 5 of the dd/mm/yyyy date, must be 7 to 12 or 1 to 3. So
            ' "30/09/2010" and the annual "31/03/2011" qualify, but "30/06/2010" does not. Every
            ' later year qualifies; earlier years never do.
            If FinancialYear = 2010 Then
                If Val(Mid(curdate, 4, 2)) >= 7 Or Val(Mid(curdate, 4, 2)) <= 3 Then
                    CrdtFlg = True
                End If
            ElseIf FinancialYear > 2010 Then
                CrdtFlg = True
            End If

            ' Resets the shared line counters before this routine's first addline call.
            lines = 0 : count = 1
            ' When OnlyAnxFlg is set, the page is rebuilt from scratch before any other output:
            ' counters are zeroed, Initialize is called and the standard top lines are added. This
            ' happens even if CrdtFlg is false, which leaves only the top and a blank line.
            If OnlyAnxFlg Then
                PSLines = 0
                count = 1
                countline = 0
                Initialize()
                addtoplines(PSTop, str, PSLines, pstopm)
                addline(" ")
            End If

            If CrdtFlg = True Then

                ' A row is printed only when its stored NETCRDTRED is positive. If the lookup
                ' yields nothing numeric, Val gives 0 and printing skips straight to the notes.
                If Val(GetValue(Cn, "Select NETCRDTRED from OGSTAXCRDT where FromDate = '" & curdate & "'")) > 0 Then

                    If MsgFlg Then
                        ' Answering No leaves the whole routine, so the notes are not offered
                        ' either.
                        If MsgBox("Would you like to print Tax Credit Reduction Calculation (Due to OGS Sale) ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If

                    ' Marks the calculation as printed, so the notes later print without their own
                    ' question.
                    pVal = True

                    Try
                        ' The full row is read through a positional OLE DB parameter; only the
                        ' first matching row is used.
                        Dim cmd As New OleDbCommand("Select * from OGSTAXCRDT where FromDate = ?", Cn)
                        cmd.Parameters.AddWithValue("?", curdate)
                        Dim rd As OleDbDataReader = cmd.ExecuteReader
                        ' Read is called before HasRows is tested; on an empty result nothing is
                        ' formatted and the reader is closed below.
                        rd.Read()
                        If rd.HasRows Then
                            Try

                                ' The page break is added only for prompted output without
                                ' OnlyAnxFlg. OnlyAnxFlg output already started a fresh top above,
                                ' and unprompted output continues the current page.
                                If MsgFlg And Not OnlyAnxFlg Then
                                    putpagebreak("")
                                End If

                                ' _periodMonth is the code handed to retperiod for the From/To
                                ' heading. For monthly selection the index is shifted: index 0
                                ' gives 4, 8 gives 12, 9 wraps to 1 and 11 to 3.
                                If PrintfRd1c Then
                                    If Challan1Index <= 8 Then
                                        _periodMonth = Challan1Index + 4
                                    Else
                                        _periodMonth = Challan1Index - 8
                                    End If
                                End If

                                ' Quarterly selection adds 21, so index 2 gives 23. The annual
                                ' case uses 13 or 25, depending on whether Aselrettype equals
                                ' AselMon.
                                If PrintfRd2c Then
                                    _periodMonth = Challan2Index + 21
                                End If

                                If PrintfRd3c Then
                                    If Aselrettype = AselMon Then
                                        _periodMonth = 13
                                    Else
                                        _periodMonth = 25
                                    End If
                                End If

                                ' The title block appears whenever the user was prompted or
                                ' OnlyAnxFlg is set; otherwise the figures follow directly.
                                If MsgFlg Or OnlyAnxFlg Then

                                    addline(BoldOn & padcentre("CALCULATION OF", 78) & BoldOff)
                                    ' Centred in 38 rather than 78 columns because it is printed
                                    ' between DoubleWidthOn and DoubleWidthOff.
                                    addline(BoldOn & DoubleWidthOn & padcentre("REDUCTION IN TAX CREDIT", 38) & DoubleWidthOff & BoldOff)
                                    addline(padcentre("(DUE TO OGS SALE)", 78))

                                    ' retperiod returns an array whose first two elements become
                                    ' the From and To values. Each is padded to 10 characters
                                    ' inside bold and underline codes.
                                    marr = retperiod(_periodMonth)
                                    bname = marr(0)
                                    bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
                                    bname1 = marr(1)
                                    bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
                                    addline(padcentre("Tax Period : From " & bname & " To " & bname1, 78))

                                    addline(" ")
                                    ' The rules are 56 characters wide, indented by 11, matching
                                    ' the label-plus-amount width of the rows below (44 + 12).
                                    addline(Space(11) & "=".PadRight(56, "="))

                                End If

                                ' CALTYPE picks the layout: 1 prints sales, OGS and purchase
                                ' figures with a ratio, and 2 prints net OGS adjusted to a cost of
                                ' material. Any other value prints no breakdown, only the tail
                                ' lines further down.
                                If Val(rd("CALTYPE").ToString) = 1 Then

                                    ' A gross figure changes column depending on whether a
                                    ' separate net line will follow. When the net is nonzero and
                                    ' differs, the label is padded to 37, so the gross ends 49
                                    ' columns past the indent, seven places left of the net, which
                                    ' ends at 56. For example, TOTAL SALES 500000 with NET SALES
                                    ' 480000 prints both lines with the gross inset; with no net
                                    ' figure, the gross sits in the outer column.
                                    If Val(rd("M1TOTSALE").ToString) <> 0 Then
                                        If Val(rd("M1NETSALE").ToString) <> 0 And Val(rd("M1NETSALE").ToString) <> Val(rd("M1TOTSALE").ToString) Then
                                            bname = Space(11) & padright("TOTAL SALES", 37) & padleft(rd("M1TOTSALE").ToString, 12)
                                        Else
                                            bname = Space(11) & padright("TOTAL SALES", 44) & padleft(rd("M1TOTSALE").ToString, 12)
                                        End If
                                        addline(bname)
                                    End If

                                    ' Adjustment lines show the stored description after "LESS : "
                                    ' and always use the inner column, the same one a gross amount
                                    ' uses when a differing net follows.
                                    If Val(rd("M1ADJSALE").ToString) <> 0 Then
                                        bname = Space(11) & padright("LESS : " & rd("M1SADJDESC").ToString.Trim, 37) & padleft(rd("M1ADJSALE").ToString, 12)
                                        addline(bname)
                                    End If

                                    ' The net line prints only when it differs from a nonzero
                                    ' total, so an unadjusted total is not repeated.
                                    If Val(rd("M1NETSALE").ToString) <> 0 Then
                                        If Val(rd("M1NETSALE").ToString) <> 0 And Val(rd("M1TOTSALE").ToString) <> 0 And Val(rd("M1NETSALE").ToString) <> Val(rd("M1TOTSALE").ToString) Then
                                            bname = Space(11) & BoldOn & padright("NET SALES", 44) & padleft(rd("M1NETSALE").ToString, 12) & BoldOff
                                            addline(bname)
                                        End If
                                    End If

                                    ' OGS amounts follow the same inner/outer column rule as
                                    ' sales.
                                    If Val(rd("M1OGSAMT").ToString) <> 0 Then
                                        If Val(rd("M1NETOGS").ToString) <> 0 And Val(rd("M1NETOGS").ToString) <> Val(rd("M1OGSAMT").ToString) Then
                                            bname = Space(11) & padright("INTER STATE SALE (OGS)", 37) & padleft(rd("M1OGSAMT").ToString, 12)
                                        Else
                                            bname = Space(11) & padright("INTER STATE SALE (OGS)", 44) & padleft(rd("M1OGSAMT").ToString, 12)
                                        End If
                                        addline(bname)
                                    End If

                                    If Val(rd("M1ADJOGS").ToString) <> 0 Then
                                        bname = Space(11) & padright("LESS : " & rd("M1OADJDESC").ToString.Trim, 37) & padleft(rd("M1ADJOGS").ToString, 12)
                                        addline(bname)
                                    End If

                                    If Val(rd("M1NETOGS").ToString) <> 0 Then
                                        If Val(rd("M1NETOGS").ToString) <> 0 And Val(rd("M1OGSAMT").ToString) <> 0 And Val(rd("M1NETOGS").ToString) <> Val(rd("M1OGSAMT").ToString) Then
                                            bname = Space(11) & BoldOn & padright("NET OGS", 44) & padleft(rd("M1NETOGS").ToString, 12) & BoldOff
                                            addline(bname)
                                        End If
                                    End If

                                    ' A 43-column label, a 12-column value and the percent sign
                                    ' make 56, keeping the % inside the ruled width.
                                    If Val(rd("M1RATIO").ToString) <> 0 Then

                                        bname = Space(11) & padright("PROPORTION OF RATIO", 43) & BoldOn & padleft(rd("M1RATIO").ToString, 12) & "%" & BoldOff
                                        addline(bname)
                                    End If

                                    ' With a title printed, the sales section is closed and the
                                    ' purchase section opened as a separate ruled box; without a
                                    ' title, a single rule divides the two sections.
                                    If MsgFlg Or OnlyAnxFlg Then
                                        addline(Space(11) & "=".PadRight(56, "="))
                                        addline(" ")
                                    End If
                                    addline(Space(11) & "=".PadRight(56, "="))

                                    ' The branch depends only on whether TAXPURCH differs from
                                    ' NETPURCH. Unlike sales, a zero NETPURCH also counts as
                                    ' different, so the gross then sits in the inner column with
                                    ' no net line after it.
                                    If Val(rd("M1TAXPURCH").ToString) <> 0 Then
                                        If Val(rd("M1TAXPURCH").ToString) <> 0 And Val(rd("M1TAXPURCH").ToString) <> Val(rd("M1NETPURCH").ToString) Then
                                            bname = Space(11) & padright("TAXABLE PURCHASE ", 37) & padleft(rd("M1TAXPURCH").ToString, 12)
                                            addline(bname)
                                        Else
                                            bname = Space(11) & padright("TAXABLE PURCHASE ", 44) & padleft(rd("M1TAXPURCH").ToString, 12)
                                            addline(bname)
                                        End If

                                    End If

                                    If Val(rd("M1ADJPURCH").ToString) <> 0 Then
                                        bname = Space(11) & padright("LESS : " & rd("M1PADJDESC").ToString.Trim, 37) & padleft(rd("M1ADJPURCH").ToString, 12)
                                        addline(bname)
                                    End If

                                    If Val(rd("M1NETPURCH").ToString) <> 0 Then
                                        If Val(rd("M1NETPURCH").ToString) <> 0 And Val(rd("M1TAXPURCH").ToString) <> 0 And Val(rd("M1NETPURCH").ToString) <> Val(rd("M1TAXPURCH").ToString) Then
                                            bname = Space(11) & BoldOn & padright("NET PURCHASE", 44) & padleft(rd("M1NETPURCH").ToString, 12) & BoldOff
                                            addline(bname)
                                        End If
                                    End If

                                    ' Consumption and the resulting reduction are printed as
                                    ' stored; nothing is calculated in this routine.
                                    If Val(rd("M1PURCHCONS").ToString) <> 0 Then
                                        bname = Space(11) & padright("TAXABLE PURCHASE CONSUMPTION FOR OGS", 37) & padleft(rd("M1PURCHCONS").ToString, 12)
                                        addline(bname)
                                    End If

                                    If Val(rd("M1TAXCRDT").ToString) <> 0 Then
                                        ' 37 columns of label, the 7-character "(X)    " tag and
                                        ' 12 of amount also total 56.
                                        bname = Space(11) & padright("TAX CREDIT REDUCTION", 37) & "(X)    " & BoldOn & padleft(rd("M1TAXCRDT").ToString, 12) & BoldOff
                                        addline(bname)
                                    End If

                                    ' The closing rule and blank line end the first block before
                                    ' the optional second block.
                                    addline(Space(11) & "=".PadRight(56, "="))
                                    addline(" ")

                                    ' And binds tighter than Or, so the second block prints for
                                    ' annual output in FinancialYear 2014 or for any period in
                                    ' later years.
                                    If PrintfRd3c And FinancialYear = 2014 Or FinancialYear > 2014 Then
                                        ' The second set of figures comes from columns with the _1
                                        ' suffix. Any exception while reading them, such as a
                                        ' column absent from the table, ends this block silently;
                                        ' lines already added stay, and printing continues with
                                        ' the goods return section.
                                        Try
                                            ' The block appears only when its own reduction,
                                            ' tagged Y, is nonzero. It repeats the first block's
                                            ' layout and column rules using the _1 figures.
                                            If Val(rd("M1TAXCRDT_1").ToString) <> 0 Then
                                                addline(" ")
                                                addline(" ")
                                                addline(Space(11) & "=".PadRight(56, "="))
                                                If Val(rd("M1TOTSALE_1").ToString) <> 0 Then
                                                    If Val(rd("M1NETSALE_1").ToString) <> 0 And Val(rd("M1NETSALE_1").ToString) <> Val(rd("M1TOTSALE_1").ToString) Then
                                                        bname = Space(11) & padright("TOTAL SALES", 37) & padleft(rd("M1TOTSALE_1").ToString, 12)
                                                    Else
                                                        bname = Space(11) & padright("TOTAL SALES", 44) & padleft(rd("M1TOTSALE_1").ToString, 12)
                                                    End If
                                                    addline(bname)
                                                End If

                                                If Val(rd("M1ADJSALE_1").ToString) <> 0 Then
                                                    bname = Space(11) & padright("LESS : " & rd("M1SADJDESC_1").ToString.Trim, 37) & padleft(rd("M1ADJSALE_1").ToString, 12)
                                                    addline(bname)
                                                End If

                                                If Val(rd("M1NETSALE_1").ToString) <> 0 Then
                                                    If Val(rd("M1NETSALE_1").ToString) <> 0 And Val(rd("M1TOTSALE_1").ToString) <> 0 And Val(rd("M1NETSALE_1").ToString) <> Val(rd("M1TOTSALE_1").ToString) Then
                                                        bname = Space(11) & BoldOn & padright("NET SALES", 44) & padleft(rd("M1NETSALE_1").ToString, 12) & BoldOff
                                                        addline(bname)
                                                    End If
                                                End If

                                                If Val(rd("M1OGSAMT_1").ToString) <> 0 Then
                                                    If Val(rd("M1NETOGS_1").ToString) <> 0 And Val(rd("M1NETOGS_1").ToString) <> Val(rd("M1OGSAMT_1").ToString) Then
                                                        bname = Space(11) & padright("INTER STATE SALE (OGS)", 37) & padleft(rd("M1OGSAMT_1").ToString, 12)
                                                    Else
                                                        bname = Space(11) & padright("INTER STATE SALE (OGS)", 44) & padleft(rd("M1OGSAMT_1").ToString, 12)
                                                    End If
                                                    addline(bname)
                                                End If

                                                If Val(rd("M1ADJOGS_1").ToString) <> 0 Then
                                                    bname = Space(11) & padright("LESS : " & rd("M1OADJDESC_1").ToString.Trim, 37) & padleft(rd("M1ADJOGS_1").ToString, 12)
                                                    addline(bname)
                                                End If

                                                If Val(rd("M1NETOGS_1").ToString) <> 0 Then
                                                    If Val(rd("M1NETOGS_1").ToString) <> 0 And Val(rd("M1OGSAMT_1").ToString) <> 0 And Val(rd("M1NETOGS_1").ToString) <> Val(rd("M1OGSAMT_1").ToString) Then
                                                        bname = Space(11) & BoldOn & padright("NET OGS", 44) & padleft(rd("M1NETOGS_1").ToString, 12) & BoldOff
                                                        addline(bname)
                                                    End If
                                                End If

                                                If Val(rd("M1RATIO_1").ToString) <> 0 Then

                                                    bname = Space(11) & padright("PROPORTION OF RATIO", 43) & BoldOn & padleft(rd("M1RATIO_1").ToString, 12) & "%" & BoldOff
                                                    addline(bname)
                                                End If

                                                If MsgFlg Or OnlyAnxFlg Then
                                                    addline(Space(11) & "=".PadRight(56, "="))
                                                    addline(" ")
                                                End If

                                                addline(Space(11) & "=".PadRight(56, "="))

                                                If Val(rd("M1TAXPURCH_1").ToString) <> 0 Then
                                                    If Val(rd("M1TAXPURCH_1").ToString) <> 0 And Val(rd("M1TAXPURCH_1").ToString) <> Val(rd("M1NETPURCH_1").ToString) Then
                                                        bname = Space(11) & padright("TAXABLE PURCHASE ", 37) & padleft(rd("M1TAXPURCH_1").ToString, 12)
                                                        addline(bname)
                                                    Else
                                                        bname = Space(11) & padright("TAXABLE PURCHASE ", 44) & padleft(rd("M1TAXPURCH_1").ToString, 12)
                                                        addline(bname)
                                                    End If

                                                End If

                                                If Val(rd("M1ADJPURCH_1").ToString) <> 0 Then
                                                    bname = Space(11) & padright("LESS : " & rd("M1PADJDESC_1").ToString.Trim, 37) & padleft(rd("M1ADJPURCH_1").ToString, 12)
                                                    addline(bname)
                                                End If

                                                If Val(rd("M1NETPURCH_1").ToString) <> 0 Then
                                                    If Val(rd("M1NETPURCH_1").ToString) <> 0 And Val(rd("M1TAXPURCH_1").ToString) <> 0 And Val(rd("M1NETPURCH_1").ToString) <> Val(rd("M1TAXPURCH_1").ToString) Then
                                                        bname = Space(11) & BoldOn & padright("NET PURCHASE", 44) & padleft(rd("M1NETPURCH_1").ToString, 12) & BoldOff
                                                        addline(bname)
                                                    End If
                                                End If

                                                If Val(rd("M1PURCHCONS_1").ToString) <> 0 Then
                                                    bname = Space(11) & padright("TAXABLE PURCHASE CONSUMPTION FOR OGS", 37) & padleft(rd("M1PURCHCONS_1").ToString, 12)
                                                    addline(bname)
                                                End If

                                                If Val(rd("M1TAXCRDT_1").ToString) <> 0 Then
                                                    bname = Space(11) & padright("TAX CREDIT REDUCTION", 37) & "(Y)    " & BoldOn & padleft(rd("M1TAXCRDT_1").ToString, 12) & BoldOff
                                                    addline(bname)
                                                End If

                                                addline(Space(11) & "=".PadRight(56, "="))
                                                If Val(rd("M1TAXCRDT_1").ToString) <> 0 Or Val(rd("M1TAXCRDT").ToString) <> 0 Then
                                                    ' The total adds the raw field values rather than
                                                    ' Val results; for example, X 1200 and Y 300 print
                                                    ' 1500 under (X+Y).
                                                    bname = Space(11) & padright("TOTAL TAX CREDIT REDUCTION", 37) & "(X+Y)  " & BoldOn & padleft((rd("M1TAXCRDT") + rd("M1TAXCRDT_1")).ToString, 12) & BoldOff
                                                    addline(bname)
                                                End If
                                                addline(Space(11) & "=".PadRight(56, "="))
                                                addline(" ")

                                            End If
                                        Catch
                                        End Try
                                    End If

                                ElseIf Val(rd("CALTYPE").ToString) = 2 Then
                                    ' When tax on OGS is recorded, the gross amount and tax are
                                    ' shown with the net as (A); otherwise only the net is shown
                                    ' as (A). Both forms end at column 78, so (A) lines up either
                                    ' way.
                                    If Val(rd("M2OGSTAX").ToString) <> 0 Then
                                        bname = padleft(rd("M2OGSAMT").ToString, 15)
                                        addline(Space(3) & "INTER STATE SALES (OGS)       : " & bname)
                                        bname = padleft(rd("M2OGSTAX").ToString, 15)
                                        bname1 = padleft(rd("M2NETOGS").ToString, 12)
                                        addline(Space(3) & "                    LESS TAX  : " & bname & Space(5) & "Net OGS (A)" & BoldOn & bname1 & BoldOff)
                                    Else
                                        bname = padleft(rd("M2NETOGS").ToString, 12)
                                        addline(Space(3) & "INTER STATE SALES               " & Space(15) & Space(13) & "(A)" & BoldOn & bname & BoldOff)
                                    End If
                                    addline(" ")

                                    ' The LESS table prints only if at least one of the six
                                    ' amounts is nonzero. Each nonzero row shows its description
                                    ' in 44 columns, its rate in 7 (blank when zero) and its
                                    ' amount in 12, ending at column 66.
                                    If Val(rd("M2LAMT1").ToString) <> 0 Or Val(rd("M2LAMT2").ToString) <> 0 Or Val(rd("M2LAMT3").ToString) <> 0 _
                                        Or Val(rd("M2LAMT4").ToString) <> 0 Or Val(rd("M2LAMT5").ToString) <> 0 Or Val(rd("M2LAMT6").ToString) <> 0 Then
                                        addline(Space(3) & "LESS                                              %      Amount")
                                        addline(Space(3) & "-".PadRight(63, "-"))
                                        For _rowIndex = 1 To 6
                                            If Val(rd("M2LAMT" & _rowIndex).ToString) <> 0 Then
                                                bname = padright(rd("M2LESS" & _rowIndex).ToString, 44)
                                                bname1 = IIf(Val(rd("M2LRATE" & _rowIndex).ToString) = 0, Space(7), padleft(rd("M2LRATE" & _rowIndex).ToString, 7))
                                                bname2 = padleft(rd("M2LAMT" & _rowIndex).ToString, 12)
                                                addline(Space(3) & bname & bname1 & bname2)
                                            End If
                                        Next
                                        addline(Space(3) & "=".PadRight(75, "="))
                                        If Val(rd("M2LESSTOT").ToString) <> 0 Then
                                            ' Padding the label to 66 puts total B in columns 67
                                            ' to 78, aligned under (A).
                                            bname = padleft("LESS  (B)", 66) & BoldOn & padleft(rd("M2LESSTOT").ToString, 12) & BoldOff
                                            addline(bname)
                                        End If

                                    End If
                                    addline(" ")
                                    ' The ADD table mirrors LESS but has three rows with bold
                                    ' amounts; its total C prints whenever the table does.
                                    If Val(rd("M2AAMT1").ToString) <> 0 Or Val(rd("M2AAMT2").ToString) <> 0 Or Val(rd("M2AAMT3").ToString) <> 0 Then
                                        addline(Space(3) & "ADD                                               %      Amount")
                                        addline(Space(3) & "-".PadRight(63, "-"))
                                        For _rowIndex = 1 To 3
                                            If Val(rd("M2AAMT" & _rowIndex).ToString) <> 0 Then
                                                bname = padright(rd("M2ADD" & _rowIndex).ToString, 44)
                                                bname1 = IIf(Val(rd("M2ARATE" & _rowIndex).ToString) = 0, Space(7), padleft(rd("M2ARATE" & _rowIndex).ToString, 7))
                                                bname2 = padleft(rd("M2AAMT" & _rowIndex).ToString, 12)
                                                addline(Space(3) & bname & bname1 & BoldOn & bname2 & BoldOff)
                                            End If
                                        Next
                                        addline(Space(3) & "=".PadRight(75, "="))
                                        bname = padleft("ADD  (C)", 66) & BoldOn & padleft(rd("M2ADDTOT").ToString, 12) & BoldOff
                                        addline(bname)
                                    End If
                                    ' The formula label lists only the nonzero parts: with B
                                    ' nonzero and C zero it reads COST OF MATERIAL (A - B); with
                                    ' both zero it reads just (A).
                                    If Val(rd("M2MATRCOST").ToString) <> 0 Then
                                        addline(" ")
                                        bname1 = "A"
                                        If Val(rd("M2LESSTOT").ToString) <> 0 Then
                                            bname1 = bname1 & " - B"
                                        End If
                                        If Val(rd("M2ADDTOT").ToString) <> 0 Then
                                            bname1 = bname1 & " + C"
                                        End If
                                        bname = BoldOn & padleft("COST OF MATERIAL (" & bname1 & ")", 66) & padleft(rd("M2MATRCOST").ToString, 12) & BoldOff
                                        addline(bname)
                                        addline(Space(3) & "=".PadRight(75, "="))
                                    End If
                                    addline(" ")
                                    addline(" ")
                                    ' Purchase totals and the ratio use method 1's 11-column
                                    ' indent and 44+12 layout; the ratio is padded to 11 so the %
                                    ' still ends at 56.
                                    If Val(rd("M2TOTPURCH").ToString) <> 0 Then
                                        bname = Space(11) & padright("TOTAL PURCHASE", 44) & padleft(rd("M2TOTPURCH").ToString, 12)
                                        addline(bname)
                                    End If
                                    If Val(rd("M2TAXPURCH").ToString) <> 0 Then
                                        bname = Space(11) & padright("TAXABLE PURCHASE", 44) & padleft(rd("M2TAXPURCH").ToString, 12)
                                        addline(bname)
                                    End If
                                    If Val(rd("M2RATIO").ToString) <> 0 Then
                                        bname = Space(11) & padright("RATIO", 44) & BoldOn & padleft(rd("M2RATIO").ToString, 11) & "%" & BoldOff
                                        addline(bname)
                                    End If
                                    addline(" ")
                                    ' Cost of material and consumption use the inner column, and
                                    ' the reduction is tagged (X), in the same form as method 1.
                                    If Val(rd("M2MATRCOST").ToString) <> 0 Then
                                        bname = Space(11) & padright("COST OF MATERIAL", 37) & padleft(rd("M2MATRCOST").ToString, 12)
                                        addline(bname)
                                    End If
                                    If Val(rd("M2PURCHCONS").ToString) <> 0 Then
                                        bname = Space(11) & padright("TAXABLE PURCHSE CONSUMPTION FOR OGS", 37) & padleft(rd("M2PURCHCONS").ToString, 12)
                                        addline(bname)
                                    End If
                                    If Val(rd("M2TAXCRDT").ToString) <> 0 Then
                                        bname = Space(11) & padright("TAX CREDIT REDUCTION", 37) & "(X)    " & BoldOn & padleft(rd("M2TAXCRDT").ToString, 12) & BoldOff
                                        addline(bname)
                                    End If

                                End If

                                ' The goods return section can follow either method. It appears
                                ' only when OGSGDRET is nonzero, and its reversal line, tagged
                                ' (Y), prints only if REVTAXCRDT is also nonzero.
                                If Val(rd("CALTYPE").ToString) <> 0 Then
                                    If Val(rd("OGSGDRET").ToString) <> 0 Or Val(rd("OGSGDRET").ToString) <> 0 Then
                                        addline(" ")
                                        addline(Space(11) & UnderlineOn & "OGS GOODS RETURN" & UnderlineOff)

                                        If Val(rd("OGSGDRET").ToString) <> 0 Then
                                            bname = Space(11) & padright("LOCAL MATERIAL USED IN GOODS RETURN", 37) & padleft(rd("OGSGDRET").ToString, 12)
                                            addline(bname)
                                        End If
                                        If Val(rd("REVTAXCRDT").ToString) <> 0 Then
                                            bname = Space(11) & padright("TAX CREDIT REVERSAL", 37) & "(Y)    " & BoldOn & padleft(rd("REVTAXCRDT").ToString, 12) & BoldOff
                                            addline(bname)
                                        End If

                                    End If
                                End If

                                ' The (X) - (Y) line with the stored NETCRDTRED closes the output
                                ' only when the chosen method's reduction and the reversal are
                                ' both nonzero. For CALTYPE 0, NETCRDTRED is printed on its own in
                                ' the outer column. For methods 1 or 2 without both values, the
                                ' (X) line stands as the last figure.
                                If (Val(rd("CALTYPE").ToString) = 1 And Val(rd("M1TAXCRDT").ToString) <> 0 And Val(rd("REVTAXCRDT").ToString) <> 0) Or (Val(rd("CALTYPE").ToString) = 2 And Val(rd("M2TAXCRDT").ToString) <> 0 And Val(rd("REVTAXCRDT").ToString) <> 0) Then
                                    addline(Space(11) & "=".PadRight(56, "="))
                                    bname = BoldOn & Space(11) & padright("NET TAX CREDIT REDUCTION ", 31) & "(X) - (Y)    " & padleft(rd("NETCRDTRED").ToString, 12) & BoldOff
                                    addline(bname)
                                    addline(Space(11) & "=".PadRight(56, "="))
                                Else
                                    If Val(rd("CALTYPE").ToString) = 0 Then
                                        bname = BoldOn & Space(11) & padright("NET TAX CREDIT REDUCTION ", 44) & padleft(rd("NETCRDTRED").ToString, 12) & BoldOff
                                        addline(bname)
                                    End If
                                End If

                                addline(" ")

                            Catch
                            End Try
                        End If
                        ' Reached only if no exception escaped the inner Catch. An exception from
                        ' the command or reader lands in the outer Catch, and the routine moves on
                        ' to the notes.
                        cmd.Dispose()
                        rd.Close()
                    Catch
                    End Try

                End If

                ' Notes are looked up for the same date whether or not a calculation was printed.
                NotesTxt = GetValue(Cn, "Select NOTES from OGSTAXCRDT where FromDate = '" & curdate & "'")

                ' When no calculation was printed, the user is asked about the notes even with
                ' MsgFlg off.
                If pVal = False And NotesTxt.Trim <> "" Then
                    If MsgBox("Would you like to Print Notes regarding Tax Credit Reduction ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        pVal = True
                    End If
                End If

                If pVal Then
                    If NotesTxt.Trim <> "" Then
                        addline(UnderlineOn & "NOTES : " & UnderlineOff)
                        ' Notes are word-wrapped by WrdwrpTxt, passing 78, the same width the
                        ' centred headings use.
                        WrdwrpTxt(NotesTxt.Trim, 2, 78, False)
                    End If
                End If

            End If

        End If

    End Sub

#End Region


End Class
