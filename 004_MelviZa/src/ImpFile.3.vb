' Imports invoice rows into the sales table (ComboBox2 index 1) or the purchase table (index 0),
' with their commission rows, from one of three sources chosen by FileFlg: fixed-width text lines
' (1), comma-separated text lines (2) or dBASE records (3). Each source row is read into shared
' fields such as InvNo, CustNm, InvDt, RcNo, Goods, ValGoods, Tx and Tot. InsRec is then called
' for each row whose month lies in frmonth..tomonth. Consecutive rows sharing an invoice number
' and customer form one invoice. When that pair changes, or the rows run out, a single header row
' is written for the group. Header ids (id) and commission ids (Saleid) are kept unique by
' stepping past values the binding sources already hold.
Partial Public Class ImpFile
    Inherits Form

    ''' <summary>
    ''' Field positions come from the paired text boxes: start and length for fixed-width text, a
    ''' 1-based field number for comma-separated text, or a column name for dBASE. Each check box
    ''' switches one field on.
    ''' </summary>
    Sub ImpSales()
        Dim PrevCustomer As String, TurnMon As String
        ' Any runtime error, such as a missing column or a failed conversion, skips to the next
        ' statement and leaves the target variable as it was.
        On Error Resume Next 'check zero for all file blank data
        Dim abc As Boolean
        Dim ln As Array
        Dim p As Integer, j As Integer, num As Integer, i As Integer, c As Integer
        ' Holds the fields of one comma-separated line, up to 101 of them (indices 0 to 100).
        Dim split(100) As String
        abc = False

        ln = IO.File.ReadAllLines(TextBox1.Text)
        getmval()
        'delete the old records if update
        If CheckBox12.Checked Then
            If ComboBox2.SelectedIndex = 1 Then
                For i = 0 To SalesBindingSource.Count - 1
                    ' The month is taken from characters 4 and 5 of the stored date text, the same
                    ' positions used for imported dates below.
                    TurnMon = Val(Mid(Me.SaleDs.Tables(0).Rows(i)("Date"), 4, 2))
                    If TurnMon >= frmonth And TurnMon <= tomonth Then
                        Me.Sales_commTableAdapter.Deleteall(Me.SaleDs.Tables(0).Rows(i)("SaleId"))
                        Me.SalesTableAdapter.DeleteQuery(Me.SaleDs.Tables(0).Rows(i)("SaleId"))
                    End If
                Next
                Me.Sales_commTableAdapter.Fill(Me.SalecomDs.sales_comm)
                Me.SalesTableAdapter.Fill(Me.SaleDs.sales)
            ElseIf ComboBox2.SelectedIndex = 0 Then
                For i = 0 To PurchaseBindingSource.Count - 1
                    TurnMon = Val(Mid(Me.PurchaseDs.Tables(0).Rows(i)("Date"), 4, 2))
                    If TurnMon >= frmonth And TurnMon <= tomonth Then
                        Me.Purchase_commTableAdapter.Deleteall(Me.PurchaseDs.Tables(0).Rows(i)("SaleId"))
                        Me.PurchaseTableAdapter.DeleteQuery(Me.PurchaseDs.Tables(0).Rows(i)("SaleId"))
                    End If
                Next
                PurchaseTableAdapter.Fill(Me.PurchaseDs.purchase)
                Purchase_commTableAdapter.Fill(Me.PurchcomDs.purchase_comm)
            End If
        End If
        ' Saleid starts from the GoodId of the last commission row, or 0 when the table is empty.
        ' Each imported row increments it before InsRec.
        Saleid = 0
        If ComboBox2.SelectedIndex = 1 Then
            If SalescommBindingSource.Count > 0 Then
                SalescommBindingSource.MoveLast()
                Saleid = Val(Me.SalecomDs.Tables(0).Rows(SalescommBindingSource.Position)("GoodId"))
            End If
        ElseIf ComboBox2.SelectedIndex = 0 Then
            If PurchasecommBindingSource.Count > 0 Then
                PurchasecommBindingSource.MoveLast()
                Saleid = Val(Me.PurchcomDs.Tables(0).Rows(PurchasecommBindingSource.Position)("GoodId"))
            End If
        End If

        id = 1
        If ComboBox2.SelectedIndex = 1 Then
            SalesBindingSource.MoveLast()
            If SalesBindingSource.Count > 0 Then
                ' The next header id is the last row's Saleid plus one, stepped past any id
                ' already present. If the last row holds 7 and ids 8 and 9 exist, id becomes 10.
                id = Val(Me.SaleDs.Tables(0).Rows(SalesBindingSource.Position)("Saleid")) + 1
                Do
                    j = SalesBindingSource.Find("Saleid", id)
                    If j <> -1 Then
                        id += 1
                    Else
                        Exit Do
                    End If
                Loop
            End If
        ElseIf ComboBox2.SelectedIndex = 0 Then
            PurchaseBindingSource.MoveLast()
            If PurchaseBindingSource.Count > 0 Then
                id = Val(Me.PurchaseDs.Tables(0).Rows(PurchaseBindingSource.Position)("Saleid")) + 1
                Do
                    j = PurchaseBindingSource.Find("Saleid", id)
                    If j <> -1 Then
                        id += 1
                    Else
                        Exit Do
                    End If
                Loop
            End If
        End If

        PrevInvno = ""
        Gtot = 0 : Gbill = 0 : Gtx = 0 : c = 0
        If FileFlg = 1 Or FileFlg = 2 Then
            ' TextBox34 is a 1-based first data row, so 1 maps to index 0. Blank, zero or negative
            ' input is clamped to 0.
            i = Val(TextBox34.Text) - 1
            i = IIf(i < 0, 0, i) 'eleminate loop counter check
        Else
            ' The dBASE branch always starts at record 0 and calls DBFCon before the loop reads
            ' DBFDs and DBFBi.
            i = 0 : DBFCon()
        End If
        Do
            If FileFlg = 1 Or FileFlg = 2 Then
                ' The last TextBox35 lines are excluded as trailer lines. With 50 lines and 2 in
                ' TextBox35, indices 0 to 47 are read.
                If i <= ln.Length - Val(TextBox35.Text) - 1 Then
                    If FileFlg = 1 Then
                        If CheckBox1.Checked Then
                            InvNo = Mid(ln(i), Val(TextBox2.Text), Val(TextBox3.Text))
                        End If
                        If CheckBox3.Checked Then
                            CustNm = Mid(ln(i), Val(TextBox6.Text), Val(TextBox7.Text))
                        End If
                    ElseIf FileFlg = 2 Then
                        ' Fields are split by hand at each comma, and all double quotes are
                        ' removed. For "A",5,x the fields are A, 5 and x. A comma inside quotes
                        ' still splits the field.
                        num = 0 : p = 1
                        For c = 0 To ln(i).ToString.Length - 1
                            If Mid(ln(i).ToString, c + 1, 1) = "," Then
                                split(num) = Mid(ln(i).ToString, p, c - p + 1).Replace(Chr(34), "")
                                p = c + 2 : num += 1
                            End If
                            If c = ln(i).ToString.Length - 1 Then
                                ' At the last character the remainder from p is stored. A trailing
                                ' comma therefore leaves an empty final field.
                                split(num) = Mid(ln(i).ToString, p, ln(i).ToString.Length).Replace(Chr(34), "")
                            End If
                        Next
                        If CheckBox1.Checked Then
                            c = Val(TextBox2.Text) - 1
                            InvNo = split(c)
                        End If
                        If CheckBox3.Checked Then
                            c = Val(TextBox6.Text) - 1
                            CustNm = split(c)
                        End If
                    End If
                Else
                    ' Past the last usable line, both keys become empty. This makes the comparison
                    ' below write the invoice still open, after which the loop ends.
                    InvNo = ""
                    CustNm = ""
                End If
            ElseIf FileFlg = 3 Then
                If i <= DBFBi.Count - 1 Then
                    If CheckBox1.Checked Then
                        InvNo = DBFDs.Tables(0).Rows(i)(TextBox2.Text)
                    End If
                    If CheckBox3.Checked Then
                        CustNm = DBFDs.Tables(0).Rows(i)(TextBox6.Text)
                    End If
                Else
                    ' Past the last record, as past the last line above: the open invoice is
                    ' written on the final pass.
                    InvNo = ""
                    CustNm = ""
                End If
            End If

            ' The flush runs before this row's date and other fields are read. InvDt, RcNo and
            ' TurnMon therefore still hold the values of the previous invoice's last row when the
            ' header is inserted.
            If PrevInvno <> "" Then 'To store the previous invoice data
                If PrevInvno <> InvNo Or PrevCustomer <> CustNm Then
                    If ComboBox2.SelectedIndex = 1 Then
                        Me.SalesBindingSource.MoveLast()
                        ' The header carries the totals held in Gtot, Gbill and Gtx since the last
                        ' reset, together with the date converted by Class1.cls2.retmdy.
                        Me.SalesTableAdapter.InsertQuery(Assessessel.id, id, PrevInvno, InvDt, PrevCustomer, RcNo, Gtot, TurnMon, 0, Gbill, Gtx, Class1.cls2.retmdy(InvDt))
                        ' The table is refilled so that the Find loop below sees the id just
                        ' inserted before choosing the next one.
                        Me.SalesTableAdapter.Fill(Me.SaleDs.sales)
                        id += 1
                        Do
                            j = SalesBindingSource.Find("Saleid", id)
                            If j <> -1 Then
                                id += 1
                            Else
                                Exit Do
                            End If
                        Loop
                    ElseIf ComboBox2.SelectedIndex = 0 Then
                        Me.PurchaseBindingSource.MoveLast()
                        Me.PurchaseTableAdapter.InsertQuery(Assessessel.id, id, PrevInvno, InvDt, PrevCustomer, RcNo, Gtot, TurnMon, 0, Gbill, Gtx, Class1.cls2.retmdy(InvDt))
                        Me.PurchaseTableAdapter.Fill(Me.PurchaseDs.purchase)
                        id += 1
                        Do
                            j = PurchaseBindingSource.Find("Saleid", id)
                            If j <> -1 Then
                                id += 1
                            Else
                                Exit Do
                            End If
                        Loop
                    End If
                    ' Clearing PrevInvno lets the next in-range row start a new invoice. The
                    ' totals restart from zero.
                    PrevInvno = ""
                    PrevCustomer = ""
                    Gtot = 0 : Gbill = 0 : Gtx = 0
                End If
            End If
            ' abc is true only while i still points at a usable line or record. On the extra pass
            ' after the end, it is false and the loop exits.
            abc = False
            If FileFlg = 1 Or FileFlg = 2 Then
                If i <= ln.Length - Val(TextBox35.Text) - 1 Then
                    abc = True
                End If
            Else
                If i <= DBFBi.Count - 1 Then
                    abc = True
                End If
            End If
            If abc = True Then
                Select Case FileFlg
                    Case 1
                        InvDt = Mid(ln(i), Val(TextBox4.Text), Val(TextBox5.Text))
                    Case 2
                        c = Val(TextBox4.Text) - 1
                        InvDt = split(c)
                    Case 3
                        ' A dBASE date field comes as a date: as dd/MM/yyyy, as the view (Button5) takes it.
                        InvDt = Format(CDate(DBFDs.Tables(0).Rows(i)(TextBox4.Text)), "dd/MM/yyyy")
                End Select
                ' Text longer than 10 characters, for example a date with a time part, is parsed
                ' as a Date and reduced to dd/MM/yyyy.
                If InvDt.Length > 10 Then
                    InvDt = Format(CType(InvDt, Date), "dd/MM/yyyy")
                End If
                ' An empty date ends the import at this row. An invoice still open at that point
                ' is written only if this row's key change already flushed it.
                If InvDt = "" Then Exit Do
                If CheckBox13.Checked Then
                    ' The date is rebuilt from three start/length slices of the source text,
                    ' joined with "/". Anything shorter than 10 characters aborts the import
                    ' without the success message.
                    InvDt = Mid(InvDt, Val(TextBox24.Text), Val(TextBox25.Text)) & "/" & Mid(InvDt, Val(TextBox26.Text), Val(TextBox27.Text)) & "/" & Mid(InvDt, Val(TextBox28.Text), Val(TextBox29.Text))
                    If InvDt.Trim.Length < 10 Then
                        MsgBox("Please Check your Date Format !") : Exit Sub
                    End If
                End If
                ' For the dd/MM/yyyy text built above, the month is characters 4 and 5. Rows whose
                ' month falls outside frmonth..tomonth are skipped entirely.
                TurnMon = Val(Mid(InvDt, 4, 2))
                If TurnMon >= frmonth And TurnMon <= tomonth Then

                    If FileFlg = 1 Then
                        If CheckBox4.Checked Then
                            RcNo = Mid(ln(i), Val(TextBox8.Text), Val(TextBox9.Text))
                        End If
                        If CheckBox5.Checked Then
                            Goods = Mid(ln(i), Val(TextBox10.Text), Val(TextBox11.Text))
                        End If
                        If CheckBox6.Checked Then
                            ValGoods = Math.Abs(Val(Mid(ln(i), Val(TextBox12.Text), Val(TextBox13.Text))))
                        End If
                        ' Tx is the sum of the enabled tax columns (CheckBox7, 9, 10 and 11). Each
                        ' is taken as an absolute value, so negative amounts add as positive.
                        Tx = 0
                        If CheckBox7.Checked Then
                            Tx = Math.Abs(Val(Mid(ln(i), Val(TextBox14.Text), Val(TextBox15.Text))))
                        End If
                        If CheckBox8.Checked Then
                            Tot = Math.Abs(Val(Mid(ln(i), Val(TextBox16.Text), Val(TextBox17.Text))))
                        End If
                        If CheckBox9.Checked Then
                            Tx += Math.Abs(Val(Mid(ln(i), Val(TextBox18.Text), Val(TextBox19.Text))))
                        End If
                        If CheckBox10.Checked Then
                            Tx += Math.Abs(Val(Mid(ln(i), Val(TextBox20.Text), Val(TextBox21.Text))))
                        End If
                        If CheckBox11.Checked Then
                            Tx += Math.Abs(Val(Mid(ln(i), Val(TextBox22.Text), Val(TextBox23.Text))))
                        End If
                    ElseIf FileFlg = 2 Then
                        If CheckBox4.Checked Then
                            ' CSV columns are given as 1-based field numbers, so 1 maps to
                            ' split(0).
                            c = Val(TextBox8.Text) - 1
                            RcNo = split(c)
                        End If
                        If CheckBox5.Checked Then
                            c = Val(TextBox10.Text) - 1
                            Goods = split(c)
                        End If
                        If CheckBox6.Checked Then
                            c = Val(TextBox12.Text) - 1
                            ValGoods = Math.Abs(Val(split(c)))
                        End If
                        Tx = 0
                        If CheckBox7.Checked Then
                            c = Val(TextBox14.Text) - 1
                            Tx = Math.Abs(Val(split(c).ToString))
                        End If
                        If CheckBox8.Checked Then
                            c = Val(TextBox16.Text) - 1
                            Tot = Math.Abs(Val(split(c)))
                        End If
                        If CheckBox9.Checked Then
                            c = Val(TextBox18.Text) - 1
                            Tx = Tx + Math.Abs(Val(split(c).ToString))
                        End If
                        If CheckBox10.Checked Then
                            c = Val(TextBox20.Text) - 1
                            Tx = Tx + Math.Abs(Val(split(c).ToString))
                        End If
                        If CheckBox11.Checked Then
                            c = Val(TextBox22.Text) - 1
                            Tx = Tx + Math.Abs(Val(split(c).ToString))
                        End If
                    ElseIf FileFlg = 3 Then
                        If CheckBox4.Checked Then
                            RcNo = DBFDs.Tables(0).Rows(i)(TextBox8.Text)
                        End If
                        If CheckBox5.Checked Then
                            Goods = DBFDs.Tables(0).Rows(i)(TextBox10.Text)
                        End If
                        If CheckBox6.Checked Then
                            ValGoods = Math.Abs(Val(DBFDs.Tables(0).Rows(i)(TextBox12.Text)))
                        End If
                        ' Tx restarts at zero for every row, so tax never carries over from the
                        ' previous record.
                        Tx = 0
                        If CheckBox7.Checked Then
                            Tx = Math.Abs(Val(DBFDs.Tables(0).Rows(i)(TextBox14.Text)))
                        End If
                        If CheckBox8.Checked Then
                            Tot = Math.Abs(Val(DBFDs.Tables(0).Rows(i)(TextBox16.Text)))
                        End If
                        If CheckBox9.Checked Then
                            Tx = Tx + Math.Abs(Val(DBFDs.Tables(0).Rows(i)(TextBox18.Text)))
                        End If
                        If CheckBox10.Checked Then
                            Tx = Tx + Math.Abs(Val(DBFDs.Tables(0).Rows(i)(TextBox20.Text)))
                        End If
                        If CheckBox11.Checked Then
                            Tx = Tx + Math.Abs(Val(DBFDs.Tables(0).Rows(i)(TextBox22.Text)))
                        End If
                    End If
                    ' Rate is the tax as a percentage of the goods value. Tx 18 on ValGoods 100
                    ' gives 18.
                    Rate = Math.Abs((Tx * 100) / ValGoods)
                    ' Only an in-range row opens an invoice. A skipped row can still close the
                    ' open invoice when its number or customer differs.
                    If PrevInvno = "" Then PrevInvno = InvNo : PrevCustomer = CustNm
                    ' Each imported row takes the next free GoodId. The Find loop steps past
                    ' values already in the commission table.
                    Saleid += 1

                    If ComboBox2.SelectedIndex = 1 Then
                        Do
                            j = SalescommBindingSource.Find("goodid", Saleid)
                            If j <> -1 Then
                                Saleid += 1
                            Else
                                Exit Do
                            End If
                        Loop
                    ElseIf ComboBox2.SelectedIndex = 0 Then
                        Do
                            j = PurchasecommBindingSource.Find("goodid", Saleid)
                            If j <> -1 Then
                                Saleid += 1
                            Else
                                Exit Do
                            End If
                        Loop
                    End If

                    ' InsRec runs with the shared fields as set for this row, including Saleid,
                    ' Rate and PrevInvno.
                    InsRec()
                End If
            Else
                ' Reached on the pass after the last usable row, once the open invoice has been
                ' flushed above.
                Exit Do
            End If
            i += 1
        Loop
        ' This message is shown whenever the loop ends, including the early exit on an empty date.
        MsgBox("DATA IMPORT SUCCESSFULLY")
    End Sub

End Class
