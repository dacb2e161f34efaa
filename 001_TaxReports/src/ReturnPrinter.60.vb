' Builds fixed-width printed tax return reports by appending text rows through addline, sharing
' the bname fields, TotArr and the header flags across methods. AnnxAdjTbl lists adjustment
' commodities from AnnxComm, and NewPrnHead prints section headings once per section. Retsumm
' loads the dealer's paiddet row and master record, then prints a per-period summary table with a
' T O T A L row, an Annual row and their difference. SetMon, NewConvert, NewLine1_201 and
' NewLine2_201 print one table row per period, and ConvTrf chooses that period sequence.
' GlbSumm201 and NoConvGlb drive a separate grid summary through NewSubGlb and GlbWrite.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Lists the adjustment commodity rows for entity type AnnxFlg and one fromdat, using marr(0)
    ''' when FrmFrom is empty. The tax column is negated for some pairs of GdsType and EntTy. For
    ''' example, a row with GdsType 2, EntTy 2 and GdsTx "50" prints "-50". The Total column adds
    ''' the unsigned GdsAmt and GdsTx, so with GdsAmt 1000 that row still totals 1050.
    ''' </summary>
    Public Sub AnnxAdjTbl(ByVal AnnxFlg As Integer, Optional ByVal FrmFrom As String = "")
        Dim cmd = New OleDbCommand("Select * from AnnxComm where EntTy = " & AnnxFlg & " and fromdat = ?", _connection)
        ' The If operator turns a Nothing result into an empty string before it is bound to the
        ' fromdat placeholder.
        cmd.Parameters.AddWithValue("@fromdat", If(CStr(IIf(FrmFrom = "", marr(0), FrmFrom)), ""))
        Dim da As OleDbDataReader = cmd.ExecuteReader
        ' This first Read positions the reader on the first row for the HasRows check and the
        ' first pass of the Do body, because Loop While advances only after the body has run.
        da.Read()
        If da.HasRows() = True Then
            addline(BoldOn & padright("Commodity Details of Adjustment", 82) & BoldOff)
            addline("Goods Name                      Rate            Amount         Tax       Total")
            addline("-".PadRight(78, "-"))
        End If
        Dim taxtype As String
        Dim ttax As Double
        Dim dtaxtype As Double
        Do
            bname = padright(da("GdsNm").ToString(), 31) & Space(1)
            ' The rate column shows the goods rate and the additional tax side by side, as
            ' "[GdsRt+ATx]", padded to 10 characters.
            bname &= padright("[" & da("GdsRt").ToString() & "+" & da("ATx").ToString() & "]", 10)
            bname &= Space(1) & padleft(da("GdsAmt").ToString(), 11)
            taxtype = da("GdsTx").ToString()
            dtaxtype = Val(da("GdsType").ToString())
            ' For GdsType 1 or 4 the tax is negated when EntTy is 1. For GdsType 0 or 2 it is
            ' negated when EntTy is 2. Any other type keeps the sign stored in GdsTx.
            If (dtaxtype = 1 Or dtaxtype = 4) Then
                If (da("EntTy") = 1) Then taxtype = "-" & taxtype
            ElseIf (dtaxtype = 0 Or dtaxtype = 2) Then
                If (da("EntTy") = 2) Then taxtype = "-" & taxtype
            End If
            bname &= Space(1) & padleft(taxtype, 11)
            ' Val reads only the leading numeric part of each text, so non-numeric text adds 0 to
            ' the row total.
            ttax = Val(da("GdsAmt").ToString()) + Val(da("GdsTx").ToString())
            bname &= Space(1) & padleft(ttax, 11)
            addline(bname)
        Loop While da.Read()
        addline("-".PadRight(78, "-"))
        cmd.Dispose()
        da.Close()

    End Sub
    ''' <summary>
    ''' Prints the report heading for section iFlag once, then a purchase sub-heading once, with
    ''' HFlag and SHFlag as the guards. Callers must clear these flags to get headings again.
    ''' Sections 2 to 4 and 6 print their main heading only when count is 0, yet HFlag is still set
    ''' either way. The function always returns True.
    ''' </summary>
    Public Function NewPrnHead(ByVal iFlag As Integer)
        Dim str2 As String
        If (Not HFlag) Then

            str2 = "-".PadRight(78, "-")
            Select Case (iFlag)

                Case 1
                    MainRepHead("SALES : COMMODITY DETAILS", False)
                    addline("Rate  Goods with HSN Code            Turnover        Tax   Add. Tax      Total")
                    addline(str2)
                Case 2 To 4
                    If (count = 0) Then
                        MainRepHead("INPUT TAX : COMMODITY DETAILS", False)
                        addline("Rate  Goods with HSN Code            Turnover       Tax    Add. Tax      Total")
                        addline(str2)
                    End If
                Case 6
                    If (count = 0) Then
                        MainRepHead("REDUCTION IN TAX CREDIT", False)
                        addline("Rate  Category                                  Turnover Tax Credit  Reduction")
                        addline(str2)
                    End If

            End Select
            ' HFlag is set after any iFlag, including values with no Case, so later calls print no
            ' main heading until it is reset.
            HFlag = True
        End If
        ' Only iFlag 2, 3 and 4 print a sub-heading, but SHFlag is set for every value.
        If (Not SHFlag) Then
            Select Case (iFlag)

                Case 2
                    addline(BoldOn & "URD PURCHASE" & BoldOff)
                Case 3
                    addline(BoldOn & "RD PURCHASE OTHER THAN CAPITAL GOODS" & BoldOff)
                Case 4
                    addline(BoldOn & "CAPITAL GOODS" & BoldOff)
            End Select
            SHFlag = True

        End If
        NewPrnHead = True

    End Function
    ''' <summary>
    ''' On Error Resume Next makes any failing statement be skipped, so disposing objects that were
    ''' never created does not stop the report.
    ''' </summary>
    Public Sub Retsumm()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' The paiddet command, adapter, data set and binding source are disposed and recreated on
        ' each run, so every call refills them from DealerID.
        cmd.Dispose()
        _adapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
        _connection.Close()
        cmd = New OleDbCommand()
        _dataSet = New DataSet()
        _adapter = New OleDbDataAdapter()
        _bindingSource = New BindingSource()
        cmd.Connection = SelectConnection
        cmd.CommandText = "select * from paiddet where id = ?"
        cmd.Parameters.AddWithValue("@id", If(DealerID, ""))
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' Fill runs the same select again to load the single paiddet row that NewLine1_201 and
        ' NewLine2_201 read from _dataSet.Tables(0).Rows(0).
        _adapter.Fill(_dataSet, "paiddet")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "paiddet"

        _assessCommand.Dispose()
        _assessBinding.Dispose()
        _assessDataSet.Dispose()
        _assessAdapter.Dispose()
        ApplicationConnection.Close()
        ApplicationConnection = New OleDbConnection
        _assessCommand = New OleDbCommand
        _assessDataSet = New DataSet()
        _assessAdapter = New OleDbDataAdapter()
        _assessBinding = New BindingSource()
        ApplicationConnection.Close()
        ' Each dealer and financial year has its own Jet database, found under
        ' StrDataDir\Data\<FinancialYear>\<DealerID>.
        ApplicationConnection.ConnectionString = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb")
        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand()
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"
        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(27) & DoubleWidthOn & BoldOn & UnderlineOn & "RETURN SUMMARY" & UnderlineOff & BoldOff & DoubleWidthOff)
        ' Addition binds tighter than &, so FinancialYear + 1 is evaluated before concatenation,
        ' and a year N prints as "N - N+1".
        addline(BoldOn & UnderlineOn & padcentre("Financial Year : " & FinancialYear & " - " & FinancialYear + 1, 78) & UnderlineOff & BoldOff)
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & padright(bname, 50) & BoldOff
        addline("Dealer Name : " & bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & padright(bname, 15) & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item("type")
        bname1 = BoldOn & bname1 & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(0).Item("lumpsum")
        ' The lumpsum flag "1" selects the Lumpsum mode label, and any other value prints Regular.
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

        ' TotArr must be zero before the period rows, because each NewLine1_201 call adds its six
        ' values into it.
        For _rowIndex = 0 To 5
            TotArr(_rowIndex) = 0
        Next
        ' An unconverted return prints either twelve months in April-to-March order (Arettype 1)
        ' or the four quarter rows 21 to 24. A converted return lets ConvTrf mix months and
        ' quarters from the month stored in ConvMon.
        If IsDBNull(_assessDataSet.Tables(0).Rows(0).Item("RetTyConv")) Or _assessDataSet.Tables(0).Rows(0).Item("RetTyConv") <> "1" Then
            If Arettype = 1 Then
                SetMon(4, 12)
                SetMon(1, 3)
            Else
                SetMon(21, 24)
            End If
        Else
            ConvTrf(_assessDataSet.Tables(0).Rows(0).Item("ConvMon"))
        End If
        bname = TotArr(0)
        bname1 = TotArr(1)
        bname2 = TotArr(2)
        bname3 = TotArr(3)
        bname4 = TotArr(4)
        bname5 = TotArr(5)
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)
        ' The trimmed totals are kept for the Diff row, because bname and the other fields are
        ' overwritten by the Annual row.
        _totalText = bname.Trim()
        _totalText1 = bname1.Trim()
        _totalText2 = bname2.Trim()
        _totalText3 = bname3.Trim()
        _totalText4 = bname4.Trim()
        _totalText5 = bname5.Trim()
        addline("|T O T A L|" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        addline("+---------+------------------------------------------------------------------+")
        addline("|         |                                                                  |")

        ' Index 13 makes NewLine1_201 read the annual columns, such as taxpay13, and
        ' NewConvert(13) gives the Annual label.
        _rowIndex = 13
        NewLine1_201(_rowIndex)
        ' The annual values are captured here, before NewLine2_201 reuses bname to bname3 for its
        ' date and acknowledgement text.
        _totalText6 = bname.Trim()
        _totalText7 = bname1.Trim()
        _totalText8 = bname2.Trim()
        _totalText9 = bname3.Trim()
        _totalText10 = bname4.Trim()
        _totalText11 = bname5.Trim()
        addline("|Annual   |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        NewLine2_201(_rowIndex)
        addline("+---------+------------------------------------------------------------------+")

        ' Each Diff cell is the period total minus the annual figure. For example, period tax
        ' payable summing to 1200 against an annual 1000 prints 200.
        bname = Val(_totalText) - Val(_totalText6)
        bname1 = Val(_totalText1) - Val(_totalText7)
        bname2 = Val(_totalText2) - Val(_totalText8)
        bname3 = Val(_totalText3) - Val(_totalText9)
        bname4 = Val(_totalText4) - Val(_totalText10)
        bname5 = Val(_totalText5) - Val(_totalText11)
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)
        addline("|Diff.    |" & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
        addline("+---------+------------------------------------------------------------------+")

    End Sub
    ''' <summary>
    ''' Prints the period rows for a return converted in MnName. A monthly type ("M") shows quarters
    ''' before the conversion and months from it onward, so "october" gives Apr - Jun and Jul - Sep,
    ''' then October to March monthly. A quarterly type ("Q") shows months before and quarters
    ''' after, so "october - december" gives April to September, then Oct - Dec and Jan - Mar. Names
    ''' that match no Case print no rows.
    ''' </summary>
    Public Sub ConvTrf(ByVal MnName As String)
        If Mid(_assessDataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "M" Then
            Select Case LCase(MnName)


                Case "april"
                    SetMon(4, 12)
                    SetMon(1, 3)
                Case "july"
                    SetMon(21, 21)
                    SetMon(7, 12)
                    SetMon(1, 3)
                Case "october"
                    SetMon(21, 22)
                    SetMon(10, 12)
                    SetMon(1, 3)
                Case "january"
                    SetMon(21, 23)
                    SetMon(1, 3)
            End Select
        End If
        If Mid(_assessDataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "Q" Then
            Select Case LCase(MnName)


                Case "april - june"
                    SetMon(21, 24)
                Case "july - september"
                    SetMon(4, 6)
                    SetMon(22, 24)
                Case "october - december"
                    SetMon(4, 9)
                    SetMon(23, 24)
                Case "january - march"
                    SetMon(4, 12)
                    SetMon(24, 24)

            End Select
        End If

    End Sub
    ''' <summary>
    ''' Prints one table row per id, from StMonthId to EnMonthId inclusive. Ids 1 to 12 are months,
    ''' and ids 21 to 24 are quarters whose data sits under the column suffix of the quarter's first
    ''' month. For example, 23 reads columns such as taxpay10, but its label is "|Oct - Dec|". If
    ''' StMonthId exceeds EnMonthId, no rows print.
    ''' </summary>
    Public Sub SetMon(ByVal StMonthId As Integer, ByVal EnMonthId As Integer)
        Dim i As Integer
        For mon As Integer = StMonthId To EnMonthId
            If mon = 21 Then
                i = 4
            ElseIf mon = 22 Then
                i = 7
            ElseIf mon = 23 Then
                i = 10
            ElseIf mon = 24 Then
                i = 1
            Else
                i = mon
            End If
            NewLine1_201(i)
            ' The label uses the original id, not i, so quarter rows keep their quarter captions
            ' while reading month-numbered columns.
            addline(NewConvert(mon) & bname & bname1 & bname2 & bname3 & bname4 & bname5 & "|")
            NewLine2_201(i)
            addline("+---------+------------------------------------------------------------------+")
        Next


    End Sub
    ''' <summary>
    ''' Returns the 11-character left cell, borders included, for a period id; ids without a Case
    ''' return Nothing.
    ''' </summary>
    Public Function NewConvert(ByVal mon As Integer) As String
        Select Case mon
            Case 1
                NewConvert = "|January  |"
            Case 2
                NewConvert = "|February |"
            Case 3
                NewConvert = "|March    |"
            Case 4
                NewConvert = "|April    |"
            Case 5
                NewConvert = "|May      |"
            Case 6
                NewConvert = "|June     |"
            Case 7
                NewConvert = "|July     |"
            Case 8
                NewConvert = "|August   |"
            Case 9
                NewConvert = "|September|"
            Case 10
                NewConvert = "|October  |"
            Case 11
                NewConvert = "|November |"
            Case 12
                NewConvert = "|December |"
            Case 21
                NewConvert = "|Apr - Jun|"
            Case 22
                NewConvert = "|Jul - Sep|"
            Case 23
                NewConvert = "|Oct - Dec|"
            Case 24
                NewConvert = "|Jan - Mar|"
            Case 13
                NewConvert = "|Annual   |"
        End Select
    End Function
    ''' <summary>
    ''' Loads the six figures for column suffix i into bname to bname5, adds them to TotArr, then
    ''' blanks zeros and right-aligns each to 11 characters. GridFlag 4 reads purch/sales for the
    ''' turnover pair and GridFlag 5 reads Ptover/Stover. Any other flag leaves bname and bname1
    ''' with their earlier values. A failing read, such as a missing column, is skipped and keeps
    ''' the field's previous contents.
    ''' </summary>
    Public Sub NewLine1_201(ByVal i As Integer)
        On Error Resume Next
        If GridFlag = 4 Then
            bname = _dataSet.Tables(0).Rows(0).Item("purch" & i)
            bname1 = _dataSet.Tables(0).Rows(0).Item("sales" & i)
        ElseIf GridFlag = 5 Then
            bname = _dataSet.Tables(0).Rows(0).Item("Ptover" & i)
            bname1 = _dataSet.Tables(0).Rows(0).Item("Stover" & i)
        End If
        bname2 = _dataSet.Tables(0).Rows(0).Item("taxpay" & i)
        bname3 = _dataSet.Tables(0).Rows(0).Item("taxcredit" & i)
        bname4 = _dataSet.Tables(0).Rows(0).Item("nettax" & i)
        bname5 = _dataSet.Tables(0).Rows(0).Item("taxpaid" & i)

        ' Totals are added before zeros are blanked, so a 0 adds nothing and then prints as an
        ' empty padded cell.
        TotArr(0) = TotArr(0) + Val(bname)
        TotArr(1) = TotArr(1) + Val(bname1)
        TotArr(2) = TotArr(2) + Val(bname2)
        TotArr(3) = TotArr(3) + Val(bname3)
        TotArr(4) = TotArr(4) + Val(bname4)
        TotArr(5) = TotArr(5) + Val(bname5)
        If bname = 0 Then bname = ""
        If bname1 = 0 Then bname1 = ""
        If bname2 = 0 Then bname2 = ""
        If bname3 = 0 Then bname3 = ""
        If bname4 = 0 Then bname4 = ""
        If bname5 = 0 Then bname5 = ""
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)
    End Sub
    ''' <summary>
    ''' Appends filing detail lines under a period row. A VAT line prints only when assessdate for
    ''' suffix i has a year after 1900, and a CST line prints when orderno is non-empty. Dates are
    ''' shown as dd/MM/yyyy and padded to 10 characters.
    ''' </summary>
    Public Sub NewLine2_201(ByVal i As Integer)
        On Error Resume Next
        If _dataSet.Tables(0).Rows(0).Item("assessdate" & i) <> Nothing Then


            If Year(_dataSet.Tables(0).Rows(0).Item("assessdate" & i)) > 1900 Then
                bname = _dataSet.Tables(0).Rows(0).Item("assessdate" & i)
                bname = Format(CDate(bname), "dd/MM/yyyy")
                bname = padright(bname, 10)
                bname1 = _dataSet.Tables(0).Rows(0).Item("duedate" & i)
                bname1 = Format(CDate(bname1), "dd/MM/yyyy")
                bname1 = padright(bname1, 10)
                If bname.Trim() <> "" Then
                    bname2 = _dataSet.Tables(0).Rows(0).Item("assessno" & i)
                    bname2 = padright(" VAT Ackn. No. " & bname2, 27)
                    addline("|         |" & bname2 & " Filed on " & bname & "(Due on " & bname1 & ")|")
                End If
            End If
        End If
        bname2 = _dataSet.Tables(0).Rows(0).Item("orderno" & i)
        bname3 = _dataSet.Tables(0).Rows(0).Item("orderdt" & i)
        bname3 = Format(CDate(bname3), "dd/MM/yyyy")
        If (bname2 <> "") Then
            bname2 = padright(bname2, 10)
            bname3 = padright(bname3, 10)
            bname2 = padright(" CST Ackn. No. " & bname2, 27)
            addline("|         |" & bname2 & " Filed on " & bname3 & Space(19) & "|")
        End If

    End Sub

    ''' <summary>
    ''' Prepares a page of 65 lines and opens the data through opncon201, then prints the grid
    ''' summary through NoConvGlb, or ConvGlb for converted returns.
    ''' </summary>
    Public Sub GlbSumm201()
        On Error Resume Next
        Dim colheader(2) As String
        PSLines = 0
        count = 1
        countline = 0
        pagespagel = 65
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)
        opncon201()
        ' Cell (0,3) of ContractGrid selects the three column groups at once.
        If ContractGrid.Item(0, 3).Value = True Then
            ContractGrid.Item(0, 0).Value = True
            ContractGrid.Item(0, 1).Value = True
            ContractGrid.Item(0, 2).Value = True
        End If
        ColId = 0
        ' ColId and _monthColumns are cleared before the NewSubGlb calls that follow.
        _monthColumns = Nothing
        If ((IsDBNull(_dataSet.Tables(0).Rows(0).Item("RetTyConv"))) Or (_dataSet.Tables(0).Rows(0).Item("RetTyConv") <> "1")) Then
            NoConvGlb()
        Else
            ConvGlb(_dataSet.Tables(0).Rows(0).Item("ConvMon"))
        End If

    End Sub
    ''' <summary>
    ''' Calls NewSubGlb for the period ids in order, then prints column groups with GlbWrite
    ''' starting at 0, 5 or 10. For a monthly type, each group prints only when its ContractGrid
    ''' cell is checked. The second and third groups also need ColId above 4 or 10, with a page
    ''' break first once countline passes 40. For other types, the first group always prints, and
    ''' the second follows a page break whenever ColId exceeds 4.
    ''' </summary>
    Public Sub NoConvGlb()
        If Mid(_dataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "M" Then
            NewSubGlb(4, 12)
            NewSubGlb(1, 3)
            NewSubGlb(0, 0)
            NewSubGlb(13, 13)
            NewSubGlb(14, 14)

            If ContractGrid.Item(0, 0).Value = True Then GlbWrite(0)
            If ContractGrid.Item(0, 1).Value = True Then
                If ColId > 4 Then
                    If countline > 40 Then putpagebreak("")
                    GlbWrite(5)
                End If
            End If
            If ContractGrid.Item(0, 2).Value = True Then
                If ColId > 10 Then
                    If countline > 40 Then putpagebreak("")
                    GlbWrite(10)
                End If
            End If
        Else
            NewSubGlb(21, 24)
            NewSubGlb(0, 0)
            NewSubGlb(0, 0)
            NewSubGlb(13, 13)
            NewSubGlb(14, 14)
            NewSubGlb(15, 15)
            NewSubGlb(15, 15)
            GlbWrite(0)
            If ColId > 4 Then
                putpagebreak("")
                GlbWrite(5)
            End If
        End If

    End Sub
End Class
