''' <summary>
''' Imports sales or purchase rows from the first worksheet of a chosen Excel workbook into an
''' Access database through OLE DB table adapters, grouping consecutive rows into invoice headers
''' and their line items for one month or quarter. On load the form opens cn to a database whose
''' path is built from StartFrm.StrDataDir, StartFrm.yr and Assessessel.id, and makes sure the
''' commodity master holds ids 4987 to 5000. Button2 runs purchase() or sales(); each calls GetMVal
''' to set frmonth and tomonth, can delete existing records in that month range, then walks the
''' sheet row by row and calls CommodityAdd per line to register unknown goods under a code derived
''' from the line's tax rate. Form-level fields such as PrevInvno, CustNm, Goods and CRate carry the
''' open invoice and the current line between loop passes and into CommodityAdd.
''' </summary>
Public Class EXLIMPORT

    ''' <summary>
    ''' Set by sales() and purchase() and closed at the end of each run.
    ''' </summary>
    Private workbook As Excel._Workbook
    Private worksheet As Excel._Worksheet
    Private app As Excel.Application
    ''' <summary>
    ''' Shared by every table adapter here; it is replaced and opened in the Load handler and closed
    ''' in FormClosing.
    ''' </summary>
    Private cn As New OleDb.OleDbConnection
    ''' <summary>
    ''' These objects serve only the commodity master database: ComDefault opens and fills them, and
    ''' AddComtoMaster runs its inserts on McomCmd while McomCn is still open.
    ''' </summary>
    Private McomCn As New OleDb.OleDbConnection
    Private McomCmd As New OleDb.OleDbCommand
    Private McomDa As New OleDb.OleDbDataAdapter
    Private McomDs As New DataSet
    Private McomBi As New BindingSource
    Dim cl As New Class1
    ''' <summary>
    ''' sales() declares locals named perc, Gtot, Gbill and Gtx, and purchase() declares Gtot, Gbill
    ''' and Gtx, so inside those methods the locals are used instead of these fields.
    ''' </summary>
    Dim ValGoods As Double
    Dim Tx As Double
    Dim Tot As Double
    Dim perc As Double
    Dim Gtot As Double
    Dim Gbill As Double
    Dim Gtx As Double
    ''' <summary>
    ''' InvNo and RcNo are also redeclared locally in sales() and purchase(); CustNm, Goods and
    ''' PrevInvno are not, so the loops use these fields, and CommodityAdd reads Goods.
    ''' </summary>
    Dim InvNo As String
    Dim CustNm As String
    Dim RcNo As String
    Dim Goods As String
    Dim PrevInvno As String
    ''' <summary>
    ''' Declared without a type, so it holds an Object; CommCheckNo advances it and keeps it between
    ''' calls.
    ''' </summary>
    Dim NewCNo
    ''' <summary>
    ''' Percentage of tax over value for the current line, written by the import loops and read by
    ''' CommodityAdd.
    ''' </summary>
    Dim CRate As Double
    ''' <summary>
    ''' Set by GetMVal; the import loops keep only rows whose month number lies between frmonth and
    ''' tomonth inclusive.
    ''' </summary>
    Dim frmonth As Integer
    Dim tomonth As Integer
    Dim yrmonth As Integer

    ''' <summary>
    ''' Index 0 of ComboBox2 runs the purchase import; every other index, including -1 when nothing
    ''' is selected, runs the sales import.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox2.SelectedIndex = 0 Then
            purchase()
        Else
            sales()
        End If
    End Sub

    ''' <summary>
    ''' With On Error Resume Next, a failing statement is skipped and the next one runs, so a failed
    ''' step does not stop the import.
    ''' </summary>
    Public Sub sales()
        On Error Resume Next
        app = New Excel.ApplicationClass()
        Dim NmCust As String
        Dim RcNo As String
        Dim InvNo As String
        Dim Mon As String
        Dim perc As Double
        Dim Gtot As Double
        Dim Gbill As Double
        Dim Gtx As Double
        Dim Fday As String
        Dim PBar As ProgressBar
        Dim commcode As Double
        Dim gdcnt As Integer
        Dim CVal As Double
        Dim CTx As Double
        Dim CTot As Double
        ' Workbooks.Add with a file name creates a new workbook based on that file, so the file
        ' named in TextBox1 is read as a template and not opened for editing.
        workbook = app.Workbooks.Add(TextBox1.Text)
        worksheet = workbook.Worksheets(1)
        Sales_commTableAdapter.Connection = cn
        ' All three tables are loaded before the deletion prompt, because the deletion loop and
        ' the id lookups below read their rows.
        Sales_commTableAdapter.Fill(SalecomDs.sales_comm)
        SalesTableAdapter.Connection = cn
        SalesTableAdapter.Fill(SaleDs1.sales)
        CustomerTableAdapter.Connection = cn
        CustomerTableAdapter.Fill(CustomerDS.customer)
        PBar = New ProgressBar
        GetMVal()
        ' DefaultButton2 makes No the default answer, so pressing Enter keeps existing data.
        If MsgBox("Would You Like to Remove Any Data of Sales, if Available ?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Rows of SaleDs1 are indexed by SalesBindingSource.Count, so this relies on that
            ' binding source covering the same table.
            For i As Integer = 0 To SalesBindingSource.Count - 1
                ' Characters 4 and 5 of the stored date are taken as the month, so text in
                ' dd/mm/yyyy form with "06" there gives 6; Mon is a String, so the number is
                ' stored as text and converted back for the numeric comparison.
                Mon = Val(Mid(SaleDs1.Tables(0).Rows(i).Item("Date"), 4, 2))
                If Mon >= frmonth And Mon <= tomonth Then
                    ' Line items are removed before their header, both keyed by the same SaleId.
                    Sales_commTableAdapter.Deleteall(SaleDs1.Tables(0).Rows(i).Item("SaleId"))
                    SalesTableAdapter.DeleteQuery(SaleDs1.Tables(0).Rows(i).Item("SaleId"))
                End If
            Next
            ' Refilling after the deletions lets the later "last Saleid + 1" lookup see only the
            ' rows that remain.
            SalesTableAdapter.Connection = cn
            SalesTableAdapter.Fill(SaleDs1.sales)
            Sales_commTableAdapter.Connection = cn
            Sales_commTableAdapter.Fill(SalecomDs.sales_comm)
        End If
        System.Threading.Thread.Sleep(500)
        Me.Controls.Add(PBar)
        PBar.Name = "PBar"
        ' Top plus Button2's height minus the bar's height aligns the bar's bottom edge with
        ' Button2's bottom edge.
        PBar.Top = Button2.Top + (Button2.Height - PBar.Height)
        PBar.Left = 20
        PBar.Width = Me.Width - Button2.Width - 40
        PBar.Visible = True
        PBar.BringToFront()
        ' Value rises by one per sheet row, so past 1000 rows the increment raises an error that
        ' On Error Resume Next skips, leaving the bar full.
        PBar.Maximum = 1000
        ' New line items continue numbering after the last GoodId already in sales_comm, or start
        ' from 1 when the table is empty.
        If SalescommBindingSource.Count > 0 Then
            SalescommBindingSource.MoveLast()
            gdcnt = CInt(Val(SalecomDs.Tables(0).Rows(SalescommBindingSource.Position).Item("GoodId")))
        Else
            gdcnt = 0
        End If
        Dim CustName As String
        Dim Daterec As String
        Dim x As Integer
        Dim j As Integer
        Dim sid As Integer

        ' x is incremented before each read, so reading starts at row 5 and rows 1 to 4 are never
        ' read.
        x = 4
        PrevInvno = ""
        Gbill = 0
        Gtx = 0
        Gtot = 0
        sid = 0
        Daterec = ""
        ' Each pass first checks whether the current row starts a new invoice and, if so, writes
        ' the finished header, then reads the row's date, stops at a blank row, and adds the row
        ' as a line item when its month is in range.
        Do
            x = x + 1
            InvNo = ""
            InvNo = worksheet.Cells(x, "B").value2
            CustNm = ""
            CustNm = worksheet.Cells(x, "D").value2
            ' At this point Mon still holds the month of the previous row, set further down in the
            ' previous pass.
            If Mon >= frmonth And Mon <= tomonth Then
                If PrevInvno <> "" Then
                    ' Both the invoice number in column B and the name in column D must differ
                    ' from the open invoice; a row with a new number but the same customer keeps
                    ' adding to the open invoice.
                    If PrevInvno <> InvNo And CustName <> CustNm Then
                        SalesBindingSource.MoveLast()
                        ' The header is written with totals accumulated from the open invoice's
                        ' rows; CInt rounds Gtot and Gbill to whole numbers, while Gtx is passed
                        ' unrounded.
                        SalesTableAdapter.InsertQuery(Assessessel.id, sid, PrevInvno, Daterec, CustName, RcNo, CInt(Gtot), Mon, 0, CInt(Gbill), Gtx, Class1.cls2.retmdy(Daterec))
                        SalesTableAdapter.Fill(SaleDs1.sales)
                        PrevInvno = InvNo
                        CustNm = ""
                        Gbill = 0
                        Gtx = 0
                        Gtot = 0
                        ' The next invoice takes the following Saleid, and the current row becomes
                        ' its first row.
                        sid = sid + 1
                        Fday = ""
                        RcNo = ""
                        Goods = ""
                        CVal = 0
                        CTx = 0
                        CTot = 0
                        Fday = worksheet.Cells(x, "C").value2
                        Daterec = Fday
                        CustNm = worksheet.Cells(x, "D").value2
                        CustName = CustNm
                        RcNo = worksheet.Cells(x, "E").value2
                        RcNo = RcNo
                    End If
                End If
            End If
            Fday = ""
            Fday = worksheet.Cells(x, "C").value2
            ' Data ends at the first row whose invoice number and date cells are both empty.
            If InvNo = "" And Fday = "" Then
                Exit Do
            End If
            Mon = Val(Mid(Fday, 4, 2))
            If Mon >= frmonth And Mon <= tomonth Then
                ' Only the first in-range row reaches this branch; it seeds sid and opens the
                ' first invoice.
                If PrevInvno = "" Then
                    SalesBindingSource.MoveLast()
                    If SalesBindingSource.Count > 0 Then
                        ' The new Saleid follows the last row of the refilled sales table, so a
                        ' last Saleid of 12 gives 13, and an empty table gives 1.
                        sid = SaleDs1.Tables(0).Rows(SalesBindingSource.Position).Item("Saleid") + 1
                    Else
                        sid = 1
                    End If
                    PrevInvno = InvNo
                    Goods = ""
                    CVal = 0
                    CTx = 0
                    CTot = 0
                    Fday = worksheet.Cells(x, "C").value2
                    Daterec = Fday
                    CustNm = worksheet.Cells(x, "D").value2
                    CustName = CustNm
                    RcNo = worksheet.Cells(x, "E").value2
                    RcNo = RcNo
                End If
                Goods = worksheet.Cells(x, "F").value2
                gdcnt = gdcnt + 1
                ' A row without a customer name ends the import.
                If CustNm = "" Then Exit Do
                j = -1
                j = CustomerBindingSource.Find("name", CustNm)
                If j = -1 Then
                    NmCust = 1
                    CustomerBindingSource.MoveLast()
                    ' A new customer gets one more than the custid of the last loaded row, so a
                    ' last custid of 40 gives 41; the refill below lets later rows find this name.
                    NmCust = CustomerDS.Tables(0).Rows(CustomerBindingSource.Position).Item("custid") + 1
                    CustomerTableAdapter.InsertQuery(Assessessel.id, NmCust, CustNm, RcNo, "", "", "", "")
                    CustomerTableAdapter.Fill(CustomerDS.customer)
                End If
                j = -1
                CVal = Val(worksheet.Cells(x, "G").value2)
                CTx = Val(worksheet.Cells(x, "H").value2)

                ' The rate is the tax as a percentage of value, so value 1000 with tax 40 gives 4,
                ' which GetRefCode maps to 4989; Math.Round rounds halves to even, so 12.5 becomes
                ' 12, and a zero value gives Infinity or NaN in Double arithmetic, not an error.
                CRate = CTx * 100 / CVal
                CRate = Math.Round(CRate)
                ' CommodityAdd reads the form fields Goods and CRate set just above, and refills
                ' CommDs before the lookup below.
                CommodityAdd()
                ' j is used as a row index into CommDs, so this relies on the binding source
                ' listing the commodities in the table's row order.
                j = CommoditiesBindingSource.Find("ComPrn", Goods)

                commcode = IIf(j <> -1, CommDs.Tables(0).Rows(j).Item("comid"), 0)
                perc = IIf(j <> -1, CommDs.Tables(0).Rows(j).Item("Perc"), 0)

                CVal = Val(worksheet.Cells(x, "G").value2)
                CTx = Val(worksheet.Cells(x, "H").value2)
                CTot = Val(worksheet.Cells(x, "I").value2)

                ' A line item is written only when value, total and invoice number are all
                ' present, but its amounts still go into the invoice totals below.
                If CVal <> 0 And CTot <> 0 And InvNo <> "" Then
                    Sales_commTableAdapter.InsertQuery(Assessessel.id, gdcnt, Goods, CDec(CVal), CDec(CTx), CDec(CTot), CInt(sid), CDec(perc), CInt(commcode))
                End If
                ' Running totals for the open invoice, cleared when its header is written.
                Gbill = Gbill + CVal
                Gtx = Gtx + CTx
                Gtot = Gtot + CTot

            End If

            PBar.Value += 1
        Loop
        PBar.Value = 1000
        Sales_commTableAdapter.Fill(SalecomDs.sales_comm)
        SalesTableAdapter.Fill(SaleDs1.sales)

        Me.Controls.Remove(PBar)
        workbook.Close()
    End Sub
    ''' <summary>
    ''' Maps the ComboBox1 index to a month range: when rettype is 1, indexes 0 to 11 are single
    ''' months from April to March; otherwise indexes 0 to 3 are quarters.
    ''' </summary>
    Public Sub GetMVal()
        Dim indx As Integer
        indx = ComboBox1.SelectedIndex
        If Assessessel.rettype = 1 Then
            Select Case indx
                Case 0
                    frmonth = 4
                    tomonth = 4
                    yrmonth = StartFrm.yr
                Case 1
                    frmonth = 5
                    tomonth = 5
                    yrmonth = StartFrm.yr
                Case 2
                    frmonth = 6
                    tomonth = 6
                    yrmonth = StartFrm.yr
                Case 3
                    frmonth = 7
                    tomonth = 7
                    yrmonth = StartFrm.yr
                Case 4
                    frmonth = 8
                    tomonth = 8
                    yrmonth = StartFrm.yr
                Case 5
                    frmonth = 9
                    tomonth = 9
                    yrmonth = StartFrm.yr
                Case 6
                    frmonth = 10
                    tomonth = 10
                    yrmonth = StartFrm.yr
                Case 7
                    frmonth = 11
                    tomonth = 11
                    yrmonth = StartFrm.yr
                Case 8
                    frmonth = 12
                    tomonth = 12
                    yrmonth = StartFrm.yr
                ' The last three months of the list fall in the following calendar year, so
                ' yrmonth is one past StartFrm.yr.
                Case 9
                    frmonth = 1
                    tomonth = 1
                    yrmonth = StartFrm.yr + 1
                Case 10
                    frmonth = 2
                    tomonth = 2
                    yrmonth = StartFrm.yr + 1
                Case 11
                    frmonth = 3
                    tomonth = 3
                    yrmonth = StartFrm.yr + 1
                ' An index with no match sets the range to 0 to 0.
                Case Else
                    frmonth = 0
                    tomonth = 0
                    yrmonth = StartFrm.yr
            End Select
        Else

            ' Quarterly ranges, so index 2 gives months 10 to 12; these indexes match the four
            ' quarter items the Load handler puts in ComboBox1 when rettype is 2.
            Select Case indx
                Case 0
                    frmonth = 4
                    tomonth = 6
                    yrmonth = StartFrm.yr
                Case 1
                    frmonth = 7
                    tomonth = 9
                    yrmonth = StartFrm.yr
                Case 2
                    frmonth = 10
                    tomonth = 12
                    yrmonth = StartFrm.yr
                Case 3
                    frmonth = 1
                    tomonth = 3
                    yrmonth = StartFrm.yr + 1
                Case Else
                    frmonth = 0
                    tomonth = 0
                    yrmonth = StartFrm.yr
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Follows the same steps as sales() using the purchase, purchase_comm and supplier adapters,
    ''' with suppliers created in place of customers.
    ''' </summary>
    Public Sub purchase()
        On Error Resume Next
        app = New Excel.ApplicationClass()
        Dim NmCust As String
        Dim RcNo As String
        Dim InvNo As String
        Dim Mon As String
        Dim Gtot As Double
        Dim Gbill As Double
        Dim Gtx As Double
        Dim Fday As String
        Dim PBar As ProgressBar
        Dim gdcnt As Integer
        Dim CVal As Double
        Dim CTx As Double
        Dim CTot As Double
        workbook = app.Workbooks.Add(TextBox1.Text)
        worksheet = workbook.Worksheets(1)
        Purchase_commTableAdapter.Connection = cn
        Purchase_commTableAdapter.Fill(PurchcomDs.purchase_comm)
        PurchaseTableAdapter.Connection = cn
        PurchaseTableAdapter.Fill(PurchaseDs.purchase)
        SupplierTableAdapter.Connection = cn
        SupplierTableAdapter.Fill(SupplierDS.supplier)
        PBar = New ProgressBar
        GetMVal()
        If MsgBox("Would You Like to Remove Any Data of Purchase, if Available ?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            For i As Integer = 0 To PurchaseBindingSource.Count - 1
                Mon = Val(Mid(PurchaseDs.Tables(0).Rows(i).Item("Date"), 4, 2))
                If Mon >= frmonth And Mon <= tomonth Then
                    ' Purchase rows are deleted by their SaleId column, first from purchase_comm
                    ' and then from purchase.
                    Purchase_commTableAdapter.Deleteall(PurchaseDs.Tables(0).Rows(i).Item("SaleId"))
                    PurchaseTableAdapter.DeleteQuery(PurchaseDs.Tables(0).Rows(i).Item("SaleId"))
                End If
            Next
            PurchaseTableAdapter.Connection = cn
            PurchaseTableAdapter.Fill(PurchaseDs.purchase)
            Purchase_commTableAdapter.Connection = cn
            Purchase_commTableAdapter.Fill(PurchcomDs.purchase_comm)
        End If


        Me.Controls.Add(PBar)
        PBar.Name = "PBar"
        PBar.Top = Button2.Top + (Button2.Height - PBar.Height)
        PBar.Left = 20
        PBar.Width = Me.Width - Button2.Width - 40
        PBar.Visible = True
        PBar.BringToFront()
        PBar.Maximum = 1000
        ' Line item numbering is seeded from the last GoodId in SalecomDs, the same source sales()
        ' reads.
        If SalescommBindingSource.Count > 0 Then
            SalescommBindingSource.MoveLast()
            gdcnt = CInt(Val(SalecomDs.Tables(0).Rows(SalescommBindingSource.Position).Item("GoodId")))
        Else
            gdcnt = 0
        End If
        Dim CustName As String
        Dim Daterec As String
        Dim x As Integer
        Dim j As Integer
        Dim sid As Integer

        x = 4
        PrevInvno = ""
        Gbill = 0
        Gtx = 0
        Gtot = 0
        sid = 0
        Daterec = ""
        Do
            x = x + 1
            ' gdcnt is also advanced further down for in-range rows, so it grows by two for each
            ' in-range row and by one for every other row.
            gdcnt = gdcnt + 1
            InvNo = ""
            InvNo = worksheet.Cells(x, "B").value2
            CustNm = ""
            CustNm = worksheet.Cells(x, "D").value2
            If Mon >= frmonth And Mon <= tomonth Then
                If PrevInvno <> "" Then
                    If PrevInvno <> InvNo And CustName <> CustNm Then
                        PurchaseBindingSource.MoveLast()
                        ' The month and the last argument are derived from Fday, which here still
                        ' holds column C of the previous row, while Daterec holds the date of the
                        ' invoice's first row.
                        PurchaseTableAdapter.InsertQuery(Assessessel.id, sid, PrevInvno, Daterec, CustName, RcNo, CInt(Gtot), Month(Class1.cls2.retmdy(Fday)), 0, CInt(Gbill), Gtx, Class1.cls2.retmdy(Fday))
                        PurchaseTableAdapter.Fill(PurchaseDs.purchase)
                        PrevInvno = InvNo
                        CustNm = ""
                        Gbill = 0
                        Gtx = 0
                        Gtot = 0
                        sid = sid + 1
                        Fday = ""
                        RcNo = ""
                        Goods = ""
                        CVal = 0
                        CTx = 0
                        CTot = 0
                        Fday = worksheet.Cells(x, "C").value2
                        Daterec = Fday
                        CustNm = worksheet.Cells(x, "D").value2
                        CustName = CustNm
                        RcNo = worksheet.Cells(x, "E").value2
                        RcNo = RcNo
                    End If
                End If
            End If
            Fday = ""
            Fday = worksheet.Cells(x, "C").value2
            If InvNo = "" And Fday = "" Then
                Exit Do
            End If
            Mon = Val(Mid(Fday, 4, 2))
            If Mon >= frmonth And Mon <= tomonth Then
                If PrevInvno = "" Then
                    PurchaseBindingSource.MoveLast()
                    If PurchaseBindingSource.Count > 0 Then
                        sid = PurchaseDs.Tables(0).Rows(PurchaseBindingSource.Position).Item("Saleid") + 1
                    Else
                        sid = 1
                    End If
                    PrevInvno = InvNo
                    Goods = ""
                    CVal = 0
                    CTx = 0
                    CTot = 0
                    Fday = worksheet.Cells(x, "C").value2
                    Daterec = Fday
                    CustNm = worksheet.Cells(x, "D").value2
                    CustName = CustNm
                    RcNo = worksheet.Cells(x, "E").value2
                    RcNo = RcNo
                End If
                Goods = worksheet.Cells(x, "F").value2
                gdcnt = gdcnt + 1
                If CustNm = "" Then Exit Do
                j = -1
                j = SupplierBindingSource.Find("name", CustNm)
                If j = -1 Then
                    NmCust = 1
                    SupplierBindingSource.MoveLast()
                    ' A new supplier gets one more than the suplid of the last loaded row, so a
                    ' last suplid of 40 gives 41.
                    NmCust = SupplierDS.Tables(0).Rows(SupplierBindingSource.Position).Item("suplid") + 1
                    SupplierTableAdapter.InsertQuery(Assessessel.id, NmCust, CustNm, RcNo, "", "", "", "")
                    SupplierTableAdapter.Fill(SupplierDS.supplier)
                End If
                j = -1
                CVal = Val(worksheet.Cells(x, "G").value2)
                CTx = Val(worksheet.Cells(x, "H").value2)
                ' Unlike sales(), the total is read before CommodityAdd and is not read again
                ' afterwards.
                CTot = Val(worksheet.Cells(x, "I").value2)

                CRate = CTx * 100 / CVal
                CRate = Math.Round(CRate)
                CommodityAdd()
                j = CommoditiesBindingSource.Find("ComPrn", Goods)
                Dim comcode As Integer
                Dim comperc As Double
                comcode = IIf(j <> -1, CommDs.Tables(0).Rows(j).Item("comid"), 0)
                comperc = IIf(j <> -1, CommDs.Tables(0).Rows(j).Item("Perc"), 0)

                If CVal <> 0 And CTot <> 0 And InvNo <> "" Then
                    Purchase_commTableAdapter.InsertQuery(Assessessel.id, gdcnt, Goods, CDec(CVal), CDec(CTx), CDec(CTot), CInt(sid), CDec(comperc), CInt(comcode))
                End If
                Gbill = Gbill + CVal
                Gtx = Gtx + CTx
                Gtot = Gtot + CTot

            End If

            PBar.Value += 1
        Loop
        PBar.Value = 1000
        Purchase_commTableAdapter.Fill(PurchcomDs.purchase_comm)
        PurchaseTableAdapter.Fill(PurchaseDs.purchase)

        Me.Controls.Remove(PBar)
        workbook.Close()

    End Sub

    ''' <summary>
    ''' The chosen path goes into TextBox1, which the import methods pass to Workbooks.Add; the
    ''' DefaultExt value is applied to file names typed without an extension.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OpenFileDialog1.DefaultExt = "xls"
        OpenFileDialog1.ShowDialog()
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Refills the commodities table and adds Goods as a new commodity when no row has that ComPrn,
    ''' using the code GetRefCode gives for CRate.
    ''' </summary>
    Public Sub CommodityAdd()
        Dim newidi As Integer
        Dim code As String
        Dim defout As Integer
        Dim itemcode As String
        Dim newidx As Integer

        CommoditiesTableAdapter.Connection = cn
        CommoditiesTableAdapter.Fill(CommDs.commodities)

        If CommoditiesBindingSource.Count > 0 Then
            CommoditiesBindingSource.MoveLast()
            ' newidx is one past the Id of the last loaded commodity, or 1 when the table is
            ' empty.
            newidx = Val(CommDs.Tables(0).Rows(CommoditiesBindingSource.Position).Item("Id")) + 1
        Else
            newidx = 1
        End If
        CommCheckNo()
        defout = 3
        itemcode = Goods
        itemcode = IIf(Not IsDBNull(itemcode), itemcode, "")

        CRate = IIf(Not IsDBNull(CRate), Val(CRate), 0)
        ' Rates not listed in GetRefCode return 0, so the code becomes "0".
        code = GetRefCode(CRate)
        ' A line without a goods name adds nothing.
        If itemcode = "" Then Exit Sub

        CommoditiesBindingSource.MoveFirst()
        newidi = CommoditiesBindingSource.Find("ComPrn", itemcode)
        If newidi = -1 Then
            ' newidx is passed as the new row's id value; the refill afterwards lets the caller's
            ' Find see the new row.
            CommoditiesTableAdapter.Insert(code, itemcode, Assessessel.id, " ", CRate, newidx, 1)
            CommoditiesTableAdapter.Fill(CommDs.commodities)
            newidx = newidx + 1
            CommCheckNo()
        End If

    End Sub

    ''' <summary>
    ''' Moves NewCNo forward one step at a time until no commodity row has that Id, so with Ids 1, 2
    ''' and 3 and NewCNo at 2 it stops at 4; the value is kept for the next call.
    ''' </summary>
    Public Sub CommCheckNo()

