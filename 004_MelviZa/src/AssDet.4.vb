' Builds the detail grid DataGridView3 for one of several report modes chosen by the shared DFlg
' value, using the period, threshold and radio choices already set on the MonthSel form and the
' year on StartFrm. ShowGrid first turns the mode into column property names stored in the shared
' val1 to val13 fields and writes a caption to Label2. It then scans the grid's columns, showing,
' titling and sizing the ones that match and hiding the rest. In every mode but 1 it also fills
' the unbound totval column for each row from the row's thirteenth field. Mode 3 reloads the
' paiddet table through its table adapter before the columns are laid out.
Partial Class AssDet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mon is used only in mode 1, where it is appended to the column names; the other modes build
    ''' names from fixed numbers 1 to 13.
    ''' </summary>
    Public Function ShowGrid(ByVal Mon As Integer)
        ' Any runtime error skips just the failing statement and carries on, so a missing column
        ' name or an array index out of range leaves that one step undone instead of stopping the
        ' layout.
        On Error Resume Next

        ' Local arrays sized below for four quarter slots or twelve month slots; each matched
        ' column's grid index is stored in the slot for its period.
        Dim AryStrt() As Integer
        Dim arynet() As Integer
        Dim curval As Double

        ' Mode 1 shows a single period, so each name is the field name with the period number
        ' appended, for example Stover plus 5 gives Stover5.
        If DFlg = 1 Then
            val1 = "Stover" & Mon
            val2 = "Ptover" & Mon
            val3 = "CSTtover" & Mon
            val4 = "CSTPay" & Mon
            val5 = "taxpaid" & Mon
            val6 = "orderdt" & Mon
            Label2.Text = MonthSel.ComboBox1.Text
            If MonthSel.RadioButton2.Checked = True Then
                ' Here & binds looser than +, so Val(StartFrm.yr) + 1 is added before
                ' concatenation; a yr of "12" gives a caption ending "(12-13)".
                Label2.Text = MonthSel.ComboBox2.Text & "   (" & StartFrm.yr & "-" & Val(StartFrm.yr) + 1 & ")"
            End If

        ElseIf DFlg = 21 Then
            ' Mode 21 uses the Stover fields; val1 to val12 are matched against columns, while
            ' val13 is read only when the row totals are computed at the end.
            val1 = "Stover1" : val2 = "Stover2" : val3 = "Stover3" : val4 = "Stover4" : val5 = "Stover5" : val6 = "Stover6"
            val7 = "Stover7" : val8 = "Stover8" : val9 = "Stover9" : val10 = "Stover10" : val11 = "Stover11" : val12 = "Stover12"
            val13 = "Stover13"
            ' The threshold typed in MaskedTextBox1 only appears in the caption here; nothing in
            ' this method filters rows by it.
            Label2.Text = "TOTAL SALES >=" & MonthSel.MaskedTextBox1.Text & "   (" & StartFrm.yr & "-" & Val(StartFrm.yr) + 1 & ")"
        ElseIf DFlg = 22 Or DFlg = 23 Then
            val1 = "Sales1" : val2 = "Sales2" : val3 = "Sales3" : val4 = "Sales4" : val5 = "Sales5" : val6 = "Sales6"
            val7 = "Sales7" : val8 = "Sales8" : val9 = "Sales9" : val10 = "Sales10" : val11 = "Sales11" : val12 = "Sales12"
            val13 = "Sales13"
            ' Modes 22 and 23 share the Sales columns and differ in caption and in mode 22 also
            ' showing the csttover columns.
            If DFlg = 22 Then
                Label2.Text = "TAXABLE SALES (WITH CST) >=" & MonthSel.MaskedTextBox1.Text & "   (" & StartFrm.yr & "-" & Val(StartFrm.yr) + 1 & ")"
            ElseIf DFlg = 23 Then
                Label2.Text = "TAXABLE SALES (WITHOUT CST) >=" & MonthSel.MaskedTextBox1.Text & "   (" & StartFrm.yr & "-" & Val(StartFrm.yr) + 1 & ")"
            End If
        ElseIf DFlg = 3 Then
            ' The radio choice sets comvar, the field prefix, and picks which table adapter query
            ' reloads paiddet; if neither radio is checked, comvar keeps whatever value it last
            ' had.
            If MonthSel.RadioButton3.Checked = True Then
                comvar = "nettax"
                Label2.Text = "VAT PAYABLE >=" & MonthSel.MaskedTextBox2.Text & "   (" & StartFrm.yr & "-" & Val(StartFrm.yr) + 1 & ")"
                ' The threshold is passed as raw text here, but through Val in the paid query
                ' below, and the ComboBox3 period text goes to both queries.
                PaiddetTableAdapter.FillByTaxPay(Paymentds.paiddet, MonthSel.MaskedTextBox2.Text, MonthSel.ComboBox3.Text)
            ElseIf MonthSel.RadioButton4.Checked = True Then
                comvar = "taxpaid"
                Label2.Text = "VAT PAID >=" & MonthSel.MaskedTextBox2.Text & "   (" & StartFrm.yr & "-" & Val(StartFrm.yr) + 1 & ")"
                PaiddetTableAdapter.FillByTaxPaid(Paymentds.paiddet, Val(MonthSel.MaskedTextBox2.Text), MonthSel.ComboBox3.Text)
            End If

            ' Builds nettax1..nettax13 or taxpaid1..taxpaid13 so the shared column matching below
            ' works the same as for the sales modes.
            val1 = comvar & "1" : val2 = comvar & "2" : val3 = comvar & "3" : val4 = comvar & "4" : val5 = comvar & "5" : val6 = comvar & "6"
            val7 = comvar & "7" : val8 = comvar & "8" : val9 = comvar & "9" : val10 = comvar & "10" : val11 = comvar & "11" : val12 = comvar & "12"
            val13 = comvar & "13"
        End If

        If DFlg = 1 Then
            ' Columns 0 to 3 are never touched by this scan and keep their designer settings.
            For i = 4 To DataGridView3.ColumnCount - 1
                ' Comparison is case-insensitive because both sides go through UCase, so
                ' DataPropertyName casing need not match the built names.
                If UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val1) Then

                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = "SALES TURNOVER"

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val2) Then
                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = "PURCHASE TURNOVER"

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val3) Then
                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = "CST TURNOVER"

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val4) Then
                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = "CST PAYABLE"

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val5) Then
                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = "TAX PAID"

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val6) Then
                    DataGridView3.Columns(i).Visible = True
                    ' The challan date column gets a day/month/year format instead of right
                    ' alignment.
                    DataGridView3.Columns(i).DefaultCellStyle.Format = "dd/MM/yyyy"
                    DataGridView3.Columns(i).HeaderText = "CHALLAN DATE"
                Else
                    ' Every other column from index 4 on is hidden, including the same fields for
                    ' other periods.
                    DataGridView3.Columns(i).Visible = False
                End If
            Next

            ' Lumpsum is shown by name after the scan, since its name matches none of the six
            ' fields and the loop has just hidden it.
            DataGridView3.Columns("Lumpsum").Visible = True
            DataGridView3.Columns("Lumpsum").SortMode = DataGridViewColumnSortMode.Programmatic
        End If
        ' Quarterly layouts need four slots, indexes 0 to 3.
        ReDim AryStrt(3)
        ReDim arynet(3)

        If MonthSel.ComboBox3.Text = "MONTHLY" Then
            ' Setting the arrays to Nothing and then using ReDim Preserve yields new twelve-slot
            ' arrays, indexes 0 to 11, for the monthly layout.
            AryStrt = Nothing
            arynet = Nothing
            ReDim Preserve AryStrt(11)
            ReDim Preserve arynet(11)
        End If

        If DFlg = 21 Or DFlg = 22 Or DFlg = 23 Then
            If MonthSel.ComboBox3.Text = "MONTHLY" Then
                ' MnCnt is the period code passed to SetMon for headers; monthly runs from 1,
                ' quarterly from 21, so MnCnt - 1 or MnCnt - 21 gives a zero-based array slot.
                MnCnt = 1
            ElseIf MonthSel.ComboBox3.Text = "QUARTERLY" Then
                MnCnt = 21
            End If
            For i = 4 To DataGridView3.ColumnCount - 1

                If MonthSel.ComboBox3.Text = "MONTHLY" Then
                    ' Only val1 to val12 are shown as monthly columns; the val13 field stays
                    ' hidden and feeds totval instead.
                    If UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val1) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val2) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val3) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val4) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val5) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val6) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val7) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val8) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val9) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val10) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val11) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val12) Then

                        DataGridView3.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
                        DataGridView3.Columns(i).Visible = True
                        DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        ' Headers are numbered by column order, not by the digit in the field
                        ' name, so the twelve columns must appear in ascending order in the grid's
                        ' column collection.
                        DataGridView3.Columns(i).HeaderText = SetMon(MnCnt)
                        DataGridView3.Columns(i).Width = 70
                        AryStrt(MnCnt - 1) = i
                        ' In mode 22 the count wraps from 12 back to 1 after the last sales month,
                        ' so the csttover columns that follow get month headers starting again at
                        ' 1.
                        If DFlg = 22 And MnCnt = 12 Then
                            MnCnt = 1
                        Else
                            MnCnt = MnCnt + 1
                        End If
                    ElseIf DFlg = 22 Then
                        ' Mode 22 also shows the twelve CST turnover columns, titled with a CST-
                        ' prefix and recorded in arynet at the same month slots.
                        If UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover1") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover2") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover3") Or _
                            UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover4") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover5") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover6") Or _
                            UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover7") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover8") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover9") Or _
                            UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover10") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover11") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover12") Then
                            DataGridView3.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
                            DataGridView3.Columns(i).Visible = True
                            DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            DataGridView3.Columns(i).HeaderText = "CST-" & SetMon(MnCnt)
                            DataGridView3.Columns(i).Width = 70
                            arynet(MnCnt - 1) = i
                            MnCnt = MnCnt + 1
                        Else
                            DataGridView3.Columns(i).Visible = False
                        End If
                    Else
                        DataGridView3.Columns(i).Visible = False
                    End If

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val4) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val5) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val6) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val7) Then
                    ' Quarterly layout: only the val4 to val7 fields count as the four quarters,
                    ' with MnCnt running 21 to 24.
                    DataGridView3.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = SetMon(MnCnt)
                    DataGridView3.Columns(i).Width = 70
                    ' MnCnt - 21 maps quarter codes 21..24 to slots 0..3; a fifth match would fall
                    ' outside the four-slot array.
                    AryStrt(MnCnt - 21) = i
                    MnCnt = MnCnt + 1

                ElseIf DFlg = 22 Then
                    ' After the four sales quarters MnCnt reaches 25; the first non-sales column
                    ' resets it to 21 so csttover4 to csttover7 get headers for the same four
                    ' quarters.
                    If MnCnt = 25 Then MnCnt = 21
                    If UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover4") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover5") Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover6") Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase("csttover7") Then
                        DataGridView3.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
                        DataGridView3.Columns(i).Visible = True
                        DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        DataGridView3.Columns(i).HeaderText = "CST-" & SetMon(MnCnt)
                        DataGridView3.Columns(i).Width = 70
                        arynet(MnCnt - 21) = i
                        MnCnt = MnCnt + 1
                    Else
                        DataGridView3.Columns(i).Visible = False
                    End If
                Else
                    DataGridView3.Columns(i).Visible = False
                End If
            Next
            ' totval, ColType and Lumpsum are shown by name after the scan because the scan hides
            ' every non-matching column.
            DataGridView3.Columns("totval").Visible = True
            DataGridView3.Columns("ColType").Visible = True
            DataGridView3.Columns("Lumpsum").Visible = True

            ' Programmatic sort mode stops header clicks from sorting on their own; sorting these
            ' columns has to be started by code.
            DataGridView3.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns("ColType").SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns("Lumpsum").SortMode = DataGridViewColumnSortMode.Programmatic

        End If

        ' Mode 3 repeats the monthly and quarterly layout of the sales modes on the nettax or
        ' taxpaid fields, without the CST columns or the month wrap.
        If DFlg = 3 Then
            If MonthSel.ComboBox3.Text = "MONTHLY" Then
                MnCnt = 1
            ElseIf MonthSel.ComboBox3.Text = "QUARTERLY" Then
                MnCnt = 21
            End If
            ' AryStrt is rebuilt with twelve slots here whatever the period, so the quarterly
            ' slots 0..3 also fit.
            AryStrt = Nothing
            ReDim Preserve AryStrt(11)
            For i = 4 To DataGridView3.ColumnCount - 1

                If MonthSel.ComboBox3.Text = "MONTHLY" Then
                    If UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val1) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val2) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val3) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val4) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val5) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val6) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val7) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val8) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val9) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val10) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val11) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val12) Then
                        DataGridView3.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
                        DataGridView3.Columns(i).Visible = True
                        DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        DataGridView3.Columns(i).HeaderText = SetMon(MnCnt)
                        DataGridView3.Columns(i).Width = 70
                        AryStrt(MnCnt - 1) = i
                        MnCnt = MnCnt + 1
                    Else
                        DataGridView3.Columns(i).Visible = False
                    End If

                ElseIf UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val4) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val5) Or UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val6) Or _
                       UCase(DataGridView3.Columns(i).DataPropertyName) = UCase(val7) Then
                    DataGridView3.Columns(i).SortMode = DataGridViewColumnSortMode.Programmatic
                    DataGridView3.Columns(i).Visible = True
                    DataGridView3.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    DataGridView3.Columns(i).HeaderText = SetMon(MnCnt)
                    DataGridView3.Columns(i).Width = 70
                    AryStrt(MnCnt - 21) = i
                    MnCnt = MnCnt + 1
                Else
                    DataGridView3.Columns(i).Visible = False
                End If
            Next
            DataGridView3.Columns("totval").Visible = True
            DataGridView3.Columns("ColType").Visible = True

            DataGridView3.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns("ColType").SortMode = DataGridViewColumnSortMode.Programmatic
            DataGridView3.Columns("Lumpsum").Visible = True
            DataGridView3.Columns("Lumpsum").SortMode = DataGridViewColumnSortMode.Programmatic
        End If

        ' Mode 1 has no totval figure; every other mode fills it row by row from the bound data.
        If DFlg <> 1 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                ' Reset per row so a row whose field read fails keeps 0 rather than the previous
                ' row's total.
                curval = 0
                If DFlg = 22 Then
                    ' Appending "" turns a DBNull field into an empty string, which Val reads as
                    ' 0; Sales13 of 1500 with an empty csttover13 gives 1500 + 0 = 1500.
                    curval = Val(DataGridView3.Rows(i).DataBoundItem(val13) & "") + Val(DataGridView3.Rows(i).DataBoundItem("csttover13") & "")
                Else
                    ' In other modes the total is the val13 field alone, for example Stover13 in
                    ' mode 21.
                    curval = Val(DataGridView3.Rows(i).DataBoundItem(val13) & "")
                End If

                ' totval is written cell by cell on each row, so the values reflect the rows bound
                ' at the moment this method runs.
                DataGridView3.Item(DataGridView3.Columns("totval").Index, i).Value = curval
                ' Styling and display order are set inside the row loop, so with no rows they are
                ' never applied.
                DataGridView3.Columns("totval").DefaultCellStyle.BackColor = Color.AliceBlue
                DataGridView3.Columns("totval").DefaultCellStyle.ForeColor = Color.PaleVioletRed
                DataGridView3.Columns("totval").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Display indexes 4, 5 and 6 place totval, ColType and Lumpsum right after the
                ' first four columns, whatever their position in the column collection.
                DataGridView3.Columns("totval").DisplayIndex = 4
                DataGridView3.Columns("ColType").DisplayIndex = 5
                DataGridView3.Columns("ColType").Width = 15
                DataGridView3.Columns("Lumpsum").DisplayIndex = 6
                DataGridView3.Columns("Lumpsum").Width = 20
            Next
        End If

    End Function
End Class
