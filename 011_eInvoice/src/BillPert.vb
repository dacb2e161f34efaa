''' <summary>
''' Maintains the BillPert table of invoice particulars, each row holding two text lines and a
''' numeric TabId, through a form that switches between a grid panel and an entry panel. On load it
''' builds the grid columns and query fields once, fills the grid from CmdStr or from RetQueryStr
''' when that is set, and opens the entry panel at once if no rows come back. New and Modify share
''' one save path: ModFlg decides whether a fresh TabId row is inserted first or the current grid
''' row's TabId is reused, and a single UPDATE then writes both texts before the grid is reloaded.
''' Shortcut keys map to the buttons according to which panel is enabled. Closing clears the query
''' conditions and re-enables the parent MDI menu.
''' </summary>
Public Class BillPert
    '/* This class is used to add new Particulars for Item to be entered 
    '*  in the bill. 
    '*  ======================================================= 
    '*  Added in Ver 1.1 
    '*/

    Dim CmdStr As String = ""
    Dim BCmd As New OleDb.OleDbCommand
    Dim BDr As OleDb.OleDbDataReader
    ''' <summary>
    ''' Set to False by BtnNew_Click and to True by BtnMod_Click, and read only by BtnSave_Click to
    ''' choose between inserting a new TabId and reusing the current row's.
    ''' </summary>
    Dim ModFlg As Boolean = False   '/* Modify flag */


    Private Sub BillPert_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            '/* if enabled again i.e. entry-panel disabled */
            Dim n As Integer
            ' Acts only when the grid panel is in use, so re-enabling the form during entry leaves
            ' the typed text untouched.
            If Me.PnlEntry.Enabled = False Then
                n = 1
                If Me.DGrdLst.Rows.Count > 0 Then
                    ' n remembers the focused column, or 1 when the grid is empty, so that after
                    ' any reload row 0 of that same column is selected.
                    n = Me.DGrdLst.CurrentCell.ColumnIndex
                End If
                ' The grid is reloaded only when a query string has been returned; otherwise the
                ' existing rows stay as they are.
                If RetQueryStr <> "" Then FillGrid()
                Me.DGrdLst.Focus()
                If Me.DGrdLst.Rows.Count > 0 Then
                    Me.DGrdLst.Item(n, 0).Selected = True
                End If
            End If
        End If
    End Sub

    Private Sub BillPert_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmQuery.ClearAllConditions()
        MDIBill.DisMenu(True)
        MDIBill.tStrMast.ShowDropDown()
        MDIBill.tStrPert.Select()
    End Sub

    Private Sub BillPert_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Me.PnlGrd.Enabled = True Then
            '/* If PnlGrd is enabled ie. list is in display mode */
            Select Case e.KeyCode
                Case Keys.F2      '/*  New Item                    */
                    Call BtnNew_Click(sender, e)
                Case Keys.F3, Keys.Return      '/*  Modify Item     */
                    If Me.BtnMod.Enabled = True Then
                        e.Handled = True
                        Call BtnMod_Click(sender, e)
                    End If
                Case Keys.F4      '/*  Delete Item     */
                    If Me.BtnRem.Enabled = True Then
                        Call BtnRem_Click(sender, e)
                    End If
                Case Keys.F9     '/* Show Search Panel    */
                    Call BtnQry_Click(sender, e)
                ' In grid mode Escape and F10 close the form, while in entry mode the same keys
                ' mean Back and Save.
                Case Keys.Escape, Keys.F10
                    e.Handled = True
                    Call BtnExt_Click(sender, e)
            End Select
        Else
            '/* If PnlGrd is not enabled ie. Entry panel is in display mode */
            Select Case e.KeyCode
                Case Keys.F6, Keys.Escape
                    e.Handled = True
                    Call BtnBack_Click(sender, e)
                Case Keys.F10
                    e.Handled = True
                    Call BtnSave_Click(sender, e)
            End Select
        End If
    End Sub

    Private Sub BillPert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays hidden while skinning, MDI setup and the first fill run, so it appears
        ' only once populated.
        Me.Hide()
        Call Form_Skin(Me)
        Call SetBillMdi(Me)

        CmdStr = "SELECT * FROM BillPert"
        Call FillGrid(True)
        Me.Show()
        If Me.DGrdLst.Rows.Count > 0 Then
            Me.DGrdLst.Focus()
        Else
            ' With an empty table the entry panel opens straight away for the first record.
            Call BtnNew_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' ColAdd is True only from Load; later calls just clear and refill the rows of the existing
    ''' columns.
    ''' </summary>
    Sub FillGrid(Optional ByVal ColAdd As Boolean = False)
        Dim RCnt As Integer
        If ColAdd = True Then
            Call GrdColAdd(Me.DGrdLst, "Pert1", "Invoice Particular", 250, True, True, False, True, True, False)
            Call GrdColAdd(Me.DGrdLst, "Pert2", "Particular (2nd line)", 250, True, True, False, True, True, False)
            Call GrdColAdd(Me.DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)
            ' With three columns this gives bounds 0..2 by 0..2, but only indexes 0 and 1 get
            ' query fields, so TabId is not offered for searching.
            ReDim QryColArr(Me.DGrdLst.Columns.Count - 1, 2)
            Call SetQueryFields(0, "Pert1", "C"c, "Particular 1")
            Call SetQueryFields(1, "Pert2", "C"c, "Particular 2")
            Call DGridSkin(Me.DGrdLst)
        End If
        If Me.DGrdLst.Rows.Count > 0 Then Me.DGrdLst.Rows.Clear()
        Try
            ' A non-empty RetQueryStr overrides CmdStr, so a filter stays in effect across later
            ' reloads, such as the one after a save, for as long as it remains set.
            If RetQueryStr = "" Then
                BCmd = New OleDb.OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                BCmd = New OleDb.OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            BDr = BCmd.ExecuteReader
            RCnt = 0
            While BDr.Read
                ' Rows were cleared above, so RCnt always equals the index of the row just added:
                ' the first record read fills row 0.
                Me.DGrdLst.Rows.Add()
                Me.DGrdLst.Rows(RCnt).Cells.Item("Pert1").Value = BDr!Pert1
                Me.DGrdLst.Rows(RCnt).Cells.Item("Pert2").Value = BDr!Pert2
                Me.DGrdLst.Rows(RCnt).Cells.Item("Tabid").Value = BDr!tabid
                RCnt = RCnt + 1
            End While
            '/* If there is a grid row exist then Modify and Remove btn. will be enabled */
            If Me.DGrdLst.Rows.Count > 0 Then
                Me.BtnMod.Enabled = True
                Me.BtnRem.Enabled = True
                Me.TxtSearch.Enabled = True
                Me.DGrdLst.Focus()
            Else
                Me.BtnMod.Enabled = False
                Me.BtnRem.Enabled = False
                Me.TxtSearch.Enabled = False
            End If
        Catch ex As Exception
            ' On failure the buttons keep their previous enabled state and the grid may be partly
            ' filled.
            MsgBox("fillgrid : " & Err.Description)
        End Try
        Me.DGrdLst.Focus()
    End Sub

    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        ModFlg = False  '/* New mode */
        Call ClearText(Me, Nothing)
        ' Disabling PnlGrd also switches BillPert_KeyDown over to the entry-mode shortcuts.
        Me.PnlGrd.Enabled = False
        Me.PnlEntry.Enabled = True
        Me.TxtPert1.Focus()
    End Sub

    ''' <summary>
    ''' The text boxes are not reloaded here; they already hold the current row because
    ''' DGrdLst_CellEnter copies it on every cell change.
    ''' </summary>
    Private Sub BtnMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMod.Click
        ModFlg = True  '/* Modify mode */
        Me.PnlGrd.Enabled = False
        Me.PnlEntry.Enabled = True
        Me.TxtPert1.Focus()
    End Sub

    Private Sub BtnRem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRem.Click
        Dim m As Integer
        If Me.DGrdLst.Rows.Count > 0 Then
            ' m is the TabId of the selected row, used both for the usage check and for the
            ' delete.
            m = Me.DGrdLst.Item("TabId", Me.DGrdLst.CurrentRow.Index).Value

            '/* Check If the selected record is used ny the Billcetails */
            If Val(GetValue(MDIBill.MastCn, "Select TabId from BillDet where PertId = " & m, True)) > 0 Then
                ' Deletion is refused when the BillDet lookup on PertId gives a value above zero
                ' through Val, meaning an invoice line refers to this particular.
                MsgBox(Me.DGrdLst.Item("Pert1", Me.DGrdLst.CurrentRow.Index).Value & " is used in invoice !", MsgBoxStyle.Information)
                Exit Sub
            End If

            ' DefaultButton2 makes No the default, so pressing Enter does not delete.
            If MsgBox("Would you like to remove " & Me.DGrdLst.Item("Pert1", Me.DGrdLst.CurrentRow.Index).Value, MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                Call DBQuery(MDIBill.MastCn, "Delete * from BillPert where TabId = " & m, True)
                ' The row is removed locally instead of reloading, so the rest of a filtered list
                ' keeps its order; button states are then recomputed as in FillGrid.
                Me.DGrdLst.Rows.Remove(Me.DGrdLst.CurrentRow)
                If Me.DGrdLst.Rows.Count > 0 Then
                    Me.BtnMod.Enabled = True
                    Me.BtnRem.Enabled = True
                    Me.TxtSearch.Enabled = True
                Else
                    Me.BtnMod.Enabled = False
                    Me.BtnRem.Enabled = False
                    Me.TxtSearch.Enabled = False
                End If
                Me.DGrdLst.Focus()
            End If
        End If
    End Sub

    Private Sub BtnQry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQry.Click
        Try
            FrmQuery.HlpFlg = False
            FrmQuery.HlpType = 0
            FrmQuery.Qfrm = Me
            ' queryStr gets the unfiltered base SELECT, so the query form builds its conditions on
            ' the whole table.
            queryStr = CmdStr
            FrmQuery.Show()
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, "QUERY ERROR")
        End Try
    End Sub

    Private Sub BtnExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExt.Click
        Me.Close()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim n As Integer
        ' Saving goes ahead when at least one line has non-blank text, e.g. an empty Pert1 with
        ' Pert2 set to "Freight" is accepted.
        If Me.TxtPert1.Text.Trim = "" And Me.TxtPert2.Text.Trim = "" Then
            MsgBox("Please enter Perticulrs !", MsgBoxStyle.Information)
            Exit Sub
        End If

        '/* Save the new entry */
        '/* If ModFlg = true then Modify exiasting record */
        If ModFlg = False Then
            ' A new record is first inserted with only its TabId, and the shared UPDATE below then
            ' fills in its texts.
            n = GetNextId(MDIBill.MastCn, "BillPert", "")
            Call DBQuery(MDIBill.MastCn, "Insert Into BillPert (TabId) values (" & n & ")", True)
        Else
            n = Me.DGrdLst.Item("TabId", Me.DGrdLst.CurrentRow.Index).Value
        End If

        ' Single quotes are doubled to stay inside the SQL literals, so 5' pipe is sent as 5''
        ' pipe; the texts are stored untrimmed.
        Call DBQuery(MDIBill.MastCn, "Update BillPert Set [Pert1] = '" & Replace(Me.TxtPert1.Text, "'", "''") & "',[Pert2] = '" & Replace(Me.TxtPert2.Text, "'", "''") & "' where TabId = " & n, True)
        Call FillGrid()
        Call BtnBack_Click(sender, e)
    End Sub

    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        Me.PnlEntry.Enabled = False
        Me.PnlGrd.Enabled = True
        Me.DGrdLst.Focus()
    End Sub

    ''' <summary>
    ''' Copying the current row into the text boxes on each cell entry is what gives Modify its
    ''' starting values.
    ''' </summary>
    Private Sub DGrdLst_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdLst.CellEnter
        If Me.DGrdLst.Rows.Count > 0 Then
            Me.TxtPert1.Text = Me.DGrdLst.Item("Pert1", Me.DGrdLst.CurrentRow.Index).Value
            Me.TxtPert2.Text = Me.DGrdLst.Item("Pert2", Me.DGrdLst.CurrentRow.Index).Value
        End If

        Call ClearSearchTB(e, Me.TxtSearch, Nothing)
    End Sub

    Private Sub DGrdLst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrdLst.KeyDown
        ' Moving with the arrow or page keys drops any partly typed search text.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageDown Or e.KeyCode = Keys.PageUp Then Me.TxtSearch.Text = ""
    End Sub

    Private Sub DGrdLst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGrdLst.KeyPress
        ' Typed characters are collected into TxtSearch for incremental search rather than editing
        ' the cell.
        Call DGrdForSearch(e.KeyChar, Me.TxtSearch)
    End Sub

    Private Sub TxtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        ' Each change to TxtSearch reruns the search over DGrdLst using the shared colindex.
        Call Check4Search(Me.DGrdLst, colindex, Me.TxtSearch)
    End Sub

End Class
