' Fills the billing form's shared list grid DGrdLst with one of two registers, read over OleDb
' from MDIBill.MastCn: a GST invoice register and a register of received payments with service
' tax. Each routine can rebuild the grid columns and the QryColArr field table, then runs either
' its default SQL or the prepared RetQueryStr. Rows come through the shared BDr reader and are
' copied into cells by column name. CmdStr, BCmd, BDr, RetQueryStr and CompId are shared with the
' rest of the form, so the column keys added in the ColAdd block must match the keys written in
' the read loop.
Imports System.IO '-------------- for file open
Imports System.Data.OleDb '----------- for assigning query data
Imports Microsoft.VisualBasic

Imports Microsoft.Win32
Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ' ----------------- for new columns additions in grid 
    Public Sub GSTRegFillGrid(Optional ByVal ColAdd As Boolean = False)
        ' Loads invoices joined to their party into DGrdLst; pass ColAdd = True the first time, or
        ' when switching from another view, so the columns and query fields are rebuilt before
        ' rows are written to them by key.
        Dim AllComp As Boolean = False
        If ColAdd = True Then
            ' Clearing first keeps columns from a previous view out of this layout; GrdColAdd then
            ' appends in order, so the visible order is the call order below.
            If DGrdLst.Columns.Count > 0 Then DGrdLst.Columns.Clear()
            Call GrdColAdd(DGrdLst, "Sel", " ", 30, True, True, False, False, False, True)
            Call GrdColAdd(DGrdLst, "BYear", "F.Year", 40, True, True, True, True, True, False)
            Call GrdColAdd(DGrdLst, "BDt", "Date", 70, True, True, True, True, True, False)
            Call GrdColAdd(DGrdLst, "BNo", "Invoice No", 70, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "CustNm", "Name", 150, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "GSTIN", "GSTIN", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "RState", "RState", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "GrsTot", "Gross Total", 70, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "TotTx", "GST Tax Value", 70, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "AddOth", "Add (if any)", 70, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "LessOth", "Less (if any)", 70, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "RndOff", "Round Off", 50, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "NetTot", "Invoice Amount", 80, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "STxRate", "GST Rate", 60, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "RArea", "Area", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "RCity", "City", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "CmpId", "Comp-Id", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "CmpName", "Company Name", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "Rem1", "Remark1", 100, True, False, False, False, True, False)
            Call GrdColAdd(DGrdLst, "Rem2", "Remark2", 100, True, False, False, False, True, False)
            Call GrdColAdd(DGrdLst, "CustId", "Cust. Id", 100, True, False, False, False, True, False)
            Call GrdColAdd(DGrdLst, "NetDue", "Net Due Amount", 80, True, False, False, False, True, False)
            Call GrdColAdd(DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)
            DGrdLst.Columns("Sel").Resizable = DataGridViewTriState.[False]
            DGrdLst.Columns("CustNm").Frozen = True
            Call DGridSkin(DGrdLst)
            ' Sized from the grid just built: 23 columns give bounds 0 to 22 by 0 to 2, so the
            ' query slots 1 to 15 below fit; adding a query field past the column count would need
            ' more columns or a larger array.
            ReDim QryColArr(DGrdLst.Columns.Count - 1, 2)
            ' The letter passed with each field follows the pattern used here: "C" for text, "D"
            ' for dates and "N" for amounts.
            Call SetQueryFields(1, "BYear", "C", "F.Year")
            Call SetQueryFields(2, "Bdate", "D", "Date")
            Call SetQueryFields(3, "BNo", "C", "Invoice No")
            Call SetQueryFields(4, "Name", "C", "Name")
            Call SetQueryFields(5, "GSTIN", "C", "GSTIN")
            Call SetQueryFields(6, "RState", "C", "State")
            Call SetQueryFields(7, "BTotal", "N", "Gross Total")
            Call SetQueryFields(8, "BtotTax", "N", "GST Tax Value")
            Call SetQueryFields(9, "BAddAmt", "N", "Add (if any)")
            Call SetQueryFields(10, "BLessAmt", "N", "Less (if any)")
            Call SetQueryFields(11, "BRndOff", "N", "Rounded Off")
            Call SetQueryFields(12, "BNetAmt", "N", "Invoice Amount")
            Call SetQueryFields(13, "BSTxRate", "N", "Rate")
            Call SetQueryFields(14, "RArea", "C", "Area")
            Call SetQueryFields(15, "RCity", "C", "City")
        End If
        AllComp = False
        ' The answer only shapes the default query; when RetQueryStr is set it is ignored.
        If MsgBox("Show Detail of All companies ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then AllComp = True
        ' Rows must be cleared because the loop addresses rows by the running index CntRec
        ' starting at 0.
        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()
        Dim CntRec As Integer, SelYr1 As Integer
        SelYr1 = CInt(Mid(CmbSelYr.Text, 1, 4))
        Try
            ' An empty RetQueryStr means no custom query is pending, so the default join of
            ' BillMast to Assessee is built, limited to CompId unless all companies were chosen,
            ' and sorted by date then numeric invoice number.
            If RetQueryStr = "" Then
                If AllComp = True Then
                    CmdStr = "Select A.Name,A.RArea,A.RCity,A.RState,A.GSTIN,B.*" & _
                                    " from BillMast as B,Assessee as A" & _
                                    " where A.TabId = B.PartyId ORDER BY BDATE, VAL(BNO)"
                Else
                    CmdStr = "Select A.Name,A.RArea,A.RCity,A.RState,A.GSTIN,B.*" & _
                                    " from BillMast as B,Assessee as A" & _
                                    " where B.CmpId = " & CompId & " and A.TabId = B.PartyId ORDER BY BDATE, VAL(BNO)"
                End If
                BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                BCmd = New OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            ' If the custom query fails to run, its conditions are cleared and the query in CmdStr
            ' is run instead; CmdStr holds the default text from the last time it was built.
            Try
                BDr = BCmd.ExecuteReader
            Catch
                FrmQuery.ClearAllConditions()
                BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn)
                BDr = BCmd.ExecuteReader
            End Try

            CntRec = 0
            Do While BDr.Read
                ' Only bills whose date falls between the two fixed bounds are shown; a skipped
                ' bill does not advance CntRec, so the next kept bill reuses the same index and
                ' grid rows stay contiguous.
                If IsDateBetween(GetDateInEntryFormat(BDr("BDate"), True), "01/07/2017", "01/07/2025", False) = True Then
                    ' Rows.Add(1) appends one row, which becomes row CntRec because the grid was
                    ' cleared and one row is added per kept bill.
                    DGrdLst.Rows.Add(1)
                    DGrdLst.Rows(CntRec).Cells("BDt").Value = GetDateInEntryFormat(BDr("BDate"), True)
                    DGrdLst.Rows(CntRec).Cells("BYear").Value = BDr("BYear")
                    DGrdLst.Rows(CntRec).Cells("BNo").Value = BDr("BNo")
                    DGrdLst.Rows(CntRec).Cells("CustNm").Value = BDr("Name").ToString
                    ' GSTIN and RState are guarded separately, so if either read fails the cells
                    ' stay empty and the rest of the row still loads.
                    Try
                        DGrdLst.Rows(CntRec).Cells("GSTIN").Value = BDr("GSTIN").ToString
                        DGrdLst.Rows(CntRec).Cells("RState").Value = BDr("RState").ToString
                    Catch
                    End Try
                    DGrdLst.Rows(CntRec).Cells("GrsTot").Value = BDr("BTotal").ToString
                    DGrdLst.Rows(CntRec).Cells("TotTx").Value = BDr("BTotTax").ToString
                    DGrdLst.Rows(CntRec).Cells("RndOff").Value = BDr("BRndOff").ToString
                    DGrdLst.Rows(CntRec).Cells("AddOth").Value = BDr("BAddAmt").ToString
                    DGrdLst.Rows(CntRec).Cells("LessOth").Value = BDr("BLessAmt").ToString
                    DGrdLst.Rows(CntRec).Cells("NetTot").Value = BDr("BNetAmt").ToString
                    DGrdLst.Rows(CntRec).Cells("STxRate").Value = BDr("BSTxRate").ToString
                    DGrdLst.Rows(CntRec).Cells("RArea").Value = BDr("RArea").ToString
                    DGrdLst.Rows(CntRec).Cells("RCity").Value = BDr("RCity").ToString
                    DGrdLst.Rows(CntRec).Cells("Rem1").Value = BDr("Rem1").ToString
                    DGrdLst.Rows(CntRec).Cells("Rem2").Value = BDr("Rem2").ToString
                    DGrdLst.Rows(CntRec).Cells("CustId").Value = BDr("PartyId").ToString
                    DGrdLst.Rows(CntRec).Cells("NetDue").Value = BDr("NetDue").ToString
                    DGrdLst.Rows(CntRec).Cells("TabId").Value = BDr("tabid")
                    ' New rows take their tick from ChkAll, so a checked "all" box preselects
                    ' every loaded invoice.
                    DGrdLst.Rows(CntRec).Cells("Sel").Value = ChkAll.Checked
                    ' The company name costs one extra lookup per row on the same connection; if
                    ' the lookup or CmpId fails, both company cells stay empty and the row is
                    ' kept.
                    Try
                        DGrdLst.Rows(CntRec).Cells("CmpId").Value = BDr("CmpId").ToString
                        DGrdLst.Rows(CntRec).Cells("CmpName").Value = GetValue(MDIBill.MastCn, "SELECT NAME FROM COMPDET WHERE TABID=" & BDr("CmpId"), True)
                    Catch
                    End Try
                    CntRec += 1
                End If
            Loop
            ' Entry and edit buttons are hidden so the grid acts as a report; the totals button is
            ' shown and payment and search are enabled only when at least one row loaded.
            BtnNew.Visible = False
            BtnMod.Visible = False
            BtnRem.Visible = False
            BtnPrnt.Visible = False
            BtnTblPrnt.Enabled = True
            BtnShowTot.Visible = True
            If DGrdLst.Rows.Count > 0 Then
                BtnPayment.Enabled = True
                TxtSearch.Enabled = True
            Else
                BtnPayment.Enabled = False
                TxtSearch.Enabled = False
            End If
        Catch
            ' Any other failure ends the load with a message; rows added before the error stay in
            ' the grid.
            MsgBox("fillgrid : " & Err.Description)
        End Try
        DGrdLst.Focus()
    End Sub

    Sub ServTxRegFillGrid(Optional ByVal ColAdd As Boolean = False)
        ' Loads one row per payment record joined to its bill and party for the financial year
        ' picked in CmbSelYr, or per RetQueryStr when set; ColAdd works as in GSTRegFillGrid.
        Dim CntRec As Integer, SelYr1 As Integer

        If ColAdd = True Then
            If DGrdLst.Columns.Count > 0 Then DGrdLst.Columns.Clear()
            Call GrdColAdd(DGrdLst, "Sel", " ", 30, True, True, False, False, False, True)
            Call GrdColAdd(DGrdLst, "PayDt", "Received Date", 80, True, True, True, True, True, False)
            Call GrdColAdd(DGrdLst, "PaySTax", "Serv. Tax Received", 80, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "STxRate", "%age Tax", 60, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "PayAmt", "Amount Received", 80, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "BNo", "Invoice No", 80, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "BClr", "Payment Status", 60, True, False, False, False, True, False)
            Call GrdColAdd(DGrdLst, "CustNm", "Name", 150, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "GrsTot", "Total Taxable Value of Invoice", 80, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "NetTot", "Total Invoice Amount", 80, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "TotTx", "Total Serv.Tax Charged", 80, False, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "RArea", "Area", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "RCity", "City", 100, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "CustId", "Cust. Id", 100, True, False, False, False, True, False)
            Call GrdColAdd(DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)
            DGrdLst.Columns("CustNm").Frozen = True
            Call DGridSkin(DGrdLst)
            ReDim QryColArr(DGrdLst.Columns.Count - 1, 2)
            Call SetQueryFields(1, "ClrDt", "D", "Received Date")
            Call SetQueryFields(2, "C.ClrSTax", "N", "Service Tax Received")
            Call SetQueryFields(3, "BSTxRate", "N", "%age Tax")
            Call SetQueryFields(4, "C.ClrAmt", "N", "Amount Received")
            Call SetQueryFields(5, "BNo", "C", "Invoice NO")
            ' The query screen offers Payment Status as the numbers 1 to 3 named in this label;
            ' they are turned into stored values before the query runs.
            Call SetQueryFields(6, "ClrB", "N", "Payment Status (1. Clear, 2. Partly, 3. Due)")
            Call SetQueryFields(7, "Name", "C", "Name")
            Call SetQueryFields(8, "BTotal", "N", "Total Taxable value of Invoice")
            Call SetQueryFields(9, "BNetAmt", "N", "Total Invoice Amount")
            Call SetQueryFields(10, "BtotTax", "N", "Service Tax Value")
            Call SetQueryFields(11, "RArea", "C", "Area")
            Call SetQueryFields(12, "RCity", "C", "City")
        End If

        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()
        ' SelYr1 takes the first four characters of the year combo, so its text must start with a
        ' four-digit year or CInt raises an error outside the Try.
        SelYr1 = CInt(Mid(CmbSelYr.Text, 1, 4))
        Try
            If RetQueryStr = "" Then
                ' The default query keeps payments of the current company whose ClrDt lies from
                ' the opening bound in SelYr1 to the closing bound in SelYr1 + 1; dates are
                ' converted to system format and wrapped in # as Jet date literals.
                CmdStr = "Select A.Name,A.RArea,A.RCity,C.*,B.*" & _
                         " from BillMast as B,Assessee as A,CLRBILLDET as C" & _
                         " where B.CmpId = " & CompId & " and A.TabId = B.PartyId and B.TabId = C.BId " & _
                         " and ClrDt >= #" & GetDateStrInSysFormat("01/04/" & SelYr1) & _
                         "# and ClrDt <= #" & GetDateStrInSysFormat("31/03/" & SelYr1 + 1) & "#" & _
                         " ORDER BY ClrDt,c.BId"
                BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                ' The numeric status codes are replaced as plain text, e.g. "ClrB = 2" becomes
                ' "ClrB = 'NO' and ClrAmt > 0", picking bills not fully cleared but with money
                ' received.
                RetQueryStr = RetQueryStr.Replace("ClrB = 1", "ClrB = 'YES'")
                RetQueryStr = RetQueryStr.Replace("ClrB = 2", "ClrB = 'NO' and ClrAmt > 0")
                RetQueryStr = RetQueryStr.Replace("ClrB = 3", "ClrB = 'NO' and ClrAmt = 0")
                BCmd = New OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            Try
                BDr = BCmd.ExecuteReader
            Catch
            End Try

            CntRec = 0
            TxtClrAmt.Text = 0
            TxtClrSTax.Text = 0
            Do While BDr.Read
                DGrdLst.Rows.Add(1)
                ' The indexer DGrdLst(name, index) takes the column first and the row second.
                DGrdLst("PayDt", CntRec).Value = GetDateInEntryFormat(BDr("ClrDt"), True)
                ' Alias-qualified names pick the payment-table value, since the query returns both
                ' C.* and B.*.
                DGrdLst("PaySTax", CntRec).Value = BDr("C.ClrSTax")
                DGrdLst.Rows(CntRec).Cells("STxRate").Value = BDr("BSTxRate").ToString
                DGrdLst("PayAmt", CntRec).Value = BDr("C.ClrAmt")
                DGrdLst.Rows(CntRec).Cells("BNo").Value = BDr("BNo").ToString
                Dim BCleared As String = BDr("ClrB").ToString
                ' Status is derived per row: ClrB "YES" gives "Cleared"; otherwise, with NetDue
                ' above 0, a received amount of 200 gives "Partly" and 0 gives "Due"; if NetDue is
                ' 0 or less, the cell stays empty.
                If BCleared = "YES" Then
                    DGrdLst.Rows(CntRec).Cells("BClr").Value = "Cleared"
                Else
                    If Val(BDr("NetDue").ToString) > 0 Then
                        If Val(BDr("C.ClrAmt").ToString) > 0 Then
                            DGrdLst.Rows(CntRec).Cells("BClr").Value = "Partly"

                        Else
                            DGrdLst.Rows(CntRec).Cells("BClr").Value = "Due"
                        End If
                    End If
                End If
                DGrdLst.Rows(CntRec).Cells("CustNm").Value = BDr("Name").ToString
                DGrdLst.Rows(CntRec).Cells("GrsTot").Value = BDr("BTotal").ToString
                DGrdLst.Rows(CntRec).Cells("NetTot").Value = BDr("BNetAmt").ToString
                DGrdLst.Rows(CntRec).Cells("TotTx").Value = BDr("BTotTax").ToString
                DGrdLst.Rows(CntRec).Cells("RArea").Value = BDr("RArea").ToString
                DGrdLst.Rows(CntRec).Cells("RCity").Value = BDr("RCity").ToString
                DGrdLst.Rows(CntRec).Cells("CustId").Value = BDr("PartyId").ToString
                ' TabId holds the payment row's own id, not the bill's id as in the GST register.
                DGrdLst.Rows(CntRec).Cells("TabId").Value = BDr("C.tabid")
                CntRec += 1
            Loop
            BtnNew.Visible = False
            BtnMod.Visible = False
            BtnRem.Visible = False
            BtnPrnt.Visible = False
            ' The payment button and panel are hidden here, and table printing, unlike in the GST
            ' register, is enabled only when rows loaded.
            BtnPayment.Visible = False
            PnlPayDesc.Visible = False
            If DGrdLst.Rows.Count > 0 Then
                BtnTblPrnt.Enabled = True
                TxtSearch.Enabled = True
            Else
                BtnTblPrnt.Enabled = False
                TxtSearch.Enabled = False
            End If
        Catch ex As Exception
            MsgBox("fillgrid : " & Err.Description)
        End Try
        DGrdLst.Focus()
    End Sub
End Class
