''' <summary>
''' A pick-list form that fills a grid from a query the caller supplies and, when it closes, hands
''' the current row's text and id back to the caller's text boxes. Before the form loads, callers
''' set FlQryStr, QryConStr and FrmNm, and may also set TxtNm, SetId and EnblFrm. Load opens one
''' connection, and every later read, insert, update and delete reuses it. When HlpFlg is neither
''' CUSTOMERHELP nor PARTICULARHELP, each refill goes through DisableBtn, and the entry panel can
''' add, edit or remove HelpList rows. GtVlFlg decides at close whether the current row is copied
''' back: Back clears it, while Select and Save set it.
''' </summary>
Public Class BillHlp
    ''' <summary>
    ''' Saved as HlpTy on every save, and compared with the two help constants after every grid
    ''' fill.
    ''' </summary>
    Public HlpFlg As Integer
    Public FrmNm As Form
    Public TxtNm As TextBox
    Public HeadTxt As String
    Public ColHeadTxt As String
    ''' <summary>
    ''' Receives the TabId column of the current row on close; left untouched when Nothing.
    ''' </summary>
    Public SetId As TextBox = Nothing
    Dim TbId As Integer
    ''' <summary>
    ''' Compared with HlpFlg in DBFillLst; both constants lead to the same branch.
    ''' </summary>
    Public ReadOnly CUSTOMERHELP = 1
    Public ReadOnly PARTICULARHELP = 2
    Public EnblFrm As Form = Nothing
    ''' <summary>
    ''' Starts True, so closing the form by its title bar also returns the current row.
    ''' </summary>
    Dim GtVlFlg As Boolean = True
    ''' <summary>
    ''' False makes BtnLstSave_Click insert a new id before updating; True makes it update the
    ''' current row.
    ''' </summary>
    Dim ModFlag As Boolean = False
    ''' <summary>
    ''' Row to reselect after a refill or a removal; DisableBtn clamps it to the last row.
    ''' </summary>
    Dim RowIndx As Integer = 0
    ''' <summary>
    ''' The query must yield the text in column 0, the id in column 1 and, under EASYGST, a GSTIN in
    ''' column 2.
    ''' </summary>
    Public FlQryStr As String = ""
    Public QryConStr As String = ""
    Dim QryCmd As New OleDb.OleDbCommand
    Dim QryDr As OleDb.OleDbDataReader
    Dim QryCn As New OleDb.OleDbConnection

    ''' <summary>
    ''' FrmNm is always shown and re-enabled. Values are copied back only when GtVlFlg is True and
    ''' the grid has rows.
    ''' </summary>
    Private Sub FrmComHlp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmNm.Show()
        FrmNm.Enabled = True
        If GtVlFlg = True Then
            If DGrdLst.Rows.Count > 0 Then
                If Not IsNothing(TxtNm) Then
                    TxtNm.Text = CStr(DGrdLst.CurrentRow.Cells("HlpTxt").Value)
                End If
                If Not IsNothing(SetId) Then
                    SetId.Text = CStr(DGrdLst.CurrentRow.Cells("Tabid").Value)
                End If
            End If
        End If
        If Not IsNothing(TxtNm) Then
            TxtNm.Focus()
        End If
        If Not IsNothing(EnblFrm) Then
            EnblFrm.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' On the list, F2 is new, F3 modify, F4 remove, Alt+F4 save, F10 select, and Escape or F6
    ''' back. In the entry panel, F10 saves and Escape or F6 goes back.
    ''' </summary>
    Private Sub FrmComHlp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If PnlGrid.Enabled = True Then
            Select Case e.KeyCode
                Case Keys.F2
                    If BtnNew.Visible = True Then BtnNew_Click(sender, e)

                Case Keys.F3
                    If BtnMod.Visible = True And BtnMod.Enabled = True Then BtnMod_Click(sender, e)

                Case Keys.F4
                    If BtnNmRem.Visible = True And BtnNmRem.Enabled = True Then
                        ' Holding Alt routes F4 to save instead of remove.
                        If e.Alt = False Then
                            BtnNmRem_Click(sender, e)
                        ElseIf e.Alt = True Then
                            BtnLstSave_Click(sender, e)
                        End If
                    End If

                Case Keys.F10
                    BtnSelect_Click(sender, e)

                Case Keys.Escape, Keys.F6
                    ' Marked handled so the key is not processed further after Back runs.
                    e.Handled = True
                    BtnLstBack_Click(sender, e)
            End Select
        ElseIf PnlEntry.Visible = True Then
            Select Case e.KeyCode
                Case Keys.F10
                    If BtnLstSave.Enabled = True Then
                        e.Handled = True
                        BtnLstSave_Click(sender, e)
                    End If
                Case Keys.Escape, Keys.F6
                    e.Handled = True
                    BtnLstBack_Click(sender, e)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The form stays hidden while it is built and is shown at the end.
    ''' </summary>
    Private Sub FrmComHlp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        If MDIBill.Visible = True Then Me.MdiParent = MDIBill
        Call FormSkin.Form_Skin(Me)
        DGrdLst.Columns("HlpTxt").HeaderText = HeadTxt
        ' This overwrites the HeadTxt assignment above, so the header shows ColHeadTxt.
        DGrdLst.Columns("HlpTxt").HeaderText = ColHeadTxt
        BtnNew.Visible = False
        BtnMod.Visible = False
        BtnNmRem.Visible = False
        ' The connection stays open for the life of the form and serves every query handler below.
        QryCn = New OleDb.OleDbConnection(QryConStr)
        QryCn.Open()
        If Not IsNothing(TxtNm) Then
            Me.StartPosition = FormStartPosition.Manual
            ' Centres the form on MDIBill. For example, a parent 800 high and a form 400 high give
            ' Top = 200.
            Me.Top = CInt((MDIBill.Height - Me.Height) / 2.0)
            Me.Left = CInt((MDIBill.Width - Me.Width) / 2.0)
        Else
            Me.CenterToScreen()
        End If
        ' Shows the GSTIN column and narrows HlpTxt by 125 to make room. Any error, such as a
        ' missing column, is swallowed.
        If SoftFlg = EASYGST Then
            Try
                DGrdLst.Columns("dgGSTIN").Visible = True
                With DGrdLst.Columns("HlpTxt")
                    .Width -= 125
                End With
            Catch
            End Try
        End If
        Call DBFillLst()
        ' Setting and then clearing the text fires txtSearch_TextChanged twice, so the search box
        ' ends up empty.
        If Not IsNothing(TxtNm) Then txtSearch.Text = TxtNm.Text
        txtSearch.Text = ""
        Call FormSkin.DGridSkin(DGrdLst)
        Me.Show()
    End Sub

    ''' <summary>
    ''' The grid is cleared first, so NmCntr equals the index of the row just added for each reader
    ''' record.
    ''' </summary>
    Public Sub DBFillLst()
        Try
            DGrdLst.Rows.Clear()
            Dim NmCntr As Integer = 0
            QryCmd = New OleDb.OleDbCommand(FlQryStr, QryCn)
            QryDr = QryCmd.ExecuteReader()
            Do While QryDr.Read
                DGrdLst.Rows.Add(1)
                DGrdLst.Item("HlpTxt", NmCntr).Value = QryDr(0).ToString
                DGrdLst.Item("TabId", NmCntr).Value = QryDr(1).ToString
                If SoftFlg = EASYGST Then
                    Try
                        DGrdLst.Item("dgGSTIN", NmCntr).Value = QryDr(2).ToString
                    Catch
                    End Try
                End If
                NmCntr = NmCntr + 1
            Loop
            DisposeCmd(QryCmd, QryDr, Nothing)
            ' Only the editable list types get the row reselection or the switch to entry mode.
            If HlpFlg <> CUSTOMERHELP And HlpFlg <> PARTICULARHELP Then
                DisableBtn()
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' An empty list goes straight to the new-entry panel. Otherwise RowIndx is clamped: with
    ''' RowIndx 5 and 3 rows, row 2 is selected.
    ''' </summary>
    Private Sub DisableBtn()
        If DGrdLst.RowCount = 0 Then
            BtnNew_Click("", Nothing)
            Exit Sub
        End If
        PnlGrid.Enabled = True
        PnlEntry.Visible = False
        If RowIndx >= DGrdLst.RowCount Then RowIndx = DGrdLst.RowCount - 1
        DGrdLst.Item("HlpTxt", RowIndx).Selected = True
        TxtHlpTxt.Text = CStr(DGrdLst.Item("HlpTxt", RowIndx).Value)
        DGrdLst.Focus()
    End Sub

    Private Sub BtnLstSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLstSave.Click
        Try
            ' Blank or whitespace-only text is refused, and nothing is written.
            If TxtHlpTxt.Text.Trim = "" Then
                MsgBox("Please Give Help Text !", MsgBoxStyle.Information)
                TxtHlpTxt.Focus()
                Return
            End If
            If ModFlag = False Then
                ' A new record first gets only its id inserted; the shared UPDATE below then fills
                ' HlpTy and HlpTxt.
                TbId = GetNextId(QryCn, "helplist", "")
                DBQuery(QryCn, "INSERT INTO HelpList (TabId) VALUES (" & TbId & ")", True)
            Else
                ' The grid panel is disabled during entry, so CurrentRow is still the row that was
                ' current when Mod was pressed.
                TbId = CInt(DGrdLst.CurrentRow.Cells("TabId").Value)
            End If
            ' Single quotes are doubled for the SQL literal. For example, O'Neil is stored through
            ' the literal 'O''Neil'.
            DBQuery(QryCn, "UPDATE HelpList SET HlpTy=" & HlpFlg & _
                    ",HlpTxt='" & Replace(TxtHlpTxt.Text.Trim, "'", "''") & "' WHERE Tabid = " & TbId, True)
            GtVlFlg = True
            ' The refill reloads the saved text and, in edit mode, returns to the list through
            ' DisableBtn.
            DBFillLst()
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnLstBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLstBack.Click
        ' In the entry panel, Back returns to the list. If the list is empty it closes through
        ' Select, but the close handler then copies nothing.
        If PnlEntry.Visible Then
            PnlEntry.Visible = False
            PnlGrid.Enabled = True
            If DGrdLst.RowCount = 0 Then
                BtnSelect_Click(sender, e)
            Else
                BtnMod.Enabled = True
                BtnNmRem.Enabled = True
            End If
            DGrdLst.Focus()
        Else
            ' Closing from the list with Back returns no value.
            GtVlFlg = False
            Me.Close()
        End If
    End Sub

    Private Sub BtnNmRem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNmRem.Click
        Dim Ans As MsgBoxResult
        If Not IsNothing(DGrdLst.CurrentRow) And DGrdLst.RowCount > 0 Then
            ' DefaultButton2 makes No the default answer.
            Ans = MsgBox("Would you like to Remove ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            If Ans = MsgBoxResult.Yes Then
                DBQuery(QryCn, "DELETE FROM HelpList WHERE TabId = " & DGrdLst.CurrentRow.Cells("TabId").Value, True)
                ' After removal, the row that becomes current is remembered, with 0 as the
                ' fallback, so that DisableBtn can reselect it.
                RowIndx = 0
                DGrdLst.Rows.RemoveAt(DGrdLst.CurrentRow.Index)
                If Not IsNothing(DGrdLst.CurrentCell) Then
                    RowIndx = DGrdLst.CurrentCell.RowIndex
                End If
                DisableBtn()
            End If
        End If
    End Sub

    Private Sub DGrdLst_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdLst.CellEnter
        ' Keeps TxtHlpTxt in step with the grid so Mod opens with the current text; -1 is the
        ' header row.
        If e.RowIndex > -1 Then TxtHlpTxt.Text = CStr(DGrdLst.Item("HlpTxt", e.RowIndex).Value)
    End Sub

    Private Sub DGrdLst_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGrdLst.CellMouseDoubleClick
        ' Double-clicking selects when the Select button is visible, and modifies otherwise.
        If e.RowIndex > -1 And e.ColumnIndex > -1 Then
            If BtnSelect.Visible Then
                BtnSelect_Click(sender, e)
            Else
                BtnMod_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub BtnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        ModFlag = False
        TxtHlpTxt.Text = ""
        PnlGrid.Enabled = False
        PnlEntry.Visible = True
        PnlEntry.BringToFront()
        TxtHlpTxt.Focus()
    End Sub

    Private Sub BtnMod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMod.Click
        ModFlag = True
        PnlGrid.Enabled = False
        PnlEntry.Visible = True
        PnlEntry.BringToFront()
        TxtHlpTxt.Focus()
        ' Remembered so DisableBtn reselects the edited row after the save refills the grid.
        RowIndx = DGrdLst.CurrentRow.Index
    End Sub

    Private Sub DGrdLst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrdLst.KeyDown
        ' Enter is consumed so the grid does not move to the next row before the select or modify
        ' runs.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            If BtnSelect.Visible Then
                BtnSelect_Click(sender, e)
            ElseIf BtnMod.Enabled Then
                BtnMod_Click(sender, e)
            End If
        ElseIf e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Left Or _
            e.KeyCode = Keys.Right Or e.KeyCode = Keys.PageDown Or e.KeyCode = Keys.PageUp Then
            ' Moving through the grid clears txtSearch, so the next typed search starts fresh.
            txtSearch.Text = ""
        End If
    End Sub

    Private Sub BtnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSelect.Click
        GtVlFlg = True
        Me.Close()
    End Sub

    Private Sub dg_keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGrdLst.KeyPress
        ' Each key typed in the grid is passed with txtSearch to DGrdForSearch.
        Call DGrdForSearch(e.KeyChar, txtSearch)
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ' Each change to txtSearch calls Check4Search against the HlpTxt column.
        Call Check4Search(DGrdLst, DGrdLst.Columns("HlpTxt").Index, txtSearch)
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        ' Arrow and page keys typed in the search box hand focus back to the grid.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageDown Or e.KeyCode = Keys.PageUp Then
            DGrdLst.Focus()
        End If
    End Sub

End Class
