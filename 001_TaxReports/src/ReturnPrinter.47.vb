' Builds printable dealer return reports line by line: a character-count text wrapper, and four
' report routines that each reopen the year's Assesses.mdb, load the Assesses and paiddet tables,
' and emit headed, fixed-width rows through addline. The report routines share class-level state:
' the connection, the two data sets and binding sources, the ArrDel1/ArrDel id lists with their
' counts RecArr/RecPr, SelectedMonth, and the scratch strings bname to bname6. Each one resets
' PSLines, count and countline, calls Initialize and addtoplines before any addline, then looks
' each dealer id up in paiddet and its CST number in Assesses by the shared id column. Per-month
' figures come from columns whose names end in SelectedMonth.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Breaks Vl into chunks of PdRght characters (60 when 0 is passed), cutting at character count
    ''' rather than at spaces, and also at each carriage return. Each non-blank chunk is padded by
    ''' padright, indented by Spc spaces, wrapped in BoldOn/BoldOff when BOn is True and passed to
    ''' addline; an empty Vl produces no lines. Example with PdRght 5 and "abcdefg": at the 'f'
    ''' (index 5) five characters are buffered, so "abcde" is emitted and "f" starts the next chunk,
    ''' flushed as "fg" at the last character.
    ''' </summary>
    Public Sub WrdwrpTxt(ByVal Vl As String, ByVal Spc As Integer, Optional ByVal PdRght As Integer = 0, Optional ByVal BOn As Boolean = True) 'wordwrape begin

        Dim w As Integer
        Dim CurLineTxt As String = ""
        w = 0
        ' Zero doubles as the "not given" value, so a width of 0 can't be requested; it becomes
        ' 60.
        If PdRght = 0 Then
            PdRght = 60
        End If
        For w = 0 To Vl.Length - 1

            ' The full test runs before the current character is added, so each width-triggered
            ' chunk holds exactly PdRght characters.
            If AscW(Vl.Chars(w)) = 13 Or CurLineTxt.Length >= PdRght Then
                bname = padright(CurLineTxt, PdRght)
                ' Chunks that are all spaces, such as an empty line between two CRs, are dropped
                ' rather than printed blank.
                If bname.Trim <> "" Then
                    bname = Space(Spc) & bname
                    If BOn = True Then
                        bname = BoldOn & bname & BoldOff
                    End If
                    addline(bname)
                End If

                CurLineTxt = ""

                ' Raising the loop counter skips the character after the CR, so a CRLF pair counts
                ' as one break; the CR itself is never copied.
                If AscW(Vl.Chars(w)) = 13 Then
                    w += 1
                Else
                    ' On a width break the current character isn't lost: it opens the next chunk.
                    CurLineTxt &= Vl.Chars(w)
                End If

            Else
                CurLineTxt &= Vl.Chars(w)
                ' The last partial chunk has no CR or width trigger after it, so it is flushed
                ' here on the final character.
                If w = Vl.Length - 1 Then
                    bname = padright(CurLineTxt, PdRght)
                    If bname.Trim <> "" Then
                        bname = Space(Spc) & bname
                        If BOn = True Then
                            bname = BoldOn & bname & BoldOff
                        End If
                        addline(bname)
                    End If
                End If
            End If
        Next

    End Sub 'wordwrape end
    ''' <summary>
    ''' Prints the submission-of-return list: for each of the RecArr dealer ids in ArrDel1 it writes
    ''' two 78-column lines with name, TIN and CST number plus the SelectedMonth sales, purchase,
    ''' tax paid, paid date, CST value and CST paid.
    ''' </summary>
    Public Sub RectifyRep()
        ' Any statement that raises an error is skipped and the routine carries on, so a lookup
        ' that finds no row does not end the report.
        On Error Resume Next
        PSLines = 0

        count = 1
        countline = 0
        Initialize()
        ' Fresh command, adapter, data set and binding source objects replace the previous
        ' report's, so Fill does not merge rows from an earlier call into this one.
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ' The connection is closed before its ConnectionString changes, since an open
        ' OleDbConnection rejects a new string; the path picks the Assesses.mdb in the folder
        ' named by FinancialYear.
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Assesses"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' Fill runs the select through the adapter and, as the connection is already open, leaves
        ' it open for the paiddet load below.
        _adapter.Fill(_dataSet, "Assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Assesses"
        ' Page-top lines are added before the first addline so they come first in the output.
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(BoldOn & UnderlineOn & padcentre("SUBMISSION OF RETURN", 78) & UnderlineOff & BoldOff)
        addline(BoldOn & padcentre("(LIST OF DEALERS)", 78) & BoldOff)

        ' Turns a 0-based index into a month number: 0 to 8 give 4 to 12 and 9 to 11 give 1 to 3,
        ' e.g. index 9 gives 1. When PrintfRd2c is also set, the Challan2Index + 21 value below
        ' overrides it.
        If PrintfRd1c Then
            If Challan1Index > 8 Then
                _periodMonth = Challan1Index - 8
            Else
                _periodMonth = Challan1Index + 4
            End If

        End If
        If PrintfRd2c Then
            _periodMonth = Challan2Index + 21
        End If


        Dim a As Integer


        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from paiddet"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "paiddet")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "paiddet"
        ColumnIndex = 0
        ' One row per dealer, columns 0 to 8: name, TIN, CST number, then the six SelectedMonth
        ' figures.
        ReDim ArrPrnt(RecArr, 8)
        ' bname holds the following year, so 2008 prints as 2008-2009.
        bname = Val(FinancialYear) + 1
        addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
        Dim b As String
        ' Only the first listed dealer's type decides between a Monthly and a Quarterly heading;
        ' if that id isn't in paiddet no period line appears.
        findrec = _assessBinding.Find("id", ArrDel1(ColumnIndex))
        If findrec <> -1 Then
            b = _assessDataSet.Tables(0).Rows(findrec).Item("type")
            If b = "Monthly" Then
                addline("Monthly Return : " & BoldOn & MonthName(SelectedMonth).ToUpper & BoldOff)
            Else
                ' Here SelectedMonth is a quarter code from 4 to 7, not a month; any other value
                ' prints no period line.
                Select Case SelectedMonth
                    Case 4
                        addline("Quarterly Return : " & BoldOn & "APRIL-JUNE" & BoldOff)
                    Case 5
                        addline("Quarterly Return : " & BoldOn & "JULY-SEPTEMBER" & BoldOff)
                    Case 6
                        addline("Quarterly Return : " & BoldOn & "OCTOBER-DECEMBER" & BoldOff)
                    Case 7
                        addline("Quarterly Return : " & BoldOn & "JANUARY-MARCH" & BoldOff)
                End Select
            End If
        End If
        findrec = -1
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "DEALER NAME                       T I N/         SALES/   TAX PAID/  CST VALUE" & BoldOff)
        addline(BoldOn & "                                  CST NUMBER   PURCHASE   PAID DATE   CST PAID" & BoldOff)
        addline("-".PadRight(78, "-"))
        Dim tovercst As String
        Dim tover As String
        Dim taxpaid As String
        Dim orderdt As String
        Dim tovervat As String
        Dim cstpaid As String
        ' _rowIndex only counts iterations; ColumnIndex, which moves in step with it, selects the
        ' dealer id and the ArrPrnt row.
        For _rowIndex = 0 To RecArr - 1

            ' Find returns a position in the binding source list, used directly as a Tables(0) row
            ' index; the two agree because no sort or filter is set on the list.
            findrec = _assessBinding.Find("id", ArrDel1(ColumnIndex))
            ArrPrnt(ColumnIndex, 0) = _assessDataSet.Tables(0).Rows(findrec).Item("dealer")
            ArrPrnt(ColumnIndex, 1) = _assessDataSet.Tables(0).Rows(findrec).Item("tinno")
            ' The CST number lives in the Assesses table, matched on the same id; a missing row or
            ' a null cstno prints as blank.
            a = _bindingSource.Find("id", (_assessDataSet.Tables(0).Rows(findrec).Item("id")))
            If a <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(a).Item("cstno")) Then
                ArrPrnt(ColumnIndex, 2) = _dataSet.Tables(0).Rows(a).Item("cstno")
            Else
                ArrPrnt(ColumnIndex, 2) = ""
            End If
            ' Column names are built from SelectedMonth, e.g. 5 gives Stover5, Ptover5, taxpaid5,
            ' orderdt5, CSTtover5 and CSTPay5.
            tovervat = "Stover" & SelectedMonth
            tover = "Ptover" & SelectedMonth
            taxpaid = "taxpaid" & SelectedMonth
            orderdt = "orderdt" & SelectedMonth
            tovercst = "CSTtover" & SelectedMonth
            cstpaid = "CSTPay" & SelectedMonth
            ArrPrnt(ColumnIndex, 3) = _assessDataSet.Tables(0).Rows(findrec).Item(tovervat)
            ArrPrnt(ColumnIndex, 4) = _assessDataSet.Tables(0).Rows(findrec).Item(tover)
            ArrPrnt(ColumnIndex, 5) = _assessDataSet.Tables(0).Rows(findrec).Item(taxpaid)
            ArrPrnt(ColumnIndex, 6) = _assessDataSet.Tables(0).Rows(findrec).Item(orderdt)
            ArrPrnt(ColumnIndex, 7) = _assessDataSet.Tables(0).Rows(findrec).Item(tovercst)
            ArrPrnt(ColumnIndex, 8) = _assessDataSet.Tables(0).Rows(findrec).Item(cstpaid)
            ' Figures stored as "0" print as blank cells rather than zeros.
            For CharIndex = 3 To 8 Step 1
                If ArrPrnt(ColumnIndex, CharIndex) = "0" Then
                    ArrPrnt(ColumnIndex, CharIndex) = ""
                End If
            Next CharIndex

            ' Names are cut to 34 characters so the TIN column always starts at position 35; the
            ' five cells fill 34 + 4 × 11 = 78 columns.
            bname = Mid(ArrPrnt(ColumnIndex, 0), 1, 34)
            bname1 = ArrPrnt(ColumnIndex, 1)
            bname2 = (ArrPrnt(ColumnIndex, 3))
            bname3 = (ArrPrnt(ColumnIndex, 5))
            bname4 = ArrPrnt(ColumnIndex, 7)
            addline(bname.PadRight(34) & bname1.PadRight(11) & bname2.PadLeft(11) & bname3.PadLeft(11) & bname4.PadLeft(11))
            ' The second line starts at column 35 under the first: CST number under TIN, purchase
            ' under sales, paid date under tax paid and CST paid under CST value, matching the two
            ' header rows.
            bname = (ArrPrnt(ColumnIndex, 2))
            bname = bname.PadRight(11)
            bname1 = (ArrPrnt(ColumnIndex, 4))
            bname1 = bname1.PadLeft(11)

            ' The paid date is reformatted as day/month/year for printing.
            bname2 = Format(CDate(ArrPrnt(ColumnIndex, 6)), "dd/MM/yyyy")
            bname2 = bname2.PadLeft(11)
            bname3 = (ArrPrnt(ColumnIndex, 8))
            bname3 = bname3.PadLeft(11)
            addline(Space(34) & bname & bname1 & bname2 & bname3)
            ColumnIndex += 1
        Next
        addline("-".PadRight(78, "-"))
        addline("Date of Return Submission : __/__/____")

    End Sub
    ''' <summary>
    ''' Prints a one-line-per-dealer turnover list for the RecArr ids in ArrDel1, with name, TIN,
    ''' CST number and the sales turnover taken from STover, under a heading built by MainRepHead.
    ''' </summary>
    Public Sub ToverDet()
        On Error Resume Next
        PSLines = 0

        count = 1
        countline = 0
        Initialize()
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Assesses"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Assesses"
        addtoplines(PSTop, str, PSLines, pstopm)
        Dim a As Integer
        Dim optself As String
        ' The entry just past the RecArr dealer ids in ArrDel1 is not a dealer id; it is passed to
        ' MainRepHead as the heading argument.
        optself = ArrDel1(RecArr)
        MainRepHead(optself, True)
        If PrintfRd1c Then
            If Challan1Index > 8 Then
                _periodMonth = Challan1Index - 8
            Else
                _periodMonth = Challan1Index + 4
            End If

        End If
        If PrintfRd2c Then
            _periodMonth = Challan2Index + 21
        End If


        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from paiddet"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "paiddet")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "paiddet"
        ColumnIndex = 0
        ' Columns 0 to 3: name, TIN, CST number, turnover.
        ReDim ArrPrnt(RecArr, 3)
        bname = Val(FinancialYear) + 1
        addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "DEALER NAME                             TIN NO.     CST NO.     SALES TURNOVER" & BoldOff)
        addline("-".PadRight(78, "-"))
        For _rowIndex = 0 To RecArr - 1

            findrec = _assessBinding.Find("id", ArrDel1(ColumnIndex))
            ArrPrnt(ColumnIndex, 0) = _assessDataSet.Tables(0).Rows(findrec).Item("dealer")
            ArrPrnt(ColumnIndex, 1) = _assessDataSet.Tables(0).Rows(findrec).Item("tinno")
            a = _bindingSource.Find("id", (_assessDataSet.Tables(0).Rows(findrec).Item("id")))
            If a <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(a).Item("cstno")) Then
                ArrPrnt(ColumnIndex, 2) = _dataSet.Tables(0).Rows(a).Item("cstno")
            Else
                ArrPrnt(ColumnIndex, 2) = ""
            End If

            ' Turnover comes from the STover array by loop position, not from paiddet, so STover
            ' must be in the same order as ArrDel1.
            ArrPrnt(ColumnIndex, 3) = STover(_rowIndex)
            bname = Mid(ArrPrnt(ColumnIndex, 0), 1, 34)
            bname1 = ArrPrnt(ColumnIndex, 1)
            bname2 = ArrPrnt(ColumnIndex, 2)
            bname3 = ArrPrnt(ColumnIndex, 3)
            ' Names cut to 34 characters are padded to 40; the cells fill 40 + 12 + 12 + 14 = 78
            ' columns with turnover right-aligned.
            addline(bname.PadRight(40) & bname1.PadRight(12) & bname2.PadRight(12) & bname3.PadLeft(14))
            ColumnIndex += 1
        Next
        addline("-".PadRight(78, "-"))
        ' The footer prints Printft1t padded to 15 characters inside bold.
        addline("Report Generated on : " & BoldOn & Printft1t.PadRight(15) & BoldOff)

    End Sub
    ''' <summary>
    ''' Same data path and layout as ToverDet; only the last column's heading differs, derived from
    ''' the ArrDel1 entry after the dealer ids.
    ''' </summary>
    Public Sub VATPay()
        On Error Resume Next
        PSLines = 0

        count = 1
        countline = 0
        Initialize()
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Assesses"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Assesses"
        addtoplines(PSTop, str, PSLines, pstopm)
        Dim a As Integer
        Dim optself As String
        optself = ArrDel1(RecArr)
        MainRepHead(optself, True)
        If PrintfRd1c Then
            If Challan1Index > 8 Then
                _periodMonth = Challan1Index - 8
            Else
                _periodMonth = Challan1Index + 4
            End If

        End If
        If PrintfRd2c Then
            _periodMonth = Challan2Index + 21
        End If


        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from paiddet"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "paiddet")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "paiddet"
        ColumnIndex = 0
        ReDim ArrPrnt(RecArr, 3)
        bname = Val(FinancialYear) + 1
        addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
        ' Keeps the text before the last " (", since LastIndexOf's zero-based index equals the
        ' number of characters before it: "Tax Paid (Rs)" gives "Tax Paid". With no " (" the
        ' length is -1, Mid raises an error, and On Error Resume Next leaves optself whole.
        optself = Mid(optself, 1, optself.LastIndexOf(" ("))
        addline("-".PadRight(78, "-"))
        ' The trimmed label is right-aligned in 14 characters to sit over the right-aligned amount
        ' column.
        addline(BoldOn & "DEALER NAME                             T I N       CST NUMBER  " & optself.PadLeft(14) & BoldOff)
        addline("-".PadRight(78, "-"))
        For _rowIndex = 0 To RecArr - 1

            findrec = _assessBinding.Find("id", ArrDel1(ColumnIndex))
            ArrPrnt(ColumnIndex, 0) = _assessDataSet.Tables(0).Rows(findrec).Item("dealer")
            ArrPrnt(ColumnIndex, 1) = _assessDataSet.Tables(0).Rows(findrec).Item("tinno")
            a = _bindingSource.Find("id", (_assessDataSet.Tables(0).Rows(findrec).Item("id")))
            If a <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(a).Item("cstno")) Then
                ArrPrnt(ColumnIndex, 2) = _dataSet.Tables(0).Rows(a).Item("cstno")
            Else
                ArrPrnt(ColumnIndex, 2) = ""
            End If

            ' Amounts come from STover by loop position, the same array ToverDet prints.
            ArrPrnt(ColumnIndex, 3) = STover(_rowIndex)
            bname = Mid(ArrPrnt(ColumnIndex, 0), 1, 34)
            bname1 = ArrPrnt(ColumnIndex, 1)
            bname2 = ArrPrnt(ColumnIndex, 2)
            bname3 = ArrPrnt(ColumnIndex, 3)
            addline(bname.PadRight(40) & bname1.PadRight(12) & bname2.PadRight(12) & bname3.PadLeft(14))
            ColumnIndex += 1
        Next
        addline("-".PadRight(78, "-"))
        addline("Report Generated on : " & BoldOn & Printft1t.PadRight(15) & BoldOff)

    End Sub
    ''' <summary>
    ''' Prints the return-filing register in condensed 130-column rows for the RecPr dealer ids in
    ''' ArrDel, giving each dealer's acknowledgement number and return date plus the CST
    ''' acknowledgement number and CST return date for SelectedMonth.
    ''' </summary>
    Public Sub RetFileRep()
        On Error Resume Next
        PSLines = 0

        count = 1
        countline = 0
        Initialize()
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Assesses"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Assesses"
        addtoplines(PSTop, str, PSLines, pstopm)
        Dim a As Integer
        Dim optself As String
        ' Uses ArrDel and RecPr in place of ArrDel1 and RecArr; the entry after the last dealer id
        ' again feeds MainRepHead.
        optself = ArrDel(RecPr)
        MainRepHead(optself, True)
        If PrintfRd1c Then
            If Challan1Index > 8 Then
                _periodMonth = Challan1Index - 8
            Else
                _periodMonth = Challan1Index + 4
            End If

        End If
        If PrintfRd2c Then
            _periodMonth = Challan2Index + 21
        End If


        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from paiddet"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "paiddet")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "paiddet"
        ColumnIndex = 0
        ReDim ArrPrnt(RecPr, 4)
        findrec = _assessBinding.Find("id", ArrDel(ColumnIndex))
        Dim rettyp As String
        bname = Val(FinancialYear) + 1
        addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
        If findrec <> -1 Then
            rettyp = _assessDataSet.Tables(0).Rows(findrec).Item("type")
            If rettyp = "Monthly" Then
                addline("Monthly Return : " & BoldOn & MonthName(SelectedMonth).ToUpper & BoldOff)
            Else
                ' Quarter coding depends on the year: up to 2007 SelectedMonth is a code from 4 to
                ' 7, later it is the first month of the quarter, 4, 7, 10 or 1.
                If FinancialYear <= 2007 Then
                    Select Case SelectedMonth
                        Case 4
                            addline("Quarterly Return : " & BoldOn & "APRIL-JUNE" & BoldOff)
                        Case 5
                            addline("Quarterly Return : " & BoldOn & "JULY-SEPTEMBER" & BoldOff)
                        Case 6
                            addline("Quarterly Return : " & BoldOn & "OCTOBER-DECEMBER" & BoldOff)
                        Case 7
                            addline("Quarterly Return : " & BoldOn & "JANUARY-MARCH" & BoldOff)
                    End Select

                Else

                    Select Case SelectedMonth
                        Case 4
                            addline("Quarterly Return : " & BoldOn & "APRIL-JUNE" & BoldOff)
                        Case 7
                            addline("Quarterly Return : " & BoldOn & "JULY-SEPTEMBER" & BoldOff)
                        Case 10
                            addline("Quarterly Return : " & BoldOn & "OCTOBER-DECEMBER" & BoldOff)
                        Case 1
                            addline("Quarterly Return : " & BoldOn & "JANUARY-MARCH" & BoldOff)
                    End Select


                End If
            End If

        End If

        findrec = -1
        ' CondenceOn/CondenceOff wrap every line, rules included, so the 130-character rows print
        ' in condensed pitch.
        addline(CondenceOn & "-".PadRight(130, "-") & CondenceOff)
        addline(CondenceOn & BoldOn & "DEALER NAME                                      T I N       CST         AKNOWLEDGEMENT     RETURN  CST AKNOWLEDGEMENT  CST RETURN" & BoldOff & CondenceOff)
        addline(CondenceOn & BoldOn & "                                                             NUMBER      NUMBER               DATE  NUMBER                    DATE" & BoldOff & CondenceOff)
        addline(CondenceOn & "-".PadRight(130, "-") & CondenceOff)
        Dim Assessdt As String
        Dim assessmonnumber As String
        For _rowIndex = 0 To RecPr - 1

            findrec = _assessBinding.Find("id", ArrDel(ColumnIndex))
            bname = _assessDataSet.Tables(0).Rows(findrec).Item("dealer")
            bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tinno")
            a = _bindingSource.Find("id", (_assessDataSet.Tables(0).Rows(findrec).Item("id")))
            If a <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(a).Item("cstno")) Then
                bname2 = _dataSet.Tables(0).Rows(a).Item("cstno")
            Else
                bname2 = ""
            End If

            ' Acknowledgement number and return date come from the assessno/assessdate columns,
            ' the CST pair from orderno/orderdt, each suffixed with SelectedMonth, e.g. assessno7
            ' and orderdt7.
            assessmonnumber = "assessno" & SelectedMonth
            Assessdt = "assessdate" & SelectedMonth
            bname3 = _assessDataSet.Tables(0).Rows(findrec).Item(assessmonnumber)
            ' Dates with a year of 1990 or earlier print blank, so stored placeholder dates show
            ' as empty cells.
            If Year(_assessDataSet.Tables(0).Rows(findrec).Item(Assessdt)) > 1990 Then
                bname4 = Format((_assessDataSet.Tables(0).Rows(findrec).Item(Assessdt)), "dd/MM/yyyy")
            Else
                bname4 = ""
            End If
            Dim optynumber As String
            Dim optydt As String
            optynumber = "orderno" & SelectedMonth
            optydt = "orderdt" & SelectedMonth
            bname5 = _assessDataSet.Tables(0).Rows(findrec).Item(optynumber)
            If Year(_assessDataSet.Tables(0).Rows(findrec).Item(optydt)) > 1990 Then
                bname6 = Format((_assessDataSet.Tables(0).Rows(findrec).Item(optydt)), "dd/MM/yyyy")
            Else
                bname6 = ""
            End If
            ' Widths 48 + 1 + 12 + 12 + 15 + 12 + 20 + 10 make the 130-column row that matches the
            ' rules and header.
            bname = padright(bname, 48)
            bname1 = padright(bname1, 12)
            bname2 = padright(bname2, 12)
            bname3 = padright(bname3, 15)
            bname4 = padright(bname4, 12)
            bname5 = padright(bname5, 20)
            bname6 = padright(bname6, 10)
            addline(CondenceOn & bname & Space(1) & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & CondenceOff)
            ColumnIndex += 1
        Next
        addline(CondenceOn & "-".PadRight(130, "-") & CondenceOff)

    End Sub

End Class
