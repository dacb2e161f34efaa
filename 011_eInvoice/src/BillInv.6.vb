' Drives the invoice list grid and the saving of one invoice on this billing form. Entering a grid
' cell copies that row's stored values into the entry and summary boxes, and decides whether the
' query and total buttons can be used; keys typed in the grid feed an incremental search box.
' Saving checks the date, number and customer, creates a bare BillMast row when MastMod is off,
' writes every header field in one update, advances the auto-number counter, and under MELVIZA
' brings an Assessee record in line. BId carries the current bill's TabId between grid selection,
' saving and detail entry, and MastMod chooses between inserting and modifying.
Imports System.Drawing.Printing
Imports myTOOL.melraRel
Imports myTOOL.melraRel.myCheckList
Imports myTOOL.melraRel.Validations
Imports eInvoice.GeneralFun
Imports eInvoice.DateModule
Imports System.Data.OleDb

Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A row counts as filled only when its GrsTot cell is not Nothing. Ordinary entry types copy
    ''' the whole row into the entry boxes. The three register types copy only the totals, and any
    ''' failure while reading them is swallowed.
    ''' </summary>
    Private Sub DGrdLst_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdLst.CellEnter
        If EntType <> SERVTAXREG And EntType <> RECEIPTREG And EntType <> GSTTAXREG Then
            If DGrdLst.Rows.Count > 0 And Not IsNothing(DGrdLst("GrsTot", DGrdLst.CurrentRow.Index).Value) Then
                TxtBDate.Text = DGrdLst("BDt", DGrdLst.CurrentRow.Index).Value
                TxtBNo.Text = DGrdLst("BNo", DGrdLst.CurrentRow.Index).Value
                ' The grid shows "Cleared" while the box holds YES or NO, so any other value,
                ' including an empty one, becomes NO.
                TxtClrB.Text = IIf(DGrdLst("BClr", DGrdLst.CurrentRow.Index).Value = "Cleared", "YES", "NO")
                TxtCustNm.Text = DGrdLst("CustNm", DGrdLst.CurrentRow.Index).Value
                TxtGrsTot.Text = DGrdLst("GrsTot", DGrdLst.CurrentRow.Index).Value
                TxtSRt.Text = DGrdLst("STxRate", DGrdLst.CurrentRow.Index).Value
                TxtTotTx.Text = DGrdLst("TotTx", DGrdLst.CurrentRow.Index).Value
                TxtRndOff.Text = DGrdLst("RndOff", DGrdLst.CurrentRow.Index).Value
                TxtAdd.Text = DGrdLst("AddOth", DGrdLst.CurrentRow.Index).Value
                TxtLess.Text = DGrdLst("LessOth", DGrdLst.CurrentRow.Index).Value
                CustId.Text = DGrdLst("CustId", DGrdLst.CurrentRow.Index).Value
                ' Under MELVIZA the grid's CustId is used as an Assessee TabId and is replaced by
                ' that row's AssId, the value the save path writes as AssId when it creates an
                ' Assessee row; Val turns a non-numeric id into 0.
                If SoftFlg = MELVIZA Then CustId.Text = GetValue(MDIBill.MastCn, "Select AssId from Assessee where TabId = " & Val(CustId.Text), True)
                TxtNetAmt.Text = DGrdLst("NetTot", DGrdLst.CurrentRow.Index).Value
                TxtClrAmt.Text = DGrdLst("ClrAmt", DGrdLst.CurrentRow.Index).Value.ToString
                TxtClrSTax.Text = DGrdLst("ClrSTax", DGrdLst.CurrentRow.Index).Value.ToString
                TxtRem1.Text = DGrdLst("Rem1", DGrdLst.CurrentRow.Index).Value
                TxtRem2.Text = DGrdLst("Rem2", DGrdLst.CurrentRow.Index).Value
                TxtInvTotAmt.Text = DGrdLst("NetTot", DGrdLst.CurrentRow.Index).Value.ToString
                TxtTotServTx.Text = DGrdLst("TotTx", DGrdLst.CurrentRow.Index).Value.ToString
                TxtClrAmt.Text = DGrdLst("ClrAmt", DGrdLst.CurrentRow.Index).Value.ToString
                TxtClrSTax.Text = DGrdLst("ClrSTax", DGrdLst.CurrentRow.Index).Value.ToString
                TxtRemAmt.Text = DGrdLst("NetDue", DGrdLst.CurrentRow.Index).Value.ToString
                lblInvNumber.Text = DGrdLst("BNo", DGrdLst.CurrentRow.Index).Value.ToString
                ' SaveInvoice updates the BillMast row with this TabId whenever MastMod is set.
                BId = DGrdLst("TabId", DGrdLst.CurrentRow.Index).Value
            End If
        Else
            If DGrdLst.Rows.Count > 0 And Not IsNothing(DGrdLst("GrsTot", DGrdLst.CurrentRow.Index).Value) Then
                Try
                    TxtInvTotAmt.Text = DGrdLst("NetTot", DGrdLst.CurrentRow.Index).Value.ToString
                    TxtTotServTx.Text = DGrdLst("TotTx", DGrdLst.CurrentRow.Index).Value.ToString
                    lblInvNumber.Text = DGrdLst("BNo", DGrdLst.CurrentRow.Index).Value.ToString
                    BId = DGrdLst("TabId", DGrdLst.CurrentRow.Index).Value

                    TxtClrAmt.Text = DGrdLst("ClrAmt", DGrdLst.CurrentRow.Index).Value.ToString
                    TxtClrSTax.Text = DGrdLst("ClrSTax", DGrdLst.CurrentRow.Index).Value.ToString
                    TxtRemAmt.Text = DGrdLst("NetDue", DGrdLst.CurrentRow.Index).Value.ToString
                Catch
                End Try
            End If
        End If
        ClearSearchTB(e, TxtSearch, Nothing)
        ' The query button is disabled while the cursor sits on the Sel column.
        If DGrdLst.CurrentCell.ColumnIndex = DGrdLst.Columns("Sel").Index Then
            BtnQry.Enabled = False
        Else : BtnQry.Enabled = True
        End If
        ' Hidden first, then shown only for right-aligned columns. Ordinary types accept any such
        ' column except STxRate, SERVTAXREG accepts only PaySTax and PayAmt, RECEIPTREG accepts
        ' any of them, and GSTTAXREG never shows the button.
        BtnShowTot.Visible = False
        If EntType <> SERVTAXREG And EntType <> RECEIPTREG And EntType <> GSTTAXREG Then
            If (DGrdLst.Columns(DGrdLst.CurrentCell.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight) And Not (DGrdLst.Columns(DGrdLst.CurrentCell.ColumnIndex).Name = "STxRate") Then BtnShowTot.Visible = True
        ElseIf EntType = SERVTAXREG Then
            If (DGrdLst.Columns(DGrdLst.CurrentCell.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight) And Not (DGrdLst.Columns("STxRate").Index = DGrdLst.CurrentCell.ColumnIndex) Then
                ' For example, a right-aligned PayAmt cell shows the button, while another
                ' right-aligned column under SERVTAXREG leaves it hidden.
                If DGrdLst.Columns("PaySTax").Index = DGrdLst.CurrentCell.ColumnIndex Or DGrdLst.Columns("PayAmt").Index = DGrdLst.CurrentCell.ColumnIndex Then BtnShowTot.Visible = True
            End If
        ElseIf EntType = RECEIPTREG Then
            If DGrdLst.Columns(DGrdLst.CurrentCell.ColumnIndex).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then BtnShowTot.Visible = True
        End If
    End Sub
    Private Sub DGrdLst_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGrdLst.DoubleClick
        ' A double-click acts as Modify only when that button is both enabled and visible.
        If BtnMod.Enabled = True And BtnMod.Visible = True Then BtnMod_Click(sender, e)
    End Sub

    Private Sub DGrdLst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrdLst.KeyDown
        ' Navigation keys empty the search text, so the next typed character starts a new search
        ' instead of extending the old one.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageDown Or e.KeyCode = Keys.PageUp Then TxtSearch.Text = ""
    End Sub

    Private Sub DGrdLst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGrdLst.KeyPress
        ' Typed characters are passed to DGrdForSearch together with the search box, whose
        ' TextChanged handler below runs Check4Search over the colindex column.
        DGrdForSearch(e.KeyChar, TxtSearch)
    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        GeneralFun.Check4Search(DGrdLst, colindex, TxtSearch)
    End Sub
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' The number is captured before saving so the refreshed grid can be repositioned on the
        ' row just saved.
        Dim InvNo As String = TxtBNo.Text
        If SaveInvoice() Then
            BtnBack_Click(sender, e)
            SetGrdCurrRowPos(TxtSearch, DGrdLst, "BNo", InvNo)
        End If
    End Sub

    ''' <summary>
    ''' Returns False when a check fails or when the main header update throws. Failures in the
    ''' counter and Assessee steps are swallowed, and True is still returned after the grid is
    ''' refilled.
    ''' </summary>
    Public Function SaveInvoice() As Boolean
        ' The masked date box shows "__/__/____" when nothing has been typed.
        If TxtBDate.Text.Trim = "__/__/____" Then
            MsgBox("Please enter Invoice Date !", MsgBoxStyle.Information, "Invoice")
            TxtBDate.Focus() : Return False
        ElseIf Not MastMod And Val(GetValue(MDIBill.MastCn, "Select TabId from BillMast where CMPID = " & CompId & " AND BNo = '" & TxtBNo.Text.Replace("'", "''") & "' and BYear = '" & CmbSelYr.Text.Substring(0, 4) & "'", True)) > 0 Then
            MsgBox("Duplicate Invoice Number not Allowed !", MsgBoxStyle.Information, "Duplicate Invoice")
            TxtBNo.Focus() : Return False
        ElseIf TxtCustNm.Text.Trim = "" Then
            MsgBox("Please enter Customer Name !", MsgBoxStyle.Information, "Invoice")
            TxtCustNm.Focus() : Return False
        Else
            Dim dtYear As String = CmbSelYr.Text.Substring(0, 4)
            ' The date must fall in the financial year that starts on 01/04 of the selected year Y
            ' and ends on 31/03 of Y+1.
            If Not IsDateBetween(TxtBDate.Text, "01/04/" & dtYear, "31/03/" & Val(dtYear) + 1, True) Then TxtBDate.Focus() : Return False
        End If

        Dim NetDue As Double = 0, NetSTxDue As Double = 0, ClrAmt As Double = 0, ClrSTax As Double = 0
        If Not MastMod Then
            ' A new bill gets the next TabId and a row holding only its ids, with cleared flags
            ' and dues zeroed; the update below fills in everything else.
            BId = GeneralFun.GetNextId(MDIBill.MastCn, "BillMast", "")
            DBQuery(MDIBill.MastCn, "Insert Into BillMast (TabId,CmpId) values (" & BId & "," & CompId & ")", True)
            DBQuery(MDIBill.MastCn, "Update BillMast Set [ClrB] = 'NO',[ClrAmt] = 0,[ClrSTax] = 0,[NetDue] = 0,[NetSTxDue] = 0 where TabId = " & BId, True)
        Else
            ' When modifying, amounts already cleared are kept from the boxes so the dues below
            ' subtract them.
            ClrAmt = TxtClrAmt.Value : ClrSTax = TxtClrSTax.Value
        End If
        ' For example, net 1000 with 400 cleared leaves NetDue 600, and tax 180 with 60 cleared
        ' leaves NetSTxDue 120. A new invoice has nothing cleared, so its dues equal the full
        ' amounts.
        NetDue = TxtNetAmt.Value - ClrAmt : NetSTxDue = TxtTotTx.Value - ClrSTax

        Try
            ' One update writes every header field. PartyId and AssId both take CustId here, and
            ' BYear is the first four characters of the year combo.
            DBQuery(MDIBill.MastCn, "Update BillMast Set [BDate] = #" & GetDateStrInSysFormat(TxtBDate.Text) & "#,[BNo] = '" & TxtBNo.Text.Replace("'", "''") & "',[BTotal] = " & TxtGrsTot.Value & _
                                    ",[BTotTax] = " & TxtTotTx.Value & ",[BSTxRate] = " & TxtSRt.Value & ",[BAddAmt] = " & TxtAdd.Value & ",[BLessAmt] = " & TxtLess.Value & ",PartyId = " & CustId.Text & _
                                    ",AssId = " & CustId.Text & ",[BNetAmt] = " & TxtNetAmt.Value & ",BYear = '" & [Mid](CmbSelYr.Text, 1, 4) & "',[Rem1] = '" & TxtRem1.Text.Replace("'", "''") & "',[Rem2] = '" & TxtRem2.Text.Replace("'", "''") & _
                                    "',BRndOff = " & TxtRndOff.Value & ",[NetDue] = " & NetDue & ",[NetSTxDue] = " & NetSTxDue & " where TabId = " & BId, True)
        Catch
            Return False
        End Try

        Try
            ' The counter advances only for new invoices when auto numbering is YES, and
            ' GetSetupVal is called after the counter write.
            If GeneralFun.InvAutoNumber = "YES" And Not MastMod Then
                DBQuery(MDIBill.MastCn, "Update CompDet Set LASTINVNO = " & GeneralFun.InvLastNumber + 1 & " WHERE TabId = " & GeneralFun.CompId, True)
                GetSetupVal()
            End If
        Catch

        End Try

        Try
            ' Under MELVIZA an Assessee is looked up by name and TIN and created with AssId set to
            ' CustId if none exists. Its details are then refreshed from GetEVatAssDet, and the
            ' bill's PartyId is pointed at its TabId.
            If SoftFlg = MELVIZA Then
                Dim DtYr = CmbSelYr.Text.Substring(0, 4), AssId As Integer = 0
                Dim AssTin As String = GetEVatAssDet(DtYr, "Tinno", CustId.Text, False, "")
                AssId = Val(GetValue(MDIBill.MastCn, "Select TabId from Assessee where name = '" & TxtCustNm.Text.TrimEnd.Replace("'", "''") & "' and Tin = '" & AssTin.Replace("'", "''") & "'", True))
                If AssId <= 0 Then
                    AssId = GetNextId(MDIBill.MastCn, "Assessee", "")
                    DBQuery(MDIBill.MastCn, "Insert Into Assessee (TabId,AssId) Values (" & AssId & "," & Val(CustId.Text) & ")", True)
                End If
                Dim AssPan As String = GetEVatAssDet(DtYr, "Panno", CustId.Text, False, "")
                Dim AssSts As String = GetEVatAssDet(DtYr, "Status", CustId.Text, False, "")
                Dim AssFno As String = GetEVatAssDet(DtYr, "Fileno", CustId.Text, False, "")
                Dim Rad1 As String = GetEVatAssDet(DtYr, "rbfno", CustId.Text, True, "Assesses_master")
                Dim RadTmp As String = GetEVatAssDet(DtYr, "building", CustId.Text, True, "Assesses_master")
                ' The two parts are joined with a comma only when both are non-empty, so "12" and
                ' "Tower" become "12,Tower", while "" and "Tower" stay "Tower".
                Rad1 &= IIf(RadTmp.Trim <> "" And Rad1.Trim <> "", ",", "") & RadTmp
                If Rad1.Trim.Length > 50 Then Rad1 = padright(Rad1, 50, " ")
                Dim Rad2 As String = GetEVatAssDet(DtYr, "rsl", CustId.Text, True, "Assesses_master")
                RadTmp = GetEVatAssDet(DtYr, "MUNICNO", CustId.Text, True, "Assesses_master")
                Rad2 &= IIf(RadTmp.Trim <> "" And Rad2.Trim <> "", ",", "") & RadTmp
                If Rad2.Trim.Length > 50 Then Rad2 = padright(Rad2, 50, " ")
                Dim AssArea As String = GetEVatAssDet(DtYr, "Area", CustId.Text, False, "")
                Dim AssCity As String = GetEVatAssDet(DtYr, "City", CustId.Text, False, "")
                Dim AssPin As String = GetEVatAssDet(DtYr, "pincode", CustId.Text, True, "Assesses_master")
                Dim AssState As String = GetEVatAssDet(DtYr, "State", CustId.Text, True, "Assesses_master")
                DBQuery(MDIBill.MastCn, "Update Assessee Set [Name] = '" & TxtCustNm.Text.Replace("'", "''") & "',[Pan] = '" & AssPan.Replace("'", "''") & "',[Tin] = '" & AssTin.Replace("'", "''") & "',[Status] = '" & AssSts.Replace("'", "''") & _
                "',[FileNo] = '" & AssFno.Replace("'", "''") & "',[RAdd1] = '" & Rad1.Replace("'", "''") & "',[RAdd2] = '" & Rad2.Replace("'", "''") & "',[RArea] = '" & AssArea.Replace("'", "''") & "',[RCity] = '" & AssCity.Replace("'", "''") & _
                "',[RPin] = '" & AssPin.Replace("'", "''") & "',[RState] = '" & AssState.Replace("'", "''") & "' where TabId = " & AssId, True)
                ' This replaces the CustId written to PartyId above with the Assessee's own TabId.
                DBQuery(MDIBill.MastCn, "Update BillMast Set [PartyId] = " & AssId & " where TabId = " & BId, True)
            End If
        Catch

        End Try

        ' The grid is refilled so it shows the saved values.
        FillGrid(False)
        Return True
    End Function

    Private Sub BtnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        PnlEntry.Visible = False
        PnlMain.Visible = True
        DGrdLst.Focus()
        ' With no rows left, control goes back to BackToCombo instead of staying on an empty list.
        If DGrdLst.Rows.Count = 0 Then BackToCombo()
    End Sub

    Private Sub BtnPertDet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPertDet.Click
        If SaveInvoice() Then
            ' The invoice is saved before details are entered, and MastMod is then set so later
            ' saves update instead of inserting. If neither the detail grid nor GrdFoc has focus,
            ' the detail grid gets focus when it has rows, or a new detail row is started;
            ' otherwise BtnCmExt runs.
            MastMod = True : If Not DGrdCommDet.Focused And Not GrdFoc Then If DGrdCommDet.Rows.Count > 0 Then DGrdCommDet.Focus() Else BtnCmAdd_Click(sender, e) Else BtnCmExt_Click(sender, e)
        End If
    End Sub

End Class
