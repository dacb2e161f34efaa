' The invoice list screen of this form. FillGridInv optionally rebuilds the list grid's columns
' and the query-field table, then reads invoices joined to their customer rows into the grid. It
' runs either a default command it builds itself or the filter string that the shared query form
' returns through RetQueryStr. The New and Modify handlers swap the list panel for the entry panel
' and set MastMod to tell the entry code which mode it is in. Remove deletes one invoice's rows
' from three tables, and the Query handler passes the current command text to the query form.
Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pass ColAdd as True to rebuild the columns and the query-field table; with False the
    ''' existing columns stay and only the rows are reloaded.
    ''' </summary>
    Public Sub FillGridInv(Optional ByVal ColAdd As Boolean = False)
        Dim ShowAll As Boolean
        If ColAdd = True Then
            If DGrdLst.Columns.Count > 0 Then DGrdLst.Columns.Clear()
            ' The first column is the selection checkbox; each row's value is copied from ChkAll
            ' when rows are loaded.
            GeneralFun.GrdColAdd(DGrdLst, "Sel", " ", 30, True, True, False, False, False, True)
            GeneralFun.GrdColAdd(DGrdLst, "BYear", "F.Year", 40, True, True, True, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "BDt", "Date", 70, True, True, True, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "BNo", "Invoice No", 70, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "CustNm", "Name", 150, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "GrsTot", "Gross Particulars Total", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "TotTx", "Service Tax Value", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "AddOth", "Add (if any)", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "LessOth", "Less (if any)", 70, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RndOff", "Round Off", 50, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "NetTot", "Invoice Amount", 80, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "BClr", "Payment Status", 60, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "ClrAmt", "Clear Invoice Amount", 80, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "ClrSTax", "Clear Service Tax Value", 80, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "STxRate", "Service Tax Rate", 60, False, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RArea", "Area", 100, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "RCity", "City", 100, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "CmpId", "Comp-Id", 100, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "CmpName", "Company Name", 100, True, True, False, True, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "Rem1", "Remark1", 100, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "Rem2", "Remark2", 100, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "CustId", "Cust. Id", 100, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "NetDue", "Net Due Amount", 80, True, False, False, False, True, False)
            GeneralFun.GrdColAdd(DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)
            DGrdLst.Columns("Sel").Resizable = DataGridViewTriState.False
            ' A frozen DataGridView column keeps itself and every column to its left in view
            ' during horizontal scrolling, so Sel through CustNm stay visible.
            DGrdLst.Columns("CustNm").Frozen = True
            FormSkin.DGridSkin(DGrdLst)
            ' QryColArr gets one slot per grid column with three fields each; the SetQueryFields
            ' calls fill slots 1 to 19 by index, so their call order does not matter. They use
            ' database field names such as Bdate and Name rather than the grid column names.
            ReDim QryColArr(DGrdLst.Columns.Count - 1, 2)
            SetQueryFields(1, "BYear", "C", "F.Year")
            SetQueryFields(2, "Bdate", "D", "Date")
            SetQueryFields(3, "BNo", "C", "Invoice No")
            SetQueryFields(4, "Name", "C", "Name")
            SetQueryFields(5, "BTotal", "N", "Gross Particulars Total")
            SetQueryFields(6, "BtotTax", "N", "Service Tax Value")
            SetQueryFields(7, "BAddAmt", "N", "Add (if any)")
            SetQueryFields(8, "BLessAmt", "N", "Less (if any)")
            SetQueryFields(9, "BRndOff", "N", "Rounded Off")
            SetQueryFields(10, "BNetAmt", "N", "Invoice Amount")
            SetQueryFields(11, "ClrB", "N", "Payment Status (1. Clear, 2. Partly, 3. Due)")
            SetQueryFields(12, "ClrAmt", "N", "Clear Amount")
            SetQueryFields(13, "ClrSTax", "N", "Clear S.Tax")
            SetQueryFields(14, "BSTxRate", "N", "Rate")
            SetQueryFields(15, "RArea", "C", "Area")
            SetQueryFields(16, "RCity", "C", "City")
            SetQueryFields(19, "CmpId", "N", "Company Id")
            SetQueryFields(17, "Rem1", "C", "Remark-1")
            SetQueryFields(18, "Rem2", "C", "Remark-2")
        End If
        ShowAll = False
        ' The question is asked on every reload, but the answer only affects the default command.
        ' Yes drops the company filter.
        If MsgBox("Show Detail of All companies ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then ShowAll = True
        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()
        Dim FinYear As Integer = Mid(CmbSelYr.Text, 1, 4)
        Dim i As Integer
        Try
            ' An empty RetQueryStr means no filter is active. Sorting by VAL(BNO) orders invoice
            ' numbers numerically, so 10 comes after 9 rather than after 1.
            If RetQueryStr = "" Then
                If ShowAll = True Then
                    CmdStr = "Select A.Name,A.RArea,A.RCity,B.* from BillMast as B,Assessee as A where A.TabId = B.PartyId ORDER BY BDATE, VAL(BNO)"
                Else
                    CmdStr = "Select A.Name,A.RArea,A.RCity,B.* from BillMast as B,Assessee as A where B.CmpId = " & CompId & " and A.TabId = B.PartyId ORDER BY BDATE, VAL(BNO)"
                End If
                BCmd = New OleDb.OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                ' Example: a filter containing "ClrB = 2" is run as "ClrB = 'NO' and ClrAmt > 0",
                ' which selects partly paid invoices.
                RetQueryStr = RetQueryStr.Replace("ClrB = 1", "ClrB = 'YES'")
                RetQueryStr = RetQueryStr.Replace("ClrB = 2", "ClrB = 'NO' and ClrAmt > 0")
                RetQueryStr = RetQueryStr.Replace("ClrB = 3", "ClrB = 'NO' and ClrAmt = 0")
                BCmd = New OleDb.OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            Try
                ' If the command fails, the query form's conditions are cleared and CmdStr is run
                ' instead. A second failure falls through to the outer message box.
                BDr = BCmd.ExecuteReader
            Catch
                FrmQuery.ClearAllConditions()
                BCmd = New OleDb.OleDbCommand(CmdStr, MDIBill.MastCn)
                BDr = BCmd.ExecuteReader
            End Try
            i = 0
            Do While (BDr.Read)
                ' The rows were cleared above, so the row just added is always at index i.
                DGrdLst.Rows.Add(1)
                DGrdLst.Rows(i).Cells("BDt").Value = GetDateInEntryFormat(BDr("BDate"), True)
                DGrdLst.Rows(i).Cells("BYear").Value = BDr("BYear")
                DGrdLst.Rows(i).Cells("BNo").Value = BDr("BNo")
                ' ClrB of YES shows Cleared. Otherwise a positive NetDue shows Partly when ClrAmt
                ' is above zero, for example NetDue 500 and ClrAmt 200, and Due when ClrAmt is
                ' zero. A NetDue of zero or less leaves the cell empty.
                Select Case BDr("ClrB").ToString
                    Case "YES"
                        DGrdLst.Rows(i).Cells("BClr").Value = "Cleared"
                    Case Else
                        If Val(BDr("NetDue").ToString) > 0 Then
                            If Val(BDr("ClrAmt").ToString) > 0 Then
                                DGrdLst.Rows(i).Cells("BClr").Value = "Partly"
                            Else
                                DGrdLst.Rows(i).Cells("BClr").Value = "Due"
                            End If
                        End If
                End Select
                DGrdLst.Rows(i).Cells("CustNm").Value = BDr("Name").ToString
                DGrdLst.Rows(i).Cells("GrsTot").Value = BDr("BTotal").ToString
                DGrdLst.Rows(i).Cells("TotTx").Value = BDr("BTotTax").ToString
                DGrdLst.Rows(i).Cells("RndOff").Value = BDr("BRndOff").ToString
                DGrdLst.Rows(i).Cells("AddOth").Value = BDr("BAddAmt").ToString
                DGrdLst.Rows(i).Cells("LessOth").Value = BDr("BLessAmt").ToString
                DGrdLst.Rows(i).Cells("NetTot").Value = BDr("BNetAmt").ToString
                DGrdLst.Rows(i).Cells("ClrAmt").Value = BDr("ClrAmt").ToString
                DGrdLst.Rows(i).Cells("ClrSTax").Value = BDr("ClrSTax").ToString
                DGrdLst.Rows(i).Cells("STxRate").Value = BDr("BSTxRate").ToString
                DGrdLst.Rows(i).Cells("RArea").Value = BDr("RArea").ToString
                DGrdLst.Rows(i).Cells("RCity").Value = BDr("RCity").ToString
                DGrdLst.Rows(i).Cells("Rem1").Value = BDr("Rem1").ToString
                DGrdLst.Rows(i).Cells("Rem2").Value = BDr("Rem2").ToString
                DGrdLst.Rows(i).Cells("CustId").Value = BDr("PartyId").ToString
                DGrdLst.Rows(i).Cells("NetDue").Value = BDr("NetDue").ToString
                DGrdLst.Rows(i).Cells("TabId").Value = BDr("tabid")
                DGrdLst.Rows(i).Cells("Sel").Value = ChkAll.Checked
                ' Only Cleared rows are shaded, so a leftover due amount stands out.
                If DGrdLst.Rows(i).Cells("BClr").Value = "Cleared" Then DGrdLst.Rows(i).DefaultCellStyle.BackColor = Color.Honeydew
                ' The company id and name are read inside their own Try, so a failed lookup leaves
                ' those two cells blank without stopping the loop; the name is fetched with one
                ' query per row.
                Try
                    DGrdLst.Rows(i).Cells("CmpId").Value = BDr("CmpId").ToString
                    DGrdLst.Rows(i).Cells("CmpName").Value = GetValue(MDIBill.MastCn, "SELECT NAME FROM COMPDET WHERE TABID=" & BDr("CmpId"), True)
                Catch
                End Try
                i = i + 1
            Loop
            ' After a load, the list can be printed as a table and totalled.
            BtnPrnt.Visible = False
            BtnTblPrnt.Enabled = True
            BtnShowTot.Visible = True
        Catch
            MsgBox("fillgrid : " & Err.Description)
        End Try
        DGrdLst.Focus()
    End Sub

    ''' <summary>
    ''' A new invoice: MastMod False marks the entry as an addition, and the cleared fields are
    ''' seeded with the next invoice number and today's date.
    ''' </summary>
    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        MastMod = False
        FillDetGrd(True)
        PnlMain.Visible = False
        PnlEntry.Visible = True
        PnlMainEnt.Enabled = True
        PnlComEnt.Visible = False
        ClearText(Me, PnlEntry)
        TxtBNo.Text = GetNewInvNumber()
        TxtBDate.Text = GetDateInEntryFormat(Today.Date, True)
        TxtBDate.Focus()
    End Sub
    ''' <summary>
    ''' When InvAutoNumber is YES, the number is one more than the highest numeric BNo for the
    ''' current company and the financial year taken from the first four characters of CmbSelYr. For
    ''' example, a highest number of 41 gives 42. When auto numbering is off, the result is always
    ''' 1.
    ''' </summary>
    Function GetNewInvNumber()
        Dim NewInvNo As String = 1
        If InvAutoNumber = "YES" Then
            Dim FinYear As Integer = Mid(CmbSelYr.Text, 1, 4)
            NewInvNo = Val(GetValue(MDIBill.MastCn, "Select Max(Val(BNo)) from BillMast where CMPID = " & CompId & " AND BYear = '" & FinYear & "'", True))
            NewInvNo = Val(NewInvNo) + 1
        End If
        Return NewInvNo
    End Function
    ''' <summary>
    ''' Modification sets MastMod True and, unlike BtnNew, neither clears the entry fields nor
    ''' assigns a number; the detail grid is filled the same way.
    ''' </summary>
    Private Sub BtnMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMod.Click
        MastMod = True
        FillDetGrd(True)
        PnlMain.Visible = False
        PnlEntry.Visible = True
        PnlMainEnt.Enabled = True
        PnlComEnt.Visible = False
        TxtBDate.Focus()
    End Sub
    ''' <summary>
    ''' The confirmation defaults to No. The invoice is deleted from BillMast by TabId and from
    ''' BillDet and ClrBillDet by BId, and then its grid row is removed. The list buttons are then
    ''' enabled or disabled depending on whether any rows remain.
    ''' </summary>
    Private Sub BtnRem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRem.Click
        If DGrdLst.Rows.Count > 0 Then
            If MsgBox("Would you like to remove Inovoice No : " & DGrdLst("BNo", DGrdLst.CurrentRow.Index).Value, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                Dim BId As Integer = DGrdLst("TabId", DGrdLst.CurrentRow.Index).Value
                DBQuery(MDIBill.MastCn, "Delete * from BillMast where TabId = " & BId, True)
                DBQuery(MDIBill.MastCn, "Delete * from BillDet where BId = " & BId, True)
                DBQuery(MDIBill.MastCn, "Delete * from ClrBillDet where BId = " & BId, True)
                DGrdLst.Rows.Remove(DGrdLst.CurrentRow)
                If DGrdLst.Rows.Count > 0 Then
                    BtnMod.Enabled = True : BtnRem.Enabled = True : BtnPayment.Enabled = True : BtnPrnt.Enabled = True : BtnTblPrnt.Enabled = True : BtnShowTot.Visible = True : TxtSearch.Enabled = True
                Else
                    BtnMod.Enabled = False : BtnRem.Enabled = False : BtnPayment.Enabled = False : BtnPrnt.Enabled = False : BtnTblPrnt.Enabled = False : BtnShowTot.Visible = False : TxtSearch.Enabled = False
                End If
                DGrdLst.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The query form receives this form and the current command text, and its result comes back
    ''' through RetQueryStr. Show is non-modal, so the operator restriction below is applied after
    ''' the form opens.
    ''' </summary>
    Private Sub BtnQry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQry.Click
        Try
            FrmQuery.Qfrm = Me
            queryStr = CmdStr
            FrmQuery.Show()
            If DGrdLst.Rows.Count > 0 Then
                Try
                    If DGrdLst.CurrentCell.ColumnIndex = DGrdLst.Columns("BClr").Index Then
                        FrmQuery.cbo_operator.Items.Clear()
                        FrmQuery.cbo_operator.Items.Add("=")
                        FrmQuery.cbo_operator.Text = "="
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, "QUERY ERROR")
        End Try
    End Sub

End Class
