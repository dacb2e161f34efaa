Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class TaxFormReport

    ''' <summary>
    ''' Prints the commodity lines of adjustment entries whose EntTy equals AnnxFlg and whose
    ''' fromdat equals marr(0), or an empty string when marr(0) is Nothing; if no row matches,
    ''' nothing is printed.
    ''' </summary>
    Public Sub PrintAdjustmentTable(ByVal AnnxFlg As Integer)
        'Create Command & Data Reader for Adjustment Entry
        Dim cmd As OleDb.OleDbCommand
        Dim sname As OleDbDataReader
        Dim bptax As String
        Dim bpnetamt As Double
        ' OleDb parameters are matched by position, so the two values must be added in the same
        ' order as the ? marks.
        cmd = New OleDbCommand("Select * from AnnxComm where EntTy = ? and fromdat = ?", _connection)
        cmd.Parameters.AddWithValue("?", AnnxFlg)
        cmd.Parameters.AddWithValue("?", If(marr(0), String.Empty))
        sname = cmd.ExecuteReader
        ' The first row is read before HasRows is checked, so the Do loop below handles the
        ' current row before it calls Read again; this keeps the first record from being skipped.
        sname.Read()
        If sname.HasRows = True Then
            addline(BoldOn + padright("Commodity Details of Adjustment", 82) + BoldOff)
            addline("Goods Name                      Rate            Amount         Tax       Total")
            addline("-".PadRight(78, "-"))

            'Loop for Reading Records of Selected Adjustment
            Do
                ' The column widths are 31+1, 10, 1+11, 1+11 and 1+11, which add up to 78 and
                ' match the dashed rules above and below the table.
                bname = padright(sname.Item("GdsNm").ToString, 31) & Space(1)                                                                                       'Goods Name
                bname = bname & padright("[" & sname.Item("GdsRt").ToString & "+" & sname.Item("ATx").ToString & "]", 10)    'Goods Rate + TaxRate
                bname = bname & Space(1) & padleft(sname.Item("GdsAmt").ToString, 11)                                                                                'Goods Amount

                bptax = sname.Item("GdsTx").ToString
                ' Val turns an empty or non-numeric GdsType into 0, and such a row then falls into
                ' the 0-or-2 branch.
                Dim x As Double = Val(sname.Item("GdsType").ToString)
                ' The tax is shown with a minus sign for types 1 and 4 when EntTy is 1, and for
                ' types 0 and 2 when EntTy is 2; every other combination keeps the stored sign.
                If x = 1 Or x = 4 Then
                    If sname.Item("EntTy") = 1 Then
                        bptax = "-" & bptax
                    End If
                ElseIf x = 0 Or x = 2 Then
                    If sname.Item("EntTy") = 2 Then
                        bptax = "-" & bptax
                    End If
                End If
                bname = bname & Space(1) & padleft(bptax, 11)                                                                                                          'Goods Tax Amount

                ' The total adds the raw GdsAmt and GdsTx columns and does not use the minus sign
                ' added for display; for example, amount 1000 and tax 50 give 1050.
                bpnetamt = Val(sname.Item("GdsAmt").ToString) + Val(sname.Item("GdsTx").ToString)
                bname = bname & Space(1) & padleft(bpnetamt, 11)                                                                                                       'Goods Amount + Tax ( Total Amount )

                addline(bname)
            Loop While sname.Read()
            'Loop for Reading Records of Selected Adjustment Ends here

            addline("-".PadRight(78, "-"))
        End If

        'Dispose Command & Data Reader for Adjustment Entry
        cmd.Dispose()
        ' The reader is closed after the command is disposed, and it must be closed before another
        ' command can read on the same connection.
        sname.Close()
    End Sub

    'For Page Headings
    Public Function NewPrnHead(ByVal iFlag As Integer)
        ' HFlag makes the main heading print only once; it is set to True even when count is
        ' non-zero or iFlag matches no case, so the heading stays suppressed until HFlag is set
        ' back to False.
        If HFlag = False Then
            Dim line As String

            line = "-".PadRight(78, "-")
            Select Case iFlag
                Case 1      '--------This is for Sales--------------
                    MainRepHead("SALES : COMMODITY DETAILS", False)
                    addline("Rate  Goods with HSN Code            Turnover        Tax   Add. Tax      Total")
                    addline(line)
                Case 2 To 4     '----------For Input Tax
                    ' For the input-tax and reduction sections, the heading prints only while
                    ' count is 0.
                    If count = 0 Then
                        MainRepHead("INPUT TAX : COMMODITY DETAILS", False)
                        addline("Rate  Goods with HSN Code            Turnover       Tax    Add. Tax      Total")
                        addline(line)
                    End If
                Case 6      '-------------For Reduction in tax credit
                    If count = 0 Then
                        MainRepHead("REDUCTION IN TAX CREDIT", False)
                        addline("Rate  Category                                  Turnover Tax Credit  Reduction")
                        addline(line)
                    End If
            End Select
            HFlag = True
        End If
        ' SHFlag also guards the purchase sub-heading, which exists only for iFlag 2 to 4; it is
        ' set to True after any call, including one with iFlag 1 or 6.
        If SHFlag = False Then
            Select Case iFlag
                Case 2
                    addline(BoldOn + "URD PURCHASE" + BoldOff)
                Case 3
                    addline(BoldOn + "RD PURCHASE OTHER THAN CAPITAL GOODS" + BoldOff)
                Case 4
                    addline(BoldOn + "CAPITAL GOODS" + BoldOff)
            End Select
            SHFlag = True
        End If
        ' The function has no declared return type, so it returns True as an Object on every call.
        Return True
    End Function

    Public Sub NewRetsumm()

        ' With On Error Resume Next, any failing statement in this routine, such as a missing
        ' column or a failed open, is skipped and the report carries on.
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        '-------------------Data Grid View------------------

        cmd.Dispose()
        _dataAdapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
        _connection.Close()

        ' cmd here is the class-level command, not a local, and NewLine1_201 and NewLine2_201 read
        ' the _dataSet it fills.
        cmd = New OleDbCommand
        _dataSet = New DataSet
        _dataAdapter = New OleDbDataAdapter
        _bindingSource = New BindingSource

        cmd.Connection = DealerConnection
        cmd.CommandText = "select * from paiddet where id = ?"
        cmd.Parameters.AddWithValue("?", If(DealerID, String.Empty))
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "paiddet")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "paiddet"

        '-------------------Data Grid View Ends ------------------

        '-------connection to Assesses_master Table------

        _assessesCommand.Dispose()
        _assessesBindingSource.Dispose()
        _assessesDataSet.Dispose()
        _assessesAdapter.Dispose()
        _assessesConnection.Close()

        ' The assessee database path is built from the data directory, the financial year and the
        ' dealer ID, and it is opened with the Jet OLE DB provider.
        _assessesConnection = New OleDbConnection
        _assessesCommand = New OleDbCommand
        _assessesDataSet = New DataSet
        _assessesAdapter = New OleDbDataAdapter
        _assessesBindingSource = New BindingSource

        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir & "\Data\" & FinancialYear & "\" & (DealerID) & "\Assesses_master.mdb"
        _assessesConnection.Open()

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand

        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"


        '-------------------Assesses Master Ends Here ------------------

        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(27) + DoubleWidthOn + BoldOn + UnderlineOn + "RETURN SUMMARY" + UnderlineOff + BoldOff + DoubleWidthOff)
        Dim s As String
        ' Because + binds tighter than &, a year value Y prints as "Y - Y+1".
        s = "Financial Year : " & FinancialYear & " - " & FinancialYear + 1
        addline(BoldOn + UnderlineOn + padcentre(s, 78) + UnderlineOff + BoldOff)
        addline(" ")
        ' Only the first row of assesses_master is used, for the name, TIN, return type and
        ' lumpsum flag.
        bname = _assessesDataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & padright(bname, 50) & BoldOff
        addline("Dealer Name : " & bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & padright(bname, 15) & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item("type")
        bname1 = BoldOn & bname1 & BoldOff
        bname2 = _assessesDataSet.Tables(0).Rows(0).Item("lumpsum")
        ' A lumpsum value of "1" prints as Lumpsum, and any other value prints as Regular.
        If bname2 = "1" Then
            bname2 = "Lumpsum"
        Else
            bname2 = "Regular"
        End If
        bname2 = BoldOn & bname2 & BoldOff
        addline("Tin No.     : " & bname & Space(20) & "Mode : " & bname1 & " - " & bname2)
        addline(" ")
        addline("+---------+------------------------------------------------------------------+")
        addline("|Month    |   Purchase      Sales        Tax        Tax        Net        Tax|")
        addline("|         |   Turnover   Turnover    Payable     Credit        Tax       Paid|")
        addline("+---------+------------------------------------------------------------------+")
        ' TotArr holds the six running column totals; it must be zeroed before the month rows,
        ' because NewLine1_201 adds each printed period into it.
        For _rowIndex = 0 To 5
            TotArr(_rowIndex) = 0
        Next

        '-------------------Check for the conversion period---------------------    
        If IsDBNull(_assessesDataSet.Tables(0).Rows(0).Item("RetTyConv")) = True Or _assessesDataSet.Tables(0).Rows(0).Item("RetTyConv") <> "1" Then
            If Arettype = 1 Then
                SetMon(4, 12)
                SetMon(1, 3)
            Else
                SetMon(21, 24)
            End If
        Else
            ConvTrf(_assessesDataSet.Tables(0).Rows(0).Item("ConvMon"))
        End If

        '--------------------End of the Transfer Saying-------------------------

        bname = TotArr(0) : bname1 = TotArr(1) : bname2 = TotArr(2) : bname3 = TotArr(3) : bname4 = TotArr(4) : bname5 = TotArr(5)

        ' Each total is padded to 11 characters; six columns of 11 plus the 11-character label and
        ' the closing bar give the 78-character line.
        bname = bname.PadLeft(11) : bname1 = bname1.PadLeft(11) : bname2 = bname2.PadLeft(11) : bname3 = bname3.PadLeft(11) : bname4 = bname4.PadLeft(11) : bname5 = bname5.PadLeft(11)

        ' The trimmed period totals are kept here so they can be compared later with the annual
        ' column.
        _totalText = bname.Trim : _totalText1 = bname1.Trim : _totalText2 = bname2.Trim : _totalText3 = bname3.Trim : _totalText4 = bname4.Trim : _totalText5 = bname5.Trim
        addline("|T O T A L|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        addline("+---------+------------------------------------------------------------------+")
        addline("|         |                                                                  |")

        ' Suffix 13 selects the annual columns of paiddet; this also adds them into TotArr, but
        ' only after the period totals have already been taken.
        _rowIndex = 13
        NewLine1_201(_rowIndex)
        ' NewLine1_201 shows zero values as blanks, and Val of a blank gives 0, so the difference
        ' below still works.
        _totalText6 = bname.Trim : _totalText7 = bname1.Trim : _totalText8 = bname2.Trim : _totalText9 = bname3.Trim : _totalText10 = bname4.Trim : _totalText11 = bname5.Trim
        addline("|Annual   |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        NewLine2_201(_rowIndex)

        addline("+---------+------------------------------------------------------------------+")

        ' Diff is the sum of the periods minus the annual figure for each column; for example,
        ' months summing to 1200 against an annual 1150 print 50.
        bname = Val(_totalText) - Val(_totalText6) : bname1 = Val(_totalText1) - Val(_totalText7) : bname2 = Val(_totalText2) - Val(_totalText8) : bname3 = Val(_totalText3) - Val(_totalText9) : bname4 = Val(_totalText4) - Val(_totalText10) : bname5 = Val(_totalText5) - Val(_totalText11)

        bname = bname.PadLeft(11) : bname1 = bname1.PadLeft(11) : bname2 = bname2.PadLeft(11) : bname3 = bname3.PadLeft(11) : bname4 = bname4.PadLeft(11) : bname5 = bname5.PadLeft(11)

        addline("|Diff.    |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        addline("+---------+------------------------------------------------------------------+")

    End Sub

    Public Sub ConvTrf(ByVal MnName As String)
        ' For a monthly dealer, the rows before the conversion month are printed as quarter codes
        ' 21 to 23, and monthly rows follow from that month to March; for example, "october" gives
        ' Apr-Jun, Jul-Sep, then October to March.
        If Mid(_assessesDataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "M" Then
            ' LCase makes the month match case-insensitive; an unmatched name prints no period
            ' rows, and the totals then stay zero.
            Dim qrt As String = LCase(MnName)
            '----------January to March Check---------
            If qrt = "april" Then
                SetMon(4, 12)
                SetMon(1, 3)
            ElseIf qrt = "july" Then
                SetMon(21, 21)
                SetMon(7, 12)
                SetMon(1, 3)
            ElseIf qrt = "october" Then
                SetMon(21, 22)
                SetMon(10, 12)
                SetMon(1, 3)
            ElseIf qrt = "january" Then
                SetMon(21, 23)
                SetMon(1, 3)
            End If
        End If
        ' For a quarterly dealer, the months before the conversion quarter are printed one by one,
        ' followed by the remaining quarter rows; for example, "july - september" gives April to
        ' June, then codes 22 to 24.
        If Mid(_assessesDataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "Q" Then
            Dim qtr As String = LCase(MnName)
            If qtr = "april - june" Then
                SetMon(21, 24)
            ElseIf qtr = "july - september" Then
                SetMon(4, 6)
                SetMon(22, 24)
            ElseIf qtr = "october - december" Then
                SetMon(4, 9)
                SetMon(23, 24)
            ElseIf qtr = "january - march" Then
                SetMon(4, 12)
                SetMon(24, 24)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Prints one report row, plus its filing and challan lines, for each period code from
    ''' StMonthId to EnMonthId.
    ''' </summary>
    Public Sub SetMon(ByVal StMonthId As Integer, ByVal EnMonthId As Integer)
        Dim s, t As Integer
        For s = StMonthId To EnMonthId
            ' Quarter codes read the columns of the quarter's first month: 21 reads suffix 4, 22
            ' reads 7, 23 reads 10 and 24 reads 1, while the label still comes from the code
            ' itself.
            If s = 21 Then
                t = 4
            ElseIf s = 22 Then
                t = 7
            ElseIf s = 23 Then
                t = 10
            ElseIf s = 24 Then
                t = 1
            Else
                t = s
            End If
            NewLine1_201(t)
            ' The bname to bname5 values used here were just loaded and padded by NewLine1_201.
            addline(NewConvert(s) & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
            NewLine2_201(t)
            addline("+---------+------------------------------------------------------------------+")
        Next
    End Sub

    ''' <summary>
    ''' Turns a period code into the 11-character label cell; a code not listed leaves s as Nothing,
    ''' which adds nothing to the concatenated line.
    ''' </summary>
    Public Function NewConvert(ByVal mon As Integer) As String
        Dim s As String
        Select Case mon
            Case 1 : s = "|January  |"
            Case 2 : s = "|February |"
            Case 3 : s = "|March    |"
            Case 4 : s = "|April    |"
            Case 5 : s = "|May      |"
            Case 6 : s = "|June     |"
            Case 7 : s = "|July     |"
            Case 8 : s = "|August   |"
            Case 9 : s = "|September|"
            Case 10 : s = "|October  |"
            Case 11 : s = "|November |"
            Case 12 : s = "|December |"
            Case 21 : s = "|Apr - Jun|"
            Case 22 : s = "|Jul - Sep|"
            Case 23 : s = "|Oct - Dec|"
            Case 24 : s = "|Jan - Mar|"
            Case 13 : s = "|Annual   |"
        End Select
        Return s
    End Function
    ''' <summary>
    ''' Loads the six figures for column suffix i into bname to bname5, adds them into TotArr, and
    ''' pads them for printing.
    ''' </summary>
    Public Sub NewLine1_201(ByVal i As Integer)

        On Error Resume Next

        ' FlagGrid 4 reads the purch/sales columns and FlagGrid 5 reads Ptover/Stover; for any
        ' other value, the first two figures are not reloaded here.
        If FlagGrid = 4 Then
            bname = _dataSet.Tables(0).Rows(0).Item("purch" & i)
            bname1 = _dataSet.Tables(0).Rows(0).Item("sales" & i)
        ElseIf FlagGrid = 5 Then
            bname = _dataSet.Tables(0).Rows(0).Item("Ptover" & i)
            bname1 = _dataSet.Tables(0).Rows(0).Item("Stover" & i)
        End If
        bname2 = _dataSet.Tables(0).Rows(0).Item("taxpay" & i)
        bname3 = _dataSet.Tables(0).Rows(0).Item("taxcredit" & i)
        bname4 = _dataSet.Tables(0).Rows(0).Item("nettax" & i)
        bname5 = _dataSet.Tables(0).Rows(0).Item("taxpaid" & i)

        ' The figures are added to the totals before zeros are blanked, and Val of a blank adds 0.
        TotArr(0) = TotArr(0) + Val(bname) : TotArr(1) = TotArr(1) + Val(bname1) : TotArr(2) = TotArr(2) + Val(bname2) : TotArr(3) = TotArr(3) + Val(bname3) : TotArr(4) = TotArr(4) + Val(bname4) : TotArr(5) = TotArr(5) + Val(bname5)

        ' Zero figures print as empty cells instead of 0.
        If bname = 0 Then bname = ""
        If bname1 = 0 Then bname1 = ""
        If bname2 = 0 Then bname2 = ""
        If bname3 = 0 Then bname3 = ""
        If bname4 = 0 Then bname4 = ""
        If bname5 = 0 Then bname5 = ""

        bname = bname.PadLeft(11) : bname1 = bname1.PadLeft(11) : bname2 = bname2.PadLeft(11) : bname3 = bname3.PadLeft(11) : bname4 = bname4.PadLeft(11) : bname5 = bname5.PadLeft(11)

    End Sub

    Public Sub NewLine2_201(ByVal i As Integer)
        On Error Resume Next
        ' The filing line is printed only when an assessment date exists; its parts are
        ' 11+21+16+10+8+10+2 characters, which fills the 78-character row.
        If _dataSet.Tables(0).Rows(0).Item("assessdate" & i) <> Nothing Then
            bname = _dataSet.Tables(0).Rows(0).Item("assessdate" & i)
            bname = Format(CDate(bname), "dd/MM/yyyy")
            bname = padright(bname, 10)
            bname1 = _dataSet.Tables(0).Rows(0).Item("duedate" & i)
            bname1 = Format(CDate(bname1), "dd/MM/yyyy")
            bname1 = padright(bname1, 10)
            If bname.Trim <> "" Then
                addline("|         |" & Space(21) & " Return File on " & bname & "(Due on " & bname1 & ")|")
            End If
        End If

        bname2 = _dataSet.Tables(0).Rows(0).Item("orderno" & i)
        bname3 = _dataSet.Tables(0).Rows(0).Item("orderdt" & i)
        bname3 = Format(CDate(bname3), "dd/MM/yyyy")

        ' The challan line is printed only when an order number is present, and its fixed parts
        ' also add up to 78 characters.
        If bname2 <> "" Then
            bname2 = padright(bname2, 10)
            bname3 = padright(bname3, 10)
            addline("|         |" & Space(21) & " Challan Number " & bname2 & " Date   " & bname3 & " |")
        End If
    End Sub
    ''' <summary>
    ''' Builds the global summary with a 65-line page length; the return-type conversion flag in
    ''' _dataSet chooses between the plain layout and ConvGlb.
    ''' </summary>
    Public Sub NewGlbSumm201()

        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Dim Mn(2) As String
        pagespagel = 65
        InitializeReport()
        addtoplines(PSTop, str, PSLines, pstopm)

        opncon201()

        ' Grade column 3 acts as select-all: when it is ticked, columns 0 to 2 are ticked as well,
        ' so NoConvGlb writes all three blocks.
        If GradeGrid(0, 3).Value = True Then
            GradeGrid(0, 0).Value = True
            GradeGrid(0, 1).Value = True
            GradeGrid(0, 2).Value = True
        End If

        ' ColId and _monthArray1 are cleared before NewSubGlb runs, so values from an earlier
        ' summary are not carried over.
        ColId = Nothing
        _monthArray1 = Nothing
        If IsDBNull(_dataSet.Tables(0).Rows(0).Item("RetTyConv")) = True Or _dataSet.Tables(0).Rows(0).Item("RetTyConv") <> "1" Then
            NoConvGlb()
        Else
            ConvGlb(_dataSet.Tables(0).Rows(0).Item("ConvMon"))
        End If
    End Sub

    Public Sub NoConvGlb()
        ' The monthly layout calls GlbWrite with offsets 0, 5 and 10, each gated by its grade
        ' column; the later blocks also need ColId above 4 or 10, and a page break is added first
        ' once more than 40 lines are used.
        If Mid(_dataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "M" Then
            NewSubGlb(4, 12)
            NewSubGlb(1, 3)
            NewSubGlb(0, 0)
            NewSubGlb(13, 13)
            NewSubGlb(14, 14)
            If GradeGrid(0, 0).Value = True Then
                GlbWrite(0)
            End If
            If GradeGrid(0, 1).Value = True Then
                If ColId > 4 Then
                    If countline > 40 Then putpagebreak()
                    GlbWrite(5)
                End If
            End If
            If GradeGrid(0, 2).Value = True Then
                If ColId > 10 Then
                    If countline > 40 Then putpagebreak()
                    GlbWrite(10)
                End If
            End If
        Else
            ' The non-monthly layout always writes block 0, and writes block 5 on a new page when
            ' ColId exceeds 4, whatever the grade selection.
            NewSubGlb(21, 24)
            NewSubGlb(0, 0)
            NewSubGlb(0, 0)
            NewSubGlb(13, 13)
            NewSubGlb(14, 14)
            NewSubGlb(15, 15)
            NewSubGlb(15, 15)
            GlbWrite(0)
            If ColId > 4 Then
                putpagebreak()
                GlbWrite(5)
            End If
        End If
    End Sub

End Class