mst:
        CommoditiesBindingSource.MoveFirst()
        If CommoditiesBindingSource.Find("Id", NewCNo) = -1 Then
            Exit Sub
        End If
        NewCNo = NewCNo + 1
        GoTo mst

    End Sub
    ''' <summary>
    ''' Opens the commodity_master.mdb file in the year folder, loads the commodity_master table
    ''' through McomBi, then inserts each of the ids 4987 to 5000 that the table lacks.
    ''' </summary>
    Public Sub ComDefault()
        Dim commd As Integer
        Dim fnd As Integer

        Try
            McomCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb"
            McomCn.Open()
            McomCmd = New OleDb.OleDbCommand
            McomDa = New OleDb.OleDbDataAdapter
            McomDs = New DataSet
            McomBi = New BindingSource
            McomCmd.Connection = McomCn
            McomCmd.CommandText = "select * from commodity_master"
            McomCmd.ExecuteNonQuery()
            McomDa.SelectCommand = McomCmd
            McomDa.Fill(McomDs, "commodity_master")
            McomBi.DataSource = McomDs
            McomBi.DataMember = "commodity_master"
        Catch
            ' A failed connection is reported in two messages; the second Try then fails on the
            ' empty binding source and its error is discarded.
            MsgBox(Err.Description)
            MsgBox("Commodity Master Connection Error !")

        End Try


        Try
            ' These 14 ids are the same ones GetRefCode returns for its 14 listed rates.
            For commd = 4987 To 5000
                McomBi.MoveFirst()
                fnd = McomBi.Find("comid", commd)
                If fnd = -1 Then
                    AddComtoMaster(commd)
                End If
            Next
        Catch ex As Exception

        End Try

        McomCmd.Dispose()
        McomDa.Dispose()
        McomDs.Dispose()
        McomBi.Dispose()
        McomCn.Dispose()
        McomCn.Close()
    End Sub

    ''' <summary>
    ''' Builds a fixed insert for one of the ids 4987 to 5000, giving each one a name, a rate and a
    ''' type; any other id leaves CommandText unchanged, and errors such as a failed insert are
    ''' discarded.
    ''' </summary>
    Public Sub AddComtoMaster(ByVal comnewid As Integer)
        Try
            Select Case comnewid
                Case 4987
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','TAX FREE COMMODITY',0,'TF', 1)"
                Case 4988
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','1% COMMODITY',1,'TAX', 2)"
                Case 4989
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','4% COMMODITY',4,'TAX', 2)"
                Case 4990
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','12.5% COMMODITY',12.5,'TAX', 2)"
                Case 4991
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','13% COMMODITY',13,'TAX', 2)"
                Case 4992
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','15% COMMODITY',15,'TAX', 2)"
                Case 4993
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','16% COMMODITY',16,'TAX', 2)"
                Case 4994
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','20% COMMODITY',20,'TAX', 2)"
                Case 4995
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','24% COMMODITY',24,'TAX', 2)"
                Case 4996
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','25% COMMODITY',25,'TAX', 2)"
                Case 4997
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','26% COMMODITY',26,'TAX', 2)"
                Case 4998
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','30% COMMODITY',30,'TAX', 2)"
                Case 4999
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','38% COMMODITY',38,'TAX', 2)"
                Case 5000
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & "," & "' " & "','60% COMMODITY',60,'TAX', 2)"
            End Select
            ' McomCmd is still bound to the connection ComDefault opened, so this must be called
            ' before ComDefault disposes it.
            McomCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Select Case compares the Double by exact equality, so only rates exactly equal to a listed
    ''' value match, for example 12.5 gives 4990; any other rate leaves the function's Integer
    ''' result at 0.
    ''' </summary>
    Public Function GetRefCode(ByVal comrate As Double) As Integer
        Select Case comrate
            Case 0
                GetRefCode = 4987
            Case 1
                GetRefCode = 4988
            Case 4
                GetRefCode = 4989
            Case 12.5
                GetRefCode = 4990
            Case 13
                GetRefCode = 4991
            Case 15
                GetRefCode = 4992
            Case 16
                GetRefCode = 4993
            Case 20
                GetRefCode = 4994
            Case 24
                GetRefCode = 4995
            Case 25
                GetRefCode = 4996
            Case 26
                GetRefCode = 4997
            Case 30
                GetRefCode = 4998
            Case 38
                GetRefCode = 4999
            Case 60
                GetRefCode = 5000
        End Select
    End Function
    ''' <summary>
    ''' Re-enables the Assesses form, closes the shared connection, and reopens the data import menu
    ''' with the Excel sheet item selected.
    ''' </summary>
    Private Sub EXLIMPORT_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
        cn.Close()
        Assesses.DATAIMPORTToolStripMenuItem.ShowDropDown()
        Assesses.EXCELSHEETGOVTToolStripMenuItem.Select()

    End Sub

    ''' <summary>
    ''' The connection must be open before ComDefault and the commodities fill below, and before
    ''' either import runs.
    ''' </summary>
    Private Sub EXLIMPORT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        cn = New OleDb.OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        ' When rettype is 2 the period list becomes four quarters, matching the quarter branch of
        ' GetMVal.
        If Assessessel.rettype = 2 Then
            ComboBox1.Items.Clear()
            Label1.Text = "QUARTER"
            ComboBox1.Items.Add("Apr-Jun")
            ComboBox1.Items.Add("Jul-Sep")
            ComboBox1.Items.Add("Oct-Dec")
            ComboBox1.Items.Add("Jan-Mar")
        End If
        ' ComDefault runs first so the commodity master holds its default rows before the
        ' commodities table is loaded.
        ComDefault()
        CommoditiesTableAdapter.Connection = cn
        CommoditiesTableAdapter.Fill(CommDs.commodities)
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
        ComboBox2.Focus()
    End Sub
    ''' <summary>
    ''' Re-enables the Assesses form before closing; FormClosing then does the same and closes the
    ''' connection.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Assesses.Enabled = True
        Me.Close()
    End Sub
End Class
