' Builds the challan and commodity sections of a text tax report from the Access database
' Assesses_master.mdb, opened through Jet OLE DB under StrDataDir, Data, FinancialYear and
' DealerID. AudChallDet reads challan rows into twelve month slots, from either the Part6 table or
' the challan table depending on a Yes/No prompt. It prints them in April-to-March order with a
' total, then calls AudCSTChallDet, which does the same for the Ret3B table. AudCommDet prints
' AuditGoods sales rows as it reads them and buffers purchase rows to print as a second table. All
' output goes through addline as fixed-width 78-column lines, and the quarterly labels need the
' first row of _dataSet to already hold a "type" value.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class TaxFormReport

    ''' <summary>
    ''' Under On Error Resume Next a failing statement is skipped and execution carries on, so a
    ''' missing table or column, or a value that will not convert, leaves its slot empty or zero
    ''' rather than stopping the report.
    ''' </summary>
    Sub AudChallDet()
        On Error Resume Next
        Dim cndpb As New OleDb.OleDbConnection
        Dim cmdpb As New OleDb.OleDbCommand
        Dim cmdpba As New OleDb.OleDbCommand
        Dim adppb As OleDb.OleDbDataAdapter
        adppb = New OleDb.OleDbDataAdapter
        Dim adppba As New OleDb.OleDbDataAdapter
        Dim dspb As New DataSet
        Dim dspba As New DataSet
        Dim bspb As New BindingSource
        Dim bspba As New BindingSource
        ' Each array is indexed by calendar month minus one, so 0 is January and 11 is December.
        ' Each slot holds one challan number, date and bank name.
        Dim mthn(11) As String
        Dim chno(11) As String
        Dim chdt(11) As String
        Dim chamt(11) As Double
        Dim bnm(11) As String
        Dim totchamt As Double
        totchamt = 0
        With cndpb
            ' The database path is built from the data directory, the financial year and the
            ' dealer, so each dealer and year has its own file.
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
            .Open()
        End With

        Dim reccount As Integer
        Dim tmprdt As String
        reccount = 0
        tmprdt = ""


        With cmdpb
            .Connection = cndpb
            .CommandText = "Select * from challan"
            .ExecuteNonQuery()
        End With
        ' Fill loads the challan rows into dspb, and bspb.Count then gives the number of rows
        ' loaded.
        adppb.SelectCommand = cmdpb
        adppb.Fill(dspb, "challan")
        bspb.DataSource = dspb
        bspb.DataMember = "challan"

        'MONTHWISE CHALLAN DETAILS

        With cmdpba      'Part6
            .Connection = cndpb
            .CommandText = "Select * from Part6"
            .ExecuteNonQuery()
        End With
        adppba.SelectCommand = cmdpba
        adppba.Fill(dspba, "Part6")
        bspba.DataSource = dspba
        bspba.DataMember = "Part6"
        Dim aa, bb, cc As Integer

        ' Every slot is cleared first, so a month with no challan prints blank text and a zero
        ' amount.
        For _rowIndex = 0 To 11
            mthn(_rowIndex) = "" : chno(_rowIndex) = "" : chdt(_rowIndex) = "" : chamt(_rowIndex) = 0 : bnm(_rowIndex) = ""
        Next
        ' Answering Yes takes payment rows from the Part6 table, and answering No takes them from
        ' the challan table.
        If (MsgBox("PAYMENT OF TAX TABLE " & vbCrLf & "GET VALUES FROM RETURN 201 ?" & vbCrLf & vbCrLf & "(YES - FROM RETURN 201," & "  " & "NO - FROM CHALLAN DETAILS" & ")", MsgBoxStyle.YesNo, "CHALLAN DETAILS") = MsgBoxResult.Yes) Then
            If bspba.Count > 0 Then
                For _rowIndex = 0 To bspba.Count - 1
                    ' Rows whose fromdat is 31 March of the year after FinancialYear are skipped.
                    ' Because + binds tighter than &, a FinancialYear of 2010 makes the compared
                    ' text 31/03/2011.
                    If dspba.Tables(0).Rows(_rowIndex).Item("fromdat") <> "31/03/" & FinancialYear + 1 Then
                        ' The month is read from characters 4 and 5 of a dd/mm/yyyy date. For
                        ' example, 15/07/2010 gives 7, which is stored in slot 6, and any value
                        ' outside 1 to 12 is ignored.
                        bb = Val(Mid(dspba.Tables(0).Rows(_rowIndex).Item("fromdat"), 4, 2))
                        If bb > 0 And bb <= 12 Then
                            mthn(bb - 1) = MonthName(bb)
                            chno(bb - 1) = dspba.Tables(0).Rows(_rowIndex).Item("Challan").ToString
                            chdt(bb - 1) = dspba.Tables(0).Rows(_rowIndex).Item("dateofpay").ToString
                            ' A later Part6 row for the same month overwrites the earlier one, so
                            ' only the last row of each month is kept.
                            chamt(bb - 1) = dspba.Tables(0).Rows(_rowIndex).Item("val24")
                            bnm(bb - 1) = dspba.Tables(0).Rows(_rowIndex).Item("bnkamt").ToString
                        End If
                    End If
                Next
            End If
        Else
            If bspb.Count > 0 Then
                For _rowIndex = 0 To bspb.Count - 1
                    ' In this branch the month comes from the challan table's fromdate column.
                    bb = Val(Mid(dspb.Tables(0).Rows(_rowIndex).Item("fromdate"), 4, 2))
                    If bb > 0 And bb <= 12 Then
                        mthn(bb - 1) = MonthName(bb)
                        chno(bb - 1) = dspb.Tables(0).Rows(_rowIndex).Item("challanno").ToString
                        chdt(bb - 1) = dspb.Tables(0).Rows(_rowIndex).Item("date").ToString
                        ' Amounts for the same month add up here, while the number, date and bank
                        ' name come from the last row of that month. For example, July challans of
                        ' 500 and 300 give 800 with the second challan's number.
                        chamt(bb - 1) += dspb.Tables(0).Rows(_rowIndex).Item("total")
                        bnm(bb - 1) = dspb.Tables(0).Rows(_rowIndex).Item("bankname").ToString
                    End If
                Next
            End If
        End If
        addline(BoldOn & "Month wise Challan Details" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Month              Challan No.   Challan Date     Challan Bank Name           " & BoldOff)
        addline(BoldOn & "                                                   Amount                     " & BoldOff)
        addline("-".PadRight(78, "-"))
        ' Slots 3 to 11 (April to December) print first and slots 0 to 2 (January to March) print
        ' afterwards, which gives financial-year order.
        For _rowIndex = 3 To 11
            bname = mthn(_rowIndex).ToString
            If bname.Trim <> "" Then
                ' When the type starts with Q, Select Case 0 picks the case whose expression is
                ' zero. Only slots 3, 6 and 9 are relabelled, and the other months in each quarter
                ' keep their month names.
                If VB.Mid(UCase(_dataSet.Tables(0).Rows(0).Item("type")), 1, 1) = "Q" Then ''*** QUARTER
                    Select Case 0
                        Case ((_rowIndex + 1) - 4)
                            bname = ("Apr - Jun")
                        Case ((_rowIndex + 1) - 7)
                            bname = ("Jul - Sep")
                        Case ((_rowIndex + 1) - 10)
                            bname = ("Oct - Dec")
                    End Select
                End If
            End If
            ' The widths 19, 14, 12, 12 plus one space, and 20 add up to the 78-column rule.
            bname = bname.PadRight(19)
            bname1 = chno(_rowIndex).ToString
            bname1 = bname1.PadRight(14)
            bname2 = chdt(_rowIndex).ToString
            bname2 = bname2.PadRight(12)
            bname3 = chamt(_rowIndex).ToString
            ' The total takes in every slot, including rows that are not printed.
            totchamt = totchamt + chamt(_rowIndex)
            bname3 = bname3.PadLeft(12) & " "
            bname4 = bnm(_rowIndex).ToString
            bname4 = bname4.PadRight(20)
            ' A blank month name means no challan was stored for that month, so the row is left
            ' out.
            If bname.Trim <> "" Then
                addline(bname & bname1 & bname2 & bname3 & bname4)
            End If
        Next
        For _rowIndex = 0 To 2
            bname = mthn(_rowIndex)
            If bname.Trim <> "" Then
                If VB.Mid(UCase(_dataSet.Tables(0).Rows(0).Item("type")), 1, 1) = "Q" Then ''*** QUARTER
                    ' In quarterly mode slot 0 becomes Jan - Mar and slots 1 and 2 become blank.
                    ' February and March are then not printed, but their amounts still count in
                    ' the total.
                    bname = VB.IIf((_rowIndex + 1) = 1, "Jan - Mar", "")
                End If
            End If
            bname = bname.PadRight(19)
            bname1 = chno(_rowIndex).ToString
            bname1 = bname1.PadRight(14)
            bname2 = chdt(_rowIndex).ToString
            bname2 = bname2.PadRight(12)
            bname3 = chamt(_rowIndex).ToString
            totchamt = totchamt + chamt(_rowIndex)
            bname3 = bname3.PadLeft(12) & " "
            bname4 = bnm(_rowIndex).ToString
            bname4 = bname4.PadRight(20)
            If bname.Trim <> "" Then
                addline(bname & bname1 & bname2 & bname3 & bname4)
            End If
        Next
        addline("-".PadRight(78, "-"))
        ' 33 spaces plus Total padded to 13 reach column 46. The 11-wide total then ends at column
        ' 57, the same right edge as the amount column (19+14+12+12).
        addline(Space(19) & Space(14) & "Total".PadLeft(13) & totchamt.ToString.PadLeft(11))
        addline("-".PadRight(78, "-"))
        cmdpb.Dispose()
        adppb.Dispose()
        dspb.Dispose()
        bspb.Dispose()
        cmdpba.Dispose()
        adppba.Dispose()
        dspba.Dispose()
        bspba.Dispose()
        cndpb.Close()
        ' The CST section is always printed straight after this one, once this method's connection
        ' is closed.
        AudCSTChallDet()
    End Sub
    ''' <summary>
    ''' Uses the same month-slot layout and April-to-March printing as AudChallDet, but reads only
    ''' the Ret3B table and asks no question.
    ''' </summary>
    Sub AudCSTChallDet()
        On Error Resume Next
        Dim cndpb As New OleDb.OleDbConnection
        Dim cmdpb As New OleDb.OleDbCommand
        Dim adppb As New OleDb.OleDbDataAdapter
        Dim dspb As New DataSet
        Dim bspb As New BindingSource

        Dim mthn(11) As String
        Dim chno(11) As String
        Dim chdt(11) As String
        Dim chamt(11) As Double
        Dim bnm(11) As String
        Dim totchamt As Double
        totchamt = 0
        With cndpb
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
            .Open()
        End With

        Dim reccount As Integer
        Dim tmprdt As String
        reccount = 0
        tmprdt = ""


        With cmdpb
            .Connection = cndpb
            .CommandText = "Select * from Ret3B"
            .ExecuteNonQuery()
        End With
        adppb.SelectCommand = cmdpb
        adppb.Fill(dspb, "Ret3B")
        bspb.DataSource = dspb
        bspb.DataMember = "Ret3B"

        For _rowIndex = 0 To 11
            mthn(_rowIndex) = "" : chno(_rowIndex) = "" : chdt(_rowIndex) = "" : chamt(_rowIndex) = 0 : bnm(_rowIndex) = ""
        Next
        If bspb.Count > 0 Then
            For _rowIndex = 0 To bspb.Count - 1
                ' Rows dated 31 March of the following year are skipped here as well.
                If dspb.Tables(0).Rows(_rowIndex).Item("fromdat") <> "31/03/" & FinancialYear + 1 Then
                    Dim mth As Integer
                    ' Unlike AudChallDet, the month comes from the challan date chldt. A later row
                    ' for the same month overwrites the earlier one instead of adding to it.
                    mth = Val(Mid(dspb.Tables(0).Rows(_rowIndex).Item("chldt"), 4, 2))
                    If mth > 0 And mth <= 12 Then
                        mthn(mth - 1) = MonthName(mth)
                        chno(mth - 1) = dspb.Tables(0).Rows(_rowIndex).Item("chalno").ToString
                        chdt(mth - 1) = dspb.Tables(0).Rows(_rowIndex).Item("chldt").ToString
                        chamt(mth - 1) = dspb.Tables(0).Rows(_rowIndex).Item("chalamt")
                        bnm(mth - 1) = dspb.Tables(0).Rows(_rowIndex).Item("BnkNm").ToString
                    End If
                End If
            Next
        End If
        addline(BoldOn & "Month wise Challan Details - C S T" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Month              Challan No.   Challan Date     Challan Bank Name           " & BoldOff)
        addline(BoldOn & "                                                   Amount                     " & BoldOff)
        addline("-".PadRight(78, "-"))
        ' Slots are printed April to December first, with the same quarterly relabelling of slots
        ' 3, 6 and 9.
        For _rowIndex = 3 To 11
            bname = mthn(_rowIndex).ToString
            If bname.Trim <> "" Then
                If VB.Mid(UCase(_dataSet.Tables(0).Rows(0).Item("type")), 1, 1) = "Q" Then ''*** QUARTER
                    Select Case 0
                        Case ((_rowIndex + 1) - 4)
                            bname = ("Apr - Jun")
                        Case ((_rowIndex + 1) - 7)
                            bname = ("Jul - Sep")
                        Case ((_rowIndex + 1) - 10)
                            bname = ("Oct - Dec")
                    End Select
                End If
            End If
            bname = bname.PadRight(19)
            bname1 = chno(_rowIndex).ToString
            bname1 = bname1.PadRight(14)
            bname2 = chdt(_rowIndex).ToString
            bname2 = bname2.PadRight(12)
            bname3 = chamt(_rowIndex).ToString
            totchamt = totchamt + chamt(_rowIndex)
            bname3 = bname3.PadLeft(12) & " "
            bname4 = bnm(_rowIndex).ToString
            bname4 = bname4.PadRight(20)
            If bname.Trim <> "" Then
                addline(bname & bname1 & bname2 & bname3 & bname4)
            End If
        Next
        For _rowIndex = 0 To 2
            bname = mthn(_rowIndex)
            If bname.Trim <> "" Then
                If VB.Mid(UCase(_dataSet.Tables(0).Rows(0).Item("type")), 1, 1) = "Q" Then ''*** QUARTER
                    ' In quarterly mode February and March are hidden here too, while their
                    ' amounts stay in the total.
                    bname = VB.IIf((_rowIndex + 1) = 1, "Jan - Mar", "")
                End If
            End If
            bname = bname.PadRight(19)
            bname1 = chno(_rowIndex).ToString
            bname1 = bname1.PadRight(14)
            bname2 = chdt(_rowIndex).ToString
            bname2 = bname2.PadRight(12)
            bname3 = chamt(_rowIndex).ToString
            totchamt = totchamt + chamt(_rowIndex)
            bname3 = bname3.PadLeft(12) & " "
            bname4 = bnm(_rowIndex).ToString
            bname4 = bname4.PadRight(20)
            If bname.Trim <> "" Then
                addline(bname & bname1 & bname2 & bname3 & bname4)
            End If
        Next
        addline("-".PadRight(78, "-"))
        ' The total line lines up with the amount column in the same way as in AudChallDet.
        addline(Space(19) & Space(14) & "Total".PadLeft(13) & totchamt.ToString.PadLeft(11))
        addline("-".PadRight(78, "-"))
        cmdpb.Dispose()
        adppb.Dispose()
        dspb.Dispose()
        bspb.Dispose()
        cndpb.Close()
    End Sub
    ''' <summary>
    ''' Prints AuditGoods as two tables, keeping table order within each: sales rows as they are
    ''' met, then purchase rows from a buffer. When the table is empty, only a blank line is
    ''' printed.
    ''' </summary>
    Sub AudCommDet()
        On Error Resume Next
        Dim conpcd As New OleDb.OleDbConnection
        Dim cnmdpcd As New OleDb.OleDbCommand
        Dim adppcd As New OleDb.OleDbDataAdapter
        Dim dspcd As New DataSet
        Dim bspcd As New BindingSource

        With conpcd
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\" & "Assesses_master.mdb"
            .Open()
        End With

        With cnmdpcd
            .Connection = conpcd
            .CommandText = "SELECT * FROM AuditGoods"
            .ExecuteNonQuery()
        End With
        adppcd.SelectCommand = cnmdpcd
        adppcd.Fill(dspcd, "AuditGoods")
        bspcd.DataSource = dspcd
        bspcd.DataMember = "AuditGoods"

        Dim dblrow As DataRow
        Dim res As Integer
        Dim scnt, pcnt, m As Integer
        addline(" ")
        If bspcd.Count > 0 Then
            ' Find returns the index of the first row whose gtype is Sales, or -1 if there is
            ' none. The sales header is printed only when such a row exists.
            res = bspcd.Find("gtype", "Sales")
            If res <> -1 Then
                addline(BoldOn & "Commodity wise Sales Turnover, Tax Rate and Tax" & BoldOff)
                addline("-".PadRight(78, "-"))
                addline("Goods Description                  Turnover     Rate    Tax Amount       Total" & BoldOff)
                addline("-".PadRight(78, "-"))
            End If
            ' colarry grows by one five-element string array per purchase row through ReDim
            ' Preserve, so three purchase rows leave it with Length 3. It stays Nothing when there
            ' are none.
            Dim colarry() As Array
            pcnt = 0
            For _rowIndex = 0 To bspcd.Count - 1
                scnt = -1
                dblrow = dspcd.Tables(0).Rows(_rowIndex)
                ' The same Find is repeated for every row and always gives the same result. The
                ' row's own Gtype must then equal Sales exactly for the row to print.
                res = bspcd.Find("gtype", "Sales")
                If res <> -1 Then
                    If dblrow("Gtype") = "Sales" Then
                        ' The description is cut to 30 characters and padded to 30. Turnover,
                        ' rate, tax and total are padded to 13, 9, 14 and 12, making 78 columns,
                        ' but longer values are not cut and widen the line.
                        bname = VB.Mid(dblrow("goods"), 1, 30)
                        bname = bname.PadRight(30)
                        bname1 = dblrow("turnover")
                        bname1 = bname1.PadLeft(13)
                        bname2 = dblrow("rate")
                        bname2 = bname2.PadLeft(9)
                        bname3 = dblrow("tax")
                        bname3 = bname3.PadLeft(14)
                        bname4 = dblrow("total")
                        bname4 = bname4.PadLeft(12)
                        addline(bname & bname1 & bname2 & bname3 & bname4)
                    End If
                End If
                res = bspcd.Find("gtype", "Purchase")
                If res <> -1 Then
                    If dblrow("Gtype") = "Purchase" Then
                        ' A fresh array is made for every purchase row, so each buffered entry
                        ' keeps its own values.
                        Dim ary(4) As String
                        ReDim Preserve colarry(pcnt)
                        colarry(pcnt) = ary

                        colarry(pcnt)(0) = VB.Mid(dblrow("goods"), 1, 30)
                        colarry(pcnt)(1) = dblrow("turnover")
                        colarry(pcnt)(2) = dblrow("rate")
                        colarry(pcnt)(3) = dblrow("tax")
                        colarry(pcnt)(4) = dblrow("total")

                        pcnt = pcnt + 1
                    End If
                End If
            Next
            ' This rule is printed whenever AuditGoods has rows, closing the sales table even when
            ' no sales header was printed.
            addline("-".PadRight(78, "-"))
            ' The purchase table is printed only when at least one purchase row was buffered.
            If colarry IsNot Nothing AndAlso colarry.Length > 0 Then
                addline(" ")
                addline(BoldOn & "Commodity wise Purchase Turnover, Tax Rate and Tax" & BoldOff)
                addline("-".PadRight(78, "-"))
                addline("Goods Description                  Turnover     Rate    Tax Amount       Total" & BoldOff)
                addline("-".PadRight(78, "-"))
                For _rowIndex = 0 To colarry.Length - 1
                    bname = colarry(_rowIndex)(0).ToString.PadRight(30)
                    bname1 = colarry(_rowIndex)(1).ToString.PadLeft(13)
                    bname2 = colarry(_rowIndex)(2).ToString.PadLeft(9)
                    bname3 = colarry(_rowIndex)(3).ToString.PadLeft(14)
                    bname4 = colarry(_rowIndex)(4).ToString.PadLeft(12)
                    addline(bname & bname1 & bname2 & bname3 & bname4)
                Next
                addline("-".PadRight(78, "-"))
            End If
        End If
        cnmdpcd.Dispose()
        adppcd.Dispose()
        dspcd.Dispose()
        conpcd.Close()
    End Sub

End Class
