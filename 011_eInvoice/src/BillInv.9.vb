' Lists the bills of the current company and selected year in DGrdLst together with their receipt
' details, and writes receipt details entered on the receipt panel back to the bill record.
' ReceiptFillGrid can rebuild the grid columns and the query-field table, then runs either a
' default query or the query text held by GeneralFun, and adds one grid row per record.
' BtnRecSave_Click updates the BillMast row whose hidden TabId sits in the current grid row,
' reloads the grid and closes the panel through BtnRecBack_Click. The methods share the form's
' CmdStr, BCmd and BDr fields and the MDIBill.MastCn connection.
Imports System
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms
Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With ColAdd True the columns and query fields are rebuilt first; otherwise only the rows are
    ''' reloaded, so the columns must already exist, since rows are filled by column name.
    ''' </summary>
    Public Sub ReceiptFillGrid(Optional ByVal ColAdd As Boolean = False)
        Dim i, SelYear As Integer

        If ColAdd = True Then
            If DGrdLst.Columns.Count > 0 Then DGrdLst.Columns.Clear()
            GeneralFun.GrdColAdd(DGrdLst, "Sel", " ", 30, True, True, False, False, False, True)
            GeneralFun.GrdColAdd(DGrdLst, "BDt", "Date", 70, True, True, True, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "BNo", "Invoice No", 70, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "CustNm", "Name", 150, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecNo", "Receipt No", 60, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecDt", "Receipt Date", 80, True, True, True, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecAmt", "Receipt Amount", 80, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "PayType", "Receipt By", 60, True, True, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "GrsTot", "Gross Particulars Total", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "TotTx", "Service Tax Value", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "AddOth", "Add (if any)", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "LessOth", "Less (if any)", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RndOff", "Round Off", 50, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "NetTot", "Invoice Amount", 80, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RArea", "Area", 100, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RCity", "City", 100, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecBnkNm", "Bank Name", 100, True, True, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecBrch", "Branch", 100, True, True, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecChqNo", "Cheque No.", 100, True, True, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RecDet", "Details", 100, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "CustId", "Cust. Id", 100, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "ClrAmt", "Clear Invoice Amount", 80, False, False, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "ClrSTax", "Clear Service Tax Value", 80, False, False, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "NetDue", "Net Due Amount", 80, False, False, False, True, True, False)
            DGrdLst.Columns("CustNm").Frozen = True
            FormSkin.DGridSkin(DGrdLst)
            ' QryColArr gets one entry per grid column with three slots each, and SetQueryFields
            ' fills entries 1 to 21, pairing database field names with a type code and a caption;
            ' entry 0 is not set here.
            ReDim GeneralFun.QryColArr(0 To DGrdLst.Columns.Count - 1, 0 To 2)
            GeneralFun.SetQueryFields(1, "Bdate", "D"c, "Date")
            GeneralFun.SetQueryFields(2, "BNo", "C"c, "Invoice No")
            GeneralFun.SetQueryFields(3, "Name", "C"c, "Name")
            GeneralFun.SetQueryFields(4, "RecNo", "C"c, "Receipt No.")
            GeneralFun.SetQueryFields(5, "RecDt", "D"c, "Receipt Date")
            GeneralFun.SetQueryFields(6, "RecAmt", "N"c, "Receipt Amount")
            GeneralFun.SetQueryFields(7, "PayTy", "N"c, "1. Cheque, 2. Cash")
            GeneralFun.SetQueryFields(8, "BTotal", "N"c, "Gross Particulars Total")
            GeneralFun.SetQueryFields(9, "BtotTax", "N"c, "Service Tax Value")
            GeneralFun.SetQueryFields(10, "BAddAmt", "N"c, "Add (if any)")
            GeneralFun.SetQueryFields(11, "BLessAmt", "N"c, "Less (if any)")
            GeneralFun.SetQueryFields(12, "BRndOff", "N"c, "Rounded Off")
            GeneralFun.SetQueryFields(13, "BNetAmt", "N"c, "Invoice Amount")
            GeneralFun.SetQueryFields(14, "RArea", "C"c, "Area")
            GeneralFun.SetQueryFields(15, "RCity", "C"c, "City")
            GeneralFun.SetQueryFields(16, "RecBnkNm", "C"c, "Bank Name")
            GeneralFun.SetQueryFields(17, "RecBrch", "C"c, "Branch")
            GeneralFun.SetQueryFields(18, "RecChqNo", "C"c, "Chque No.")
            GeneralFun.SetQueryFields(19, "ClrAmt", "N"c, "Recieved Amount")
            GeneralFun.SetQueryFields(20, "ClrSTax", "N"c, "Serv.Tax Recieved")
            GeneralFun.SetQueryFields(21, "NetDue", "N"c, "Net Due Amount")
        End If
        ' Clearing the rows first keeps each new row's index equal to the counter i used below.
        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()
        ' Only the first four characters of the selected year text are used; the value is then
        ' quoted and compared as text against BYear.
        SelYear = Mid(CmbSelYr.Text, 1, 4)

        Try
            ' An empty query string selects the default query, which joins each bill to its
            ' Assessee through PartyId, limits it to the company and year, and sorts by bill date
            ' then bill number.
            If GeneralFun.RetQueryStr = "" Then
                CmdStr = "Select A.Name,A.RArea,A.RCity,B.* from BillMast as B,Assessee as A where B.CmpId = " & GeneralFun.CompId & _
                " and A.TabId = B.PartyId and BYear = '" & SelYear & "' ORDER BY BDATE,BNo"
                BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                BCmd = New OleDbCommand(GeneralFun.RetQueryStr, MDIBill.MastCn)
            End If
            'Create the DataReader object.
            Try
                BDr = BCmd.ExecuteReader()
            Catch
                FrmQuery.ClearAllConditions()
                BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn)
                BDr = BCmd.ExecuteReader()
            End Try
            'Loop through the records
            i = 0
            While BDr.Read()
                DGrdLst.Rows.Add(1)
                ' A failure while reading any field leaves that row partly filled, but i is still
                ' advanced so later records go to their own rows.
                Try
                    DGrdLst.Rows(i).Cells("BDt").Value = GetDateInEntryFormat(BDr("BDate"), True)
                    DGrdLst.Rows(i).Cells("BNo").Value = BDr("BNo").ToString
                    DGrdLst.Rows(i).Cells("CustNm").Value = BDr("Name").ToString
                    DGrdLst.Rows(i).Cells("RecNo").Value = BDr("RecNo").ToString
                    ' A null receipt date shows as an empty cell rather than going through the
                    ' date formatter.
                    If IsDBNull(BDr("RecDt")) = False Then
                        DGrdLst.Rows(i).Cells("RecDt").Value = GetDateInEntryFormat(BDr("RecDt"), True)
                    Else
                        DGrdLst.Rows(i).Cells("RecDt").Value = ""
                    End If

                    DGrdLst.Rows(i).Cells("RecAmt").Value = BDr("RecAmt").ToString
                    ' The payment type is shown only when the bill number is not blank and the
                    ' receipt amount is above zero; Val turns blank or non-numeric text into 0, so
                    ' such rows keep an empty cell.
                    If BDr("BNo").ToString.Trim <> "" And Val(BDr("RecAmt").ToString) > 0 Then
                        ' PayTy 1 is shown as CHEQUE and every other value as CASH, matching the 1
                        ' or 2 written by the save handler.
                        If Val(BDr("PayTy").ToString) = 1 Then
                            DGrdLst.Rows(i).Cells("PayType").Value = "CHEQUE"
                        Else
                            DGrdLst.Rows(i).Cells("PayType").Value = "CASH"
                        End If
                    End If
                    DGrdLst.Rows(i).Cells("GrsTot").Value = BDr("BTotal").ToString
                    DGrdLst.Rows(i).Cells("TotTx").Value = BDr("BTotTax").ToString
                    DGrdLst.Rows(i).Cells("RndOff").Value = BDr("BRndOff").ToString
                    DGrdLst.Rows(i).Cells("AddOth").Value = BDr("BAddAmt").ToString
                    DGrdLst.Rows(i).Cells("LessOth").Value = BDr("BLessAmt").ToString
                    DGrdLst.Rows(i).Cells("NetTot").Value = BDr("BNetAmt").ToString
                    DGrdLst.Rows(i).Cells("RArea").Value = BDr("RArea").ToString
                    DGrdLst.Rows(i).Cells("RCity").Value = BDr("RCity").ToString
                    DGrdLst.Rows(i).Cells("RecBnkNm").Value = BDr("RecBnkNm").ToString
                    DGrdLst.Rows(i).Cells("RecBrch").Value = BDr("RecBrch").ToString
                    DGrdLst.Rows(i).Cells("RecChqNo").Value = BDr("RecChqNo").ToString
                    DGrdLst.Rows(i).Cells("RecDet").Value = BDr("RecDet").ToString
                    DGrdLst.Rows(i).Cells("CustId").Value = BDr("PartyId").ToString
                    ' TabId is kept as the raw value, not text, because the save handler reads it
                    ' back as the key of the record to update.
                    DGrdLst.Rows(i).Cells("TabId").Value = BDr("tabid")
                    DGrdLst.Rows(i).Cells("ClrAmt").Value = BDr("ClrAmt").ToString
                    DGrdLst.Rows(i).Cells("ClrSTax").Value = BDr("ClrSTax").ToString
                    DGrdLst.Rows(i).Cells("NetDue").Value = BDr("Netdue").ToString
                Catch
                End Try
                i = i + 1
            End While

            ' New, Modify and Remove are hidden in this receipt view, and Payment takes Remove's
            ' position.
            BtnNew.Visible = False
            BtnMod.Visible = False
            BtnRem.Visible = False
            BtnPayment.Left = BtnRem.Left
            ' Payment, the print buttons, the totals button and search are offered only when at
            ' least one row was loaded.
            If DGrdLst.Rows.Count > 0 Then
                BtnPayment.Enabled = True
                BtnPrnt.Enabled = True
                BtnTblPrnt.Enabled = True
                BtnShowTot.Visible = True
                TxtSearch.Enabled = True
            Else
                BtnPayment.Enabled = False
                BtnPrnt.Enabled = False
                BtnTblPrnt.Enabled = False
                BtnShowTot.Visible = False
                TxtSearch.Enabled = False
            End If
        Catch ex As Exception
            MsgBox("fillgrid : " & Err.Description)
        End Try
        DGrdLst.Focus()
    End Sub

    Private Sub BtnRecSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecSave.Click
        Dim TstId As Integer

        ' A current row is required; its hidden TabId identifies the BillMast record that receives
        ' the receipt.
        TstId = DGrdLst.Item("TabId", DGrdLst.CurrentRow.Index).Value
        ' Text values have their single quotes doubled before being placed in quotes, the date is
        ' converted to the system format inside # delimiters, and PayTy is stored as 1 for cheque
        ' or 2 otherwise. The bank, branch and cheque number are written whatever their enabled
        ' state.
        DBQuery(MDIBill.MastCn, "Update BillMast Set [RecNo] = '" & Replace(TxtRecNo.Text, "'", "''") & "',[RecDt] = #" & GetDateStrInSysFormat(TxtRecDt.Text) & _
                "#,[RecAmt] = " & TxtRecAmt.Value & ",[PayTy] = " & IIf(ChkRecChq.Checked = True, 1, 2) & _
                ",[RecBnkNm] = '" & Replace(TxtRecBnkNm.Text, "'", "''") & "',[RecBrch] = '" & Replace(TxtRecBrch.Text, "'", "''") & "',[RecChqNo] = '" & Replace(TxtChqNo.Text, "'", "''") & _
                "',[RecDet] = '" & Replace(TxtRecDetails.Text, "'", "''") & "' where Tabid = " & TstId, True)
        ' Reloading the grid shows the saved receipt; the back handler is then reused to hide the
        ' panel and re-enable the main panel.
        ReceiptFillGrid()
        BtnRecBack_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Undoes the panel state used while editing a receipt: the main panel is usable again and the
    ''' receipt panel hidden.
    ''' </summary>
    Private Sub BtnRecBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecBack.Click
        PnlMain.Enabled = True
        PnlRecpt.Visible = False
        DGrdLst.Focus()
    End Sub

    ''' <summary>
    ''' The bank name, branch and cheque number boxes can be edited only while the cheque option is
    ''' checked.
    ''' </summary>
    Private Sub ChkRecChq_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkRecChq.CheckedChanged
        TxtRecBnkNm.Enabled = ChkRecChq.Checked
        TxtRecBrch.Enabled = ChkRecChq.Checked
        TxtChqNo.Enabled = ChkRecChq.Checked
    End Sub

End Class
