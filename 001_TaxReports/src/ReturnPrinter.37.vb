' Prints the tax-payment sections of the returns as fixed-width text lines through addline.
' Prnt202ChalDet writes a challan table for Form 202. It reads either the assessment rows or the
' challan table, and can filter the challan table by one from-date. P6FORM205 builds the Form 205
' Part VII table. It groups payments into thirteen monthly buckets, merges each bucket with a
' second set of rows from FillCSTChlArr into two side-by-side columns, and prints the buckets from
' April to March through PrintMonthSection. Both report methods reload the shared Challan* fields,
' and P6FORM205 also reloads the ReportCommand13 fields. Both methods dispose those fields when
' they finish.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Passing Fdate prints only the challan rows whose Fromdate matches it, with no prompt. With
    ''' no date, the user chooses between the assessment rows and every challan row. The amount
    ''' column is summed into a total printed under it.
    ''' </summary>
    Public Sub Prnt202ChalDet(Optional ByVal Fdate As String = "")
        Dim NoDateFlag As Boolean
        Dim MnthTot As Double = 0
        NoDateFlag = False
        ' The previous call left these fields disposed. They are disposed again here and then
        ' replaced, so each call starts from a fresh command, adapter and data set.
        ChallanCommand.Dispose()
        ChallanAdapter.Dispose()
        ChallanSource.Dispose()
        ChallanData.Dispose()

        Try
            ChallanCommand = New OleDbCommand
            ChallanAdapter = New OleDbDataAdapter
            ChallanData = New DataSet
            ChallanSource = New BindingSource

            ChallanCommand.Connection = _connection
            ' Fdate is sent as an OleDb positional parameter bound to the "?" placeholder. Setting
            ' NoDateFlag skips the prompt below and goes straight to the challan table.
            If Fdate.Trim <> "" Then
                ChallanCommand.CommandText = "select * from challan where Fromdate = ?"
                ChallanCommand.Parameters.AddWithValue("Fromdate", Fdate)
                NoDateFlag = True
            Else
                ChallanCommand.CommandText = "select * from challan"
            End If

            ChallanCommand.ExecuteNonQuery()
            ChallanAdapter.SelectCommand = ChallanCommand
            ' Errors during the load are only shown in a message box. Execution goes on, so
            ' ChallanSource may be empty when it is read below.
            ChallanAdapter.Fill(ChallanData, "challan")

            ChallanSource.DataSource = ChallanData
            ChallanSource.DataMember = "challan"
        Catch ex As Exception
            MsgBox("ERR/R205/3 : " & Err.Description)
        End Try
        If Not NoDateFlag Then
            If MsgBox("PAYMENT OF TAX" & vbNewLine _
                      & "GET VALUES FROM RETURN 202 ?" & vbNewLine & vbNewLine _
                      & "(YES - FROM RETURN 202,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, "FORM 202 - TAX PAID DETAILS") = MsgBoxResult.Yes Then
                If _assessBinding.Count > 0 Then
                    addline("------------------------------------------------------------------------------")
                    addline("Challan Date  Challan No.           Amount Paid   Bank                        ")
                    addline("------------------------------------------------------------------------------")

                    _assessBinding.MoveFirst()
                    MnthTot = 0
                    For _rowIndex = 0 To _assessBinding.Count - 1
                        ' Rows whose fdate equals "31/03/" followed by FinancialYear + 1 are left
                        ' out. For FinancialYear 2010 this compares against "31/03/2011".
                        If _assessDataSet.Tables(0).Rows(_assessBinding.Position)("fdate") <> "31/03/" & CDbl(FinancialYear) + 1 Then
                            bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position)("dateofpay")
                            bname1 = _assessDataSet.Tables(0).Rows(_assessBinding.Position)("chalno")
                            bname2 = _assessDataSet.Tables(0).Rows(_assessBinding.Position)("chalamt")
                            bname3 = _assessDataSet.Tables(0).Rows(_assessBinding.Position)("bank")
                            ' Column widths are 14, 20, 13 (right-aligned), 3 and 29. These add up
                            ' to the 78-character rule lines.
                            addline(padright(bname, 14) & padright(bname1, 20) & bname2.PadLeft(13) & Space(3) & padright(bname3, 29))
                            MnthTot = MnthTot + _assessDataSet.Tables(0).Rows(_assessBinding.Position)("chalamt")
                        End If
                        _assessBinding.MoveNext()
                    Next _rowIndex
                    addline("------------------------------------------------------------------------------")
                    bname2 = MnthTot
                    ' Space(34) is the width of the date and number columns (14 + 20). It puts the
                    ' total directly under the right-aligned Amount Paid column.
                    addline(Space(34) & bname2.PadLeft(13))
                End If
            Else
                ' Answering No goes to the challan-table branch, which prints every challan row.
                NoDateFlag = True
            End If
        End If

        If NoDateFlag Then
            addline("------------------------------------------------------------------------------")
            addline("Challan Date  Challan No.           Amount Paid   Bank                        ")
            addline("------------------------------------------------------------------------------")
            ' If the challan table is empty, a single row from _assessDataSet at index findrec is
            ' printed instead, with no total line.
            If ChallanSource.Count > 0 Then
                ChallanSource.MoveFirst()
                For _rowIndex = 0 To ChallanSource.Count - 1
                    bname = ChallanData.Tables(0).Rows(ChallanSource.Position)("date")
                    bname1 = ChallanData.Tables(0).Rows(ChallanSource.Position)("challanno")
                    bname2 = ChallanData.Tables(0).Rows(ChallanSource.Position)("total")
                    bname3 = ChallanData.Tables(0).Rows(ChallanSource.Position)("bankname")
                    addline(padright(bname, 14) & padright(bname1, 20) & bname2.PadLeft(13) & Space(3) & padright(bname3, 29))
                    ' MnthTot is still 0 here, because the assessment branch and this branch never
                    ' both run in one call.
                    MnthTot = MnthTot + ChallanData.Tables(0).Rows(ChallanSource.Position)("total")
                    ChallanSource.MoveNext()
                Next _rowIndex
                addline("------------------------------------------------------------------------------")
                bname2 = MnthTot
                addline(Space(34) & bname2.PadLeft(13))
            Else
                bname = _assessDataSet.Tables(0).Rows(findrec)("dateofpay")
                bname1 = _assessDataSet.Tables(0).Rows(findrec)("chalno")
                bname2 = _assessDataSet.Tables(0).Rows(findrec)("chalamt")
                bname3 = _assessDataSet.Tables(0).Rows(findrec)("bank")
                addline(padright(bname, 14) & padright(bname1, 20) & bname2.PadLeft(13) & Space(3) & padright(bname3, 29))
            End If
        End If


        ChallanCommand.Dispose()
        ChallanAdapter.Dispose()
        ChallanSource.Dispose()
        ChallanData.Dispose()

        ' The ReportCommand13 fields are disposed here even though this method never refills them.
        ReportCommand13.Dispose()
        ReportAdapter13.Dispose()
        ReportBinding13.Dispose()
        ReportDataSet13.Dispose()


    End Sub
    ''' <summary>
    ''' Builds Part VII. Each bucket index is month minus 1, so 0 is January and 11 is December.
    ''' Index 12 holds "Other" payments. Each bucket entry is a 24-character cell (12-wide amount, 2
    ''' spaces, 10-wide date). After merging, every line carries both columns. PayChalAmt holds the
    ''' per-bucket totals.
    ''' </summary>
    Public Function P6FORM205()
        Dim ArrP6(0 To 12) As ArrayList
        Dim dtVar As Integer
        Dim PayChalAmt(0 To 12) As Double
        Try
            For _rowIndex = 0 To 12
                PayChalAmt(_rowIndex) = 0
                Dim alist = New ArrayList
                ArrP6(_rowIndex) = alist
            Next _rowIndex
        Catch ex As Exception
            MsgBox("ERR/R205/0 : " & Err.Description)
        End Try
        ' The challan data is reloaded here, separately from Prnt202ChalDet, so this method does
        ' not depend on what that method left behind.
        ChallanCommand.Dispose()
        ChallanAdapter.Dispose()
        ChallanSource.Dispose()
        ChallanData.Dispose()
        Try
            ChallanCommand = New OleDbCommand
            ChallanAdapter = New OleDbDataAdapter
            ChallanData = New DataSet
            ChallanSource = New BindingSource

            ChallanCommand.Connection = _connection
            ChallanCommand.CommandText = "select * from challan"
            ChallanCommand.ExecuteNonQuery()
            ChallanAdapter.SelectCommand = ChallanCommand
            ChallanAdapter.Fill(ChallanData, "challan")

            ChallanSource.DataSource = ChallanData
            ChallanSource.DataMember = "challan"
        Catch ex As Exception
            MsgBox("ERR/R205/3 : " & Err.Description)
        End Try
        Try
            ReportCommand13.Dispose()
            ReportAdapter13.Dispose()
            ReportBinding13.Dispose()
            ReportDataSet13.Dispose()

            ReportCommand13 = New OleDbCommand
            ReportAdapter13 = New OleDbDataAdapter
            ReportDataSet13 = New DataSet
            ReportBinding13 = New BindingSource

            ReportCommand13.Connection = _connection
            ReportCommand13.CommandText = "select * from ret3B"
            ReportCommand13.ExecuteNonQuery()
            ReportAdapter13.SelectCommand = ReportCommand13
            ReportAdapter13.Fill(ReportDataSet13, "ret3B")

            ReportBinding13.DataSource = ReportDataSet13
            ReportBinding13.DataMember = "ret3B"
        Catch ex As Exception
            MsgBox("ERR/R205/2 : " & Err.Description)
        End Try
        Dim TotPay As Double = 0
        Dim TotMAmt As Double = 0
        ' Yes reads from ReportDataSet6, which this method does not load, so ReportBinding6 must
        ' already be filled by the caller. No reads the challan table loaded above.
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" & vbNewLine _
                      & "GET VALUES FROM RETURN 201 ?" & vbNewLine & vbNewLine _
                      & "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", _
                      MsgBoxStyle.YesNo, "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            If ReportBinding6.Count > 0 Then
                ReportBinding6.MoveFirst()
                For _rowIndex = 0 To ReportBinding6.Count - 1
                    Try
                        ' Rows dated on the year-end string are skipped in this branch, so bucket
                        ' 12 stays empty here.
                        If ReportDataSet6.Tables(0).Rows(ReportBinding6.Position)("fromdat") <> "31/03/" & CDbl(FinancialYear) + 1 Then

                            ' Characters 4–5 of a dd/mm/yyyy text give the month. For example,
                            ' "15/07/2010" gives Mid = "07" and dtVar = 7. That payment goes to
                            ' ArrP6(6) and prints under JULY.
                            dtVar = Val(Mid(ReportDataSet6.Tables(0).Rows(ReportBinding6.Position)("fromdat"), 4, 2))
                            If dtVar > 0 And dtVar <= 12 Then
                                bname = ""
                                bname1 = ""
                                bname2 = ""
                                bname1 = Val(ReportDataSet6.Tables(0).Rows(ReportBinding6.Position)("val24").ToString())
                                bname2 = ReportDataSet6.Tables(0).Rows(ReportBinding6.Position)("dateofpay").ToString()
                                bname = padleft(Trim(bname1), 12) & Space(2) & padright(bname2, 10)
                                Try
                                    ArrP6(dtVar - 1).Add(bname)
                                    TotPay = TotPay + Val(bname1)
                                    PayChalAmt(dtVar - 1) = PayChalAmt(dtVar - 1) + Val(bname1)
                                Catch ex As Exception
                                    MsgBox("ERR/R205/3 : " & Err.Description)
                                End Try
                            End If
                        End If
                    Catch
                    End Try
                    ReportBinding6.MoveNext()
                Next _rowIndex
            End If
        Else
            If ChallanSource.Count > 0 Then
                ChallanSource.MoveFirst()
                For _rowIndex = 0 To ChallanSource.Count - 1
                    Try
                        ' In the challan branch, a year-end fromdate maps to 13, which is bucket
                        ' 12 ("Other"). Other dates use their month, as in the 201 branch.
                        If ChallanData.Tables(0).Rows(ChallanSource.Position)("fromdate") = "31/03/" & CDbl(FinancialYear) + 1 Then
                            dtVar = 13
                        Else
                            dtVar = Val(Mid(ChallanData.Tables(0).Rows(ChallanSource.Position)("fromdate"), 4, 2))
                        End If

                        If dtVar > 0 And dtVar <= 13 Then
                            bname = ""
                            bname1 = ""
                            bname2 = ""
                            bname1 = Val(ChallanData.Tables(0).Rows(ChallanSource.Position)("total").ToString())
                            bname2 = ChallanData.Tables(0).Rows(ChallanSource.Position)("date").ToString()
                            bname = padleft(Trim(bname1), 12) & Space(2) & padright(bname2, 10)
                            Try
                                ArrP6(dtVar - 1).Add(bname)
                                TotPay = TotPay + Val(bname1)
                                PayChalAmt(dtVar - 1) = PayChalAmt(dtVar - 1) + Val(bname1)
                            Catch ex As Exception
                                MsgBox("ERR/R205/3 : " & Err.Description)
                            End Try
                        End If
                    Catch
                    End Try
                    ChallanSource.MoveNext()
                Next _rowIndex
            End If

        End If


        Try
            For _rowIndex = 0 To 12
                ' Each empty bucket gets one blank 24-character cell. This makes sure every month
                ' prints at least one line carrying its name and total.
                If ArrP6(_rowIndex).Count = 0 Then ArrP6(_rowIndex).Add(Space(24))
            Next _rowIndex
        Catch ex As Exception
            MsgBox("ERR/R205/4 : " & Err.Description)
        End Try


        '****************************************************************
        'MERGING & COMBINING BOTH ARRAYS IN ONE BEFORE PRINTING IT
        '****************************************************************
        Dim ArrP6A(0 To 12) As ArrayList
        ' FillCSTChlArr fills the second-column buckets. Each entry is indexed with (1) as the
        ' date and (2) as the amount.
        FillCSTChlArr(ArrP6A, "")

        Dim IntLoop As Integer
        Dim N1 As Integer = 0
        Dim M1 As Integer = 0

        For _rowIndex = 0 To 12
            If ArrP6A(_rowIndex).Count = 0 Then ArrP6A(_rowIndex).Add(Space(24))
            N1 = ArrP6(_rowIndex).Count
            M1 = ArrP6A(_rowIndex).Count
            ' Each existing first-column cell gets 2 spaces and the matching second-column cell
            ' appended. If the second column has fewer rows, a blank 24-character cell is appended
            ' instead. Second-column amounts go into TotMAmt and into the bucket total.
            For IntLoop = 0 To N1 - 1
                If (ArrP6A(_rowIndex).Count - 1 >= IntLoop) Then
                    bname = padleft(Trim(ArrP6A(_rowIndex)(IntLoop)(2)), 12) & Space(2) & padright(ArrP6A(_rowIndex)(IntLoop)(1), 10)
                    TotMAmt = TotMAmt + Val(ArrP6A(_rowIndex)(IntLoop)(2))
                    PayChalAmt(_rowIndex) = PayChalAmt(_rowIndex) + Val(ArrP6A(_rowIndex)(IntLoop)(2))
                Else
                    bname = padleft(" ", 12) & Space(2) & padright(" ", 10)
                End If
                ArrP6(_rowIndex)(IntLoop) = ArrP6(_rowIndex)(IntLoop) + (Space(2) & bname)
            Next IntLoop
            ' If the second column has more rows, blank first-column cells are added so the extra
            ' second-column cells still line up. For example, with N1 = 1 and M1 = 3, rows 1 and 2
            ' become a blank cell plus the second-column cell.
            If ArrP6A(_rowIndex).Count > ArrP6(_rowIndex).Count Then
                Do While (N1 < M1)
                    ArrP6(_rowIndex).Add(Space(24))
                    bname = padleft(Trim(ArrP6A(_rowIndex)(N1)(2)), 12) & Space(2) & padright(ArrP6A(_rowIndex)(N1)(1), 10)
                    ArrP6(_rowIndex)(N1) = ArrP6(_rowIndex)(N1) + (Space(2) & bname)
                    TotMAmt = TotMAmt + Val(ArrP6A(_rowIndex)(N1)(2))
                    PayChalAmt(_rowIndex) = PayChalAmt(_rowIndex) + Val(ArrP6A(_rowIndex)(N1)(2))
                    N1 = N1 + 1
                Loop
            End If
        Next _rowIndex


        addline(" ")
        addline(Space(35) & BoldOn & UnderlineOn & "PART VII" & UnderlineOff & BoldOff)
        addline(BoldOn & padcentre("PAYMENT OF TAX" & BoldOff, 78))
        addline("-".PadRight(78, "-"c))
        addline("Month           Amount Paid  Date of      Amount Paid  Date of           Total")
        addline("              under Gujarat  payment    under Central  Payment         Payment")
        addline("                Value Added                 Sales Tax                         ")
        addline("              Tax Act, 2003                 Act, 1956                         ")
        addline("-".PadRight(78, "-"c))
        ' Printing starts at index 3 (April) and wraps to January–March. This follows an
        ' April–March financial year, and "Other" comes last.
        PrintMonthSection(ArrP6(3), "APRIL", PayChalAmt(3))
        PrintMonthSection(ArrP6(4), "MAY", PayChalAmt(4))
        PrintMonthSection(ArrP6(5), "JUNE", PayChalAmt(5))
        PrintMonthSection(ArrP6(6), "JULY", PayChalAmt(6))
        PrintMonthSection(ArrP6(7), "AUGUST", PayChalAmt(7))
        PrintMonthSection(ArrP6(8), "SEPTEMBER", PayChalAmt(8))
        PrintMonthSection(ArrP6(9), "OCTOBER", PayChalAmt(9))
        PrintMonthSection(ArrP6(10), "NOVEMBER", PayChalAmt(10))
        PrintMonthSection(ArrP6(11), "DECEMBER", PayChalAmt(11))
        PrintMonthSection(ArrP6(0), "JANUARY", PayChalAmt(0))
        PrintMonthSection(ArrP6(1), "FEBRUARY", PayChalAmt(1))
        PrintMonthSection(ArrP6(2), "MARCH", PayChalAmt(2))
        PrintMonthSection(ArrP6(12), "Other", PayChalAmt(12))
        addline("-".PadRight(78, "-"c))

        ' The label is 15 characters wide. Adding 12 + 14 + 12 + 13 + 12 brings the line to 78
        ' characters. Each total sits under its column, and the last field is the sum of both
        ' columns.
        bname = "Total          "
        Try
            bname = bname & padleft(Trim(TotPay.ToString), 12)
            bname = bname & Space(14)
            bname = bname & padleft(Trim(TotMAmt.ToString), 12)
            bname = bname & Space(13)
            ' TotPay is reused to hold the combined total once its own value has already been
            ' printed.
            TotPay = TotPay + TotMAmt
            bname = bname & padleft(Trim(TotPay.ToString), 12)
        Catch ex As Exception
            MsgBox("ERR/R205/99 : " & Err.Description)
        End Try
        addline(bname)
        addline("-".PadRight(78, "-"c))

        ChallanCommand.Dispose()
        ChallanAdapter.Dispose()
        ChallanSource.Dispose()
        ChallanData.Dispose()

        ReportCommand13.Dispose()
        ReportAdapter13.Dispose()
        ReportBinding13.Dispose()
        ReportDataSet13.Dispose()

    End Function
    ''' <summary>
    ''' Prints one bucket. Only the first line carries the month label, padded to 15 characters.
    ''' That line is padded to 65, then gets a space and the 12-wide month total, which ends at
    ''' column 78. Later lines are indented 15 spaces. mcarr is only read, and the function returns
    ''' no value.
    ''' </summary>
    Public Function PrintMonthSection(ByRef mcarr As ArrayList, ByVal cmval As String, ByVal mtotval As Double)
        For iVar As Integer = 0 To mcarr.Count - 1
            If iVar = 0 Then
                bname = padright(cmval, 15)
            Else
                bname = Space(15)
            End If
            Try
                ' A cell that is not a string only triggers a message box, and the line is still
                ' printed with what was built so far.
                bname = bname + mcarr(iVar)
            Catch ex As Exception
                MsgBox("ERR/R205/7 : " & Err.Description)
            End Try

            If iVar = 0 Then
                bname = padright(bname, 65)
                bname = bname & Space(1)
                bname = bname & padleft(Trim(mtotval.ToString), 12)
            End If
            addline(bname)
        Next iVar
    End Function
    ''' <summary>
    ''' Writes a bold, right-aligned amount of width 12 after a heading padded to padv characters. A
    ''' zero amount prints nothing. The result is True whether or not a line was written.
    ''' </summary>
    Public Function ChkAddline(ByVal AmtVal As Double, ByVal HdStr As String, ByVal padv As Integer)
        If AmtVal <> 0 Then
            bname = padright(HdStr, padv)
            bname1 = AmtVal
            bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
            addline(bname & bname1)
        End If
        Return True
    End Function
End Class
