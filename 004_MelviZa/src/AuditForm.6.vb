' Runs a keyboard-driven audit report screen. Section loaders set RecFlg (a pattern ending in %)
' or StFlg, fill AuditDs or AuditCommDs through the table adapters, and reshape DataGridView1 or
' the DataGridView2 panel for that section. Key handlers on the grid and the entry fields turn F3,
' Space, Return, F9, Escape, F6 and F10 into calls on the Button7, Button8 and Button18 handlers,
' or into synthetic Tab presses. Button18_Click writes the visible edits back through UpdtGrd,
' NewUpdtGrd or UpdtTot, then uses RecFlg and StFlg to reopen the matching menu item, and a second
' press closes the form. A loader must therefore set RecFlg or StFlg before Button18_Click runs,
' so that the save and the menu restore act on the right section.
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Double-clicking a grid row does the same as F3, Space or Return in the grid: it runs the
    ''' Button8 handler.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Button8_Click(sender, e)
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' CurDwn and CurUp are cleared on every key, and one is set again only for Down or Up, so
        ' at most one of them is True and only for the key just pressed.
        On Error Resume Next
        CurDwn = False
        CurUp = False
        If e.KeyCode = Keys.F3 Or e.KeyCode = Keys.Space Then
            Button8_Click(sender, e)
        ElseIf e.KeyCode = Keys.Return Then
            ' Return is marked handled after the row is opened, so the grid does not also move its
            ' current cell down one row.
            Button8_Click(sender, e)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape, F10 and F6 all run Button18_Click, the save-and-return path.
            Button18_Click(sender, e)
        ElseIf e.KeyCode = Keys.F10 Then
            Button18_Click(sender, e)
        ElseIf e.KeyCode = Keys.F6 Then
            Button18_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            CurDwn = True
        ElseIf e.KeyCode = Keys.Up Then
            CurUp = True
        End If
    End Sub

    ''' <summary>
    ''' One handler serves every entry field, so the whole entry can be driven from the keyboard.
    ''' </summary>
    Private Sub TextBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, DateTimePicker1.KeyDown, TextBox6.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.F9 Then
            ' F9 runs the Button7 handler, puts focus back on the grid and sends a Space. That
            ' Space reaches DataGridView1_KeyDown and so runs Button8_Click on the selected row.
            Button7_Click(sender, e)
            DataGridView1.Focus()
            DataGridView1.Columns(0).Selected = True
            My.Computer.Keyboard.SendKeys("{Space}")
        ElseIf e.KeyCode = Keys.Return Then
            ' Return and Down move to the next field with a synthetic Tab, and Up sends Shift+Tab
            ' to go back one field.
            My.Computer.Keyboard.SendKeys("{Tab}")
        ElseIf e.KeyCode = Keys.Down Then
            My.Computer.Keyboard.SendKeys("{Tab}")
        ElseIf e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{Tab}")
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape leaves the entry. CntDsb runs, focus returns to the grid, and Button8 is
            ' shown and enabled in place of Button7.
            CntDsb()
            DataGridView1.Focus()
            DataGridView1.Columns(0).Selected = True
            Button8.Visible = True
            Button8.Enabled = True
            Button7.Visible = False
        End If
    End Sub

    Private Sub ManfInfo()
        On Error Resume Next
        FntFlg = 0
        Label9.Text = PARTIIToolStripMenuItem.Text & "-" & MANUFACTURINGRESULTToolStripMenuItem.Text
        ' RecFlg keeps the same pattern passed to Fill, because UpdtTot reads it to carry an
        ' opening value into the trading rows and Button18_Click reads it to reselect this menu
        ' item.
        RecFlg = "P2A%"
        AuditTableAdapter.Fill(AuditDs.Audit, "P2A%")
        ' Column 1 is set to 450 units scaled by DGCELLWIDTHTRATIO. Of the data columns only the
        ' two amount columns stay visible, labelled OPENING and CLOSING.
        DataGridView1.Columns(1).Width = 450 * DGCELLWIDTHTRATIO
        DataGridView1.Columns("GrdTxt1").Visible = False
        DataGridView1.Columns("GrdDt1").Visible = False
        DataGridView1.Columns("GrdAmt3").Visible = False
        DataGridView1.Columns("GrdAmt1").Visible = True
        DataGridView1.Columns("GrdAmt2").Visible = True
        DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
        DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
        ' InitGrid and CntEnb run after the fill and column setup, so they act on the new rows.
        ' Hiding Panel8 makes a later Button18_Click take the UpdtTot save path.
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub

    ''' <summary>
    ''' Works like ManfInfo, but loads the trading rows with the pattern "P2B%".
    ''' </summary>
    Private Sub TradInfo()
        On Error Resume Next
        FntFlg = 0
        Label9.Text = PARTIIToolStripMenuItem.Text & "-" & TRADINGRESULTToolStripMenuItem.Text
        RecFlg = "P2B%"
        AuditTableAdapter.Fill(AuditDs.Audit, "P2B%")
        DataGridView1.Columns(1).Width = 450 * DGCELLWIDTHTRATIO
        DataGridView1.Columns("GrdTxt1").Visible = False
        DataGridView1.Columns("GrdDt1").Visible = False
        DataGridView1.Columns("GrdAmt3").Visible = False
        DataGridView1.Columns("GrdAmt1").Visible = True
        DataGridView1.Columns("GrdAmt2").Visible = True
        DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
        DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub

    Private Sub PurchInfo()
        On Error Resume Next

        FntFlg = 0
        ' AUDITFLG chooses the query. A value of 1 uses FillBy and 2 uses FillBy1, both with "P2%"
        ' under different menu headings, and 3 uses Fill with "P3%". For any other value nothing
        ' is loaded and RecFlg and Label9 keep their old values, though the grid columns are still
        ' reshaped.
        If AUDITFLG = 1 Then
            Label9.Text = ToolStripMenuItem60.Text & "-" & PURCHASEToolStripMenuItem.Text
            RecFlg = "P2%"
            AuditTableAdapter.FillBy(AuditDs.Audit, "P2%")
        ElseIf AUDITFLG = 2 Then
            Label9.Text = ToolStripMenuItem84.Text & "-" & PURCHASEToolStripMenuItem.Text
            RecFlg = "P2%"
            AuditTableAdapter.FillBy1(AuditDs.Audit, "P2%")
        ElseIf AUDITFLG = 3 Then
            Label9.Text = PARTIIIToolStripMenuItem.Text & "-" & PURCHASEToolStripMenuItem.Text
            RecFlg = "P3%"
            AuditTableAdapter.Fill(AuditDs.Audit, "P3%")
        End If
        DataGridView1.Columns(1).Width = 450 * DGCELLWIDTHTRATIO
        DataGridView1.Columns("GrdTxt1").Visible = False
        DataGridView1.Columns("GrdDt1").Visible = False
        DataGridView1.Columns("GrdAmt3").Visible = False
        DataGridView1.Columns("GrdAmt1").Visible = True
        DataGridView1.Columns("GrdAmt2").Visible = True
        DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
        DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub


    ''' <summary>
    ''' Mirrors PurchInfo for sales ("S2%" or "S3%"). The two amount columns are labelled SALES and
    ''' CREDIT instead of OPENING and CLOSING.
    ''' </summary>
    Private Sub SaleInfo()
        On Error Resume Next
        FntFlg = 0
        If AUDITFLG = 1 Then
            Label9.Text = ToolStripMenuItem60.Text & "-" & SALESToolStripMenuItem.Text
            RecFlg = "S2%"
            AuditTableAdapter.FillBy(AuditDs.Audit, "S2%")
        ElseIf AUDITFLG = 2 Then
            Label9.Text = ToolStripMenuItem84.Text & "-" & SALESToolStripMenuItem.Text
            RecFlg = "S2%"
            AuditTableAdapter.FillBy1(AuditDs.Audit, "S2%")
        ElseIf AUDITFLG = 3 Then
            Label9.Text = PARTIIIToolStripMenuItem.Text & "-" & SALESToolStripMenuItem.Text
            RecFlg = "S3%"
            AuditTableAdapter.Fill(AuditDs.Audit, "S3%")
        End If
        DataGridView1.Columns(1).Width = 450 * DGCELLWIDTHTRATIO
        DataGridView1.Columns("GrdTxt1").Visible = False
        DataGridView1.Columns("GrdDt1").Visible = False
        DataGridView1.Columns("GrdAmt3").Visible = False
        DataGridView1.Columns("GrdAmt1").Visible = True
        DataGridView1.Columns("GrdAmt2").Visible = True
        DataGridView1.Columns("GrdAmt1").HeaderText = "SALES"
        DataGridView1.Columns("GrdAmt2").HeaderText = "CREDIT"
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub

    ''' <summary>
    ''' Copies each PurchDt from AuditCommDs, formatted by SetDateVal, into the GrdPurchDt cell at
    ''' the same row index. This assumes the binding source, the dataset table and DataGridView2
    ''' list their rows in the same order. There is no error handler here, so an error returns to
    ''' the caller, whose On Error Resume Next carries on after the call.
    ''' </summary>
    Public Sub InitGrid1()
        For i = 0 To AuditCommBindingSource.Count - 1

            DataGridView2.Item("GrdPurchDt", i).Value = SetDateVal(AuditCommDs.Tables(0).Rows(i).Item("PurchDt"), True)
        Next
    End Sub

    Private Sub BTInfo()
        On Error Resume Next
        FntFlg = 0
        ' The caller must already have set RecFlg to "P42%" or "P46%". Both show a single Amount
        ' column at width 550 with 35-pixel headers. With any other RecFlg the label and columns
        ' stay as they were, but the fill still uses RecFlg.
        If RecFlg = "P42%" Then
            Label9.Text = PARTIVToolStripMenuItem.Text & "-" & STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.Text
            DataGridView1.Columns("GrdDt1").Visible = False
            DataGridView1.Columns("GrdTxt1").Visible = False
            DataGridView1.Columns("GrdAmt2").Visible = False
            DataGridView1.Columns("GrdAmt3").Visible = False
            DataGridView1.Columns("GrdAmt1").Visible = True
            DataGridView1.Columns(1).Width = 550 * DGCELLWIDTHTRATIO
            DataGridView1.ColumnHeadersHeight = 35
            DataGridView1.Columns("GrdAmt1").HeaderText = "Amount"
        ElseIf RecFlg = "P46%" Then
            Label9.Text = PARTIVToolStripMenuItem.Text & "-" & INFORMATIONOFVATINCENTIVESToolStripMenuItem.Text
            DataGridView1.Columns("GrdTxt1").Visible = False
            DataGridView1.Columns("GrdDt1").Visible = False
            DataGridView1.Columns("GrdAmt2").Visible = False
            DataGridView1.Columns("GrdAmt3").Visible = False
            DataGridView1.Columns(1).Width = 550 * DGCELLWIDTHTRATIO
            DataGridView1.ColumnHeadersHeight = 35
            DataGridView1.Columns("GrdAmt1").Visible = True
            DataGridView1.Columns("GrdAmt1").HeaderText = "Amount"

        End If
        AuditTableAdapter.Fill(AuditDs.Audit, RecFlg)
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub

    Private Sub CapAssInfo()
        On Error Resume Next
        ' Statement loaders share one pattern: MenuDis, show Panel1 over the main grid, fill
        ' AuditCommDs with a statement number (1 here) and format dates with InitGrid1. StFlg is
        ' then set to the same number, so Button18_Click saves through UpdtGrd and reselects this
        ' menu item.
        MenuDis()
        FntFlg = 0
        Label9.Text = PARTIVToolStripMenuItem.Text & "-" & STATEMENTSOFCAPITALASSETSToolStripMenuItem.Text
        Panel1.Visible = True
        Panel1.BringToFront()
        AuditCommTableAdapter.Fill(AuditCommDs.AuditComm, 1)
        InitGrid1()
        StFlg = 1
        ' Capital assets use columns 2 to 8 with the headings below and hide columns 9 and 10.
        DataGridView2.Columns(2).Visible = True
        DataGridView2.Columns(7).Visible = True
        DataGridView2.Columns(8).Visible = True

        DataGridView2.Columns(2).HeaderText = "Date of Acquisition/Purchase"
        DataGridView2.Columns(3).HeaderText = "Cost at the time of Purchase"
        DataGridView2.Columns(4).HeaderText = "Amount at which converted into stock"
        DataGridView2.Columns(5).HeaderText = "Sale Value"
        DataGridView2.Columns(6).HeaderText = "Rate of Tax"
        DataGridView2.Columns(7).HeaderText = "Tax"
        DataGridView2.Columns(8).HeaderText = "Remark"
        DataGridView2.Columns(9).Visible = False
        DataGridView2.Columns(10).Visible = False
        DataGridView2.Focus()
        Panel8.Visible = False
    End Sub

    Private Sub GdsTransferInfo()
        On Error Resume Next
        MenuDis()
        FntFlg = 0
        Label9.Text = STATEMENTSOFTRANSFERGOODSToolStripMenuItem.Text
        Panel1.Visible = True
        Panel1.BringToFront()
        ' Statement 3 hides the date column and columns 7 to 10, leaving columns 3 to 6 for
        ' rentals and tax amounts.
        AuditCommTableAdapter.Fill(AuditCommDs.AuditComm, 3)
        InitGrid1()
        StFlg = 3
        DataGridView2.Columns(2).Visible = False
        DataGridView2.Columns(3).HeaderText = "Lease rentals Received"
        DataGridView2.Columns(4).HeaderText = "Tax Collected"
        DataGridView2.Columns(5).HeaderText = "Tax Remitted"
        DataGridView2.Columns(6).HeaderText = "Rate of Tax"
        DataGridView2.Columns(7).Visible = False
        DataGridView2.Columns(8).Visible = False
        DataGridView2.Columns(9).Visible = False
        DataGridView2.Columns(10).Visible = False
        DataGridView2.Focus()
        Panel8.Visible = False
    End Sub

    Private Sub IPCrdtInfo()
        On Error Resume Next
        MenuDis()
        FntFlg = 0
        Label9.Text = PARTIVToolStripMenuItem.Text & "-" & STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.Text
        Panel1.Visible = True
        Panel1.BringToFront()
        ' Statement 4 shows columns 2 to 9 and hides column 10. Column 9 holds a schedule number.
        AuditCommTableAdapter.Fill(AuditCommDs.AuditComm, 4)
        InitGrid1()
        StFlg = 4
        DataGridView2.Columns(2).Visible = True
        DataGridView2.Columns(7).Visible = True
        DataGridView2.Columns(8).Visible = True
        DataGridView2.Columns(9).Visible = True
        DataGridView2.Columns(2).HeaderText = "Date of Purchase"
        DataGridView2.Columns(3).HeaderText = "Local Purchase"
        DataGridView2.Columns(4).HeaderText = "Inter State Purchase"
        DataGridView2.Columns(5).HeaderText = "Import from Outside the State"
        DataGridView2.Columns(6).HeaderText = "Total"
        DataGridView2.Columns(7).HeaderText = "Input Tax Paid"
        DataGridView2.Columns(8).HeaderText = "Input tax Credit C/F"
        DataGridView2.Columns(9).HeaderText = "Schedule No."
        DataGridView2.Columns(10).Visible = False
        DataGridView2.Focus()
        Panel8.Visible = False
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        On Error Resume Next
        ' The branch order decides what is saved. An open statement panel (Panel1) is saved by
        ' UpdtGrd; otherwise an open new-entry panel is saved by NewUpdtGrd. Otherwise, with
        ' Panel8 hidden the main grid is written back by UpdtTot, and with Panel8 open it is only
        ' closed and nothing is saved.
        If Panel1.Visible = True Then
            UpdtGrd()
            Panel1.Visible = False
        ElseIf PnlNewEnt.Visible = True Then
            NewUpdtGrd()
            PnlNewEnt.Visible = False
        ElseIf Panel8.Visible = False Then
            UpdtTot()
        ElseIf Panel8.Visible = True Then
            Panel8.Visible = False
        End If
        ' A visible Label8 means no section is open, so this press closes the form, though the
        ' save branch above has already run. Otherwise Label8 returns as the placeholder and the
        ' menu reopens.
        If Label8.Visible = True Then Me.Close() : Exit Sub
        Label8.Visible = True
        Label8.BringToFront()
        Label9.Text = ""
        ' Whichever menu strip is visible is re-enabled, and its dropdown opens at the item for
        ' the section just left. For example, RecFlg "S2%" with AMenuStrip opens
        ' ToolStripMenuItem60 and selects ToolStripMenuItem62. A RecFlg with no matching Case
        ' leaves only the top dropdown open.
        If AMenuStrip.Visible = True Then
            AMenuStrip.Enabled = True
            AMenuStrip.Focus()
            ToolStripMenuItem7.ShowDropDown()
            Select Case RecFlg
                Case "P1%" : ToolStripMenuItem56.Select()
                Case "P2%" : ToolStripMenuItem60.ShowDropDown() : ToolStripMenuItem61.Select()
                Case "S2%" : ToolStripMenuItem60.ShowDropDown() : ToolStripMenuItem62.Select()
                Case "P31%" : ToolStripMenuItem71.ShowDropDown() : ToolStripMenuItem72.Select()
                Case "P32%" : ToolStripMenuItem71.ShowDropDown() : ToolStripMenuItem74.Select()
            End Select
        ElseIf BMenuStrip.Visible = True Then
            BMenuStrip.Enabled = True
            BMenuStrip.Focus()
            ToolStripMenuItem78.ShowDropDown()
            Select Case RecFlg
                Case "P1%" : ToolStripMenuItem80.Select()
                Case "P2%" : ToolStripMenuItem84.ShowDropDown() : ToolStripMenuItem85.Select()
                Case "S2%" : ToolStripMenuItem84.ShowDropDown() : ToolStripMenuItem86.Select()
                Case "P31%" : ToolStripMenuItem95.ShowDropDown() : ToolStripMenuItem96.Select()
                Case "P32%" : ToolStripMenuItem95.ShowDropDown() : ToolStripMenuItem97.Select()
                Case "P33%" : ToolStripMenuItem95.ShowDropDown() : ToolStripMenuItem98.Select()
            End Select
        ElseIf CMenuStrip111.Visible = True Then
            CMenuStrip111.Enabled = True
            CMenuStrip111.Focus()
            AUDITREPORTToolStripMenuItem.ShowDropDown()
            ' On CMenuStrip111 a nonzero StFlg, set by a statement loader, takes precedence over
            ' RecFlg.
            If StFlg = 1 Then
                PARTIVToolStripMenuItem.ShowDropDown()
                STATEMENTSOFCAPITALASSETSToolStripMenuItem.Select()
            ElseIf StFlg = 3 Then
                PARTIVToolStripMenuItem.ShowDropDown()
                STATEMENTSOFTRANSFERGOODSToolStripMenuItem.Select()
            ElseIf StFlg = 4 Then
                PARTIVToolStripMenuItem.ShowDropDown()
                STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.Select()
            Else
                Select Case RecFlg
                    Case "P1%" : PARTIToolStripMenuItem.Select()
                    Case "P2A%" : PARTIIToolStripMenuItem.ShowDropDown() : MANUFACTURINGRESULTToolStripMenuItem.Select()
                    Case "P2B%" : PARTIIToolStripMenuItem.ShowDropDown() : TRADINGRESULTToolStripMenuItem.Select()
                    Case "P3%" : PARTIIIToolStripMenuItem.ShowDropDown() : PURCHASEToolStripMenuItem.Select()
                    Case "S3%" : PARTIIIToolStripMenuItem.ShowDropDown() : SALESToolStripMenuItem.Select()
                    Case "P42%" : PARTIVToolStripMenuItem.ShowDropDown() : STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.Select()
                    Case "P451%" : PARTIVToolStripMenuItem.ShowDropDown() : STATEMENTSOFWORKCONTRACTToolStripMenuItem.Select()
                    Case "P452%" : PARTIVToolStripMenuItem.ShowDropDown() : STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.Select()
                    Case "P46%" : PARTIVToolStripMenuItem.ShowDropDown() : INFORMATIONOFVATINCENTIVESToolStripMenuItem.Select()
                    Case "P51%" : PARTVToolStripMenuItem.ShowDropDown() : SUMMARYRESULTOFTAXToolStripMenuItem.Select()
                    Case "P52%" : PARTVToolStripMenuItem.ShowDropDown() : DETAILSOFREFUNDSToolStripMenuItem.Select()
                    Case "P53%" : PARTVToolStripMenuItem.ShowDropDown() : STATEMENTOFTAXESToolStripMenuItem.Select()
                End Select
            End If
        End If
        Button18.Text = "F6. Exit"
        Button18.BackColor = Color.Red
        Button18.ForeColor = Color.White
        ' StFlg is cleared, so a later return from a RecFlg section is not treated as a statement.
        StFlg = 0
    End Sub

    Public Sub NewUpdtGrd()
        ' DGrdNewEnt is laid out sideways. From column 2 on, each column is one record whose rows
        ' 0 to 5 hold Amt1, Amt2, Amt3, Txt1, flg and the id.
        For i = 2 To DGrdNewEnt.Columns.Count - 1
            Dim Amt1 As Double = DGrdNewEnt(i, 0).Value
            Dim Amt2 As Double = DGrdNewEnt(i, 1).Value
            Dim Amt3 As Double = DGrdNewEnt(i, 2).Value
            Dim Txt1 As String = DGrdNewEnt(i, 3).Value
            Dim flg As String = DGrdNewEnt(i, 4).Value
            ID = DGrdNewEnt(i, 5).Value
            ' Every record is written with the default Date value, and with a check flag of 1 when
            ' CheckBox2 is checked, else 0.
            Dim Dt1 As New Date
            Dim CheckFlg As Integer = IIf(CheckBox2.Checked = False, 0, 1)
            ' Only the update is inside the Try, so a failed update is ignored and the loop moves
            ' on to the next column.
            Try
                AuditTableAdapter.UpdateQuery(Amt1, Amt2, Amt3, Txt1, Dt1, CheckFlg, ID, flg)


            Catch ex As Exception
            End Try

        Next
    End Sub
    ''' <summary>
    ''' Writes every row of DataGridView1 back with UpdateQuery. The id comes from GrdId, the flag
    ''' from GrdFlg, and the check flag is always 0.
    ''' </summary>
    Public Sub UpdtTot()
        On Error Resume Next
        Dim OpnVal As Double
        For i = 0 To DataGridView1.Rows.Count - 1
            ID = DataGridView1.Item("GrdId", i).Value
            Dim Amt1 As Double = DataGridView1.Item("GrdAmt1", i).Value
            Dim Amt2 As Double = DataGridView1.Item("GrdAmt2", i).Value
            Dim Amt3 As Double = DataGridView1.Item("GrdAmt3", i).Value
            Dim Txt1 As String = DataGridView1.Item("GrdTxt1", i).Value.ToString.Trim
            Dim Dt1 As New Date
            ' An empty or DBNull date cell is stored as the time-only literal #12:00:00 AM#, which
            ' equals the default Date value. Any other text goes through Class1.cls2.retmdy.
            If IsDBNull(DataGridView1.Item("GrdDt1", i).Value) Or DataGridView1.Item("GrdDt1", i).Value.ToString = "" Then
                Dt1 = #12:00:00 AM#
            Else
                Dt1 = Class1.cls2.retmdy(DataGridView1.Item("GrdDt1", i).Value.ToString)
            End If
            ID = DataGridView1.Item("GrdId", i).Value
            AuditTableAdapter.UpdateQuery(Amt1, Amt2, Amt3, Txt1, Dt1, 0, ID, DataGridView1.Item("GrdFlg", i).Value)
        Next
        Dim dt As Nullable(Of Date) = Nothing
        ' After a manufacturing save, the Amt1 of record id 90 is carried into trading record id
        ' 92, but only if that record's amt1 is still 0. Example: id 90 has Amt1 5000, and id 92
        ' has amt1 0, Amt2 1200 and Amt3 0. Record 92 is then updated to 5000, 1200 and 0, with
        ' empty text and a null date.
        If RecFlg = "P2A%" Then
            Dim rowPos As Integer = AuditBindingSource.Find("id", 90)
            ' If id 90 is not found, OpnVal stays 0.
            If Not rowPos = -1 Then
                OpnVal = AuditDs.Tables(0).Rows(rowPos).Item("Amt1")
            End If
            ' Refilling with "P2B%" replaces the manufacturing rows in AuditDs.Audit, so
            ' afterwards the dataset holds trading rows while RecFlg still reads "P2A%". Positions
            ' from AuditBindingSource.Find are used as indexes into AuditDs.Tables(0).Rows, which
            ' assumes the binding source lists rows in table order.
            AuditTableAdapter.Fill(AuditDs.Audit, "P2B%")
            rowPos = AuditBindingSource.Find("id", 92)
            If Val(AuditDs.Tables(0).Rows(rowPos).Item("amt1")) = 0 Then
                AuditTableAdapter.UpdateQuery(Val(OpnVal), Val(AuditDs.Tables(0).Rows(rowPos).Item("Amt2")), Val(AuditDs.Tables(0).Rows(rowPos).Item("Amt3")), "", dt, 0, 92, AuditDs.Tables(0).Rows(rowPos).Item("flg"))
            End If
        End If
    End Sub

End Class
