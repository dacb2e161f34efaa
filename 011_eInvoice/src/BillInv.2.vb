' Lists one of several registers (bill invoices, outstanding, service tax, GST, receipts or party
' analysis), chosen by EntType, after the user picks a financial year, and routes keyboard
' shortcuts to the form's button handlers. BillInv_Load sets the title and controls for EntType,
' and BtnOk_Click fills the grid with True once a year is chosen. BackToCombo undoes that switch
' and returns to year selection. The visibility and Enabled state of the panels is the shared
' state that decides what each key does. When the form is enabled again, the grid is refilled with
' False, and closing the form clears FrmQuery conditions and hands focus back to MDIBill's menu.
Imports myTOOL.melraRel

Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when Enabled turns True while the entry panel is hidden, so the list is refreshed
    ''' without disturbing an entry in progress.
    ''' </summary>
    Private Sub BillInv_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If PnlEntry.Visible = False Then
                ' Defaults to column 1 when the grid has no rows, because CurrentCell is only read
                ' when at least one row exists.
                Dim currCol As Integer = 1
                If DGrdLst.Rows.Count > 0 Then currCol = DGrdLst.CurrentCell.ColumnIndex
                ' The grid is refilled only when RetQueryStr is non-empty, otherwise the rows stay
                ' as they were; False here contrasts with the True passed from BtnOk_Click and
                ' BillInv_Load, which both clear the query conditions first.
                If RetQueryStr <> "" Then
                    If EntType = BILLINVOICE Then
                        FillGrid(False)
                    ElseIf EntType = OUTSTANDINGREG Then
                        RegFillGrid(False)
                    ElseIf EntType = SERVTAXREG Then
                        ServTxRegFillGrid(False)
                    ElseIf EntType = RECEIPTREG Then
                        ReceiptFillGrid(False)
                    ElseIf EntType = PARTYANALYSIS Then
                        FillGridInv(False)
                    ElseIf EntType = GSTTAXREG Then
                        GSTRegFillGrid(False)
                    End If
                End If
                DGrdLst.Focus()
                ' The column is kept but the row resets to the top: if the cursor sat in column 3
                ' of row 7, the cell at column 3, row 0 is selected after the refill.
                If DGrdLst.Rows.Count > 0 Then DGrdLst(currCol, 0).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' No case exists for PARTYANALYSIS, so closing that register selects no menu item after the
    ''' menus are re-enabled.
    ''' </summary>
    Private Sub BillInv_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmQuery.ClearAllConditions()
        MDIBill.DisMenu(True)
        MDIBill.tStrMaint.ShowDropDown()
        Select Case EntType
            Case BILLINVOICE
                MDIBill.tStrAssInv.Select()
            Case OUTSTANDINGREG
                MDIBill.OUTSTANDINGREGISTERToolStripMenuItem.Select()
            Case SERVTAXREG
                MDIBill.SERVICETAXREGISTERToolStripMenuItem.Select()
            Case RECEIPTREG
                MDIBill.RECToolStripMenuItem.Select()
            Case GSTTAXREG
                MDIBill.GSTREGISTERToolStripMenuItem.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Dispatch depends on which panel is active: main panel enabled (list or year selection), main
    ''' panel disabled (payment or receipt panel), or main panel hidden (entry or commission entry).
    ''' Most keys fire a handler only when its button is usable. Setting e.Handled stops the key
    ''' from being processed any further.
    ''' </summary>
    Private Sub BillInv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If PnlMain.Visible = True Then
            If PnlMain.Enabled = True Then
                If PnlGrd.Visible = True Then
                    Select Case e.KeyCode
                        Case Keys.F2 And BtnNew.Visible
                            BtnNew_Click(sender, e)
                        ' Enter doubles as F3 to modify the current record, but it is marked
                        ' handled only when the modify button is usable.
                        Case Keys.F3, Keys.Enter
                            If BtnMod.Enabled And BtnMod.Visible Then
                                e.Handled = True
                                BtnMod_Click(sender, e)
                            End If
                        Case Keys.F4
                            If BtnRem.Enabled And BtnRem.Visible Then BtnRem_Click(sender, e)
                        Case Keys.F5
                            If BtnPayment.Enabled And BtnPayment.Visible Then BtnPayment_Click(sender, e)
                        Case Keys.F7
                            If e.Alt Then
                                If BtnShowTot.Visible Then BtnShowTot_Click(sender, e)
                            ElseIf BtnPrnt.Enabled And BtnPrnt.Visible Then
                                DGrdLst.CurrentRow.Cells(1).Selected = True
                                BtnPrnt_Click(sender, e)
                            End If
                        Case Keys.F8
                            If BtnTblPrnt.Enabled Then
                                DGrdLst.CurrentRow.Cells(1).Selected = True
                                BtnTblPrnt_Click(sender, e)
                            End If
                        Case Keys.F9 And BtnQry.Enabled
                            BtnQry_Click(sender, e)
                        Case Keys.Escape, Keys.F10
                            e.Handled = True
                            ' Party analysis hides the year controls at load, so there is no
                            ' selection to go back to and the form closes instead.
                            If EntType = PARTYANALYSIS Then
                                Me.Close()
                            Else
                                BackToCombo()
                            End If
                    End Select
                Else
                    ' With the grid hidden the form is at year selection, where F5 acts as the OK
                    ' button.
                    Select Case e.KeyCode
                        Case Keys.F5
                            BtnOk_Click(sender, e)
                        Case Keys.Escape, Keys.F10
                            e.Handled = True
                            Me.Close()
                    End Select
                End If
            Else
                ' The main panel is disabled while the payment or receipt panel is in use. For
                ' payments, the payment grid takes list keys, and the detail panel takes only back
                ' and save.
                If PnlPayment.Visible Then
                    If PnlPayGrd.Enabled Then
                        Select Case e.KeyCode
                            Case Keys.F2
                                BtnPayNew_Click(sender, e)
                            Case Keys.F3, Keys.Enter
                                e.Handled = True
                                If BtnPayMod.Enabled Then BtnPayMod_Click(sender, e)
                            Case Keys.F4
                                If BtnPayRem.Enabled Then BtnPayRem_Click(sender, e)
                            Case Keys.Escape, Keys.F6, Keys.F10
                                e.Handled = True
                                BtnPayExt_Click(sender, e)
                        End Select
                    ElseIf PnlPayDet.Visible Then
                        Select Case e.KeyCode
                            Case Keys.F6, Keys.Escape
                                e.Handled = True
                                BtnPayBack_Click(sender, e)
                            Case Keys.F10
                                BtnPaySave_Click(sender, e)
                        End Select
                    End If
                ElseIf PnlRecpt.Visible Then
                    Select Case e.KeyCode
                        Case Keys.F6, Keys.Escape
                            e.Handled = True
                            BtnRecBack_Click(sender, e)
                        Case Keys.F10
                            BtnRecSave_Click(sender, e)
                    End Select
                End If
            End If
        Else
            ' Applies only while the commission entry sub-panel is hidden. F5 focuses BtnPertDet
            ' before clicking it, and Exit Sub keeps that same F5 from reaching the second Select,
            ' where it would call BtnCmExt_Click.
            If PnlMainEnt.Enabled And Not PnlComEnt.Visible Then
                Select Case e.KeyCode
                    Case Keys.F5
                        e.Handled = True
                        BtnPertDet.Focus()
                        BtnPertDet_Click(sender, e)
                        Exit Sub
                    Case Keys.F6, Keys.Escape
                        e.Handled = True
                        ' Escape leaves the entry only when the commission grid lacks focus. When
                        ' the grid is focused, the second Select below handles Escape through
                        ' BtnCmExt_Click instead.
                        If DGrdCommDet.Focused = False Then BtnBack_Click(sender, e)
                    Case Keys.F10
                        e.Handled = True
                        BtnSave_Click(sender, e)
                End Select
                ' Runs after the first Select for the same key, so a key handled there can still
                ' act here unless the sub exited first.
                If PnlComGrd.Enabled And DGrdCommDet.Focused Then
                    Select Case e.KeyCode
                        Case Keys.F2
                            BtnCmAdd_Click(sender, e)
                        Case Keys.F3, Keys.Enter
                            If BtnCmMod.Enabled Then
                                e.Handled = True
                                BtnCmMod_Click(sender, e)
                            End If
                        Case Keys.F4
                            If BtnCmRem.Enabled Then BtnCmRem_Click(sender, e)
                        Case Keys.F5
                            BtnCmExt_Click(sender, e)
                        Case Keys.Escape
                            e.Handled = True
                            BtnCmExt_Click(sender, e)
                    End Select
                End If
            ElseIf PnlComEnt.Visible Then
                Select Case e.KeyCode
                    Case Keys.F6, Keys.Escape
                        e.Handled = True
                        BtnCmBack_Click(sender, e)
                    Case Keys.F10
                        e.Handled = True
                        BtnCmSave_Click(sender, e)
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses the list state that BtnOk_Click sets up. The grid rows are not cleared, so the next
    ''' OK refills them.
    ''' </summary>
    Public Sub BackToCombo()
        PnlGrd.Visible = False
        ChkAll.Visible = False
        CmbSelYr.Enabled = True
        BtnOk.Visible = True
        btnCmbExit.Visible = True
        CmbSelYr.Focus()
    End Sub

    ''' <summary>
    ''' The form is hidden while it is being configured and shown at the end. Party analysis skips
    ''' year selection: it hides the year and edit controls, clears the query conditions, and fills
    ''' and shows the grid at once.
    ''' </summary>
    Private Sub BillInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        FormSkin.Form_Skin(Me)
        SetBillMdi(Me)

        TxtSTxAppl.ReadOnly = False
        DGrdLst.RowHeadersVisible = False
        CmbSelYr.SelectedIndex = 0
        If EntType = SERVTAXREG Then
            Label1.Text = "S E R V I C E   T A X   R E G I S T E R"
            BtnTblPrnt.Text = "F8" & vbCrLf & "&PRINT"
        ElseIf EntType = GSTTAXREG Then
            Label1.Text = "G S T   T A X   R E G I S T E R"
            BtnTblPrnt.Text = "F8" & vbCrLf & "&PRINT"
            BtnPayment.Visible = False
            PnlPayDesc.Visible = False
        ElseIf EntType = OUTSTANDINGREG Then
            Label1.Text = "O U T S T A N D I N G    R E G I S T E R"
            BtnTblPrnt.Text = "F8" & vbCrLf & "&PRINT"
        ElseIf EntType = RECEIPTREG Then
            Label1.Text = "R E C E I P T   R E G I S T E R"
        ElseIf EntType = PARTYANALYSIS Then
            Label1.Text = "I N V O I C E   R E G I S T E R"
            BtnOk.Visible = False
            CmbSelYr.Visible = False
            Label17.Visible = False
            btnCmbExit.Visible = False
            BtnNew.Visible = False
            BtnMod.Visible = False
            BtnRem.Visible = False
            BtnPayment.Visible = False
            FrmQuery.ClearAllConditions()
            FillGridInv(True)
            PnlGrd.Visible = True
            ChkAll.Visible = True
            If DGrdLst.Rows.Count > 0 Then DGrdLst.Focus()
        End If
        Try
            ' + binds tighter than &, so the year is incremented before joining; a CURRFINYEAR of
            ' "10" gives "10-11". If the assignment throws, the Catch restores index 0, which was
            ' already set above.
            CmbSelYr.Text = CURRFINYEAR & "-" & Val(CURRFINYEAR) + 1
        Catch
            CmbSelYr.SelectedIndex = 0
        End Try
        Me.Show()
    End Sub

    ''' <summary>
    ''' A year must be selected. The query conditions are cleared so the fill routine for EntType
    ''' starts unfiltered with True, and the form then switches to list state.
    ''' </summary>
    Private Sub BtnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        FrmQuery.ClearAllConditions()
        If CmbSelYr.SelectedIndex >= 0 Then
            If EntType = BILLINVOICE Then
                FillGrid(True)
            ElseIf EntType = OUTSTANDINGREG Then
                RegFillGrid(True)
            ElseIf EntType = SERVTAXREG Then
                ServTxRegFillGrid(True)
            ElseIf EntType = GSTTAXREG Then
                GSTRegFillGrid(True)
            ElseIf EntType = RECEIPTREG Then
                ReceiptFillGrid(True)
                ' The receipt register relabels the payment and print buttons by replacing words
                ' in their text. The button's width shrinks by 15 times DGCELLWIDTHRATIO on every
                ' OK in this mode.
                BtnPayment.Text = BtnPayment.Text.Replace("Payment", "Receipt")
                With BtnPayment
                    .Width -= (10 + 5) * DGCELLWIDTHRATIO
                End With
                BtnPrnt.Text = BtnPrnt.Text.Replace("Invoice", "Receipt")
            End If
            PnlGrd.Visible = True
            ChkAll.Visible = True
            CmbSelYr.Enabled = False
            BtnOk.Visible = False
            btnCmbExit.Visible = False
            ' Trailing spaces in the combo text are trimmed before "FY " is prefixed.
            lblEntYear.Text = "FY " & CmbSelYr.Text.TrimEnd
            If DGrdLst.Rows.Count > 0 Then
                DGrdLst.Focus()
            ElseIf EntType = BILLINVOICE Then
                BtnNew_Click(sender, e)
            End If
        Else
            MsgBox("Please Select year from list !", MsgBoxStyle.Information, "Year Selection")
            CmbSelYr.Focus()
        End If
    End Sub

End Class
