' Keeps the COMPDET company records in a form that switches between a grid panel listing the
' companies and an entry panel for editing one. FillGrid loads every COMPDET field into grid
' columns, and entering a cell runs ShowRec, so the entry controls always mirror the grid's
' current row. BtnSave_Click writes those controls back through one large UPDATE plus several
' single-field UPDATEs keyed by TABID, then reloads the grid. MenuFlg steers what Save, Back, Exit
' and double-click do: in list mode the user returns to the grid, while in select or load-list
' mode choosing a company sets CompId, labels the main window and closes the form. AddFlg, TABID,
' CompId and MenuFlg carry state between the handlers.
Partial Public Class CompMast
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads by column name, so every field read here must also be added as a column in FillGrid
    ''' and written in BtnSave_Click; an empty grid leaves the controls untouched.
    ''' </summary>
    Public Sub ShowRec()
        If DGrdLst.Rows.Count > 0 Then
            Dim Index = DGrdLst.CurrentRow.Index
            TxtAdtNm.Text = DGrdLst.Item("NAME", Index).Value
            TxtServNo.Text = DGrdLst.Item("SERVNO", Index).Value
            TxtStatus.Text = DGrdLst.Item("PROF", Index).Value
            TxtAdd1.Text = DGrdLst.Item("ADD1", Index).Value
            TxtAdd2.Text = DGrdLst.Item("ADD2", Index).Value
            TxtArea.Text = DGrdLst.Item("AREA", Index).Value
            CmbCity.Text = DGrdLst.Item("CITY", Index).Value
            TxtPin.Text = DGrdLst.Item("PIN", Index).Value
            TxtOPh.Text = DGrdLst.Item("OPH", Index).Value
            TxtRPh.Text = DGrdLst.Item("RPH", Index).Value
            TxtFax.Text = DGrdLst.Item("FAX", Index).Value
            TxtMobile.Text = DGrdLst.Item("MOBILE", Index).Value
            TxtSTax.Text = DGrdLst.Item("SERVRT", Index).Value
            TxtTerm1.Text = DGrdLst.Item("TC1", Index).Value
            TxtTerm2.Text = DGrdLst.Item("TC2", Index).Value
            TxtTerm3.Text = DGrdLst.Item("TC3", Index).Value
            TxtTerm4.Text = DGrdLst.Item("TC4", Index).Value
            TxtTerm5.Text = DGrdLst.Item("TC5", Index).Value
            TxtServAppl.Text = DGrdLst.Item("SERVAPPL", Index).Value
            TxtInvAutoFrmt.Text = DGrdLst.Item("INVAUTO", Index).Value
            TxtPre.Text = DGrdLst.Item("PREINV", Index).Value
            TxtDig.Text = DGrdLst.Item("INVDIGIT", Index).Value
            TxtPost.Text = DGrdLst.Item("POSTINV", Index).Value
            SignAuth.Text = DGrdLst.Item("SIGNBY", Index).Value
            ' Only a stored value of 1 ticks the box; "0", an empty cell or any other number
            ' leaves it clear, since Val("") is 0.
            ChkBussNM.Checked = IIf(Val(DGrdLst.Item("PRNBUSSNM", Index).Value) = 1, True, False)
            ' The stored value is the combo index saved by BtnSave_Click; an empty cell gives Val
            ' 0 and selects the first logo entry.
            CMBLOGO.SelectedIndex = Val(DGrdLst.Item("LOGOTYPE", Index).Value)
            ' GSTRATE, GSTIN and STATE share one Try, so a failure reading GSTRATE also skips
            ' GSTIN and STATE, while fields set above keep their values; BTITLE has its own Try
            ' and is still read.
            Try
                txtGSTRate.Text = DGrdLst.Item("GSTRATE", Index).Value
                txtGSTIN.Text = DGrdLst.Item("GSTIN", Index).Value
                CboState.Text = DGrdLst.Item("STATE", Index).Value
            Catch
            End Try
            Try
                txtBTitle.Text = DGrdLst.Item("BTITLE", Index).Value
            Catch
            End Try


        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so text can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing is turned into an empty string instead of raising.
    ''' </summary>
    Private Function QuoteSql(ByVal Value As String) As String
        If Value Is Nothing Then Return ""
        Return Value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' The form stays hidden while it is skinned and the grid is built, and is shown only once the
    ''' rows are in place.
    ''' </summary>
    Private Sub CompMast_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Hide()
        Call Form_Skin(Me)
        Call SetBillMdi(Me)
        FillStateList(CboState)
        CmdStr = "SELECT * FROM COMPDET"
        Call FillGrid(True)
        Me.Show()
        If DGrdLst.Rows.Count = 0 Then
            ' With no companies stored, the form opens straight on a blank entry panel in add
            ' mode.
            Call BtnNew_Click(sender, e)
        ElseIf MenuFlg = COMPDETAIL Then
            ' Company information opens the active company for editing.
            For Each Rw As DataGridViewRow In DGrdLst.Rows
                ' Setting CurrentCell moves to the active company's row; if no row matches, the
                ' current row is left where it was.
                If Val(Rw.Cells("TABID").Value) = CompId Then DGrdLst.CurrentCell = Rw.Cells("NAME")
            Next
            ' Called directly because CellEnter does not fire when the current cell was already on
            ' the matching row.
            ShowRec()
            Call BtnMod_Click(sender, e)
        Else
            DGrdLst.Focus()
        End If
    End Sub

    Private Sub CompMast_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the query conditions makes the next opening of the form start from the
        ' unfiltered list.
        FrmQuery.ClearAllConditions()
        MDIBill.DisMenu(True)
    End Sub

    Private Sub CompMast_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Back from the query form: the list is filled again with its conditions.
        If Me.Enabled And PnlGrd.Visible Then
            ' Reloading only while the grid panel shows keeps the rows from being replaced beneath
            ' an open entry panel, whose save reads TABID from the current row.
            FillGrid(False)
            DGrdLst.Focus()
        End If
    End Sub

    Private Sub CompMast_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys mean different things per panel: in the entry panel F6 or Escape goes back and F10
        ' saves; in the list F2 to F9 act as the toolbar and F10 or Enter proceeds with the
        ' current company.
        If pnlEntr.Visible Then
            Select Case e.KeyCode
                Case Keys.F6, Keys.Escape
                    e.Handled = True
                    Call BtnBack_Click(sender, e)
                Case Keys.F10
                    e.Handled = True
                    Call BtnSave_Click(sender, e)
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.F2
                    Call BtnNew_Click(sender, e)
                Case Keys.F3
                    ' The Enabled checks matter because FillGrid disables these buttons on an
                    ' empty grid, and their handlers read CurrentRow.
                    If BtnMod.Enabled Then Call BtnMod_Click(sender, e)
                Case Keys.F4
                    If BtnRem.Enabled Then Call BtnRem_Click(sender, e)
                Case Keys.F9
                    Call BtnQry_Click(sender, e)
                Case Keys.F10, Keys.Return
                    e.Handled = True
                    If BtnPrcd.Enabled Then Call BtnPrcd_Click(sender, e)
                Case Keys.Escape
                    e.Handled = True
                    Call BtnExt_Click(sender, e)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The grid holds every COMPDET field that ShowRec reads; only the name and the city show.
    ''' </summary>
    Sub FillGrid(Optional ByVal ColAdd As Boolean = False)
        ' Columns are added only on the first fill; later calls pass False so the columns are not
        ' duplicated and only the rows are refreshed.
        If ColAdd = True Then
            Call GrdColAdd(DGrdLst, "NAME", "Company Name", 450, True, True, False, True, True, False)
            Call GrdColAdd(DGrdLst, "CITY", "City", 200, True, True, False, True, True, False)
            For Each ColNm As String In New String() {"TABID", "SERVNO", "PROF", "ADD1", "ADD2", "AREA", "PIN", "OPH", "RPH", "FAX", "MOBILE", "SERVRT", "TC1", "TC2", "TC3", "TC4", "TC5", _
                                                      "SERVAPPL", "INVAUTO", "PREINV", "INVDIGIT", "POSTINV", "SIGNBY", "PRNBUSSNM", "LOGOTYPE", "GSTRATE", "GSTIN", "STATE", "BTITLE"}
                ' Each column is named after its COMPDET field, because the read loop below
                ' fetches BDr(Col.Name) for every grid column.
                Call GrdColAdd(DGrdLst, ColNm, ColNm, 50, True, False, False, False, True, False)
            Next
            ' QryColArr gets one row per grid column, but only NAME and CITY are registered as
            ' query fields.
            ReDim QryColArr(DGrdLst.Columns.Count - 1, 2)
            Call SetQueryFields(0, "NAME", "C"c, "Company Name")
            Call SetQueryFields(1, "CITY", "C"c, "City")
            Call DGridSkin(DGrdLst)
        End If
        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()
        Try
            ' An empty RetQueryStr means no query conditions apply, so the base SELECT in CmdStr
            ' lists every company.
            If RetQueryStr = "" Then
                BCmd = New OleDb.OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                BCmd = New OleDb.OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            BDr = BCmd.ExecuteReader
            While BDr.Read
                Dim Rw As Integer = DGrdLst.Rows.Add()
                For Each Col As DataGridViewColumn In DGrdLst.Columns
                    ' Values are stored as text; a database null becomes an empty string through
                    ' ToString, which is why ShowRec and Val see "" rather than DBNull.
                    DGrdLst.Item(Col.Index, Rw).Value = BDr(Col.Name).ToString
                Next
            End While
            BDr.Close()
        Catch
            ' A column missing from the result raises here; rows added before the failure stay in
            ' the grid.
            MsgBox("ERR/COMPMAST/001" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
        ' Buttons and the search box follow the row count, so an empty list cannot reach the
        ' handlers that need CurrentRow.
        BtnMod.Enabled = DGrdLst.Rows.Count > 0
        BtnRem.Enabled = DGrdLst.Rows.Count > 0
        BtnPrcd.Enabled = DGrdLst.Rows.Count > 0
        TxtSearch.Enabled = DGrdLst.Rows.Count > 0
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim AssesNm As String
        Dim ErrStr As String
        ' The company name is the only required field.
        If TxtAdtNm.Text.Trim = "" Then
            MsgBox("Enter Company Name !", MsgBoxStyle.Information)
            TxtAdtNm.Focus()
            Exit Sub
        End If
        If AddFlg = True Then
            ' A bare row holding only the new id is inserted first, so the UPDATE statements
            ' below, all keyed by TABID, have a row to change.
            TABID = GetNextId(MDIBill.MastCn, "COMPDET", "")
            DBQuery(MDIBill.MastCn, "INSERT INTO compdet (TabID) Values (" & TABID & ")", True)
        Else
            ' When editing, the record is the grid's current row, which ShowRec loaded into the
            ' controls.
            TABID = DGrdLst.Item("TABID", DGrdLst.CurrentRow.Index).Value
        End If
        Try
            ' PIN and SERVRT go in unquoted from the controls' Value, as numbers; INVDIGIT's Value
            ' is quoted like the text fields.
            ErrStr = "Update COMPDET Set NAME = '" & QuoteSql(TxtAdtNm.Text) & _
                                        "',ADD1 = '" & QuoteSql(TxtAdd1.Text) & _
                                        "',ADD2 = '" & QuoteSql(TxtAdd2.Text) & _
                                        "',AREA = '" & QuoteSql(TxtArea.Text) & _
                                        "',CITY = '" & QuoteSql(CmbCity.Text) & _
                                        "',PIN = " & TxtPin.Value & _
                                        ",OPH = '" & QuoteSql(TxtOPh.Text) & _
                                        "',RPH = '" & QuoteSql(TxtRPh.Text) & _
                                        "',FAX = '" & QuoteSql(TxtFax.Text) & _
                                        "',MOBILE = '" & QuoteSql(TxtMobile.Text) & _
                                        "',SERVNO = '" & QuoteSql(TxtServNo.Text) & _
                                        "',SERVRT = " & TxtSTax.Value & _
                                        ",[PROF] = '" & QuoteSql(TxtStatus.Text) & _
                                        "',TC1 = '" & QuoteSql(TxtTerm1.Text) & _
                                        "',TC2 = '" & QuoteSql(TxtTerm2.Text) & _
                                        "',TC3 = '" & QuoteSql(TxtTerm3.Text) & _
                                        "',TC4 = '" & QuoteSql(TxtTerm4.Text) & _
                                        "',TC5 = '" & QuoteSql(TxtTerm5.Text) & _
                                        "',SERVAPPL = '" & QuoteSql(TxtServAppl.Text) & _
                                        "',INVAUTO = '" & QuoteSql(TxtInvAutoFrmt.Text) & _
                                        "',PREINV = '" & QuoteSql(TxtPre.Text) & _
                                        "',INVDIGIT = '" & TxtDig.Value & _
                                        "',POSTINV = '" & QuoteSql(TxtPost.Text) & _
                                        "',SIGNBY = '" & QuoteSql(SignAuth.Text) & _
                                        "' WHERE TABID = " & TABID
            DBQuery(MDIBill.MastCn, ErrStr, True)
            'next logotype and prnbussnm
        Catch
            MsgBox(Err.Description)
        End Try
        ' These UPDATEs sit outside the Try, so they still run when the main UPDATE fails.
        DBQuery(MDIBill.MastCn, "Update COMPDET Set PRNBUSSNM = " & IIf(ChkBussNM.Checked, 1, 0) & " WHERE TABID = " & TABID, True)
        DBQuery(MDIBill.MastCn, "Update COMPDET Set [LOGOTYPE] = " & CMBLOGO.SelectedIndex & " WHERE TABID = " & TABID, False)
        DBQuery(MDIBill.MastCn, "Update COMPDET Set GSTRATE = " & Val(txtGSTRate.Text) & " WHERE TABID = " & TABID, False)

        DBQuery(MDIBill.MastCn, "Update COMPDET Set GSTIN = '" & QuoteSql(txtGSTIN.Text) & "', STATE = '" & QuoteSql(CboState.Text) & "' WHERE TABID = " & TABID, False)
        DBQuery(MDIBill.MastCn, "Update COMPDET Set BTITLE = '" & QuoteSql(txtBTitle.Text) & "' WHERE TABID = " & TABID, False)

        ' The reload shows the new or edited row and resets the button states from the new row
        ' count.
        FillGrid(False)

        ' With exactly one company stored, it is selected and proceeded with at once; otherwise
        ' the user goes back, and in load-list mode MenuFlg first switches to select or list so
        ' that BtnPrcd_Click or BtnBack_Click take the right branch.
        If DGrdLst.Rows.Count = 1 Then
            If MenuFlg = COMPLOADLIST Then MenuFlg = COMPSELECT
            DGrdLst.Item(0, 0).Selected = True
            MDIBill.LblAssessee.Text = DGrdLst.Item("NAME", 0).Value
            BtnPrcd_Click(sender, e)
        Else
            If MenuFlg = COMPLOADLIST Then MenuFlg = COMPLIST
            AssesNm = TxtAdtNm.Text
            BtnBack_Click(sender, e)
        End If
    End Sub

    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        ' Only list mode returns to the grid; in the other modes Back leaves the form through
        ' BtnExt_Click.
        If MenuFlg = COMPLIST Then
            pnlEntr.Visible = False
            PnlGrd.Visible = True
            PnlGrd.BringToFront()
            DGrdLst.Focus()
        Else
            BtnExt_Click(sender, e)
        End If
    End Sub

    Private Sub TxtServAppl_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtServAppl.KeyPress, TxtInvAutoFrmt.KeyPress
        ' TxtServAppl and TxtInvAutoFrmt share this handler, so both accept the same limited keys.
        YesNoKeyCheck(sender, e)
    End Sub


    Private Sub BtnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNew.Click
        ' AddFlg True makes BtnSave_Click insert a fresh row; the entry controls are cleared for
        ' the new company.
        AddFlg = True
        PnlGrd.Visible = False
        pnlEntr.Visible = True
        ClearText(Me, pnlEntr)
        pnlEntr.BringToFront()
        TxtAdtNm.Focus()
    End Sub

    Private Sub BtnMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMod.Click
        ' The controls keep the values ShowRec loaded, and AddFlg False makes the save update the
        ' current row's TABID.
        AddFlg = False
        PnlGrd.Visible = False
        pnlEntr.Visible = True
        pnlEntr.BringToFront()
        TxtAdtNm.Focus()
    End Sub

    Private Sub BtnRem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRem.Click
        Dim DelFlg As Boolean
        If DGrdLst.Rows.Count > 0 Then
            ' TABID is taken before the prompts; the name shown comes from TxtAdtNm, which ShowRec
            ' filled from this same row.
            TABID = DGrdLst.Item("TABID", DGrdLst.CurrentRow.Index).Value
            If MsgBox("Would you like to Remove Details of : " & TxtAdtNm.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                If MsgBox("Are you sure to Clear Details of : " & TxtAdtNm.Text & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                    DelFlg = True
                    ' Removing the last company needs a third confirmation; answering No keeps the
                    ' row.
                    If DGrdLst.Rows.Count = 1 Then
                        If MsgBox("Would you like to Remove Last Company Details ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then DelFlg = False
                    End If
                    If DelFlg = True Then
                        DBQuery(MDIBill.MastCn, "Delete * from COMPDET where TabId = " & TABID, True)
                        DGrdLst.Rows.Remove(DGrdLst.CurrentRow)
                    End If
                    ' When no rows remain after the delete, End stops the whole application.
                    If DGrdLst.Rows.Count > 0 Then
                        BtnMod.Enabled = True
                        BtnRem.Enabled = True
                        BtnPrcd.Enabled = True
                    Else : End
                    End If
                    DGrdLst.Focus()
                    ' If the affected company was the active one, the row now current becomes the
                    ' active company and BtnPrcd_Click closes the form.
                    If TABID = CompId Then
                        CompId = DGrdLst.Item("TABID", DGrdLst.CurrentRow.Index).Value
                        BtnPrcd_Click(sender, e)
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub BtnQry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnQry.Click
        ' The query form is handed this form and the base SQL; after it closes,
        ' CompMast_EnabledChanged reloads the list.
        FrmQuery.HlpFlg = False
        FrmQuery.HlpType = 0
        FrmQuery.Qfrm = Me
        queryStr = CmdStr
        FrmQuery.Show()
    End Sub

    Private Sub BtnExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click, BtnExt.Click
        ' In load-list mode no company has been chosen yet, so leaving ends the application: at
        ' once when the list is empty, or after a Yes; No returns focus to the list.
        If MenuFlg = COMPLOADLIST Then
            If DGrdLst.Rows.Count > 0 Then
                If MsgBox("Would you like to Exit ?" & vbCrLf & "If No,Please Select Company from List !", MsgBoxStyle.YesNo, "Company List") = MsgBoxResult.Yes Then
                    End
                Else
                    DGrdLst.Focus()
                End If
            Else
                End
            End If
        Else
            ' In the other modes the form just closes, and FormClosing re-enables the main menus.
            Me.Close()
        End If
    End Sub
    Private Sub BtnPrcd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrcd.Click
        ' Load-list mode becomes select mode once a company is chosen.
        If MenuFlg = COMPLOADLIST Then MenuFlg = COMPSELECT
        CompId = DGrdLst.Item("TABID", DGrdLst.CurrentRow.Index).Value
        ' The main window's label takes the entry panel's name when it holds one, and otherwise
        ' the grid's name for the current row.
        If TxtAdtNm.Text.Trim = "" Then
            MDIBill.LblAssessee.Text = DGrdLst.Item("NAME", DGrdLst.CurrentRow.Index).Value
        Else
            MDIBill.LblAssessee.Text = TxtAdtNm.Text
        End If
        ' GetSetupVal runs after CompId is set, so it works with the newly chosen company.
        GetSetupVal()
        Me.Close()

    End Sub
    Private Sub DGrdLst_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdLst.CellEnter
        ' Every cell entry reloads the entry controls, keeping them matched to the current row.
        ClearSearchTB(e, TxtSearch, Nothing)
        ShowRec()
    End Sub
    Private Sub DGrdLst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrdLst.KeyDown
        ' Moving by arrow or page keys clears the search text, so typed-ahead searching restarts
        ' from the new position.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.PageDown Or e.KeyCode = Keys.PageUp Then
            TxtSearch.Text = ""
        End If
    End Sub
    Private Sub DGrdLst_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGrdLst.KeyPress
        ' Characters typed in the grid go to the search box, whose TextChanged handler then runs
        ' the search.
        DGrdForSearch(e.KeyChar, TxtSearch)
    End Sub
    Private Sub TxtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        DGrdLst.Focus()
        ' Focus goes back to the grid before searching, so the next typed key reaches
        ' DGrdLst_KeyPress again.
        Check4Search(DGrdLst, colindex, TxtSearch)
    End Sub
    Private Sub DGrdLst_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGrdLst.DoubleClick
        ' Double-click proceeds with the company in select and load-list modes, and opens it for
        ' editing in list mode.
        If MenuFlg = COMPSELECT Or MenuFlg = COMPLOADLIST Then
            BtnPrcd_Click(sender, e)
        ElseIf MenuFlg = COMPLIST Then
            BtnMod_Click(sender, e)
        End If
    End Sub

    Private Sub ChkBussNM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ChkBussNM.KeyDown
        ' Key handling for the checkbox is passed to ContKyDwn.
        ContKyDwn(sender, e.KeyCode)
    End Sub
End Class
