' Prints the month-wise challan tables of a tax return report, one line at a time through addline.
' AudChallDet loads the challan and Part6 tables and asks whether to take payments from return 201
' (Part6) or from the challan details. It sorts the rows into thirteen buckets by the month in
' their from-date, then prints them in April-to-March order with a grand total. Printing a bucket
' is left to PrntAuditChl. When asked to, it then calls AudCSTChallDet for the CST challans. All
' three methods build each line in the shared bname to bname4 fields.
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Partial Public Class ReturnPrinter
    '================== AUDIT DETAILS
    Sub AudChallDet(ByVal CstFlg As Boolean)
        Try
            'Audit Part only for time being
            Dim DtMon As Integer
            ' Thirteen buckets: index month-1 holds that month's challans, and index 12 holds
            ' entries dated 31/03, printed as "Other".
            Dim AuditMon(12) As ArrayList
            Try
                For _rowIndex = 0 To 12
                    Dim auchlst As New ArrayList
                    AuditMon(_rowIndex) = auchlst
                Next
            Catch
            End Try

            ' Both tables are loaded up front, whichever source the user picks; a failed load
            ' leaves its binding source empty, so its branch below adds nothing.
            Dim AudChdt As New OleDbCommand
            Dim AudAdp As New OleDbDataAdapter
            Dim AudDs As New DataSet
            Dim AudBs As New BindingSource
            Try
                AudChdt = New OleDbCommand("select * from challan", _connection)
                AudChdt.ExecuteNonQuery()
                AudAdp.SelectCommand = AudChdt
                AudAdp.Fill(AudDs, "challan")
                AudBs.DataSource = AudDs
                AudBs.DataMember = "challan"
            Catch
            End Try
            Dim AudCd As New OleDbCommand
            Dim AudAp As New OleDbDataAdapter
            Dim AudDst As New DataSet
            Dim AudBst As New BindingSource
            Try
                AudCd = New OleDbCommand("Select * from Part6", _connection)
                AudCd.ExecuteNonQuery()
                AudAp.SelectCommand = AudCd
                AudAp.Fill(AudDst, "Part6")
                AudBst.DataSource = AudDst
                AudBst.DataMember = "Part6"
            Catch
            End Try
            Dim FrmRt, TotChal As Double
            FrmRt = 0.0 : TotChal = 0.0
            If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" & vbCrLf & "GET VALUES FROM RETURN 201 ?" & vbCrLf & vbCrLf & "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, "FORM 205 - PART VII") = vbYes Then
                If AudBst.Count > 0 Then
                    For _rowIndex = 0 To AudBst.Count - 1
                        Try
                            If AudDst.Tables(0).Rows(_rowIndex)("fromdat").ToString.Trim <> "" Then
                                ' Only the day and month are compared here, so any "31/03" entry
                                ' goes to the thirteenth bucket. For example, "15/06/…" gives
                                ' Mid(…,4,2) = "06", which is DtMon 6, and lands in AuditMon(5).
                                If Mid(AudDst.Tables(0).Rows(_rowIndex)("fromdat").ToString, 1, 5) = "31/03" Then
                                    DtMon = 13
                                Else
                                    DtMon = Val(Mid(AudDst.Tables(0).Rows(_rowIndex)("fromdat").ToString, 4, 2))
                                End If
                                ' Val of a non-numeric month gives 0, so such rows fail this range
                                ' check and are skipped.
                                If DtMon > 0 And DtMon <= 13 Then
                                    bname = "" : bname1 = "" : bname2 = ""
                                    ' Each entry is an array of challan number, payment date,
                                    ' amount and bank; PrntAuditChl reads positions 0 to 3 of it.
                                    Dim ch6(4) As Object
                                    ch6(0) = AudDst.Tables(0).Rows(_rowIndex)("Challan").ToString
                                    ch6(1) = AudDst.Tables(0).Rows(_rowIndex)("dateofpay").ToString
                                    ch6(2) = Val(AudDst.Tables(0).Rows(_rowIndex)("val24").ToString)
                                    ch6(3) = AudDst.Tables(0).Rows(_rowIndex)("bnkamt").ToString
                                    Try
                                        AuditMon(DtMon - 1).Add(ch6)
                                        ' FrmRt is the grand total printed below and counts every
                                        ' bucketed row, whichever month it falls in.
                                        FrmRt += Val(ch6(2).ToString)
                                    Catch
                                    End Try
                                End If
                            End If
                        Catch
                        End Try
                    Next
                End If
            Else
                If AudBs.Count > 0 Then
                    AudBs.MoveFirst()
                    For _rowIndex = 0 To AudBs.Count - 1
                        Try
                            If AudDs.Tables(0).Rows(_rowIndex)("fromdate").ToString.Trim <> "" Then
                                ' This branch needs the full date, with the year FinancialYear +
                                ' 1, before an entry counts as "Other"; other dates use characters
                                ' 4-5 as the month.
                                If AudDs.Tables(0).Rows(_rowIndex)("fromdate").ToString = "31/03/" & FinancialYear + 1 Then
                                    DtMon = 13
                                Else
                                    DtMon = Val(Mid(AudDs.Tables(0).Rows(_rowIndex)("fromdate").ToString, 4, 2))
                                End If
                                If DtMon > 0 And DtMon <= 13 Then
                                    bname = "" : bname1 = "" : bname2 = ""
                                    Dim ch(3) As Object
                                    ch(0) = AudDs.Tables(0).Rows(_rowIndex)("challanno").ToString
                                    ch(1) = AudDs.Tables(0).Rows(_rowIndex)("date").ToString
                                    ch(2) = Val(AudDs.Tables(0).Rows(_rowIndex)("total").ToString)
                                    ch(3) = AudDs.Tables(0).Rows(_rowIndex)("bankname").ToString
                                    Try
                                        AuditMon(DtMon - 1).Add(ch)
                                        FrmRt += Val(ch(2).ToString)
                                    Catch
                                    End Try
                                End If
                            End If
                        Catch
                        End Try
                    Next
                End If
            End If

            Try
                For _rowIndex = 0 To 12
                    ' A bucket left empty gets a string of spaces. Indexing that string yields
                    ' blank characters, so PrntAuditChl finds a zero amount and prints nothing for
                    ' that month.
                    If AuditMon(_rowIndex).Count = 0 Then AuditMon(_rowIndex).Add(Space(24))
                Next
            Catch ex As Exception
                MsgBox("ERR/R205/4 : " & Err.Description)
            End Try
            addline(" ")
            addline(BoldOn & "Month wise Challan Details" & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(BoldOn & "Month              Challan No.   Challan Date     Challan Bank Name           " & BoldOff)
            addline(BoldOn & "                                                   Amount                     " & BoldOff)
            addline("-".PadRight(78, "-"))
            ' Returns whose type starts with "Q" print only buckets 3, 6, 9 and 0, one per
            ' quarter, under quarter labels.
            If Mid(UCase(_dataSet.Tables(0).Rows(0).Item("type")), 1, 1) = "Q" Then
                PrntAuditChl(AuditMon(3), "APR - JUN")
                PrntAuditChl(AuditMon(6), "JUL - SEP")
                PrntAuditChl(AuditMon(9), "OCT - DEC")
                PrntAuditChl(AuditMon(0), "JAN - MAR")
            Else
                PrntAuditChl(AuditMon(3), "APRIL")
                PrntAuditChl(AuditMon(4), "MAY")
                PrntAuditChl(AuditMon(5), "JUNE")
                PrntAuditChl(AuditMon(6), "JULY")
                PrntAuditChl(AuditMon(7), "AUGUST")
                PrntAuditChl(AuditMon(8), "SEPTEMBER")
                PrntAuditChl(AuditMon(9), "OCTOBER")
                PrntAuditChl(AuditMon(10), "NOVEMBER")
                PrntAuditChl(AuditMon(11), "DECEMBER")
                PrntAuditChl(AuditMon(0), "JANUARY")
                PrntAuditChl(AuditMon(1), "FEBRUARY")
                PrntAuditChl(AuditMon(2), "MARCH")
            End If
            PrntAuditChl(AuditMon(12), "Other")

            addline("-".PadRight(78, "-"))
            ' The widths 19+14+12 match the month, challan-number and date columns, so the 12-wide
            ' right-aligned total ends under the amount column at column 57.
            bname = padright("Total", 19)
            bname = bname & Space(14)
            bname = bname & Space(12)
            bname = bname & padleft(Trim(FrmRt.ToString), 12)
            addline(bname)
            addline("-".PadRight(78, "-"))

            AudChdt.Dispose()
            AudDs.Dispose()
            AudAdp.Dispose()
            AudBs.Dispose()

            AudCd.Dispose()
            AudDst.Dispose()
            AudAp.Dispose()
            AudBst.Dispose()
        Catch
        End Try
        ' This sits outside the outer Try, so the CST section still prints when the main table
        ' failed part way.
        If CstFlg Then
            AudCSTChallDet()
        End If
    End Sub

    ''' <summary>
    ''' The first entry of a bucket carries the month label in its 19 columns, and later entries are
    ''' indented by 19 spaces.
    ''' </summary>
    Sub PrntAuditChl(ByRef mcarr As Object, ByVal cmval As String)
        For j As Integer = 0 To mcarr.Count - 1
            If j = 0 Then
                bname = padright(cmval.Trim, 19)
            Else
                bname = Space(19)
            End If
            Try
                bname1 = mcarr(j)(0).ToString.Trim : bname1 = padright(bname1, 14)
                bname2 = mcarr(j)(1).ToString.Trim : bname2 = padright(bname2, 12)
                bname3 = mcarr(j)(2).ToString.Trim : bname3 = padleft(bname3, 12) & " "
                bname4 = mcarr(j)(3).ToString.Trim : bname4 = padright(bname4, 20)
                ' Val of the amount compared with Nothing means comparing with 0, so rows with a
                ' zero or blank amount are not printed; the label then moves to the next printed
                ' entry only if that is entry 0.
                If Val(bname3) <> Nothing Then
                    addline(bname & bname1 & bname2 & bname3 & bname4)
                End If
            Catch
            End Try
        Next
    End Sub

    '=====================AUDIT DETAILS
    Sub AudCSTChallDet()
        ' Errors are skipped line by line, so a failing entry leaves the rest of the table
        ' printing.
        On Error Resume Next
        Dim m As Integer
        Dim CSTChlAmt As Double = Nothing
        ' When the CST challan amounts sum to zero or nothing, the method exits before printing
        ' any heading.
        If Val(GetValue(_connection, "Select Sum(CHLAMT) from CSTChallan")) = Nothing Then Exit Sub
        'Audit Part only for time being

        addline(BoldOn & "Month wise Challan Details - C S T" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Month              Challan No.   Challan Date     Challan Bank Name           " & BoldOff)
        addline(BoldOn & "                                                   Amount                     " & BoldOff)
        addline("-".PadRight(78, "-"))

        Dim TaxChlCst(12) As ArrayList
        ' The loop below indexes all thirteen entries and positions 0 to 3 of each item, so it
        ' relies on FillCSTChlArr filling TaxChlCst that way.
        Call FillCSTChlArr(TaxChlCst, "")

        m = Nothing
        For _rowIndex = 3 To 15
            ' Loop values 3 to 11 map to m = 3 to 11 (April to December), 12 to 14 map to m = 0 to
            ' 2 (January to March), and 15 maps to m = 12 for "Others". For example, 13 gives m =
            ' 1 and MonthName(2).
            m = IIf(_rowIndex < 12, _rowIndex, _rowIndex - 12)
            If _rowIndex = 15 Then
                m = 12
                bname = "Others"
            Else
                bname = MonthName(m + 1).ToString
            End If
            If bname.Trim <> "" Then
                ' In quarter mode only the first month of each quarter is renamed. Unlike
                ' AudChallDet, every month is still printed under its own name.
                If Mid(UCase(_dataSet.Tables(0).Rows(0).Item("type")), 1, 1) = "Q" Then
                    Select Case m + 1
                        Case 4 : bname = "Apr - Jun"
                        Case 7 : bname = "Jul - Sep"
                        Case 10 : bname = "Oct - Dec"
                        Case 1 : bname = "Jan - Mar"
                    End Select
                End If
            End If
            Dim mm As String = bname.PadRight(19)
            For j As Integer = 0 To TaxChlCst(m).Count - 1
                bname1 = TaxChlCst(m)(j)(0).ToString : bname1 = bname1.PadRight(14)
                bname2 = TaxChlCst(m)(j)(1).ToString : bname2 = bname2.PadRight(12)
                ' The amount is added to the total before the positive check below, so zero or
                ' negative rows count in the total but are not printed.
                bname3 = TaxChlCst(m)(j)(2).ToString : CSTChlAmt = CSTChlAmt + Val(TaxChlCst(m)(j)(2)) : bname3 = bname3.PadLeft(12) & " "
                bname4 = TaxChlCst(m)(j)(3).ToString : bname4 = bname4.PadRight(20)
                If Val(TaxChlCst(m)(j)(2)) > Nothing Then
                    addline(mm & bname1 & bname2 & bname3 & bname4)
                    ' After the first printed row of a month, later rows are indented so the label
                    ' appears once.
                    mm = Space(19)
                End If
            Next
        Next
        addline("-".PadRight(78, "-"))
        ' 19+14+13 = 46 columns, plus the total padded to 11, ends at column 57, under the amount
        ' column of the rows above.
        addline(Space(19) & Space(14) & "Total".PadLeft(13) & CSTChlAmt.ToString.PadLeft(11))
        addline("-".PadRight(78, "-"))
    End Sub
End Class
