' Runs the payment sub-panel and the list-grid actions of the bill form. Entering a payment row
' copies its values into the edit fields. Saving inserts or updates a ClrBillDet row and reloads
' the payment grid, and removing deletes one. Exit writes the cleared totals back to BillMast and
' refreshes the list. PayBk, PayMod, BId and EntType are form state shared with the rest of the
' class. PayBk makes exit a two-step action, and the print buttons need at least one ticked "Sel"
' row.
Imports System.Data.OleDb
Imports myTOOL.melraRel

Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    Private Sub DGrdPay_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdPay.CellEnter
        Dim Rowind As Integer
        If DGrdPay.Rows.Count > 0 Then
            Rowind = DGrdPay.CurrentRow.Index
            TxtPayDt.Text = Convert.ToString(DGrdPay.Item("PayDt", Rowind).Value)
            TxtPayAmt.Text = DGrdPay.Item("PayAmt", Rowind).Value
            TxtPaySTax.Text = DGrdPay.Item("PaySTax", Rowind).Value
            ' A stored "1" turns auto tax on and any other value turns it off. When the state
            ' changes, ChkSTxAuto_CheckedChanged runs and may recompute TxtPaySTax from TxtPayAmt.
            ChkSTxAuto.Checked = IIf(DGrdPay.Item("PaySTxAuto", Rowind).Value = "1", True, False)
        End If
    End Sub

    Private Sub BtnPayRem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPayRem.Click
        Dim PayTabId As Integer
        If DGrdPay.Rows.Count > 0 Then
            PayTabId = DGrdPay.Item("PayId", DGrdPay.CurrentRow.Index).Value
            ' The database row is deleted before the grid row, because the PayId is read from the
            ' current grid row.
            DBQuery(MDIBill.MastCn, "Delete * from ClrBillDet WHERE TabId = " & PayTabId, True)
            DGrdPay.Rows.Remove(DGrdPay.CurrentRow)
            ' Remove and modify stay enabled only while at least one payment row remains.
            If DGrdPay.Rows.Count > 0 Then
                BtnPayRem.Enabled = True
                BtnPayMod.Enabled = True
            Else
                BtnPayRem.Enabled = False
                BtnPayMod.Enabled = False
            End If
            DGrdPay.Focus()
        End If
    End Sub

    Private Sub BtnPayExt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPayExt.Click
        Dim DblNetDue, DblNetSTxDue As Double
        ' The first click, with PayBk False, only arms PayBk and moves focus to TxtClrB so the
        ' cleared flag can be checked. The second click commits the totals and closes the panel.
        If PayBk Then
            PnlMain.Enabled = True
            PnlPayment.Visible = False
            ' Outstanding amounts are invoice totals minus cleared totals. For example, an invoice
            ' of 1000 with 600 cleared gives a NetDue of 400.
            DblNetDue = TxtInvTotAmt.Value - TxtClrAmt.Value
            DblNetSTxDue = TxtTotServTx.Value - TxtClrSTax.Value
            'Update ClrB From TxtClrB.Text
            DBQuery(MDIBill.MastCn, "Update BillMast Set [ClrB] = '" & TxtClrB.Text.Replace("'", "''") & "',[ClrAmt] = " & TxtClrAmt.Value & ",[ClrSTax] = " & TxtClrSTax.Value & ",[NetDue] = " & DblNetDue & ",[NetSTxDue] = " & DblNetSTxDue & " where TabId = " & BId, True)
            ' A bill whose net due reaches exactly 0 is forced to ClrB 'YES' even when the user
            ' left it "NO".
            If DblNetDue = 0 And TxtClrB.Text = "NO" Then
                DBQuery(MDIBill.MastCn, "Update BillMast Set [ClrB] = 'YES' where Tabid = " & BId, True)
            End If

            Dim SellSrNo As String
            ' The bill number is kept before the grid is refilled so SetGrdCurrRowPos can put the
            ' cursor back on the same bill.
            SellSrNo = DGrdLst.Item("BNo", DGrdLst.CurrentRow.Index).Value
            If EntType = BILLINVOICE Then
                FillGrid(False)
            ElseIf EntType = OUTSTANDINGREG Then
                RegFillGrid(False)
            End If
            PayBk = False
            SetGrdCurrRowPos(TxtSearch, DGrdLst, "BNo", SellSrNo)
        Else
            PayBk = True
            TxtClrB.Focus()
        End If
    End Sub

    Private Sub BtnPaySave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPaySave.Click
        Dim PayTabId As Integer
        ' A payment with both amount and tax at 0 is refused and nothing is written.
        If TxtPayAmt.Value = 0 And TxtPaySTax.Value = 0 Then
            MsgBox("Please Enter received amount !", MsgBoxStyle.Information)
            TxtPayAmt.Focus()
            Exit Sub            ' Exit Without Save
        End If

        If Not PayMod Then
            ' A new payment is inserted with only its keys. The shared update below then fills the
            ' fields, so new and modified payments go through the same statement.
            PayTabId = GetNextId(MDIBill.MastCn, "ClrBillDet", "")
            DBQuery(MDIBill.MastCn, "Insert Into ClrBillDet (TabId,BId) Values (" & PayTabId & "," & BId & ")", True)
        Else
            PayTabId = DGrdPay.Item("PayId", DGrdPay.CurrentRow.Index).Value
        End If

        ' The date is wrapped in # as a date literal, and STxAuto is stored as 1 or 0.
        DBQuery(MDIBill.MastCn, "Update ClrBillDet Set [ClrDt] = #" & GetDateStrInSysFormat(TxtPayDt.Text) & "#" & ",[ClrAmt] = " & TxtPayAmt.Value & ",[ClrSTax] = " & TxtPaySTax.Value & ",[STxAuto] = " & IIf(ChkSTxAuto.Checked, 1, 0) & " where Tabid = " & PayTabId, True)
        FillPayDet(False)
        ' Returning to the grid also closes the whole payment panel when no payments are left,
        ' through BtnPayBack_Click calling BtnPayExt_Click.
        BtnPayBack_Click(sender, e)
    End Sub

    Private Sub BtnPayBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPayBack.Click
        PnlPayGrd.Enabled = True
        PnlPayDet.Visible = False
        If DGrdPay.Rows.Count > 0 Then
            DGrdPay.Focus()
        Else
            BtnPayExt_Click(sender, e)
        End If
    End Sub

    Private Sub ChkAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkAll.CheckedChanged
        For Strow As Integer = 0 To DGrdLst.Rows.Count - 1
            ' Ticks or unticks every row of the list to match ChkAll.
            DGrdLst.Item("Sel", Strow).Value = ChkAll.Checked
        Next
    End Sub

    Private Sub BtnPrnt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrnt.Click
        If AnyRowSel(True) Then
            Me.Enabled = False
            If EntType = RECEIPTREG Then
                SourceReport = RECEIPTFORMAT
            Else
                SourceReport = BILLFORMAT
            End If
            PrintOpt.EnbFrmNm = Me
            PrintOpt.Show()
        Else
            DGrdLst.Focus()
        End If
    End Sub


    Private Sub TxtSTxAppl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSTxAppl.KeyPress, TxtClrB.KeyPress
        YesNoKeyCheck(sender, e)
    End Sub

    ''' <summary>
    ''' Returns True at the first ticked "Sel" row. Otherwise it shows the message and returns
    ''' False.
    ''' </summary>
    Public Function AnyRowSel(Optional ByVal MsgFlg As Boolean = True) As Boolean
        Dim Strow As Integer
        For Strow = 0 To DGrdLst.Rows.Count - 1
            If DGrdLst.Item("Sel", Strow).Value = True Then
                Return True
            End If
        Next
        MsgBox("Please Select any Assessee for print !", MsgBoxStyle.Information, "Assessee not Selected")
        Return False
    End Function

    Private Sub BtnTblPrnt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTblPrnt.Click
        Dim PathName As String
        If AnyRowSel(True) Then
            Me.Enabled = False
            PrintColSet.DGrdCom = DGrdLst
            PrintColSet.EnblFrm = Me
            ' The report-layout folder is chosen by EntType. Types not listed leave FilePath
            ' unassigned here.
            PathName = EXEPATH + "\PreRep\BillReg"

            Select Case EntType
                Case BILLINVOICE
                    PrintColSet.FilePath = PathName + "\InvReg"
                Case OUTSTANDINGREG
                    PrintColSet.FilePath = PathName + "\OutStReg"
                Case SERVTAXREG
                    PrintColSet.FilePath = PathName + "\ServTxReg"
                Case RECEIPTREG
                    PrintColSet.FilePath = PathName + "\ReceiptReg"
                Case GSTTAXREG
                    PrintColSet.FilePath = PathName + "\GSTTxReg"

            End Select
            PrintColSet.MdiParent = MDIBill
            PrintColSet.Show()
        Else
            DGrdLst.Focus()
        End If
    End Sub


    Private Sub BtnShowTot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnShowTot.Click
        Dim Strow As Integer
        Dim DblTotAmt, DblAmt As Double
        Dim MsgMsg As String

        DblTotAmt = 0
        For Strow = 0 To DGrdLst.Rows.Count - 1
            ' Sums the column of the current cell over all rows. Val turns non-numeric text into
            ' 0, so "10", "abc" and "5.5" total 15.5.
            DblAmt = Val(DGrdLst.Item(DGrdLst.CurrentCell.ColumnIndex, Strow).Value)
            DblTotAmt += DblAmt
        Next
        MsgMsg = "Total of " & DGrdLst.Columns(DGrdLst.CurrentCell.ColumnIndex).HeaderText & " is : " & DblTotAmt
        MsgBox(MsgMsg, MsgBoxStyle.Information, "Total")
    End Sub

    Private Sub TxtPayAmt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPaySTax.LostFocus, TxtPayAmt.LostFocus, TxtPayDt.LostFocus
        Dim DblBAmt, DblTotTx As Double
        If ChkSTxAuto.Checked Then
            DblBAmt = DGrdLst.Item("NetTot", DGrdLst.CurrentRow.Index).Value
            DblTotTx = DGrdLst.Item("TotTx", DGrdLst.CurrentRow.Index).Value
            ' Tax is taken in the same proportion as on the selected bill. For example, with
            ' NetTot 1180 and TotTx 180, a payment of 590 gives 590 × 180/1180 = 90.
            TxtPaySTax.Text = CStr(TxtPayAmt.Value() * (DblTotTx / DblBAmt))
            ' The result is reformatted to two decimals.
            TxtPaySTax.Text = Transform(TxtPaySTax.Value(), "999999999.99")
        End If
    End Sub

    Private Sub DGrdCommDet_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGrdCommDet.GotFocus
        ' GrdFoc marks that the detail grid is in use.
        GrdFoc = True
    End Sub
    Private Sub DGrdCommDet_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGrdCommDet.LostFocus
        ' GrdFoc stays True when focus moves to BtnPertDet, so that button still sees the grid as
        ' active.
        If Not BtnPertDet.Focused Then
            GrdFoc = False
        End If
    End Sub


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Party analysis closes the form outright, and every other mode goes back to the selection
        ' combo.
        If EntType = PARTYANALYSIS Then
            Me.Close()
        Else
            Me.BackToCombo()
        End If
    End Sub

    Private Sub btnCmbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCmbExit.Click
        Me.Close()
    End Sub


    Private Sub ChkSTxAuto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSTxAuto.CheckedChanged
        ' In auto mode the tax field is read-only, and the tax is recomputed at once from the
        ' current amount.
        TxtPaySTax.ReadOnly = ChkSTxAuto.Checked
        TxtPayAmt_LostFocus(sender, e)
    End Sub
End Class
