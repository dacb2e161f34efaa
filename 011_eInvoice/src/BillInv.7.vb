' Manages the detail lines and payment entries of a bill shown on this form, all kept in tables
' reached through MDIBill.MastCn and tied to the current BId. Particulars are stored in BillDet,
' listed in DGrdCommDet, and entered through PnlComEnt. Adding a particular first saves an unsaved
' invoice so that BId exists. Each save, removal or exit recomputes the gross total from the
' database and then runs NetCal for tax, net amount and round-off. The payment button fills either
' the receipt panel or the payment panel from the list grid's current row. Help pickers pass a
' query, a connection string and target boxes to the shared BillHlp form.
Imports myTOOL.melraRel.myTextBox1
Imports myTOOL.melraRel.myDataGrid
Imports System.data.oledb
Imports myTOOL.melraRel


Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the columns only when ColAdd is True, and reloads rows only once the invoice is
    ''' saved (MastMod); otherwise the grid keeps its rows, and only the button states are
    ''' refreshed.
    ''' </summary>
    Sub FillDetGrd(Optional ByVal ColAdd As Boolean = False)
        Dim CrrRow As Integer
        If ColAdd = True Then
            If DGrdCommDet.Columns.Count > 0 Then
                DGrdCommDet.Columns.Clear()
            End If
            GrdColAdd(DGrdCommDet, "Pert", "Particulars", 300, True, True, True, True, True, False)
            GrdColAdd(DGrdCommDet, "FyAy", "", 30, True, True, False, True, True, False)
            GrdColAdd(DGrdCommDet, "YrDesc", "Year", 150, True, True, False, True, True, False)
            GrdColAdd(DGrdCommDet, "PertAmt", "Amount", 150, False, True, False, True, True, False)
            GrdColAdd(DGrdCommDet, "STxAppl", "Service Tax", 100, True, True, False, True, True, False)
            ' SelYr, PertId and DTabId carry the year code and the keys that CellEnter, save and
            ' remove read back from the current row.
            GrdColAdd(DGrdCommDet, "SelYr", "Sel. Year", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdCommDet, "PertId", "Id", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdCommDet, "DTabId", "Id", 100, True, False, False, False, True, False)
            FormSkin.DGridSkin(DGrdCommDet)
        End If
        If MastMod = True Then
            ' The join takes the particular's display name (Pert1) from BillPert through PertId,
            ' limited to this bill's BId.
            BDetCmd = New OleDbCommand("Select P.Pert1,D.* from BillDet as D,BillPert P WHERE P.TabId = D.PertId and BId = " & BId, MDIBill.MastCn)
            BDetDr = BDetCmd.ExecuteReader
            CrrRow = 0
            ' Rows are cleared before the loop so that CrrRow, starting at zero, matches the index
            ' of each added row.
            DGrdCommDet.Rows.Clear()
            Do While BDetDr.Read()
                DGrdCommDet.Rows.Add(1)
                DGrdCommDet("Pert", CrrRow).Value = BDetDr("Pert1").ToString
                DGrdCommDet("SelYr", CrrRow).Value = BDetDr("SelYr").ToString
                ' Year code 1 shows FY and 2 shows AY; 3 (the "other" choice saved by BtnCmSave)
                ' and any other value show an empty marker.
                Dim SelYr As Double = Val(BDetDr("SelYr").ToString)
                If SelYr = 1 Then
                    DGrdCommDet("FyAy", CrrRow).Value = "FY"
                ElseIf SelYr = 2 Then
                    DGrdCommDet("FyAy", CrrRow).Value = "AY"
                Else
                    DGrdCommDet("FyAy", CrrRow).Value = ""
                End If
                DGrdCommDet("YrDesc", CrrRow).Value = BDetDr("YrDesc").ToString
                DGrdCommDet("PertAmt", CrrRow).Value = BDetDr("PertAmt").ToString
                DGrdCommDet("STxAppl", CrrRow).Value = BDetDr("STxAppl").ToString
                DGrdCommDet("PertId", CrrRow).Value = BDetDr("PertId").ToString
                ' DTabId holds the BillDet row key, which modify and remove use to target the
                ' database row.
                DGrdCommDet("DTabId", CrrRow).Value = BDetDr("tabID").ToString
                CrrRow = CrrRow + 1
            Loop
            BDetCmd.Dispose()
            BDetDr.Close()
        End If
        ' Modify and Remove are enabled only when rows exist, so their handlers normally find a
        ' CurrentRow.
        If DGrdCommDet.Rows.Count > 0 Then
            BtnCmMod.Enabled = True
            BtnCmRem.Enabled = True
        Else
            BtnCmMod.Enabled = False
            BtnCmRem.Enabled = False
        End If
    End Sub
    Private Sub BtnCmAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCmAdd.Click
        ' An unsaved invoice is saved first so the detail rows have a BId, and MastMod then lets
        ' FillDetGrd load rows from the database.
        If MastMod = False Then
            SaveInvoice()
            MastMod = True
        End If
        ' CommMod False puts BtnCmSave in insert mode; the main panel stays disabled until
        ' BtnCmBack re-enables it.
        CommMod = False
        PnlMainEnt.Enabled = False
        PnlComEnt.Visible = True
        PnlComEnt.BringToFront()
        TxtPert.Text = ""
        TxtSTxAppl.Text = InvServAppl
        CmbPertYr.Text = ""
        TxtPertAmt.Text = 0
        RdFy.Checked = True
        TxtPert.Focus()
    End Sub

    Private Sub BtnCmMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCmMod.Click
        ' Modify loads no values here; it relies on DGrdCommDet_CellEnter having already copied
        ' the current row into the entry controls.
        CommMod = True
        PnlMainEnt.Enabled = False
        PnlComEnt.Visible = True
        PnlComEnt.BringToFront()
        TxtPert.Focus()
    End Sub

    ''' <summary>
    ''' Copies the current row into the entry panel each time a cell is entered, so the panel is
    ''' already filled when Modify is pressed.
    ''' </summary>
    Private Sub DGrdCommDet_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdCommDet.CellEnter
        Dim CrrRow As Integer
        If DGrdCommDet.Rows.Count > 0 Then
            CrrRow = DGrdCommDet.CurrentRow.Index
            ' Rows with no particular are skipped, which leaves the entry fields unchanged.
            If IsNothing(DGrdCommDet("Pert", CrrRow).Value) = False Then
                TxtPert.Text = DGrdCommDet("Pert", CrrRow).Value
                ' The stored code is text, and with late binding "1" and "2" match Case 1 and Case
                ' 2; anything else selects the other-year option.
                Select Case DGrdCommDet("SelYr", CrrRow).Value
                    Case 1 : RdFy.Checked = True
                    Case 2 : RdAy.Checked = True
                    Case Else : RdOth.Checked = True
                End Select
                TxtSTxAppl.Text = DGrdCommDet("STxAppl", CrrRow).Value
                CmbPertYr.Text = DGrdCommDet("YrDesc", CrrRow).Value
                TxtPertAmt.Text = DGrdCommDet("PertAmt", CrrRow).Value
                PertId.Text = DGrdCommDet("PertId", CrrRow).Value
            End If
        End If
    End Sub

    Private Sub BtnCmRem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCmRem.Click
        Dim CmDTabId As Integer
        If DGrdCommDet.Rows.Count > 0 Then
            CmDTabId = 0
            ' The BillDet key is read before the prompt, and the delete targets that single row.
            CmDTabId = DGrdCommDet("DTabId", DGrdCommDet.CurrentRow.Index).Value
            ' DefaultButton2 makes No the default answer, so pressing Enter keeps the row.
            If MsgBox("Would you like to remove details : " & DGrdCommDet("Pert", DGrdCommDet.CurrentRow.Index).Value & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                BDetCmd = New OleDbCommand("Delete * from BillDet WHERE TabId = " & CmDTabId, MDIBill.MastCn)
                BDetCmd.ExecuteNonQuery()
                BDetCmd.Dispose()
                ' The grid row is removed directly, without a reload, and then the gross and net
                ' totals are recomputed from the database.
                DGrdCommDet.Rows.Remove(DGrdCommDet.CurrentRow)
                TxtGrsTot_GotFocus(sender, e)
                DGrdCommDet.Focus()
            End If
        End If
    End Sub

    Private Sub BtnCmExt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCmExt.Click
        GrdFoc = False
        ' Gross is the database sum of PertAmt for this bill, not a sum of the grid, so it
        ' reflects every saved row.
        TxtGrsTot.Text = Val(GetValue(MDIBill.MastCn, "Select Sum(PertAmt) from BillDet where BId = " & BId, True))
        NetCal()
        TxtRem1.Focus()
    End Sub

    Private Sub BtnCmSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCmSave.Click
        Dim SelYr As Integer
        Dim CmDTabId As Integer
        If TxtPert.Text.Trim = "" Then
            MsgBox("Please enter any particular from the list !", MsgBoxStyle.Information)
            TxtPert.Focus()
            Exit Sub
        End If
        ' In add mode, a bare row holding only TabID and BID is inserted first, so add and modify
        ' share the single update below.
        If CommMod = False Then
            CmDTabId = GetNextId(MDIBill.MastCn, "BillDet", "")
            BDetCmd = New OleDbCommand("Insert Into BillDet (TabID,BID) Values (" & CmDTabId & "," & BId & ")", MDIBill.MastCn)
            BDetCmd.ExecuteNonQuery()
        Else
            ' In modify mode, the update targets the BillDet key of the grid's current row.
            CmDTabId = DGrdCommDet("DTabId", DGrdCommDet.CurrentRow.Index).Value
        End If
        ' Codes 1, 2 and 3 are the same values FillDetGrd decodes into FY, AY or blank.
        If RdFy.Checked = True Then
            SelYr = 1
        ElseIf RdAy.Checked = True Then
            SelYr = 2
        ElseIf RdOth.Checked = True Then
            SelYr = 3
        End If
        ' OleDb binds "?" placeholders by position, so the four AddWithValue calls must stay in
        ' the order PertDesc, YrDesc, STxAppl, PertId; their names are not used for matching.
        ' Amount and year code are placed into the text as numbers.
        BDetCmd = New OleDbCommand("Update BillDet Set PertDesc = ?,YrDesc = ?,STxAppl = ?" &
                                    ",PertAmt = " & TxtPertAmt.Value & ",SelYr = " & SelYr & ",PertId = ? where tabId = " & CmDTabId, MDIBill.MastCn)
        BDetCmd.Parameters.AddWithValue("@PertDesc", TxtPert.Text)
        BDetCmd.Parameters.AddWithValue("@YrDesc", CmbPertYr.Text)
        BDetCmd.Parameters.AddWithValue("@STxAppl", TxtSTxAppl.Text)
        BDetCmd.Parameters.AddWithValue("@PertId", PertId.Text)
        BDetCmd.ExecuteNonQuery()
        BDetCmd.Dispose()
        ' The rows are reloaded without rebuilding columns, the totals are refreshed, and the
        ' entry panel is closed through the Back handler.
        FillDetGrd(False)
        TxtGrsTot_GotFocus(sender, e)
        BtnCmBack_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Closing the entry panel with no rows left goes on to BtnCmExt_Click, which recomputes totals
    ''' and moves focus to the remarks.
    ''' </summary>
    Private Sub BtnCmBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCmBack.Click
        PnlComEnt.Visible = False
        PnlMainEnt.Enabled = True
        If DGrdCommDet.Rows.Count > 0 Then
            DGrdCommDet.Focus()
        Else
            BtnCmExt_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' One key handler serves the year combo, the three year radio buttons and CmbSelYr, passing
    ''' the key code to ContKyDwn.
    ''' </summary>
    Private Sub CmbPertYr_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbPertYr.KeyDown, RdAy.KeyDown, RdFy.KeyDown, RdOth.KeyDown, CmbSelYr.KeyDown
        ContKyDwn(sender, e.KeyCode)
    End Sub

    Private Sub TxtCustNm_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCustNm.GotFocus
        HlpVis(sender, True, False)
    End Sub

    Private Sub TxtCustNm_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCustNm.KeyDown
        If e.KeyCode = Keys.F1 Then BtnPrtyHlp_Click(sender, e)
    End Sub

    Private Sub TxtPert_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPert.GotFocus
        HlpVis(sender, True, False)
    End Sub
    Private Sub TxtPert_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPert.KeyDown
        If e.KeyCode = Keys.F1 Then BtnPertHlp_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Both picker text boxes show their help hint on focus and hide it on leaving, and F1 in
    ''' either opens its picker.
    ''' </summary>
    Private Sub TxtCustNm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCustNm.LostFocus, TxtPert.LostFocus
        HlpVis(sender, False, False)
    End Sub

    ''' <summary>
    ''' The customer query depends on SoftFlg. Two variants read the master connection, and the
    ''' MELVIZA variant reads a per-year Assesses.mdb instead; if no flag matches, no picker opens.
    ''' </summary>
    Private Sub BtnPrtyHlp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrtyHlp.Click
        If SoftFlg = EASYOFFICE Then
            ShowHelp(BillHlp.CUSTOMERHELP, "Select name,tabid from assessee order by Name", "Name", TxtCustNm, CustId, True)
        ElseIf SoftFlg = EASYGST Then
            ShowHelp(BillHlp.CUSTOMERHELP, "Select name,tabid,GSTIN from assessee order by Name", "Name", TxtCustNm, CustId, True)
        ElseIf SoftFlg = MELVIZA Then
            ShowHelp(BillHlp.CUSTOMERHELP, "Select aname,id from Assesses order by aName", "Name", TxtCustNm, CustId, False)
        End If
    End Sub

    ''' <summary>
    ''' Disables this form, loads the shared BillHlp fields with the query, connection, header,
    ''' target name box, id box and this form, and then shows BillHlp without waiting for it.
    ''' </summary>
    Sub ShowHelp(ByVal HlpFlg As Integer, ByVal FldQry As String, ByVal HeadTxt As String, ByVal TxtNm As myTOOL.melraRel.myTextbox1.VellenoTextbox, ByRef IdTxt As TextBox, ByVal GetMastStr As Boolean)
        Me.Enabled = False
        BillHlp.FlQryStr = FldQry
        If GetMastStr = True Then
            BillHlp.QryConStr = MDIBill.MastCn.ConnectionString
        Else
            ' The folder name is the first four characters of CmbSelYr's text, so that text must
            ' be at least four characters long or Substring throws.
            BillHlp.QryConStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\" & CmbSelYr.Text.Substring(0, 4) & "\Assesses.mdb"
        End If
        BillHlp.HlpFlg = HlpFlg
        BillHlp.ColHeadTxt = HeadTxt
        BillHlp.SetId = IdTxt
        BillHlp.TxtNm = TxtNm
        BillHlp.FrmNm = Me
        BillHlp.Show()

    End Sub

    Private Sub BtnPertHlp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPertHlp.Click
        ShowHelp(BillHlp.PARTICULARHELP, "Select Pert1,tabid from BillPert", "Particulars", TxtPert, PertId, True)
    End Sub

    Private Sub TxtGrsTot_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGrsTot.GotFocus
        ' Gross is recomputed from the database on every focus, so any value typed into TxtGrsTot
        ' is overwritten.
        Dim GrsAmt As Double = Val(GetValue(MDIBill.MastCn, "Select Sum(PertAmt) from BillDet where BId = " & BId, True))
        TxtGrsTot.Text = GrsAmt
        NetCal()
    End Sub

    ''' <summary>
    ''' Leaving any of the total or rate fields recomputes the net amount.
    ''' </summary>
    Private Sub TxtGrsTot_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtGrsTot.LostFocus, TxtRndOff.LostFocus, TxtNetAmt.LostFocus, TxtLess.LostFocus, TxtAdd.LostFocus, TxtTotTx.LostFocus, TxtSRt.LostFocus
        NetCal()
    End Sub

    ''' <summary>
    ''' Tax applies only to rows whose STxAppl is 'YES'. Net is gross plus tax plus additions minus
    ''' deductions, then rounded to a whole amount.
    ''' </summary>
    Sub NetCal()
        Dim STAmt As Double = 0.0
        STAmt = Val(GetValue(MDIBill.MastCn, "Select Sum(PertAmt) from BillDet where STxAppl = 'YES' and BId = " & BId, True))
        ' For example, a taxable sum of 1000 at rate 18 gives a tax of 180.
        TxtTotTx.Text = STAmt * Val(TxtSRt.Text) / 100
        TxtTotTx.Text = BillPrnt.Transform(TxtTotTx.Text, "99999999999.99")
        TxtNetAmt.Text = TxtGrsTot.Value + TxtTotTx.Value + TxtAdd.Value - TxtLess.Value
        Dim NtVar As String = BillPrnt.Transform(TxtNetAmt.Value, "99999999999.99")
        ' Takes the last two characters of the formatted net, which are taken to be its two
        ' decimal digits.
        NtVar = NtVar.ToString.Substring(NtVar.ToString.Length - 2)
        ' Below 50 rounds down and 50 or more rounds up. For example, 1234.37 gives -0.37 and a
        ' net of 1234.00, while 1234.60 gives 0.40 and a net of 1235.00; zero decimals give no
        ' round-off.
        If Val(NtVar) > 0 Then
            If Val(NtVar) < 50 Then
                TxtRndOff.Text = -Val(NtVar) / 100
            Else
                TxtRndOff.Text = 1 - (Val(NtVar) / 100)
            End If
        Else
            TxtRndOff.Text = 0
        End If
        TxtRndOff.Text = BillPrnt.Transform(TxtRndOff.Text, "99999999999.99")
        TxtNetAmt.Text = TxtNetAmt.Value + TxtRndOff.Value
    End Sub

    Private Sub TxtBDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtBDate.LostFocus
        ' The check only sets IsGSTFlag and never clears it, so once it is set, the GST labels and
        ' rate stay for later dates too.
        If IsDateBetween(TxtBDate.Text, "01/07/2017", "01/07/2025", True) = True Then
            IsGSTFlag = True
        End If
        If IsGSTFlag = True Then
            ' The rate is read from COMPDET only when the field is zero, so a rate the user has
            ' entered is kept.
            If TxtSRt.Value = 0 Then TxtSRt.Text = GetValue(MDIBill.MastCn, "Select GSTRATE from COMPDET WHERE TabId = " & CompId, True)
            Label13.Text = "GST Applicable ?"
            Label7.Text = "GST"
        Else
            If TxtSRt.Value = 0 Then TxtSRt.Text = GetValue(MDIBill.MastCn, "Select SERVRT from COMPDET WHERE TabId = " & CompId, True)
            Label13.Text = "SERVICE TAX APPLICABLE ?"
            Label7.Text = "SERV. TAX"
        End If
        NetCal()
    End Sub

    Private Sub BtnPayment_Click(sender As Object, e As EventArgs) Handles BtnPayment.Click
        ' In receipt-register mode, the receipt panel is filled from the list grid's current row,
        ' and BId switches to that row's key.
        If EntType = RECEIPTREG Then
            PnlMain.Enabled = False
            PnlRecpt.Visible = True
            PnlRecpt.BringToFront()
            BId = DGrdLst("TabId", DGrdLst.CurrentRow.Index).Value
            TxtRecNo.Text = DGrdLst("RecNo", DGrdLst.CurrentRow.Index).Value
            TxtRecDt.Text = Convert.ToString(DGrdLst("RecDt", DGrdLst.CurrentRow.Index).Value)
            TxtRecAmt.Text = DGrdLst("RecAmt", DGrdLst.CurrentRow.Index).Value
            ' The cheque box is ticked only when PayType is exactly "CHEQUE".
            ChkRecChq.Checked = IIf(DGrdLst("PayType", DGrdLst.CurrentRow.Index).Value = "CHEQUE", True, False)
            TxtRecBnkNm.Text = DGrdLst("RecBnkNm", DGrdLst.CurrentRow.Index).Value
            TxtRecBrch.Text = DGrdLst("RecBrch", DGrdLst.CurrentRow.Index).Value
            TxtChqNo.Text = DGrdLst("RecChqNo", DGrdLst.CurrentRow.Index).Value
            TxtRecDetails.Text = DGrdLst("RecDet", DGrdLst.CurrentRow.Index).Value
            TxtRecNo.Focus()
        Else
            PnlMain.Enabled = False
            PnlPayment.Visible = True
            PnlPayment.BringToFront()
            BId = DGrdLst("TabId", DGrdLst.CurrentRow.Index).Value
            ' The list shows "Cleared" for cleared bills; this form stores that as YES or NO.
            TxtClrB.Text = IIf(DGrdLst("BClr", DGrdLst.CurrentRow.Index).Value = "Cleared", "YES", "NO")
            FillPayDet(True)
            If DGrdPay.Rows.Count > 0 Then
                DGrdPay.Focus()
            Else
                ' With no payments recorded, the new-payment entry opens directly.
                BtnPayNew_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Columns are rebuilt only when ColAdd is True, but rows are always reloaded from ClrBillDet
    ''' for the current BId while the cleared totals are accumulated.
    ''' </summary>
    Sub FillPayDet(Optional ByVal ColAdd As Boolean = False)
        Dim CrrRow As Integer
        If ColAdd = True Then
            If DGrdPay.Columns.Count > 0 Then
                DGrdPay.Columns.Clear()
            End If
            GrdColAdd(DGrdPay, "PayDt", "Invoice Date", 168, True, True, True, True, True, False)
            GrdColAdd(DGrdPay, "PayAmt", "Amount", 120, False, True, False, True, True, False)
            GrdColAdd(DGrdPay, "PaySTax", "Serv. Tax", 120, False, True, False, True, True, False)
            GrdColAdd(DGrdPay, "PaySTxAuto", "Auto", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdPay, "PayId", "Id", 100, True, False, False, False, True, False)
            FormSkin.DGridSkin(DGrdPay)
        End If
        If DGrdPay.Rows.Count > 0 Then
            DGrdPay.Rows.Clear()
        End If
        BDetCmd = New OleDbCommand("Select * from ClrBillDet WHERE BId = " & BId, MDIBill.MastCn)
        BDetDr = BDetCmd.ExecuteReader
        CrrRow = 0
        ' The totals are reset before the loop so a reload does not add to the old sums. For
        ' example, rows of 500/90 and 300/54 give 800 and 144.
        TxtClrAmt.Text = 0
        TxtClrSTax.Text = 0
        Do While BDetDr.Read()
            DGrdPay.Rows.Add(1)
            DGrdPay("PayDt", CrrRow).Value = GetDateInEntryFormat(BDetDr("ClrDt"), True)
            DGrdPay("PayAmt", CrrRow).Value = BDetDr("ClrAmt")
            DGrdPay("PaySTax", CrrRow).Value = BDetDr("ClrSTax")
            DGrdPay("PaySTxAuto", CrrRow).Value = BDetDr("STxAuto").ToString
            DGrdPay("PayId", CrrRow).Value = BDetDr("Tabid")
            TxtClrAmt.Text = TxtClrAmt.Value + BDetDr("ClrAmt")
            TxtClrSTax.Text = TxtClrSTax.Value + BDetDr("ClrSTax")
            CrrRow = CrrRow + 1
        Loop
        BDetDr.Close()
        BDetCmd.Dispose()
        If DGrdPay.Rows.Count > 0 Then
            BtnPayMod.Enabled = True
            BtnPayRem.Enabled = True
        Else
            BtnPayMod.Enabled = False
            BtnPayRem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' New-payment mode sets PayMod False, clears the entry fields and resets the cleared flag to
    ''' NO.
    ''' </summary>
    Private Sub BtnPayNew_Click(sender As Object, e As EventArgs) Handles BtnPayNew.Click
        PayMod = False
        PnlPayGrd.Enabled = False
        PnlPayDet.Visible = True
        PnlPayDet.BringToFront()
        TxtPayDt.Text = ""
        TxtPayAmt.Text = 0
        TxtPaySTax.Text = 0
        TxtClrB.Text = "NO"
        TxtPayDt.Focus()
    End Sub
    ''' <summary>
    ''' Modify sets PayMod True but does not load any row values into the payment fields here.
    ''' </summary>
    Private Sub BtnPayMod_Click(sender As Object, e As EventArgs) Handles BtnPayMod.Click
        PayMod = True
        PnlPayGrd.Enabled = False
        PnlPayDet.Visible = True
        PnlPayDet.BringToFront()
        TxtPayDt.Focus()
    End Sub
End Class
